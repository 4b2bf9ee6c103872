Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "INSERT CODE BUTTONS"

    'User wants to insert the PrimaryGroup
    Private Sub PrimaryGroupPRIMARYGROUPToolStripMenuItem_Click(
      ByVal sender As System.Object,
      ByVal e As System.EventArgs) _
      Handles PrimaryGroupPRIMARYGROUPToolStripMenuItem.Click

        'Insert the string into the stream
        ScriptRichTextBox.SelectedText = _
          mColorRTB.InsertTextString("@PRIMARYGROUP ")

    End Sub

    'User wants to insert the Privilege Level
    Private Sub PrivilegeLevelPRIVToolStripMenuItem_Click(
      ByVal sender As System.Object,
      ByVal e As System.EventArgs) _
      Handles PrivilegeLevelPRIVToolStripMenuItem.Click

        'Insert the string into the stream
        ScriptRichTextBox.SelectedText = _
          mColorRTB.InsertTextString("@PRIV ")

    End Sub

    'User wants to insert a comment
    Private Sub CommentCOMMENTToolStripMenuItem_Click(
      ByVal sender As System.Object,
      ByVal e As System.EventArgs) _
      Handles CommentCOMMENTToolStripMenuItem.Click

        'Insert the string into the stream
        ScriptRichTextBox.SelectedText = _
            mColorRTB.InsertTextString("@COMMENT ")

    End Sub

    'User wants to insert a carriage return and line feed
    Private Sub CarriageReturnAndLineFeedCRLFToolStripMenuItem_Click(
      ByVal sender As System.Object,
      ByVal e As System.EventArgs) _
      Handles CarriageReturnAndLineFeedCRLFToolStripMenuItem.Click

        'Insert the string into the stream
        ScriptRichTextBox.SelectedText = _
          mColorRTB.InsertTextString("@CRLF ")

    End Sub

    'User wants to insert a number of active RAS connections
    Private Sub NumberOfActiveRASConnectionsRASToolStripMenuItem_Click(
      ByVal sender As System.Object,
      ByVal e As System.EventArgs) _
      Handles NumberOfActiveRASConnectionsRASToolStripMenuItem.Click

        'Insert the string into the stream
        ScriptRichTextBox.SelectedText = _
            mColorRTB.InsertTextString("@RAS ")

    End Sub

    'User wants to insert a Message Box Command
    Private Sub MessageBoxToolStripMenuItem_Click(
      ByVal sender As System.Object,
      ByVal e As System.EventArgs) _
      Handles MessageBoxToolStripMenuItem.Click

        'Define and start up a new instance of InsertMessageBoxForm
        Dim ObjInsertMessageBoxForm As New InsertMessageBoxForm

        'Show the form in a centered location
        ObjInsertMessageBoxForm.ShowDialog(Me)


        'Check to see if they cancelled
        If Not ObjInsertMessageBoxForm.CancelClicked Then

            'They did not cancel, insert their code the way they want it inserted
            ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString(ObjInsertMessageBoxForm.TextToInsert)

            'Put this in the stack
            Backup()

        End If

        'Dispose of the form
        ObjInsertMessageBoxForm.Dispose()

    End Sub

    'User wants to insert drive mappings
    Private Sub DriveMappingToolStripMenuItem_Click(
      ByVal sender As System.Object,
      ByVal e As System.EventArgs) _
      Handles DriveMappingToolStripMenuItem.Click

        'Define and start up a new instance of InsertDriveMappingForm
        Dim ObjInsertDriveMappingForm As New InsertDriveMappingForm

        'Show the form in a centered location
        ObjInsertDriveMappingForm.ShowDialog(Me)


        'Check to see if they cancelled
        If ObjInsertDriveMappingForm.CancelClicked = False Then

            'They did not cancel, insert their code the way they want it inserted
            ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString(ObjInsertDriveMappingForm.TextToInsert)

            'Put this in the stack
            Backup()

        End If

        'Dispose of the form
        ObjInsertDriveMappingForm.Dispose()

    End Sub

    'User wants to insert the login dialog form code
    Private Sub LoginBannerToolStripMenuItem_Click(
      ByVal sender As System.Object,
      ByVal e As System.EventArgs) _
      Handles LoginBannerToolStripMenuItem.Click

        'Define and start up a new instance of InsertLogonDialogForm
        Dim ObjInsertLogonDialogForm As New InsertLogonDialogForm

        'Show the form in a centered location
        ObjInsertLogonDialogForm.ShowDialog(Me)

        'Check to see if they cancelled
        If ObjInsertLogonDialogForm.CancelClicked = False Then

            'They did not cancel, insert their code the way they want it inserted
            ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString(ObjInsertLogonDialogForm.TextToInsert)

            'Put this in the stack
            Backup()

        End If

        'Dispose of the form
        ObjInsertLogonDialogForm.Dispose()

    End Sub

    'User wants to insert the script header
    Private Sub ScriptHeaderToolStripMenuItem_Click(
      ByVal sender As System.Object,
      ByVal e As System.EventArgs) _
      Handles ScriptHeaderToolStripMenuItem.Click

        'Define and start up a new instance of InsertScriptHeaderForm
        Dim ObjInsertScriptHeaderForm As New InsertScriptHeaderForm

        'Show the form in a centered location
        ObjInsertScriptHeaderForm.ShowDialog(Me)

        'Check to see if they cancelled
        If ObjInsertScriptHeaderForm.CancelClicked = False Then

            'They did not cancel, insert their code the way they want it insert
            'Put the cursor at the start of the box
            ScriptRichTextBox.SelectionStart = 0
            ' Collapse the selection at position 0 so the header goes at the top of the script and
            ' replaces no selected text.
            ScriptRichTextBox.SelectionLength = 0

            'Find the start
            Dim OriginalSelectionStartLong As Integer = ScriptRichTextBox.SelectionStart

            'Insert the header
            ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString(ObjInsertScriptHeaderForm.Header)

            'Select none
            ScriptRichTextBox.SelectionLength = 0

            'Move to the end of the header
            ScriptRichTextBox.SelectionStart = OriginalSelectionStartLong + Len(ObjInsertScriptHeaderForm.Header)

            'Put this in the stack
            Backup()

        End If

        'Dispose of the form
        ObjInsertScriptHeaderForm.Dispose()

    End Sub

    'User wants to insert registry access code
    Private Sub RegistryAccessToolStripMenuItem_Click(
      ByVal sender As System.Object,
      ByVal e As System.EventArgs) _
      Handles RegistryAccessToolStripMenuItem.Click

        'Define and start up a new instance of InsertRegistryAccessForm
        Dim ObjInsertRegistryAccessForm As New InsertRegistryAccessForm

        'Show the form in a centered location
        ObjInsertRegistryAccessForm.ShowDialog(Me)

        'Check to see if they cancelled
        If ObjInsertRegistryAccessForm.CancelClicked = False Then

            'They did not cancel, insert their code the way they want it inserted
            ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString(ObjInsertRegistryAccessForm.TextToInsert)

            'Put this in the stack
            Backup()

        End If

        'Dispose of the form
        ObjInsertRegistryAccessForm.Dispose()

    End Sub

    'User wants to insert today's date and time
    Private Sub TodaysDateTimeToolStripMenuItem_Click(
      ByVal sender As System.Object,
      ByVal e As System.EventArgs) _
      Handles TodaysDateTimeToolStripMenuItem.Click

        'Insert the string into the stream
        ScriptRichTextBox.SelectedText = System.DateTime.Now.ToString(myDTFI)

        'Save the undo information
        Backup()

    End Sub

    'User wants to insert text from a file
    Private Sub TextFromAFileToolStripMenuItem_Click(
      ByVal sender As System.Object,
      ByVal e As System.EventArgs) _
      Handles TextFromAFileToolStripMenuItem.Click

        ' Reads the chosen file whole into InsertTextFromFileForm for preview. The text is
        ' inserted at the caret only if that form was not cancelled.
        Dim InsertTextFromFileOpenFileDialogObject As New OpenFileDialog
        Dim FileName As String
        Dim ObjStreamReader As System.IO.StreamReader
        Dim InsertTextFromFileFormObject As InsertTextFromFileForm

        'Check the extension
        If LastOpenedFileExtensionString = "" Then LastOpenedFileExtensionString = ".kix"

        'Set the path
        If LastOpenedFilePathString = "" Then LastOpenedFilePathString = Application.StartupPath

        '**********************************************************************************************
        'Get a filename
        With InsertTextFromFileOpenFileDialogObject

            'Set the title
            .Title = "Insert File..."

            'Set some file filters
            .Filter = "Script files (*.kxf;*.kix;*.kxs;*.scr;*.udf;*.txt)|*.kxf;*.kix;*.kxs;*.scr;*.udf;*.txt|All files (*.*)|*.*"

            'See if they selected a file
            If .ShowDialog() <> Windows.Forms.DialogResult.OK Then Return
            ' Covers a dialog that returns OK with no file name.
            If Len(.FileName) = 0 Then Return

            'Get the file name
            FileName = .FileName

            'Save the path
            LastOpenedFilePathString = My.Computer.FileSystem.GetParentPath(.FileName)

            'Save the extension
            LastOpenedFileExtensionString = My.Computer.FileSystem.GetFileInfo(.FileName).Extension

        End With

        '**********************************************************************************************

        'Define and start up a new instance of InsertTextFromFileForm
        InsertTextFromFileFormObject = New InsertTextFromFileForm

        'Open the file using a stream reader
        ObjStreamReader = New System.IO.StreamReader(FileName)

        'Save the text we got from the file
        InsertTextFromFileFormObject.TextToInsert = ObjStreamReader.ReadToEnd

        'Close the file
        ObjStreamReader.Close()

        'Show the form in a centered location
        InsertTextFromFileFormObject.ShowDialog(Me)

        'Check to see if they cancelled
        If InsertTextFromFileFormObject.CancelClicked = False Then

            'They did not cancel, insert their code the way they want it inserted
            ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString(InsertTextFromFileFormObject.TextToInsert)

            'Save the undo information
            Backup()

        End If

        'Release the form
        InsertTextFromFileFormObject.Dispose()
        InsertTextFromFileFormObject = Nothing

    End Sub

#End Region

    '--------------------------------------------------------------------------------------------------
    Private Sub ClearMRUListToolStripMenuItem_Click(
      ByVal sender As System.Object,
      ByVal e As System.EventArgs) _
        Handles ClearMRUListToolStripMenuItem.Click
        ClearOutMRU()

    End Sub

#Region "VIEW MENU CODE"

    'User wants to turn line numbering on/off
    Private Sub DisplayLineNumbersToolStripMenuItem_Click(
      ByVal sender As System.Object,
      ByVal e As System.EventArgs) _
      Handles DisplayLineNumbersToolStripMenuItem.Click

        'Change the check to not checked or vice versa
        DisplayLineNumbersToolStripMenuItem.Checked = Not DisplayLineNumbersToolStripMenuItem.Checked

        'Display the text in the form
        LineNumberingDisplay()

    End Sub

    'User wants to turn on word wrap
    Private Sub WordWrapToolStripMenuItem_Click(
      ByVal sender As System.Object,
      ByVal e As System.EventArgs) _
      Handles WordWrapToolStripMenuItem.Click

        'Change the check to not checked or vice versa
        WordWrapToolStripMenuItem.Checked = Not WordWrapToolStripMenuItem.Checked

        'Fire the resize event
        MainForm_Resize(Me, New System.EventArgs)

    End Sub

#End Region

    '--------------------------------------------------------------------------------------------------
    'User wants to adjust the options
    Private Sub OptionsToolStripMenuItem_Click(
      ByVal sender As System.Object,
      ByVal e As System.EventArgs) _
      Handles OptionsToolStripMenuItem.Click

        'Define and start up a new instance of OptionsForm
        Dim ObjOptionsForm As New OptionsForm

        'Show the form in the Center
        ObjOptionsForm.ShowDialog(Me)

        'Was it a Kixtart >4.60 setting?
        If ObjOptionsForm.CompatibilityChange = True Then
            ' A compatibility change rebuilds the insert menu and recolors once. ColorChange is
            ' cleared so the check below does not recolor a second time.
            SetupInsertMenu()
            RecolorTextBox()
            ObjOptionsForm.ColorChange = False
        End If

        'Was it a color change?
        If ObjOptionsForm.ColorChange = True Then RecolorTextBox()

        'Dispose of the form
        ObjOptionsForm.Dispose()

        'Resize the RTB and LineNumberingLabel
        MainForm_Resize(Me, New System.EventArgs)

    End Sub

#Region "HELP MENU CODE"

    'Show the contents
    Private Sub ContentsToolStripMenuItem_Click(
      ByVal sender As System.Object,
      ByVal e As System.EventArgs) _
      Handles ContentsToolStripMenuItem.Click

        '---------------------------------------------------
        'Show the help file
        Dim HelpFilePathString As String =
            Application.StartupPath & "\kixtarter.chm"

        'Can we find the help file?
        If My.Computer.FileSystem.FileExists(HelpFilePathString) = False Then
            ' Without the help file there is nothing to open, so warn and stop.
            MsgBox("The help file was not found.  Please run the updater and download the Kixtarter.chm file to reinstall it.",
                   MsgBoxStyle.Critical + MsgBoxStyle.OkOnly,
                   "No Help File!")
            Return
        End If

        'Show the chm help file
        Process.Start(HelpFilePathString)

    End Sub

    'Tip of the Day
    Private Sub TipOfTheDayToolStripMenuItem_Click(
      ByVal sender As System.Object,
      ByVal e As System.EventArgs) _
      Handles TipOfTheDayToolStripMenuItem.Click

        Using MyTipOfTheDayForm As New TipOfTheDayForm
            MyTipOfTheDayForm.ShowDialog(Me)
            MyTipOfTheDayForm.Dispose()
        End Using

    End Sub

#Region "HELP MENU ABOUT CODE"

    'Submit bug or enhancement
    Private Sub SubmitBugOrFeedbackToolStripMenuItem_Click(
      ByVal sender As System.Object,
      ByVal e As System.EventArgs) _
      Handles SubmitBugOrFeedbackToolStripMenuItem.Click

        Process.Start("http://www.editorsite.example/kixtarter.html")

    End Sub

    'Show the donation website
    Private Sub MakeADonationToolStripMenuItem_Click(
      ByVal sender As System.Object,
      ByVal e As System.EventArgs) _
      Handles MakeADonationToolStripMenuItem.Click

        ' The click is recorded in settings before the browser is started.
        My.Settings.DonateLinkClicked = True
        Process.Start("https://www.paypal.com/xclick/business=donations%40mail%2eexample&item_name=Kixtarter%20Donations&no_shipping=0&no_note=1&tax=0&currency_code=USD")

    End Sub

    'Show the about dialog
    Private Sub AboutKixtarterToolStripMenuItem_Click(
      ByVal sender As System.Object,
      ByVal e As System.EventArgs) _
      Handles AboutKixtarterToolStripMenuItem.Click

        ShowAboutDialog()

    End Sub

#End Region

#End Region

#Region "CONTEXT MENU CODE"

    'User wants to undo
    Private Sub ContextMenuUndoToolStripMenuItem_Click(
      ByVal sender As System.Object,
      ByVal e As System.EventArgs) _
      Handles ContextMenuUndoToolStripMenuItem.Click

        UndoToolStripMenuItem_Click(UndoToolStripMenuItem, New System.EventArgs)

    End Sub

    'Cut text
    Private Sub ContextMenuCutToolStripMenuItem_Click(
        ByVal sender As System.Object,
        ByVal e As System.EventArgs) _
        Handles ContextMenuCutToolStripMenuItem.Click
        ' Context menu items forward to the main menu handlers, so both menus behave the same.
        CutToolStripMenuItem_Click(Me, New System.EventArgs)
    End Sub

    'Typical text copy
    Private Sub ContextMenuCopyToolStripMenuItem_Click(
        ByVal sender As System.Object,
        ByVal e As System.EventArgs) _
        Handles ContextMenuCopyToolStripMenuItem.Click
        CopyToolStripMenuItem_Click(Me, New System.EventArgs)
    End Sub

    'Typical text paste
    Private Sub ContextMenuPasteToolStripMenuItem_Click(
        ByVal sender As System.Object,
          ByVal e As System.EventArgs) _
        Handles ContextMenuPasteToolStripMenuItem.Click
        PasteToolStripMenuItem_Click(Me, New System.EventArgs)
    End Sub

    'Selects all of the text
    Private Sub ContextMenuSelectAllToolStripMenuItem_Click(
          ByVal sender As System.Object,
          ByVal e As System.EventArgs) _
        Handles ContextMenuSelectAllToolStripMenuItem.Click
        SelectAllToolStripMenuItem_Click(Me, New System.EventArgs)
    End Sub

    '3 Ways of Pasting 
    ' ### Paste as plain text
    Private Sub ContextMenuPlainTextToolStripMenuItem_Click(
          ByVal sender As System.Object,
          ByVal e As System.EventArgs) _
        Handles ContextMenuPlainTextToolStripMenuItem.Click
        PlainTextToolStripMenuItem_Click(Me, New System.EventArgs)
    End Sub

    ' ### Paste as straight HTML
    Private Sub ContextMenuStraightHTMLToolStripMenuItem_Click(
          ByVal sender As System.Object,
          ByVal e As System.EventArgs) _
        Handles ContextMenuStraightHTMLToolStripMenuItem.Click
        StraightHTMLToolStripMenuItem_Click(Me, New System.EventArgs)
    End Sub

    ' ### Paste as a single celled table
    Private Sub ContextMenuSingleCelledTableToolStripMenuItem_Click(
          ByVal sender As System.Object,
          ByVal e As System.EventArgs) _
        Handles ContextMenuSingleCelledTableToolStripMenuItem.Click

        SingleCelledTableToolStripMenuItem_Click(Me, New System.EventArgs)

    End Sub

#End Region

#Region "RICH TEXT BOX FUNCTION CODE AND EVENTS"

    '-------------------------------------------------------------------------------------
    Private Sub ScriptRichTextBox_EnabledChanged(
      ByVal sender As System.Object,
      ByVal e As System.EventArgs) _
      Handles ScriptRichTextBox.EnabledChanged

        'The numbering label follows the editor's enabled state
        myLineNumberingLabel.Enabled = _
          ScriptRichTextBox.Enabled

        'Is the editor enabled now?  If so, change the label background
        'to match the editor's background
        If ScriptRichTextBox.Enabled = True Then
            ' An enabled editor and the line-number label share one background, so the numbers
            ' read as part of the editor.
            myLineNumberingLabel.BackColor = _
              ScriptRichTextBox.BackColor
        Else
            ' A disabled editor shows the label in the standard disabled control color.
            myLineNumberingLabel.BackColor = _
              SystemColors.Control
        End If

    End Sub

#End Region

    ''' <summary>
    ''' Skipped while text is being processed, so the cut, copy and paste buttons are not reset for
    ''' every selection change made by that processing.
    ''' </summary>
    Private Sub ScriptRichTextBox_SelectionChanged(
      ByVal sender As System.Object,
      ByVal e As System.EventArgs) _
      Handles ScriptRichTextBox.SelectionChanged

        'Are we processing text?
        If IsProcessingTextBoolean = True Then Return

        'Set up the cut and paste buttons
        SetupCutCopyPaste()

    End Sub

    ''' <summary>
    ''' Branch order matters. Shift+Tab and Shift+Delete are tested before the plain Delete branch,
    ''' which would otherwise catch them. Tab with a selection that spans more than one line
    ''' (EM_LINEFROMCHAR differs for the start and end of the selection) indents the block. A
    ''' single-line Tab falls through and types a tab. AndAlso skips both SendMessage calls when the
    ''' key is not an unshifted Tab.
    ''' </summary>
    Private Sub ScriptRichTextBox_KeyDown(
      ByVal sender As System.Object,
      ByVal e As KeyEventArgs) _
      Handles ScriptRichTextBox.KeyDown

        'Make a note that we're handling the keypress
        HandleKeypressBoolean = False

        'What key are we looking for?
        If ((e.KeyValue >= Keys.F1) And (e.KeyValue <= Keys.F11)) = True Then
            ' F1 through F11 are swallowed so they insert nothing.
            HandleKeypressBoolean = True

            'Did the user hit the tab key and not the shift tab key
        ElseIf (e.KeyCode = Keys.Tab And Not e.Modifiers = Keys.Shift) AndAlso
              UnsafeNativeMethods.SendMessageLong(
            ScriptRichTextBox.Handle,
            EM_LINEFROMCHAR,
            ScriptRichTextBox.SelectionStart, 0) <>
            UnsafeNativeMethods.SendMessageLong(
            ScriptRichTextBox.Handle,
            EM_LINEFROMCHAR,
            ScriptRichTextBox.SelectionLength + ScriptRichTextBox.SelectionStart, 0) Then

            'Add the tabstop to the beginning
            IndentToolStripMenuItem_Click(Me, New System.EventArgs)

            'Shut off the keypress
            HandleKeypressBoolean = True

            'Did the user hit the tab key and the shift tab key
        ElseIf e.KeyCode = Keys.Tab And e.Modifiers = Keys.Shift Then

            'Remove the tabstop from the beginning
            OutdentToolStripMenuItem_Click(Me, New System.EventArgs)

            'Shut off the keypress
            HandleKeypressBoolean = True

            'Is it a Ctrl-key combo
        ElseIf e.Modifiers = Keys.Control Or e.Modifiers = Keys.Alt Then
            ' Ctrl and Alt combinations are swallowed in KeyPress so no control character is typed
            ' into the script.
            HandleKeypressBoolean = True

            'Is it any of the keys [ ] or \
        ElseIf ((e.KeyValue >= 91) And (e.KeyValue <= 93)) Then

            'Do nothing

            'Is it Shift+Insert
        ElseIf e.KeyCode = Keys.Insert And e.Modifiers = Keys.Shift Then

            'Add to the stack
            Backup()

            'Shut off the special character
            HandleKeypressBoolean = True

            'Is it Shift+Delete
        ElseIf e.KeyCode = Keys.Delete And e.Modifiers = Keys.Shift Then

            'Cut the selection
            CutToolStripMenuItem_Click(Me, New System.EventArgs)

            'Shut off the special character
            HandleKeypressBoolean = True

            'Is it Delete
        ElseIf e.KeyCode = Keys.Delete Then

            'Clear the selection
            ClearToolStripMenuItem_Click(Me, New System.EventArgs)

            'Shut off the special character
            HandleKeypressBoolean = True

        ElseIf DocumentChangedBoolean = False _
            And Not (IsControlKey(e.KeyCode) Or e.KeyValue = Keys.Clear Or e.KeyValue = Keys.Down _
                     Or e.KeyValue = Keys.Up Or e.KeyValue = Keys.Space) Then

            'If not, then is this an important enough key
            'to put on the stack
            Backup()

        Else

            'Update the caption
            UpdateCaption()

        End If

    End Sub

    ''' <summary>
    ''' KeyDown sets HandleKeypressBoolean, and this handler turns it into e.Handled so the typed
    ''' character never reaches the text.
    ''' </summary>
    Private Sub ScriptRichTextBox_KeyPress(
      ByVal sender As System.Object,
      ByVal e As KeyPressEventArgs) _
      Handles ScriptRichTextBox.KeyPress

        'Are we handling the keypress?
        If HandleKeypressBoolean = True Then e.Handled = True
        ' Cleared here so the next KeyDown starts fresh. Keys that raise no KeyPress, such as
        ' Delete, keep the flag set until KeyUp, which then returns before calling Backup.
        HandleKeypressBoolean = False

    End Sub

    ''' <summary>
    ''' Runs after KeyDown and KeyPress. It records undo state for editing keys, refreshes the
    ''' cursor display and, when AutoNestBoolean is on, indents the line after Enter.
    ''' </summary>
    Private Sub ScriptRichTextBox_KeyUp(
      ByVal sender As System.Object,
      ByVal e As KeyEventArgs) _
      Handles ScriptRichTextBox.KeyUp


        'If we just exited the go to box, bail out
        If IgnoreKeyOnGoToBoolean = True Then
            ' Enter in the go-to box moves focus to the editor, and its KeyUp arrives here.
            ' Skipping it keeps that Enter from being backed up or auto-indented as if it had been
            ' typed in the script.
            IgnoreKeyOnGoToBoolean = False
            Return
        End If

        ' Same as above for the quick find box.
        If IgnoreKeyOnQuickFind Then
            IgnoreKeyOnQuickFind = False
            Return
        End If

        '******************************************************************************
        'Make sure this key isn't a F1-12 key
        If ((e.KeyValue >= Keys.F1) And (e.KeyValue <= Keys.F11)) = True Then Return

        'Make sure this key isn't any of the keys [ ] or \
        If ((e.KeyValue >= 91) And (e.KeyValue <= 93)) = True Then Return

        'Make sure this isn't the Control or Alt Key by itself
        If (e.KeyCode = Keys.Control) Then Return
        ' A lone Control or Alt press changes nothing in the text.
        If (e.KeyCode = Keys.Alt) Then Return

        'Make sure this isn't a Control or Alt key combination
        If (e.Modifiers = Keys.Control) Then Return
        ' Combinations were already handled by KeyDown and KeyPress.
        If (e.Modifiers = Keys.Alt) Then Return

        'Are we handling the keypress?
        If HandleKeypressBoolean = True Then Return

        ' Editing keys push an undo snapshot. Keys that IsControlKey reports, plus Clear, Up, Down
        ' and Space, only refresh the caption.
        If Not (IsControlKey(e.KeyCode) Or e.KeyValue = Keys.Clear Or e.KeyValue = Keys.Down _
                   Or e.KeyValue = Keys.Up Or e.KeyValue = Keys.Space) Then

            'If not, then is this an important enough key
            'to put on the stack
            Backup()

        Else

            'Update the caption
            UpdateCaption()

        End If
        ' Reached by every key that passes the filters above, so the cursor display stays current
        ' before the auto-nest step can return early.
        UpdateCursorInformation()

        '-------------------------------------------
        'Are we handling autonesting?
        If AutoNestBoolean = False Then Return

        'Are we entering a new line?
        If e.KeyCode <> Keys.Enter Then Return

        ' Counts indent levels, not characters. Each level is later written out as one
        ' IndentCharacterString.
        Dim TotalIndentLevelsInteger As Integer = 0

        'Lock the window
        LockWindow(True)

        'Find the beginning of the line and the end of the line
        Dim lOriginalCursorLocation As Integer = ScriptRichTextBox.SelectionStart - 2

        'Color the string
        HighlightTheCurrentLineinRTB(
            UnsafeNativeMethods.SendMessageLong(ScriptRichTextBox.Handle, EM_LINEFROMCHAR, lOriginalCursorLocation, 0),
            UnsafeNativeMethods.SendMessageLong(ScriptRichTextBox.Handle, EM_LINEFROMCHAR,
                            lOriginalCursorLocation + ScriptRichTextBox.SelectionLength - 1, 0) + 1)

        'Get the text of the previous line
        Dim PreviousLineString As String = ScriptRichTextBox.SelectedText

        'Find where we need to start our search
        ScriptRichTextBox.SelectionLength = 0
        ' Put the caret back where Enter left it, two characters after the saved position, so the
        ' indent lands at the start of the new line. HighlightTheCurrentLineinRTB changed the
        ' selection before this point.
        ScriptRichTextBox.SelectionStart = lOriginalCursorLocation + 2

        '---------------------------------------------
        'Strip out all of the indentations until we get a Regular Character
        If String.Compare(IndentCharacterString, vbTab) = 0 Then
            ' LTrim and RTrim remove only spaces, so leading tabs survive and are counted one per
            ' level.
            Do While InStr(1, Mid(LTrim(RTrim(PreviousLineString)), 1, 1), vbTab) > 0
                PreviousLineString = Mid(PreviousLineString, 2, Len(PreviousLineString))
                TotalIndentLevelsInteger += 1
            Loop
        Else

            ' For a non-tab indent string, count how many whole copies of IndentCharacterString
            ' start the line. With a four-space indent, eight leading spaces count as 2 levels,
            ' not 8.
            Do While InStr(1, Mid(RTrim(PreviousLineString), 1, Len(IndentCharacterString)), IndentCharacterString) > 0
                PreviousLineString = Mid(PreviousLineString, Len(IndentCharacterString) + 1, Len(PreviousLineString))
                TotalIndentLevelsInteger += 1
            Loop

        End If

        '------------------------------------------------------
        'Check and see if this contains an IF statement
        'If we have an IF and don't have an ENDIF then add a Tabstop marker
        'If we have an ENDIF, do not add a Tabstop marker
        Dim StartingArray() As String =
            Split("IF,ELSE,SELECT,CASE,WHILE,DO,FOR", ",")

        ' Each closer pairs with the opener at the same index, so both arrays must stay the same
        ' length and in the same order.
        Dim EndingArray() As String =
            Split("ENDIF,ENDIF,ENDSELECT,ENDSELECT,LOOP,UNTIL,NEXT", ",")

        'Used to determine whether we should indent the line
        Dim BlockOpenerTotalInteger As Integer = 0

        'Create our Starting Selection Start
        For i = 0 To UBound(StartingArray)

            ' The opener test takes only the first Len(opener) characters, so InStr gives 1 for a
            ' line that starts with it and 0 otherwise. The closer test searches the whole line,
            ' so it subtracts the position where the closer appears. For "IF $a = 1" the total is
            ' 1 and the next line is indented one more level. For "IF $a ENDIF" it is 1 - 7 - 7 =
            ' -13, because ENDIF is listed twice, so no extra level is added.
            BlockOpenerTotalInteger += InStr(1, UCase(Mid(LTrim(RTrim(PreviousLineString)), 1, Len(StartingArray(i)))), StartingArray(i))
            BlockOpenerTotalInteger -= InStr(1, UCase(Mid(LTrim(RTrim(PreviousLineString)), 1, Len(PreviousLineString))), EndingArray(i))

        Next

        'Indent one more level if the line opens a block
        If BlockOpenerTotalInteger > 0 Then
            ' Only one extra level is added, however many openers the line starts with.
            TotalIndentLevelsInteger += 1
        End If

        'Add the spaces we counted
        For i = 1 To TotalIndentLevelsInteger
            ' The indent string is inserted at the caret once per level. Two levels with a
            ' four-space indent insert eight spaces.
            ScriptRichTextBox.SelectedText = IndentCharacterString
        Next

        '-------------------------------------------
        'Show the window
        LockWindow(False)

    End Sub

    ''' <summary>
    ''' Updates the cursor display as soon as the left button goes down.
    ''' </summary>
    Private Sub ScriptRichTextBox_MouseDown(
      ByVal sender As System.Object,
      ByVal e As MouseEventArgs) _
      Handles ScriptRichTextBox.MouseDown

        'Find out where our cursor is located
        If e.Button = MouseButtons.Left Then UpdateCursorInformation()

    End Sub

    ''' <summary>
    ''' The right button opens the context menu slightly up and left of the pointer. The left button
    ''' refreshes the cursor display after a click.
    ''' </summary>
    Private Sub ScriptRichTextBox_MouseUp(
      ByVal sender As System.Object,
      ByVal e As System.Windows.Forms.MouseEventArgs) _
      Handles ScriptRichTextBox.MouseUp

        'Display the context menu if they pushed the right mouse button
        If e.Button = MouseButtons.Right Then

            'Display the Context Menu here
            ContextMenuStripForRichTextBox.Show(Me, New Point(e.X - 10, e.Y - 5))

        End If

        'Find out where our cursor is located
        If e.Button = MouseButtons.Left Then UpdateCursorInformation()

    End Sub

    ''' <summary>
    ''' Offers Copy for RTF, plain text or HTML, the same formats DragDrop accepts. Anything else
    ''' shows the no-drop cursor.
    ''' </summary>
    Private Sub ScriptRichTextBox_DragEnter(
    ByVal sender As System.Object,
    ByVal e As System.Windows.Forms.DragEventArgs) _
    Handles ScriptRichTextBox.DragEnter

        'Is the dragged data text we can take?
        If (e.Data.GetDataPresent(DataFormats.Rtf) Or
            e.Data.GetDataPresent(DataFormats.Text) Or
            e.Data.GetDataPresent(DataFormats.Html)) = True Then
            'Yes!
            e.Effect = DragDropEffects.Copy
        Else

            e.Effect = DragDropEffects.None

        End If

    End Sub


    ''' <summary>
    ''' Only the Text format is read and inserted, so RTF or HTML formatting in the dropped data is
    ''' dropped. IsDragDropBoolean is raised only around the insert and Backup, so code that checks
    ''' it sees a drag-and-drop only during those calls.
    ''' </summary>
    Private Sub ScriptRichTextBox_DragDrop(
      ByVal sender As System.Object,
      ByVal e As System.Windows.Forms.DragEventArgs) _
      Handles ScriptRichTextBox.DragDrop

        'Is the dropped data text we can take?
        If (e.Data.GetDataPresent(DataFormats.Rtf) Or
            e.Data.GetDataPresent(DataFormats.Text) Or
            e.Data.GetDataPresent(DataFormats.Html)) = True Then

            'Yes!
            'Get the text
            InsertTextString = CStr(e.Data.GetData(DataFormats.Text))

            'Set up the IsDraggedDropped flag
            IsDragDropBoolean = True

            'Insert the text
            ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString(InsertTextString)

            'Put this in the stack
            Backup()

            'Reset the IsDraggedDropped flag
            IsDragDropBoolean = False

        End If

    End Sub

#Region "CLICK EVENTS TO EVENT HANDLERS"

    ''' <summary>
    ''' Toolbar buttons forward to the matching menu handlers, so each action has a single
    ''' implementation.
    ''' </summary>
    Private Sub NewToolStripButton_Click(
      ByVal sender As System.Object,
      ByVal e As System.EventArgs) _
      Handles NewToolStripButton.Click

        'Create a new file
        NewToolStripMenuItem_Click(Me, New System.EventArgs)

    End Sub

    Private Sub OpenToolStripButton_Click(
      ByVal sender As System.Object,
      ByVal e As System.EventArgs) _
      Handles OpenToolStripButton.Click

        'Open a file
        OpenToolStripMenuItem_Click(Me, New System.EventArgs)

    End Sub

    Private Sub SaveToolStripButton_Click(
      ByVal sender As System.Object,
      ByVal e As System.EventArgs) _
      Handles SaveToolStripButton.Click

        'Save the file
        SaveToolStripMenuItem_Click(Me, New System.EventArgs)

    End Sub

    Private Sub CutToolStripButton_Click(
      ByVal sender As System.Object,
      ByVal e As System.EventArgs) _
      Handles CutToolStripButton.Click

        'Cuts the selected text
        CutToolStripMenuItem_Click(Me, New System.EventArgs)

    End Sub

    Private Sub CopyToolStripButton_Click(
      ByVal sender As System.Object,
      ByVal e As System.EventArgs) _
      Handles CopyToolStripButton.Click

        'Copies the selected text
        CopyToolStripMenuItem_Click(Me, New System.EventArgs)

    End Sub

    Private Sub PasteToolStripButton_Click(
      ByVal sender As System.Object,
      ByVal e As System.EventArgs) _
      Handles PasteToolStripButton.Click

        'Pastes the data in
        PasteToolStripMenuItem_Click(Me, New System.EventArgs)

    End Sub

    Private Sub FindToolStripButton_Click(
      ByVal sender As System.Object,
      ByVal e As System.EventArgs) _
      Handles FindToolStripButton.Click

        'Finds a piece of text
        FindToolStripMenuItem_Click(Me, New System.EventArgs)

    End Sub

    Private Sub UndoToolStripButton_Click(
      ByVal sender As System.Object,
      ByVal e As System.EventArgs) _
      Handles UndoToolStripButton.Click

        UndoToolStripMenuItem_Click(Me, New System.EventArgs)

    End Sub

    Private Sub RedoToolStripButton_Click(
      ByVal sender As System.Object,
      ByVal e As System.EventArgs) _
      Handles RedoToolStripButton.Click

        RedoToolStripMenuItem_Click(Me, New System.EventArgs)

    End Sub

    Private Sub IndentToolStripButton_Click(
      ByVal sender As Object,
      ByVal e As System.EventArgs) _
      Handles IndentToolStripButton.Click

        IndentToolStripMenuItem_Click(Me, New System.EventArgs)

    End Sub

    Private Sub OutdentToolStripButton_Click(
      ByVal sender As Object,
      ByVal e As System.EventArgs) _
      Handles OutdentToolStripButton.Click

        OutdentToolStripMenuItem_Click(Me, New System.EventArgs)

    End Sub

    Private Sub CommentToolStripButton_Click(
      ByVal sender As System.Object,
      ByVal e As System.EventArgs) _
      Handles CommentToolStripButton.Click

        CommentToolStripMenuItem_Click(Me, New System.EventArgs)

    End Sub

    Private Sub UncommentToolStripButton_Click(
      ByVal sender As System.Object,
      ByVal e As System.EventArgs) _
      Handles UncommentToolStripButton.Click

        UncommentToolStripMenuItem_Click(Me, New System.EventArgs)

    End Sub

#End Region

#Region "QUICKFIND AND GOTO TEXT FUNCTIONS"

    ''' <summary>
    ''' Selecting all lets typing replace the old number, and clicking clears the pink left by an
    ''' invalid entry.
    ''' </summary>
    Private Sub GoToLineNumberToolStripTextBox_Click(
      ByVal sender As System.Object,
      ByVal e As System.EventArgs) _
      Handles GoToLineNumberToolStripTextBox.Click

        'When the user selects it, since they are most likely
        'going to type in it, select all
        GoToLineNumberToolStripTextBox.SelectAll()

        'When someone selects it, reset the backcolor to the window color
        GoToLineNumberToolStripTextBox.BackColor = SystemColors.Window

    End Sub

    ''' <summary>
    ''' The number typed is one-based. A value is accepted up to the EM_GETLINECOUNT result, so with
    ''' a count of 10 the range is 1 to 10, matching the message below. An empty box gives 0 through
    ''' Val, and EM_LINEINDEX gets -1, which it takes as the line holding the caret.
    ''' </summary>
    Private Sub GoToLineNumberToolStripTextBox_KeyDown(
      ByVal sender As System.Object,
      ByVal e As System.Windows.Forms.KeyEventArgs) _
      Handles GoToLineNumberToolStripTextBox.KeyDown

        'Hitting enter executes a command
        If e.KeyCode = Keys.Enter Then

            ' The line number typed: a Double, so that more digits than an Integer holds are refused
            ' below rather than thrown.
            Dim lTypedLineNumber As Double = Val(Trim(GoToLineNumberToolStripTextBox.Text))

            'Check to see if code entered was well... valid
            If IsNumeric(lTypedLineNumber) = True Then

                'Check to see if the line exists
                If lTypedLineNumber <= UnsafeNativeMethods.SendMessageLong(ScriptRichTextBox.Handle, EM_GETLINECOUNT, 0, 0) Then

                    ' EM_LINEINDEX is zero-based, so entering 5 moves to the start of index 4, the
                    ' fifth line.
                    ScriptRichTextBox.SelectionStart =
                        UnsafeNativeMethods.SendMessageLong(ScriptRichTextBox.Handle, EM_LINEINDEX, CInt(Val(Trim(GoToLineNumberToolStripTextBox.Text)) - 1), 0)

                    'We are ignoring the next key
                    IgnoreKeyOnGoToBoolean = True

                    'Reset the backcolor to the window color
                    GoToLineNumberToolStripTextBox.BackColor = SystemColors.Window

                    'Update the cursor information
                    UpdateCursorInformation()

                    ' Back to the editor. IgnoreKeyOnGoToBoolean, set above, absorbs the Enter's
                    ' KeyUp there.
                    ScriptRichTextBox.Focus()

                Else

                    'The line number was not valid
                    MsgBox("The line number must be a numeric number between 1 and " & UnsafeNativeMethods.SendMessageLong(ScriptRichTextBox.Handle, EM_GETLINECOUNT, 0, 0), MsgBoxStyle.OkOnly, "Invalid Line Number")
                    ' Stays pink until the box is clicked again.
                    GoToLineNumberToolStripTextBox.BackColor = Color.Pink

                End If

            End If

            'Did they enter in a backspace?
        ElseIf e.KeyCode = Keys.Back And Len(GoToLineNumberToolStripTextBox.Text) > 0 Then

            ' KeyPress rejects everything that is not a digit, Backspace included, so the last
            ' character is removed here instead. "123" becomes "12".
            GoToLineNumberToolStripTextBox.Text = _
              Mid(GoToLineNumberToolStripTextBox.Text, 1,
              Len(GoToLineNumberToolStripTextBox.Text) - 1)
            ' Keep the caret at the end after the text is replaced.
            GoToLineNumberToolStripTextBox.SelectionStart = _
              Len(GoToLineNumberToolStripTextBox.Text)

        End If

    End Sub

    Private Sub GoToLineNumberToolStripTextBox_KeyPress(
      ByVal sender As System.Object,
      ByVal e As System.Windows.Forms.KeyPressEventArgs) _
      Handles GoToLineNumberToolStripTextBox.KeyPress

        'Is this not a digit?
        If Not Char.IsDigit(e.KeyChar) Then
            ' Only digits can be typed. Backspace is done in KeyDown and Enter is acted on there.
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Selecting all lets typing replace the old search text, and clicking clears the pink left by
    ''' a failed search.
    ''' </summary>
    Private Sub FindToolStripTextBox_Click(
      ByVal sender As System.Object,
      ByVal e As System.EventArgs) _
      Handles FindToolStripTextBox.Click

        'When the user selects it, since they are most likely
        'going to type in it, select all
        FindToolStripTextBox.SelectAll()

        'When someone selects it, reset the backcolor to the window color
        FindToolStripTextBox.BackColor = SystemColors.Window

    End Sub

    Private Sub FindToolStripTextBox_KeyDown(
      ByVal sender As System.Object,
      ByVal e As System.Windows.Forms.KeyEventArgs) _
      Handles FindToolStripTextBox.KeyDown

        'Hitting enter executes a command
        If e.KeyCode = Keys.Enter Then

            'Remember the text for the find dialog box
            FindDialog.strLastFind = FindToolStripTextBox.Text

            ' RichTextBox.Find returns the match start and selects it, or returns -1 when there is
            ' no match.
            Dim myFoundPosition As Integer = 0
            ' After a hit, the search continues from the end of the current match, so repeated
            ' Enter walks through each occurrence. Otherwise it starts again at position 0.
            If QuickFindNext Then

                'Try to find our next instance of the string
                myFoundPosition = ScriptRichTextBox.Find(
                    FindToolStripTextBox.Text,
                    ScriptRichTextBox.SelectionStart +
                    ScriptRichTextBox.SelectionLength,
                    RichTextBoxFinds.None)

            Else

                'Try to find the string at position 0
                myFoundPosition = ScriptRichTextBox.Find(
                FindToolStripTextBox.Text,
                0,
                RichTextBoxFinds.None)

            End If

            'Check to see if it exists
            If myFoundPosition = -1 Then

                'The text isn't located here
                'Do not try to search for this text again.
                FindToolStripTextBox.BackColor = Color.Pink
                ' After a miss, the next Enter searches from the top, which gives wrap-around.
                QuickFindNext = False

            Else

                'Positioned onto the find string
                'We are ignoring the next key
                IgnoreKeyOnQuickFind = True

                'Reset the backcolor to the window color
                FindToolStripTextBox.BackColor = SystemColors.Window

                'We want to find the next instance of the string
                QuickFindNext = True

            End If

            'Check to see if backspace was pressed
        ElseIf e.KeyCode = Keys.Back And Len(FindToolStripTextBox.Text) > 0 Then

            ' Backspace is rejected in KeyPress and applied here. Setting Text raises TextChanged,
            ' which resets QuickFindNext.
            FindToolStripTextBox.Text =
                Mid(FindToolStripTextBox.Text, 1,
                Len(FindToolStripTextBox.Text) - 1)
            ' Keep the caret at the end after the text is replaced.
            FindToolStripTextBox.SelectionStart =
                Len(FindToolStripTextBox.Text)

        End If

    End Sub

    ''' <summary>
    ''' Continues from the end of the current selection. A miss marks the box pink and makes the
    ''' next Enter start at the top.
    ''' </summary>
    Private Sub FindNextToolStripButton_Click(
        ByVal sender As System.Object,
        ByVal e As System.EventArgs) _
        Handles FindNextToolStripButton.Click

        'Try to find our next instance of the string
        If ScriptRichTextBox.Find(
            FindToolStripTextBox.Text,
            ScriptRichTextBox.SelectionStart + ScriptRichTextBox.SelectionLength,
            RichTextBoxFinds.None) = -1 Then

            ' Same miss handling as the Enter path in KeyDown.
            FindToolStripTextBox.BackColor = Color.Pink
            QuickFindNext = False

        Else

            ' A hit clears the pink and lets Enter continue from this match.
            FindToolStripTextBox.BackColor = SystemColors.Window
            QuickFindNext = True

        End If

    End Sub

    Private Sub FindToolStripTextBox_KeyPress(
      ByVal sender As System.Object,
      ByVal e As System.Windows.Forms.KeyPressEventArgs) _
      Handles FindToolStripTextBox.KeyPress

        'Is this key special?  If so, don't put it in the box
        If Char.IsControl(e.KeyChar) Then
            ' Blocks Backspace and Enter as characters. KeyDown acts on both.
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' The quick find's Enter comes up here, since the focus stays in this box, so the editor's
    ''' next key is not the one ignored in its place.
    ''' </summary>
    Private Sub FindToolStripTextBox_KeyUp(
      ByVal sender As System.Object,
      ByVal e As System.Windows.Forms.KeyEventArgs) _
      Handles FindToolStripTextBox.KeyUp

        IgnoreKeyOnQuickFind = False

    End Sub

    Private Sub FindToolStripTextBox_TextChanged(
      ByVal sender As System.Object,
      ByVal e As System.EventArgs) _
      Handles FindToolStripTextBox.TextChanged

        ' Any change to the search text restarts the next search at position 0.
        QuickFindNext = False

    End Sub

#End Region

End Class
