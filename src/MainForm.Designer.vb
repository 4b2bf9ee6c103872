<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MainForm
  Inherits System.Windows.Forms.Form

  'Required by the Windows Form Designer
  Private components As System.ComponentModel.IContainer

  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()>
  Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Me.MenuStriponMainForm = New System.Windows.Forms.MenuStrip()
    Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.PropertiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
    Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ExportFileAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.RichTextFormatrtfToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.WebPAgehtmhtmlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
    Me.FavoritesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ChangeFavoritesDirectoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.RecentFilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ClearMRUListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
    Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
    Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.UndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.RedoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
    Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.CopyAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.HTMLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.StraightHTMLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.SingleCelledTableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.PlainTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ClearToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
    Me.FindToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.FindNextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ReplaceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
    Me.GoToToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.FormatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ManualRecolorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
    Me.IndentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.OutdentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
    Me.CommentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.UncommentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.DebugToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.RunScriptNormallyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.RunScriptInDebugModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.PretokenizeScriptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator()
    Me.KiXtartRunOptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.RefreshGroupMembershipInfoCachefToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.InvisibleModeiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.PretokenizeOptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.PromptForAPassworduToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator()
    Me.DisplayDebugToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.InsertToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.CommandsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.DisplayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.MoveCursorToACertainPositionATToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.SystemBeepBEEPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.LargeTextBIGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.DrawABoxBOXToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ClearScreenCLSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ChangeTextColorCOLORToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.DisplayAFileDISPLAYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.PlayMusicPLAYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.SmallTextSMALLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.FileSystemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ChangeDirectoryCDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.CreateCookieCOOKIE1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.CopyAFileCOPYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.DeleteAFileDELToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ChangeDriveGOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.MakeADirectoryMDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.MoveAFileMOVEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.RemoveADirectoryRDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ConnectToShareUSEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.UserInputToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.FlushKeyboardBufferFLUSHKBToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.GetACharacterFromTheKeyboardGETToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.GetALineOfCharactersGETSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.VariablesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.DeclareAVariableDIMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.DeclareAGlobalVariableGLOBALToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.RedimensionAVariableREDIMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ProgramExecutionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.AllowOrDisallowCancellingOfAScriptBREAKToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.RunAnotherScriptCALLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.EnableOrDisableDebugModeDEBUGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.DoUntilLoopDOUNTILToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ExitTheCurrentScriptEXITToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ForEachLoopFOREACHNEXTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ForNextLoopFORNEXTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.FunctionProcedureFUNCTIONToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ExecuteASubprocedureGOSUBToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.JumpToASubprocedureGOTOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ConditionallyRunStatementsIFELSEENDIFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.IncludeCodeFromAnotherScriptINCLUDEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ExitKiXtartQUITToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ReturnToCallingStatementRETURNToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.RunACommandAndContinueRUNToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.SelectStatementSELECTCASEENDSELECTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.SynchronizeSystemClockSETTIMEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.RunACommandAndWaitSHELLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.HaltScriptExecutionSLEEPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.DoWhileLoopWHILELOOPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.EnvironmentalVariablesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ForCurrentUserSETToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ForKiXtartScriptSETLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ForLocalComputerSETMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.FunctionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.OLEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.CallFunctionOLECALLFUNCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.CallProcedureOLECALLPROCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.CreateObjectOLECREATEOBJECTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.EnumerateObjectOLEENUMOBJECTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.GetObjectOLEGETOBJECTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.GetPropertyOLEGETPROPERTYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.GetSubObjectOLEGETSUBOBJECTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.PutPropertyOLEPUTPROPERTYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ReleaseObjectOLERELEASEOBJECTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.RegistryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.AddKeyADDKEYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.DeleteKeyDELKEYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.DeleteKeyAndSubkeysDELTREEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.DeleteValueDELVALUEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.EnumerateKeyENUMKEYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.GetKeyNameENUMVALUEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.CheckIfKeyExistsEXISTKEYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.CheckIfKeyExistsKEYEXISTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.LoadHiveLOADHIVEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.LoadKeyLOADKEYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ReadTypeREADTYPEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ReadValueREADVALUEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.SaveKeySAVEKEYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.UnloadHiveUNLOADHIVEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.WriteValueWRITEVALUEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.StringAndNumberManipulationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ConvertToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.StringsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.AnExpressionToStringCSTRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.AStringToLowercaseLCASEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.AStringToUppercaseUCASEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.NumbersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.AnExpressionToDoubleCDBLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.AnExpressionToIntegerCINTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ADecimalToHexadecimalDECTOHEXToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.AFractionToIntegerRoundedUpFIXToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.AFractionToIntegerRoundedDownINTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.AbsoluteValueOfANumberABSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ASCIICodeOfACharacterASCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.SearchAnArrayForAnExpressionASCANToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.InsertASpecialCharacterCHRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ExpandEnvironmentVariablesToPlainTextEXPANDENVIRONMENTVARSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.FormatANumberFORMATNUMBERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.FindAStringINSTRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.FindAStringInReverseINSTRREVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.JoinStringsInArrayJOINToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.CharactersFromLeftOfStringLEFTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.LengthOfAStringLENToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.StripLeadingSpacesFromStringLTRIMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.CharactersFromRightOfStringRIGHTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ReturnARandomNumberRNDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.RoundANumberToXDecimalPlacesROUNDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.StripTrailingSpacesFromStringRTRIMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.SplitAStringIntoAArraySPLITToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ReturnASeededRandomNumberSRNDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.GetPartOfAStringSUBSTRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.StripLeadingAndTrailingSpacesFromStringTRIMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.GetLargestSubscriptOfAnArrayUBOUNDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ValueOfAStringVALToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.GetNumericTypeOfVariableVARTYPEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.GetDescriptionOfTypeOfVariableVARTYPENAMEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.KiXtartExecutionAndDisplayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.CreateObjectCREATEOBJECTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ExecuteAPieceOfKiXtartCodeEXECUTEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.GetCommandLineQueueGETCOMMANDLINEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.GetObjectGETOBJECTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ImmediateIFIIFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.CheckIfAVariableWasDeclaredISDECLAREDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.CheckForKeyboardInputKBHITToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.DisplayAMessageBoxMESSAGEBOXToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.RedirectScreenOutputToAFileREDIRECTOUTPUTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ChangeDisplayOfKiXtartWindowSETCONSOLEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.SetKiXtartOptionsSETOPTIONSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.SetTheTitleOfTheCurrentConsoleSETTITLEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.FileAndDirectoryInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.CloseAFileCLOSEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.CompareDateAndTimeOfTwoFilesCOMPAREFILETIMESToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.GetListOfFilesInADirectoryDIRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.CheckIfAFileExistsEXISTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ReturnFirstAvailableFileHandleFREEFILEHANDLEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.DiskSpaceAvailableGETDISKSPACEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.AttributesOfAFileGETFILEATTRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.SizeOfAFileGETFILESIZEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.DateAndTimeInformationOfAFileGETFILETIMEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.VersionOfAFileGETFILEVERSIONToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.OpenAFileOPENToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ReadALineFromAFileREADLINEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ReadALineFromAProfileStringREADPROFILESTRINGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.SetAttributesOnAFileSETFILEATTRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.WriteALineToAFileWRITELINEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.WriteALineToAProfileStringWRITEPROFILESTRINGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.WindowsAndPCManipulationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.AddAPrinterADDPRINTERCONNECTIONToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.AddAProgramGroupADDPROGRAMGROUPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.AddAnItemToAProgramGroupADDPROGRAMITEMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.RemoveAPrinterDELPRINTERCONNECTIONToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.RemoveAProgramGroupDELPROGRAMGROUPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.DeleteAnItemFromAProgramGroupDELPROGRAMITEMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ListGroupsUserBelongsToENUMGROUPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ListTCPIPInformationOnLocalSystemENUMIPINFOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ListLocalGroupsUserBelongsToENUMLOCALGROUPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.LogoffUserLOGOFFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.AmountOfSystemMemoryMEMORYSIZEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.SendMessageToUserOnMachineSENDMESSAGEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.SetTheDefaultPrinterSETDEFAULTPRINTERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ChangePCPowerStateSETSYSTEMSTATEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.SetWallpaperSETWALLPAPERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.DisplayAnExistingProgramGroupSHOWPROGRAMGROUPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ShutdownComputerSHUTDOWNToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.TranslateSecurityIDIntoANameSIDTONAMEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.WindowsEventLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.BackupEventLogBACKUPEVENTLOGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ClearEventLogCLEAREVENTLOGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.LogAEventLOGEVENTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.MacrosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.LogonAndSessionInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.CurrentDirectoryCURDIRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.HomeDirectoryHOMEDIRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.DriveLetterOfHomeDirectoryHOMEDRIVEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ServerAndShareNameOfHomeDirectoryHOMESHRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.LogonDomainLDOMAINToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.DriveRedirectedToLogonserverLogondirLDRIVEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.LongNameOfHomeDirectoryLONGHOMEDIRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.LogonServerLSERVERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.MaximumPasswordAgeMAXPWAGEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.CurrentPasswordAgePWAGEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.NumberOfActiveRASConnectionsRASToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.CurrentSessionIsOnATerminalServerTSSESSIONToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.KiXtartInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.CarriageReturnAndLineFeedCRLFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.LastReturnCodeERRORToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.VersionOfKiXtartKIXToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.IfKiXtartIsRunDuringTheLogonSequenceLOGONMODEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.CurrentProcessIsRunningOnTheWOW64SubsystemONWOW64ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.KXRPCServerBeingUsedRSERVERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.DirectoryOfCurrentScriptSCRIPTDIRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.NameOfCurrentScriptSCRIPTNAMEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.DescriptionOfLastErrorSERRORToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.DirectoryWhereKiXtartStartedSTARTDIRToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ComputerInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.AddressOfTheNetworkAdapterADDRESSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.OSBuildNumberBUILDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.CPUNameCPUToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.CSDInformationCSDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.DomainComputerBelongsToDOMAINToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.WindowsNTVersionDOSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.TCPIPHostNameHOSTNAMEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.OperatingSystemINWINToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.IPAddressIPADDRESSxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.DirectoryOfNetworkSoftwareLANROOTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.VersionOfNetworkSoftwareLMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.CPUSpeedMHZToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.OSSuitePRODUCTSUITEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.OSTypePRODUCTTYPEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.NameOfSiteInWhichSystemResidesSITEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.OSLanguageSYSLANGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ComputerNameWKSTAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.TimeAndDateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.CurrentDateDATEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.DayOfTheWeekDAYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.DayOfTheMonthMDAYNOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.NameOfTheMonthMONTHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.MonthsSinceJanuaryMONTHNOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.CurrentMillisecondsMSECSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.MillisecondsSinceSystemStartedTICKSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.CurrentTimeTIMEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.DaysSinceSundayWDAYNOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.DaysSinceJanuary1stYDAYNOToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.CurrentYearYEARToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.CurrentUserInformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.CommentCOMMENTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.FullNameFULLNAMEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.PrimaryGroupPRIMARYGROUPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.PrivilegeLevelPRIVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.SecurityIDSIDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.WindowsNTUserIDUSERIDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.SelectedLanguageUSERLANGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.WindowsUserIDWUSERIDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator()
    Me.InsertWizardsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.DriveMappingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.LoginBannerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.MessageBoxToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.RegistryAccessToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ScriptHeaderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator()
    Me.TodaysDateTimeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.TextFromAFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.DisplayLineNumbersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.WordWrapToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
    Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.TipOfTheDayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
    Me.SubmitBugOrFeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.MakeADonationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
    Me.AboutKixtarterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ToolbarOnMainForm = New System.Windows.Forms.ToolStrip()
    Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton()
    Me.OpenToolStripButton = New System.Windows.Forms.ToolStripButton()
    Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton()
    Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
    Me.CutToolStripButton = New System.Windows.Forms.ToolStripButton()
    Me.CopyToolStripButton = New System.Windows.Forms.ToolStripButton()
    Me.PasteToolStripButton = New System.Windows.Forms.ToolStripButton()
    Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
    Me.FindToolStripButton = New System.Windows.Forms.ToolStripButton()
    Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
    Me.UndoToolStripButton = New System.Windows.Forms.ToolStripButton()
    Me.RedoToolStripButton = New System.Windows.Forms.ToolStripButton()
    Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
    Me.IndentToolStripButton = New System.Windows.Forms.ToolStripButton()
    Me.OutdentToolStripButton = New System.Windows.Forms.ToolStripButton()
    Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
    Me.CommentToolStripButton = New System.Windows.Forms.ToolStripButton()
    Me.UncommentToolStripButton = New System.Windows.Forms.ToolStripButton()
    Me.LineColumnToolStripLabel = New System.Windows.Forms.ToolStripLabel()
    Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
    Me.GoToLineNumberToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
    Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
    Me.FindToolStripTextBox = New System.Windows.Forms.ToolStripTextBox()
    Me.FindNextToolStripButton = New System.Windows.Forms.ToolStripButton()
    Me.StatusStriponFormMain = New System.Windows.Forms.StatusStrip()
    Me.FileName = New System.Windows.Forms.ToolStripStatusLabel()
    Me.CapsLockIndicator = New System.Windows.Forms.ToolStripStatusLabel()
    Me.NumberLockIndicator = New System.Windows.Forms.ToolStripStatusLabel()
    Me.OverwriteIndicator = New System.Windows.Forms.ToolStripStatusLabel()
    Me.CurrentDate = New System.Windows.Forms.ToolStripStatusLabel()
    Me.FileStatus = New System.Windows.Forms.ToolStripStatusLabel()
    Me.ContextMenuStripForRichTextBox = New System.Windows.Forms.ContextMenuStrip(Me.components)
    Me.ContextMenuUndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
    Me.ContextMenuCutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ContextMenuCopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ContextMenuCopyAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ContextMenuHTMLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ContextMenuStraightHTMLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ContextMenuSingleCelledTableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ContextMenuPlainTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ContextMenuPasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
    Me.ContextMenuSelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.Panel1 = New System.Windows.Forms.Panel()
    Me.ScriptRichTextBox = New EditorRichTextBox()
    Me.myLineNumberingLabel = New System.Windows.Forms.Label()
    Me.TimerForStatusBar = New System.Windows.Forms.Timer(Me.components)
    Me.ToolTiponMainForm = New System.Windows.Forms.ToolTip(Me.components)
    Me.MenuStriponMainForm.SuspendLayout()
    Me.ToolbarOnMainForm.SuspendLayout()
    Me.StatusStriponFormMain.SuspendLayout()
    Me.ContextMenuStripForRichTextBox.SuspendLayout()
    Me.Panel1.SuspendLayout()
    Me.SuspendLayout()
    '
    'MenuStriponMainForm
    '
    Me.MenuStriponMainForm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.FormatToolStripMenuItem, Me.DebugToolStripMenuItem, Me.InsertToolStripMenuItem, Me.ToolsToolStripMenuItem, Me.HelpToolStripMenuItem})
    Me.MenuStriponMainForm.Location = New System.Drawing.Point(0, 0)
    Me.MenuStriponMainForm.Name = "MenuStriponMainForm"
    Me.MenuStriponMainForm.Size = New System.Drawing.Size(792, 24)
    Me.MenuStriponMainForm.TabIndex = 0
    Me.MenuStriponMainForm.Text = "MenuStrip"
    '
    'FileToolStripMenuItem
    '
    Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.CloseToolStripMenuItem, Me.PropertiesToolStripMenuItem, Me.ToolStripSeparator8, Me.SaveToolStripMenuItem, Me.SaveAsToolStripMenuItem, Me.ExportFileAsToolStripMenuItem, Me.ToolStripSeparator12, Me.FavoritesToolStripMenuItem, Me.ChangeFavoritesDirectoryToolStripMenuItem, Me.RecentFilesToolStripMenuItem, Me.ClearMRUListToolStripMenuItem, Me.ToolStripSeparator10, Me.PrintToolStripMenuItem, Me.ToolStripSeparator11, Me.ExitToolStripMenuItem})
    Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
    Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
    Me.FileToolStripMenuItem.Text = "&File"
    '
    'NewToolStripMenuItem
    '
    Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
    Me.NewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
    Me.NewToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
    Me.NewToolStripMenuItem.Text = "&New"
    '
    'OpenToolStripMenuItem
    '
    Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
    Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
    Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
    Me.OpenToolStripMenuItem.Text = "&Open..."
    '
    'CloseToolStripMenuItem
    '
    Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
    Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
    Me.CloseToolStripMenuItem.Text = "&Close"
    '
    'PropertiesToolStripMenuItem
    '
    Me.PropertiesToolStripMenuItem.Name = "PropertiesToolStripMenuItem"
    Me.PropertiesToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
    Me.PropertiesToolStripMenuItem.Text = "P&roperties..."
    '
    'ToolStripSeparator8
    '
    Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
    Me.ToolStripSeparator8.Size = New System.Drawing.Size(249, 6)
    '
    'SaveToolStripMenuItem
    '
    Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
    Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
    Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
    Me.SaveToolStripMenuItem.Text = "&Save"
    '
    'SaveAsToolStripMenuItem
    '
    Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
    Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
    Me.SaveAsToolStripMenuItem.Text = "Save &As..."
    '
    'ExportFileAsToolStripMenuItem
    '
    Me.ExportFileAsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RichTextFormatrtfToolStripMenuItem, Me.WebPAgehtmhtmlToolStripMenuItem})
    Me.ExportFileAsToolStripMenuItem.Name = "ExportFileAsToolStripMenuItem"
    Me.ExportFileAsToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
    Me.ExportFileAsToolStripMenuItem.Text = "&Export File As"
    '
    'RichTextFormatrtfToolStripMenuItem
    '
    Me.RichTextFormatrtfToolStripMenuItem.Name = "RichTextFormatrtfToolStripMenuItem"
    Me.RichTextFormatrtfToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
    Me.RichTextFormatrtfToolStripMenuItem.Text = "Rich Text Format (rtf)..."
    '
    'WebPAgehtmhtmlToolStripMenuItem
    '
    Me.WebPAgehtmhtmlToolStripMenuItem.Name = "WebPAgehtmhtmlToolStripMenuItem"
    Me.WebPAgehtmhtmlToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
    Me.WebPAgehtmhtmlToolStripMenuItem.Text = "Web Page (htm, html)..."
    '
    'ToolStripSeparator12
    '
    Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
    Me.ToolStripSeparator12.Size = New System.Drawing.Size(249, 6)
    '
    'FavoritesToolStripMenuItem
    '
    Me.FavoritesToolStripMenuItem.Name = "FavoritesToolStripMenuItem"
    Me.FavoritesToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
    Me.FavoritesToolStripMenuItem.Text = "Fa&vorites"
    '
    'ChangeFavoritesDirectoryToolStripMenuItem
    '
    Me.ChangeFavoritesDirectoryToolStripMenuItem.Name = "ChangeFavoritesDirectoryToolStripMenuItem"
    Me.ChangeFavoritesDirectoryToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
    Me.ChangeFavoritesDirectoryToolStripMenuItem.Text = "Change Favorites &Directory..."
    '
    'RecentFilesToolStripMenuItem
    '
    Me.RecentFilesToolStripMenuItem.Name = "RecentFilesToolStripMenuItem"
    Me.RecentFilesToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
    Me.RecentFilesToolStripMenuItem.Text = "Recent &Files"
    '
    'ClearMRUListToolStripMenuItem
    '
    Me.ClearMRUListToolStripMenuItem.Name = "ClearMRUListToolStripMenuItem"
    Me.ClearMRUListToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
    Me.ClearMRUListToolStripMenuItem.Text = "Clear &MRU List"
    '
    'ToolStripSeparator10
    '
    Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
    Me.ToolStripSeparator10.Size = New System.Drawing.Size(249, 6)
    '
    'PrintToolStripMenuItem
    '
    Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
    Me.PrintToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
    Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
    Me.PrintToolStripMenuItem.Text = "&Print..."
    '
    'ToolStripSeparator11
    '
    Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
    Me.ToolStripSeparator11.Size = New System.Drawing.Size(249, 6)
    '
    'ExitToolStripMenuItem
    '
    Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
    Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
    Me.ExitToolStripMenuItem.Text = "E&xit"
    '
    'EditToolStripMenuItem
    '
    Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem, Me.RedoToolStripMenuItem, Me.ToolStripSeparator9, Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.CopyAsToolStripMenuItem, Me.PasteToolStripMenuItem, Me.ClearToolStripMenuItem, Me.SelectAllToolStripMenuItem, Me.ToolStripSeparator16, Me.FindToolStripMenuItem, Me.FindNextToolStripMenuItem, Me.ReplaceToolStripMenuItem, Me.ToolStripSeparator17, Me.GoToToolStripMenuItem})
    Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
    Me.EditToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
    Me.EditToolStripMenuItem.Text = "&Edit"
    '
    'UndoToolStripMenuItem
    '
    Me.UndoToolStripMenuItem.Name = "UndoToolStripMenuItem"
    Me.UndoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
    Me.UndoToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
    Me.UndoToolStripMenuItem.Text = "&Undo"
    '
    'RedoToolStripMenuItem
    '
    Me.RedoToolStripMenuItem.Name = "RedoToolStripMenuItem"
    Me.RedoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
    Me.RedoToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
    Me.RedoToolStripMenuItem.Text = "&Redo"
    '
    'ToolStripSeparator9
    '
    Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
    Me.ToolStripSeparator9.Size = New System.Drawing.Size(186, 6)
    '
    'CutToolStripMenuItem
    '
    Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
    Me.CutToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
    Me.CutToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
    Me.CutToolStripMenuItem.Text = "Cu&t"
    '
    'CopyToolStripMenuItem
    '
    Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
    Me.CopyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
    Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
    Me.CopyToolStripMenuItem.Text = "&Copy"
    '
    'CopyAsToolStripMenuItem
    '
    Me.CopyAsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HTMLToolStripMenuItem, Me.PlainTextToolStripMenuItem})
    Me.CopyAsToolStripMenuItem.Name = "CopyAsToolStripMenuItem"
    Me.CopyAsToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
    Me.CopyAsToolStripMenuItem.Text = "Cop&y As"
    '
    'HTMLToolStripMenuItem
    '
    Me.HTMLToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StraightHTMLToolStripMenuItem, Me.SingleCelledTableToolStripMenuItem})
    Me.HTMLToolStripMenuItem.Name = "HTMLToolStripMenuItem"
    Me.HTMLToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
    Me.HTMLToolStripMenuItem.Text = "&HTML"
    '
    'StraightHTMLToolStripMenuItem
    '
    Me.StraightHTMLToolStripMenuItem.Name = "StraightHTMLToolStripMenuItem"
    Me.StraightHTMLToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
    Me.StraightHTMLToolStripMenuItem.Text = "&Straight HTML"
    '
    'SingleCelledTableToolStripMenuItem
    '
    Me.SingleCelledTableToolStripMenuItem.Name = "SingleCelledTableToolStripMenuItem"
    Me.SingleCelledTableToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
    Me.SingleCelledTableToolStripMenuItem.Text = "Single-&Celled Table"
    '
    'PlainTextToolStripMenuItem
    '
    Me.PlainTextToolStripMenuItem.Name = "PlainTextToolStripMenuItem"
    Me.PlainTextToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
    Me.PlainTextToolStripMenuItem.Text = "&Plain Text"
    '
    'PasteToolStripMenuItem
    '
    Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
    Me.PasteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
    Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
    Me.PasteToolStripMenuItem.Text = "&Paste"
    '
    'ClearToolStripMenuItem
    '
    Me.ClearToolStripMenuItem.Name = "ClearToolStripMenuItem"
    Me.ClearToolStripMenuItem.ShortcutKeyDisplayString = "Del"
    Me.ClearToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
    Me.ClearToolStripMenuItem.Text = "C&lear"
    '
    'SelectAllToolStripMenuItem
    '
    Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
    Me.SelectAllToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
    Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
    Me.SelectAllToolStripMenuItem.Text = "Select &All"
    '
    'ToolStripSeparator16
    '
    Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
    Me.ToolStripSeparator16.Size = New System.Drawing.Size(186, 6)
    '
    'FindToolStripMenuItem
    '
    Me.FindToolStripMenuItem.Name = "FindToolStripMenuItem"
    Me.FindToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
    Me.FindToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
    Me.FindToolStripMenuItem.Text = "&Find..."
    '
    'FindNextToolStripMenuItem
    '
    Me.FindNextToolStripMenuItem.Name = "FindNextToolStripMenuItem"
    Me.FindNextToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F3
    Me.FindNextToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
    Me.FindNextToolStripMenuItem.Text = "Find &Next"
    '
    'ReplaceToolStripMenuItem
    '
    Me.ReplaceToolStripMenuItem.Name = "ReplaceToolStripMenuItem"
    Me.ReplaceToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
    Me.ReplaceToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
    Me.ReplaceToolStripMenuItem.Text = "R&eplace..."
    '
    'ToolStripSeparator17
    '
    Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
    Me.ToolStripSeparator17.Size = New System.Drawing.Size(186, 6)
    '
    'GoToToolStripMenuItem
    '
    Me.GoToToolStripMenuItem.Name = "GoToToolStripMenuItem"
    Me.GoToToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.G), System.Windows.Forms.Keys)
    Me.GoToToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
    Me.GoToToolStripMenuItem.Text = "&Go To..."
    '
    'FormatToolStripMenuItem
    '
    Me.FormatToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ManualRecolorToolStripMenuItem, Me.ToolStripSeparator18, Me.IndentToolStripMenuItem, Me.OutdentToolStripMenuItem, Me.ToolStripSeparator19, Me.CommentToolStripMenuItem, Me.UncommentToolStripMenuItem})
    Me.FormatToolStripMenuItem.Name = "FormatToolStripMenuItem"
    Me.FormatToolStripMenuItem.Size = New System.Drawing.Size(51, 20)
    Me.FormatToolStripMenuItem.Text = "F&ormat"
    '
    'ManualRecolorToolStripMenuItem
    '
    Me.ManualRecolorToolStripMenuItem.Name = "ManualRecolorToolStripMenuItem"
    Me.ManualRecolorToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
    Me.ManualRecolorToolStripMenuItem.Text = "&Manual Recolor"
    '
    'ToolStripSeparator18
    '
    Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
    Me.ToolStripSeparator18.Size = New System.Drawing.Size(185, 6)
    '
    'IndentToolStripMenuItem
    '
    Me.IndentToolStripMenuItem.Name = "IndentToolStripMenuItem"
    Me.IndentToolStripMenuItem.ShortcutKeyDisplayString = "Tab"
    Me.IndentToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
    Me.IndentToolStripMenuItem.Text = "&Indent"
    '
    'OutdentToolStripMenuItem
    '
    Me.OutdentToolStripMenuItem.Name = "OutdentToolStripMenuItem"
    Me.OutdentToolStripMenuItem.ShortcutKeyDisplayString = "Shift+Tab"
    Me.OutdentToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
    Me.OutdentToolStripMenuItem.Text = "&Outdent"
    '
    'ToolStripSeparator19
    '
    Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
    Me.ToolStripSeparator19.Size = New System.Drawing.Size(185, 6)
    '
    'CommentToolStripMenuItem
    '
    Me.CommentToolStripMenuItem.Name = "CommentToolStripMenuItem"
    Me.CommentToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
    Me.CommentToolStripMenuItem.Text = "&Comment"
    '
    'UncommentToolStripMenuItem
    '
    Me.UncommentToolStripMenuItem.Name = "UncommentToolStripMenuItem"
    Me.UncommentToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
    Me.UncommentToolStripMenuItem.Text = "&Uncomment"
    '
    'DebugToolStripMenuItem
    '
    Me.DebugToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RunScriptNormallyToolStripMenuItem, Me.RunScriptInDebugModeToolStripMenuItem, Me.PretokenizeScriptToolStripMenuItem, Me.ToolStripSeparator20, Me.KiXtartRunOptionsToolStripMenuItem, Me.PretokenizeOptionsToolStripMenuItem, Me.ToolStripSeparator21, Me.DisplayDebugToolStripMenuItem})
    Me.DebugToolStripMenuItem.Name = "DebugToolStripMenuItem"
    Me.DebugToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
    Me.DebugToolStripMenuItem.Text = "&Debug"
    '
    'RunScriptNormallyToolStripMenuItem
    '
    Me.RunScriptNormallyToolStripMenuItem.Name = "RunScriptNormallyToolStripMenuItem"
    Me.RunScriptNormallyToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
    Me.RunScriptNormallyToolStripMenuItem.Text = "Run Script &Normally"
    '
    'RunScriptInDebugModeToolStripMenuItem
    '
    Me.RunScriptInDebugModeToolStripMenuItem.Name = "RunScriptInDebugModeToolStripMenuItem"
    Me.RunScriptInDebugModeToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
    Me.RunScriptInDebugModeToolStripMenuItem.Text = "Run Script in &Debug Mode"
    '
    'PretokenizeScriptToolStripMenuItem
    '
    Me.PretokenizeScriptToolStripMenuItem.Name = "PretokenizeScriptToolStripMenuItem"
    Me.PretokenizeScriptToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
    Me.PretokenizeScriptToolStripMenuItem.Text = "&Pretokenize Script"
    '
    'ToolStripSeparator20
    '
    Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
    Me.ToolStripSeparator20.Size = New System.Drawing.Size(218, 6)
    '
    'KiXtartRunOptionsToolStripMenuItem
    '
    Me.KiXtartRunOptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RefreshGroupMembershipInfoCachefToolStripMenuItem, Me.InvisibleModeiToolStripMenuItem})
    Me.KiXtartRunOptionsToolStripMenuItem.Name = "KiXtartRunOptionsToolStripMenuItem"
    Me.KiXtartRunOptionsToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
    Me.KiXtartRunOptionsToolStripMenuItem.Text = "KiXtart &Run Options"
    '
    'RefreshGroupMembershipInfoCachefToolStripMenuItem
    '
    Me.RefreshGroupMembershipInfoCachefToolStripMenuItem.Name = "RefreshGroupMembershipInfoCachefToolStripMenuItem"
    Me.RefreshGroupMembershipInfoCachefToolStripMenuItem.Size = New System.Drawing.Size(322, 22)
    Me.RefreshGroupMembershipInfoCachefToolStripMenuItem.Text = "Refresh Group Membership Info Cache (/f)"
    '
    'InvisibleModeiToolStripMenuItem
    '
    Me.InvisibleModeiToolStripMenuItem.Name = "InvisibleModeiToolStripMenuItem"
    Me.InvisibleModeiToolStripMenuItem.Size = New System.Drawing.Size(322, 22)
    Me.InvisibleModeiToolStripMenuItem.Text = "Invisible Mode (/i)"
    '
    'PretokenizeOptionsToolStripMenuItem
    '
    Me.PretokenizeOptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PromptForAPassworduToolStripMenuItem})
    Me.PretokenizeOptionsToolStripMenuItem.Name = "PretokenizeOptionsToolStripMenuItem"
    Me.PretokenizeOptionsToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
    Me.PretokenizeOptionsToolStripMenuItem.Text = "Pretokenize &Options"
    '
    'PromptForAPassworduToolStripMenuItem
    '
    Me.PromptForAPassworduToolStripMenuItem.Name = "PromptForAPassworduToolStripMenuItem"
    Me.PromptForAPassworduToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
    Me.PromptForAPassworduToolStripMenuItem.Text = "Prompt for a Password (/u)"
    '
    'ToolStripSeparator21
    '
    Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
    Me.ToolStripSeparator21.Size = New System.Drawing.Size(218, 6)
    '
    'DisplayDebugToolStripMenuItem
    '
    Me.DisplayDebugToolStripMenuItem.Name = "DisplayDebugToolStripMenuItem"
    Me.DisplayDebugToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
    Me.DisplayDebugToolStripMenuItem.Text = "Display Debu&g"
    '
    'InsertToolStripMenuItem
    '
    Me.InsertToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CommandsToolStripMenuItem, Me.FunctionsToolStripMenuItem, Me.MacrosToolStripMenuItem, Me.ToolStripSeparator22, Me.InsertWizardsToolStripMenuItem, Me.ToolStripSeparator23, Me.TodaysDateTimeToolStripMenuItem, Me.TextFromAFileToolStripMenuItem})
    Me.InsertToolStripMenuItem.Name = "InsertToolStripMenuItem"
    Me.InsertToolStripMenuItem.Size = New System.Drawing.Size(51, 20)
    Me.InsertToolStripMenuItem.Text = "&Insert"
    '
    'CommandsToolStripMenuItem
    '
    Me.CommandsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DisplayToolStripMenuItem, Me.FileSystemToolStripMenuItem, Me.UserInputToolStripMenuItem, Me.VariablesToolStripMenuItem, Me.ProgramExecutionToolStripMenuItem, Me.EnvironmentalVariablesToolStripMenuItem})
    Me.CommandsToolStripMenuItem.Name = "CommandsToolStripMenuItem"
    Me.CommandsToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
    Me.CommandsToolStripMenuItem.Text = "&Commands"
    '
    'DisplayToolStripMenuItem
    '
    Me.DisplayToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MoveCursorToACertainPositionATToolStripMenuItem, Me.SystemBeepBEEPToolStripMenuItem, Me.LargeTextBIGToolStripMenuItem, Me.DrawABoxBOXToolStripMenuItem, Me.ClearScreenCLSToolStripMenuItem, Me.ChangeTextColorCOLORToolStripMenuItem, Me.DisplayAFileDISPLAYToolStripMenuItem, Me.PlayMusicPLAYToolStripMenuItem, Me.SmallTextSMALLToolStripMenuItem})
    Me.DisplayToolStripMenuItem.Name = "DisplayToolStripMenuItem"
    Me.DisplayToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
    Me.DisplayToolStripMenuItem.Text = "&Display"
    '
    'MoveCursorToACertainPositionATToolStripMenuItem
    '
    Me.MoveCursorToACertainPositionATToolStripMenuItem.Name = "MoveCursorToACertainPositionATToolStripMenuItem"
    Me.MoveCursorToACertainPositionATToolStripMenuItem.Size = New System.Drawing.Size(309, 22)
    Me.MoveCursorToACertainPositionATToolStripMenuItem.Text = "Move Cursor to a Certain Position (AT)"
    '
    'SystemBeepBEEPToolStripMenuItem
    '
    Me.SystemBeepBEEPToolStripMenuItem.Name = "SystemBeepBEEPToolStripMenuItem"
    Me.SystemBeepBEEPToolStripMenuItem.Size = New System.Drawing.Size(309, 22)
    Me.SystemBeepBEEPToolStripMenuItem.Text = "System Beep (BEEP)"
    '
    'LargeTextBIGToolStripMenuItem
    '
    Me.LargeTextBIGToolStripMenuItem.Name = "LargeTextBIGToolStripMenuItem"
    Me.LargeTextBIGToolStripMenuItem.Size = New System.Drawing.Size(309, 22)
    Me.LargeTextBIGToolStripMenuItem.Text = "Large Text (BIG)"
    '
    'DrawABoxBOXToolStripMenuItem
    '
    Me.DrawABoxBOXToolStripMenuItem.Name = "DrawABoxBOXToolStripMenuItem"
    Me.DrawABoxBOXToolStripMenuItem.Size = New System.Drawing.Size(309, 22)
    Me.DrawABoxBOXToolStripMenuItem.Text = "Draw a Box (BOX)"
    '
    'ClearScreenCLSToolStripMenuItem
    '
    Me.ClearScreenCLSToolStripMenuItem.Name = "ClearScreenCLSToolStripMenuItem"
    Me.ClearScreenCLSToolStripMenuItem.Size = New System.Drawing.Size(309, 22)
    Me.ClearScreenCLSToolStripMenuItem.Text = "Clear Screen (CLS)"
    '
    'ChangeTextColorCOLORToolStripMenuItem
    '
    Me.ChangeTextColorCOLORToolStripMenuItem.Name = "ChangeTextColorCOLORToolStripMenuItem"
    Me.ChangeTextColorCOLORToolStripMenuItem.Size = New System.Drawing.Size(309, 22)
    Me.ChangeTextColorCOLORToolStripMenuItem.Text = "Change Text Color (COLOR)"
    '
    'DisplayAFileDISPLAYToolStripMenuItem
    '
    Me.DisplayAFileDISPLAYToolStripMenuItem.Name = "DisplayAFileDISPLAYToolStripMenuItem"
    Me.DisplayAFileDISPLAYToolStripMenuItem.Size = New System.Drawing.Size(309, 22)
    Me.DisplayAFileDISPLAYToolStripMenuItem.Text = "Display a File (DISPLAY)"
    '
    'PlayMusicPLAYToolStripMenuItem
    '
    Me.PlayMusicPLAYToolStripMenuItem.Name = "PlayMusicPLAYToolStripMenuItem"
    Me.PlayMusicPLAYToolStripMenuItem.Size = New System.Drawing.Size(309, 22)
    Me.PlayMusicPLAYToolStripMenuItem.Text = "Play Music (PLAY)"
    '
    'SmallTextSMALLToolStripMenuItem
    '
    Me.SmallTextSMALLToolStripMenuItem.Name = "SmallTextSMALLToolStripMenuItem"
    Me.SmallTextSMALLToolStripMenuItem.Size = New System.Drawing.Size(309, 22)
    Me.SmallTextSMALLToolStripMenuItem.Text = "Small Text (SMALL)"
    '
    'FileSystemToolStripMenuItem
    '
    Me.FileSystemToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChangeDirectoryCDToolStripMenuItem, Me.CreateCookieCOOKIE1ToolStripMenuItem, Me.CopyAFileCOPYToolStripMenuItem, Me.DeleteAFileDELToolStripMenuItem, Me.ChangeDriveGOToolStripMenuItem, Me.MakeADirectoryMDToolStripMenuItem, Me.MoveAFileMOVEToolStripMenuItem, Me.RemoveADirectoryRDToolStripMenuItem, Me.ConnectToShareUSEToolStripMenuItem})
    Me.FileSystemToolStripMenuItem.Name = "FileSystemToolStripMenuItem"
    Me.FileSystemToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
    Me.FileSystemToolStripMenuItem.Text = "&File System"
    '
    'ChangeDirectoryCDToolStripMenuItem
    '
    Me.ChangeDirectoryCDToolStripMenuItem.Name = "ChangeDirectoryCDToolStripMenuItem"
    Me.ChangeDirectoryCDToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
    Me.ChangeDirectoryCDToolStripMenuItem.Text = "Change Directory (CD)"
    '
    'CreateCookieCOOKIE1ToolStripMenuItem
    '
    Me.CreateCookieCOOKIE1ToolStripMenuItem.Name = "CreateCookieCOOKIE1ToolStripMenuItem"
    Me.CreateCookieCOOKIE1ToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
    Me.CreateCookieCOOKIE1ToolStripMenuItem.Text = "Create Cookie (COOKIE1)"
    '
    'CopyAFileCOPYToolStripMenuItem
    '
    Me.CopyAFileCOPYToolStripMenuItem.Name = "CopyAFileCOPYToolStripMenuItem"
    Me.CopyAFileCOPYToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
    Me.CopyAFileCOPYToolStripMenuItem.Text = "Copy a File (COPY)"
    '
    'DeleteAFileDELToolStripMenuItem
    '
    Me.DeleteAFileDELToolStripMenuItem.Name = "DeleteAFileDELToolStripMenuItem"
    Me.DeleteAFileDELToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
    Me.DeleteAFileDELToolStripMenuItem.Text = "Delete a File (DEL)"
    '
    'ChangeDriveGOToolStripMenuItem
    '
    Me.ChangeDriveGOToolStripMenuItem.Name = "ChangeDriveGOToolStripMenuItem"
    Me.ChangeDriveGOToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
    Me.ChangeDriveGOToolStripMenuItem.Text = "Change Drive (GO)"
    '
    'MakeADirectoryMDToolStripMenuItem
    '
    Me.MakeADirectoryMDToolStripMenuItem.Name = "MakeADirectoryMDToolStripMenuItem"
    Me.MakeADirectoryMDToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
    Me.MakeADirectoryMDToolStripMenuItem.Text = "Make a Directory (MD)"
    '
    'MoveAFileMOVEToolStripMenuItem
    '
    Me.MoveAFileMOVEToolStripMenuItem.Name = "MoveAFileMOVEToolStripMenuItem"
    Me.MoveAFileMOVEToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
    Me.MoveAFileMOVEToolStripMenuItem.Text = "Move a File (MOVE)"
    '
    'RemoveADirectoryRDToolStripMenuItem
    '
    Me.RemoveADirectoryRDToolStripMenuItem.Name = "RemoveADirectoryRDToolStripMenuItem"
    Me.RemoveADirectoryRDToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
    Me.RemoveADirectoryRDToolStripMenuItem.Text = "Remove a Directory (RD)"
    '
    'ConnectToShareUSEToolStripMenuItem
    '
    Me.ConnectToShareUSEToolStripMenuItem.Name = "ConnectToShareUSEToolStripMenuItem"
    Me.ConnectToShareUSEToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
    Me.ConnectToShareUSEToolStripMenuItem.Text = "Connect to Share (USE)"
    '
    'UserInputToolStripMenuItem
    '
    Me.UserInputToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FlushKeyboardBufferFLUSHKBToolStripMenuItem, Me.GetACharacterFromTheKeyboardGETToolStripMenuItem, Me.GetALineOfCharactersGETSToolStripMenuItem})
    Me.UserInputToolStripMenuItem.Name = "UserInputToolStripMenuItem"
    Me.UserInputToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
    Me.UserInputToolStripMenuItem.Text = "&User Input"
    '
    'FlushKeyboardBufferFLUSHKBToolStripMenuItem
    '
    Me.FlushKeyboardBufferFLUSHKBToolStripMenuItem.Name = "FlushKeyboardBufferFLUSHKBToolStripMenuItem"
    Me.FlushKeyboardBufferFLUSHKBToolStripMenuItem.Size = New System.Drawing.Size(315, 22)
    Me.FlushKeyboardBufferFLUSHKBToolStripMenuItem.Text = "Flush Keyboard Buffer (FLUSHKB)"
    '
    'GetACharacterFromTheKeyboardGETToolStripMenuItem
    '
    Me.GetACharacterFromTheKeyboardGETToolStripMenuItem.Name = "GetACharacterFromTheKeyboardGETToolStripMenuItem"
    Me.GetACharacterFromTheKeyboardGETToolStripMenuItem.Size = New System.Drawing.Size(315, 22)
    Me.GetACharacterFromTheKeyboardGETToolStripMenuItem.Text = "Get a Character from the Keyboard (GET)"
    '
    'GetALineOfCharactersGETSToolStripMenuItem
    '
    Me.GetALineOfCharactersGETSToolStripMenuItem.Name = "GetALineOfCharactersGETSToolStripMenuItem"
    Me.GetALineOfCharactersGETSToolStripMenuItem.Size = New System.Drawing.Size(315, 22)
    Me.GetALineOfCharactersGETSToolStripMenuItem.Text = "Get a Line of Characters (GETS)"
    '
    'VariablesToolStripMenuItem
    '
    Me.VariablesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeclareAVariableDIMToolStripMenuItem, Me.DeclareAGlobalVariableGLOBALToolStripMenuItem, Me.RedimensionAVariableREDIMToolStripMenuItem})
    Me.VariablesToolStripMenuItem.Name = "VariablesToolStripMenuItem"
    Me.VariablesToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
    Me.VariablesToolStripMenuItem.Text = "&Variables"
    '
    'DeclareAVariableDIMToolStripMenuItem
    '
    Me.DeclareAVariableDIMToolStripMenuItem.Name = "DeclareAVariableDIMToolStripMenuItem"
    Me.DeclareAVariableDIMToolStripMenuItem.Size = New System.Drawing.Size(284, 22)
    Me.DeclareAVariableDIMToolStripMenuItem.Text = "Declare a Variable (DIM)"
    '
    'DeclareAGlobalVariableGLOBALToolStripMenuItem
    '
    Me.DeclareAGlobalVariableGLOBALToolStripMenuItem.Name = "DeclareAGlobalVariableGLOBALToolStripMenuItem"
    Me.DeclareAGlobalVariableGLOBALToolStripMenuItem.Size = New System.Drawing.Size(284, 22)
    Me.DeclareAGlobalVariableGLOBALToolStripMenuItem.Text = "Declare a Global Variable (GLOBAL)"
    '
    'RedimensionAVariableREDIMToolStripMenuItem
    '
    Me.RedimensionAVariableREDIMToolStripMenuItem.Name = "RedimensionAVariableREDIMToolStripMenuItem"
    Me.RedimensionAVariableREDIMToolStripMenuItem.Size = New System.Drawing.Size(284, 22)
    Me.RedimensionAVariableREDIMToolStripMenuItem.Text = "Redimension a Variable (REDIM)"
    '
    'ProgramExecutionToolStripMenuItem
    '
    Me.ProgramExecutionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AllowOrDisallowCancellingOfAScriptBREAKToolStripMenuItem, Me.RunAnotherScriptCALLToolStripMenuItem, Me.EnableOrDisableDebugModeDEBUGToolStripMenuItem, Me.DoUntilLoopDOUNTILToolStripMenuItem, Me.ExitTheCurrentScriptEXITToolStripMenuItem, Me.ForEachLoopFOREACHNEXTToolStripMenuItem, Me.ForNextLoopFORNEXTToolStripMenuItem, Me.FunctionProcedureFUNCTIONToolStripMenuItem, Me.ExecuteASubprocedureGOSUBToolStripMenuItem, Me.JumpToASubprocedureGOTOToolStripMenuItem, Me.ConditionallyRunStatementsIFELSEENDIFToolStripMenuItem, Me.IncludeCodeFromAnotherScriptINCLUDEToolStripMenuItem, Me.ExitKiXtartQUITToolStripMenuItem, Me.ReturnToCallingStatementRETURNToolStripMenuItem, Me.RunACommandAndContinueRUNToolStripMenuItem, Me.SelectStatementSELECTCASEENDSELECTToolStripMenuItem, Me.SynchronizeSystemClockSETTIMEToolStripMenuItem, Me.RunACommandAndWaitSHELLToolStripMenuItem, Me.HaltScriptExecutionSLEEPToolStripMenuItem, Me.DoWhileLoopWHILELOOPToolStripMenuItem})
    Me.ProgramExecutionToolStripMenuItem.Name = "ProgramExecutionToolStripMenuItem"
    Me.ProgramExecutionToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
    Me.ProgramExecutionToolStripMenuItem.Text = "&Program Execution"
    '
    'AllowOrDisallowCancellingOfAScriptBREAKToolStripMenuItem
    '
    Me.AllowOrDisallowCancellingOfAScriptBREAKToolStripMenuItem.Name = "AllowOrDisallowCancellingOfAScriptBREAKToolStripMenuItem"
    Me.AllowOrDisallowCancellingOfAScriptBREAKToolStripMenuItem.Size = New System.Drawing.Size(372, 22)
    Me.AllowOrDisallowCancellingOfAScriptBREAKToolStripMenuItem.Text = "Allow or Disallow Cancelling of a Script (BREAK)"
    '
    'RunAnotherScriptCALLToolStripMenuItem
    '
    Me.RunAnotherScriptCALLToolStripMenuItem.Name = "RunAnotherScriptCALLToolStripMenuItem"
    Me.RunAnotherScriptCALLToolStripMenuItem.Size = New System.Drawing.Size(372, 22)
    Me.RunAnotherScriptCALLToolStripMenuItem.Text = "Run Another Script (CALL)"
    '
    'EnableOrDisableDebugModeDEBUGToolStripMenuItem
    '
    Me.EnableOrDisableDebugModeDEBUGToolStripMenuItem.Name = "EnableOrDisableDebugModeDEBUGToolStripMenuItem"
    Me.EnableOrDisableDebugModeDEBUGToolStripMenuItem.Size = New System.Drawing.Size(372, 22)
    Me.EnableOrDisableDebugModeDEBUGToolStripMenuItem.Text = "Enable or Disable Debug Mode (DEBUG)"
    '
    'DoUntilLoopDOUNTILToolStripMenuItem
    '
    Me.DoUntilLoopDOUNTILToolStripMenuItem.Name = "DoUntilLoopDOUNTILToolStripMenuItem"
    Me.DoUntilLoopDOUNTILToolStripMenuItem.Size = New System.Drawing.Size(372, 22)
    Me.DoUntilLoopDOUNTILToolStripMenuItem.Text = "Do Until Loop (DO...UNTIL)"
    '
    'ExitTheCurrentScriptEXITToolStripMenuItem
    '
    Me.ExitTheCurrentScriptEXITToolStripMenuItem.Name = "ExitTheCurrentScriptEXITToolStripMenuItem"
    Me.ExitTheCurrentScriptEXITToolStripMenuItem.Size = New System.Drawing.Size(372, 22)
    Me.ExitTheCurrentScriptEXITToolStripMenuItem.Text = "Exit the Current Script (EXIT)"
    '
    'ForEachLoopFOREACHNEXTToolStripMenuItem
    '
    Me.ForEachLoopFOREACHNEXTToolStripMenuItem.Name = "ForEachLoopFOREACHNEXTToolStripMenuItem"
    Me.ForEachLoopFOREACHNEXTToolStripMenuItem.Size = New System.Drawing.Size(372, 22)
    Me.ForEachLoopFOREACHNEXTToolStripMenuItem.Text = "For Each Loop (FOR EACH...NEXT)"
    '
    'ForNextLoopFORNEXTToolStripMenuItem
    '
    Me.ForNextLoopFORNEXTToolStripMenuItem.Name = "ForNextLoopFORNEXTToolStripMenuItem"
    Me.ForNextLoopFORNEXTToolStripMenuItem.Size = New System.Drawing.Size(372, 22)
    Me.ForNextLoopFORNEXTToolStripMenuItem.Text = "For Next Loop (FOR...NEXT)"
    '
    'FunctionProcedureFUNCTIONToolStripMenuItem
    '
    Me.FunctionProcedureFUNCTIONToolStripMenuItem.Name = "FunctionProcedureFUNCTIONToolStripMenuItem"
    Me.FunctionProcedureFUNCTIONToolStripMenuItem.Size = New System.Drawing.Size(372, 22)
    Me.FunctionProcedureFUNCTIONToolStripMenuItem.Text = "Function Procedure (FUNCTION)"
    '
    'ExecuteASubprocedureGOSUBToolStripMenuItem
    '
    Me.ExecuteASubprocedureGOSUBToolStripMenuItem.Name = "ExecuteASubprocedureGOSUBToolStripMenuItem"
    Me.ExecuteASubprocedureGOSUBToolStripMenuItem.Size = New System.Drawing.Size(372, 22)
    Me.ExecuteASubprocedureGOSUBToolStripMenuItem.Text = "Execute a Subprocedure (GOSUB)"
    '
    'JumpToASubprocedureGOTOToolStripMenuItem
    '
    Me.JumpToASubprocedureGOTOToolStripMenuItem.Name = "JumpToASubprocedureGOTOToolStripMenuItem"
    Me.JumpToASubprocedureGOTOToolStripMenuItem.Size = New System.Drawing.Size(372, 22)
    Me.JumpToASubprocedureGOTOToolStripMenuItem.Text = "Jump to a Subprocedure (GOTO)"
    '
    'ConditionallyRunStatementsIFELSEENDIFToolStripMenuItem
    '
    Me.ConditionallyRunStatementsIFELSEENDIFToolStripMenuItem.Name = "ConditionallyRunStatementsIFELSEENDIFToolStripMenuItem"
    Me.ConditionallyRunStatementsIFELSEENDIFToolStripMenuItem.Size = New System.Drawing.Size(372, 22)
    Me.ConditionallyRunStatementsIFELSEENDIFToolStripMenuItem.Text = "Conditionally Run Statements (IF...ELSE...ENDIF)"
    '
    'IncludeCodeFromAnotherScriptINCLUDEToolStripMenuItem
    '
    Me.IncludeCodeFromAnotherScriptINCLUDEToolStripMenuItem.Name = "IncludeCodeFromAnotherScriptINCLUDEToolStripMenuItem"
    Me.IncludeCodeFromAnotherScriptINCLUDEToolStripMenuItem.Size = New System.Drawing.Size(372, 22)
    Me.IncludeCodeFromAnotherScriptINCLUDEToolStripMenuItem.Text = "Include Code from Another Script (INCLUDE)"
    '
    'ExitKiXtartQUITToolStripMenuItem
    '
    Me.ExitKiXtartQUITToolStripMenuItem.Name = "ExitKiXtartQUITToolStripMenuItem"
    Me.ExitKiXtartQUITToolStripMenuItem.Size = New System.Drawing.Size(372, 22)
    Me.ExitKiXtartQUITToolStripMenuItem.Text = "Exit KiXtart (QUIT)"
    '
    'ReturnToCallingStatementRETURNToolStripMenuItem
    '
    Me.ReturnToCallingStatementRETURNToolStripMenuItem.Name = "ReturnToCallingStatementRETURNToolStripMenuItem"
    Me.ReturnToCallingStatementRETURNToolStripMenuItem.Size = New System.Drawing.Size(372, 22)
    Me.ReturnToCallingStatementRETURNToolStripMenuItem.Text = "Return to Calling Statement (RETURN)"
    '
    'RunACommandAndContinueRUNToolStripMenuItem
    '
    Me.RunACommandAndContinueRUNToolStripMenuItem.Name = "RunACommandAndContinueRUNToolStripMenuItem"
    Me.RunACommandAndContinueRUNToolStripMenuItem.Size = New System.Drawing.Size(372, 22)
    Me.RunACommandAndContinueRUNToolStripMenuItem.Text = "Run a Command and Continue (RUN)"
    '
    'SelectStatementSELECTCASEENDSELECTToolStripMenuItem
    '
    Me.SelectStatementSELECTCASEENDSELECTToolStripMenuItem.Name = "SelectStatementSELECTCASEENDSELECTToolStripMenuItem"
    Me.SelectStatementSELECTCASEENDSELECTToolStripMenuItem.Size = New System.Drawing.Size(372, 22)
    Me.SelectStatementSELECTCASEENDSELECTToolStripMenuItem.Text = "Select Statement (SELECT...CASE...ENDSELECT)"
    '
    'SynchronizeSystemClockSETTIMEToolStripMenuItem
    '
    Me.SynchronizeSystemClockSETTIMEToolStripMenuItem.Name = "SynchronizeSystemClockSETTIMEToolStripMenuItem"
    Me.SynchronizeSystemClockSETTIMEToolStripMenuItem.Size = New System.Drawing.Size(372, 22)
    Me.SynchronizeSystemClockSETTIMEToolStripMenuItem.Text = "Synchronize System Clock (SETTIME)"
    '
    'RunACommandAndWaitSHELLToolStripMenuItem
    '
    Me.RunACommandAndWaitSHELLToolStripMenuItem.Name = "RunACommandAndWaitSHELLToolStripMenuItem"
    Me.RunACommandAndWaitSHELLToolStripMenuItem.Size = New System.Drawing.Size(372, 22)
    Me.RunACommandAndWaitSHELLToolStripMenuItem.Text = "Run a Command and Wait (SHELL)"
    '
    'HaltScriptExecutionSLEEPToolStripMenuItem
    '
    Me.HaltScriptExecutionSLEEPToolStripMenuItem.Name = "HaltScriptExecutionSLEEPToolStripMenuItem"
    Me.HaltScriptExecutionSLEEPToolStripMenuItem.Size = New System.Drawing.Size(372, 22)
    Me.HaltScriptExecutionSLEEPToolStripMenuItem.Text = "Halt Script Execution (SLEEP)"
    '
    'DoWhileLoopWHILELOOPToolStripMenuItem
    '
    Me.DoWhileLoopWHILELOOPToolStripMenuItem.Name = "DoWhileLoopWHILELOOPToolStripMenuItem"
    Me.DoWhileLoopWHILELOOPToolStripMenuItem.Size = New System.Drawing.Size(372, 22)
    Me.DoWhileLoopWHILELOOPToolStripMenuItem.Text = "Do While Loop (WHILE...LOOP)"
    '
    'EnvironmentalVariablesToolStripMenuItem
    '
    Me.EnvironmentalVariablesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ForCurrentUserSETToolStripMenuItem, Me.ForKiXtartScriptSETLToolStripMenuItem, Me.ForLocalComputerSETMToolStripMenuItem})
    Me.EnvironmentalVariablesToolStripMenuItem.Name = "EnvironmentalVariablesToolStripMenuItem"
    Me.EnvironmentalVariablesToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
    Me.EnvironmentalVariablesToolStripMenuItem.Text = "&Environmental Variables"
    '
    'ForCurrentUserSETToolStripMenuItem
    '
    Me.ForCurrentUserSETToolStripMenuItem.Name = "ForCurrentUserSETToolStripMenuItem"
    Me.ForCurrentUserSETToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
    Me.ForCurrentUserSETToolStripMenuItem.Text = "For Current User (SET)"
    '
    'ForKiXtartScriptSETLToolStripMenuItem
    '
    Me.ForKiXtartScriptSETLToolStripMenuItem.Name = "ForKiXtartScriptSETLToolStripMenuItem"
    Me.ForKiXtartScriptSETLToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
    Me.ForKiXtartScriptSETLToolStripMenuItem.Text = "For KiXtart Script (SETL)"
    '
    'ForLocalComputerSETMToolStripMenuItem
    '
    Me.ForLocalComputerSETMToolStripMenuItem.Name = "ForLocalComputerSETMToolStripMenuItem"
    Me.ForLocalComputerSETMToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
    Me.ForLocalComputerSETMToolStripMenuItem.Text = "For Local Computer (SETM)"
    '
    'FunctionsToolStripMenuItem
    '
    Me.FunctionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OLEToolStripMenuItem, Me.RegistryToolStripMenuItem, Me.StringAndNumberManipulationToolStripMenuItem, Me.KiXtartExecutionAndDisplayToolStripMenuItem, Me.FileAndDirectoryInformationToolStripMenuItem, Me.WindowsAndPCManipulationToolStripMenuItem, Me.WindowsEventLogToolStripMenuItem})
    Me.FunctionsToolStripMenuItem.Name = "FunctionsToolStripMenuItem"
    Me.FunctionsToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
    Me.FunctionsToolStripMenuItem.Text = "&Functions"
    '
    'OLEToolStripMenuItem
    '
    Me.OLEToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CallFunctionOLECALLFUNCToolStripMenuItem, Me.CallProcedureOLECALLPROCToolStripMenuItem, Me.CreateObjectOLECREATEOBJECTToolStripMenuItem, Me.EnumerateObjectOLEENUMOBJECTToolStripMenuItem, Me.GetObjectOLEGETOBJECTToolStripMenuItem, Me.GetPropertyOLEGETPROPERTYToolStripMenuItem, Me.GetSubObjectOLEGETSUBOBJECTToolStripMenuItem, Me.PutPropertyOLEPUTPROPERTYToolStripMenuItem, Me.ReleaseObjectOLERELEASEOBJECTToolStripMenuItem})
    Me.OLEToolStripMenuItem.Name = "OLEToolStripMenuItem"
    Me.OLEToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
    Me.OLEToolStripMenuItem.Text = "&OLE"
    '
    'CallFunctionOLECALLFUNCToolStripMenuItem
    '
    Me.CallFunctionOLECALLFUNCToolStripMenuItem.Name = "CallFunctionOLECALLFUNCToolStripMenuItem"
    Me.CallFunctionOLECALLFUNCToolStripMenuItem.Size = New System.Drawing.Size(277, 22)
    Me.CallFunctionOLECALLFUNCToolStripMenuItem.Text = "Call Function (OLECALLFUNC)"
    '
    'CallProcedureOLECALLPROCToolStripMenuItem
    '
    Me.CallProcedureOLECALLPROCToolStripMenuItem.Name = "CallProcedureOLECALLPROCToolStripMenuItem"
    Me.CallProcedureOLECALLPROCToolStripMenuItem.Size = New System.Drawing.Size(277, 22)
    Me.CallProcedureOLECALLPROCToolStripMenuItem.Text = "Call Procedure (OLECALLPROC)"
    '
    'CreateObjectOLECREATEOBJECTToolStripMenuItem
    '
    Me.CreateObjectOLECREATEOBJECTToolStripMenuItem.Name = "CreateObjectOLECREATEOBJECTToolStripMenuItem"
    Me.CreateObjectOLECREATEOBJECTToolStripMenuItem.Size = New System.Drawing.Size(277, 22)
    Me.CreateObjectOLECREATEOBJECTToolStripMenuItem.Text = "Create Object (OLECREATEOBJECT)"
    '
    'EnumerateObjectOLEENUMOBJECTToolStripMenuItem
    '
    Me.EnumerateObjectOLEENUMOBJECTToolStripMenuItem.Name = "EnumerateObjectOLEENUMOBJECTToolStripMenuItem"
    Me.EnumerateObjectOLEENUMOBJECTToolStripMenuItem.Size = New System.Drawing.Size(277, 22)
    Me.EnumerateObjectOLEENUMOBJECTToolStripMenuItem.Text = "Enumerate Object (OLEENUMOBJECT)"
    '
    'GetObjectOLEGETOBJECTToolStripMenuItem
    '
    Me.GetObjectOLEGETOBJECTToolStripMenuItem.Name = "GetObjectOLEGETOBJECTToolStripMenuItem"
    Me.GetObjectOLEGETOBJECTToolStripMenuItem.Size = New System.Drawing.Size(277, 22)
    Me.GetObjectOLEGETOBJECTToolStripMenuItem.Text = "Get Object (OLEGETOBJECT)"
    '
    'GetPropertyOLEGETPROPERTYToolStripMenuItem
    '
    Me.GetPropertyOLEGETPROPERTYToolStripMenuItem.Name = "GetPropertyOLEGETPROPERTYToolStripMenuItem"
    Me.GetPropertyOLEGETPROPERTYToolStripMenuItem.Size = New System.Drawing.Size(277, 22)
    Me.GetPropertyOLEGETPROPERTYToolStripMenuItem.Text = "Get Property (OLEGETPROPERTY)"
    '
    'GetSubObjectOLEGETSUBOBJECTToolStripMenuItem
    '
    Me.GetSubObjectOLEGETSUBOBJECTToolStripMenuItem.Name = "GetSubObjectOLEGETSUBOBJECTToolStripMenuItem"
    Me.GetSubObjectOLEGETSUBOBJECTToolStripMenuItem.Size = New System.Drawing.Size(277, 22)
    Me.GetSubObjectOLEGETSUBOBJECTToolStripMenuItem.Text = "Get Sub Object (OLEGETSUBOBJECT)"
    '
    'PutPropertyOLEPUTPROPERTYToolStripMenuItem
    '
    Me.PutPropertyOLEPUTPROPERTYToolStripMenuItem.Name = "PutPropertyOLEPUTPROPERTYToolStripMenuItem"
    Me.PutPropertyOLEPUTPROPERTYToolStripMenuItem.Size = New System.Drawing.Size(277, 22)
    Me.PutPropertyOLEPUTPROPERTYToolStripMenuItem.Text = "Put Property (OLEPUTPROPERTY)"
    '
    'ReleaseObjectOLERELEASEOBJECTToolStripMenuItem
    '
    Me.ReleaseObjectOLERELEASEOBJECTToolStripMenuItem.Name = "ReleaseObjectOLERELEASEOBJECTToolStripMenuItem"
    Me.ReleaseObjectOLERELEASEOBJECTToolStripMenuItem.Size = New System.Drawing.Size(277, 22)
    Me.ReleaseObjectOLERELEASEOBJECTToolStripMenuItem.Text = "Release Object (OLERELEASEOBJECT)"
    '
    'RegistryToolStripMenuItem
    '
    Me.RegistryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddKeyADDKEYToolStripMenuItem, Me.DeleteKeyDELKEYToolStripMenuItem, Me.DeleteKeyAndSubkeysDELTREEToolStripMenuItem, Me.DeleteValueDELVALUEToolStripMenuItem, Me.EnumerateKeyENUMKEYToolStripMenuItem, Me.GetKeyNameENUMVALUEToolStripMenuItem, Me.CheckIfKeyExistsEXISTKEYToolStripMenuItem, Me.CheckIfKeyExistsKEYEXISTToolStripMenuItem, Me.LoadHiveLOADHIVEToolStripMenuItem, Me.LoadKeyLOADKEYToolStripMenuItem, Me.ReadTypeREADTYPEToolStripMenuItem, Me.ReadValueREADVALUEToolStripMenuItem, Me.SaveKeySAVEKEYToolStripMenuItem, Me.UnloadHiveUNLOADHIVEToolStripMenuItem, Me.WriteValueWRITEVALUEToolStripMenuItem})
    Me.RegistryToolStripMenuItem.Name = "RegistryToolStripMenuItem"
    Me.RegistryToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
    Me.RegistryToolStripMenuItem.Text = "&Registry"
    '
    'AddKeyADDKEYToolStripMenuItem
    '
    Me.AddKeyADDKEYToolStripMenuItem.Name = "AddKeyADDKEYToolStripMenuItem"
    Me.AddKeyADDKEYToolStripMenuItem.Size = New System.Drawing.Size(271, 22)
    Me.AddKeyADDKEYToolStripMenuItem.Text = "Add Key (ADDKEY)"
    '
    'DeleteKeyDELKEYToolStripMenuItem
    '
    Me.DeleteKeyDELKEYToolStripMenuItem.Name = "DeleteKeyDELKEYToolStripMenuItem"
    Me.DeleteKeyDELKEYToolStripMenuItem.Size = New System.Drawing.Size(271, 22)
    Me.DeleteKeyDELKEYToolStripMenuItem.Text = "Delete Key (DELKEY)"
    '
    'DeleteKeyAndSubkeysDELTREEToolStripMenuItem
    '
    Me.DeleteKeyAndSubkeysDELTREEToolStripMenuItem.Name = "DeleteKeyAndSubkeysDELTREEToolStripMenuItem"
    Me.DeleteKeyAndSubkeysDELTREEToolStripMenuItem.Size = New System.Drawing.Size(271, 22)
    Me.DeleteKeyAndSubkeysDELTREEToolStripMenuItem.Text = "Delete Key and Subkeys (DELTREE)"
    '
    'DeleteValueDELVALUEToolStripMenuItem
    '
    Me.DeleteValueDELVALUEToolStripMenuItem.Name = "DeleteValueDELVALUEToolStripMenuItem"
    Me.DeleteValueDELVALUEToolStripMenuItem.Size = New System.Drawing.Size(271, 22)
    Me.DeleteValueDELVALUEToolStripMenuItem.Text = "Delete Value (DELVALUE)"
    '
    'EnumerateKeyENUMKEYToolStripMenuItem
    '
    Me.EnumerateKeyENUMKEYToolStripMenuItem.Name = "EnumerateKeyENUMKEYToolStripMenuItem"
    Me.EnumerateKeyENUMKEYToolStripMenuItem.Size = New System.Drawing.Size(271, 22)
    Me.EnumerateKeyENUMKEYToolStripMenuItem.Text = "Enumerate Key (ENUMKEY)"
    '
    'GetKeyNameENUMVALUEToolStripMenuItem
    '
    Me.GetKeyNameENUMVALUEToolStripMenuItem.Name = "GetKeyNameENUMVALUEToolStripMenuItem"
    Me.GetKeyNameENUMVALUEToolStripMenuItem.Size = New System.Drawing.Size(271, 22)
    Me.GetKeyNameENUMVALUEToolStripMenuItem.Text = "Get Key Name (ENUMVALUE)"
    '
    'CheckIfKeyExistsEXISTKEYToolStripMenuItem
    '
    Me.CheckIfKeyExistsEXISTKEYToolStripMenuItem.Name = "CheckIfKeyExistsEXISTKEYToolStripMenuItem"
    Me.CheckIfKeyExistsEXISTKEYToolStripMenuItem.Size = New System.Drawing.Size(271, 22)
    Me.CheckIfKeyExistsEXISTKEYToolStripMenuItem.Text = "Check If Key Exists (EXISTKEY)"
    '
    'CheckIfKeyExistsKEYEXISTToolStripMenuItem
    '
    Me.CheckIfKeyExistsKEYEXISTToolStripMenuItem.Name = "CheckIfKeyExistsKEYEXISTToolStripMenuItem"
    Me.CheckIfKeyExistsKEYEXISTToolStripMenuItem.Size = New System.Drawing.Size(271, 22)
    Me.CheckIfKeyExistsKEYEXISTToolStripMenuItem.Text = "Check If Key Exists (KEYEXIST)"
    '
    'LoadHiveLOADHIVEToolStripMenuItem
    '
    Me.LoadHiveLOADHIVEToolStripMenuItem.Name = "LoadHiveLOADHIVEToolStripMenuItem"
    Me.LoadHiveLOADHIVEToolStripMenuItem.Size = New System.Drawing.Size(271, 22)
    Me.LoadHiveLOADHIVEToolStripMenuItem.Text = "Load Hive (LOADHIVE)"
    '
    'LoadKeyLOADKEYToolStripMenuItem
    '
    Me.LoadKeyLOADKEYToolStripMenuItem.Name = "LoadKeyLOADKEYToolStripMenuItem"
    Me.LoadKeyLOADKEYToolStripMenuItem.Size = New System.Drawing.Size(271, 22)
    Me.LoadKeyLOADKEYToolStripMenuItem.Text = "Load Key (LOADKEY)"
    '
    'ReadTypeREADTYPEToolStripMenuItem
    '
    Me.ReadTypeREADTYPEToolStripMenuItem.Name = "ReadTypeREADTYPEToolStripMenuItem"
    Me.ReadTypeREADTYPEToolStripMenuItem.Size = New System.Drawing.Size(271, 22)
    Me.ReadTypeREADTYPEToolStripMenuItem.Text = "Read Type (READTYPE)"
    '
    'ReadValueREADVALUEToolStripMenuItem
    '
    Me.ReadValueREADVALUEToolStripMenuItem.Name = "ReadValueREADVALUEToolStripMenuItem"
    Me.ReadValueREADVALUEToolStripMenuItem.Size = New System.Drawing.Size(271, 22)
    Me.ReadValueREADVALUEToolStripMenuItem.Text = "Read Value (READVALUE)"
    '
    'SaveKeySAVEKEYToolStripMenuItem
    '
    Me.SaveKeySAVEKEYToolStripMenuItem.Name = "SaveKeySAVEKEYToolStripMenuItem"
    Me.SaveKeySAVEKEYToolStripMenuItem.Size = New System.Drawing.Size(271, 22)
    Me.SaveKeySAVEKEYToolStripMenuItem.Text = "Save Key (SAVEKEY)"
    '
    'UnloadHiveUNLOADHIVEToolStripMenuItem
    '
    Me.UnloadHiveUNLOADHIVEToolStripMenuItem.Name = "UnloadHiveUNLOADHIVEToolStripMenuItem"
    Me.UnloadHiveUNLOADHIVEToolStripMenuItem.Size = New System.Drawing.Size(271, 22)
    Me.UnloadHiveUNLOADHIVEToolStripMenuItem.Text = "Unload Hive (UNLOADHIVE)"
    '
    'WriteValueWRITEVALUEToolStripMenuItem
    '
    Me.WriteValueWRITEVALUEToolStripMenuItem.Name = "WriteValueWRITEVALUEToolStripMenuItem"
    Me.WriteValueWRITEVALUEToolStripMenuItem.Size = New System.Drawing.Size(271, 22)
    Me.WriteValueWRITEVALUEToolStripMenuItem.Text = "Write Value (WRITEVALUE)"
    '
    'StringAndNumberManipulationToolStripMenuItem
    '
    Me.StringAndNumberManipulationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConvertToolStripMenuItem, Me.AbsoluteValueOfANumberABSToolStripMenuItem, Me.ASCIICodeOfACharacterASCToolStripMenuItem, Me.SearchAnArrayForAnExpressionASCANToolStripMenuItem, Me.InsertASpecialCharacterCHRToolStripMenuItem, Me.ExpandEnvironmentVariablesToPlainTextEXPANDENVIRONMENTVARSToolStripMenuItem, Me.FormatANumberFORMATNUMBERToolStripMenuItem, Me.FindAStringINSTRToolStripMenuItem, Me.FindAStringInReverseINSTRREVToolStripMenuItem, Me.JoinStringsInArrayJOINToolStripMenuItem, Me.CharactersFromLeftOfStringLEFTToolStripMenuItem, Me.LengthOfAStringLENToolStripMenuItem, Me.StripLeadingSpacesFromStringLTRIMToolStripMenuItem, Me.CharactersFromRightOfStringRIGHTToolStripMenuItem, Me.ReturnARandomNumberRNDToolStripMenuItem, Me.RoundANumberToXDecimalPlacesROUNDToolStripMenuItem, Me.StripTrailingSpacesFromStringRTRIMToolStripMenuItem, Me.SplitAStringIntoAArraySPLITToolStripMenuItem, Me.ReturnASeededRandomNumberSRNDToolStripMenuItem, Me.GetPartOfAStringSUBSTRToolStripMenuItem, Me.StripLeadingAndTrailingSpacesFromStringTRIMToolStripMenuItem, Me.GetLargestSubscriptOfAnArrayUBOUNDToolStripMenuItem, Me.ValueOfAStringVALToolStripMenuItem, Me.GetNumericTypeOfVariableVARTYPEToolStripMenuItem, Me.GetDescriptionOfTypeOfVariableVARTYPENAMEToolStripMenuItem})
    Me.StringAndNumberManipulationToolStripMenuItem.Name = "StringAndNumberManipulationToolStripMenuItem"
    Me.StringAndNumberManipulationToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
    Me.StringAndNumberManipulationToolStripMenuItem.Text = "&String and Number Manipulation"
    '
    'ConvertToolStripMenuItem
    '
    Me.ConvertToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StringsToolStripMenuItem, Me.NumbersToolStripMenuItem})
    Me.ConvertToolStripMenuItem.Name = "ConvertToolStripMenuItem"
    Me.ConvertToolStripMenuItem.Size = New System.Drawing.Size(485, 22)
    Me.ConvertToolStripMenuItem.Text = "&Convert"
    '
    'StringsToolStripMenuItem
    '
    Me.StringsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AnExpressionToStringCSTRToolStripMenuItem, Me.AStringToLowercaseLCASEToolStripMenuItem, Me.AStringToUppercaseUCASEToolStripMenuItem})
    Me.StringsToolStripMenuItem.Name = "StringsToolStripMenuItem"
    Me.StringsToolStripMenuItem.Size = New System.Drawing.Size(114, 22)
    Me.StringsToolStripMenuItem.Text = "&Strings"
    '
    'AnExpressionToStringCSTRToolStripMenuItem
    '
    Me.AnExpressionToStringCSTRToolStripMenuItem.Name = "AnExpressionToStringCSTRToolStripMenuItem"
    Me.AnExpressionToStringCSTRToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
    Me.AnExpressionToStringCSTRToolStripMenuItem.Text = "An Expression to String (CSTR)"
    '
    'AStringToLowercaseLCASEToolStripMenuItem
    '
    Me.AStringToLowercaseLCASEToolStripMenuItem.Name = "AStringToLowercaseLCASEToolStripMenuItem"
    Me.AStringToLowercaseLCASEToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
    Me.AStringToLowercaseLCASEToolStripMenuItem.Text = "A String to Lowercase (LCASE)"
    '
    'AStringToUppercaseUCASEToolStripMenuItem
    '
    Me.AStringToUppercaseUCASEToolStripMenuItem.Name = "AStringToUppercaseUCASEToolStripMenuItem"
    Me.AStringToUppercaseUCASEToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
    Me.AStringToUppercaseUCASEToolStripMenuItem.Text = "A String to Uppercase (UCASE)"
    '
    'NumbersToolStripMenuItem
    '
    Me.NumbersToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AnExpressionToDoubleCDBLToolStripMenuItem, Me.AnExpressionToIntegerCINTToolStripMenuItem, Me.ADecimalToHexadecimalDECTOHEXToolStripMenuItem, Me.AFractionToIntegerRoundedUpFIXToolStripMenuItem, Me.AFractionToIntegerRoundedDownINTToolStripMenuItem})
    Me.NumbersToolStripMenuItem.Name = "NumbersToolStripMenuItem"
    Me.NumbersToolStripMenuItem.Size = New System.Drawing.Size(114, 22)
    Me.NumbersToolStripMenuItem.Text = "&Numbers"
    '
    'AnExpressionToDoubleCDBLToolStripMenuItem
    '
    Me.AnExpressionToDoubleCDBLToolStripMenuItem.Name = "AnExpressionToDoubleCDBLToolStripMenuItem"
    Me.AnExpressionToDoubleCDBLToolStripMenuItem.Size = New System.Drawing.Size(322, 22)
    Me.AnExpressionToDoubleCDBLToolStripMenuItem.Text = "An Expression to Double (CDBL)"
    '
    'AnExpressionToIntegerCINTToolStripMenuItem
    '
    Me.AnExpressionToIntegerCINTToolStripMenuItem.Name = "AnExpressionToIntegerCINTToolStripMenuItem"
    Me.AnExpressionToIntegerCINTToolStripMenuItem.Size = New System.Drawing.Size(322, 22)
    Me.AnExpressionToIntegerCINTToolStripMenuItem.Text = "An Expression to Integer (CINT)"
    '
    'ADecimalToHexadecimalDECTOHEXToolStripMenuItem
    '
    Me.ADecimalToHexadecimalDECTOHEXToolStripMenuItem.Name = "ADecimalToHexadecimalDECTOHEXToolStripMenuItem"
    Me.ADecimalToHexadecimalDECTOHEXToolStripMenuItem.Size = New System.Drawing.Size(322, 22)
    Me.ADecimalToHexadecimalDECTOHEXToolStripMenuItem.Text = "A Decimal to Hexadecimal (DECTOHEX)"
    '
    'AFractionToIntegerRoundedUpFIXToolStripMenuItem
    '
    Me.AFractionToIntegerRoundedUpFIXToolStripMenuItem.Name = "AFractionToIntegerRoundedUpFIXToolStripMenuItem"
    Me.AFractionToIntegerRoundedUpFIXToolStripMenuItem.Size = New System.Drawing.Size(322, 22)
    Me.AFractionToIntegerRoundedUpFIXToolStripMenuItem.Text = "A Fraction to Integer Rounded Up (FIX)"
    '
    'AFractionToIntegerRoundedDownINTToolStripMenuItem
    '
    Me.AFractionToIntegerRoundedDownINTToolStripMenuItem.Name = "AFractionToIntegerRoundedDownINTToolStripMenuItem"
    Me.AFractionToIntegerRoundedDownINTToolStripMenuItem.Size = New System.Drawing.Size(322, 22)
    Me.AFractionToIntegerRoundedDownINTToolStripMenuItem.Text = "A Fraction to Integer Rounded Down (INT)"
    '
    'AbsoluteValueOfANumberABSToolStripMenuItem
    '
    Me.AbsoluteValueOfANumberABSToolStripMenuItem.Name = "AbsoluteValueOfANumberABSToolStripMenuItem"
    Me.AbsoluteValueOfANumberABSToolStripMenuItem.Size = New System.Drawing.Size(485, 22)
    Me.AbsoluteValueOfANumberABSToolStripMenuItem.Text = "Absolute Value of a Number (ABS)"
    '
    'ASCIICodeOfACharacterASCToolStripMenuItem
    '
    Me.ASCIICodeOfACharacterASCToolStripMenuItem.Name = "ASCIICodeOfACharacterASCToolStripMenuItem"
    Me.ASCIICodeOfACharacterASCToolStripMenuItem.Size = New System.Drawing.Size(485, 22)
    Me.ASCIICodeOfACharacterASCToolStripMenuItem.Text = "ASCII Code of a Character (ASC)"
    '
    'SearchAnArrayForAnExpressionASCANToolStripMenuItem
    '
    Me.SearchAnArrayForAnExpressionASCANToolStripMenuItem.Name = "SearchAnArrayForAnExpressionASCANToolStripMenuItem"
    Me.SearchAnArrayForAnExpressionASCANToolStripMenuItem.Size = New System.Drawing.Size(485, 22)
    Me.SearchAnArrayForAnExpressionASCANToolStripMenuItem.Text = "Search an Array for an Expression (ASCAN)"
    '
    'InsertASpecialCharacterCHRToolStripMenuItem
    '
    Me.InsertASpecialCharacterCHRToolStripMenuItem.Name = "InsertASpecialCharacterCHRToolStripMenuItem"
    Me.InsertASpecialCharacterCHRToolStripMenuItem.Size = New System.Drawing.Size(485, 22)
    Me.InsertASpecialCharacterCHRToolStripMenuItem.Text = "Insert a Special Character (CHR)"
    '
    'ExpandEnvironmentVariablesToPlainTextEXPANDENVIRONMENTVARSToolStripMenuItem
    '
    Me.ExpandEnvironmentVariablesToPlainTextEXPANDENVIRONMENTVARSToolStripMenuItem.Name = "ExpandEnvironmentVariablesToPlainTextEXPANDENVIRONMENTVARSToolStripMenuItem"
    Me.ExpandEnvironmentVariablesToPlainTextEXPANDENVIRONMENTVARSToolStripMenuItem.Size = New System.Drawing.Size(485, 22)
    Me.ExpandEnvironmentVariablesToPlainTextEXPANDENVIRONMENTVARSToolStripMenuItem.Text = "Expand Environment Variables to Plain Text (EXPANDENVIRONMENTVARS)"
    '
    'FormatANumberFORMATNUMBERToolStripMenuItem
    '
    Me.FormatANumberFORMATNUMBERToolStripMenuItem.Name = "FormatANumberFORMATNUMBERToolStripMenuItem"
    Me.FormatANumberFORMATNUMBERToolStripMenuItem.Size = New System.Drawing.Size(485, 22)
    Me.FormatANumberFORMATNUMBERToolStripMenuItem.Text = "Format a Number (FORMATNUMBER)"
    '
    'FindAStringINSTRToolStripMenuItem
    '
    Me.FindAStringINSTRToolStripMenuItem.Name = "FindAStringINSTRToolStripMenuItem"
    Me.FindAStringINSTRToolStripMenuItem.Size = New System.Drawing.Size(485, 22)
    Me.FindAStringINSTRToolStripMenuItem.Text = "Find a String (INSTR)"
    '
    'FindAStringInReverseINSTRREVToolStripMenuItem
    '
    Me.FindAStringInReverseINSTRREVToolStripMenuItem.Name = "FindAStringInReverseINSTRREVToolStripMenuItem"
    Me.FindAStringInReverseINSTRREVToolStripMenuItem.Size = New System.Drawing.Size(485, 22)
    Me.FindAStringInReverseINSTRREVToolStripMenuItem.Text = "Find a String in Reverse (INSTRREV)"
    '
    'JoinStringsInArrayJOINToolStripMenuItem
    '
    Me.JoinStringsInArrayJOINToolStripMenuItem.Name = "JoinStringsInArrayJOINToolStripMenuItem"
    Me.JoinStringsInArrayJOINToolStripMenuItem.Size = New System.Drawing.Size(485, 22)
    Me.JoinStringsInArrayJOINToolStripMenuItem.Text = "Join Strings in Array (JOIN)"
    '
    'CharactersFromLeftOfStringLEFTToolStripMenuItem
    '
    Me.CharactersFromLeftOfStringLEFTToolStripMenuItem.Name = "CharactersFromLeftOfStringLEFTToolStripMenuItem"
    Me.CharactersFromLeftOfStringLEFTToolStripMenuItem.Size = New System.Drawing.Size(485, 22)
    Me.CharactersFromLeftOfStringLEFTToolStripMenuItem.Text = "Characters from Left of String (LEFT)"
    '
    'LengthOfAStringLENToolStripMenuItem
    '
    Me.LengthOfAStringLENToolStripMenuItem.Name = "LengthOfAStringLENToolStripMenuItem"
    Me.LengthOfAStringLENToolStripMenuItem.Size = New System.Drawing.Size(485, 22)
    Me.LengthOfAStringLENToolStripMenuItem.Text = "Length of a String (LEN)"
    '
    'StripLeadingSpacesFromStringLTRIMToolStripMenuItem
    '
    Me.StripLeadingSpacesFromStringLTRIMToolStripMenuItem.Name = "StripLeadingSpacesFromStringLTRIMToolStripMenuItem"
    Me.StripLeadingSpacesFromStringLTRIMToolStripMenuItem.Size = New System.Drawing.Size(485, 22)
    Me.StripLeadingSpacesFromStringLTRIMToolStripMenuItem.Text = "Strip Leading Spaces from String (LTRIM)"
    '
    'CharactersFromRightOfStringRIGHTToolStripMenuItem
    '
    Me.CharactersFromRightOfStringRIGHTToolStripMenuItem.Name = "CharactersFromRightOfStringRIGHTToolStripMenuItem"
    Me.CharactersFromRightOfStringRIGHTToolStripMenuItem.Size = New System.Drawing.Size(485, 22)
    Me.CharactersFromRightOfStringRIGHTToolStripMenuItem.Text = "Characters from Right of String (RIGHT)"
    '
    'ReturnARandomNumberRNDToolStripMenuItem
    '
    Me.ReturnARandomNumberRNDToolStripMenuItem.Name = "ReturnARandomNumberRNDToolStripMenuItem"
    Me.ReturnARandomNumberRNDToolStripMenuItem.Size = New System.Drawing.Size(485, 22)
    Me.ReturnARandomNumberRNDToolStripMenuItem.Text = "Return a Random Number (RND)"
    '
    'RoundANumberToXDecimalPlacesROUNDToolStripMenuItem
    '
    Me.RoundANumberToXDecimalPlacesROUNDToolStripMenuItem.Name = "RoundANumberToXDecimalPlacesROUNDToolStripMenuItem"
    Me.RoundANumberToXDecimalPlacesROUNDToolStripMenuItem.Size = New System.Drawing.Size(485, 22)
    Me.RoundANumberToXDecimalPlacesROUNDToolStripMenuItem.Text = "Round a Number to X Decimal Places (ROUND)"
    '
    'StripTrailingSpacesFromStringRTRIMToolStripMenuItem
    '
    Me.StripTrailingSpacesFromStringRTRIMToolStripMenuItem.Name = "StripTrailingSpacesFromStringRTRIMToolStripMenuItem"
    Me.StripTrailingSpacesFromStringRTRIMToolStripMenuItem.Size = New System.Drawing.Size(485, 22)
    Me.StripTrailingSpacesFromStringRTRIMToolStripMenuItem.Text = "Strip Trailing Spaces from String (RTRIM)"
    '
    'SplitAStringIntoAArraySPLITToolStripMenuItem
    '
    Me.SplitAStringIntoAArraySPLITToolStripMenuItem.Name = "SplitAStringIntoAArraySPLITToolStripMenuItem"
    Me.SplitAStringIntoAArraySPLITToolStripMenuItem.Size = New System.Drawing.Size(485, 22)
    Me.SplitAStringIntoAArraySPLITToolStripMenuItem.Text = "Split a String into an Array (SPLIT)"
    '
    'ReturnASeededRandomNumberSRNDToolStripMenuItem
    '
    Me.ReturnASeededRandomNumberSRNDToolStripMenuItem.Name = "ReturnASeededRandomNumberSRNDToolStripMenuItem"
    Me.ReturnASeededRandomNumberSRNDToolStripMenuItem.Size = New System.Drawing.Size(485, 22)
    Me.ReturnASeededRandomNumberSRNDToolStripMenuItem.Text = "Return a Seeded Random Number (SRND)"
    '
    'GetPartOfAStringSUBSTRToolStripMenuItem
    '
    Me.GetPartOfAStringSUBSTRToolStripMenuItem.Name = "GetPartOfAStringSUBSTRToolStripMenuItem"
    Me.GetPartOfAStringSUBSTRToolStripMenuItem.Size = New System.Drawing.Size(485, 22)
    Me.GetPartOfAStringSUBSTRToolStripMenuItem.Text = "Get Part of a String (SUBSTR)"
    '
    'StripLeadingAndTrailingSpacesFromStringTRIMToolStripMenuItem
    '
    Me.StripLeadingAndTrailingSpacesFromStringTRIMToolStripMenuItem.Name = "StripLeadingAndTrailingSpacesFromStringTRIMToolStripMenuItem"
    Me.StripLeadingAndTrailingSpacesFromStringTRIMToolStripMenuItem.Size = New System.Drawing.Size(485, 22)
    Me.StripLeadingAndTrailingSpacesFromStringTRIMToolStripMenuItem.Text = "Strip Leading and Trailing Spaces from String (TRIM)"
    '
    'GetLargestSubscriptOfAnArrayUBOUNDToolStripMenuItem
    '
    Me.GetLargestSubscriptOfAnArrayUBOUNDToolStripMenuItem.Name = "GetLargestSubscriptOfAnArrayUBOUNDToolStripMenuItem"
    Me.GetLargestSubscriptOfAnArrayUBOUNDToolStripMenuItem.Size = New System.Drawing.Size(485, 22)
    Me.GetLargestSubscriptOfAnArrayUBOUNDToolStripMenuItem.Text = "Get Largest Subscript of an Array (UBOUND)"
    '
    'ValueOfAStringVALToolStripMenuItem
    '
    Me.ValueOfAStringVALToolStripMenuItem.Name = "ValueOfAStringVALToolStripMenuItem"
    Me.ValueOfAStringVALToolStripMenuItem.Size = New System.Drawing.Size(485, 22)
    Me.ValueOfAStringVALToolStripMenuItem.Text = "Value of a String (VAL)"
    '
    'GetNumericTypeOfVariableVARTYPEToolStripMenuItem
    '
    Me.GetNumericTypeOfVariableVARTYPEToolStripMenuItem.Name = "GetNumericTypeOfVariableVARTYPEToolStripMenuItem"
    Me.GetNumericTypeOfVariableVARTYPEToolStripMenuItem.Size = New System.Drawing.Size(485, 22)
    Me.GetNumericTypeOfVariableVARTYPEToolStripMenuItem.Text = "Get Numeric Type of Variable (VARTYPE)"
    '
    'GetDescriptionOfTypeOfVariableVARTYPENAMEToolStripMenuItem
    '
    Me.GetDescriptionOfTypeOfVariableVARTYPENAMEToolStripMenuItem.Name = "GetDescriptionOfTypeOfVariableVARTYPENAMEToolStripMenuItem"
    Me.GetDescriptionOfTypeOfVariableVARTYPENAMEToolStripMenuItem.Size = New System.Drawing.Size(485, 22)
    Me.GetDescriptionOfTypeOfVariableVARTYPENAMEToolStripMenuItem.Text = "Get Description of Type of Variable (VARTYPENAME)"
    '
    'KiXtartExecutionAndDisplayToolStripMenuItem
    '
    Me.KiXtartExecutionAndDisplayToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CreateObjectCREATEOBJECTToolStripMenuItem, Me.ExecuteAPieceOfKiXtartCodeEXECUTEToolStripMenuItem, Me.GetCommandLineQueueGETCOMMANDLINEToolStripMenuItem, Me.GetObjectGETOBJECTToolStripMenuItem, Me.ImmediateIFIIFToolStripMenuItem, Me.CheckIfAVariableWasDeclaredISDECLAREDToolStripMenuItem, Me.CheckForKeyboardInputKBHITToolStripMenuItem, Me.DisplayAMessageBoxMESSAGEBOXToolStripMenuItem, Me.RedirectScreenOutputToAFileREDIRECTOUTPUTToolStripMenuItem, Me.ChangeDisplayOfKiXtartWindowSETCONSOLEToolStripMenuItem, Me.SetKiXtartOptionsSETOPTIONSToolStripMenuItem, Me.SetTheTitleOfTheCurrentConsoleSETTITLEToolStripMenuItem})
    Me.KiXtartExecutionAndDisplayToolStripMenuItem.Name = "KiXtartExecutionAndDisplayToolStripMenuItem"
    Me.KiXtartExecutionAndDisplayToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
    Me.KiXtartExecutionAndDisplayToolStripMenuItem.Text = "&KiXtart Execution and Display"
    '
    'CreateObjectCREATEOBJECTToolStripMenuItem
    '
    Me.CreateObjectCREATEOBJECTToolStripMenuItem.Name = "CreateObjectCREATEOBJECTToolStripMenuItem"
    Me.CreateObjectCREATEOBJECTToolStripMenuItem.Size = New System.Drawing.Size(378, 22)
    Me.CreateObjectCREATEOBJECTToolStripMenuItem.Text = "Create Object (CREATEOBJECT)"
    '
    'ExecuteAPieceOfKiXtartCodeEXECUTEToolStripMenuItem
    '
    Me.ExecuteAPieceOfKiXtartCodeEXECUTEToolStripMenuItem.Name = "ExecuteAPieceOfKiXtartCodeEXECUTEToolStripMenuItem"
    Me.ExecuteAPieceOfKiXtartCodeEXECUTEToolStripMenuItem.Size = New System.Drawing.Size(378, 22)
    Me.ExecuteAPieceOfKiXtartCodeEXECUTEToolStripMenuItem.Text = "Execute a Piece of KiXtart Code (EXECUTE)"
    '
    'GetCommandLineQueueGETCOMMANDLINEToolStripMenuItem
    '
    Me.GetCommandLineQueueGETCOMMANDLINEToolStripMenuItem.Name = "GetCommandLineQueueGETCOMMANDLINEToolStripMenuItem"
    Me.GetCommandLineQueueGETCOMMANDLINEToolStripMenuItem.Size = New System.Drawing.Size(378, 22)
    Me.GetCommandLineQueueGETCOMMANDLINEToolStripMenuItem.Text = "Get Command Line Queue (GETCOMMANDLINE)"
    '
    'GetObjectGETOBJECTToolStripMenuItem
    '
    Me.GetObjectGETOBJECTToolStripMenuItem.Name = "GetObjectGETOBJECTToolStripMenuItem"
    Me.GetObjectGETOBJECTToolStripMenuItem.Size = New System.Drawing.Size(378, 22)
    Me.GetObjectGETOBJECTToolStripMenuItem.Text = "Get Object (GETOBJECT)"
    '
    'ImmediateIFIIFToolStripMenuItem
    '
    Me.ImmediateIFIIFToolStripMenuItem.Name = "ImmediateIFIIFToolStripMenuItem"
    Me.ImmediateIFIIFToolStripMenuItem.Size = New System.Drawing.Size(378, 22)
    Me.ImmediateIFIIFToolStripMenuItem.Text = "Immediate IF (IIF)"
    '
    'CheckIfAVariableWasDeclaredISDECLAREDToolStripMenuItem
    '
    Me.CheckIfAVariableWasDeclaredISDECLAREDToolStripMenuItem.Name = "CheckIfAVariableWasDeclaredISDECLAREDToolStripMenuItem"
    Me.CheckIfAVariableWasDeclaredISDECLAREDToolStripMenuItem.Size = New System.Drawing.Size(378, 22)
    Me.CheckIfAVariableWasDeclaredISDECLAREDToolStripMenuItem.Text = "Check If a Variable Was Declared (ISDECLARED)"
    '
    'CheckForKeyboardInputKBHITToolStripMenuItem
    '
    Me.CheckForKeyboardInputKBHITToolStripMenuItem.Name = "CheckForKeyboardInputKBHITToolStripMenuItem"
    Me.CheckForKeyboardInputKBHITToolStripMenuItem.Size = New System.Drawing.Size(378, 22)
    Me.CheckForKeyboardInputKBHITToolStripMenuItem.Text = "Check for Keyboard Input (KBHIT)"
    '
    'DisplayAMessageBoxMESSAGEBOXToolStripMenuItem
    '
    Me.DisplayAMessageBoxMESSAGEBOXToolStripMenuItem.Name = "DisplayAMessageBoxMESSAGEBOXToolStripMenuItem"
    Me.DisplayAMessageBoxMESSAGEBOXToolStripMenuItem.Size = New System.Drawing.Size(378, 22)
    Me.DisplayAMessageBoxMESSAGEBOXToolStripMenuItem.Text = "Display a Message Box (MESSAGEBOX)"
    '
    'RedirectScreenOutputToAFileREDIRECTOUTPUTToolStripMenuItem
    '
    Me.RedirectScreenOutputToAFileREDIRECTOUTPUTToolStripMenuItem.Name = "RedirectScreenOutputToAFileREDIRECTOUTPUTToolStripMenuItem"
    Me.RedirectScreenOutputToAFileREDIRECTOUTPUTToolStripMenuItem.Size = New System.Drawing.Size(378, 22)
    Me.RedirectScreenOutputToAFileREDIRECTOUTPUTToolStripMenuItem.Text = "Redirect Screen Output to a File (REDIRECTOUTPUT)"
    '
    'ChangeDisplayOfKiXtartWindowSETCONSOLEToolStripMenuItem
    '
    Me.ChangeDisplayOfKiXtartWindowSETCONSOLEToolStripMenuItem.Name = "ChangeDisplayOfKiXtartWindowSETCONSOLEToolStripMenuItem"
    Me.ChangeDisplayOfKiXtartWindowSETCONSOLEToolStripMenuItem.Size = New System.Drawing.Size(378, 22)
    Me.ChangeDisplayOfKiXtartWindowSETCONSOLEToolStripMenuItem.Text = "Change Display of KiXtart Window (SETCONSOLE)"
    '
    'SetKiXtartOptionsSETOPTIONSToolStripMenuItem
    '
    Me.SetKiXtartOptionsSETOPTIONSToolStripMenuItem.Name = "SetKiXtartOptionsSETOPTIONSToolStripMenuItem"
    Me.SetKiXtartOptionsSETOPTIONSToolStripMenuItem.Size = New System.Drawing.Size(378, 22)
    Me.SetKiXtartOptionsSETOPTIONSToolStripMenuItem.Text = "Set KiXtart Options (SETOPTION)"
    '
    'SetTheTitleOfTheCurrentConsoleSETTITLEToolStripMenuItem
    '
    Me.SetTheTitleOfTheCurrentConsoleSETTITLEToolStripMenuItem.Name = "SetTheTitleOfTheCurrentConsoleSETTITLEToolStripMenuItem"
    Me.SetTheTitleOfTheCurrentConsoleSETTITLEToolStripMenuItem.Size = New System.Drawing.Size(378, 22)
    Me.SetTheTitleOfTheCurrentConsoleSETTITLEToolStripMenuItem.Text = "Set the Title of the Current Console (SETTITLE)"
    '
    'FileAndDirectoryInformationToolStripMenuItem
    '
    Me.FileAndDirectoryInformationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CloseAFileCLOSEToolStripMenuItem, Me.CompareDateAndTimeOfTwoFilesCOMPAREFILETIMESToolStripMenuItem, Me.GetListOfFilesInADirectoryDIRToolStripMenuItem, Me.CheckIfAFileExistsEXISTToolStripMenuItem, Me.ReturnFirstAvailableFileHandleFREEFILEHANDLEToolStripMenuItem, Me.DiskSpaceAvailableGETDISKSPACEToolStripMenuItem, Me.AttributesOfAFileGETFILEATTRToolStripMenuItem, Me.SizeOfAFileGETFILESIZEToolStripMenuItem, Me.DateAndTimeInformationOfAFileGETFILETIMEToolStripMenuItem, Me.VersionOfAFileGETFILEVERSIONToolStripMenuItem, Me.OpenAFileOPENToolStripMenuItem, Me.ReadALineFromAFileREADLINEToolStripMenuItem, Me.ReadALineFromAProfileStringREADPROFILESTRINGToolStripMenuItem, Me.SetAttributesOnAFileSETFILEATTRToolStripMenuItem, Me.WriteALineToAFileWRITELINEToolStripMenuItem, Me.WriteALineToAProfileStringWRITEPROFILESTRINGToolStripMenuItem})
    Me.FileAndDirectoryInformationToolStripMenuItem.Name = "FileAndDirectoryInformationToolStripMenuItem"
    Me.FileAndDirectoryInformationToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
    Me.FileAndDirectoryInformationToolStripMenuItem.Text = "&File and Directory Information"
    '
    'CloseAFileCLOSEToolStripMenuItem
    '
    Me.CloseAFileCLOSEToolStripMenuItem.Name = "CloseAFileCLOSEToolStripMenuItem"
    Me.CloseAFileCLOSEToolStripMenuItem.Size = New System.Drawing.Size(403, 22)
    Me.CloseAFileCLOSEToolStripMenuItem.Text = "Close a File (CLOSE)"
    '
    'CompareDateAndTimeOfTwoFilesCOMPAREFILETIMESToolStripMenuItem
    '
    Me.CompareDateAndTimeOfTwoFilesCOMPAREFILETIMESToolStripMenuItem.Name = "CompareDateAndTimeOfTwoFilesCOMPAREFILETIMESToolStripMenuItem"
    Me.CompareDateAndTimeOfTwoFilesCOMPAREFILETIMESToolStripMenuItem.Size = New System.Drawing.Size(403, 22)
    Me.CompareDateAndTimeOfTwoFilesCOMPAREFILETIMESToolStripMenuItem.Text = "Compare Date and Time of Two Files (COMPAREFILETIMES)"
    '
    'GetListOfFilesInADirectoryDIRToolStripMenuItem
    '
    Me.GetListOfFilesInADirectoryDIRToolStripMenuItem.Name = "GetListOfFilesInADirectoryDIRToolStripMenuItem"
    Me.GetListOfFilesInADirectoryDIRToolStripMenuItem.Size = New System.Drawing.Size(403, 22)
    Me.GetListOfFilesInADirectoryDIRToolStripMenuItem.Text = "Get List of Files in a Directory (DIR)"
    '
    'CheckIfAFileExistsEXISTToolStripMenuItem
    '
    Me.CheckIfAFileExistsEXISTToolStripMenuItem.Name = "CheckIfAFileExistsEXISTToolStripMenuItem"
    Me.CheckIfAFileExistsEXISTToolStripMenuItem.Size = New System.Drawing.Size(403, 22)
    Me.CheckIfAFileExistsEXISTToolStripMenuItem.Text = "Check If a File Exists (EXIST)"
    '
    'ReturnFirstAvailableFileHandleFREEFILEHANDLEToolStripMenuItem
    '
    Me.ReturnFirstAvailableFileHandleFREEFILEHANDLEToolStripMenuItem.Name = "ReturnFirstAvailableFileHandleFREEFILEHANDLEToolStripMenuItem"
    Me.ReturnFirstAvailableFileHandleFREEFILEHANDLEToolStripMenuItem.Size = New System.Drawing.Size(403, 22)
    Me.ReturnFirstAvailableFileHandleFREEFILEHANDLEToolStripMenuItem.Text = "Return First Available File Handle (FREEFILEHANDLE)"
    '
    'DiskSpaceAvailableGETDISKSPACEToolStripMenuItem
    '
    Me.DiskSpaceAvailableGETDISKSPACEToolStripMenuItem.Name = "DiskSpaceAvailableGETDISKSPACEToolStripMenuItem"
    Me.DiskSpaceAvailableGETDISKSPACEToolStripMenuItem.Size = New System.Drawing.Size(403, 22)
    Me.DiskSpaceAvailableGETDISKSPACEToolStripMenuItem.Text = "Disk Space Available (GETDISKSPACE)"
    '
    'AttributesOfAFileGETFILEATTRToolStripMenuItem
    '
    Me.AttributesOfAFileGETFILEATTRToolStripMenuItem.Name = "AttributesOfAFileGETFILEATTRToolStripMenuItem"
    Me.AttributesOfAFileGETFILEATTRToolStripMenuItem.Size = New System.Drawing.Size(403, 22)
    Me.AttributesOfAFileGETFILEATTRToolStripMenuItem.Text = "Attributes of a File (GETFILEATTR)"
    '
    'SizeOfAFileGETFILESIZEToolStripMenuItem
    '
    Me.SizeOfAFileGETFILESIZEToolStripMenuItem.Name = "SizeOfAFileGETFILESIZEToolStripMenuItem"
    Me.SizeOfAFileGETFILESIZEToolStripMenuItem.Size = New System.Drawing.Size(403, 22)
    Me.SizeOfAFileGETFILESIZEToolStripMenuItem.Text = "Size of a File (GETFILESIZE)"
    '
    'DateAndTimeInformationOfAFileGETFILETIMEToolStripMenuItem
    '
    Me.DateAndTimeInformationOfAFileGETFILETIMEToolStripMenuItem.Name = "DateAndTimeInformationOfAFileGETFILETIMEToolStripMenuItem"
    Me.DateAndTimeInformationOfAFileGETFILETIMEToolStripMenuItem.Size = New System.Drawing.Size(403, 22)
    Me.DateAndTimeInformationOfAFileGETFILETIMEToolStripMenuItem.Text = "Date and Time Information of a File (GETFILETIME)"
    '
    'VersionOfAFileGETFILEVERSIONToolStripMenuItem
    '
    Me.VersionOfAFileGETFILEVERSIONToolStripMenuItem.Name = "VersionOfAFileGETFILEVERSIONToolStripMenuItem"
    Me.VersionOfAFileGETFILEVERSIONToolStripMenuItem.Size = New System.Drawing.Size(403, 22)
    Me.VersionOfAFileGETFILEVERSIONToolStripMenuItem.Text = "Version of a File (GETFILEVERSION)"
    '
    'OpenAFileOPENToolStripMenuItem
    '
    Me.OpenAFileOPENToolStripMenuItem.Name = "OpenAFileOPENToolStripMenuItem"
    Me.OpenAFileOPENToolStripMenuItem.Size = New System.Drawing.Size(403, 22)
    Me.OpenAFileOPENToolStripMenuItem.Text = "Open a File (OPEN)"
    '
    'ReadALineFromAFileREADLINEToolStripMenuItem
    '
    Me.ReadALineFromAFileREADLINEToolStripMenuItem.Name = "ReadALineFromAFileREADLINEToolStripMenuItem"
    Me.ReadALineFromAFileREADLINEToolStripMenuItem.Size = New System.Drawing.Size(403, 22)
    Me.ReadALineFromAFileREADLINEToolStripMenuItem.Text = "Read a Line from a File (READLINE)"
    '
    'ReadALineFromAProfileStringREADPROFILESTRINGToolStripMenuItem
    '
    Me.ReadALineFromAProfileStringREADPROFILESTRINGToolStripMenuItem.Name = "ReadALineFromAProfileStringREADPROFILESTRINGToolStripMenuItem"
    Me.ReadALineFromAProfileStringREADPROFILESTRINGToolStripMenuItem.Size = New System.Drawing.Size(403, 22)
    Me.ReadALineFromAProfileStringREADPROFILESTRINGToolStripMenuItem.Text = "Read a Line from a Profile String (READPROFILESTRING)"
    '
    'SetAttributesOnAFileSETFILEATTRToolStripMenuItem
    '
    Me.SetAttributesOnAFileSETFILEATTRToolStripMenuItem.Name = "SetAttributesOnAFileSETFILEATTRToolStripMenuItem"
    Me.SetAttributesOnAFileSETFILEATTRToolStripMenuItem.Size = New System.Drawing.Size(403, 22)
    Me.SetAttributesOnAFileSETFILEATTRToolStripMenuItem.Text = "Set Attributes on a File (SETFILEATTR)"
    '
    'WriteALineToAFileWRITELINEToolStripMenuItem
    '
    Me.WriteALineToAFileWRITELINEToolStripMenuItem.Name = "WriteALineToAFileWRITELINEToolStripMenuItem"
    Me.WriteALineToAFileWRITELINEToolStripMenuItem.Size = New System.Drawing.Size(403, 22)
    Me.WriteALineToAFileWRITELINEToolStripMenuItem.Text = "Write a Line to a File (WRITELINE)"
    '
    'WriteALineToAProfileStringWRITEPROFILESTRINGToolStripMenuItem
    '
    Me.WriteALineToAProfileStringWRITEPROFILESTRINGToolStripMenuItem.Name = "WriteALineToAProfileStringWRITEPROFILESTRINGToolStripMenuItem"
    Me.WriteALineToAProfileStringWRITEPROFILESTRINGToolStripMenuItem.Size = New System.Drawing.Size(403, 22)
    Me.WriteALineToAProfileStringWRITEPROFILESTRINGToolStripMenuItem.Text = "Write a Line to a Profile String (WRITEPROFILESTRING)"
    '
    'WindowsAndPCManipulationToolStripMenuItem
    '
    Me.WindowsAndPCManipulationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddAPrinterADDPRINTERCONNECTIONToolStripMenuItem, Me.AddAProgramGroupADDPROGRAMGROUPToolStripMenuItem, Me.AddAnItemToAProgramGroupADDPROGRAMITEMToolStripMenuItem, Me.RemoveAPrinterDELPRINTERCONNECTIONToolStripMenuItem, Me.RemoveAProgramGroupDELPROGRAMGROUPToolStripMenuItem, Me.DeleteAnItemFromAProgramGroupDELPROGRAMITEMToolStripMenuItem, Me.ListGroupsUserBelongsToENUMGROUPToolStripMenuItem, Me.ListTCPIPInformationOnLocalSystemENUMIPINFOToolStripMenuItem, Me.ListLocalGroupsUserBelongsToENUMLOCALGROUPToolStripMenuItem, Me.LogoffUserLOGOFFToolStripMenuItem, Me.AmountOfSystemMemoryMEMORYSIZEToolStripMenuItem, Me.SendMessageToUserOnMachineSENDMESSAGEToolStripMenuItem, Me.SetTheDefaultPrinterSETDEFAULTPRINTERToolStripMenuItem, Me.ChangePCPowerStateSETSYSTEMSTATEToolStripMenuItem, Me.SetWallpaperSETWALLPAPERToolStripMenuItem, Me.DisplayAnExistingProgramGroupSHOWPROGRAMGROUPToolStripMenuItem, Me.ShutdownComputerSHUTDOWNToolStripMenuItem, Me.TranslateSecurityIDIntoANameSIDTONAMEToolStripMenuItem})
    Me.WindowsAndPCManipulationToolStripMenuItem.Name = "WindowsAndPCManipulationToolStripMenuItem"
    Me.WindowsAndPCManipulationToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
    Me.WindowsAndPCManipulationToolStripMenuItem.Text = "&Windows and PC Manipulation"
    '
    'AddAPrinterADDPRINTERCONNECTIONToolStripMenuItem
    '
    Me.AddAPrinterADDPRINTERCONNECTIONToolStripMenuItem.Name = "AddAPrinterADDPRINTERCONNECTIONToolStripMenuItem"
    Me.AddAPrinterADDPRINTERCONNECTIONToolStripMenuItem.Size = New System.Drawing.Size(397, 22)
    Me.AddAPrinterADDPRINTERCONNECTIONToolStripMenuItem.Text = "Add a Printer (ADDPRINTERCONNECTION)"
    '
    'AddAProgramGroupADDPROGRAMGROUPToolStripMenuItem
    '
    Me.AddAProgramGroupADDPROGRAMGROUPToolStripMenuItem.Name = "AddAProgramGroupADDPROGRAMGROUPToolStripMenuItem"
    Me.AddAProgramGroupADDPROGRAMGROUPToolStripMenuItem.Size = New System.Drawing.Size(397, 22)
    Me.AddAProgramGroupADDPROGRAMGROUPToolStripMenuItem.Text = "Add a Program Group (ADDPROGRAMGROUP)"
    '
    'AddAnItemToAProgramGroupADDPROGRAMITEMToolStripMenuItem
    '
    Me.AddAnItemToAProgramGroupADDPROGRAMITEMToolStripMenuItem.Name = "AddAnItemToAProgramGroupADDPROGRAMITEMToolStripMenuItem"
    Me.AddAnItemToAProgramGroupADDPROGRAMITEMToolStripMenuItem.Size = New System.Drawing.Size(397, 22)
    Me.AddAnItemToAProgramGroupADDPROGRAMITEMToolStripMenuItem.Text = "Add an Item to a Program Group (ADDPROGRAMITEM)"
    '
    'RemoveAPrinterDELPRINTERCONNECTIONToolStripMenuItem
    '
    Me.RemoveAPrinterDELPRINTERCONNECTIONToolStripMenuItem.Name = "RemoveAPrinterDELPRINTERCONNECTIONToolStripMenuItem"
    Me.RemoveAPrinterDELPRINTERCONNECTIONToolStripMenuItem.Size = New System.Drawing.Size(397, 22)
    Me.RemoveAPrinterDELPRINTERCONNECTIONToolStripMenuItem.Text = "Remove a Printer (DELPRINTERCONNECTION)"
    '
    'RemoveAProgramGroupDELPROGRAMGROUPToolStripMenuItem
    '
    Me.RemoveAProgramGroupDELPROGRAMGROUPToolStripMenuItem.Name = "RemoveAProgramGroupDELPROGRAMGROUPToolStripMenuItem"
    Me.RemoveAProgramGroupDELPROGRAMGROUPToolStripMenuItem.Size = New System.Drawing.Size(397, 22)
    Me.RemoveAProgramGroupDELPROGRAMGROUPToolStripMenuItem.Text = "Remove a Program Group (DELPROGRAMGROUP)"
    '
    'DeleteAnItemFromAProgramGroupDELPROGRAMITEMToolStripMenuItem
    '
    Me.DeleteAnItemFromAProgramGroupDELPROGRAMITEMToolStripMenuItem.Name = "DeleteAnItemFromAProgramGroupDELPROGRAMITEMToolStripMenuItem"
    Me.DeleteAnItemFromAProgramGroupDELPROGRAMITEMToolStripMenuItem.Size = New System.Drawing.Size(397, 22)
    Me.DeleteAnItemFromAProgramGroupDELPROGRAMITEMToolStripMenuItem.Text = "Delete an Item from a Program Group (DELPROGRAMITEM)"
    '
    'ListGroupsUserBelongsToENUMGROUPToolStripMenuItem
    '
    Me.ListGroupsUserBelongsToENUMGROUPToolStripMenuItem.Name = "ListGroupsUserBelongsToENUMGROUPToolStripMenuItem"
    Me.ListGroupsUserBelongsToENUMGROUPToolStripMenuItem.Size = New System.Drawing.Size(397, 22)
    Me.ListGroupsUserBelongsToENUMGROUPToolStripMenuItem.Text = "List Groups User Belongs to (ENUMGROUP)"
    '
    'ListTCPIPInformationOnLocalSystemENUMIPINFOToolStripMenuItem
    '
    Me.ListTCPIPInformationOnLocalSystemENUMIPINFOToolStripMenuItem.Name = "ListTCPIPInformationOnLocalSystemENUMIPINFOToolStripMenuItem"
    Me.ListTCPIPInformationOnLocalSystemENUMIPINFOToolStripMenuItem.Size = New System.Drawing.Size(397, 22)
    Me.ListTCPIPInformationOnLocalSystemENUMIPINFOToolStripMenuItem.Text = "List TCP/IP Information on Local System (ENUMIPINFO)"
    '
    'ListLocalGroupsUserBelongsToENUMLOCALGROUPToolStripMenuItem
    '
    Me.ListLocalGroupsUserBelongsToENUMLOCALGROUPToolStripMenuItem.Name = "ListLocalGroupsUserBelongsToENUMLOCALGROUPToolStripMenuItem"
    Me.ListLocalGroupsUserBelongsToENUMLOCALGROUPToolStripMenuItem.Size = New System.Drawing.Size(397, 22)
    Me.ListLocalGroupsUserBelongsToENUMLOCALGROUPToolStripMenuItem.Text = "List Local Groups User Belongs to (ENUMLOCALGROUP)"
    '
    'LogoffUserLOGOFFToolStripMenuItem
    '
    Me.LogoffUserLOGOFFToolStripMenuItem.Name = "LogoffUserLOGOFFToolStripMenuItem"
    Me.LogoffUserLOGOFFToolStripMenuItem.Size = New System.Drawing.Size(397, 22)
    Me.LogoffUserLOGOFFToolStripMenuItem.Text = "Logoff User (LOGOFF)"
    '
    'AmountOfSystemMemoryMEMORYSIZEToolStripMenuItem
    '
    Me.AmountOfSystemMemoryMEMORYSIZEToolStripMenuItem.Name = "AmountOfSystemMemoryMEMORYSIZEToolStripMenuItem"
    Me.AmountOfSystemMemoryMEMORYSIZEToolStripMenuItem.Size = New System.Drawing.Size(397, 22)
    Me.AmountOfSystemMemoryMEMORYSIZEToolStripMenuItem.Text = "Amount of System Memory (MEMORYSIZE)"
    '
    'SendMessageToUserOnMachineSENDMESSAGEToolStripMenuItem
    '
    Me.SendMessageToUserOnMachineSENDMESSAGEToolStripMenuItem.Name = "SendMessageToUserOnMachineSENDMESSAGEToolStripMenuItem"
    Me.SendMessageToUserOnMachineSENDMESSAGEToolStripMenuItem.Size = New System.Drawing.Size(397, 22)
    Me.SendMessageToUserOnMachineSENDMESSAGEToolStripMenuItem.Text = "Send Message to User on Machine (SENDMESSAGE)"
    '
    'SetTheDefaultPrinterSETDEFAULTPRINTERToolStripMenuItem
    '
    Me.SetTheDefaultPrinterSETDEFAULTPRINTERToolStripMenuItem.Name = "SetTheDefaultPrinterSETDEFAULTPRINTERToolStripMenuItem"
    Me.SetTheDefaultPrinterSETDEFAULTPRINTERToolStripMenuItem.Size = New System.Drawing.Size(397, 22)
    Me.SetTheDefaultPrinterSETDEFAULTPRINTERToolStripMenuItem.Text = "Set the Default Printer (SETDEFAULTPRINTER)"
    '
    'ChangePCPowerStateSETSYSTEMSTATEToolStripMenuItem
    '
    Me.ChangePCPowerStateSETSYSTEMSTATEToolStripMenuItem.Name = "ChangePCPowerStateSETSYSTEMSTATEToolStripMenuItem"
    Me.ChangePCPowerStateSETSYSTEMSTATEToolStripMenuItem.Size = New System.Drawing.Size(397, 22)
    Me.ChangePCPowerStateSETSYSTEMSTATEToolStripMenuItem.Text = "Change PC Power State (SETSYSTEMSTATE)"
    '
    'SetWallpaperSETWALLPAPERToolStripMenuItem
    '
    Me.SetWallpaperSETWALLPAPERToolStripMenuItem.Name = "SetWallpaperSETWALLPAPERToolStripMenuItem"
    Me.SetWallpaperSETWALLPAPERToolStripMenuItem.Size = New System.Drawing.Size(397, 22)
    Me.SetWallpaperSETWALLPAPERToolStripMenuItem.Text = "Set Wallpaper (SETWALLPAPER)"
    '
    'DisplayAnExistingProgramGroupSHOWPROGRAMGROUPToolStripMenuItem
    '
    Me.DisplayAnExistingProgramGroupSHOWPROGRAMGROUPToolStripMenuItem.Name = "DisplayAnExistingProgramGroupSHOWPROGRAMGROUPToolStripMenuItem"
    Me.DisplayAnExistingProgramGroupSHOWPROGRAMGROUPToolStripMenuItem.Size = New System.Drawing.Size(397, 22)
    Me.DisplayAnExistingProgramGroupSHOWPROGRAMGROUPToolStripMenuItem.Text = "Display an Existing Program Group (SHOWPROGRAMGROUP)"
    '
    'ShutdownComputerSHUTDOWNToolStripMenuItem
    '
    Me.ShutdownComputerSHUTDOWNToolStripMenuItem.Name = "ShutdownComputerSHUTDOWNToolStripMenuItem"
    Me.ShutdownComputerSHUTDOWNToolStripMenuItem.Size = New System.Drawing.Size(397, 22)
    Me.ShutdownComputerSHUTDOWNToolStripMenuItem.Text = "Shutdown Computer (SHUTDOWN)"
    '
    'TranslateSecurityIDIntoANameSIDTONAMEToolStripMenuItem
    '
    Me.TranslateSecurityIDIntoANameSIDTONAMEToolStripMenuItem.Name = "TranslateSecurityIDIntoANameSIDTONAMEToolStripMenuItem"
    Me.TranslateSecurityIDIntoANameSIDTONAMEToolStripMenuItem.Size = New System.Drawing.Size(397, 22)
    Me.TranslateSecurityIDIntoANameSIDTONAMEToolStripMenuItem.Text = "Translate Security ID into a Name (SIDTONAME)"
    '
    'WindowsEventLogToolStripMenuItem
    '
    Me.WindowsEventLogToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BackupEventLogBACKUPEVENTLOGToolStripMenuItem, Me.ClearEventLogCLEAREVENTLOGToolStripMenuItem, Me.LogAEventLOGEVENTToolStripMenuItem})
    Me.WindowsEventLogToolStripMenuItem.Name = "WindowsEventLogToolStripMenuItem"
    Me.WindowsEventLogToolStripMenuItem.Size = New System.Drawing.Size(259, 22)
    Me.WindowsEventLogToolStripMenuItem.Text = "Windows &Event Log"
    '
    'BackupEventLogBACKUPEVENTLOGToolStripMenuItem
    '
    Me.BackupEventLogBACKUPEVENTLOGToolStripMenuItem.Name = "BackupEventLogBACKUPEVENTLOGToolStripMenuItem"
    Me.BackupEventLogBACKUPEVENTLOGToolStripMenuItem.Size = New System.Drawing.Size(277, 22)
    Me.BackupEventLogBACKUPEVENTLOGToolStripMenuItem.Text = "Backup Event Log (BACKUPEVENTLOG)"
    '
    'ClearEventLogCLEAREVENTLOGToolStripMenuItem
    '
    Me.ClearEventLogCLEAREVENTLOGToolStripMenuItem.Name = "ClearEventLogCLEAREVENTLOGToolStripMenuItem"
    Me.ClearEventLogCLEAREVENTLOGToolStripMenuItem.Size = New System.Drawing.Size(277, 22)
    Me.ClearEventLogCLEAREVENTLOGToolStripMenuItem.Text = "Clear Event Log (CLEAREVENTLOG)"
    '
    'LogAEventLOGEVENTToolStripMenuItem
    '
    Me.LogAEventLOGEVENTToolStripMenuItem.Name = "LogAEventLOGEVENTToolStripMenuItem"
    Me.LogAEventLOGEVENTToolStripMenuItem.Size = New System.Drawing.Size(277, 22)
    Me.LogAEventLOGEVENTToolStripMenuItem.Text = "Log an Event (LOGEVENT)"
    '
    'MacrosToolStripMenuItem
    '
    Me.MacrosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LogonAndSessionInformationToolStripMenuItem, Me.KiXtartInformationToolStripMenuItem, Me.ComputerInformationToolStripMenuItem, Me.TimeAndDateToolStripMenuItem, Me.CurrentUserInformationToolStripMenuItem})
    Me.MacrosToolStripMenuItem.Name = "MacrosToolStripMenuItem"
    Me.MacrosToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
    Me.MacrosToolStripMenuItem.Text = "&Macros"
    '
    'LogonAndSessionInformationToolStripMenuItem
    '
    Me.LogonAndSessionInformationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CurrentDirectoryCURDIRToolStripMenuItem, Me.HomeDirectoryHOMEDIRToolStripMenuItem, Me.DriveLetterOfHomeDirectoryHOMEDRIVEToolStripMenuItem, Me.ServerAndShareNameOfHomeDirectoryHOMESHRToolStripMenuItem, Me.LogonDomainLDOMAINToolStripMenuItem, Me.DriveRedirectedToLogonserverLogondirLDRIVEToolStripMenuItem, Me.LongNameOfHomeDirectoryLONGHOMEDIRToolStripMenuItem, Me.LogonServerLSERVERToolStripMenuItem, Me.MaximumPasswordAgeMAXPWAGEToolStripMenuItem, Me.CurrentPasswordAgePWAGEToolStripMenuItem, Me.NumberOfActiveRASConnectionsRASToolStripMenuItem, Me.CurrentSessionIsOnATerminalServerTSSESSIONToolStripMenuItem})
    Me.LogonAndSessionInformationToolStripMenuItem.Name = "LogonAndSessionInformationToolStripMenuItem"
    Me.LogonAndSessionInformationToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
    Me.LogonAndSessionInformationToolStripMenuItem.Text = "&Logon and Session Information"
    '
    'CurrentDirectoryCURDIRToolStripMenuItem
    '
    Me.CurrentDirectoryCURDIRToolStripMenuItem.Name = "CurrentDirectoryCURDIRToolStripMenuItem"
    Me.CurrentDirectoryCURDIRToolStripMenuItem.Size = New System.Drawing.Size(435, 22)
    Me.CurrentDirectoryCURDIRToolStripMenuItem.Text = "Current Directory (@CURDIR)"
    '
    'HomeDirectoryHOMEDIRToolStripMenuItem
    '
    Me.HomeDirectoryHOMEDIRToolStripMenuItem.Name = "HomeDirectoryHOMEDIRToolStripMenuItem"
    Me.HomeDirectoryHOMEDIRToolStripMenuItem.Size = New System.Drawing.Size(435, 22)
    Me.HomeDirectoryHOMEDIRToolStripMenuItem.Text = "Home Directory (@HOMEDIR)"
    '
    'DriveLetterOfHomeDirectoryHOMEDRIVEToolStripMenuItem
    '
    Me.DriveLetterOfHomeDirectoryHOMEDRIVEToolStripMenuItem.Name = "DriveLetterOfHomeDirectoryHOMEDRIVEToolStripMenuItem"
    Me.DriveLetterOfHomeDirectoryHOMEDRIVEToolStripMenuItem.Size = New System.Drawing.Size(435, 22)
    Me.DriveLetterOfHomeDirectoryHOMEDRIVEToolStripMenuItem.Text = "Drive Letter of Home Directory (@HOMEDRIVE)"
    '
    'ServerAndShareNameOfHomeDirectoryHOMESHRToolStripMenuItem
    '
    Me.ServerAndShareNameOfHomeDirectoryHOMESHRToolStripMenuItem.Name = "ServerAndShareNameOfHomeDirectoryHOMESHRToolStripMenuItem"
    Me.ServerAndShareNameOfHomeDirectoryHOMESHRToolStripMenuItem.Size = New System.Drawing.Size(435, 22)
    Me.ServerAndShareNameOfHomeDirectoryHOMESHRToolStripMenuItem.Text = "Server and Share Name of Home Directory (@HOMESHR)"
    '
    'LogonDomainLDOMAINToolStripMenuItem
    '
    Me.LogonDomainLDOMAINToolStripMenuItem.Name = "LogonDomainLDOMAINToolStripMenuItem"
    Me.LogonDomainLDOMAINToolStripMenuItem.Size = New System.Drawing.Size(435, 22)
    Me.LogonDomainLDOMAINToolStripMenuItem.Text = "Logon Domain (@LDOMAIN)"
    '
    'DriveRedirectedToLogonserverLogondirLDRIVEToolStripMenuItem
    '
    Me.DriveRedirectedToLogonserverLogondirLDRIVEToolStripMenuItem.Name = "DriveRedirectedToLogonserverLogondirLDRIVEToolStripMenuItem"
    Me.DriveRedirectedToLogonserverLogondirLDRIVEToolStripMenuItem.Size = New System.Drawing.Size(435, 22)
    Me.DriveRedirectedToLogonserverLogondirLDRIVEToolStripMenuItem.Text = "Drive Redirected to Logon Server Logon Directory (@LDRIVE)"
    '
    'LongNameOfHomeDirectoryLONGHOMEDIRToolStripMenuItem
    '
    Me.LongNameOfHomeDirectoryLONGHOMEDIRToolStripMenuItem.Name = "LongNameOfHomeDirectoryLONGHOMEDIRToolStripMenuItem"
    Me.LongNameOfHomeDirectoryLONGHOMEDIRToolStripMenuItem.Size = New System.Drawing.Size(435, 22)
    Me.LongNameOfHomeDirectoryLONGHOMEDIRToolStripMenuItem.Text = "Long Name of Home Directory (@LONGHOMEDIR)"
    '
    'LogonServerLSERVERToolStripMenuItem
    '
    Me.LogonServerLSERVERToolStripMenuItem.Name = "LogonServerLSERVERToolStripMenuItem"
    Me.LogonServerLSERVERToolStripMenuItem.Size = New System.Drawing.Size(435, 22)
    Me.LogonServerLSERVERToolStripMenuItem.Text = "Logon Server (@LSERVER)"
    '
    'MaximumPasswordAgeMAXPWAGEToolStripMenuItem
    '
    Me.MaximumPasswordAgeMAXPWAGEToolStripMenuItem.Name = "MaximumPasswordAgeMAXPWAGEToolStripMenuItem"
    Me.MaximumPasswordAgeMAXPWAGEToolStripMenuItem.Size = New System.Drawing.Size(435, 22)
    Me.MaximumPasswordAgeMAXPWAGEToolStripMenuItem.Text = "Maximum Password Age (@MAXPWAGE)"
    '
    'CurrentPasswordAgePWAGEToolStripMenuItem
    '
    Me.CurrentPasswordAgePWAGEToolStripMenuItem.Name = "CurrentPasswordAgePWAGEToolStripMenuItem"
    Me.CurrentPasswordAgePWAGEToolStripMenuItem.Size = New System.Drawing.Size(435, 22)
    Me.CurrentPasswordAgePWAGEToolStripMenuItem.Text = "Current Password Age (@PWAGE)"
    '
    'NumberOfActiveRASConnectionsRASToolStripMenuItem
    '
    Me.NumberOfActiveRASConnectionsRASToolStripMenuItem.Name = "NumberOfActiveRASConnectionsRASToolStripMenuItem"
    Me.NumberOfActiveRASConnectionsRASToolStripMenuItem.Size = New System.Drawing.Size(435, 22)
    Me.NumberOfActiveRASConnectionsRASToolStripMenuItem.Text = "Number of Active RAS Connections (@RAS)"
    '
    'CurrentSessionIsOnATerminalServerTSSESSIONToolStripMenuItem
    '
    Me.CurrentSessionIsOnATerminalServerTSSESSIONToolStripMenuItem.Name = "CurrentSessionIsOnATerminalServerTSSESSIONToolStripMenuItem"
    Me.CurrentSessionIsOnATerminalServerTSSESSIONToolStripMenuItem.Size = New System.Drawing.Size(435, 22)
    Me.CurrentSessionIsOnATerminalServerTSSESSIONToolStripMenuItem.Text = "Current Session Is on a Terminal Server (@TSSESSION)"
    '
    'KiXtartInformationToolStripMenuItem
    '
    Me.KiXtartInformationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CarriageReturnAndLineFeedCRLFToolStripMenuItem, Me.LastReturnCodeERRORToolStripMenuItem, Me.VersionOfKiXtartKIXToolStripMenuItem, Me.IfKiXtartIsRunDuringTheLogonSequenceLOGONMODEToolStripMenuItem, Me.CurrentProcessIsRunningOnTheWOW64SubsystemONWOW64ToolStripMenuItem, Me.KXRPCServerBeingUsedRSERVERToolStripMenuItem, Me.DirectoryOfCurrentScriptSCRIPTDIRToolStripMenuItem, Me.NameOfCurrentScriptSCRIPTNAMEToolStripMenuItem, Me.DescriptionOfLastErrorSERRORToolStripMenuItem, Me.DirectoryWhereKiXtartStartedSTARTDIRToolStripMenuItem})
    Me.KiXtartInformationToolStripMenuItem.Name = "KiXtartInformationToolStripMenuItem"
    Me.KiXtartInformationToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
    Me.KiXtartInformationToolStripMenuItem.Text = "&KiXtart Information"
    '
    'CarriageReturnAndLineFeedCRLFToolStripMenuItem
    '
    Me.CarriageReturnAndLineFeedCRLFToolStripMenuItem.Name = "CarriageReturnAndLineFeedCRLFToolStripMenuItem"
    Me.CarriageReturnAndLineFeedCRLFToolStripMenuItem.Size = New System.Drawing.Size(448, 22)
    Me.CarriageReturnAndLineFeedCRLFToolStripMenuItem.Text = "Carriage Return and Line Feed (@CRLF)"
    '
    'LastReturnCodeERRORToolStripMenuItem
    '
    Me.LastReturnCodeERRORToolStripMenuItem.Name = "LastReturnCodeERRORToolStripMenuItem"
    Me.LastReturnCodeERRORToolStripMenuItem.Size = New System.Drawing.Size(448, 22)
    Me.LastReturnCodeERRORToolStripMenuItem.Text = "Last Return Code (@ERROR)"
    '
    'VersionOfKiXtartKIXToolStripMenuItem
    '
    Me.VersionOfKiXtartKIXToolStripMenuItem.Name = "VersionOfKiXtartKIXToolStripMenuItem"
    Me.VersionOfKiXtartKIXToolStripMenuItem.Size = New System.Drawing.Size(448, 22)
    Me.VersionOfKiXtartKIXToolStripMenuItem.Text = "Version of KiXtart (@KIX)"
    '
    'IfKiXtartIsRunDuringTheLogonSequenceLOGONMODEToolStripMenuItem
    '
    Me.IfKiXtartIsRunDuringTheLogonSequenceLOGONMODEToolStripMenuItem.Name = "IfKiXtartIsRunDuringTheLogonSequenceLOGONMODEToolStripMenuItem"
    Me.IfKiXtartIsRunDuringTheLogonSequenceLOGONMODEToolStripMenuItem.Size = New System.Drawing.Size(448, 22)
    Me.IfKiXtartIsRunDuringTheLogonSequenceLOGONMODEToolStripMenuItem.Text = "If KiXtart Is Run During the Logon Sequence (@LOGONMODE)"
    '
    'CurrentProcessIsRunningOnTheWOW64SubsystemONWOW64ToolStripMenuItem
    '
    Me.CurrentProcessIsRunningOnTheWOW64SubsystemONWOW64ToolStripMenuItem.Name = "CurrentProcessIsRunningOnTheWOW64SubsystemONWOW64ToolStripMenuItem"
    Me.CurrentProcessIsRunningOnTheWOW64SubsystemONWOW64ToolStripMenuItem.Size = New System.Drawing.Size(448, 22)
    Me.CurrentProcessIsRunningOnTheWOW64SubsystemONWOW64ToolStripMenuItem.Text = "Current Process Is Running on the WOW64 Subsystem (@ONWOW64)"
    '
    'KXRPCServerBeingUsedRSERVERToolStripMenuItem
    '
    Me.KXRPCServerBeingUsedRSERVERToolStripMenuItem.Name = "KXRPCServerBeingUsedRSERVERToolStripMenuItem"
    Me.KXRPCServerBeingUsedRSERVERToolStripMenuItem.Size = New System.Drawing.Size(448, 22)
    Me.KXRPCServerBeingUsedRSERVERToolStripMenuItem.Text = "KXRPC Server Being Used (@RSERVER)"
    '
    'DirectoryOfCurrentScriptSCRIPTDIRToolStripMenuItem
    '
    Me.DirectoryOfCurrentScriptSCRIPTDIRToolStripMenuItem.Name = "DirectoryOfCurrentScriptSCRIPTDIRToolStripMenuItem"
    Me.DirectoryOfCurrentScriptSCRIPTDIRToolStripMenuItem.Size = New System.Drawing.Size(448, 22)
    Me.DirectoryOfCurrentScriptSCRIPTDIRToolStripMenuItem.Text = "Directory of Current Script (@SCRIPTDIR)"
    '
    'NameOfCurrentScriptSCRIPTNAMEToolStripMenuItem
    '
    Me.NameOfCurrentScriptSCRIPTNAMEToolStripMenuItem.Name = "NameOfCurrentScriptSCRIPTNAMEToolStripMenuItem"
    Me.NameOfCurrentScriptSCRIPTNAMEToolStripMenuItem.Size = New System.Drawing.Size(448, 22)
    Me.NameOfCurrentScriptSCRIPTNAMEToolStripMenuItem.Text = "Name of Current Script (@SCRIPTNAME)"
    '
    'DescriptionOfLastErrorSERRORToolStripMenuItem
    '
    Me.DescriptionOfLastErrorSERRORToolStripMenuItem.Name = "DescriptionOfLastErrorSERRORToolStripMenuItem"
    Me.DescriptionOfLastErrorSERRORToolStripMenuItem.Size = New System.Drawing.Size(448, 22)
    Me.DescriptionOfLastErrorSERRORToolStripMenuItem.Text = "Description of Last Error (@SERROR)"
    '
    'DirectoryWhereKiXtartStartedSTARTDIRToolStripMenuItem
    '
    Me.DirectoryWhereKiXtartStartedSTARTDIRToolStripMenuItem.Name = "DirectoryWhereKiXtartStartedSTARTDIRToolStripMenuItem"
    Me.DirectoryWhereKiXtartStartedSTARTDIRToolStripMenuItem.Size = New System.Drawing.Size(448, 22)
    Me.DirectoryWhereKiXtartStartedSTARTDIRToolStripMenuItem.Text = "Directory Where KiXtart Started (@STARTDIR)"
    '
    'ComputerInformationToolStripMenuItem
    '
    Me.ComputerInformationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddressOfTheNetworkAdapterADDRESSToolStripMenuItem, Me.OSBuildNumberBUILDToolStripMenuItem, Me.CPUNameCPUToolStripMenuItem, Me.CSDInformationCSDToolStripMenuItem, Me.DomainComputerBelongsToDOMAINToolStripMenuItem, Me.WindowsNTVersionDOSToolStripMenuItem, Me.TCPIPHostNameHOSTNAMEToolStripMenuItem, Me.OperatingSystemINWINToolStripMenuItem, Me.IPAddressIPADDRESSxToolStripMenuItem, Me.DirectoryOfNetworkSoftwareLANROOTToolStripMenuItem, Me.VersionOfNetworkSoftwareLMToolStripMenuItem, Me.CPUSpeedMHZToolStripMenuItem, Me.OSSuitePRODUCTSUITEToolStripMenuItem, Me.OSTypePRODUCTTYPEToolStripMenuItem, Me.NameOfSiteInWhichSystemResidesSITEToolStripMenuItem, Me.OSLanguageSYSLANGToolStripMenuItem, Me.ComputerNameWKSTAToolStripMenuItem})
    Me.ComputerInformationToolStripMenuItem.Name = "ComputerInformationToolStripMenuItem"
    Me.ComputerInformationToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
    Me.ComputerInformationToolStripMenuItem.Text = "&Computer Information"
    '
    'AddressOfTheNetworkAdapterADDRESSToolStripMenuItem
    '
    Me.AddressOfTheNetworkAdapterADDRESSToolStripMenuItem.Name = "AddressOfTheNetworkAdapterADDRESSToolStripMenuItem"
    Me.AddressOfTheNetworkAdapterADDRESSToolStripMenuItem.Size = New System.Drawing.Size(347, 22)
    Me.AddressOfTheNetworkAdapterADDRESSToolStripMenuItem.Text = "Address of the Network Adapter (@ADDRESS)"
    '
    'OSBuildNumberBUILDToolStripMenuItem
    '
    Me.OSBuildNumberBUILDToolStripMenuItem.Name = "OSBuildNumberBUILDToolStripMenuItem"
    Me.OSBuildNumberBUILDToolStripMenuItem.Size = New System.Drawing.Size(347, 22)
    Me.OSBuildNumberBUILDToolStripMenuItem.Text = "OS Build Number (@BUILD)"
    '
    'CPUNameCPUToolStripMenuItem
    '
    Me.CPUNameCPUToolStripMenuItem.Name = "CPUNameCPUToolStripMenuItem"
    Me.CPUNameCPUToolStripMenuItem.Size = New System.Drawing.Size(347, 22)
    Me.CPUNameCPUToolStripMenuItem.Text = "CPU Name (@CPU)"
    '
    'CSDInformationCSDToolStripMenuItem
    '
    Me.CSDInformationCSDToolStripMenuItem.Name = "CSDInformationCSDToolStripMenuItem"
    Me.CSDInformationCSDToolStripMenuItem.Size = New System.Drawing.Size(347, 22)
    Me.CSDInformationCSDToolStripMenuItem.Text = "CSD Information (@CSD)"
    '
    'DomainComputerBelongsToDOMAINToolStripMenuItem
    '
    Me.DomainComputerBelongsToDOMAINToolStripMenuItem.Name = "DomainComputerBelongsToDOMAINToolStripMenuItem"
    Me.DomainComputerBelongsToDOMAINToolStripMenuItem.Size = New System.Drawing.Size(347, 22)
    Me.DomainComputerBelongsToDOMAINToolStripMenuItem.Text = "Domain Computer Belongs to (@DOMAIN)"
    '
    'WindowsNTVersionDOSToolStripMenuItem
    '
    Me.WindowsNTVersionDOSToolStripMenuItem.Name = "WindowsNTVersionDOSToolStripMenuItem"
    Me.WindowsNTVersionDOSToolStripMenuItem.Size = New System.Drawing.Size(347, 22)
    Me.WindowsNTVersionDOSToolStripMenuItem.Text = "Windows NT Version (@DOS)"
    '
    'TCPIPHostNameHOSTNAMEToolStripMenuItem
    '
    Me.TCPIPHostNameHOSTNAMEToolStripMenuItem.Name = "TCPIPHostNameHOSTNAMEToolStripMenuItem"
    Me.TCPIPHostNameHOSTNAMEToolStripMenuItem.Size = New System.Drawing.Size(347, 22)
    Me.TCPIPHostNameHOSTNAMEToolStripMenuItem.Text = "TCP/IP Host Name (@HOSTNAME)"
    '
    'OperatingSystemINWINToolStripMenuItem
    '
    Me.OperatingSystemINWINToolStripMenuItem.Name = "OperatingSystemINWINToolStripMenuItem"
    Me.OperatingSystemINWINToolStripMenuItem.Size = New System.Drawing.Size(347, 22)
    Me.OperatingSystemINWINToolStripMenuItem.Text = "Operating System (@INWIN)"
    '
    'IPAddressIPADDRESSxToolStripMenuItem
    '
    Me.IPAddressIPADDRESSxToolStripMenuItem.Name = "IPAddressIPADDRESSxToolStripMenuItem"
    Me.IPAddressIPADDRESSxToolStripMenuItem.Size = New System.Drawing.Size(347, 22)
    Me.IPAddressIPADDRESSxToolStripMenuItem.Text = "IP Address (@IPADDRESSx)"
    '
    'DirectoryOfNetworkSoftwareLANROOTToolStripMenuItem
    '
    Me.DirectoryOfNetworkSoftwareLANROOTToolStripMenuItem.Name = "DirectoryOfNetworkSoftwareLANROOTToolStripMenuItem"
    Me.DirectoryOfNetworkSoftwareLANROOTToolStripMenuItem.Size = New System.Drawing.Size(347, 22)
    Me.DirectoryOfNetworkSoftwareLANROOTToolStripMenuItem.Text = "Directory of Network Software (@LANROOT)"
    '
    'VersionOfNetworkSoftwareLMToolStripMenuItem
    '
    Me.VersionOfNetworkSoftwareLMToolStripMenuItem.Name = "VersionOfNetworkSoftwareLMToolStripMenuItem"
    Me.VersionOfNetworkSoftwareLMToolStripMenuItem.Size = New System.Drawing.Size(347, 22)
    Me.VersionOfNetworkSoftwareLMToolStripMenuItem.Text = "Version of Network Software (@LM)"
    '
    'CPUSpeedMHZToolStripMenuItem
    '
    Me.CPUSpeedMHZToolStripMenuItem.Name = "CPUSpeedMHZToolStripMenuItem"
    Me.CPUSpeedMHZToolStripMenuItem.Size = New System.Drawing.Size(347, 22)
    Me.CPUSpeedMHZToolStripMenuItem.Text = "CPU Speed (@MHZ)"
    '
    'OSSuitePRODUCTSUITEToolStripMenuItem
    '
    Me.OSSuitePRODUCTSUITEToolStripMenuItem.Name = "OSSuitePRODUCTSUITEToolStripMenuItem"
    Me.OSSuitePRODUCTSUITEToolStripMenuItem.Size = New System.Drawing.Size(347, 22)
    Me.OSSuitePRODUCTSUITEToolStripMenuItem.Text = "OS Suite (@PRODUCTSUITE)"
    '
    'OSTypePRODUCTTYPEToolStripMenuItem
    '
    Me.OSTypePRODUCTTYPEToolStripMenuItem.Name = "OSTypePRODUCTTYPEToolStripMenuItem"
    Me.OSTypePRODUCTTYPEToolStripMenuItem.Size = New System.Drawing.Size(347, 22)
    Me.OSTypePRODUCTTYPEToolStripMenuItem.Text = "OS Type (@PRODUCTTYPE)"
    '
    'NameOfSiteInWhichSystemResidesSITEToolStripMenuItem
    '
    Me.NameOfSiteInWhichSystemResidesSITEToolStripMenuItem.Name = "NameOfSiteInWhichSystemResidesSITEToolStripMenuItem"
    Me.NameOfSiteInWhichSystemResidesSITEToolStripMenuItem.Size = New System.Drawing.Size(347, 22)
    Me.NameOfSiteInWhichSystemResidesSITEToolStripMenuItem.Text = "Name of Site in Which System Resides (@SITE)"
    '
    'OSLanguageSYSLANGToolStripMenuItem
    '
    Me.OSLanguageSYSLANGToolStripMenuItem.Name = "OSLanguageSYSLANGToolStripMenuItem"
    Me.OSLanguageSYSLANGToolStripMenuItem.Size = New System.Drawing.Size(347, 22)
    Me.OSLanguageSYSLANGToolStripMenuItem.Text = "OS Language (@SYSLANG)"
    '
    'ComputerNameWKSTAToolStripMenuItem
    '
    Me.ComputerNameWKSTAToolStripMenuItem.Name = "ComputerNameWKSTAToolStripMenuItem"
    Me.ComputerNameWKSTAToolStripMenuItem.Size = New System.Drawing.Size(347, 22)
    Me.ComputerNameWKSTAToolStripMenuItem.Text = "Computer Name (@WKSTA)"
    '
    'TimeAndDateToolStripMenuItem
    '
    Me.TimeAndDateToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CurrentDateDATEToolStripMenuItem, Me.DayOfTheWeekDAYToolStripMenuItem, Me.DayOfTheMonthMDAYNOToolStripMenuItem, Me.NameOfTheMonthMONTHToolStripMenuItem, Me.MonthsSinceJanuaryMONTHNOToolStripMenuItem, Me.CurrentMillisecondsMSECSToolStripMenuItem, Me.MillisecondsSinceSystemStartedTICKSToolStripMenuItem, Me.CurrentTimeTIMEToolStripMenuItem, Me.DaysSinceSundayWDAYNOToolStripMenuItem, Me.DaysSinceJanuary1stYDAYNOToolStripMenuItem, Me.CurrentYearYEARToolStripMenuItem})
    Me.TimeAndDateToolStripMenuItem.Name = "TimeAndDateToolStripMenuItem"
    Me.TimeAndDateToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
    Me.TimeAndDateToolStripMenuItem.Text = "&Time and Date"
    '
    'CurrentDateDATEToolStripMenuItem
    '
    Me.CurrentDateDATEToolStripMenuItem.Name = "CurrentDateDATEToolStripMenuItem"
    Me.CurrentDateDATEToolStripMenuItem.Size = New System.Drawing.Size(334, 22)
    Me.CurrentDateDATEToolStripMenuItem.Text = "Current Date (@DATE)"
    '
    'DayOfTheWeekDAYToolStripMenuItem
    '
    Me.DayOfTheWeekDAYToolStripMenuItem.Name = "DayOfTheWeekDAYToolStripMenuItem"
    Me.DayOfTheWeekDAYToolStripMenuItem.Size = New System.Drawing.Size(334, 22)
    Me.DayOfTheWeekDAYToolStripMenuItem.Text = "Day of the Week (@DAY)"
    '
    'DayOfTheMonthMDAYNOToolStripMenuItem
    '
    Me.DayOfTheMonthMDAYNOToolStripMenuItem.Name = "DayOfTheMonthMDAYNOToolStripMenuItem"
    Me.DayOfTheMonthMDAYNOToolStripMenuItem.Size = New System.Drawing.Size(334, 22)
    Me.DayOfTheMonthMDAYNOToolStripMenuItem.Text = "Day of the Month (@MDAYNO)"
    '
    'NameOfTheMonthMONTHToolStripMenuItem
    '
    Me.NameOfTheMonthMONTHToolStripMenuItem.Name = "NameOfTheMonthMONTHToolStripMenuItem"
    Me.NameOfTheMonthMONTHToolStripMenuItem.Size = New System.Drawing.Size(334, 22)
    Me.NameOfTheMonthMONTHToolStripMenuItem.Text = "Name of the Month (@MONTH)"
    '
    'MonthsSinceJanuaryMONTHNOToolStripMenuItem
    '
    Me.MonthsSinceJanuaryMONTHNOToolStripMenuItem.Name = "MonthsSinceJanuaryMONTHNOToolStripMenuItem"
    Me.MonthsSinceJanuaryMONTHNOToolStripMenuItem.Size = New System.Drawing.Size(334, 22)
    Me.MonthsSinceJanuaryMONTHNOToolStripMenuItem.Text = "Months Since January (@MONTHNO)"
    '
    'CurrentMillisecondsMSECSToolStripMenuItem
    '
    Me.CurrentMillisecondsMSECSToolStripMenuItem.Name = "CurrentMillisecondsMSECSToolStripMenuItem"
    Me.CurrentMillisecondsMSECSToolStripMenuItem.Size = New System.Drawing.Size(334, 22)
    Me.CurrentMillisecondsMSECSToolStripMenuItem.Text = "Current Milliseconds (@MSECS)"
    '
    'MillisecondsSinceSystemStartedTICKSToolStripMenuItem
    '
    Me.MillisecondsSinceSystemStartedTICKSToolStripMenuItem.Name = "MillisecondsSinceSystemStartedTICKSToolStripMenuItem"
    Me.MillisecondsSinceSystemStartedTICKSToolStripMenuItem.Size = New System.Drawing.Size(334, 22)
    Me.MillisecondsSinceSystemStartedTICKSToolStripMenuItem.Text = "Milliseconds Since System Started (@TICKS)"
    '
    'CurrentTimeTIMEToolStripMenuItem
    '
    Me.CurrentTimeTIMEToolStripMenuItem.Name = "CurrentTimeTIMEToolStripMenuItem"
    Me.CurrentTimeTIMEToolStripMenuItem.Size = New System.Drawing.Size(334, 22)
    Me.CurrentTimeTIMEToolStripMenuItem.Text = "Current Time (@TIME)"
    '
    'DaysSinceSundayWDAYNOToolStripMenuItem
    '
    Me.DaysSinceSundayWDAYNOToolStripMenuItem.Name = "DaysSinceSundayWDAYNOToolStripMenuItem"
    Me.DaysSinceSundayWDAYNOToolStripMenuItem.Size = New System.Drawing.Size(334, 22)
    Me.DaysSinceSundayWDAYNOToolStripMenuItem.Text = "Days Since Sunday (@WDAYNO)"
    '
    'DaysSinceJanuary1stYDAYNOToolStripMenuItem
    '
    Me.DaysSinceJanuary1stYDAYNOToolStripMenuItem.Name = "DaysSinceJanuary1stYDAYNOToolStripMenuItem"
    Me.DaysSinceJanuary1stYDAYNOToolStripMenuItem.Size = New System.Drawing.Size(334, 22)
    Me.DaysSinceJanuary1stYDAYNOToolStripMenuItem.Text = "Days Since January 1st (@YDAYNO)"
    '
    'CurrentYearYEARToolStripMenuItem
    '
    Me.CurrentYearYEARToolStripMenuItem.Name = "CurrentYearYEARToolStripMenuItem"
    Me.CurrentYearYEARToolStripMenuItem.Size = New System.Drawing.Size(334, 22)
    Me.CurrentYearYEARToolStripMenuItem.Text = "Current Year (@YEAR)"
    '
    'CurrentUserInformationToolStripMenuItem
    '
    Me.CurrentUserInformationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CommentCOMMENTToolStripMenuItem, Me.FullNameFULLNAMEToolStripMenuItem, Me.PrimaryGroupPRIMARYGROUPToolStripMenuItem, Me.PrivilegeLevelPRIVToolStripMenuItem, Me.SecurityIDSIDToolStripMenuItem, Me.WindowsNTUserIDUSERIDToolStripMenuItem, Me.SelectedLanguageUSERLANGToolStripMenuItem, Me.WindowsUserIDWUSERIDToolStripMenuItem})
    Me.CurrentUserInformationToolStripMenuItem.Name = "CurrentUserInformationToolStripMenuItem"
    Me.CurrentUserInformationToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
    Me.CurrentUserInformationToolStripMenuItem.Text = "Current &User Information"
    '
    'CommentCOMMENTToolStripMenuItem
    '
    Me.CommentCOMMENTToolStripMenuItem.Name = "CommentCOMMENTToolStripMenuItem"
    Me.CommentCOMMENTToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
    Me.CommentCOMMENTToolStripMenuItem.Text = "Comment (@COMMENT)"
    '
    'FullNameFULLNAMEToolStripMenuItem
    '
    Me.FullNameFULLNAMEToolStripMenuItem.Name = "FullNameFULLNAMEToolStripMenuItem"
    Me.FullNameFULLNAMEToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
    Me.FullNameFULLNAMEToolStripMenuItem.Text = "Full Name (@FULLNAME)"
    '
    'PrimaryGroupPRIMARYGROUPToolStripMenuItem
    '
    Me.PrimaryGroupPRIMARYGROUPToolStripMenuItem.Name = "PrimaryGroupPRIMARYGROUPToolStripMenuItem"
    Me.PrimaryGroupPRIMARYGROUPToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
    Me.PrimaryGroupPRIMARYGROUPToolStripMenuItem.Text = "Primary Group (@PRIMARYGROUP)"
    '
    'PrivilegeLevelPRIVToolStripMenuItem
    '
    Me.PrivilegeLevelPRIVToolStripMenuItem.Name = "PrivilegeLevelPRIVToolStripMenuItem"
    Me.PrivilegeLevelPRIVToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
    Me.PrivilegeLevelPRIVToolStripMenuItem.Text = "Privilege Level (@PRIV)"
    '
    'SecurityIDSIDToolStripMenuItem
    '
    Me.SecurityIDSIDToolStripMenuItem.Name = "SecurityIDSIDToolStripMenuItem"
    Me.SecurityIDSIDToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
    Me.SecurityIDSIDToolStripMenuItem.Text = "Security ID (@SID)"
    '
    'WindowsNTUserIDUSERIDToolStripMenuItem
    '
    Me.WindowsNTUserIDUSERIDToolStripMenuItem.Name = "WindowsNTUserIDUSERIDToolStripMenuItem"
    Me.WindowsNTUserIDUSERIDToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
    Me.WindowsNTUserIDUSERIDToolStripMenuItem.Text = "Windows NT User ID (@USERID)"
    '
    'SelectedLanguageUSERLANGToolStripMenuItem
    '
    Me.SelectedLanguageUSERLANGToolStripMenuItem.Name = "SelectedLanguageUSERLANGToolStripMenuItem"
    Me.SelectedLanguageUSERLANGToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
    Me.SelectedLanguageUSERLANGToolStripMenuItem.Text = "Selected Language (@USERLANG)"
    '
    'WindowsUserIDWUSERIDToolStripMenuItem
    '
    Me.WindowsUserIDWUSERIDToolStripMenuItem.Name = "WindowsUserIDWUSERIDToolStripMenuItem"
    Me.WindowsUserIDWUSERIDToolStripMenuItem.Size = New System.Drawing.Size(252, 22)
    Me.WindowsUserIDWUSERIDToolStripMenuItem.Text = "Windows User ID (@WUSERID)"
    '
    'ToolStripSeparator22
    '
    Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
    Me.ToolStripSeparator22.Size = New System.Drawing.Size(186, 6)
    '
    'InsertWizardsToolStripMenuItem
    '
    Me.InsertWizardsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DriveMappingToolStripMenuItem, Me.LoginBannerToolStripMenuItem, Me.MessageBoxToolStripMenuItem, Me.RegistryAccessToolStripMenuItem, Me.ScriptHeaderToolStripMenuItem})
    Me.InsertWizardsToolStripMenuItem.Name = "InsertWizardsToolStripMenuItem"
    Me.InsertWizardsToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
    Me.InsertWizardsToolStripMenuItem.Text = "Insert &Wizards"
    '
    'DriveMappingToolStripMenuItem
    '
    Me.DriveMappingToolStripMenuItem.Name = "DriveMappingToolStripMenuItem"
    Me.DriveMappingToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
    Me.DriveMappingToolStripMenuItem.Text = "&Drive Mapping..."
    '
    'LoginBannerToolStripMenuItem
    '
    Me.LoginBannerToolStripMenuItem.Name = "LoginBannerToolStripMenuItem"
    Me.LoginBannerToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
    Me.LoginBannerToolStripMenuItem.Text = "&Login Banner..."
    '
    'MessageBoxToolStripMenuItem
    '
    Me.MessageBoxToolStripMenuItem.Name = "MessageBoxToolStripMenuItem"
    Me.MessageBoxToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
    Me.MessageBoxToolStripMenuItem.Text = "&Message Box..."
    '
    'RegistryAccessToolStripMenuItem
    '
    Me.RegistryAccessToolStripMenuItem.Name = "RegistryAccessToolStripMenuItem"
    Me.RegistryAccessToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
    Me.RegistryAccessToolStripMenuItem.Text = "&Registry Access..."
    '
    'ScriptHeaderToolStripMenuItem
    '
    Me.ScriptHeaderToolStripMenuItem.Name = "ScriptHeaderToolStripMenuItem"
    Me.ScriptHeaderToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
    Me.ScriptHeaderToolStripMenuItem.Text = "&Script Header..."
    '
    'ToolStripSeparator23
    '
    Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
    Me.ToolStripSeparator23.Size = New System.Drawing.Size(186, 6)
    '
    'TodaysDateTimeToolStripMenuItem
    '
    Me.TodaysDateTimeToolStripMenuItem.Name = "TodaysDateTimeToolStripMenuItem"
    Me.TodaysDateTimeToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
    Me.TodaysDateTimeToolStripMenuItem.Text = "Today's &Date/Time"
    '
    'TextFromAFileToolStripMenuItem
    '
    Me.TextFromAFileToolStripMenuItem.Name = "TextFromAFileToolStripMenuItem"
    Me.TextFromAFileToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
    Me.TextFromAFileToolStripMenuItem.Text = "&Text From a File..."
    '
    'ToolsToolStripMenuItem
    '
    Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DisplayLineNumbersToolStripMenuItem, Me.WordWrapToolStripMenuItem, Me.ToolStripSeparator15, Me.OptionsToolStripMenuItem})
    Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
    Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
    Me.ToolsToolStripMenuItem.Text = "&Tools"
    '
    'DisplayLineNumbersToolStripMenuItem
    '
    Me.DisplayLineNumbersToolStripMenuItem.Name = "DisplayLineNumbersToolStripMenuItem"
    Me.DisplayLineNumbersToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
    Me.DisplayLineNumbersToolStripMenuItem.Text = "Display &Line Numbers"
    '
    'WordWrapToolStripMenuItem
    '
    Me.WordWrapToolStripMenuItem.Name = "WordWrapToolStripMenuItem"
    Me.WordWrapToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
    Me.WordWrapToolStripMenuItem.Text = "&Word Wrap"
    '
    'ToolStripSeparator15
    '
    Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
    Me.ToolStripSeparator15.Size = New System.Drawing.Size(193, 6)
    '
    'OptionsToolStripMenuItem
    '
    Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
    Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(196, 22)
    Me.OptionsToolStripMenuItem.Text = "&Options..."
    '
    'HelpToolStripMenuItem
    '
    Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsToolStripMenuItem, Me.TipOfTheDayToolStripMenuItem, Me.ToolStripSeparator13, Me.SubmitBugOrFeedbackToolStripMenuItem, Me.MakeADonationToolStripMenuItem, Me.ToolStripSeparator14, Me.AboutKixtarterToolStripMenuItem})
    Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
    Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
    Me.HelpToolStripMenuItem.Text = "&Help"
    '
    'ContentsToolStripMenuItem
    '
    Me.ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
    Me.ContentsToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
    Me.ContentsToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
    Me.ContentsToolStripMenuItem.Text = "&Contents..."
    '
    'TipOfTheDayToolStripMenuItem
    '
    Me.TipOfTheDayToolStripMenuItem.Name = "TipOfTheDayToolStripMenuItem"
    Me.TipOfTheDayToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
    Me.TipOfTheDayToolStripMenuItem.Text = "&Tip of the Day..."
    '
    'ToolStripSeparator13
    '
    Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
    Me.ToolStripSeparator13.Size = New System.Drawing.Size(224, 6)
    '
    'SubmitBugOrFeedbackToolStripMenuItem
    '
    Me.SubmitBugOrFeedbackToolStripMenuItem.Name = "SubmitBugOrFeedbackToolStripMenuItem"
    Me.SubmitBugOrFeedbackToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
    Me.SubmitBugOrFeedbackToolStripMenuItem.Text = "&Submit Bug or Feedback..."
    '
    'MakeADonationToolStripMenuItem
    '
    Me.MakeADonationToolStripMenuItem.Name = "MakeADonationToolStripMenuItem"
    Me.MakeADonationToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
    Me.MakeADonationToolStripMenuItem.Text = "Make a &Donation..."
    '
    'ToolStripSeparator14
    '
    Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
    Me.ToolStripSeparator14.Size = New System.Drawing.Size(224, 6)
    '
    'AboutKixtarterToolStripMenuItem
    '
    Me.AboutKixtarterToolStripMenuItem.Name = "AboutKixtarterToolStripMenuItem"
    Me.AboutKixtarterToolStripMenuItem.Size = New System.Drawing.Size(227, 22)
    Me.AboutKixtarterToolStripMenuItem.Text = "&About Kixtarter..."
    '
    'ToolbarOnMainForm
    '
    Me.ToolbarOnMainForm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripButton, Me.OpenToolStripButton, Me.SaveToolStripButton, Me.ToolStripSeparator1, Me.CutToolStripButton, Me.CopyToolStripButton, Me.PasteToolStripButton, Me.ToolStripSeparator2, Me.FindToolStripButton, Me.ToolStripSeparator3, Me.UndoToolStripButton, Me.RedoToolStripButton, Me.ToolStripSeparator4, Me.IndentToolStripButton, Me.OutdentToolStripButton, Me.ToolStripSeparator5, Me.CommentToolStripButton, Me.UncommentToolStripButton, Me.LineColumnToolStripLabel, Me.ToolStripLabel2, Me.GoToLineNumberToolStripTextBox, Me.ToolStripLabel1, Me.FindToolStripTextBox, Me.FindNextToolStripButton})
    Me.ToolbarOnMainForm.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
    Me.ToolbarOnMainForm.Location = New System.Drawing.Point(0, 24)
    Me.ToolbarOnMainForm.Name = "ToolbarOnMainForm"
    Me.ToolbarOnMainForm.Size = New System.Drawing.Size(792, 25)
    Me.ToolbarOnMainForm.TabIndex = 1
    Me.ToolbarOnMainForm.Text = "Toolbar"
    '
    'NewToolStripButton
    '
    Me.NewToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
    Me.NewToolStripButton.Name = "NewToolStripButton"
    Me.NewToolStripButton.Size = New System.Drawing.Size(29, 22)
    Me.NewToolStripButton.Text = "New"
    Me.NewToolStripButton.ToolTipText = "New script (Ctrl+N)"
    '
    'OpenToolStripButton
    '
    Me.OpenToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
    Me.OpenToolStripButton.Name = "OpenToolStripButton"
    Me.OpenToolStripButton.Size = New System.Drawing.Size(36, 22)
    Me.OpenToolStripButton.Text = "Open"
    Me.OpenToolStripButton.ToolTipText = "Open a script (Ctrl+O)"
    '
    'SaveToolStripButton
    '
    Me.SaveToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
    Me.SaveToolStripButton.Name = "SaveToolStripButton"
    Me.SaveToolStripButton.Size = New System.Drawing.Size(36, 22)
    Me.SaveToolStripButton.Text = "Save"
    Me.SaveToolStripButton.ToolTipText = "Save the script (Ctrl+S)"
    '
    'ToolStripSeparator1
    '
    Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
    Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
    '
    'CutToolStripButton
    '
    Me.CutToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
    Me.CutToolStripButton.Name = "CutToolStripButton"
    Me.CutToolStripButton.Size = New System.Drawing.Size(29, 22)
    Me.CutToolStripButton.Text = "Cut"
    Me.CutToolStripButton.ToolTipText = "Cut (Ctrl+X)"
    '
    'CopyToolStripButton
    '
    Me.CopyToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
    Me.CopyToolStripButton.Name = "CopyToolStripButton"
    Me.CopyToolStripButton.Size = New System.Drawing.Size(36, 22)
    Me.CopyToolStripButton.Text = "Copy"
    Me.CopyToolStripButton.ToolTipText = "Copy (Ctrl+C)"
    '
    'PasteToolStripButton
    '
    Me.PasteToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
    Me.PasteToolStripButton.Name = "PasteToolStripButton"
    Me.PasteToolStripButton.Size = New System.Drawing.Size(43, 22)
    Me.PasteToolStripButton.Text = "Paste"
    Me.PasteToolStripButton.ToolTipText = "Paste (Ctrl+V)"
    '
    'ToolStripSeparator2
    '
    Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
    Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
    '
    'FindToolStripButton
    '
    Me.FindToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
    Me.FindToolStripButton.Name = "FindToolStripButton"
    Me.FindToolStripButton.Size = New System.Drawing.Size(36, 22)
    Me.FindToolStripButton.Text = "Find"
    Me.FindToolStripButton.ToolTipText = "Find and replace (Ctrl+F)"
    '
    'ToolStripSeparator3
    '
    Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
    Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
    '
    'UndoToolStripButton
    '
    Me.UndoToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
    Me.UndoToolStripButton.Name = "UndoToolStripButton"
    Me.UndoToolStripButton.Size = New System.Drawing.Size(36, 22)
    Me.UndoToolStripButton.Text = "Undo"
    Me.UndoToolStripButton.ToolTipText = "Undo"
    '
    'RedoToolStripButton
    '
    Me.RedoToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
    Me.RedoToolStripButton.Name = "RedoToolStripButton"
    Me.RedoToolStripButton.Size = New System.Drawing.Size(36, 22)
    Me.RedoToolStripButton.Text = "Redo"
    Me.RedoToolStripButton.ToolTipText = "Redo"
    '
    'ToolStripSeparator4
    '
    Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
    Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
    '
    'IndentToolStripButton
    '
    Me.IndentToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
    Me.IndentToolStripButton.Name = "IndentToolStripButton"
    Me.IndentToolStripButton.Size = New System.Drawing.Size(50, 22)
    Me.IndentToolStripButton.Text = "Indent"
    Me.IndentToolStripButton.ToolTipText = "Indent the selected lines"
    '
    'OutdentToolStripButton
    '
    Me.OutdentToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
    Me.OutdentToolStripButton.Name = "OutdentToolStripButton"
    Me.OutdentToolStripButton.Size = New System.Drawing.Size(57, 22)
    Me.OutdentToolStripButton.Text = "Outdent"
    Me.OutdentToolStripButton.ToolTipText = "Outdent the selected lines"
    '
    'ToolStripSeparator5
    '
    Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
    Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
    '
    'CommentToolStripButton
    '
    Me.CommentToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
    Me.CommentToolStripButton.Name = "CommentToolStripButton"
    Me.CommentToolStripButton.Size = New System.Drawing.Size(57, 22)
    Me.CommentToolStripButton.Text = "Comment"
    Me.CommentToolStripButton.ToolTipText = "Comment out the selected lines"
    '
    'UncommentToolStripButton
    '
    Me.UncommentToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
    Me.UncommentToolStripButton.Name = "UncommentToolStripButton"
    Me.UncommentToolStripButton.Size = New System.Drawing.Size(71, 22)
    Me.UncommentToolStripButton.Text = "Uncomment"
    Me.UncommentToolStripButton.ToolTipText = "Uncomment the selected lines"
    '
    'LineColumnToolStripLabel
    '
    Me.LineColumnToolStripLabel.AutoSize = False
    Me.LineColumnToolStripLabel.Name = "LineColumnToolStripLabel"
    Me.LineColumnToolStripLabel.Size = New System.Drawing.Size(110, 22)
    Me.LineColumnToolStripLabel.Text = "Ln 0, Col 0"
    Me.LineColumnToolStripLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.LineColumnToolStripLabel.ToolTipText = "Line and column of the cursor"
    '
    'ToolStripLabel2
    '
    Me.ToolStripLabel2.Name = "ToolStripLabel2"
    Me.ToolStripLabel2.Size = New System.Drawing.Size(85, 22)
    Me.ToolStripLabel2.Text = "Go To Line:"
    '
    'GoToLineNumberToolStripTextBox
    '
    Me.GoToLineNumberToolStripTextBox.Enabled = False
    Me.GoToLineNumberToolStripTextBox.MaxLength = 7
    Me.GoToLineNumberToolStripTextBox.Name = "GoToLineNumberToolStripTextBox"
    Me.GoToLineNumberToolStripTextBox.AutoSize = False
    Me.GoToLineNumberToolStripTextBox.Size = New System.Drawing.Size(50, 25)
    Me.GoToLineNumberToolStripTextBox.ToolTipText = "Enter the line number to jump to"
    '
    'ToolStripLabel1
    '
    Me.ToolStripLabel1.Name = "ToolStripLabel1"
    Me.ToolStripLabel1.Size = New System.Drawing.Size(85, 22)
    Me.ToolStripLabel1.Text = "Quick Find:"
    '
    'FindToolStripTextBox
    '
    Me.FindToolStripTextBox.Enabled = False
    Me.FindToolStripTextBox.Name = "FindToolStripTextBox"
    Me.FindToolStripTextBox.AutoSize = False
    Me.FindToolStripTextBox.Size = New System.Drawing.Size(120, 25)
    Me.FindToolStripTextBox.ToolTipText = "Type the text to find and press Enter"
    '
    'FindNextToolStripButton
    '
    Me.FindNextToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
    Me.FindNextToolStripButton.Name = "FindNextToolStripButton"
    Me.FindNextToolStripButton.Size = New System.Drawing.Size(71, 22)
    Me.FindNextToolStripButton.Text = "Find Next"
    Me.FindNextToolStripButton.ToolTipText = "Find the next match of the quick find text"
    '
    'StatusStriponFormMain
    '
    Me.StatusStriponFormMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileName, Me.CapsLockIndicator, Me.NumberLockIndicator, Me.OverwriteIndicator, Me.CurrentDate, Me.FileStatus})
    Me.StatusStriponFormMain.Location = New System.Drawing.Point(0, 544)
    Me.StatusStriponFormMain.Name = "StatusStriponFormMain"
    Me.StatusStriponFormMain.Size = New System.Drawing.Size(792, 22)
    Me.StatusStriponFormMain.TabIndex = 3
    Me.StatusStriponFormMain.Text = "StatusStrip"
    '
    'FileName
    '
    Me.FileName.Name = "FileName"
    Me.FileName.Size = New System.Drawing.Size(477, 17)
    Me.FileName.Spring = True
    Me.FileName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'CapsLockIndicator
    '
    Me.CapsLockIndicator.AutoSize = False
    Me.CapsLockIndicator.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
    Me.CapsLockIndicator.Name = "CapsLockIndicator"
    Me.CapsLockIndicator.Size = New System.Drawing.Size(40, 17)
    Me.CapsLockIndicator.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'NumberLockIndicator
    '
    Me.NumberLockIndicator.AutoSize = False
    Me.NumberLockIndicator.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
    Me.NumberLockIndicator.Name = "NumberLockIndicator"
    Me.NumberLockIndicator.Size = New System.Drawing.Size(40, 17)
    Me.NumberLockIndicator.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'OverwriteIndicator
    '
    Me.OverwriteIndicator.AutoSize = False
    Me.OverwriteIndicator.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
    Me.OverwriteIndicator.Name = "OverwriteIndicator"
    Me.OverwriteIndicator.Size = New System.Drawing.Size(40, 17)
    Me.OverwriteIndicator.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'CurrentDate
    '
    Me.CurrentDate.AutoSize = False
    Me.CurrentDate.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
    Me.CurrentDate.Name = "CurrentDate"
    Me.CurrentDate.Size = New System.Drawing.Size(100, 17)
    Me.CurrentDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'FileStatus
    '
    Me.FileStatus.AutoSize = False
    Me.FileStatus.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
    Me.FileStatus.Name = "FileStatus"
    Me.FileStatus.Size = New System.Drawing.Size(140, 17)
    Me.FileStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'ContextMenuStripForRichTextBox
    '
    Me.ContextMenuStripForRichTextBox.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContextMenuUndoToolStripMenuItem, Me.ToolStripSeparator6, Me.ContextMenuCutToolStripMenuItem, Me.ContextMenuCopyToolStripMenuItem, Me.ContextMenuCopyAsToolStripMenuItem, Me.ContextMenuPasteToolStripMenuItem, Me.ToolStripSeparator7, Me.ContextMenuSelectAllToolStripMenuItem})
    Me.ContextMenuStripForRichTextBox.Name = "ContextMenuStripForRichTextBox"
    Me.ContextMenuStripForRichTextBox.Size = New System.Drawing.Size(153, 148)
    '
    'ContextMenuUndoToolStripMenuItem
    '
    Me.ContextMenuUndoToolStripMenuItem.Name = "ContextMenuUndoToolStripMenuItem"
    Me.ContextMenuUndoToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
    Me.ContextMenuUndoToolStripMenuItem.Text = "&Undo"
    '
    'ToolStripSeparator6
    '
    Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
    Me.ToolStripSeparator6.Size = New System.Drawing.Size(130, 6)
    '
    'ContextMenuCutToolStripMenuItem
    '
    Me.ContextMenuCutToolStripMenuItem.Name = "ContextMenuCutToolStripMenuItem"
    Me.ContextMenuCutToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
    Me.ContextMenuCutToolStripMenuItem.Text = "Cu&t"
    '
    'ContextMenuCopyToolStripMenuItem
    '
    Me.ContextMenuCopyToolStripMenuItem.Name = "ContextMenuCopyToolStripMenuItem"
    Me.ContextMenuCopyToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
    Me.ContextMenuCopyToolStripMenuItem.Text = "&Copy"
    '
    'ContextMenuCopyAsToolStripMenuItem
    '
    Me.ContextMenuCopyAsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContextMenuHTMLToolStripMenuItem, Me.ContextMenuPlainTextToolStripMenuItem})
    Me.ContextMenuCopyAsToolStripMenuItem.Name = "ContextMenuCopyAsToolStripMenuItem"
    Me.ContextMenuCopyAsToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
    Me.ContextMenuCopyAsToolStripMenuItem.Text = "Cop&y As"
    '
    'ContextMenuHTMLToolStripMenuItem
    '
    Me.ContextMenuHTMLToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContextMenuStraightHTMLToolStripMenuItem, Me.ContextMenuSingleCelledTableToolStripMenuItem})
    Me.ContextMenuHTMLToolStripMenuItem.Name = "ContextMenuHTMLToolStripMenuItem"
    Me.ContextMenuHTMLToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
    Me.ContextMenuHTMLToolStripMenuItem.Text = "&HTML"
    '
    'ContextMenuStraightHTMLToolStripMenuItem
    '
    Me.ContextMenuStraightHTMLToolStripMenuItem.Name = "ContextMenuStraightHTMLToolStripMenuItem"
    Me.ContextMenuStraightHTMLToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
    Me.ContextMenuStraightHTMLToolStripMenuItem.Text = "&Straight HTML"
    '
    'ContextMenuSingleCelledTableToolStripMenuItem
    '
    Me.ContextMenuSingleCelledTableToolStripMenuItem.Name = "ContextMenuSingleCelledTableToolStripMenuItem"
    Me.ContextMenuSingleCelledTableToolStripMenuItem.Size = New System.Drawing.Size(189, 22)
    Me.ContextMenuSingleCelledTableToolStripMenuItem.Text = "Single-&Celled Table"
    '
    'ContextMenuPlainTextToolStripMenuItem
    '
    Me.ContextMenuPlainTextToolStripMenuItem.Name = "ContextMenuPlainTextToolStripMenuItem"
    Me.ContextMenuPlainTextToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
    Me.ContextMenuPlainTextToolStripMenuItem.Text = "&Plain Text"
    '
    'ContextMenuPasteToolStripMenuItem
    '
    Me.ContextMenuPasteToolStripMenuItem.Name = "ContextMenuPasteToolStripMenuItem"
    Me.ContextMenuPasteToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
    Me.ContextMenuPasteToolStripMenuItem.Text = "&Paste"
    '
    'ToolStripSeparator7
    '
    Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
    Me.ToolStripSeparator7.Size = New System.Drawing.Size(130, 6)
    '
    'ContextMenuSelectAllToolStripMenuItem
    '
    Me.ContextMenuSelectAllToolStripMenuItem.Name = "ContextMenuSelectAllToolStripMenuItem"
    Me.ContextMenuSelectAllToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
    Me.ContextMenuSelectAllToolStripMenuItem.Text = "Select &All"
    '
    'Panel1
    '
    Me.Panel1.Controls.Add(Me.ScriptRichTextBox)
    Me.Panel1.Controls.Add(Me.myLineNumberingLabel)
    Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Panel1.Location = New System.Drawing.Point(0, 49)
    Me.Panel1.Name = "Panel1"
    Me.Panel1.Size = New System.Drawing.Size(792, 495)
    Me.Panel1.TabIndex = 2
    '
    'ScriptRichTextBox
    '
    Me.ScriptRichTextBox.AcceptsTab = True
    Me.ScriptRichTextBox.ContextMenuStrip = Me.ContextMenuStripForRichTextBox
    Me.ScriptRichTextBox.DetectUrls = False
    Me.ScriptRichTextBox.Dock = System.Windows.Forms.DockStyle.Fill
    Me.ScriptRichTextBox.Enabled = False
    Me.ScriptRichTextBox.HideSelection = False
    Me.ScriptRichTextBox.Location = New System.Drawing.Point(40, 0)
    Me.ScriptRichTextBox.Name = "ScriptRichTextBox"
    Me.ScriptRichTextBox.Size = New System.Drawing.Size(752, 495)
    Me.ScriptRichTextBox.TabIndex = 0
    Me.ScriptRichTextBox.Text = ""
    Me.ScriptRichTextBox.WordWrap = False
    '
    'myLineNumberingLabel
    '
    Me.myLineNumberingLabel.BackColor = System.Drawing.SystemColors.Control
    Me.myLineNumberingLabel.Dock = System.Windows.Forms.DockStyle.Left
    Me.myLineNumberingLabel.Enabled = False
    Me.myLineNumberingLabel.Location = New System.Drawing.Point(0, 0)
    Me.myLineNumberingLabel.Name = "myLineNumberingLabel"
    Me.myLineNumberingLabel.Padding = New System.Windows.Forms.Padding(0, 1, 2, 0)
    Me.myLineNumberingLabel.Size = New System.Drawing.Size(40, 495)
    Me.myLineNumberingLabel.TabIndex = 1
    Me.myLineNumberingLabel.Text = "1"
    Me.myLineNumberingLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
    Me.myLineNumberingLabel.Visible = False
    '
    'TimerForStatusBar
    '
    Me.TimerForStatusBar.Enabled = True
    Me.TimerForStatusBar.Interval = 1000
    '
    'MainForm
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(792, 566)
    Me.Controls.Add(Me.Panel1)
    Me.Controls.Add(Me.StatusStriponFormMain)
    Me.Controls.Add(Me.ToolbarOnMainForm)
    Me.Controls.Add(Me.MenuStriponMainForm)
    Me.MainMenuStrip = Me.MenuStriponMainForm
    Me.MinimumSize = New System.Drawing.Size(350, 140)
    Me.Name = "MainForm"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Kixtarter - KiXtart Script Editor"
    Me.MenuStriponMainForm.ResumeLayout(False)
    Me.MenuStriponMainForm.PerformLayout()
    Me.ToolbarOnMainForm.ResumeLayout(False)
    Me.ToolbarOnMainForm.PerformLayout()
    Me.StatusStriponFormMain.ResumeLayout(False)
    Me.StatusStriponFormMain.PerformLayout()
    Me.ContextMenuStripForRichTextBox.ResumeLayout(False)
    Me.Panel1.ResumeLayout(False)
    Me.ResumeLayout(False)
    Me.PerformLayout()
  End Sub

  Friend WithEvents TimerForStatusBar As System.Windows.Forms.Timer
  Friend WithEvents ToolbarOnMainForm As System.Windows.Forms.ToolStrip
  Friend WithEvents NewToolStripButton As System.Windows.Forms.ToolStripButton
  Friend WithEvents OpenToolStripButton As System.Windows.Forms.ToolStripButton
  Friend WithEvents SaveToolStripButton As System.Windows.Forms.ToolStripButton
  Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents CutToolStripButton As System.Windows.Forms.ToolStripButton
  Friend WithEvents CopyToolStripButton As System.Windows.Forms.ToolStripButton
  Friend WithEvents PasteToolStripButton As System.Windows.Forms.ToolStripButton
  Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents FindToolStripButton As System.Windows.Forms.ToolStripButton
  Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents UndoToolStripButton As System.Windows.Forms.ToolStripButton
  Friend WithEvents RedoToolStripButton As System.Windows.Forms.ToolStripButton
  Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents IndentToolStripButton As System.Windows.Forms.ToolStripButton
  Friend WithEvents OutdentToolStripButton As System.Windows.Forms.ToolStripButton
  Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents CommentToolStripButton As System.Windows.Forms.ToolStripButton
  Friend WithEvents UncommentToolStripButton As System.Windows.Forms.ToolStripButton
  Friend WithEvents LineColumnToolStripLabel As System.Windows.Forms.ToolStripLabel
  Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
  Friend WithEvents GoToLineNumberToolStripTextBox As System.Windows.Forms.ToolStripTextBox
  Friend WithEvents ContextMenuStripForRichTextBox As System.Windows.Forms.ContextMenuStrip
  Friend WithEvents ContextMenuUndoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents ContextMenuCutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ContextMenuCopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ContextMenuCopyAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ContextMenuHTMLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ContextMenuStraightHTMLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ContextMenuSingleCelledTableToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ContextMenuPlainTextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ContextMenuPasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents ContextMenuSelectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ToolTiponMainForm As System.Windows.Forms.ToolTip
  Friend WithEvents MenuStriponMainForm As System.Windows.Forms.MenuStrip
  Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents PropertiesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ExportFileAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents RichTextFormatrtfToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents WebPAgehtmhtmlToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents FavoritesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ChangeFavoritesDirectoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents FormatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents DebugToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents InsertToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ContentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents TipOfTheDayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents SubmitBugOrFeedbackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents MakeADonationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents AboutKixtarterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ClearMRUListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents DisplayLineNumbersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents WordWrapToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents UndoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents RedoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents CopyAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents HTMLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents StraightHTMLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents SingleCelledTableToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents PlainTextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ClearToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents SelectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents FindToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents FindNextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ReplaceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents GoToToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ManualRecolorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ToolStripSeparator18 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents IndentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents OutdentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents CommentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents UncommentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents RunScriptNormallyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents RunScriptInDebugModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents PretokenizeScriptToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ToolStripSeparator20 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents KiXtartRunOptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents RefreshGroupMembershipInfoCachefToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents InvisibleModeiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents PretokenizeOptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents PromptForAPassworduToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ToolStripSeparator21 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents DisplayDebugToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents CommandsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents FunctionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents MacrosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents InsertWizardsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ToolStripSeparator22 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents TodaysDateTimeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents TextFromAFileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents MessageBoxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents DriveMappingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents LoginBannerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ScriptHeaderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents RegistryAccessToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ToolStripSeparator23 As System.Windows.Forms.ToolStripSeparator
  Friend WithEvents StatusStriponFormMain As System.Windows.Forms.StatusStrip
  Friend WithEvents FileName As System.Windows.Forms.ToolStripStatusLabel
  Friend WithEvents CapsLockIndicator As System.Windows.Forms.ToolStripStatusLabel
  Friend WithEvents NumberLockIndicator As System.Windows.Forms.ToolStripStatusLabel
  Friend WithEvents OverwriteIndicator As System.Windows.Forms.ToolStripStatusLabel
  Friend WithEvents CurrentDate As System.Windows.Forms.ToolStripStatusLabel
  Friend WithEvents FileStatus As System.Windows.Forms.ToolStripStatusLabel
  Friend WithEvents Panel1 As System.Windows.Forms.Panel
  Friend WithEvents ScriptRichTextBox As EditorRichTextBox
  Friend WithEvents myLineNumberingLabel As System.Windows.Forms.Label
  Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
  Friend WithEvents FindToolStripTextBox As System.Windows.Forms.ToolStripTextBox
  Friend WithEvents RecentFilesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents LogonAndSessionInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents CurrentDirectoryCURDIRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents HomeDirectoryHOMEDIRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents DriveLetterOfHomeDirectoryHOMEDRIVEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ServerAndShareNameOfHomeDirectoryHOMESHRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents LongNameOfHomeDirectoryLONGHOMEDIRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents KiXtartInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ComputerInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents TimeAndDateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents CurrentUserInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents CarriageReturnAndLineFeedCRLFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents NumberOfActiveRASConnectionsRASToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents LogonDomainLDOMAINToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents DriveRedirectedToLogonserverLogondirLDRIVEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents LogonServerLSERVERToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents CurrentPasswordAgePWAGEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents MaximumPasswordAgeMAXPWAGEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents CurrentSessionIsOnATerminalServerTSSESSIONToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents CurrentProcessIsRunningOnTheWOW64SubsystemONWOW64ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents LastReturnCodeERRORToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents DescriptionOfLastErrorSERRORToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents DirectoryWhereKiXtartStartedSTARTDIRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents VersionOfKiXtartKIXToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents KXRPCServerBeingUsedRSERVERToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents DirectoryOfCurrentScriptSCRIPTDIRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents NameOfCurrentScriptSCRIPTNAMEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents IfKiXtartIsRunDuringTheLogonSequenceLOGONMODEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents AddressOfTheNetworkAdapterADDRESSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents IPAddressIPADDRESSxToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents TCPIPHostNameHOSTNAMEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ComputerNameWKSTAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents CPUNameCPUToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents CPUSpeedMHZToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents CSDInformationCSDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents DomainComputerBelongsToDOMAINToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents DirectoryOfNetworkSoftwareLANROOTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents VersionOfNetworkSoftwareLMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents WindowsNTVersionDOSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents OperatingSystemINWINToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents OSBuildNumberBUILDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents OSSuitePRODUCTSUITEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents OSTypePRODUCTTYPEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents OSLanguageSYSLANGToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents NameOfSiteInWhichSystemResidesSITEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents CurrentTimeTIMEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents CurrentDateDATEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents CurrentYearYEARToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents CurrentMillisecondsMSECSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents DayOfTheWeekDAYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents DayOfTheMonthMDAYNOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents DaysSinceSundayWDAYNOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents DaysSinceJanuary1stYDAYNOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents NameOfTheMonthMONTHToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents MonthsSinceJanuaryMONTHNOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents MillisecondsSinceSystemStartedTICKSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents FullNameFULLNAMEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents SelectedLanguageUSERLANGToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents SecurityIDSIDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents WindowsUserIDWUSERIDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents WindowsNTUserIDUSERIDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents PrimaryGroupPRIMARYGROUPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents PrivilegeLevelPRIVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents CommentCOMMENTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents DisplayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents FileSystemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents UserInputToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents VariablesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ProgramExecutionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents EnvironmentalVariablesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents OLEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents RegistryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents StringAndNumberManipulationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents KiXtartExecutionAndDisplayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents FileAndDirectoryInformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents WindowsAndPCManipulationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents WindowsEventLogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents CreateCookieCOOKIE1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents CreateObjectCREATEOBJECTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents GetObjectGETOBJECTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ImmediateIFIIFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents AmountOfSystemMemoryMEMORYSIZEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ListGroupsUserBelongsToENUMGROUPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ListLocalGroupsUserBelongsToENUMLOCALGROUPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ListTCPIPInformationOnLocalSystemENUMIPINFOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ExpandEnvironmentVariablesToPlainTextEXPANDENVIRONMENTVARSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents SendMessageToUserOnMachineSENDMESSAGEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents TranslateSecurityIDIntoANameSIDTONAMEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents DisplayAFileDISPLAYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents RunACommandAndContinueRUNToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents RunACommandAndWaitSHELLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents PlayMusicPLAYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents SynchronizeSystemClockSETTIMEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents LargeTextBIGToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ClearScreenCLSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ChangeTextColorCOLORToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents SmallTextSMALLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ConnectToShareUSEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents SystemBeepBEEPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ChangeDirectoryCDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents CopyAFileCOPYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents DeleteAFileDELToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents MakeADirectoryMDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents MoveAFileMOVEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents RemoveADirectoryRDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ChangeDriveGOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents GetACharacterFromTheKeyboardGETToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents GetALineOfCharactersGETSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents FlushKeyboardBufferFLUSHKBToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents DeclareAVariableDIMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents DeclareAGlobalVariableGLOBALToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents RedimensionAVariableREDIMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents AllowOrDisallowCancellingOfAScriptBREAKToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents EnableOrDisableDebugModeDEBUGToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents DoUntilLoopDOUNTILToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents RunAnotherScriptCALLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ExitTheCurrentScriptEXITToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ExecuteASubprocedureGOSUBToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ForEachLoopFOREACHNEXTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ForNextLoopFORNEXTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents FunctionProcedureFUNCTIONToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents JumpToASubprocedureGOTOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ConditionallyRunStatementsIFELSEENDIFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents IncludeCodeFromAnotherScriptINCLUDEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ReturnToCallingStatementRETURNToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents HaltScriptExecutionSLEEPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents SelectStatementSELECTCASEENDSELECTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents DoWhileLoopWHILELOOPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ExitKiXtartQUITToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ForCurrentUserSETToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ForKiXtartScriptSETLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ForLocalComputerSETMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents AddAPrinterADDPRINTERCONNECTIONToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents RemoveAPrinterDELPRINTERCONNECTIONToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents SetTheDefaultPrinterSETDEFAULTPRINTERToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents AddAProgramGroupADDPROGRAMGROUPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents RemoveAProgramGroupDELPROGRAMGROUPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents DisplayAnExistingProgramGroupSHOWPROGRAMGROUPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents AddAnItemToAProgramGroupADDPROGRAMITEMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents DeleteAnItemFromAProgramGroupDELPROGRAMITEMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ChangePCPowerStateSETSYSTEMSTATEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents LogoffUserLOGOFFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents BackupEventLogBACKUPEVENTLOGToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ClearEventLogCLEAREVENTLOGToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents LogAEventLOGEVENTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents MoveCursorToACertainPositionATToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents CompareDateAndTimeOfTwoFilesCOMPAREFILETIMESToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents GetListOfFilesInADirectoryDIRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents CheckIfAFileExistsEXISTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ReturnFirstAvailableFileHandleFREEFILEHANDLEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents DiskSpaceAvailableGETDISKSPACEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents AttributesOfAFileGETFILEATTRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents SetAttributesOnAFileSETFILEATTRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents SizeOfAFileGETFILESIZEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents DateAndTimeInformationOfAFileGETFILETIMEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents VersionOfAFileGETFILEVERSIONToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ReadALineFromAFileREADLINEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents WriteALineToAFileWRITELINEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ReadALineFromAProfileStringREADPROFILESTRINGToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents WriteALineToAProfileStringWRITEPROFILESTRINGToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ShutdownComputerSHUTDOWNToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents DrawABoxBOXToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents OpenAFileOPENToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents CloseAFileCLOSEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ExecuteAPieceOfKiXtartCodeEXECUTEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents CheckForKeyboardInputKBHITToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents CheckIfAVariableWasDeclaredISDECLAREDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents DisplayAMessageBoxMESSAGEBOXToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents RedirectScreenOutputToAFileREDIRECTOUTPUTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ChangeDisplayOfKiXtartWindowSETCONSOLEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents SetTheTitleOfTheCurrentConsoleSETTITLEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ConvertToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents StringsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents NumbersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents InsertASpecialCharacterCHRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents SearchAnArrayForAnExpressionASCANToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents GetLargestSubscriptOfAnArrayUBOUNDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents GetNumericTypeOfVariableVARTYPEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents GetDescriptionOfTypeOfVariableVARTYPENAMEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents AnExpressionToDoubleCDBLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents AnExpressionToIntegerCINTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents AnExpressionToStringCSTRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents AStringToLowercaseLCASEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents AStringToUppercaseUCASEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ADecimalToHexadecimalDECTOHEXToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents AFractionToIntegerRoundedUpFIXToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents AFractionToIntegerRoundedDownINTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents SplitAStringIntoAArraySPLITToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ASCIICodeOfACharacterASCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents JoinStringsInArrayJOINToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents LengthOfAStringLENToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents CharactersFromLeftOfStringLEFTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents CharactersFromRightOfStringRIGHTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents StripLeadingSpacesFromStringLTRIMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents StripTrailingSpacesFromStringRTRIMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents StripLeadingAndTrailingSpacesFromStringTRIMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ValueOfAStringVALToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents GetPartOfAStringSUBSTRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents FindAStringINSTRToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents CallFunctionOLECALLFUNCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents CallProcedureOLECALLPROCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents AddKeyADDKEYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents SaveKeySAVEKEYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents DeleteKeyDELKEYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents DeleteValueDELVALUEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents DeleteKeyAndSubkeysDELTREEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents EnumerateKeyENUMKEYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents GetKeyNameENUMVALUEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents CheckIfKeyExistsEXISTKEYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents CheckIfKeyExistsKEYEXISTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents LoadHiveLOADHIVEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents UnloadHiveUNLOADHIVEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents LoadKeyLOADKEYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ReadTypeREADTYPEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ReadValueREADVALUEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents WriteValueWRITEVALUEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents FindAStringInReverseINSTRREVToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents AbsoluteValueOfANumberABSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents RoundANumberToXDecimalPlacesROUNDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ReturnARandomNumberRNDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ReturnASeededRandomNumberSRNDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents FormatANumberFORMATNUMBERToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents CreateObjectOLECREATEOBJECTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents EnumerateObjectOLEENUMOBJECTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents GetObjectOLEGETOBJECTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents GetPropertyOLEGETPROPERTYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents GetSubObjectOLEGETSUBOBJECTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents PutPropertyOLEPUTPROPERTYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents ReleaseObjectOLERELEASEOBJECTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents SetWallpaperSETWALLPAPERToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents GetCommandLineQueueGETCOMMANDLINEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents SetKiXtartOptionsSETOPTIONSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
  Friend WithEvents FindNextToolStripButton As System.Windows.Forms.ToolStripButton

End Class
