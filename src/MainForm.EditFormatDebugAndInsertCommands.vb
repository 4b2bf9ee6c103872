Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Singled cell table.
    ''' </summary>
    Private Sub SingleCelledTableToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SingleCelledTableToolStripMenuItem.Click
        ' The clipboard's text is read back straight after this call, so the one-cell table wraps
        ' whatever text this call leaves on the clipboard for the selected RTF.
        ExportAsHTML(ScriptRichTextBox.SelectedRtf, 1)
        ' GetData returns Nothing when the clipboard holds no text, and concatenating Nothing adds
        ' nothing, so the table then gets an empty cell.
        Dim mClipboardString As String = Clipboard.GetDataObject.GetData(DataFormats.Text)
        mClipboardString = "<TABLE BGCOLOR='FFFFFF'><TR><TD>" & mClipboardString & "</TD></TR></TABLE>"
        ' Passing True keeps the markup on the clipboard after the program exits; the plain text
        ' copy below passes no such flag.
        Clipboard.SetDataObject(mClipboardString, True)
    End Sub
    Private Sub PlainTextToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PlainTextToolStripMenuItem.Click
        ' Puts the selection on the clipboard as plain text only, replacing whatever was there;
        ' with nothing selected that is an empty string.
        Clipboard.SetDataObject(ScriptRichTextBox.SelectedText)
    End Sub
    Private Sub PasteToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        ' The clipboard text is kept in the form's InsertTextString field, which shares its name
        ' with the mColorRTB method called on the next line.
        InsertTextString = Clipboard.GetDataObject.GetData(DataFormats.Text)
        ' InsertTextString respells the commands, functions and macros whose schema Format flag is
        ' on and leaves text inside strings and comments as it is; the result replaces the
        ' selection, or goes in at the caret when nothing is selected.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString(InsertTextString)
        ' Here Backup runs after the pasted text is in place, while the indent and comment
        ' handlers below call it before they change anything.
        Backup()
    End Sub
    Private Sub ClearToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearToolStripMenuItem.Click
        ' Assigning an empty string deletes the selection; with nothing selected the text stays as
        ' it is.
        ScriptRichTextBox.SelectedText = ""
        Backup()
    End Sub
    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        ScriptRichTextBox.SelectAll()
    End Sub
    Private Sub FindToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FindToolStripMenuItem.Click
        ' IsReplaceBoolean is set before the dialog is shown; the Find, Find Next and Replace
        ' handlers differ only in this flag and, for Find Next, FindDialog.FindNext.
        IsReplaceBoolean = False
        FindDialog.Focus()
        ' All three handlers act on the same FindDialog instance rather than making a new form.
        FindDialog.Show()
    End Sub
    Private Sub FindNextToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FindNextToolStripMenuItem.Click
        IsReplaceBoolean = False
        ' Only this handler sets FindDialog.FindNext; Find and Replace leave whatever value it
        ' last had.
        FindDialog.FindNext = True
        FindDialog.Focus()
        FindDialog.Show()
    End Sub
    Private Sub ReplaceToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReplaceToolStripMenuItem.Click
        IsReplaceBoolean = True
        FindDialog.Focus()
        FindDialog.Show()
    End Sub
    Private Sub GoToToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GoToToolStripMenuItem.Click
        ' A new GoToForm is made for each use and disposed below, since a form shown with
        ' ShowDialog is hidden, not disposed, when it closes.
        Dim mGoToForm As New GoToForm
        ' The wait cursor covers the form while the modal dialog is open and goes back to Default
        ' only after the dialog is disposed.
        Cursor = System.Windows.Forms.Cursors.WaitCursor
        mGoToForm.ShowDialog(Me)
        ' CancelClicked is read after ShowDialog returns, while the form still exists; the cursor
        ' information is refreshed only when it is False.
        If Not (mGoToForm.CancelClicked) Then
            UpdateCursorInformation()
        End If
        mGoToForm.Dispose()
        Cursor = System.Windows.Forms.Cursors.Default
    End Sub
    Private Sub ManualRecolorToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ManualRecolorToolStripMenuItem.Click
        RecolorTextBox()
    End Sub
    Private Sub IndentToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IndentToolStripMenuItem.Click

        Dim mLineCounter As Integer = 0
        Dim mStartLine As Integer
        ' LockWindow brackets the whole edit, True here and False at the end, and every tab is
        ' typed between the two calls.
        LockWindow(True)
        ' While IsProcessingTextBoolean is set, the ColorRichTextBoxObject TextChanged handler
        ' only records the new text and recolours nothing, so the tabs typed below cause no
        ' recolouring.
        IsProcessingTextBoolean = True
        Backup()
        mLineCounter = 0


        'Set the starting line to the line with the cursor...

        mStartLine = ScriptRichTextBox.GetLineFromCharIndex(ScriptRichTextBox.SelectionStart)
        If UnsafeNativeMethods.SendMessageLong(ScriptRichTextBox.Handle, EM_LINEFROMCHAR, ScriptRichTextBox.SelectionStart + ScriptRichTextBox.SelectionLength - 1, 0) - UnsafeNativeMethods.SendMessageLong(ScriptRichTextBox.Handle, EM_LINEFROMCHAR, ScriptRichTextBox.SelectionStart, 0) < 0 Then
            ScriptRichTextBox.SelectionStart += 1
        End If

        With ScriptRichTextBox
            ' The last line is the one holding the last selected character: a selection of whole
            ' lines that ends just after a line feed stops on the line that feed ends, so the
            ' following line gets no tab.
            Dim mLastLine As Integer = UnsafeNativeMethods.SendMessageLong(ScriptRichTextBox.Handle, EM_LINEFROMCHAR, ScriptRichTextBox.SelectionStart + ScriptRichTextBox.SelectionLength - 1, 0)

            ' From the caret's line as it was before the step above, which moves the caret of an
            ' empty line onto the next one.
            For mLineCounter = mStartLine To mLastLine
                ' Each line's first character index is asked for afresh, after the tabs already
                ' typed above it, so earlier insertions cannot shift where this one goes; a tab
                ' adds no line, so the line numbers stay valid.
                .SelectionStart = UnsafeNativeMethods.SendMessageLong(ScriptRichTextBox.Handle, EM_LINEINDEX, mLineCounter, 0)
                ' A zero length makes the assignment below insert at the line start rather than
                ' replace anything.
                .SelectionLength = 0

                .SelectedText = vbTab

            Next
        End With


        HighlightTheCurrentLineinRTB(mStartLine, mLineCounter)
        UpdateCursorInformation()
        LockWindow(False)
        ' Clearing the flag lets later edits recolour again; this handler itself does not recolour
        ' the lines it indented.
        IsProcessingTextBoolean = False
    End Sub
    Private Sub OutdentToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OutdentToolStripMenuItem.Click
        LockWindow(True)
        IsProcessingTextBoolean = True
        Backup()
        Dim mLineCounter As Integer = 0
        Dim mIgnoreCounter As Integer = 0
        Dim mStartLine As Integer
        mStartLine = ScriptRichTextBox.GetLineFromCharIndex(ScriptRichTextBox.SelectionStart)
        ' The same test as in Indent: a caret with no selection at the start of a line after the
        ' first moves one character on, so the loop below reaches the caret's line.
        If UnsafeNativeMethods.SendMessageLong(ScriptRichTextBox.Handle, EM_LINEFROMCHAR, ScriptRichTextBox.SelectionStart + ScriptRichTextBox.SelectionLength - 1, 0) - UnsafeNativeMethods.SendMessageLong(ScriptRichTextBox.Handle, EM_LINEFROMCHAR, ScriptRichTextBox.SelectionStart, 0) < 0 Then
            ScriptRichTextBox.SelectionStart += 1
        End If

        With ScriptRichTextBox
            ' A For loop's end value is worked out once, before the first pass, so removing
            ' characters inside the loop does not move the last line it visits.
            For mLineCounter = mStartLine To UnsafeNativeMethods.SendMessageLong(ScriptRichTextBox.Handle, EM_LINEFROMCHAR, ScriptRichTextBox.SelectionStart + ScriptRichTextBox.SelectionLength - 1, 0)
                .SelectionStart = UnsafeNativeMethods.SendMessageLong(ScriptRichTextBox.Handle, EM_LINEINDEX, mLineCounter, 0)
                ' The line's first character is selected so it can be tested and, if it is a tab
                ' or a space, deleted.
                .SelectionLength = 1
                ' Only one character per line goes: a line indented by four spaces loses one, and
                ' a line starting with a line feed or any other character is left alone. At the
                ' very end of the text the selection is empty and nothing is removed.
                If .SelectedText = vbTab Or .SelectedText = " " Then
                    .SelectedText = ""
                    ' mIgnoreCounter counts the lines that lost a character, not the lines
                    ' visited.
                    mIgnoreCounter = mIgnoreCounter + 1
                End If

            Next
        End With

        HighlightTheCurrentLineinRTB(mStartLine, mIgnoreCounter + mStartLine)
        UpdateCursorInformation()
        LockWindow(False)
        IsProcessingTextBoolean = False
    End Sub
    Private Sub CommentToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CommentToolStripMenuItem.Click
        Dim mLineCounter As Integer
        ' Unlike Indent and Outdent, this handler leaves IsProcessingTextBoolean as it is, so
        ' while colouring is on each ';' typed below recolours its line through the TextChanged
        ' handler.
        LockWindow(True)
        Backup()
        Dim mStartLine As Int32
        ' mStartLine is taken before the caret step below, but the loop runs from mFirstLine,
        ' which is taken after it.
        mStartLine = ScriptRichTextBox.GetLineFromCharIndex(ScriptRichTextBox.SelectionStart)


        If UnsafeNativeMethods.SendMessageLong(ScriptRichTextBox.Handle, EM_LINEFROMCHAR, ScriptRichTextBox.SelectionStart + ScriptRichTextBox.SelectionLength - 1, 0) - UnsafeNativeMethods.SendMessageLong(ScriptRichTextBox.Handle, EM_LINEFROMCHAR, ScriptRichTextBox.SelectionStart, 0) < 0 Then
            ScriptRichTextBox.SelectionStart += 1
        End If

        With ScriptRichTextBox
            Dim mLastLine As Integer

            Dim mFirstLine As Integer = UnsafeNativeMethods.SendMessageLong(ScriptRichTextBox.Handle, EM_LINEFROMCHAR, ScriptRichTextBox.SelectionStart, 0)
            mLastLine = UnsafeNativeMethods.SendMessageLong(ScriptRichTextBox.Handle, EM_LINEFROMCHAR, ScriptRichTextBox.SelectionStart + ScriptRichTextBox.SelectionLength - 1, 0)

            For mLineCounter = mFirstLine To mLastLine
                ' Line starts are asked for each pass, after the ';' already placed on earlier
                ' lines, and a ';' adds no line, so each goes in at column zero ahead of any
                ' indentation.
                .SelectionStart = UnsafeNativeMethods.SendMessageLong(ScriptRichTextBox.Handle, EM_LINEINDEX, mLineCounter, 0)
                .SelectionLength = 0
                .SelectedText = ";"
            Next
        End With

        ' mLineCounter is one past mLastLine here, as in Indent.
        HighlightTheCurrentLineinRTB(mStartLine, mLineCounter)
        UpdateCursorInformation()
        LockWindow(False)
    End Sub
    Private Sub UncommentToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UncommentToolStripMenuItem.Click

        LockWindow(True)
        ' Backup comes before any ';' is removed; like Comment, this handler does not set
        ' IsProcessingTextBoolean, so each removal recolours its line while colouring is on.
        Backup()


        Dim mLineCounter As Integer = 0
        Dim mStartLine As Integer

        mStartLine = ScriptRichTextBox.GetLineFromCharIndex(ScriptRichTextBox.SelectionStart)
        If UnsafeNativeMethods.SendMessageLong(ScriptRichTextBox.Handle, EM_LINEFROMCHAR, ScriptRichTextBox.SelectionStart + ScriptRichTextBox.SelectionLength - 1, 0) - UnsafeNativeMethods.SendMessageLong(ScriptRichTextBox.Handle, EM_LINEFROMCHAR, ScriptRichTextBox.SelectionStart, 0) < 0 Then
            ScriptRichTextBox.SelectionStart += 1
        End If


        With ScriptRichTextBox
            Dim mFirstLine As Integer = UnsafeNativeMethods.SendMessageLong(ScriptRichTextBox.Handle, EM_LINEFROMCHAR, ScriptRichTextBox.SelectionStart, 0)
            Dim mLastLine As Integer = UnsafeNativeMethods.SendMessageLong(ScriptRichTextBox.Handle, EM_LINEFROMCHAR, ScriptRichTextBox.SelectionStart + ScriptRichTextBox.SelectionLength - 1, 0)

            For mLineCounter = mFirstLine To mLastLine
                .SelectionStart = UnsafeNativeMethods.SendMessageLong(ScriptRichTextBox.Handle, EM_LINEINDEX, mLineCounter, 0)
                .SelectionLength = 1
                ' Leading spaces and tabs are stepped over one character at a time, so the ';' is
                ' looked for after any indentation, which stays in place. At the end of the text
                ' the selection is empty and the loop stops.
                While .SelectedText = " " Or .SelectedText = vbTab
                    .SelectionStart += 1
                    .SelectionLength = 1
                End While
                ' Only the first ';' after the indentation goes: ';;x' becomes ';x', and a line
                ' whose first non-blank character is anything else is left as it is.
                If .SelectedText = ";" Then
                    .SelectedText = ""
                End If
            Next
        End With


        ' mLineCounter is one past the last line visited.
        HighlightTheCurrentLineinRTB(mStartLine, mLineCounter)
        UpdateCursorInformation()
        LockWindow(False)
    End Sub
    Private Sub RunScriptNormallyToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RunScriptNormallyToolStripMenuItem.Click
        ' RunScript gets RunNormalEnum here and RunInDebugEnum in the handler below; the two
        ' handlers differ only in that argument.
        RunScript(RunNormalEnum)
    End Sub
    Private Sub RunScriptInDebugModeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RunScriptInDebugModeToolStripMenuItem.Click
        RunScript(RunInDebugEnum)
    End Sub
    Private Sub PretokenizeScriptToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PretokenizeScriptToolStripMenuItem.Click
        ' With DebugClearInfo on, each pre-tokenize run starts a fresh log; otherwise its lines
        ' are added after what earlier runs wrote.
        If My.Settings.DebugClearInfo Then
            myDebugInfo = ""
        End If
        Dim mKiXtartLocation As String = KixtartFound()

        myDebugInfo = myDebugInfo & "- Pre-tokenize command issued" & vbLf
        ' The command below hands KiXtart the file named by CurrentFileString, not the editor's
        ' text, so the run stops here unless FileSaved reports the file saved.
        If FileSaved() = False Then
            MsgBox("To Pre-tokenize your script it must be saved first.  Please save your file and try this option again.")
            myDebugInfo = myDebugInfo & "- Pre-tokenized cancelled..." & ControlChars.CrLf
            Exit Sub
        End If

        Dim mPassword As String = ""
        Dim mFinalCommand As String = ""
        Dim mLogCommand As String = ""
        If PromptForAPassworduToolStripMenuItem.Checked = True Then
            ' Trim drops spaces at either end; InputBox returns an empty string when Cancel is
            ' pressed, so Cancel and a blank entry both stop the run.
            mPassword = Trim(InputBox("Please enter a password to use for pre-tokenizing your script.", "Enter password"))
            If Len(mPassword) = 0 Then
                myDebugInfo = myDebugInfo & "- Password option enabled but no password given.  Cancelling..." & ControlChars.CrLf
                Exit Sub
            Else
                myDebugInfo = myDebugInfo & "- Script will be protected with a password..." & ControlChars.CrLf
                ' With location L, file F and password P the command reads L" "F" -u:P -t: the
                ' quotes here close L and wrap F, so no quote opening L is added in this code.
                mFinalCommand = mKiXtartLocation & """ """ & CurrentFileString & """ -u:" & mPassword & " -t"
                ' The logged copy shows eight asterisks in place of the password, since
                ' myDebugInfo is shown as it stands by DisplayDebugToolStripMenuItem.
                mLogCommand = mKiXtartLocation & """ """ & CurrentFileString & """ -u:******** -t"
            End If
        Else
            mFinalCommand = mKiXtartLocation & """ """ & CurrentFileString & """ -t"
            ' Without a password there is nothing to hide, so the log shows the command exactly as
            ' it is run.
            mLogCommand = mFinalCommand
        End If
        myDebugInfo = myDebugInfo & "- Script is being pre-tokenized..." & ControlChars.CrLf
        ' TimeOfDay gives the current time of day, written into the log before and after the
        ' command.
        myDebugInfo = myDebugInfo & "- Command to pass is " & mLogCommand & ControlChars.CrLf & "- Starting Debug at " & TimeOfDay & "." & ControlChars.CrLf
        ' The operands are joined left to right, so RunCommandInConsole runs before the end time
        ' is read, and what it returns goes into the log between the two time lines.
        myDebugInfo = myDebugInfo & RunCommandInConsole(mFinalCommand) & "- Ended pre-tokenize at " & TimeOfDay & "." & ControlChars.CrLf
    End Sub

    Private Sub RefreshGroupMembershipInfoCachefToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RefreshGroupMembershipInfoCachefToolStripMenuItem.Click
        ' Each click flips the item's Checked state, which serves as the option's stored value.
        RefreshGroupMembershipInfoCachefToolStripMenuItem.Checked = Not (RefreshGroupMembershipInfoCachefToolStripMenuItem.Checked)
    End Sub

    Private Sub InvisibleModeiToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InvisibleModeiToolStripMenuItem.Click
        InvisibleModeiToolStripMenuItem.Checked = Not (InvisibleModeiToolStripMenuItem.Checked)
    End Sub

    Private Sub PromptForAPassworduToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PromptForAPassworduToolStripMenuItem.Click
        ' The pre-tokenize handler above reads this Checked state to decide whether to ask for a
        ' password.
        PromptForAPassworduToolStripMenuItem.Checked = Not (PromptForAPassworduToolStripMenuItem.Checked)
    End Sub

    Private Sub DisplayDebugToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DisplayDebugToolStripMenuItem.Click
        ' The placeholder is stored in myDebugInfo itself, so log lines added later follow it
        ' unless DebugClearInfo empties the log first.
        If myDebugInfo = "" Then
            myDebugInfo = "No Info Recorded Yet"
        End If
        ' MsgBox shows the whole log, including the pre-tokenize command with its password masked.
        MsgBox(myDebugInfo)
    End Sub
    'Menu items for syntax
    Private Sub LargeTextBIGToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LargeTextBIGToolStripMenuItem.Click
        ' Each item below replaces the selection with a template, or puts it at the caret, after
        ' InsertTextString has respelt it; the trailing space leaves the caret ready for the next
        ' word.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("BIG ")
    End Sub
    Private Sub ClearScreenCLSToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearScreenCLSToolStripMenuItem.Click
        ' Whether 'CLS' keeps its capitals depends on the schema: with FormatCommand on it takes
        ' the command list's spelling, otherwise it goes in as typed.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("CLS ")
    End Sub
    Private Sub ChangeTextColorCOLORToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChangeTextColorCOLORToolStripMenuItem.Click
        ' No quotes here, so the placeholder words and '(+)' lie outside any string and are open
        ' to respelling wherever one matches a listed word.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("COLOR forgroundcolor(+)/backgroundcolor(+)")
    End Sub
    Private Sub SmallTextSMALLToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SmallTextSMALLToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("SMALL ")
    End Sub
    Private Sub ChangeDirectoryCDToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChangeDirectoryCDToolStripMenuItem.Click
        ' The placeholder sits inside double quotes, which InsertTextString leaves untouched, so
        ' 'directory' keeps its lower case.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("CD ""directory""")
    End Sub
    Private Sub CopyAFileCOPYToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CopyAFileCOPYToolStripMenuItem.Click
        ' 'source' and 'destination' are two separate strings with a space between, so neither is
        ' respelt.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("COPY ""source"" ""destination""")
    End Sub
    Private Sub DeleteAFileDELToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeleteAFileDELToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("DEL ""filename""")
    End Sub
    Private Sub MakeADirectoryMDToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MakeADirectoryMDToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("MD ""directory""")
    End Sub
    Private Sub MoveAFileMOVEToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MoveAFileMOVEToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("MOVE ""source"" ""destination""")
    End Sub
    Private Sub RemoveADirectoryRDToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RemoveADirectoryRDToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("RD ""directory""")
    End Sub
    Private Sub ChangeDriveGOToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChangeDriveGOToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("[GO] driveletter:")
    End Sub
    Private Sub GetACharacterFromTheKeyboardGETToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GetACharacterFromTheKeyboardGETToolStripMenuItem.Click
        ' InsertTextString respells only commands, functions and macros, so '$variablename' goes
        ' in as typed; once inserted, the variable pattern colours it.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("GET $variablename ")
    End Sub
    Private Sub GetALineOfCharactersGETSToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GetALineOfCharactersGETSToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("GETS $variablename ")
    End Sub
    Private Sub FlushKeyboardBufferFLUSHKBToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FlushKeyboardBufferFLUSHKBToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("FLUSHKB ")
    End Sub
    Private Sub DeclareAVariableDIMToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeclareAVariableDIMToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("DIM $variablename ")
    End Sub
    Private Sub DeclareAGlobalVariableGLOBALToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeclareAGlobalVariableGLOBALToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("GLOBAL $variablename ")
    End Sub
    Private Sub RedimensionAVariableREDIMToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RedimensionAVariableREDIMToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("REDIM $variablename ")
    End Sub
    Private Sub AllowOrDisallowCancellingOfAScriptBREAKToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AllowOrDisallowCancellingOfAScriptBREAKToolStripMenuItem.Click
        ' 'ON|OFF' is outside quotes here, unlike the DEBUG template below, so its words are open
        ' to respelling.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("BREAK ON|OFF ")
    End Sub
    Private Sub EnableOrDisableDebugModeDEBUGToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EnableOrDisableDebugModeDEBUGToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("DEBUG ""ON|OFF""")
    End Sub
    Private Sub DoUntilLoopDOUNTILToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DoUntilLoopDOUNTILToolStripMenuItem.Click
        ' The whole DO ... UNTIL template is one line; only the templates joined with CrLf span
        ' lines.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("DO this UNTIL that = something")
    End Sub
    Private Sub RunAnotherScriptCALLToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RunAnotherScriptCALLToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("CALL ""scriptname""")
    End Sub
    Private Sub ExitTheCurrentScriptEXITToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExitTheCurrentScriptEXITToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("EXIT optionalvalue")
    End Sub
    Private Sub ExecuteASubprocedureGOSUBToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExecuteASubprocedureGOSUBToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("GOSUB label")
    End Sub
    Private Sub ForEachLoopFOREACHNEXTToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ForEachLoopFOREACHNEXTToolStripMenuItem.Click
        ' The CrLf pairs split the template into three lines; the TextChanged handler recolours
        ' every line a change spans, so all three are coloured while colouring is on.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("FOR EACH $element IN group" & ControlChars.CrLf & _
                                                                    "     runthis" & ControlChars.CrLf & _
                                                                    "NEXT ")
    End Sub
    Private Sub ForNextLoopFORNEXTToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ForNextLoopFORNEXTToolStripMenuItem.Click
        ' The body line is indented with five spaces, not a tab, as in the other block templates.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("FOR $counter = start TO end [STEP step]" & ControlChars.CrLf & _
                                                                    "     runthis" & ControlChars.CrLf & _
                                                                    "NEXT ")
    End Sub
    Private Sub FunctionProcedureFUNCTIONToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FunctionProcedureFUNCTIONToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("FUNCTION name [(argument1, argument2)]" & ControlChars.CrLf & _
        "     runthis" & ControlChars.CrLf & _
        "     name = expression" & ControlChars.CrLf & _
        "ENDFUNCTION ")
    End Sub
    Private Sub JumpToASubprocedureGOTOToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles JumpToASubprocedureGOTOToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("GOTO label")
    End Sub
    Private Sub ConditionallyRunStatementsIFELSEENDIFToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConditionallyRunStatementsIFELSEENDIFToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("IF this" & ControlChars.CrLf & _
                                                                    "     runthis" & ControlChars.CrLf & _
                                                                    "ELSE " & ControlChars.CrLf & _
                                                                    "     runthis" & ControlChars.CrLf & _
                                                                    "ENDIF ")
    End Sub
    Private Sub IncludeCodeFromAnotherScriptINCLUDEToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles IncludeCodeFromAnotherScriptINCLUDEToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("INCLUDE ""scriptfile""")
    End Sub
    Private Sub ReturnToCallingStatementRETURNToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReturnToCallingStatementRETURNToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("RETURN ")
    End Sub
    Private Sub HaltScriptExecutionSLEEPToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HaltScriptExecutionSLEEPToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("SLEEP numberofseconds")
    End Sub
    Private Sub SelectStatementSELECTCASEENDSELECTToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SelectStatementSELECTCASEENDSELECTToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("SELECT" & ControlChars.CrLf & _
                                                                    "CASE thisistrue" & ControlChars.CrLf & _
                                                                    "     run this " & ControlChars.CrLf & _
                                                                    "CASE thisistrue" & ControlChars.CrLf & _
                                                                    "     runthis" & ControlChars.CrLf & _
                                                                    "ENDSELECT ")
    End Sub
    Private Sub DoWhileLoopWHILELOOPToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DoWhileLoopWHILELOOPToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("WHILE expression" & ControlChars.CrLf & _
                                                                    "     runthis" & ControlChars.CrLf & _
                                                                    "LOOP ")
    End Sub
    Private Sub ExitKiXtartQUITToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExitKiXtartQUITToolStripMenuItem.Click
        ' 'QUIT' has no trailing space, so the caret stops right after the word.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("QUIT")
    End Sub
    Private Sub ForCurrentUserSETToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ForCurrentUserSETToolStripMenuItem.Click
        ' The whole 'variable=string' argument is one string, so none of it is respelt.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("SET ""variable=string""")
    End Sub
    Private Sub ForKiXtartScriptSETLToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ForKiXtartScriptSETLToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("SETL ""variable=string""")
    End Sub
    Private Sub ForLocalComputerSETMToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ForLocalComputerSETMToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("SETM ""variable=string""")

    End Sub
    Private Sub CreateCookieCOOKIE1ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CreateCookieCOOKIE1ToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("COOKIE1 ")
    End Sub
    Private Sub DisplayAFileDISPLAYToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DisplayAFileDISPLAYToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("DISPLAY ""filename""")
    End Sub
    Private Sub RunACommandAndContinueRUNToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RunACommandAndContinueRUNToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("RUN ""command""")
    End Sub
    Private Sub RunACommandAndWaitSHELLToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RunACommandAndWaitSHELLToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("SHELL ""command""")
    End Sub
    Private Sub PlayMusicPLAYToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PlayMusicPLAYToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("PLAY ""filename.wav""")
    End Sub
    Private Sub SynchronizeSystemClockSETTIMEToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SynchronizeSystemClockSETTIMEToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("SETTIME ""source""")
    End Sub
    Private Sub ConnectToShareUSEToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConnectToShareUSEToolStripMenuItem.Click
        ' Visual Basic string literals have no backslash escapes, so '\\server\share' goes in with
        ' both leading backslashes.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("USE driveletter:""\\server\share""")
    End Sub
    Private Sub SystemBeepBEEPToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SystemBeepBEEPToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("BEEP ")
    End Sub
    Private Sub CallFunctionOLECALLFUNCToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CallFunctionOLECALLFUNCToolStripMenuItem.Click
        ' Inside quotes the argument placeholders stay as typed, while 'objecthandle' and '...'
        ' lie outside them. The name takes the spelling of whichever list's pattern matches first,
        ' commands being tried before functions, and only when that list's Format flag is on.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("OLECALLFUNC(objecthandle,""methodname"",""typelist"",""optionalargument1"",""optionalargument2"", ...) ")
    End Sub
    Private Sub CallProcedureOLECALLPROCToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CallProcedureOLECALLPROCToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("OLECALLPROC(objecthandle,""methodname"",""typelist"",""optionalargument1"",""optionalargument2"", ...) ")
    End Sub
    Private Sub CreateObjectOLECREATEOBJECTToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CreateObjectOLECREATEOBJECTToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("OLECREATEOBJECT(""serverclassname"") ")
    End Sub
    Private Sub EnumerateObjectOLEENUMOBJECTToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EnumerateObjectOLEENUMOBJECTToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("OLEENUMOBJECT(objecthandle, enumerationhandle) ")
    End Sub
    Private Sub GetObjectOLEGETOBJECTToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GetObjectOLEGETOBJECTToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("OLEGETOBJECT(mode,""objectname"",""classname"")")
    End Sub
    Private Sub GetPropertyOLEGETPROPERTYToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GetPropertyOLEGETPROPERTYToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("OLEGETPROPERTY(objecthandle,""propertyname"") ")
    End Sub
    Private Sub GetSubObjectOLEGETSUBOBJECTToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GetSubObjectOLEGETSUBOBJECTToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("OLEGETSUBOBJECT(objecthandle,""methodname"",""typelist"",""optionalargument1"",""optionalargument2"", ...) ")
    End Sub
    Private Sub PutPropertyOLEPUTPROPERTYToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PutPropertyOLEPUTPROPERTYToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("OLEPUTPROPERTY(objecthandle,""propertyname"",""value"") ")
    End Sub
    Private Sub ReleaseObjectOLERELEASEOBJECTToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReleaseObjectOLERELEASEOBJECTToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("OLERELEASEOBJECT(objecthandle) ")
    End Sub
    Private Sub AddKeyADDKEYToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddKeyADDKEYToolStripMenuItem.Click
        ' The templates from ADDKEY through WRITEVALUE have no trailing space, so the caret lands
        ' just after the closing parenthesis.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("ADDKEY(""subkey"")")
    End Sub
    Private Sub SaveKeySAVEKEYToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveKeySAVEKEYToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("SAVEKEY(""subkey"",""filename"")")
    End Sub
    Private Sub DeleteKeyDELKEYToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeleteKeyDELKEYToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("DELKEY(""subkey"")")
    End Sub
    Private Sub DeleteValueDELVALUEToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeleteValueDELVALUEToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("DELVALUE(""subkey"",""entry"")")
    End Sub
    Private Sub DeleteKeyAndSubkeysDELTREEToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeleteKeyAndSubkeysDELTREEToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("DELTREE(""subkey"")")
    End Sub
    Private Sub EnumerateKeyENUMKEYToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EnumerateKeyENUMKEYToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("ENUMKEY(""subkey"",index)")
    End Sub
    Private Sub GetKeyNameENUMVALUEToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GetKeyNameENUMVALUEToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("ENUMVALUE(""subkey"",index)")
    End Sub
    Private Sub CheckIfKeyExistsEXISTKEYToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckIfKeyExistsEXISTKEYToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("EXISTKEY(""subkey"")")
    End Sub
    Private Sub CheckIfKeyExistsKEYEXISTToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckIfKeyExistsKEYEXISTToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("KEYEXIST(""subkey"")")
    End Sub
    Private Sub LoadHiveLOADHIVEToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LoadHiveLOADHIVEToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("LOADHIVE(""key"",""filename"")")
    End Sub
    Private Sub UnloadHiveUNLOADHIVEToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnloadHiveUNLOADHIVEToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("UNLOADHIVE(""key"")")
    End Sub
    Private Sub LoadKeyLOADKEYToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LoadKeyLOADKEYToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("LOADKEY(""subkey"",""filename"")")
    End Sub
    Private Sub ReadTypeREADTYPEToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReadTypeREADTYPEToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("READTYPE(""subkey"",""entry"")")
    End Sub
    Private Sub ReadValueREADVALUEToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReadValueREADVALUEToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("READVALUE(""subkey"",""entry"")")
    End Sub
    Private Sub WriteValueWRITEVALUEToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles WriteValueWRITEVALUEToolStripMenuItem.Click
        ' 'data type' is quoted as one string, so its space is kept and nothing in it is respelt.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("WRITEVALUE(""subkey"",""entry"",""expression"",""data type"")")
    End Sub
    Private Sub AnExpressionToDoubleCDBLToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AnExpressionToDoubleCDBLToolStripMenuItem.Click
        ' 'expression' lies outside quotes, between the parentheses, and the trailing space
        ' follows the closing parenthesis.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("CDBL(expression) ")
    End Sub
    Private Sub AnExpressionToIntegerCINTToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AnExpressionToIntegerCINTToolStripMenuItem.Click
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("CINT(expression) ")
    End Sub
    Private Sub AnExpressionToStringCSTRToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AnExpressionToStringCSTRToolStripMenuItem.Click
        ' The three conversion templates share one form, the name then '(expression) ', which a
        ' further conversion item can follow.
        ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("CSTR(expression) ")
    End Sub
End Class
