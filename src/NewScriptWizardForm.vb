''' <summary>
''' Builds a text header for a new script from details and options the user enters in this form. On
''' load, the option check boxes, the date and, if enabled, the author are filled in from
''' My.Settings. The enter button joins a banner of semicolon comment lines with optional SETOPTION
''' and BREAK lines, stores the result in Header, copies the name into ScriptName and closes the
''' form. The cancel button closes the form without setting Header or ScriptName, and sets
''' CancelClicked only when RTBEnabled is false. Callers read these properties after the form
''' closes.
''' </summary>
Public Class NewScriptWizardForm

    Public Property RTBEnabled As Boolean

    Public Property CancelClicked As Boolean

    Public Property Header As String

    Public Property ScriptName As String

    Private Sub ButtonCancelForm_Click(eventSender As Object, eventArgs As EventArgs) Handles ButtonCancelForm.Click
        ' When RTBEnabled is true, CancelClicked keeps whatever value it already had.
        If Not RTBEnabled Then
            CancelClicked = True
        End If

        Close()
    End Sub

    Private Sub ButtonEnterNewWizardInfo_Click(eventSender As Object, eventArgs As EventArgs) Handles ButtonEnterNewWizardInfo.Click
        Dim Description As String
        Dim ScriptOptions As String = ""

        If cbSOASCII.Checked Then
            ScriptOptions = ScriptOptions & "$SO=SETOPTION(""ASCII"", ""ON"")" & vbCrLf
        End If
        If cbSOCaseSensitive.Checked Then
            ScriptOptions = ScriptOptions & "$SO=SETOPTION(""CaseSensitive"", ""ON"")" & vbCrLf
        End If
        If cbSODisableDebugging.Checked Then
            ScriptOptions = ScriptOptions & "$SO=SETOPTION(""DisableDebugging"", ""ON"")" & vbCrLf
        End If
        If cbSOExplicit.Checked Then
            ScriptOptions = ScriptOptions & "$SO=SETOPTION(""Explicit"", ""ON"")" & vbCrLf
        End If
        If cbSOHideCursor.Checked Then
            ScriptOptions = ScriptOptions & "$SO=SETOPTION(""HideCursor"", ""ON"")" & vbCrLf
        End If
        If cbSONoMacrosInStrings.Checked Then
            ScriptOptions = ScriptOptions & "$SO=SETOPTION(""NoMacrosInStrings"", ""ON"")" & vbCrLf
        End If
        If cbSONoVarsInStrings.Checked Then
            ScriptOptions = ScriptOptions & "$SO=SETOPTION(""NoVarsInStrings"", ""ON"")" & vbCrLf
        End If
        If cbSOWrapAtEOL.Checked Then
            ScriptOptions = ScriptOptions & "$SO=SETOPTION(""WrapAtEOL"", ""ON"")" & vbCrLf
        End If
        ' Unchecking the assign option strips every "$SO=" prefix, leaving bare SETOPTION calls.
        ' BREAK ON is added after this step and never had the prefix.
        If Not cbSOAssignVarSO.Checked Then
            ScriptOptions = Replace(ScriptOptions, "$SO=", "")
        End If
        If cbBreak.Checked Then
            ScriptOptions = ScriptOptions & "BREAK ON" & vbCrLf
        End If

        ' Each new line of a multi-line description gets a semicolon and padding, so it stays a
        ' comment and lines up under the first line. For example, "a" CRLF "b" becomes "a" CRLF
        ' ";" plus spaces plus "b".
        Description = Replace(txtDescription.Text, vbCrLf, vbCrLf & ";                 ")

        Header = ";*************************************************************************"
        Header = Header & vbCrLf & ";  Script Name:   " & txtScriptName.Text
        Header = Header & vbCrLf & ";  Author:        " & txtAuthor.Text
        Header = Header & vbCrLf & ";  Date:          " & txtDate.Text
        Header = Header & vbCrLf & ";  Description:   " & Description
        Header = Header & vbCrLf & ";*************************************************************************" & vbCrLf & " "

        ' VB treats a string compared with Nothing as an empty string, so the options section is
        ' added only when at least one option or BREAK was chosen.
        If ScriptOptions <> Nothing Then
            Header = Header & vbCrLf & ";Script Options"
            Header = Header & vbCrLf & ScriptOptions & vbCrLf
        End If

        ScriptName = txtScriptName.Text
        Close()
    End Sub

    Private Sub FrmNewScriptWizard_Load(eventSender As Object, eventArgs As EventArgs) Handles MyBase.Load
        ' Today is converted implicitly to a date string in the current culture's format.
        txtDate.Text = Today

        If My.Settings.NewScriptUseAuthor Then txtAuthor.Text = My.Settings.NewScriptAuthorName

        cbSOASCII.Checked = My.Settings.NewScriptASCII
        cbSOCaseSensitive.Checked = My.Settings.NewScriptCaseSensitive
        cbSODisableDebugging.Checked = My.Settings.NewScriptDisableDebugging
        cbSOExplicit.Checked = My.Settings.NewScriptExplicit

        cbSOHideCursor.Checked = My.Settings.NewScriptHideCursor
        cbSONoMacrosInStrings.Checked = My.Settings.NewScriptNoMacrosInStrings
        cbSONoVarsInStrings.Checked = My.Settings.NewScriptNoVariablesInStrings
        cbSOWrapAtEOL.Checked = My.Settings.NewScriptWrapAtEOL
        cbBreak.Checked = My.Settings.NewScriptBreak
        cbSOAssignVarSO.Checked = My.Settings.NewScriptAssignVarSO
    End Sub

End Class
