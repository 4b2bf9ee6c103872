Option Strict Off
Option Explicit On

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region " Form Functions "
	Private Sub OpenFile(ByVal strSaveToMRUList As String)
		' Opens a file and loads it into the text box.

		If LastOpenedFileExtensionString = "" Then
			LastOpenedFileExtensionString = ".kix"
		End If

		If LastOpenedFilePathString = "" Then
			LastOpenedFilePathString = Application.StartupPath
		End If
        ' Sets up the open file dialog
        If PassedCommandString <> "" Then
            ' A file passed on the command line also needs the current document closed first; if
            ' the save prompt is cancelled, nothing is opened and PassedCommandString keeps its
            ' value.
            If CloseFile() Then
                SaveFileDialogFilenameString = PassedCommandString
                CurrentFileString = SaveFileDialogFilenameString
                ' Cleared so the next open shows the dialog instead of reopening the same file.
                PassedCommandString = ""
            Else
                Exit Sub
            End If
        Else
            Dim openScriptDialog As New OpenFileDialog With {
                .Title = "Open Script...",
                .Filter = "Script files (*.kxf;*.kix;*.kxs;*.scr;*.udf;*.txt)|*.kxf;*.kix;*.kxs;*.scr;*.udf;*.txt|All files (*.*)|*.*"
            }

            ' Close the file if it is open
            If openScriptDialog.ShowDialog() = vbOK Then
                If CloseFile() Then
                    ' Verify there was a file opened
                    If Len(openScriptDialog.FileName) <> 0 Then
                        CurrentFileString = openScriptDialog.FileName
                        SaveFileDialogFilenameString = openScriptDialog.FileName
                        LastOpenedFilePathString = My.Computer.FileSystem.GetParentPath(openScriptDialog.FileName)
                        LastOpenedFileExtensionString = My.Computer.FileSystem.GetFileInfo(openScriptDialog.FileName).Extension
                    Else
                        ' Nothing to open, so exit
                        Exit Sub
                    End If
                Else
                    ' File wasn't closed, so the file shouldn't be opened
                    Exit Sub
                End If
            Else
                ' They cancelled the file open, so just exit.
                Exit Sub
            End If
        End If

        ' Check to see if the file is read only.  If so, warn the user.
        If (GetAttr(CurrentFileString) And FileAttribute.ReadOnly) = FileAttribute.ReadOnly Then
			MsgBox("Warning:  The file " & CurrentFileString & " is either marked as read only or you do not have permission to modify it.  You may not be able to save changes to this file.",, "Read Only")
		End If

		' Add the file name to the MRU list
		If (strSaveToMRUList = "New") Or (strSaveToMRUList = "Existing" And My.Settings.GeneralAddFavoritesToMRU) Then
			AddtoMRUs(CurrentFileString)
		End If

		' Loads the file.
		Me.Cursor = Cursors.WaitCursor
        ' The box stays hidden while the file loads and is recoloured, so it is not redrawn part
        ' way through.
        ScriptRichTextBox.Visible = False
		ScriptRichTextBox.LoadFile(CurrentFileString, RichTextBoxStreamType.PlainText)
		' EnableTextBox has to follow LoadFile: it recolours the loaded text and then clears the
		' changed flag and the undo history.
		EnableTextBox(CurrentFileString)
        ScriptRichTextBox.Visible = True

		' Updates the window caption to the name of the file, readies the other parts of the system
		MainForm_Activated(Me, New EventArgs())
		SetupCutCopyPaste()
		UpdateCursorInformation()

        Me.Cursor = Cursors.Default

        ScriptRichTextBox.Focus()
    End Sub

	''' <summary>
	''' Returns False when the save prompt is cancelled or closed, or when the save that Yes or
	''' autosave makes leaves the document changed (it failed, or its Save As was cancelled);
	''' otherwise the document is cleared.
	''' </summary>
	Private Function CloseFile() As Boolean
		' Function which handles closing of the file.  Returns true/false based on whether the close was successful.

		If DocumentChangedBoolean Then
			If My.Settings.AutoSaveOnOpen = True Then
				' If autosave is on, just save it
				' Code the default of yes for the save
				SaveToolStripMenuItem_Click(Me, New EventArgs())
				If DocumentChangedBoolean Then Return False
			Else
				' Ask the user whether to save the changes
				Dim response As MsgBoxResult = MsgBox("You have made changes to the current document.  Would you like to save the document?", vbYesNoCancel Or vbInformation Or vbDefaultButton1, "Save Changes?")

				Select Case response
					Case MsgBoxResult.Yes
						' User said to save, so save and then close the file
						SaveToolStripMenuItem_Click(Me, New EventArgs())
						If DocumentChangedBoolean Then Return False
					Case MsgBoxResult.No
						' User said not to save, so close the file without saving
					Case Else
						Return False
				End Select
			End If
		End If

        ' Close the file.
		mColorRTB.ColorCode = False
		myDebugInfo = ""
		' With no document open the box is disabled and takes the form's back colour;
		' EnableTextBox sets it back to white.
		With ScriptRichTextBox
			.Text = ""
			.Enabled = False
			.BackColor = BackColor
		End With
		' With the flag reset, a second CloseFile in a row does not prompt again.
		DocumentChangedBoolean = False
		CurrentFileString = ""
        Text = "Kixtarter - KiXtart Script Editor - v" & myVersionNumber
        UpdateCaption()
		StatusStriponFormMain.Items(0).Text = ""
        StatusStriponFormMain.Items(5).Text = ""
        ' ClearUndo also deletes the undo snapshot files on disk.
        ClearUndo()
        LineColumnToolStripLabel.Text = "Ln 0, Col 0"
        ScriptRichTextBox.SelectionLength = 0
        ScriptRichTextBox.SelectionStart = 0

        ' Updates the window caption to the name of the file, readies the other parts of the system
        MainForm_Activated(Me, New EventArgs())

		Return True
	End Function

	''' <summary>
	''' Does nothing while IsProcessingTextBoolean is set, leaving the items as they were.
	''' </summary>
	Private Sub SetupCutCopyPaste()
		' Function which sets the toolbar and menu to the right values for cut/copy/paste.

		If Not IsProcessingTextBoolean Then
			If ScriptRichTextBox.SelectionLength > 0 Then
                CopyToolStripMenuItem.Enabled = True
                CopyAsToolStripMenuItem.Enabled = True
            Else
                CopyToolStripMenuItem.Enabled = False
                CopyAsToolStripMenuItem.Enabled = False
            End If
            ' Cut and Clear need a selection just like Copy, so they take its state.
            CutToolStripMenuItem.Enabled = CopyToolStripMenuItem.Enabled
            ClearToolStripMenuItem.Enabled = CopyToolStripMenuItem.Enabled

            If ScriptRichTextBox.Enabled Then
                ' Paste is offered only for an enabled box with text on the clipboard.
                PasteToolStripMenuItem.Enabled = Clipboard.ContainsText()
            Else
                PasteToolStripMenuItem.Enabled = False
            End If
            ' Toolbar buttons are picked by position, so reordering the toolbar changes which
            ' button follows which menu item.
            ToolbarOnMainForm.Items(4).Enabled = CutToolStripMenuItem.Enabled
            ToolbarOnMainForm.Items(5).Enabled = CopyToolStripMenuItem.Enabled
            ToolbarOnMainForm.Items(6).Enabled = PasteToolStripMenuItem.Enabled
            ToolbarOnMainForm.Items(8).Enabled = FindToolStripMenuItem.Enabled

            ContextMenuCopyToolStripMenuItem.Enabled = CopyToolStripMenuItem.Enabled
            ContextMenuCopyAsToolStripMenuItem.Enabled = CopyToolStripMenuItem.Enabled
            ContextMenuCutToolStripMenuItem.Enabled = CutToolStripMenuItem.Enabled
            ContextMenuPasteToolStripMenuItem.Enabled = PasteToolStripMenuItem.Enabled
        End If
    End Sub

	Private Sub FileSave(ByRef filepath As String)
		' Saves the current file to the path and file passed.

		Try
			ScriptRichTextBox.SaveFile(filepath, RichTextBoxStreamType.PlainText)
		Catch ex As Exception
			MsgBox("I was unable to save the file due to the following reason: " & ex.Message, MsgBoxStyle.Information, "Unable to save!")
			' Returning here skips the reset of the changed flag, so after a failed save the
			' document stays marked as changed.
			Exit Sub
		End Try

		' Update the screen
		DocumentChangedBoolean = False
		Text = "Kixtarter - KiXtart Script Editor - v" & myVersionNumber & "  -  " & My.Computer.FileSystem.GetFileInfo(filepath).Name
		StatusStriponFormMain.Items(0).Text = My.Computer.FileSystem.GetFileInfo(filepath).Name
        StatusStriponFormMain.Items(5).Text = "Editing Existing File"
        ' Saving clears the undo history, so changes made before a save cannot be undone.
        ClearUndo()
    End Sub

    Private Sub RunScript(ByVal runmode As Short)
        ' Procedure which lets the user run the script.
        Dim stringForKiXtart As String = ""
        Dim strTempFilePath As String = ""

        ' Find the correct KiXtart
        Dim strKiXtartPath As String = KixtartFound()

        ' Check to see if debugger cleared each time.
        If My.Settings.DebugClearInfo Then
            ' With DebugClearInfo off, the log keeps growing across runs.
            myDebugInfo = ""
        End If

        ' Add the starting time to the debug info window
        myDebugInfo &= "- Run command issued" & vbLf

        ' KixtartFound returns a path, or "Cancelled!" when its dialog was dismissed; that marker
        ' is not an existing file, so it lands in the Else branch and is only logged, without a
        ' message box.
        If My.Computer.FileSystem.FileExists(strKiXtartPath) Then
            ' Save as a temp file if the document has been changed
            If DocumentChangedBoolean Then
                ' Save tempory file to disk
                If My.Settings.DebugUseTempFiles Then
                    myDebugInfo &= "- Using a temporary file instead of script file" & vbCrLf
                    ' GetTempFileName already creates an empty file at that path, which SaveFile
                    ' then overwrites.
                    strTempFilePath = My.Computer.FileSystem.GetTempFileName
                    ScriptRichTextBox.SaveFile(strTempFilePath, RichTextBoxStreamType.PlainText)
                    ' Joins the interpreter and the script with a quote, space and quote, e.g.
                    ' C:\k\kix32.exe" "C:\s\a.kix; the string carries no opening quote of its own.
                    stringForKiXtart = strKiXtartPath & """ """ & strTempFilePath
                    ' The temp path is saved to the settings file before the run, so a next start
                    ' can offer to recover it if the editor ends while KiXtart runs.
                    My.Settings.DebugLastTempFileName = strTempFilePath
                    My.Settings.Save()
                Else
                    ' No file, throw an error
                    If CurrentFileString = "" Then
                        ' Needs to have either a saved file, so this is an error.
                        MsgBox("KiXtart needs a file to run on but you have not saved the current file or enbled to use of temp files for KiXtart to execute.  Either save the current file or turn on the temp file option in the settings menu.",, "No File!")
                        myDebugInfo &= "- No file to debug!  The file needs to be saved or the use of temp files enabled." & vbCrLf
                        Exit Sub
                    End If

                    ' File hasn't been saved, so give a warning and then run the saved version
                    If FileSaved() = False Then
                        myDebugInfo &= "- File has changed but was not saved.  Debugging last saved version." & vbCrLf
                    End If

                    ' Run KiXtartbased on the saved file.
                    stringForKiXtart = strKiXtartPath & """ """ & CurrentFileString
                End If
            Else
                ' Run on existing file.  First check if there is a file to run on.
                If CurrentFileString = "" Then
                    MsgBox("KiXtart needs a file to run on but you have not saved the current file or enbled to use of temp files for KiXtart to execute.  Either save the current file or turn on the temp file option in the settings menu.",, "No File!")
                    myDebugInfo &= "- No file to debug!  The file needs to be saved or the use of temp files enabled." & vbCrLf
                    Exit Sub
                Else
                    myDebugInfo &= "- File hasn't been changed since last save.  Debugging current version." & vbCrLf
                    stringForKiXtart = strKiXtartPath & """ """ & CurrentFileString
                End If
            End If

            ' Pass settings to the compiler through the arguments variable
            Dim argumentsForKiXtart As String = ""
            If RefreshGroupMembershipInfoCachefToolStripMenuItem.Checked Then argumentsForKiXtart &= " -f"
            If InvisibleModeiToolStripMenuItem.Checked Then argumentsForKiXtart &= " -i"
            ' -d is added last, so in debug mode it is always the final token of the command line.
            If runmode = RunInDebugEnum Then argumentsForKiXtart &= " -d" ' Put this one last so it is easier to parse out.
            If Len(argumentsForKiXtart) > 0 Then
                ' With -f and debug mode set this gives C:\k\kix32.exe" "C:\s\a.kix" -f -d; with
                ' no switches nothing is appended, so the string ends right after the script path.
                stringForKiXtart &= """" & argumentsForKiXtart
            End If

            ' Add the starting time to the debug info window
            myDebugInfo &= "- Command to pass is " & stringForKiXtart & vbCrLf & "- Starting Debug at " & TimeOfDay & "." & vbCrLf

            ' Run the file, and save the output of the debug session
            myDebugInfo &= GeneralFunctionsModule.RunCommandInConsole(stringForKiXtart) & "- Ended Debug at " & TimeOfDay & "." & vbCrLf

            ' Clean up the tempory file
            If My.Settings.DebugUseTempFiles Then
                If My.Computer.FileSystem.FileExists(strTempFilePath) Then
                    My.Computer.FileSystem.DeleteFile(strTempFilePath)
                    myDebugInfo &= "- Cleaning up temp file." & vbCrLf
                End If
            End If
        Else
            ' KixtartFound didn't find it, so exit and let it deal with the user
            If strKiXtartPath = "Cancelled!" Then
                myDebugInfo &= "- KiXtart location dialog cancelled out.  Skipping debug." & vbCrLf
            Else
                MsgBox("KiXtart either could not be found or there was a error accessing it.  Please make sure you have selected the right version of KiXtart in the Options screen and try this operation again.",, "Error Debugging!")
            End If
        End If
    End Sub

#End Region

#Region " Form Events "

	''' <summary>
	''' Every compatibility version has to be handled in all three blocks below. E.g. 423 enables
	''' only the first group, 363 only the OLE and EXISTKEY pair, 466 the first and third groups;
	''' any other value disables all three.
	''' </summary>
	Private Sub SetupInsertMenu()
		' Setups which insert points are active and which aren't depeding on the version of the compiler
		Select Case CompatibilityVersionInteger
			Case 423, 466
				EnableOrDisableDebugModeDEBUGToolStripMenuItem.Enabled = True
				ForEachLoopFOREACHNEXTToolStripMenuItem.Enabled = True
				ForNextLoopFORNEXTToolStripMenuItem.Enabled = True
				FunctionProcedureFUNCTIONToolStripMenuItem.Enabled = True
				MoveAFileMOVEToolStripMenuItem.Enabled = True
				RedimensionAVariableREDIMToolStripMenuItem.Enabled = True
				CheckIfKeyExistsKEYEXISTToolStripMenuItem.Enabled = True
				AnExpressionToDoubleCDBLToolStripMenuItem.Enabled = True
				AnExpressionToIntegerCINTToolStripMenuItem.Enabled = True
				AnExpressionToStringCSTRToolStripMenuItem.Enabled = True
				AFractionToIntegerRoundedUpFIXToolStripMenuItem.Enabled = True
				AFractionToIntegerRoundedDownINTToolStripMenuItem.Enabled = True
				JoinStringsInArrayJOINToolStripMenuItem.Enabled = True
				CharactersFromLeftOfStringLEFTToolStripMenuItem.Enabled = True
				CharactersFromRightOfStringRIGHTToolStripMenuItem.Enabled = True
				FindAStringInReverseINSTRREVToolStripMenuItem.Enabled = True
				AbsoluteValueOfANumberABSToolStripMenuItem.Enabled = True
				RoundANumberToXDecimalPlacesROUNDToolStripMenuItem.Enabled = True
				FormatANumberFORMATNUMBERToolStripMenuItem.Enabled = True
				SplitAStringIntoAArraySPLITToolStripMenuItem.Enabled = True
				StripLeadingAndTrailingSpacesFromStringTRIMToolStripMenuItem.Enabled = True
				SearchAnArrayForAnExpressionASCANToolStripMenuItem.Enabled = True
				GetLargestSubscriptOfAnArrayUBOUNDToolStripMenuItem.Enabled = True
				GetNumericTypeOfVariableVARTYPEToolStripMenuItem.Enabled = True
				GetDescriptionOfTypeOfVariableVARTYPENAMEToolStripMenuItem.Enabled = True
				ReturnFirstAvailableFileHandleFREEFILEHANDLEToolStripMenuItem.Enabled = True
				CreateObjectCREATEOBJECTToolStripMenuItem.Enabled = True
				GetObjectGETOBJECTToolStripMenuItem.Enabled = True
				ImmediateIFIIFToolStripMenuItem.Enabled = True
				AmountOfSystemMemoryMEMORYSIZEToolStripMenuItem.Enabled = True
				ListTCPIPInformationOnLocalSystemENUMIPINFOToolStripMenuItem.Enabled = True
				TranslateSecurityIDIntoANameSIDTONAMEToolStripMenuItem.Enabled = True
				CheckForKeyboardInputKBHITToolStripMenuItem.Enabled = True
				CheckIfAVariableWasDeclaredISDECLAREDToolStripMenuItem.Enabled = True
				SetKiXtartOptionsSETOPTIONSToolStripMenuItem.Enabled = True
				SetTheTitleOfTheCurrentConsoleSETTITLEToolStripMenuItem.Enabled = True
				ChangePCPowerStateSETSYSTEMSTATEToolStripMenuItem.Enabled = True
				CarriageReturnAndLineFeedCRLFToolStripMenuItem.Enabled = True
				CPUNameCPUToolStripMenuItem.Enabled = True
				CPUSpeedMHZToolStripMenuItem.Enabled = True
				CSDInformationCSDToolStripMenuItem.Enabled = True
				OSBuildNumberBUILDToolStripMenuItem.Enabled = True
				OSSuitePRODUCTSUITEToolStripMenuItem.Enabled = True
				OSTypePRODUCTTYPEToolStripMenuItem.Enabled = True
				NameOfCurrentScriptSCRIPTNAMEToolStripMenuItem.Enabled = True
				IfKiXtartIsRunDuringTheLogonSequenceLOGONMODEToolStripMenuItem.Enabled = True
				CurrentMillisecondsMSECSToolStripMenuItem.Enabled = True
				MillisecondsSinceSystemStartedTICKSToolStripMenuItem.Enabled = True
			Case Else
				EnableOrDisableDebugModeDEBUGToolStripMenuItem.Enabled = False
				ForEachLoopFOREACHNEXTToolStripMenuItem.Enabled = False
				ForNextLoopFORNEXTToolStripMenuItem.Enabled = False
				FunctionProcedureFUNCTIONToolStripMenuItem.Enabled = False
				MoveAFileMOVEToolStripMenuItem.Enabled = False
				RedimensionAVariableREDIMToolStripMenuItem.Enabled = False
				CheckIfKeyExistsKEYEXISTToolStripMenuItem.Enabled = False
				AnExpressionToDoubleCDBLToolStripMenuItem.Enabled = False
				AnExpressionToIntegerCINTToolStripMenuItem.Enabled = False
				AnExpressionToStringCSTRToolStripMenuItem.Enabled = False
				AFractionToIntegerRoundedUpFIXToolStripMenuItem.Enabled = False
				AFractionToIntegerRoundedDownINTToolStripMenuItem.Enabled = False
				JoinStringsInArrayJOINToolStripMenuItem.Enabled = False
				CharactersFromLeftOfStringLEFTToolStripMenuItem.Enabled = False
				CharactersFromRightOfStringRIGHTToolStripMenuItem.Enabled = False
				FindAStringInReverseINSTRREVToolStripMenuItem.Enabled = False
				AbsoluteValueOfANumberABSToolStripMenuItem.Enabled = False
				RoundANumberToXDecimalPlacesROUNDToolStripMenuItem.Enabled = False
				FormatANumberFORMATNUMBERToolStripMenuItem.Enabled = False
				SplitAStringIntoAArraySPLITToolStripMenuItem.Enabled = False
				StripLeadingAndTrailingSpacesFromStringTRIMToolStripMenuItem.Enabled = False
				SearchAnArrayForAnExpressionASCANToolStripMenuItem.Enabled = False
				GetLargestSubscriptOfAnArrayUBOUNDToolStripMenuItem.Enabled = False
				GetNumericTypeOfVariableVARTYPEToolStripMenuItem.Enabled = False
				GetDescriptionOfTypeOfVariableVARTYPENAMEToolStripMenuItem.Enabled = False
				ReturnFirstAvailableFileHandleFREEFILEHANDLEToolStripMenuItem.Enabled = False
				CreateObjectCREATEOBJECTToolStripMenuItem.Enabled = False
				GetObjectGETOBJECTToolStripMenuItem.Enabled = False
				ImmediateIFIIFToolStripMenuItem.Enabled = False
				AmountOfSystemMemoryMEMORYSIZEToolStripMenuItem.Enabled = False
				ListTCPIPInformationOnLocalSystemENUMIPINFOToolStripMenuItem.Enabled = False
				TranslateSecurityIDIntoANameSIDTONAMEToolStripMenuItem.Enabled = False
				CheckForKeyboardInputKBHITToolStripMenuItem.Enabled = False
				CheckIfAVariableWasDeclaredISDECLAREDToolStripMenuItem.Enabled = False
				SetKiXtartOptionsSETOPTIONSToolStripMenuItem.Enabled = False
				SetTheTitleOfTheCurrentConsoleSETTITLEToolStripMenuItem.Enabled = False
				ChangePCPowerStateSETSYSTEMSTATEToolStripMenuItem.Enabled = False
				CarriageReturnAndLineFeedCRLFToolStripMenuItem.Enabled = False
				CPUNameCPUToolStripMenuItem.Enabled = False
				CPUSpeedMHZToolStripMenuItem.Enabled = False
				CSDInformationCSDToolStripMenuItem.Enabled = False
				OSBuildNumberBUILDToolStripMenuItem.Enabled = False
				OSSuitePRODUCTSUITEToolStripMenuItem.Enabled = False
				OSTypePRODUCTTYPEToolStripMenuItem.Enabled = False
				NameOfCurrentScriptSCRIPTNAMEToolStripMenuItem.Enabled = False
				IfKiXtartIsRunDuringTheLogonSequenceLOGONMODEToolStripMenuItem.Enabled = False
				CurrentMillisecondsMSECSToolStripMenuItem.Enabled = False
				MillisecondsSinceSystemStartedTICKSToolStripMenuItem.Enabled = False
		End Select

		' THIS IS NEEDED IN ALL INSERT MENUS
		Select Case CompatibilityVersionInteger
			Case 363
				OLEToolStripMenuItem.Enabled = True
				CheckIfKeyExistsEXISTKEYToolStripMenuItem.Enabled = True
			Case Else
				OLEToolStripMenuItem.Enabled = False
				CheckIfKeyExistsEXISTKEYToolStripMenuItem.Enabled = False
		End Select

		' THIS IS NEEDED FOR UNICODE AND ANSI VERISONS OF KIXTART
		If CompatibilityVersionInteger = 466 Then
			IncludeCodeFromAnotherScriptINCLUDEToolStripMenuItem.Enabled = True
			CurrentProcessIsRunningOnTheWOW64SubsystemONWOW64ToolStripMenuItem.Enabled = True
			CurrentSessionIsOnATerminalServerTSSESSIONToolStripMenuItem.Enabled = True
		Else
			IncludeCodeFromAnotherScriptINCLUDEToolStripMenuItem.Enabled = False
			CurrentProcessIsRunningOnTheWOW64SubsystemONWOW64ToolStripMenuItem.Enabled = False
			CurrentSessionIsOnATerminalServerTSSESSIONToolStripMenuItem.Enabled = False
		End If
	End Sub

	Friend Sub RecolorTextBox()
		' Sub which handles calling the code which recolors the screen.

		' Setup the color coding information
		SetupColorCoding()
		' SetupColorCoding always runs, but the recolour itself only when the manual recolour item
		' is enabled.
		If ManualRecolorToolStripMenuItem.Enabled Then
			Me.Cursor = Cursors.WaitCursor

			' Flags that code is being recolored
			RecoloringBoolean = True

			' Check to see if recoloring code has been set, if so, turn off code recoloring
			If mColorRTB IsNot Nothing Then
				If mColorRTB.ColorCode = True Then
					mColorRTB.ColorCode = False
				End If
			End If

			' Sets up the recoloring subroutine
			mColorRTB = New ColorRichTextBox.ColorRichTextBoxObject(ScriptRichTextBox) With {
				.ColorCode = True
			}

			' Do a recolor
			mColorRTB.RecolorEntireText()

			' Flags that code is no longer being colored
			RecoloringBoolean = False

			Me.Cursor = Cursors.Default
		End If
	End Sub

	Friend Sub EnableTextBox(ByVal myPath As String)
		' Enables the textbox.  Also sets the text in the statusbar and the titlebar; a blank path means an untitled file.

		HandleKeypressBoolean = True
        ScriptRichTextBox.SelectionLength = 0
        ScriptRichTextBox.SelectionStart = 0
        ScriptRichTextBox.BackColor = Color.White
        ScriptRichTextBox.Enabled = True
        ScriptRichTextBox.Visible = False

        ' Sets the captions for an untitled file
        If myPath = "JunkName" Or myPath = "" Then
			Text = "Kixtarter - KiXtart Script Editor - v" & myVersionNumber & "  -  Untitled"
			StatusStriponFormMain.Items(0).Text = "Untitled"
			StatusStriponFormMain.Items(5).Text = "Editing New File"
		Else
            Text = "Kixtarter - KiXtart Script Editor - v" & myVersionNumber & "  -  " & My.Computer.FileSystem.GetFileInfo(myPath).Name
            StatusStriponFormMain.Items(0).Text = myPath
            CurrentFileString = myPath
            ' OpenFile sets SaveFileDialogFilenameString to the same path, so a file opened there
            ' shows "Editing Existing File"; any other path shows "Editing Created File".
            If SaveFileDialogFilenameString = CurrentFileString Then
                StatusStriponFormMain.Items(5).Text = "Editing Existing File"
            Else
                StatusStriponFormMain.Items(5).Text = "Editing Created File"
            End If
        End If
        ' Recolouring runs before the changed flag and undo history are reset, so the text just
        ' loaded starts as the unchanged baseline with no undo steps.
        RecolorTextBox()
        DocumentChangedBoolean = False
        ClearUndo()
        UpdateCaption()
        ScriptRichTextBox.Visible = True
    End Sub

	Friend Sub UpdateCaption()
		' Adds or removes the *-flag in the caption depending on whether the document has changed.

		If DocumentChangedBoolean Then
			' Mid with a start of 0 raises an exception, so Text must not be empty when this runs.
			' Checking the last character keeps repeated calls from adding a second star.
			If Mid(Text, Len(Text), 1) <> "*" Then
				Text &= "*"
			End If
		Else
			If Mid(Text, Len(Text), 1) = "*" Then
				Text = Mid(Text, 1, Len(Text) - 1)
			End If
		End If
    End Sub

	Public Sub Backup()
		' Records the change so it can be undone.

		Dim i As Integer

		' Check if the undone position is less than the last position in the backup - the reason this occurs is because
		' earlier changes were undone then changed.  The effect of this operation is to delete all the older backup files
		If UndoPositionInteger <> UndoCountInteger Then
            For i = UndoPositionInteger + 1 To UndoCountInteger
                If My.Computer.FileSystem.FileExists(UndoBufferFilePathStringArray(i)) Then
                    My.Computer.FileSystem.DeleteFile(UndoBufferFilePathStringArray(i))
                End If
            Next
            ' Shrinking to the undo position drops the paths of the deleted snapshots; regrowing
            ' adds ten free slots, e.g. position 3 leaves indices 0 to 13 with 4 to 13 empty.
            ReDim Preserve UndoBufferFilePathStringArray(UndoPositionInteger)
            ReDim Preserve UndoBufferFilePathStringArray(UndoPositionInteger + 10)
            UndoCountInteger = UndoPositionInteger
        End If

        ' Redim the arrays to the correct size.
        If UndoCountInteger Mod 10 = 0 Then
            ReDim Preserve UndoBufferFilePathStringArray(UndoCountInteger + 10)
            ReDim Preserve UndoBufferCursorPostionIntegerArray(UndoCountInteger + 10)
        End If

        ' Save the current file.
        UndoCountInteger += 1
        UndoBufferFilePathStringArray(UndoCountInteger) = My.Computer.FileSystem.GetTempFileName()
		UndoBufferCursorPostionIntegerArray(UndoCountInteger) = ScriptRichTextBox.SelectionStart
		' Snapshots are stored as RichText so the colouring is kept, while documents are saved as
		' PlainText.
		ScriptRichTextBox.SaveFile(UndoBufferFilePathStringArray(UndoCountInteger), RichTextBoxStreamType.RichText)

		' Set and update the position so it is at the end.  Also allow for undo
		UndoPositionInteger = UndoCountInteger
		UndoToolStripMenuItem.Enabled = True
		' A new change after undoing discards the redo branch, so redo is switched off.
		RedoToolStripMenuItem.Enabled = False

		' Marks the document as changed
		DocumentChangedBoolean = True
		UpdateUndoRedo()
		UpdateCaption()
    End Sub

	Public Sub UpdateUndoRedo()
		' Updates the toolbar and contextmenu undo/redo menus with the current status and text of the main menu undo/redo ones.

		With ToolbarOnMainForm.Items
			' Items 10 and 11 are picked by position to mirror Undo and Redo.
			.Item(10).Enabled = UndoToolStripMenuItem.Enabled
			.Item(11).Enabled = RedoToolStripMenuItem.Enabled
			.Item(10).ToolTipText = UndoToolStripMenuItem.Text
			.Item(11).ToolTipText = RedoToolStripMenuItem.Text
		End With

		ContextMenuUndoToolStripMenuItem.Enabled = UndoToolStripMenuItem.Enabled
		ContextMenuUndoToolStripMenuItem.Text = UndoToolStripMenuItem.Text
	End Sub

	Public Sub ClearUndo()
		' Clears the undo buffer.

		' Disable the undo/redo buttons
		UndoToolStripMenuItem.Enabled = False
		RedoToolStripMenuItem.Enabled = False
		UpdateUndoRedo()

		' Remove the backup files
		Dim i As Integer
		' The files are deleted before the ReDim below, because that ReDim throws away the only
		' record of their paths.
		For i = 1 To UndoCountInteger
			If My.Computer.FileSystem.FileExists(UndoBufferFilePathStringArray(i)) Then
				My.Computer.FileSystem.DeleteFile(UndoBufferFilePathStringArray(i))
			End If
		Next i

		' Resize the backup arrays to zero
		ReDim UndoBufferFilePathStringArray(10)
		' With both counters back at 0, the next Backup sees 0 Mod 10 = 0 and resizes the arrays
		' before writing index 1.
		UndoCountInteger = 0
		UndoPositionInteger = 0
	End Sub

	Public Sub UpdateLineNumberLabel()
		' This subroutine updates the line numbers in the line numbering label, can be used for more elaborate line numbers

		If Not IsProcessingTextBoolean Then
			Dim mylines As String

			If myLineNumberingLabel.Visible Then
				mylines = myLineNumberingLabel.Text
				' A font is made only when the box's font has changed, not on every refresh.
				If myLineNumberingLabel.Font.Size <> ScriptRichTextBox.Font.Size - 0.28! OrElse myLineNumberingLabel.Font.Name <> ScriptRichTextBox.Font.Name Then
					myLineNumberingLabel.Font = New Font(ScriptRichTextBox.Font.FontFamily, ScriptRichTextBox.Font.Size - 0.28!)
				End If
				Dim myPoint As Point = New Point(1, 1)
				Dim myCharStart, myLineStart, myCharEnd, myLineEnd, myCount As Integer
				' The character nearest the top left corner gives the first visible line, the one
				' nearest the form's client size the last.
				myCharStart = ScriptRichTextBox.GetCharIndexFromPosition(myPoint)
				myLineStart = ScriptRichTextBox.GetLineFromCharIndex(myCharStart)
				myPoint.X = ClientRectangle.Width
				myPoint.Y = ClientRectangle.Height
				myCharEnd = ScriptRichTextBox.GetCharIndexFromPosition(myPoint)
				myLineEnd = ScriptRichTextBox.GetLineFromCharIndex(myCharEnd)
				Dim strNewLineNumbersString As String = ""
				For myCount = myLineStart To myLineEnd
					strNewLineNumbersString &= (myCount + 1) & vbCrLf
				Next myCount

				' Assigning only on change avoids redrawing the label when the visible lines are
				' unchanged.
				If strNewLineNumbersString <> mylines Then
					myLineNumberingLabel.Text = strNewLineNumbersString
				End If
			End If
		End If
	End Sub

	Private Sub ScriptRichTextBox_LinesInViewChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ScriptRichTextBox.VScroll, ScriptRichTextBox.TextChanged, ScriptRichTextBox.VisibleChanged
		' The lines in view change when the box scrolls, when its text changes and when it shows a
		' script just opened.
		UpdateLineNumberLabel()
	End Sub

	Private Sub LineNumberingDisplay()
		If DisplayLineNumbersToolStripMenuItem.Checked Then
			myLineNumberingLabel.Visible = True
			' Runs the resize handler again now that the label is visible.
			MainForm_Resize(Me, New EventArgs())
		Else
			myLineNumberingLabel.Visible = False
		End If
	End Sub
#End Region
End Class
