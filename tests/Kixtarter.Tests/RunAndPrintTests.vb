''' <summary>
''' Debug > Run, Run in Debug Mode and Pre-tokenize with the stand-in Kix32.exe built beside the
''' editor, and File > Print to the cups-pdf queue that stubs/print-queue.sh sets up.
''' </summary>
Public Class RunAndPrintTests

    ''' <summary>
    ''' Saves the text as a script in a new temporary folder, opens it as File > Open does once its
    ''' dialog is answered, points the options at the stand-in KiXtart, runs the action and returns
    ''' the debug info that Display Debug would show.
    ''' </summary>
    Private Shared Function WithSavedScript(ByVal text As String, ByVal action As Action(Of String)) As String
        ' A random name under the temp path gives each call its own folder, which Finally deletes
        ' with its contents.
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Dim script As String = Path.Combine(folder, "logon.kix")
        ' Kept so that Finally can restore the KiXtart location this helper overrides.
        Dim kixtartBefore As String = Kixtarter.My.Settings.DebugKiXtartLocation
        Directory.CreateDirectory(folder)
        File.WriteAllText(script, text)
        Try
            ' Kix32.exe is looked for in the same folder as the MainForm assembly.
            Kixtarter.My.Settings.DebugKiXtartLocation = Path.Combine(Path.GetDirectoryName(GetType(MainForm).Assembly.Location), "Kix32.exe")
            OnUi(Sub()
                     ' Setting the file name and calling EnableTextBox make later menu commands
                     ' act on this saved file. Emptying myDebugInfo first leaves only this run's
                     ' lines in the result.
                     SaveFileDialogFilenameString = script
                     myDebugInfo = ""
                     Editor().ScriptRichTextBox.LoadFile(script, RichTextBoxStreamType.PlainText)
                     Editor().EnableTextBox(script)
                 End Sub)
            action(script)
            ' Read as soon as action returns, so an action must finish its run before returning.
            Return myDebugInfo
        Finally
            Kixtarter.My.Settings.DebugKiXtartLocation = kixtartBefore
            Directory.Delete(folder, True)
        End Try
    End Function

    <Fact>
    Public Sub RunScriptNormallyReachesKiXtart()
        Dim info As String = WithSavedScript("? ""Hello""", Sub(script) OnUi(Sub() Editor().RunScriptNormallyToolStripMenuItem.PerformClick()))
        Assert.Contains("- KiXtart exited normally.", info)
    End Sub

    <Fact>
    Public Sub RunOfAScriptThatCannotBeReadGivesTheErrorLine()
        Dim info As String = WithSavedScript("? ""Hello""", Sub(script)
                                                              ' The script is deleted after it was opened, which
                                                              ' leaves KiXtart nothing to read, so the info must
                                                              ' report an error exit.
                                                              File.Delete(script)
                                                              OnUi(Sub() Editor().RunScriptInDebugModeToolStripMenuItem.PerformClick())
                                                          End Sub)
        Assert.Contains("- KiXtart exited with a error.", info)
    End Sub

    ''' <summary>
    ''' A changed script runs from a temp file whose name is in the settings file while KiXtart runs,
    ''' so that a next start can offer to recover it.
    ''' </summary>
    <Fact>
    Public Sub RunOfAChangedScriptRecordsItsTempFileOnDisk()
        ' Saved and restored because other tests share this setting.
        Dim useTempFiles As Boolean = Kixtarter.My.Settings.DebugUseTempFiles
        Kixtarter.My.Settings.DebugUseTempFiles = True
        Try
            Dim info As String = WithSavedScript("? ""Hello""", Sub(script) OnUi(Sub()
                                                                                     ' Marking the document changed is what sends the run
                                                                                     ' through a temporary file instead of the saved
                                                                                     ' script.
                                                                                     DocumentChangedBoolean = True
                                                                                     Editor().RunScriptNormallyToolStripMenuItem.PerformClick()
                                                                                 End Sub))
            Assert.Contains("- Using a temporary file", info)
            ' A new MySettings instance reads the values that were saved, not the in-memory ones,
            ' so this shows the temp file name was written out.
            Dim onDisk As String = New Kixtarter.My.MySettings().DebugLastTempFileName
            Assert.NotEqual("", onDisk)
            Assert.Contains(onDisk, info)
            ' The name is still recorded after the run, while the file itself is already gone.
            Assert.False(File.Exists(onDisk))
        Finally
            Kixtarter.My.Settings.DebugUseTempFiles = useTempFiles
        End Try
    End Sub

    <Fact>
    Public Sub RunInDebugModePassesTheTickedRunOptionsAndDisplayDebugShowsThem()
        Dim shown As String = Nothing
        WithSavedScript("? ""Hello""",
                        Sub(script)
                            Try
                                OnUi(Sub()
                                         ' Clicking these two items ticks them, which adds -f and
                                         ' -i to the command line, and the debug-mode run adds -d.
                                         Editor().RefreshGroupMembershipInfoCachefToolStripMenuItem.PerformClick()
                                         Editor().InvisibleModeiToolStripMenuItem.PerformClick()
                                         Editor().RunScriptInDebugModeToolStripMenuItem.PerformClick()
                                     End Sub)
                                Answering(Sub() Editor().DisplayDebugToolStripMenuItem.PerformClick(),
                                          Sub(d)
                                              shown = MessageText(d)
                                              Press(d, "OK")
                                          End Sub)
                                ' For a script at /tmp/x/logon.kix, the line must contain
                                ' …Kix32.exe" "/tmp/x/logon.kix" -f -i -d followed by CR LF.
                                Assert.Contains("- Command to pass is " & Kixtarter.My.Settings.DebugKiXtartLocation & """ """ & script & """ -f -i -d" & vbCrLf, shown)
                            Finally
                                OnUi(Sub()
                                         ' Both items are unticked again so that later runs get a
                                         ' plain command line.
                                         Editor().RefreshGroupMembershipInfoCachefToolStripMenuItem.Checked = False
                                         Editor().InvisibleModeiToolStripMenuItem.Checked = False
                                     End Sub)
                            End Try
                        End Sub)
        Assert.Contains("- KiXtart exited normally.", shown)
    End Sub

    <Fact>
    Public Sub PretokenizeLeavesTheKxFile()
        WithSavedScript("? ""Hello""", Sub(script)
                                          OnUi(Sub() Editor().PretokenizeScriptToolStripMenuItem.PerformClick())
                                          ' Pretokenizing leaves a .kx file beside the script, for
                                          ' example logon.kx for logon.kix.
                                          Assert.True(File.Exists(Path.ChangeExtension(script, ".kx")))
                                      End Sub)
    End Sub

    <Fact>
    Public Sub PrintOfATwoPageScriptGivesATwoPagePdf()
        ' cups-pdf writes into PDF in the home that /etc/passwd gives, not in $HOME.
        Dim pdfFolder As String = File.ReadAllLines("/etc/passwd").First(Function(l) l.StartsWith(Environment.UserName & ":")).Split(":"c)(5) & "/PDF"
        ' Only files written after this moment count, so older PDFs in the folder are ignored.
        Dim started As Date = Date.Now
        ' Without a printer the program's error box would be left waiting.
        Assert.NotEmpty(Printing.PrinterSettings.InstalledPrinters)
        ' Ninety numbered lines make a script long enough to fill two printed pages.
        WithSavedScript(String.Join(vbCrLf, Enumerable.Range(1, 90)),
                        Sub(script) OnUi(Sub()
                                             ' Answers the print dialog with OK once it shows.
                                             Dim accept As New Timer With {.Interval = 100}
                                             AddHandler accept.Tick, Sub()
                                                                         accept.Stop()
                                                                         ' The timer still ticks inside the print dialog's
                                                                         ' modal loop. It then takes the newest open form as
                                                                         ' that dialog and presses its accept button.
                                                                         Application.OpenForms(Application.OpenForms.Count - 1).AcceptButton.PerformClick()
                                                                     End Sub
                                             accept.Start()
                                             Editor().PrintToolStripMenuItem.PerformClick()
                                         End Sub))
        Dim pdf As String = ""
        ' Polls up to 100 times at 300 ms, about 30 seconds, until exactly one new file exists and
        ' its text holds the %%EOF marker that ends a complete PDF.
        For tries = 1 To 100
            Threading.Thread.Sleep(300)
            Dim made As String() = If(Directory.Exists(pdfFolder), Directory.GetFiles(pdfFolder).Where(Function(f) File.GetLastWriteTime(f) >= started).ToArray(), {})
            If made.Length = 1 Then pdf = File.ReadAllText(made(0))
            If pdf.Contains("%%EOF") Then
                File.Delete(made(0))
                Exit For
            End If
        Next
        ' Each page object carries /Type /Page, and \b stops the /Pages tree node from being
        ' counted.
        Assert.Equal(2, Text.RegularExpressions.Regex.Matches(pdf, "/Type\s*/Page\b").Count)
    End Sub

End Class
