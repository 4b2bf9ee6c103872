''' <summary>
''' Tools > Word Wrap and Options, the Insert menu and its wizards, and Help > Contents, each driven
''' through the editor's menus and dialogs.
''' </summary>
Public Class InsertAndToolsTests

    ''' <summary>
    ''' Reads the text on the UI thread, and the closure variable carries it back so that assertions
    ''' run on the test thread.
    ''' </summary>
    Private Shared Function BoxText() As String
        Dim text As String = Nothing
        OnUi(Sub() text = Editor().ScriptRichTextBox.Text)
        Return text
    End Function

    <Fact>
    Public Sub WordWrapSetsTheBoxsWordWrap()
        NewScript("CLS")
        OnUi(Sub()
                 ' Two clicks, so the box's word wrap ends where it started and later tests are
                 ' not affected.
                 Dim before As Boolean = Editor().ScriptRichTextBox.WordWrap
                 Editor().WordWrapToolStripMenuItem.PerformClick()
                 Assert.Equal(Not before, Editor().ScriptRichTextBox.WordWrap)
                 Editor().WordWrapToolStripMenuItem.PerformClick()
                 Assert.Equal(before, Editor().ScriptRichTextBox.WordWrap)
             End Sub)
    End Sub

    <Fact>
    Public Sub TodaysDateTimeInsertsTheTimeNow()
        NewScript()
        Dim before As Date = Date.Now
        OnUi(Sub() Editor().TodaysDateTimeToolStripMenuItem.PerformClick())
        ' The lower bound is one second early because the inserted text may drop fractions of a
        ' second. For example, with before at 10:00:00.700, the text "10:00:00" parses to
        ' 10:00:00.000, which is below before. Date.Parse reads the text in the current culture.
        Assert.InRange(Date.Parse(BoxText()), before.AddSeconds(-1), Date.Now)
    End Sub

    <Fact>
    Public Sub TextFromAFileInsertsAllOfItOrTheSelectedText()
        InTempFolder(Sub(folder)
                         Dim part As String = Path.Combine(folder, "part.kix")
                         File.WriteAllText(part, "CLS" & vbLf & "BEEP")
                         NewScript()
                         ' Two dialogs open in turn: the file dialog, then the form that previews
                         ' the file's text and offers to insert all of it or a selection.
                         Answering(Sub() Editor().TextFromAFileToolStripMenuItem.PerformClick(),
                                   Sub(d) ChooseFile(d, part),
                                   Sub(d) Press(d, "Insert All Text"))
                         ' What is inserted has its keywords spelt as the editor's keyword lists spell them.
                         Assert.Equal("CLS" & vbLf & "Beep", BoxText())
                         ' A new empty script, so the second insert is checked on its own.
                         NewScript()
                         Answering(Sub() Editor().TextFromAFileToolStripMenuItem.PerformClick(),
                                   Sub(d) ChooseFile(d, part),
                                   Sub(d)
                                       ' In "CLS", LF, "BEEP", the characters at index 4 to 7 are
                                       ' "BEEP", so only the second line is inserted, spelt as the
                                       ' keyword list spells it.
                                       DirectCast(d, InsertTextFromFileForm).txtTextToInsert.Select(4, 4)
                                       Press(d, "Insert Selected Text")
                                   End Sub)
                         Assert.Equal("Beep", BoxText())
                     End Sub)
    End Sub

    <Fact>
    Public Sub MessageBoxWizardInsertsTheCallItsStepsDescribe()
        NewScript()
        ' Each Next goes to the next step of the wizard. The options set between the clicks choose
        ' the input kind, buttons and icon, and then the message and title.
        Answering(Sub() Editor().MessageBoxToolStripMenuItem.PerformClick(),
                  Sub(d)
                      Dim wizard As InsertMessageBoxForm = DirectCast(d, InsertMessageBoxForm)
                      Press(d, "Next >")
                      wizard.OptionAllowUserInput.Checked = True
                      Press(d, "Next >")
                      wizard.OptionYesandNo.Checked = True
                      Press(d, "Next >")
                      wizard.OptionQuestion.Checked = True
                      Press(d, "Next >")
                      wizard.txtMessage.Text = "Map the drives?"
                      wizard.txtTitle.Text = "Logon"
                      Press(d, "Next >")
                      Press(d, "Finish")
                  End Sub)
        ' 36 is the Yes-and-No button value 4 plus the question icon value 32 of the standard
        ' message box styles, as chosen in the wizard.
        Assert.Equal("$MessageResponse=MessageBox(""Map the drives?"",""Logon"",36,0)", BoxText())
    End Sub

    <Fact>
    Public Sub DriveMappingWizardRefusesAnEmptyShareThenInsertsTheUseLine()
        Dim refusal As String = Nothing
        NewScript()
        ' The refusal box opens while the first answer is still inside one of its Press calls. The
        ' poll timer keeps ticking in that box's modal loop, so the second answer presses OK
        ' there, and the first answer then carries on to Finish.
        Answering(Sub() Editor().DriveMappingToolStripMenuItem.PerformClick(),
                  Sub(d)
                      Dim wizard As InsertDriveMappingForm = DirectCast(d, InsertDriveMappingForm)
                      Press(d, "Next >")
                      wizard.ComboBoxDriveLetter.Text = "S:"
                      Press(d, "Next >")
                      ' The password of another account is not shown as typed.
                      Assert.Equal("*"c, wizard.txtPassword.PasswordChar)
                      Press(d, "Next >")
                      wizard.txtSharedResource.Text = "\\Server\Scripts"
                      Press(d, "Next >")
                      Press(d, "Finish")
                  End Sub,
                  Sub(d)
                      refusal = MessageText(d)
                      Press(d, "OK")
                  End Sub)
        ' The refusal text is kept in a variable and checked after Answering returns, on the test
        ' thread.
        Assert.StartsWith("The share name does not appear to be correct.", refusal)
        ' The drive letter and share chosen in the wizard end up as one Use line with the
        ' persistent switch.
        Assert.Equal("Use S: ""\\Server\Scripts"" /PERSISTENT", BoxText())
    End Sub

    <Fact>
    Public Sub LogonBannerWizardInsertsTheChosenTitleBorderAndColour()
        NewScript()
        Answering(Sub() Editor().LoginBannerToolStripMenuItem.PerformClick(),
                  Sub(d)
                      Dim wizard As InsertLogonDialogForm = DirectCast(d, InsertLogonDialogForm)
                      ' Each step's panel is in front of the white background, not hidden under it.
                      Dim shown = Sub(panel As Control) Assert.Same(panel, wizard.GetChildAtPoint(New Point(panel.Left + panel.Width \ 2, panel.Top + panel.Height \ 2), GetChildAtPointSkip.Invisible))
                      Press(d, "Next >")
                      shown(wizard.fraBannerDisplay)
                      wizard.txtHeaderTitle.Text = "Welcome to Example"
                      wizard.optStars.Checked = True
                      Press(d, "Next >")
                      wizard.OptionRed.Checked = True
                      wizard.OptionDark.Checked = True
                      Press(d, "Next >")
                      shown(wizard.fraOtherOptions)
                      wizard.chkPasswordInfo.Checked = False
                      Press(d, "Next >")
                      Press(d, "Finish")
                  End Sub)
        Dim lines As String() = BoxText().Split(CChar(vbLf))
        Assert.Equal("CLS", lines(0))
        Assert.Equal("Color R/n", lines(2))
        ' Choosing stars gives a border line of 65 asterisks, printed with "?".
        Assert.Equal("? """ & New String("*"c, 65) & """", lines(3))
        Assert.Equal("? ""Welcome to Example""", lines(4))
        ' The password-info option was unticked, so no such line may appear.
        Assert.DoesNotContain(lines, Function(l) l.Contains("Your password is"))
    End Sub

    <Fact>
    Public Sub ScriptHeaderWizardPutsTheHeaderAtTheTop()
        NewScript("CLS")
        ' The caret is put after "CLS", so the result shows that the header goes to the very top
        ' rather than to the caret.
        OnUi(Sub() Editor().ScriptRichTextBox.Select(3, 0))
        Answering(Sub() Editor().ScriptHeaderToolStripMenuItem.PerformClick(),
                  Sub(d)
                      Dim wizard As InsertScriptHeaderForm = DirectCast(d, InsertScriptHeaderForm)
                      wizard.txtScriptName.Text = "logon.kix"
                      wizard.txtAuthor.Text = "J. Smith"
                      wizard.txtDescription.Text = "Maps the drives"
                      Press(d, "Insert Header")
                  End Sub)
        ' The header sits between two borders of 73 asterisks, each after ";". A line holding one
        ' space and then the old script follow it. CStr(Today) gives the current culture's short
        ' date.
        Dim stars As String = ";" & New String("*"c, 73)
        Assert.Equal(String.Join(vbLf, stars, ";  Script Name:   logon.kix", ";  Author:        J. Smith", ";  Date:          " & CStr(Today),
                                 ";  Description:   Maps the drives", stars, " ", "CLS"), BoxText())
    End Sub

    ''' <summary>
    ''' The wizard's Browse opens the Registry Browser from inside the wizard's own modal dialog: a
    ''' value chosen there fills the key and value fields, and closing it without choosing leaves them.
    ''' </summary>
    <Fact>
    Public Sub RegistryWizardTakesTheKeyChosenInTheBrowserAndKeepsItWhenTheBrowserIsClosed()
        ' Mono's registry gives the key names in lower case.
        Const keyPath As String = "HKEY_CURRENT_USER\software\kixtartertests"
        Dim chosenKey As String = Nothing
        ' Creates the test key under HKEY_CURRENT_USER with the value Drive = "S:", so the browser
        ' has something to find. Finally deletes the whole key tree again.
        Microsoft.Win32.Registry.SetValue(keyPath, "Drive", "S:")
        Try
            NewScript()
            ' Three answers: the wizard, the browser opened by the first Browse, and the browser
            ' opened by the second Browse, which is closed without a choice. Each browser opens
            ' while the wizard's answer is inside Press, and the poll answers it from the
            ' browser's modal loop.
            Answering(Sub() Editor().RegistryAccessToolStripMenuItem.PerformClick(),
                      Sub(d)
                          Dim wizard As InsertRegistryAccessForm = DirectCast(d, InsertRegistryAccessForm)
                          Press(d, "Next >")
                          wizard.RadioButtonReadaValue.Checked = True
                          wizard.RadioButtonHKEYCU.Checked = True
                          Press(d, "Next >")
                          Press(d, "Browse..")
                          ' Once the first Browse returns, the browser's choice is already in both
                          ' fields.
                          chosenKey = wizard.txtKeyName.Text
                          Assert.Equal("Drive", wizard.txtValue.Text)
                          ' The second Browse is answered by the third answer, which closes the
                          ' browser. The fields must keep what they held.
                          Press(d, "Browse..")
                          Assert.Equal(chosenKey, wizard.txtKeyName.Text)
                          Assert.Equal("Drive", wizard.txtValue.Text)
                          Press(d, "Finish")
                      End Sub,
                      Sub(d)
                          Dim browser As RegistryBrowserForm = DirectCast(d, RegistryBrowserForm)
                          ' The browser loads the wizard's root once it is activated.
                          Dim waited As Stopwatch = Stopwatch.StartNew()
                          ' DoEvents lets the browser's activation work run while this answer
                          ' waits on the UI thread. The 10-second bound ends the wait, and if the
                          ' tree never fills, the First calls below fail.
                          While browser.tvRegistryKeys.Nodes.Count = 0 AndAlso waited.Elapsed.TotalSeconds < 10
                              Application.DoEvents()
                          End While
                          Dim node As TreeNode = Nothing
                          ' Walks the path one name at a time: the first name among the root
                          ' nodes, then each next name among the children of the node found. First
                          ' throws if a name is missing.
                          For Each name As String In keyPath.Split("\"c)
                              node = If(node Is Nothing, browser.tvRegistryKeys.Nodes, node.Nodes).Cast(Of TreeNode)().First(Function(n) n.Text = name)
                          Next
                          browser.tvRegistryKeys.SelectedNode = node
                          ' The value must be selected in the list, not only the key in the tree,
                          ' before the select button is pressed.
                          browser.lvValues.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = "Drive").Selected = True
                          Press(d, "Select this value")
                      End Sub,
                      Sub(d) d.Close())
            Assert.Equal(keyPath, chosenKey)
            ' StartsWith with the trailing LF is used because the wizard inserts more lines after
            ' the ReadValue call.
            Assert.StartsWith("$ReturnCode=ReadValue(""" & keyPath & """,""Drive"")" & vbLf, BoxText())
        Finally
            Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree("software\kixtartertests")
        End Try
    End Sub

    ''' <summary>
    ''' The data type picked on step 3's own panel is written even when the wizard's Next, not the
    ''' panel's back button, leaves it; and the panel goes with the step.
    ''' </summary>
    <Fact>
    Public Sub RegistryWizardWritesTheDataTypeChosenOnItsPanel()
        NewScript()
        Answering(Sub() Editor().RegistryAccessToolStripMenuItem.PerformClick(),
                  Sub(d)
                      Dim wizard As InsertRegistryAccessForm = DirectCast(d, InsertRegistryAccessForm)
                      Press(d, "Next >")
                      wizard.RadioButtonWriteAValue.Checked = True
                      wizard.RadioButtonHKEYCU.Checked = True
                      Press(d, "Next >")
                      wizard.txtKeyName.Text = "HKEY_CURRENT_USER\Software\Example"
                      wizard.txtValue.Text = "Count"
                      Press(d, "Next >")
                      wizard.txtValueToWrite.Text = "3"
                      ' This button shows the data-type panel inside step 3. The type is picked
                      ' there, and the wizard's own Next leaves the step.
                      wizard.ButtonChangeDataType.PerformClick()
                      wizard.RadioButtonREG_DWORD.Checked = True
                      Press(d, "Next >")
                      ' Once the step has changed, the panel must be hidden together with it.
                      Assert.False(wizard.pWriteOptions.Visible)
                      Press(d, "Finish")
                  End Sub)
        ' The type picked on the panel, REG_DWORD, ends up as the fourth argument.
        Assert.StartsWith("$ReturnCode=WriteValue(""HKEY_CURRENT_USER\Software\Example"",""Count"",""3"",""REG_DWORD"")", BoxText())
    End Sub

    <Fact>
    Public Sub OptionsSavesItalicCommentsAndCaseConversionForTheEditorAndCancelKeepsThem()
        ' The saved setting at the start. The checks compare against it, and Finally restores it.
        Dim before As Boolean = Kixtarter.My.Settings.FormattingItalicizeComments
        ' Selects index 2 of "; note", a character inside the comment, and reports on the UI
        ' thread whether its font is italic.
        Dim commentIsItalic As Func(Of Boolean) = Function()
                                                      Dim italic As Boolean
                                                      OnUi(Sub()
                                                               Editor().ScriptRichTextBox.Select(2, 1)
                                                               italic = Editor().ScriptRichTextBox.SelectionFont.Italic
                                                           End Sub)
                                                      Return italic
                                                  End Function
        NewScript("; note" & vbLf & "CLS")
        Try
            ' Before the dialog, the box must agree with the saved setting.
            Assert.Equal(before, commentIsItalic())
            WithDialog(Of OptionsForm)(Editor().OptionsToolStripMenuItem,
                                       Sub(options)
                                           options.chkItalicizeComments.Checked = Not before
                                           ' Save must re-colour the open script at once, so the
                                           ' comment's italic state flips without any other step.
                                           options.cmdSave.PerformClick()
                                       End Sub)
            Assert.Equal(Not before, commentIsItalic())
            WithDialog(Of OptionsForm)(Editor().OptionsToolStripMenuItem,
                                       Sub(options)
                                           options.chkItalicizeComments.Checked = before
                                           ' Cancel must neither touch the box nor undo the
                                           ' earlier Save.
                                           options.cmdCancel.PerformClick()
                                       End Sub)
            Assert.Equal(Not before, commentIsItalic())
            ' Reload rereads the settings from their saved store, so this shows that Save wrote
            ' them and did not only change them in memory.
            OnUi(Sub() Kixtarter.My.Settings.Reload())
            Assert.Equal(Not before, Kixtarter.My.Settings.FormattingItalicizeComments)
            ' A Save that changes only the case conversion takes effect on the next paste.
            WithDialog(Of OptionsForm)(Editor().OptionsToolStripMenuItem,
                                       Sub(options)
                                           options.chkAutoConvertCommandsandFunctionsCase.Checked = False
                                           options.chkAutoConvertMacrosToUppercase.Checked = False
                                           options.cmdSave.PerformClick()
                                       End Sub)
            OnUi(Sub()
                     ' The leading LF puts the pasted text on a new line after "CLS". With both
                     ' conversions off, the keyword, function and macro keep the lower case as
                     ' pasted.
                     Clipboard.SetText(vbLf & "endif messagebox(""a"") @userid")
                     Box().Select(Box().TextLength, 0)
                     Editor().PasteToolStripMenuItem.PerformClick()
                     Assert.EndsWith("CLS" & vbLf & "endif messagebox(""a"") @userid", Box().Text)
                 End Sub)
        Finally
            ' Turns both conversions back on, in the saved settings and in the two Boolean
            ' variables, and restores the italic setting. Manual Recolor then re-colours the box
            ' with them.
            OnUi(Sub()
                     Kixtarter.My.Settings.FormattingConvertCommandsAndFunctions = True
                     Kixtarter.My.Settings.FormattingConvertMacros = True
                     ConvertCommandsAndFunctionsBoolean = True
                     ConvertMacrosBoolean = True
                     Kixtarter.My.Settings.FormattingItalicizeComments = before
                     Kixtarter.My.Settings.Save()
                     Editor().ManualRecolorToolStripMenuItem.PerformClick()
                 End Sub)
        End Try
    End Sub

    <Fact>
    Public Sub ContentsWithoutAHelpFileSaysItWasNotFound()
        Dim message As String = Nothing
        ' The message box's title and text are joined into one string and checked after Answering
        ' returns.
        Answering(Sub() Editor().ContentsToolStripMenuItem.PerformClick(),
                  Sub(d)
                      message = d.Text & ": " & MessageText(d)
                      Press(d, "OK")
                  End Sub)
        Assert.Equal("No Help File!: The help file was not found.  Please run the updater and download the Kixtarter.chm file to reinstall it.", message)
    End Sub

End Class
