''' <summary>
''' File > Open, Close, Properties, Save and Save As through their menu items and real dialogs, and
''' what the title and status bars show after each.
''' </summary>
Public Class FileTests

    ''' <summary>
    ''' Call this inside OnUi, because it reads the form's controls. The tests read item 0 for the
    ''' script's name or path and item 5 for whether a new or an existing file is being edited.
    ''' </summary>
    Private Shared Function Status(ByVal index As Integer) As String
        Return Editor().StatusStriponFormMain.Items(index).Text
    End Function

    ''' <summary>Changes the script as the user would: Format > Comment on all of it.</summary>
    Private Shared Sub CommentAll()
        ' Selecting everything before Comment makes it act on each line, so "CLS" becomes ";CLS"
        ' and a second call gives ";;CLS". The script then counts as changed, which is what Close
        ' and Save react to.
        OnUi(Sub()
                 Box().SelectAll()
                 Editor().CommentToolStripMenuItem.PerformClick()
             End Sub)
    End Sub

    <Fact>
    Public Sub OpenShowsTheColouredScriptAndNamesIt()
        ' A known untitled text lets the test show that the cancelled Open left the script as it
        ' was.
        NewScript("BEEP")
        InTempFolder(
            Sub(folder)
                Dim script As String = Path.Combine(folder, "logon.kix")
                File.WriteAllText(script, "CLS" & vbLf & "BEEP")
                ' A name that is not there: Mono's dialog says so itself, and Cancel then leaves the script as it was.
                Answering(Sub() Editor().OpenToolStripMenuItem.PerformClick(),
                          Sub(d) ChooseFile(d, Path.Combine(folder, "missing.kix")),
                          Sub(d)
                              ' This message box opens on top of the file dialog, which is still
                              ' open. Once OK is pressed, every answer has been used, so the poll
                              ' does not answer the file dialog again.
                              Assert.Contains("missing.kix"" does not exist.", MessageText(d))
                              Press(d, "OK")
                              Dim openDialog As Form = Application.OpenForms.Cast(Of Form)().First(Function(f) f.Text = "Open Script...")
                              ' The file dialog is found by its caption. Cancel is posted so that
                              ' it runs after this answer returns and the message box's own modal
                              ' loop has ended.
                              openDialog.BeginInvoke(New Action(Sub() Press(openDialog, "Cancel")))
                          End Sub)
                OnUi(Sub()
                         Assert.Equal("BEEP", Box().Text)
                         Assert.EndsWith("  -  Untitled", Editor().Text)
                     End Sub)
                OpenScript(script)
                OnUi(Sub()
                         Assert.Equal("CLS" & vbLf & "BEEP", Box().Text)
                         Box().Select(0, 3)
                         ' The first three characters, "CLS", must already carry the command
                         ' colour from the saved settings when Open returns.
                         Assert.Equal(Kixtarter.My.Settings.ColorCommands, Box().SelectionColor)
                         Assert.EndsWith("  -  logon.kix", Editor().Text)
                         ' After Open, status item 0 holds the full path, not only the file name.
                         Assert.Equal(script, Status(0))
                         Assert.Equal("Editing Existing File", Status(5))
                         ' The script just opened is the first entry of the recent-files list, and
                         ' that entry is numbered 1.
                         Assert.Equal("1 - logon.kix", Editor().RecentFilesToolStripMenuItem.DropDownItems(0).Text)
                     End Sub)
            End Sub)
    End Sub

    <Fact>
    Public Sub CloseOfAChangedScriptAsksToSaveIt()
        Dim question As String = "You have made changes to the current document.  Would you like to save the document?"
        ' An empty script first, so that Close acts only on the script this test opens. The
        ' NewScript in Finally leaves an enabled box behind, since Close disables it.
        NewScript()
        Try
            InTempFolder(
                Sub(folder)
                    Dim script As String = Path.Combine(folder, "logon.kix")
                    File.WriteAllText(script, "CLS")
                    OpenScript(script)
                    ' Only a changed script makes Close ask the question. Without this step, no
                    ' dialog would open and Answering would fail on its count.
                    CommentAll()
                    Answering(Sub() Editor().CloseToolStripMenuItem.PerformClick(),
                              Sub(d)
                                  Assert.Equal(question, MessageText(d))
                                  ' Cancel must leave both the changed text and the enabled box in
                                  ' place.
                                  Press(d, "Cancel")
                              End Sub)
                    OnUi(Sub()
                             Assert.Equal(";CLS", Box().Text)
                             Assert.True(Box().Enabled)
                         End Sub)
                    ' No discards the changes. The box is emptied and disabled, and the file keeps
                    ' its old text.
                    Answering(Sub() Editor().CloseToolStripMenuItem.PerformClick(), Sub(d) Press(d, "No"))
                    OnUi(Sub()
                             Assert.Equal("", Box().Text)
                             Assert.False(Box().Enabled)
                         End Sub)
                    Assert.Equal("CLS", File.ReadAllText(script))
                    OpenScript(script)
                    CommentAll()
                    ' A Yes whose save fails (a folder stands where the script was) keeps the changes.
                    File.Delete(script)
                    ' A folder at the script's path makes the save fail. The editor's error box is
                    ' then the second dialog to answer, after Yes.
                    Directory.CreateDirectory(script)
                    Answering(Sub() Editor().CloseToolStripMenuItem.PerformClick(),
                              Sub(d) Press(d, "Yes"),
                              Sub(d)
                                  Assert.StartsWith("I was unable to save the file", MessageText(d))
                                  Press(d, "OK")
                              End Sub)
                    ' The failed save must not lose the change.
                    OnUi(Sub() Assert.Equal(";CLS", Box().Text))
                    Directory.Delete(script)
                    ' With the folder gone, Yes saves and then closes, so the file gets the
                    ' commented text and the box is disabled.
                    Answering(Sub() Editor().CloseToolStripMenuItem.PerformClick(), Sub(d) Press(d, "Yes"))
                    Assert.Equal(";CLS", File.ReadAllText(script))
                    OnUi(Sub() Assert.False(Box().Enabled))
                End Sub)
        Finally
            NewScript()
        End Try
    End Sub

    <Fact>
    Public Sub PropertiesDescribeASavedScriptOnly()
        ' An untitled script has no file to describe, so the dialog shows only the text asking for
        ' a save.
        NewScript("CLS")
        WithDialog(Of FileInformationForm)(Editor().PropertiesToolStripMenuItem,
                                           Sub(info) Assert.Equal("File needs to be saved before displaying properties...", info.FileNameLabel.Text))
        InTempFolder(
            Sub(folder)
                Dim script As String = Path.Combine(folder, "logon.kix")
                File.WriteAllText(script, "CLS")
                OpenScript(script)
                ' The attribute is set after Open, so the dialog's ReadOnly box has to come from
                ' the file as it is when Properties is shown.
                File.SetAttributes(script, FileAttributes.ReadOnly)
                ' DateTime.ToString with a format provider uses the general "G" pattern of the
                ' current culture. Each label must match that exact text.
                Dim dates As Globalization.DateTimeFormatInfo = Globalization.CultureInfo.CurrentCulture.DateTimeFormat
                WithDialog(Of FileInformationForm)(Editor().PropertiesToolStripMenuItem,
                                                   Sub(info)
                                                       Assert.Equal("logon.kix", info.FileNameLabel.Text)
                                                       ' The location label holds the folder alone, without
                                                       ' the file name.
                                                       Assert.Equal(folder, info.LocationLabel.Text)
                                                       Assert.Equal(File.GetCreationTime(script).ToString(dates), info.CreatedLabel.Text)
                                                       Assert.Equal(File.GetLastWriteTime(script).ToString(dates), info.ModifiedLabel.Text)
                                                       Assert.Equal(File.GetLastAccessTime(script).ToString(dates), info.AccessedLabel.Text)
                                                       Assert.True(info.ReadOnlyCheckbox.Checked)
                                                       Assert.False(info.HiddenCheckBox.Checked)
                                                   End Sub)
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveAsWritesTheScriptAndSaveThenGoesToThatName()
        NewScript("CLS")
        OnUi(Sub()
                 ' A new script shows "Untitled" in item 0 and the new-file text in item 5.
                 Assert.Equal("Untitled", Status(0))
                 Assert.Equal("Editing New File", Status(5))
             End Sub)
        InTempFolder(
            Sub(folder)
                Dim first As String = Path.Combine(folder, "first.kix")
                Dim second As String = Path.Combine(folder, "second.kix")
                ' Save of a script never saved asks for its name.
                Answering(Sub() Editor().SaveToolStripMenuItem.PerformClick(), Sub(d) ChooseFile(d, first))
                ' Save of a never-saved script went through the file dialog and wrote the text as
                ' it was then.
                Assert.Equal("CLS", File.ReadAllText(first))
                CommentAll()
                ' Save As writes the changed text under the second name and switches the editor to
                ' that name.
                Answering(Sub() Editor().SaveAsToolStripMenuItem.PerformClick(), Sub(d) ChooseFile(d, second))
                Assert.Equal(";CLS", File.ReadAllText(second))
                OnUi(Sub()
                         Assert.EndsWith("  -  second.kix", Editor().Text)
                         ' After Save As, item 0 holds only the file name, whereas after Open it
                         ' held the full path.
                         Assert.Equal("second.kix", Status(0))
                         Assert.Equal("Editing Existing File", Status(5))
                     End Sub)
                CommentAll()
                ' No answers are given here. Save of a named script must open no dialog, or the
                ' click would block and OnUi would time out.
                OnUi(Sub() Editor().SaveToolStripMenuItem.PerformClick())
                Assert.Equal(";;CLS", File.ReadAllText(second))
                ' The later Save went to the second file only, and the first file still holds its
                ' first text.
                Assert.Equal("CLS", File.ReadAllText(first))
            End Sub)
    End Sub

End Class
