Imports System.Drawing.Printing
Imports System.IO

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Private Sub MainForm_Activated(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Activated
        SetupCutCopyPaste()
        UpdateUndoRedo()
        If ScriptRichTextBox.Enabled = True Then
            GoToLineNumberToolStripTextBox.Enabled = True
            CloseToolStripMenuItem.Enabled = True
            PropertiesToolStripMenuItem.Enabled = True
            SaveToolStripMenuItem.Enabled = True
            SaveAsToolStripMenuItem.Enabled = True
            ExportFileAsToolStripMenuItem.Enabled = True
            PrintToolStripMenuItem.Enabled = True
            EditToolStripMenuItem.Enabled = True
            SelectAllToolStripMenuItem.Enabled = True
            FindToolStripMenuItem.Enabled = True
            ReplaceToolStripMenuItem.Enabled = True
            GoToToolStripMenuItem.Enabled = True
            FindToolStripTextBox.Enabled = True
            FormatToolStripMenuItem.Enabled = True
            InsertToolStripMenuItem.Enabled = True
            SelectAllToolStripMenuItem.Enabled = True
            DebugToolStripMenuItem.Enabled = True
            RunScriptNormallyToolStripMenuItem.Enabled = True
            If CompatibilityVersionInteger = 423 Or CompatibilityVersionInteger = 466 Then
                RunScriptInDebugModeToolStripMenuItem.Enabled = True
                RefreshGroupMembershipInfoCachefToolStripMenuItem.Enabled = True
                InvisibleModeiToolStripMenuItem.Enabled = True
            Else
                RunScriptInDebugModeToolStripMenuItem.Enabled = False
                RefreshGroupMembershipInfoCachefToolStripMenuItem.Enabled = False
                InvisibleModeiToolStripMenuItem.Enabled = False
            End If
            If CompatibilityVersionInteger = 466 Then
                PretokenizeScriptToolStripMenuItem.Enabled = True
                PretokenizeScriptToolStripMenuItem.Enabled = True
            Else
                PretokenizeScriptToolStripMenuItem.Enabled = False
                PretokenizeScriptToolStripMenuItem.Enabled = False
            End If
        Else
            GoToLineNumberToolStripTextBox.Enabled = False
            CloseToolStripMenuItem.Enabled = False
            PrintToolStripMenuItem.Enabled = False
            PropertiesToolStripMenuItem.Enabled = False
            SaveToolStripMenuItem.Enabled = False
            SaveAsToolStripMenuItem.Enabled = False
            ExportFileAsToolStripMenuItem.Enabled = False
            EditToolStripMenuItem.Enabled = False
            SelectAllToolStripMenuItem.Enabled = False
            FindToolStripMenuItem.Enabled = False
            FormatToolStripMenuItem.Enabled = False
            InsertToolStripMenuItem.Enabled = False
            DebugToolStripMenuItem.Enabled = False
            FindToolStripTextBox.Enabled = False
            GoToToolStripMenuItem.Enabled = False
            myLineNumberingLabel.Text = "1"
        End If
        OpenToolStripButton.Enabled = OpenToolStripMenuItem.Enabled
        SaveToolStripButton.Enabled = SaveToolStripMenuItem.Enabled
        FindToolStripButton.Enabled = FindToolStripMenuItem.Enabled
        IndentToolStripButton.Enabled = FormatToolStripMenuItem.Enabled
        OutdentToolStripButton.Enabled = FormatToolStripMenuItem.Enabled
        CommentToolStripButton.Enabled = FormatToolStripMenuItem.Enabled
        UncommentToolStripButton.Enabled = FormatToolStripMenuItem.Enabled
        ContextMenuCopyToolStripMenuItem.Enabled = CopyToolStripMenuItem.Enabled
        ContextMenuCopyAsToolStripMenuItem.Enabled = CopyToolStripMenuItem.Enabled
        ContextMenuCutToolStripMenuItem.Enabled = CutToolStripMenuItem.Enabled
        ContextMenuPasteToolStripMenuItem.Enabled = PasteToolStripMenuItem.Enabled
        ContextMenuSelectAllToolStripMenuItem.Enabled = SelectAllToolStripMenuItem.Enabled
    End Sub

    Private Sub MainForm_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim result As MsgBoxResult
        If DocumentChangedBoolean = True Then
            If My.Settings.AutoSaveOnExit = True Then
                SaveToolStripButton_Click(Me, New System.EventArgs)
                ' A save that failed, or whose Save As was cancelled, keeps the window and the changes.
                e.Cancel = DocumentChangedBoolean
                If e.Cancel Then Exit Sub
            Else
                result = MsgBox("You have made changes to the current document.  Would you like to save the document?", MsgBoxStyle.YesNoCancel + MsgBoxStyle.Information, "Save Changes?")
                If result = MsgBoxResult.Cancel Then
                    e.Cancel = True
                    Exit Sub
                ElseIf result = MsgBoxResult.Yes Then
                    SaveToolStripButton_Click(Me, New System.EventArgs)
                    e.Cancel = DocumentChangedBoolean
                    If e.Cancel Then Exit Sub
                End If
            End If
        End If
        If RestoreToDefaultsBoolean = False Then
            My.Settings.GeneralWordWrap = WordWrapToolStripMenuItem.Checked
            My.Settings.GeneralLineNumbering = DisplayLineNumbersToolStripMenuItem.Checked
            My.Settings.DebugISwitch = InvisibleModeiToolStripMenuItem.Checked
            My.Settings.DebugFSwitch = RefreshGroupMembershipInfoCachefToolStripMenuItem.Checked
            My.Settings.DebugUSwitch = PromptForAPassworduToolStripMenuItem.Checked
            My.Settings.GeneralWindowState = Me.WindowState
            If Me.WindowState = FormWindowState.Normal Then
                My.Settings.GeneralMainFormHeight = Me.Height
                My.Settings.GeneralMainFormWidth = Me.Width
            End If
            My.Settings.PathsLastSaved = LastSavedFilePathString
            My.Settings.PathsLastOpened = LastOpenedFilePathString
            My.Settings.PathsLastOpenedEXT = LastOpenedFileExtensionString
            My.Settings.Save()
        End If
        ClearUndo()
    End Sub

    Private Sub MainForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Me.Hide()
        NormalRichTextFont = My.Settings.GeneralFont
        Dim SysDecimalSeparator As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Control Panel\International", "sDecimal", ".").ToString
        myVersionNumber = My.Application.Info.Version.Major & SysDecimalSeparator & IIf(My.Application.Info.Version.Minor < 10, "0" & My.Application.Info.Version.Minor.ToString, My.Application.Info.Version.Minor).ToString
        WordWrapToolStripMenuItem.Checked = My.Settings.GeneralWordWrap
        InvisibleModeiToolStripMenuItem.Checked = My.Settings.DebugISwitch
        RefreshGroupMembershipInfoCachefToolStripMenuItem.Checked = My.Settings.DebugFSwitch
        PromptForAPassworduToolStripMenuItem.Checked = My.Settings.DebugUSwitch
        ConvertMacrosBoolean = My.Settings.FormattingConvertMacros
        ConvertCommandsAndFunctionsBoolean = My.Settings.FormattingConvertCommandsAndFunctions
        AutoNestBoolean = My.Settings.FormattingAutoNest
        Select Case My.Settings.FormattingAutoNestAmount
            Case "TAB"
                IndentCharacterString = vbTab
            Case "2spaces"
                IndentCharacterString = "  "
            Case "4spaces"
                IndentCharacterString = "    "
        End Select
        CompatibilityVersionInteger = My.Settings.Compatibility
        If CompatibilityVersionInteger <> 363 And CompatibilityVersionInteger <> 423 And CompatibilityVersionInteger <> 466 Then
            CompatibilityVersionInteger = 466
        End If
        LastSavedFilePathString = My.Settings.PathsLastSaved
        LastOpenedFilePathString = My.Settings.PathsLastOpened
        LastOpenedFileExtensionString = My.Settings.PathsLastOpenedEXT
        SetupColorCoding()
        With ScriptRichTextBox
            .AcceptsTab = True
            .AllowDrop = True
            .DetectUrls = False
            .Enabled = False
            .Font = NormalRichTextFont
            .HideSelection = False
            .TabIndex = 0
            .WordWrap = False
        End With
        mColorRTB = New ColorRichTextBox.ColorRichTextBoxObject(ScriptRichTextBox)
        CheckVersion()
        Me.Text = "Kixtarter - KiXtart Script Editor - v" & myVersionNumber
        SetupInsertMenu()
        Me.Height = My.Settings.GeneralMainFormHeight
        Me.Width = My.Settings.GeneralMainFormWidth
        Me.WindowState = My.Settings.GeneralWindowState
        MainForm_Resize(Me, New System.EventArgs)
        PopulateMRUList()
        PopulateFavorites()
        ClearUndo()
        SetupCutCopyPaste()
        DisplayLineNumbersToolStripMenuItem.Checked = My.Settings.GeneralLineNumbering
        LineNumberingDisplay()
        Me.Show()
        Me.Refresh()
        Dim tempfilename As String = My.Settings.DebugLastTempFileName
        If My.Computer.FileSystem.FileExists(tempfilename) Then
            If MsgBox("Kixtarter has detected a temp file used by this program still exists.  This usually means that the debug process crashed.  Would you like to try and recover the temp file?", MsgBoxStyle.YesNo, "Recover file?") = MsgBoxResult.Yes Then
                PassedCommandString = tempfilename
                OpenFile("Existing")
                DocumentChangedBoolean = True
                UpdateCaption()
            Else
                CheckForPassedFile()
            End If
            My.Computer.FileSystem.DeleteFile(tempfilename)
        Else
            CheckForPassedFile()
        End If
        If My.Settings.GeneralShowTipsAtStartup Then
            Dim myTipForm As New TipOfTheDayForm
            myTipForm.ShowDialog(Me)
        End If
        My.Settings.TimesProgramRun += 1
        If My.Settings.TimesProgramRun > 24 And My.Settings.DonateLinkClicked = False Then
            If MsgBox("This is the 25th time you have run Kixtarter.  Hopefully you have found this program helpful in your KiXtart script editing.  Please consider making a donation to the creator of this software so I can continue updates to it.  Would you like to visit my PayPal donation link now?", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "Thanks for using this program!") = MsgBoxResult.Yes Then
                MakeADonationToolStripMenuItem_Click(Me, New System.EventArgs)
            Else
                MsgBox("If you'd like to make a donation in the future please click the Help menu ans select Make a Donation.", MsgBoxStyle.Information, "Maybe next time")
            End If
        End If
    End Sub

    Private Sub MainForm_Resize(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Me.Resize
        If Me.WindowState = FormWindowState.Normal Then
            If Me.Width < 350 Then
                Me.Width = 350
            End If
            If Me.Height < 140 Then
                Me.Height = 140
            End If
        End If
        myLineNumberingLabel.Height = Me.ScriptRichTextBox.Height
        UpdateLineNumberLabel()
        ScriptRichTextBox.WordWrap = WordWrapToolStripMenuItem.Checked
    End Sub

    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        Dim mytext As String
        If CloseFile() = True Then
            If My.Settings.NewScriptSkipWizard = True Then
                If ScriptRichTextBox.Enabled = False Then
                    ScriptRichTextBox.Text = ""
                    ScriptRichTextBox.SelectionColor = Color.Black
                    EnableTextBox("JunkName")
                    MainForm_Activated(Me, New System.EventArgs)
                End If
            Else
                Using myNewScriptWizard As New NewScriptWizardForm
                    myNewScriptWizard.RTBEnabled = ScriptRichTextBox.Enabled
                    myNewScriptWizard.ShowDialog(Me)
                    If myNewScriptWizard.CancelClicked = True Then
                        ScriptRichTextBox.Text = ""
                        ScriptRichTextBox.SelectionColor = Color.Black
                        EnableTextBox("JunkName")
                    Else
                        ScriptRichTextBox.SelectionStart = 0
                        ScriptRichTextBox.SelectionLength = 0
                        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString(myNewScriptWizard.Header)
                        mytext = myNewScriptWizard.ScriptName
                        Select Case mytext
                            Case ""
                                EnableTextBox("JunkName")
                            Case Else
                                Select Case My.Computer.FileSystem.GetFileInfo(mytext).Extension
                                    Case ".scr", ".kix", ".udf", ".kxs", ".txt", ".kxf"
                                        CurrentFileString = mytext
                                    Case Else
                                        CurrentFileString = mytext & ".kix"
                                End Select
                                EnableTextBox(CurrentFileString)
                        End Select
                        DocumentChangedBoolean = True
                        UpdateCaption()
                    End If
                    MainForm_Activated(Me, New System.EventArgs)
                    UpdateCursorInformation()
                    myNewScriptWizard.Dispose()
                End Using
                If Len(ScriptRichTextBox.Text) > 1 Then
                    ScriptRichTextBox.SelectionStart = (Len(ScriptRichTextBox.Text) - 1)
                End If
            End If
            ScriptRichTextBox.Focus()
            UpdateCursorInformation()
        End If
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        OpenFile("New")
    End Sub


    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        CloseFile()
    End Sub

    Private Sub PropertiesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PropertiesToolStripMenuItem.Click
        Using myFileInformationForm As New FileInformationForm
            myFileInformationForm.FileToCheck = CurrentFileString
            myFileInformationForm.ShowDialog(Me)
            myFileInformationForm.Dispose()
        End Using
    End Sub


    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        If CurrentFileString = "Untitled" Or CurrentFileString = "" Or StatusStriponFormMain.Items(5).Text = "Editing New File" Then
            SaveFileDialogFilenameString = "Untitled" & LastOpenedFileExtensionString
            SaveAsToolStripMenuItem_Click(Me, New System.EventArgs)
        ElseIf StatusStriponFormMain.Items(5).Text = "Editing Created File" Then
            If InStr(1, CurrentFileString, ".") = 0 Then
                CurrentFileString = CurrentFileString & LastOpenedFileExtensionString
            End If
            SaveFileDialogFilenameString = CurrentFileString
            SaveAsToolStripMenuItem_Click(Me, New System.EventArgs)
        Else
            FileSave(CurrentFileString)
            LastSavedFilePathString = My.Computer.FileSystem.GetParentPath(CurrentFileString)
        End If
    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click
        If LastSavedFilePathString = "" Then
            LastSavedFilePathString = "C:\"
        End If
        Dim mySaveFileDialog As New SaveFileDialog
        mySaveFileDialog.InitialDirectory = LastSavedFilePathString
        mySaveFileDialog.FileName = SaveFileDialogFilenameString
        mySaveFileDialog.Title = "Save Script File As"
        mySaveFileDialog.OverwritePrompt = True
        mySaveFileDialog.Filter = "Script files (*.kxf;*.kix;*.kxs;*.scr;*.udf;*.txt)|*.kxf;*.kix;*.kxs;*.scr;*.udf;*.txt|All files (*.*)|*.*"
        If mySaveFileDialog.ShowDialog() = DialogResult.OK Then
            If Len(mySaveFileDialog.FileName) = 0 Then
                Exit Sub
            End If
            If mySaveFileDialog.FileName = "" Then
                CurrentFileString = StatusStriponFormMain.Items(0).Text
            Else
                CurrentFileString = mySaveFileDialog.FileName
            End If
            SaveFileDialogFilenameString = CurrentFileString
            LastSavedFilePathString = My.Computer.FileSystem.GetParentPath(CurrentFileString)
            FileSave(CurrentFileString)
        End If
        mySaveFileDialog = Nothing
    End Sub

    Private Sub RichTextFormatrtfToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RichTextFormatrtfToolStripMenuItem.Click
        Dim mySaveFileDialog As New SaveFileDialog
        If LastOpenedFileExtensionString = "" Then
            LastOpenedFileExtensionString = ".kix"
        End If
        If LastOpenedFilePathString = "" Then
            LastOpenedFilePathString = Application.StartupPath
        End If
        With mySaveFileDialog
            If CurrentFileString = "" Then
                CurrentFileString = "Untitled"
            End If
            .FileName = CurrentFileString & ".rtf"
            .Title = "Export Rich Text Format File..."
            .Filter = "Rich Text Format (*.rtf)|*.rtf|All files (*.*)|*.*"
            If .ShowDialog = DialogResult.OK Then
                If Len(.FileName) = 0 Then
                    Exit Sub
                End If
                ScriptRichTextBox.SaveFile(.FileName)
            End If
        End With
    End Sub

    Private Sub WebPAgehtmhtmlToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebPAgehtmhtmlToolStripMenuItem.Click
        Dim myOriginalStart As Integer = ScriptRichTextBox.SelectionStart
        Dim myOriginalSelectionLength As Integer = ScriptRichTextBox.SelectionLength
        LockWindow(True)
        ScriptRichTextBox.SelectionStart = 0
        ScriptRichTextBox.SelectionLength = Len(ScriptRichTextBox.Text)
        Dim StreamString As String = ScriptRichTextBox.SelectedRtf
        ScriptRichTextBox.SelectionStart = myOriginalStart
        ScriptRichTextBox.SelectionLength = myOriginalSelectionLength
        LockWindow(False)
        ExportAsHTML(StreamString, 0)
    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        Dim myPrintDialog As New PrintDialog
        Dim myPrintDocument As New PrintDocument
        Dim TempFileName As String = My.Computer.FileSystem.GetTempFileName
        Dim myText As String = Replace(ScriptRichTextBox.Text, vbTab, "     ")
        Dim StreamWriter As New StreamWriter(TempFileName)
        StreamWriter.Write(myText)
        StreamWriter.Close()
        myPrintDialog.Document = myPrintDocument
        myPrintDialog.AllowSomePages = False
        myPrintDialog.AllowSelection = False
        myPrintDialog.AllowPrintToFile = False
        myPrintDialog.ShowHelp = False
        If myPrintDialog.ShowDialog() = DialogResult.OK Then
            Try
                StreamToPrint = New StreamReader(TempFileName)
                Try
                    AddHandler myPrintDocument.PrintPage, AddressOf PrintPage
                    myPrintDocument.Print()
                Catch ex As Exception
                    MsgBox("Error thrown.  Details: " & ex.Message, MsgBoxStyle.Critical, "Printing Error")
                Finally
                    StreamToPrint.Close()
                End Try
            Catch ex As Exception
                MsgBox("Error thrown.  Details: " & ex.Message, MsgBoxStyle.Critical, "Printing Error")
            End Try
        End If
        My.Computer.FileSystem.DeleteFile(TempFileName)
        myPrintDocument = Nothing
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub UndoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UndoToolStripMenuItem.Click
        IsProcessingTextBoolean = True
        If My.Computer.FileSystem.FileExists(UndoBufferFilePathStringArray(UndoPositionInteger - 1)) Then
            ScriptRichTextBox.LoadFile(UndoBufferFilePathStringArray(UndoPositionInteger - 1), RichTextBoxStreamType.RichText)
            ScriptRichTextBox.SelectionStart = UndoBufferCursorPostionIntegerArray(UndoPositionInteger - 1)
            If UndoPositionInteger > 1 Then
                UndoPositionInteger -= 1
            End If
            If UndoPositionInteger < 2 Then
                UndoToolStripMenuItem.Enabled = False
                DocumentChangedBoolean = False
                UpdateCaption()
            End If
            RedoToolStripMenuItem.Enabled = True
        Else
            UndoToolStripMenuItem.Enabled = False
        End If
        UpdateUndoRedo()
        IsProcessingTextBoolean = False
    End Sub

    Private Sub RedoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RedoToolStripMenuItem.Click
        IsProcessingTextBoolean = True
        UndoToolStripMenuItem.Enabled = True
        If My.Computer.FileSystem.FileExists(UndoBufferFilePathStringArray(UndoPositionInteger + 1)) Then
            ScriptRichTextBox.LoadFile(UndoBufferFilePathStringArray(UndoPositionInteger + 1), RichTextBoxStreamType.RichText)
            ScriptRichTextBox.SelectionStart = UndoBufferCursorPostionIntegerArray(UndoPositionInteger + 1)
            UndoPositionInteger += 1
            If UndoPositionInteger = UndoCountInteger Then
                RedoToolStripMenuItem.Enabled = False
            End If
        Else
            RedoToolStripMenuItem.Enabled = False
        End If
        UpdateUndoRedo()
        IsProcessingTextBoolean = False
    End Sub

    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click
        ScriptRichTextBox.Cut()
        Backup()
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        ScriptRichTextBox.Copy()
    End Sub

    Private Sub StraightHTMLToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StraightHTMLToolStripMenuItem.Click
        ExportAsHTML(ScriptRichTextBox.SelectedRtf, 1)
    End Sub

End Class
