Imports System.Globalization
Imports System.ComponentModel

#Region "Called by Main | General"
Module GeneralFunctionsModule

    '-GLOBAL VARIABLES/OBJECTS-------------------------------------------------------------------------------------------------

    Friend gCommentsColor As Color
    Friend gCommandsColor As Color
    Friend gFunctionsColor As Color
    Friend gMacrosColor As Color
    Friend gVariablesColor As Color
    Friend gStringsColor As Color
    Friend gOperatorsColor As Color

    Friend NormalRichTextFont As Font

    Friend ConvertCommandsAndFunctionsBoolean As Boolean = True

    Friend ItalicizeCommentsBoolean As Boolean = True

    Friend IndentCharacterString As String = vbTab

    Friend SaveFileDialogFilenameString As String = ""

    'Document properties/objects
    Friend CurrentFileString As String = ""

    Friend CompatibilityVersionInteger As Integer

    Friend ConvertMacrosBoolean As Boolean

    Friend AutoNestBoolean As Boolean
    Friend RestoreToDefaultsBoolean As Boolean
    Friend DocumentChangedBoolean As Boolean
    Friend RecoloringBoolean As Boolean

    'IsProcessingTextBoolean used to determine whether or not text manipulation is currently occuring
    Friend IsProcessingTextBoolean As Boolean

    Friend InsertTextString As String = ""

    Friend IsDragDropBoolean As Boolean

    Friend myDebugInfo As String = ""

    'HandleKeypressBoolean is used as a flag to bypass sending a character back to RichTextBox script via Handle_Keypress Sub
    Friend HandleKeypressBoolean As Boolean

    Friend PassedCommandString As String = ""

    Friend IsReplaceBoolean As Boolean

    Friend myCurrentCulture As CultureInfo = CultureInfo.CurrentCulture
    Friend myDTFI As DateTimeFormatInfo = myCurrentCulture.DateTimeFormat

    'Run modes for RunScript: in debug mode KiXtart is given -d
    Friend Const RunNormalEnum As Short = 0
    Friend Const RunInDebugEnum As Short = 1

    ''' <summary>
    ''' Copies the saved colours into the globals. Run it again after the settings change, or
    ''' highlighting keeps the old colours.
    ''' </summary>
    Friend Sub SetupColorCoding()
        'Set color coding, etc
        gCommentsColor = My.Settings.ColorComments
        gCommandsColor = My.Settings.ColorCommands
        gFunctionsColor = My.Settings.ColorFunctions
        gMacrosColor = My.Settings.ColorMacros
        gVariablesColor = My.Settings.ColorVariables
        gStringsColor = My.Settings.ColorStrings
        gOperatorsColor = My.Settings.ColorOperators

        ItalicizeCommentsBoolean = My.Settings.FormattingItalicizeComments
    End Sub

    ''' <summary>
    ''' Blocks the calling thread until the interpreter exits. Every path ends with the "Finished"
    ''' line, so the result is never empty.
    ''' </summary>
    Friend Function RunCommandInConsole(ByVal strScriptCommand As String) As String

        'returns a string containing either an error message or some useful
        Dim myProcess As New System.Diagnostics.Process()
        Dim myResponse As String = ""

        Try
            ' The callers join the program and its arguments with a quote, as in
            ' C:\k\kix32.exe" "C:\s\a.kix" -f; the part before the first quote is the program and the
            ' rest its arguments, closed with a quote when they hold an odd number of them.
            Dim commandParts As String() = strScriptCommand.Split(""""c)
            myProcess.StartInfo.FileName = commandParts(0)
            myProcess.StartInfo.Arguments = Mid(strScriptCommand, Len(commandParts(0)) + 2) & If(commandParts.Length Mod 2 = 1 And commandParts.Length > 1, """", "")
            ' With shell execute off, the file is started directly and no file association is
            ' used.
            myProcess.StartInfo.UseShellExecute = False
            myProcess.EnableRaisingEvents = True
            myProcess.Start()

            myProcess.WaitForExit()

            ' Only -1 and 0 have their own meaning; any other exit code is reported as an error.
            Select Case myProcess.ExitCode
                Case -1
                    myResponse = myResponse & "- Debugging was stopped by the user." & vbCrLf

                Case 0
                    myResponse = myResponse & "- KiXtart exited normally." & vbCrLf

                Case Else
                    myResponse = myResponse & "- KiXtart exited with a error." & vbCrLf

            End Select

        Catch myWinError As Win32Exception
            Dim ERROR_FILE_NOT_FOUND As Integer = 2
            Dim ERROR_ACCESS_DENIED As Integer = 5
            Select Case myWinError.NativeErrorCode
                Case ERROR_FILE_NOT_FOUND
                    myResponse = myResponse & "- I could not find KiXtart in the location specified!" & vbCrLf

                Case ERROR_ACCESS_DENIED
                    myResponse = myResponse & "- I do not have permission to run KiXtart on this system!" & vbCrLf

                Case Else
                    myResponse = myResponse & "- I encountered a unknown error trying to execute KiXtart." & vbCrLf

            End Select
        End Try
        myResponse = myResponse & "- Finished executing KiXtart." & vbCrLf

        myProcess.Close()

        Return myResponse

    End Function

    ''' <summary>
    ''' LockWindowUpdate locks one window at a time, and passing 0 unlocks it. Every True call must
    ''' be paired with a False call, or the screen stops repainting.
    ''' </summary>
    Friend Sub LockWindow(ByVal bLock As Boolean)
        If bLock Then
            UnsafeNativeMethods.LockWindowUpdate(UnsafeNativeMethods.GetDesktopWindow())
        Else
            UnsafeNativeMethods.LockWindowUpdate(0)
        End If
    End Sub
End Module
#End Region
