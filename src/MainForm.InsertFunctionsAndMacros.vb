' Inserts ready-made script text into ScriptRichTextBox, with one menu click handler per function
' or @ token. Each handler builds a fixed template string, passes it through
' mColorRTB.InsertTextString, and assigns the returned string to ScriptRichTextBox.SelectedText.
' That assignment replaces any highlighted text, or inserts at the caret when nothing is
' highlighted. The handlers keep no state of their own; they rely on ScriptRichTextBox and
' mColorRTB both existing before a menu item can be clicked, because a null mColorRTB would throw
' on the call. Most function templates take the form NAME(arguments), with Chr(34) pairs wrapping
' the placeholders that are meant to be quoted, while the later handlers insert a single @NAME
' token followed by a space.
Partial Public Class MainForm
	Inherits Form

	#Region " Windows Forms Designer Generated Code "
	
	#End Region

	#Region "Forms - Menus and Toolbutton Events"
	
	''' <summary>
	''' The Handles clause binds this Sub to the Click event of a WithEvents menu field of exactly
	''' that name. Renaming the item in the designer without updating the clause makes the class
	''' fail to compile, and the same holds for every handler below.
	''' </summary>
	Private Sub AStringToLowercaseLCASEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AStringToLowercaseLCASEToolStripMenuItem.Click
		' Chr(34) is the double-quote character, so the concatenation produces LCASE("string")
		' followed by a space. Only the string returned by InsertTextString reaches the editor,
		' not the raw template.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("LCASE(" & Chr(34) & "string" & Chr(34) & ") ")
	End Sub
	
	Private Sub AStringToUppercaseUCASEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AStringToUppercaseUCASEToolStripMenuItem.Click
		' This uses the same shape as the lowercase handler and yields UCASE("string") plus a
		' trailing space. The space is part of the inserted text, so it ends up after the closing
		' parenthesis.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("UCASE(" & Chr(34) & "string" & Chr(34) & ") ")
	End Sub
	
	Private Sub ADecimalToHexadecimalDECTOHEXToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ADecimalToHexadecimalDECTOHEXToolStripMenuItem.Click
		' The placeholder carries no Chr(34) pair, so it goes in as bare text: DECTOHEX(Decimal
		' value) followed by a space, with the embedded space kept verbatim.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("DECTOHEX(Decimal value) ")
	End Sub
	
	Private Sub AFractionToIntegerRoundedUpFIXToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AFractionToIntegerRoundedUpFIXToolStripMenuItem.Click
		' This inserts FIX(expression) and a space. The next handler differs only in the function
		' name.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("FIX(expression) ")
	End Sub
	
	Private Sub AFractionToIntegerRoundedDownINTToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AFractionToIntegerRoundedDownINTToolStripMenuItem.Click
		' This yields INT(expression) with a trailing space, and the placeholder is unquoted.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("INT(expression) ")
	End Sub
	
	Private Sub SplitAStringIntoAArraySPLITToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SplitAStringIntoAArraySPLITToolStripMenuItem.Click
		' Two of the three arguments are wrapped in Chr(34), giving
		' SPLIT("string","delimiter",count). Unlike the one-argument string templates above, there
		' is no trailing space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("SPLIT(" & Chr(34) & "string" & Chr(34) & "," & Chr(34) & "delimiter" & Chr(34) & ",count)")
	End Sub
	
	Private Sub ASCIICodeOfACharacterASCToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ASCIICodeOfACharacterASCToolStripMenuItem.Click
		' The character placeholder is left unquoted, and the result ASC(character) has no
		' trailing space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("ASC(character)")
	End Sub
	
	Private Sub JoinStringsInArrayJOINToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles JoinStringsInArrayJOINToolStripMenuItem.Click
		' Only the delimiter is quoted; array and count stay bare. The result is
		' JOIN(array,"delimiter",count) followed by a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("JOIN(array," & Chr(34) & "delimiter" & Chr(34) & ",count) ")
	End Sub
	
	Private Sub LengthOfAStringLENToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LengthOfAStringLENToolStripMenuItem.Click
		' The inserted text is LEN("string") and a space; the Chr(34) pair is what makes the
		' placeholder appear as a quoted literal.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("LEN(" & Chr(34) & "string" & Chr(34) & ") ")
	End Sub
	
	''' <summary>
	''' LEFT and RIGHT templates share one shape: a quoted string followed by an unquoted length
	''' argument.
	''' </summary>
	Private Sub CharactersFromLeftOfStringLEFTToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CharactersFromLeftOfStringLEFTToolStripMenuItem.Click
		' This yields LEFT("string",length) followed by a space, with no space after the comma.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("LEFT(" & Chr(34) & "string" & Chr(34) & ",length) ")
	End Sub
	
	Private Sub CharactersFromRightOfStringRIGHTToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CharactersFromRightOfStringRIGHTToolStripMenuItem.Click
		' This yields RIGHT("string",length) and a trailing space; to change the argument order,
		' only this literal needs editing.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("RIGHT(" & Chr(34) & "string" & Chr(34) & ",length) ")
	End Sub
	
	''' <summary>
	''' The three trim handlers differ only in the function name. Each inserts NAME("string")
	''' followed by one space.
	''' </summary>
	Private Sub StripLeadingSpacesFromStringLTRIMToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StripLeadingSpacesFromStringLTRIMToolStripMenuItem.Click
		' The result is LTRIM("string") plus a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("LTRIM(" & Chr(34) & "string" & Chr(34) & ") ")
	End Sub
	
	Private Sub StripTrailingSpacesFromStringRTRIMToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StripTrailingSpacesFromStringRTRIMToolStripMenuItem.Click
		' The result is RTRIM("string") plus a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("RTRIM(" & Chr(34) & "string" & Chr(34) & ") ")
	End Sub
	
	Private Sub StripLeadingAndTrailingSpacesFromStringTRIMToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StripLeadingAndTrailingSpacesFromStringTRIMToolStripMenuItem.Click
		' The result is TRIM("string") plus a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("TRIM(" & Chr(34) & "string" & Chr(34) & ") ")
	End Sub
	
	Private Sub ValueOfAStringVALToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ValueOfAStringVALToolStripMenuItem.Click
		' The result is VAL("string") plus a space; the quoted placeholder marks where string
		' input goes.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("VAL(" & Chr(34) & "string" & Chr(34) & ") ")
	End Sub
	
	Private Sub GetPartOfAStringSUBSTRToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GetPartOfAStringSUBSTRToolStripMenuItem.Click
		' Start and length follow the quoted string as bare placeholders:
		' SUBSTR("string",start,length) and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("SUBSTR(" & Chr(34) & "string" & Chr(34) & ",start,length) ")
	End Sub
	
	Private Sub FindAStringINSTRToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FindAStringINSTRToolStripMenuItem.Click
		' Two quoted placeholders are joined by a comma with no spaces, giving
		' INSTR("string1","string2") with no trailing space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("INSTR(" & Chr(34) & "string1" & Chr(34) & "," & Chr(34) & "string2" & Chr(34) & ")")
	End Sub
	
	Private Sub FindAStringInReverseINSTRREVToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FindAStringInReverseINSTRREVToolStripMenuItem.Click
		' This matches the INSTR template except for the name: INSTRREV("string1","string2").
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("INSTRREV(" & Chr(34) & "string1" & Chr(34) & "," & Chr(34) & "string2" & Chr(34) & ")")
	End Sub
	
	Private Sub AbsoluteValueOfANumberABSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AbsoluteValueOfANumberABSToolStripMenuItem.Click
		' This inserts ABS(expression) and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("ABS(expression) ")
	End Sub
	
	Private Sub RoundANumberToXDecimalPlacesROUNDToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RoundANumberToXDecimalPlacesROUNDToolStripMenuItem.Click
		' Two bare placeholders give ROUND(expression,decimalplaces) followed by a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("ROUND(expression,decimalplaces) ")
	End Sub
	
	Private Sub ReturnARandomNumberRNDToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReturnARandomNumberRNDToolStripMenuItem.Click
		' This inserts RND(range) and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("RND(range) ")
	End Sub
	
	Private Sub ReturnASeededRandomNumberSRNDToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReturnASeededRandomNumberSRNDToolStripMenuItem.Click
		' This inserts SRND(seed) and a space; the template does not supply a value for the seed.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("SRND(seed) ")
	End Sub
	
	Private Sub FormatANumberFORMATNUMBERToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FormatANumberFORMATNUMBERToolStripMenuItem.Click
		' Five comma-separated placeholders, none of them quoted, yield
		' FORMATNUMBER(expression,decimalplaces,leadingdigit,parentheses,group) and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("FORMATNUMBER(expression,decimalplaces,leadingdigit,parentheses,group) ")
	End Sub
	
	Private Sub InsertASpecialCharacterCHRToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InsertASpecialCharacterCHRToolStripMenuItem.Click
		' The placeholder contains a space and no quotes, so CHR(character code) is inserted
		' verbatim with a trailing space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("CHR(character code) ")
	End Sub
	
	Private Sub SearchAnArrayForAnExpressionASCANToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SearchAnArrayForAnExpressionASCANToolStripMenuItem.Click
		' Four bare placeholders give ASCAN(array,expression,start,length) and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("ASCAN(array,expression,start,length) ")
	End Sub
	
	Private Sub GetLargestSubscriptOfAnArrayUBOUNDToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GetLargestSubscriptOfAnArrayUBOUNDToolStripMenuItem.Click
		' This inserts UBOUND(array,dimension) and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("UBOUND(array,dimension) ")
	End Sub
	
	Private Sub GetNumericTypeOfVariableVARTYPEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GetNumericTypeOfVariableVARTYPEToolStripMenuItem.Click
		' The $ belongs to the literal text, so the editor receives VARTYPE($variable) and a
		' space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("VARTYPE($variable) ")
	End Sub
	
	Private Sub GetDescriptionOfTypeOfVariableVARTYPENAMEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GetDescriptionOfTypeOfVariableVARTYPENAMEToolStripMenuItem.Click
		' This follows the VARTYPE template, with $variable inside and a trailing space:
		' VARTYPENAME($variable).
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("VARTYPENAME($variable) ")
	End Sub
	
	Private Sub MoveCursorToACertainPositionATToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MoveCursorToACertainPositionATToolStripMenuItem.Click
		' This inserts AT(row,column) with nothing after the closing parenthesis.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("AT(row,column)")
	End Sub
	
	Private Sub DrawABoxBOXToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DrawABoxBOXToolStripMenuItem.Click
		' Four bare coordinate placeholders are followed by one quoted style, giving
		' BOX(top_left_row,top_left_column,bottom_right_row,bottom_right_column,"linestyle").
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("BOX(top_left_row,top_left_column,bottom_right_row,bottom_right_column," & Chr(34) & "linestyle" & Chr(34) & ")")
	End Sub
	
	Private Sub OpenAFileOPENToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OpenAFileOPENToolStripMenuItem.Click
		' The handle and mode stay bare while the file name is quoted:
		' OPEN(filehandle,"filename",mode).
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("OPEN(filehandle," & Chr(34) & "filename" & Chr(34) & ",mode)")
	End Sub
	
	Private Sub CloseAFileCLOSEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CloseAFileCLOSEToolStripMenuItem.Click
		' This inserts CLOSE(filehandle) with the same bare handle placeholder used by OPEN,
		' READLINE and WRITELINE.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("CLOSE(filehandle)")
	End Sub
	
	Private Sub ExecuteAPieceOfKiXtartCodeEXECUTEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExecuteAPieceOfKiXtartCodeEXECUTEToolStripMenuItem.Click
		' The placeholder contains a space and is unquoted, so the text is EXECUTE(script code)
		' exactly.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("EXECUTE(script code)")
	End Sub
	
	Private Sub CheckForKeyboardInputKBHITToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CheckForKeyboardInputKBHITToolStripMenuItem.Click
		' The parentheses are empty, so KBHIT() goes in complete with no placeholder to replace.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("KBHIT()")
	End Sub
	
	Private Sub CheckIfAVariableWasDeclaredISDECLAREDToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CheckIfAVariableWasDeclaredISDECLAREDToolStripMenuItem.Click
		' This inserts ISDECLARED(variable); unlike the VARTYPE templates, the placeholder has no
		' $ prefix.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("ISDECLARED(variable)")
	End Sub
	
	Private Sub DisplayAMessageBoxMESSAGEBOXToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DisplayAMessageBoxMESSAGEBOXToolStripMenuItem.Click
		' Two quoted placeholders are followed by two bare ones, and the last is preceded by a
		' space. The result is MESSAGEBOX("message","title",style, time-out).
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("MESSAGEBOX(" & Chr(34) & "message" & Chr(34) & "," & Chr(34) & "title" & Chr(34) & ",style, time-out)")
	End Sub
	
	Private Sub RedirectScreenOutputToAFileREDIRECTOUTPUTToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RedirectScreenOutputToAFileREDIRECTOUTPUTToolStripMenuItem.Click
		' This yields REDIRECTOUTPUT("filename",overwrite) with no trailing space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("REDIRECTOUTPUT(" & Chr(34) & "filename" & Chr(34) & ",overwrite)")
	End Sub
	
	Private Sub ChangeDisplayOfKiXtartWindowSETCONSOLEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChangeDisplayOfKiXtartWindowSETCONSOLEToolStripMenuItem.Click
		' Here the mode placeholder is quoted, giving SETCONSOLE("mode"), whereas other mode
		' arguments in this file are bare.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("SETCONSOLE(" & Chr(34) & "mode" & Chr(34) & ")")
	End Sub
	
	Private Sub SetKiXtartOptionsSETOPTIONSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SetKiXtartOptionsSETOPTIONSToolStripMenuItem.Click
		' The literal inserts SETOPTION("option","value"). What reaches the script comes only from
		' this string, never from the menu item's name.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("SETOPTION(" & Chr(34) & "option" & Chr(34) & "," & Chr(34) & "value" & Chr(34) & ")")
	End Sub
	
	Private Sub SetTheTitleOfTheCurrentConsoleSETTITLEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SetTheTitleOfTheCurrentConsoleSETTITLEToolStripMenuItem.Click
		' This inserts SETTITLE("title").
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("SETTITLE(" & Chr(34) & "title" & Chr(34) & ")")
	End Sub
	
	Private Sub CompareDateAndTimeOfTwoFilesCOMPAREFILETIMESToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CompareDateAndTimeOfTwoFilesCOMPAREFILETIMESToolStripMenuItem.Click
		' Two quoted file placeholders give COMPAREFILETIMES("file1","file2").
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("COMPAREFILETIMES(" & Chr(34) & "file1" & Chr(34) & "," & Chr(34) & "file2" & Chr(34) & ")")
	End Sub
	
	Private Sub GetListOfFilesInADirectoryDIRToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GetListOfFilesInADirectoryDIRToolStripMenuItem.Click
		' The path is quoted and the index is bare: DIR("path",index).
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("DIR(" & Chr(34) & "path" & Chr(34) & ",index)")
	End Sub
	
	Private Sub CheckIfAFileExistsEXISTToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CheckIfAFileExistsEXISTToolStripMenuItem.Click
		' This inserts EXIST("filename"). Most file-information handlers below reuse this single
		' quoted filename shape.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("EXIST(" & Chr(34) & "filename" & Chr(34) & ")")
	End Sub
	
	Private Sub ReturnFirstAvailableFileHandleFREEFILEHANDLEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReturnFirstAvailableFileHandleFREEFILEHANDLEToolStripMenuItem.Click
		' Like KBHIT, this inserts a complete call with empty parentheses: FREEFILEHANDLE().
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("FREEFILEHANDLE()")
	End Sub
	
	Private Sub DiskSpaceAvailableGETDISKSPACEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DiskSpaceAvailableGETDISKSPACEToolStripMenuItem.Click
		' This inserts GETDISKSPACE("drive").
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("GETDISKSPACE(" & Chr(34) & "drive" & Chr(34) & ")")
	End Sub
	
	Private Sub AttributesOfAFileGETFILEATTRToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AttributesOfAFileGETFILEATTRToolStripMenuItem.Click
		' This inserts GETFILEATTR("filename").
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("GETFILEATTR(" & Chr(34) & "filename" & Chr(34) & ")")
	End Sub
	
	Private Sub SetAttributesOnAFileSETFILEATTRToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SetAttributesOnAFileSETFILEATTRToolStripMenuItem.Click
		' A bare attributes placeholder follows the quoted file name:
		' SETFILEATTR("filename",attributes).
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("SETFILEATTR(" & Chr(34) & "filename" & Chr(34) & ",attributes)")
	End Sub
	
	Private Sub SizeOfAFileGETFILESIZEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SizeOfAFileGETFILESIZEToolStripMenuItem.Click
		' This inserts GETFILESIZE("filename").
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("GETFILESIZE(" & Chr(34) & "filename" & Chr(34) & ")")
	End Sub
	
	Private Sub DateAndTimeInformationOfAFileGETFILETIMEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DateAndTimeInformationOfAFileGETFILETIMEToolStripMenuItem.Click
		' This inserts GETFILETIME("filename").
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("GETFILETIME(" & Chr(34) & "filename" & Chr(34) & ")")
	End Sub
	
	Private Sub VersionOfAFileGETFILEVERSIONToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VersionOfAFileGETFILEVERSIONToolStripMenuItem.Click
		' This inserts GETFILEVERSION("filename").
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("GETFILEVERSION(" & Chr(34) & "filename" & Chr(34) & ")")
	End Sub
	
	Private Sub ReadALineFromAFileREADLINEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReadALineFromAFileREADLINEToolStripMenuItem.Click
		' This inserts READLINE(filehandle) with no quotes.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("READLINE(filehandle)")
	End Sub
	
	Private Sub WriteALineToAFileWRITELINEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WriteALineToAFileWRITELINEToolStripMenuItem.Click
		' The handle is bare and the line placeholder is quoted:
		' WRITELINE(filehandle,"linetowrite").
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("WRITELINE(filehandle," & Chr(34) & "linetowrite" & Chr(34) & ")")
	End Sub
	
	Private Sub ReadALineFromAProfileStringREADPROFILESTRINGToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ReadALineFromAProfileStringREADPROFILESTRINGToolStripMenuItem.Click
		' Each of the three Chr(34) pairs wraps one placeholder, giving
		' READPROFILESTRING("filename","section","key").
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("READPROFILESTRING(" & Chr(34) & "filename" & Chr(34) & "," & Chr(34) & "section" & Chr(34) & "," & Chr(34) & "key" & Chr(34) & ")")
	End Sub
	
	Private Sub WriteALineToAProfileStringWRITEPROFILESTRINGToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WriteALineToAProfileStringWRITEPROFILESTRINGToolStripMenuItem.Click
		' This is the READPROFILESTRING shape plus a fourth quoted argument:
		' WRITEPROFILESTRING("filename","section","key","string").
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("WRITEPROFILESTRING(" & Chr(34) & "filename" & Chr(34) & "," & Chr(34) & "section" & Chr(34) & "," & Chr(34) & "key" & Chr(34) & "," & Chr(34) & "string" & Chr(34) & ")")
	End Sub
	
	Private Sub AddAPrinterADDPRINTERCONNECTIONToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddAPrinterADDPRINTERCONNECTIONToolStripMenuItem.Click
		' The quoted placeholder keeps its inner space, giving ADDPRINTERCONNECTION("printer
		' name") and a trailing space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("ADDPRINTERCONNECTION(" & Chr(34) & "printer name" & Chr(34) & ") ")
	End Sub
	
	Private Sub RemoveAPrinterDELPRINTERCONNECTIONToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RemoveAPrinterDELPRINTERCONNECTIONToolStripMenuItem.Click
		' This inserts DELPRINTERCONNECTION("printer name") and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("DELPRINTERCONNECTION(" & Chr(34) & "printer name" & Chr(34) & ") ")
	End Sub
	
	Private Sub SetTheDefaultPrinterSETDEFAULTPRINTERToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SetTheDefaultPrinterSETDEFAULTPRINTERToolStripMenuItem.Click
		' This inserts SETDEFAULTPRINTER("printer name") and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("SETDEFAULTPRINTER(" & Chr(34) & "printer name" & Chr(34) & ") ")
	End Sub
	
	Private Sub AddAProgramGroupADDPROGRAMGROUPToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddAProgramGroupADDPROGRAMGROUPToolStripMenuItem.Click
		' A bare placeholder containing spaces follows the quoted name: ADDPROGRAMGROUP("group
		' name",common group flag).
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("ADDPROGRAMGROUP(" & Chr(34) & "group name" & Chr(34) & ",common group flag)")
	End Sub
	
	Private Sub RemoveAProgramGroupDELPROGRAMGROUPToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RemoveAProgramGroupDELPROGRAMGROUPToolStripMenuItem.Click
		' This has the same arguments as the add template: DELPROGRAMGROUP("group name",common
		' group flag).
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("DELPROGRAMGROUP(" & Chr(34) & "group name" & Chr(34) & ",common group flag)")
	End Sub
	
	Private Sub DisplayAnExistingProgramGroupSHOWPROGRAMGROUPToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DisplayAnExistingProgramGroupSHOWPROGRAMGROUPToolStripMenuItem.Click
		' A bare show command is placed between the quoted name and the flag:
		' SHOWPROGRAMGROUP("group name",show command,common group flag).
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("SHOWPROGRAMGROUP(" & Chr(34) & "group name" & Chr(34) & ",show command,common group flag)")
	End Sub
	
	Private Sub AddAnItemToAProgramGroupADDPROGRAMITEMToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddAnItemToAProgramGroupADDPROGRAMITEMToolStripMenuItem.Click
		' This is the longest template, with eight arguments. Command line, name, icon path and
		' default directory are quoted, and the other four stay bare: ADDPROGRAMITEM("command
		' line","name","icon path",icon index,"default directory",minimize,replace,run in own
		' space).
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("ADDPROGRAMITEM(" & Chr(34) & "command line" & Chr(34) & "," & Chr(34) & "name" & Chr(34) & "," & Chr(34) & "icon path" & Chr(34) & ",icon index," & Chr(34) & "default directory" & Chr(34) & ",minimize,replace,run in own space)")
	End Sub
	
	Private Sub DeleteAnItemFromAProgramGroupDELPROGRAMITEMToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteAnItemFromAProgramGroupDELPROGRAMITEMToolStripMenuItem.Click
		' This inserts DELPROGRAMITEM("item name") and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("DELPROGRAMITEM(" & Chr(34) & "item name" & Chr(34) & ") ")
	End Sub
	
	Private Sub ChangePCPowerStateSETSYSTEMSTATEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChangePCPowerStateSETSYSTEMSTATEToolStripMenuItem.Click
		' Two bare placeholders give SETSYSTEMSTATE(mode,force).
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("SETSYSTEMSTATE(mode,force)")
	End Sub
	
	Private Sub SetWallpaperSETWALLPAPERToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SetWallpaperSETWALLPAPERToolStripMenuItem.Click
		' This inserts SETWALLPAPER("wallpaper name",mode) and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("SETWALLPAPER(" & Chr(34) & "wallpaper name" & Chr(34) & ",mode) ")
	End Sub
	
	Private Sub LogoffUserLOGOFFToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LogoffUserLOGOFFToolStripMenuItem.Click
		' This inserts LOGOFF(force).
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("LOGOFF(force)")
	End Sub
	
	Private Sub ShutdownComputerSHUTDOWNToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShutdownComputerSHUTDOWNToolStripMenuItem.Click
		' Two quoted placeholders are followed by three bare ones:
		' SHUTDOWN("computer","message",wait,force,options).
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("SHUTDOWN(" & Chr(34) & "computer" & Chr(34) & "," & Chr(34) & "message" & Chr(34) & ",wait,force,options)")
	End Sub
	
	Private Sub BackupEventLogBACKUPEVENTLOGToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BackupEventLogBACKUPEVENTLOGToolStripMenuItem.Click
		' This inserts BACKUPEVENTLOG("eventlog","backupfile").
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("BACKUPEVENTLOG(" & Chr(34) & "eventlog" & Chr(34) & "," & Chr(34) & "backupfile" & Chr(34) & ")")
	End Sub
	
	Private Sub ClearEventLogCLEAREVENTLOGToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClearEventLogCLEAREVENTLOGToolStripMenuItem.Click
		' This inserts CLEAREVENTLOG("eventlog").
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("CLEAREVENTLOG(" & Chr(34) & "eventlog" & Chr(34) & ")")
	End Sub
	
	Private Sub LogAEventLOGEVENTToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LogAEventLOGEVENTToolStripMenuItem.Click
		' None of the five placeholders is quoted, message and source included:
		' LOGEVENT(type,ID,message,target,source).
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("LOGEVENT(type,ID,message,target,source)")
	End Sub
	
	Private Sub CreateObjectCREATEOBJECTToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CreateObjectCREATEOBJECTToolStripMenuItem.Click
		' This template uses a space instead of parentheses: CREATEOBJECT
		' "serverclassname.typename". It ends at the closing quote, with no trailing space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("CREATEOBJECT " & Chr(34) & "serverclassname.typename" & Chr(34))
	End Sub
	
	Private Sub GetObjectGETOBJECTToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GetObjectGETOBJECTToolStripMenuItem.Click
		' This has the same space-separated shape as CREATEOBJECT: GETOBJECT "objectname".
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("GETOBJECT " & Chr(34) & "objectname" & Chr(34))
	End Sub
	
	Private Sub GetCommandLineQueueGETCOMMANDLINEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GetCommandLineQueueGETCOMMANDLINEToolStripMenuItem.Click
		' The allowed choices are written into the placeholder itself, so the editor receives
		' GETCOMMANDLINE(0 or 1) and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("GETCOMMANDLINE(0 or 1) ")
	End Sub
	
	Private Sub ImmediateIFIIFToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImmediateIFIIFToolStripMenuItem.Click
		' Unlike most templates here, a comma and a space separate the arguments: IIF(expression,
		' returnvalue1, returnvalue2) plus a trailing space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("IIF(expression, returnvalue1, returnvalue2) ")
	End Sub
	
	Private Sub AmountOfSystemMemoryMEMORYSIZEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AmountOfSystemMemoryMEMORYSIZEToolStripMenuItem.Click
		' This inserts MEMORYSIZE(type) and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("MEMORYSIZE(type) ")
	End Sub
	
	Private Sub ListGroupsUserBelongsToENUMGROUPToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ListGroupsUserBelongsToENUMGROUPToolStripMenuItem.Click
		' The placeholder keeps its capital I: ENUMGROUP(Index) followed by a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("ENUMGROUP(Index) ")
	End Sub
	
	Private Sub ListLocalGroupsUserBelongsToENUMLOCALGROUPToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ListLocalGroupsUserBelongsToENUMLOCALGROUPToolStripMenuItem.Click
		' This inserts ENUMLOCALGROUP(Index,"source") with a quoted second argument.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("ENUMLOCALGROUP(Index," & Chr(34) & "source" & Chr(34) & ")")
	End Sub
	
	Private Sub ListTCPIPInformationOnLocalSystemENUMIPINFOToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ListTCPIPInformationOnLocalSystemENUMIPINFOToolStripMenuItem.Click
		' This inserts ENUMIPINFO(index,type) and a space; here index is lowercase.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("ENUMIPINFO(index,type) ")
	End Sub
	
	Private Sub ExpandEnvironmentVariablesToPlainTextEXPANDENVIRONMENTVARSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExpandEnvironmentVariablesToPlainTextEXPANDENVIRONMENTVARSToolStripMenuItem.Click
		' This inserts EXPANDENVIRONMENTVARS("string") and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("EXPANDENVIRONMENTVARS(" & Chr(34) & "string" & Chr(34) & ") ")
	End Sub
	
	Private Sub SendMessageToUserOnMachineSENDMESSAGEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SendMessageToUserOnMachineSENDMESSAGEToolStripMenuItem.Click
		' This inserts SENDMESSAGE("recipient","message").
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("SENDMESSAGE(" & Chr(34) & "recipient" & Chr(34) & "," & Chr(34) & "message" & Chr(34) & ")")
	End Sub
	
	Private Sub TranslateSecurityIDIntoANameSIDTONAMEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TranslateSecurityIDIntoANameSIDTONAMEToolStripMenuItem.Click
		' This inserts SIDTONAME("sid").
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("SIDTONAME(" & Chr(34) & "sid" & Chr(34) & ")")
	End Sub
	
	''' <summary>
	''' From here to the end, each handler inserts one @ token followed by a single space, with no
	''' parentheses or quotes.
	''' </summary>
	Private Sub CurrentDirectoryCURDIRToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CurrentDirectoryCURDIRToolStripMenuItem.Click
		' The editor receives @CURDIR and a space. If the caret sat inside a selection, the
		' selection is replaced by the token.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@CURDIR ")
	End Sub
	
	Private Sub HomeDirectoryHOMEDIRToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HomeDirectoryHOMEDIRToolStripMenuItem.Click
		' This inserts @HOMEDIR and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@HOMEDIR ")
	End Sub
	
	Private Sub DriveLetterOfHomeDirectoryHOMEDRIVEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DriveLetterOfHomeDirectoryHOMEDRIVEToolStripMenuItem.Click
		' This inserts @HOMEDRIVE and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@HOMEDRIVE ")
	End Sub
	
	Private Sub ServerAndShareNameOfHomeDirectoryHOMESHRToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ServerAndShareNameOfHomeDirectoryHOMESHRToolStripMenuItem.Click
		' This inserts @HOMESHR and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@HOMESHR ")
	End Sub
	
	Private Sub LongNameOfHomeDirectoryLONGHOMEDIRToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LongNameOfHomeDirectoryLONGHOMEDIRToolStripMenuItem.Click
		' This inserts @LONGHOMEDIR and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@LONGHOMEDIR ")
	End Sub
	
	Private Sub LogonDomainLDOMAINToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LogonDomainLDOMAINToolStripMenuItem.Click
		' This inserts @LDOMAIN and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@LDOMAIN ")
	End Sub
	
	Private Sub DriveRedirectedToLogonserverLogondirLDRIVEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DriveRedirectedToLogonserverLogondirLDRIVEToolStripMenuItem.Click
		' This inserts @LDRIVE and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@LDRIVE ")
	End Sub
	
	Private Sub LogonServerLSERVERToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LogonServerLSERVERToolStripMenuItem.Click
		' This inserts @LSERVER and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@LSERVER ")
	End Sub
	
	Private Sub CurrentPasswordAgePWAGEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CurrentPasswordAgePWAGEToolStripMenuItem.Click
		' This inserts @PWAGE and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@PWAGE ")
	End Sub
	
	Private Sub MaximumPasswordAgeMAXPWAGEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MaximumPasswordAgeMAXPWAGEToolStripMenuItem.Click
		' This inserts @MAXPWAGE and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@MAXPWAGE ")
	End Sub
	
	Private Sub CurrentSessionIsOnATerminalServerTSSESSIONToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CurrentSessionIsOnATerminalServerTSSESSIONToolStripMenuItem.Click
		' This inserts @TSSESSION and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@TSSESSION ")
	End Sub
	
	Private Sub CurrentProcessIsRunningOnTheWOW64SubsystemONWOW64ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CurrentProcessIsRunningOnTheWOW64SubsystemONWOW64ToolStripMenuItem.Click
		' This inserts @ONWOW64 and a space; the digits are part of the literal token.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@ONWOW64 ")
	End Sub
	
	Private Sub LastReturnCodeERRORToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LastReturnCodeERRORToolStripMenuItem.Click
		' This inserts @ERROR and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@ERROR ")
	End Sub
	
	Private Sub DescriptionOfLastErrorSERRORToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DescriptionOfLastErrorSERRORToolStripMenuItem.Click
		' This inserts @SERROR and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@SERROR ")
	End Sub
	
	Private Sub DirectoryWhereKiXtartStartedSTARTDIRToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DirectoryWhereKiXtartStartedSTARTDIRToolStripMenuItem.Click
		' This inserts @STARTDIR and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@STARTDIR ")
	End Sub
	
	Private Sub VersionOfKiXtartKIXToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VersionOfKiXtartKIXToolStripMenuItem.Click
		' This inserts @KIX and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@KIX ")
	End Sub
	
	Private Sub KXRPCServerBeingUsedRSERVERToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KXRPCServerBeingUsedRSERVERToolStripMenuItem.Click
		' This inserts @RSERVER and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@RSERVER ")
	End Sub
	
	Private Sub DirectoryOfCurrentScriptSCRIPTDIRToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DirectoryOfCurrentScriptSCRIPTDIRToolStripMenuItem.Click
		' This inserts @SCRIPTDIR and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@SCRIPTDIR ")
	End Sub
	
	Private Sub NameOfCurrentScriptSCRIPTNAMEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NameOfCurrentScriptSCRIPTNAMEToolStripMenuItem.Click
		' This inserts @SCRIPTNAME and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@SCRIPTNAME ")
	End Sub
	
	Private Sub IfKiXtartIsRunDuringTheLogonSequenceLOGONMODEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IfKiXtartIsRunDuringTheLogonSequenceLOGONMODEToolStripMenuItem.Click
		' This inserts @LOGONMODE and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@LOGONMODE ")
	End Sub
	
	Private Sub AddressOfTheNetworkAdapterADDRESSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddressOfTheNetworkAdapterADDRESSToolStripMenuItem.Click
		' This inserts @ADDRESS and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@ADDRESS ")
	End Sub
	
	Private Sub IPAddressIPADDRESSxToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles IPAddressIPADDRESSxToolStripMenuItem.Click
		' The lowercase x is part of the literal, so @IPADDRESSx and a space are inserted exactly
		' as written.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@IPADDRESSx ")
	End Sub
	
	Private Sub TCPIPHostNameHOSTNAMEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TCPIPHostNameHOSTNAMEToolStripMenuItem.Click
		' This inserts @HOSTNAME and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@HOSTNAME ")
	End Sub
	
	Private Sub ComputerNameWKSTAToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ComputerNameWKSTAToolStripMenuItem.Click
		' This inserts @WKSTA and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@WKSTA ")
	End Sub
	
	Private Sub CPUNameCPUToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CPUNameCPUToolStripMenuItem.Click
		' This inserts @CPU and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@CPU ")
	End Sub
	
	Private Sub CPUSpeedMHZToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CPUSpeedMHZToolStripMenuItem.Click
		' This inserts @MHZ and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@MHZ ")
	End Sub
	
	Private Sub CSDInformationCSDToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CSDInformationCSDToolStripMenuItem.Click
		' This inserts @CSD and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@CSD ")
	End Sub
	
	Private Sub DomainComputerBelongsToDOMAINToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DomainComputerBelongsToDOMAINToolStripMenuItem.Click
		' This inserts @DOMAIN and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@DOMAIN ")
	End Sub
	
	Private Sub DirectoryOfNetworkSoftwareLANROOTToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DirectoryOfNetworkSoftwareLANROOTToolStripMenuItem.Click
		' This inserts @LANROOT and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@LANROOT ")
	End Sub
	
	Private Sub VersionOfNetworkSoftwareLMToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VersionOfNetworkSoftwareLMToolStripMenuItem.Click
		' This inserts @LM and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@LM ")
	End Sub
	
	Private Sub WindowsNTVersionDOSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WindowsNTVersionDOSToolStripMenuItem.Click
		' This inserts @DOS and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@DOS ")
	End Sub
	
	Private Sub OperatingSystemINWINToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OperatingSystemINWINToolStripMenuItem.Click
		' This inserts @INWIN and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@INWIN ")
	End Sub
	
	Private Sub OSBuildNumberBUILDToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OSBuildNumberBUILDToolStripMenuItem.Click
		' This inserts @BUILD and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@BUILD ")
	End Sub
	
	Private Sub OSSuitePRODUCTSUITEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OSSuitePRODUCTSUITEToolStripMenuItem.Click
		' This inserts @PRODUCTSUITE and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@PRODUCTSUITE ")
	End Sub
	
	Private Sub OSTypePRODUCTTYPEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OSTypePRODUCTTYPEToolStripMenuItem.Click
		' This inserts @PRODUCTTYPE and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@PRODUCTTYPE ")
	End Sub
	
	Private Sub OSLanguageSYSLANGToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OSLanguageSYSLANGToolStripMenuItem.Click
		' This inserts @SYSLANG and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@SYSLANG ")
	End Sub
	
	Private Sub NameOfSiteInWhichSystemResidesSITEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NameOfSiteInWhichSystemResidesSITEToolStripMenuItem.Click
		' This inserts @SITE and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@SITE ")
	End Sub
	
	Private Sub CurrentTimeTIMEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CurrentTimeTIMEToolStripMenuItem.Click
		' This inserts @TIME and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@TIME ")
	End Sub
	
	Private Sub CurrentDateDATEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CurrentDateDATEToolStripMenuItem.Click
		' This inserts @DATE and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@DATE ")
	End Sub
	
	Private Sub CurrentYearYEARToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CurrentYearYEARToolStripMenuItem.Click
		' This inserts @YEAR and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@YEAR ")
	End Sub
	
	Private Sub CurrentMillisecondsMSECSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CurrentMillisecondsMSECSToolStripMenuItem.Click
		' This inserts @MSECS and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@MSECS ")
	End Sub
	
	Private Sub DayOfTheWeekDAYToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DayOfTheWeekDAYToolStripMenuItem.Click
		' This inserts @DAY and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@DAY ")
	End Sub
	
	Private Sub DayOfTheMonthMDAYNOToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DayOfTheMonthMDAYNOToolStripMenuItem.Click
		' This inserts @MDAYNO and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@MDAYNO ")
	End Sub
	
	Private Sub DaysSinceSundayWDAYNOToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DaysSinceSundayWDAYNOToolStripMenuItem.Click
		' This inserts @WDAYNO and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@WDAYNO ")
	End Sub
	
	Private Sub DaysSinceJanuary1stYDAYNOToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DaysSinceJanuary1stYDAYNOToolStripMenuItem.Click
		' This inserts @YDAYNO and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@YDAYNO ")
	End Sub
	
	Private Sub NameOfTheMonthMONTHToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NameOfTheMonthMONTHToolStripMenuItem.Click
		' This inserts @MONTH and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@MONTH ")
	End Sub
	
	Private Sub MonthsSinceJanuaryMONTHNOToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MonthsSinceJanuaryMONTHNOToolStripMenuItem.Click
		' This inserts @MONTHNO and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@MONTHNO ")
	End Sub
	
	Private Sub MillisecondsSinceSystemStartedTICKSToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MillisecondsSinceSystemStartedTICKSToolStripMenuItem.Click
		' This inserts @TICKS and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@TICKS ")
	End Sub
	
	Private Sub FullNameFULLNAMEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FullNameFULLNAMEToolStripMenuItem.Click
		' This inserts @FULLNAME and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@FULLNAME ")
	End Sub
	
	Private Sub SelectedLanguageUSERLANGToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SelectedLanguageUSERLANGToolStripMenuItem.Click
		' This inserts @USERLANG and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@USERLANG ")
	End Sub
	
	Private Sub SecurityIDSIDToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SecurityIDSIDToolStripMenuItem.Click
		' This inserts @SID and a space. It differs from the SIDTONAME function template, which
		' takes a quoted argument.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@SID ")
	End Sub
	
	Private Sub WindowsUserIDWUSERIDToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WindowsUserIDWUSERIDToolStripMenuItem.Click
		' This inserts @WUSERID and a space.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@WUSERID ")
	End Sub
	
	Private Sub WindowsNTUserIDUSERIDToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WindowsNTUserIDUSERIDToolStripMenuItem.Click
		' This inserts @USERID and a space. Like every handler in this region, it only edits the
		' text and evaluates nothing.
		ScriptRichTextBox.SelectedText = mColorRTB.InsertTextString("@USERID ")
	End Sub
	
	#End Region
End Class
