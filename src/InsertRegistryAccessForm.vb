' A five-step wizard, numbered 0 to 4, that builds a snippet of script code for one registry
' operation and hands it back through TextToInsert. Next and Back move intStepNumber by one. After
' each move, SetupStepsDisplay shows that step's panel and SetupButtons sets which buttons are
' enabled. Step 1 picks the operation, step 2 collects the key and value (optionally through
' RegistryBrowserForm), and step 3 collects the return variable, the feedback option and, for
' writes, the data and its type. Finish reads all those controls, builds the call text, stores it
' and closes the form; Cancel sets CancelClicked and closes instead.
Option Strict Off
Option Explicit On
Public Class InsertRegistryAccessForm
    ''' <summary>
    ''' Current wizard step, from 0 (start) to 4 (finish). Every display and button rule keys off
    ''' it, and SetupButtons disables Back at 0 and Next at 4, which keeps button navigation inside
    ''' that range.
    ''' </summary>
    Dim intStepNumber As Integer
    ''' <summary>
    ''' Set in step 2 to True when the chosen operation names only a key, and passed to the browser
    ''' as KeyOnly so it asks for a key without a value.
    ''' </summary>
    Dim bSelectKeyOnlyInBrowse As Boolean
    ''' <summary>
    ''' Only the Cancel button sets this; Finish leaves it False, so a caller can tell the two ways
    ''' out apart.
    ''' </summary>
    Public Property CancelClicked As Boolean
    ''' <summary>
    ''' Assigned only in Finish, so it stays empty unless Finish runs.
    ''' </summary>
    Public Property TextToInsert As String = ""
    '------------------------------------------------------------------------------------------------------
    '
    '  When user clicks the Back button, go back a step in the Wizard.
    '
    '------------------------------------------------------------------------------------------------------
    Private Sub ButtonBack_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonBack.Click
        ' Moving one step back means SetupStepsDisplay only has to reset the step marker on either
        ' side of the new step.
        intStepNumber -= 1
        SetupStepsDisplay()
        SetupButtons()
    End Sub
    Private Sub ButtonCancelWizard_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonCancelWizard.Click
        'Close the registry access wizard
        CancelClicked = True
        Me.Close()
    End Sub
    Private Sub ButtonFinish_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonFinish.Click
        'Code to display and insert
        Dim strInsert As String = ""
        Dim strReturnVariable As String
        Dim strKeyName As String
        Dim strKeyValue As String


        ' A blank return variable defaults to $ReturnCode, so the generated line always has a
        ' target, e.g. "$ReturnCode=DELKEY(""HKEY_USERS\X"")".
        strReturnVariable = Trim(txtReturnCode.Text)
        If strReturnVariable = "" Then strReturnVariable = "$ReturnCode"
        strKeyName = Trim(txtKeyName.Text)
        strKeyValue = Trim(txtValue.Text)

        ' The first checked option wins in this ElseIf chain; if none is checked, strInsert stays
        ' empty. Example: Add a key with key HKEY_CURRENT_USER\Software\X and a blank return
        ' variable gives $ReturnCode=ADDKEY("HKEY_CURRENT_USER\Software\X"), because each doubled
        ' quote in a VB literal yields one quote.
        If RadioButtonAddaKey.Checked Then
            strInsert = strInsert & strReturnVariable & "=ADDKEY(""" & strKeyName & """)"
            If CheckAddFeedback.Checked Then
                ' The feedback block treats a return value of 0 as success and prints a fixed
                ' message inside an If ... Endif block.
                strInsert = strInsert & vbNewLine & "If " & strReturnVariable & " = 0" & vbNewLine & vbTab & "? ""Key Added...." & """" & vbNewLine & "Endif"
            End If

        ElseIf RadioButtonWriteAValue.Checked Then
            ' Four quoted arguments: key, value name, the data to write (taken untrimmed, unlike
            ' the others) and the type name shown in lblDataType. All text goes in exactly as
            ' typed.
            strInsert = strInsert & strReturnVariable & "=WRITEVALUE(""" & strKeyName & """,""" & strKeyValue & """,""" & txtValueToWrite.Text & """,""" & lblDataType.Text & """)"
            If CheckAddFeedback.Checked Then
                strInsert = strInsert & vbNewLine & "If " & strReturnVariable & " = 0" & vbNewLine & vbTab & "? ""Value written to the registry" & """" & vbNewLine & "Endif"
            End If

        ElseIf RadioButtonReadaValue.Checked Then
            strInsert = strInsert & strReturnVariable & "=READVALUE(""" & strKeyName & """,""" & strKeyValue & """)"
            If CheckAddFeedback.Checked Then
                ' A read stores the value itself in the return variable, so success is tested
                ' through @ERROR and the value read is appended to the printed message.
                strInsert = strInsert & vbNewLine & "If @ERROR = 0" & vbNewLine & vbTab & "? ""Result of registry read: ""+ " & strReturnVariable & vbNewLine & "Endif"
            End If

        ElseIf RadioButtonDeleteAValue.Checked Then
            strInsert = strInsert & strReturnVariable & "=DELVALUE(""" & strKeyName & """,""" & strKeyValue & """)"
            If CheckAddFeedback.Checked Then
                strInsert = strInsert & vbNewLine & "If " & strReturnVariable & " = 0" & vbNewLine & vbTab & "? ""Value Deleted...." & """" & vbNewLine & "Endif"
            End If

        ElseIf RadioButtonDeleteAKey.Checked Then
            strInsert = strInsert & strReturnVariable & "=DELKEY(""" & strKeyName & """)"
            If CheckAddFeedback.Checked Then
                strInsert = strInsert & vbNewLine & "If " & strReturnVariable & " = 0" & vbNewLine & vbTab & "? ""Key Deleted...." & """" & vbNewLine & "Endif"
            End If

        ElseIf RadioButtonDeleteaKeyandSubkeys.Checked Then
            strInsert = strInsert & strReturnVariable & "=DELTREE(""" & strKeyName & """)"
            If CheckAddFeedback.Checked Then
                strInsert = strInsert & vbNewLine & "If " & strReturnVariable & " = 0" & vbNewLine & vbTab & "? ""Key and Subkeys Deleted...." & """" & vbNewLine & "Endif"
            End If

        ElseIf RadioButtonCheckaValuesDataType.Checked Then
            ' Like a read, this stores a result rather than a status code, so its feedback below
            ' also tests @ERROR and prints the stored type.
            strInsert = strInsert & strReturnVariable & "=READTYPE(""" & strKeyName & """,""" & strKeyValue & """)"
            If CheckAddFeedback.Checked Then
                strInsert = strInsert & vbNewLine & "If @ERROR = 0" & vbNewLine & vbTab & "? ""Type of " & strKeyValue & ": ""+ " & strReturnVariable & vbNewLine & "Endif"
            End If

        ElseIf RadioButtonCheckifKeyExists.Checked Then
            strInsert = strInsert & strReturnVariable & "=KEYEXIST(""" & strKeyName & """)"
            If CheckAddFeedback.Checked Then
                ' KEYEXIST's result is tested for truth directly instead of being compared with 0.
                strInsert = strInsert & vbNewLine & "If " & strReturnVariable & vbNewLine & vbTab & "? ""Key Exists...." & """" & vbNewLine & "Endif"
            End If

        End If

        ' The caller picks the text up from here after the form closes.
        TextToInsert = strInsert

        ' Set only on this path, so cancelling never flags a change.
        DocumentChangedBoolean = True
        Me.Close()
    End Sub
    Private Sub ButtonNext_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonNext.Click
        ' SetupButtons disables Next at step 4, so this never goes past 4 through the button.
        intStepNumber += 1
        SetupStepsDisplay()
        SetupButtons()
    End Sub
    Private Sub FrmInsertRegistryAccess_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Set up the form with the default values

        intStepNumber = 0
        ' Load always starts from step 0 and runs the same two display routines as Next and Back.
        SetupStepsDisplay()
        SetupButtons()
    End Sub
    Private Sub SetupStepsDisplay()
        '------------------------------------------------------------------------------------------------------
        '
        ' Change the forms display as the user walks through the Wizard
        '
        '------------------------------------------------------------------------------------------------------
        ' Leaving step 3 while its data-type panel is open takes the type chosen there, as that
        ' panel's own back button does, and closes the panel.
        If pWriteOptions.Visible Then ButtonBackToOptions_Click(ButtonBackToOptions, EventArgs.Empty)
        ' Each case shows its panel, makes its own step label bold with a lime marker, and resets
        ' only the neighbouring steps, which is enough because steps change by one at a time.
        Select Case intStepNumber

            Case 0
                'Just started, so wizard info and set the start step to green.
                lblHeader.Text = "This wizard helps you access the registry."
                ' Step 0 hides every panel, including the data-type panel, so going back to the
                ' start leaves nothing open.
                pFunction.Visible = False
                pOptions.Visible = False
                pWriteOptions.Visible = False
                pKeyValue.Visible = False
                lblStart.Font = New Font(lblStart.Font, FontStyle.Bold)
                sStart.BackColor = Color.Lime

                lblStep1.Font = New Font(lblStep1.Font, FontStyle.Regular)
                sStep1.BackColor = Color.Gray

            Case 1
                'Step 1 - Choose the function to perform on the registry.
                lblHeader.Text = "What would you like to do to the registry?"
                pFunction.Visible = True
                pKeyValue.Visible = False
                lblStep1.Font = New Font(lblStep1.Font, FontStyle.Bold)
                sStep1.BackColor = Color.Lime

                lblStart.Font = New Font(lblStart.Font, FontStyle.Regular)
                sStart.BackColor = Color.Gray

                lblStep2.Font = New Font(lblStep2.Font, FontStyle.Regular)
                sStep2.BackColor = Color.Gray

            Case 2
                'Step 2 - Choose the key and value.
                Dim bShowDataType As Boolean = False
                Dim bShowValue As Boolean = False
                ' The header and the visible fields follow the operation: operations that name a
                ' value show the value box, and only a write shows the data type controls.
                If RadioButtonAddaKey.Checked Then

                    lblHeader.Text = "Which key do you want to add?"
                ElseIf RadioButtonWriteAValue.Checked Then
                    bShowValue = True
                    bShowDataType = True
                    lblHeader.Text = "Which value do you want to write to?"
                ElseIf RadioButtonReadaValue.Checked Then
                    bShowValue = True
                    lblHeader.Text = "Which value do you want to read from?"
                ElseIf RadioButtonDeleteAValue.Checked Then
                    bShowValue = True
                    lblHeader.Text = "Which value do you want to delete?"
                ElseIf RadioButtonDeleteAKey.Checked Or RadioButtonDeleteaKeyandSubkeys.Checked Then
                    lblHeader.Text = "Which key(s) do you want to delete?"
                ElseIf RadioButtonCheckaValuesDataType.Checked Then
                    bShowValue = True
                    lblHeader.Text = "Which value do you want to check?"
                ElseIf RadioButtonCheckifKeyExists.Checked Then

                    lblHeader.Text = "Which keys existence do you want to check?"
                End If
                lblDataTypeLabel.Visible = bShowDataType
                lblDataType.Visible = bShowDataType
                ButtonChangeDataType.Visible = bShowDataType
                lblValue.Visible = bShowValue
                txtValue.Visible = bShowValue
                ' When the value box is hidden, the browser is limited to picking a key; otherwise
                ' it may return a value name as well.
                bSelectKeyOnlyInBrowse = Not bShowValue
                pKeyValue.Visible = True
                pFunction.Visible = False
                pOptions.Visible = False
                lblStep2.Font = New Font(lblStep2.Font, FontStyle.Bold)
                sStep2.BackColor = Color.Lime

                lblStep1.Font = New Font(lblStep1.Font, FontStyle.Regular)
                sStep1.BackColor = Color.Gray

                lblStep3.Font = New Font(lblStep3.Font, FontStyle.Regular)
                sStep3.BackColor = Color.Gray

            Case 3
                'Step 3 - Set up your options.
                lblHeader.Text = "Select other options for this connection."


                ' The data-to-write field only matters for WRITEVALUE, so it is hidden for every
                ' other operation.
                If RadioButtonWriteAValue.Checked = True Then
                    lblWriteaValue.Visible = True
                    txtValueToWrite.Visible = True
                Else
                    lblWriteaValue.Visible = False
                    txtValueToWrite.Visible = False
                End If
                pOptions.Visible = True
                pKeyValue.Visible = False
                lblStep3.Font = New Font(lblStep3.Font, FontStyle.Bold)
                sStep3.BackColor = Color.Lime

                lblStep2.Font = New Font(lblStep2.Font, FontStyle.Regular)
                sStep2.BackColor = Color.Gray

                lblFinish.Font = New Font(lblFinish.Font, FontStyle.Regular)
                ' The finish marker is red at step 3 and turns lime only at step 4, so going back
                ' from 4 turns it red again.
                sFinish.BackColor = Color.Red

            Case 4
                'Step 4 - Finished!
                lblHeader.Text = "The wizard is now ready to insert your registry access code.  Press finish to insert."
                ' Step 4 shows no input panel; Finish still reads the hidden controls, which keep
                ' their values.
                pOptions.Visible = False
                lblFinish.Font = New Font(lblFinish.Font, FontStyle.Bold)
                sFinish.BackColor = Color.Lime

                lblStep3.Font = New Font(lblStep3.Font, FontStyle.Regular)
                sStep3.BackColor = Color.Gray


        End Select
    End Sub
    Private Sub SetupButtons()
        '------------------------------------------------------------------------------------------------------
        '
        ' Change the conditions for the buttons as the user walks through the Wizard
        '
        '------------------------------------------------------------------------------------------------------


        If intStepNumber < 1 Then
            ButtonBack.Enabled = False
            ButtonFinish.Enabled = False
        End If
        If intStepNumber >= 1 Then
            ButtonBack.Enabled = True
            ButtonNext.Enabled = True
            ButtonFinish.Enabled = True
        End If
        If intStepNumber > 3 Then
            ButtonNext.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Also called from SetupStepsDisplay when the user navigates away with this panel open. If no
    ''' type option is checked, lblDataType keeps its previous text.
    ''' </summary>
    Private Sub ButtonBackToOptions_Click(sender As System.Object, e As System.EventArgs) Handles ButtonBackToOptions.Click
        'Get the data type as set in the write to options form:
        If RadioButtonREG_NONE.Checked Then lblDataType.Text = "REG_NONE"
        If RadioButtonREG_SZ.Checked Then lblDataType.Text = "REG_SZ"
        If RadioButtonREG_EXPAND_SZ.Checked Then lblDataType.Text = "REG_EXPAND_SZ"
        If RadioButtonREG_BINARY.Checked Then lblDataType.Text = "REG_BINARY"
        If RadioButtonREG_DWORD.Checked Then lblDataType.Text = "REG_DWORD"
        If RadioButtonREG_DWORD_LITTLE_ENDIAN.Checked Then lblDataType.Text = "REG_DWORD_LITTLE_ENDIAN"
        If RadioButtonREG_DWORD_BIG_ENDIAN.Checked Then lblDataType.Text = "REG_DWORD_BIG_ENDIAN"
        If RadioButtonREG_LINK.Checked Then lblDataType.Text = "REG_LINK"
        If RadioButtonREG_MULTI_SZ.Checked Then lblDataType.Text = "REG_MULTI_SZ"
        If RadioButtonREG_RESOURCE_LIST.Checked Then lblDataType.Text = "REG_RESOURCE_LIST"
        If RadioButtonREG_FULL_RESOURCE_LIST.Checked Then lblDataType.Text = "REG_FULL_RESOURCE_LIST"

        'Go back to the options panel.
        pWriteOptions.Visible = False
        ' The two panels are swapped, so only one of them is ever left showing by this pair of
        ' handlers.
        pOptions.Visible = True
    End Sub

    ''' <summary>
    ''' ButtonBackToOptions reverses this swap and also copies the chosen type into lblDataType.
    ''' </summary>
    Private Sub ButtonChangeDataType_Click(sender As System.Object, e As System.EventArgs) Handles ButtonChangeDataType.Click
        'Go to the write options panel
        pOptions.Visible = False
        pWriteOptions.Visible = True
    End Sub

    Private Sub ButtonBrowseRegistry_Click(sender As System.Object, e As System.EventArgs) Handles ButtonBrowseRegistry.Click
        'Open the registry browser form, and see what they pick.
        Using browserForm As New RegistryBrowserForm()
            'Get the pre-selected key to use
            If RadioButtonHKEYCR.Checked Then browserForm.StartKey = "HKCR"
            ' The browser's start hive follows the checked hive option; with none checked,
            ' StartKey is left as the browser sets it.
            If RadioButtonHKEYCU.Checked Then browserForm.StartKey = "HKCU"
            If RadioButtonHKEYLM.Checked Then browserForm.StartKey = "HKLM"
            If RadioButtonHKEYU.Checked Then browserForm.StartKey = "HKU"
            If RadioButtonHKEYCC.Checked Then browserForm.StartKey = "HKCC"
            ' KeyOnly is set from step 2's choice, so browsing before step 2 has run uses this
            ' flag's default of False.
            browserForm.KeyOnly = bSelectKeyOnlyInBrowse

            browserForm.ShowDialog(Me)
            'if they didn't cancel, then send back the values
            If browserForm.CancelClicked = False Then
                ' Only a non-cancelled pick overwrites the key and value boxes, and it replaces
                ' whatever the user typed there.
                txtKeyName.Text = browserForm.RegistryKeyText
                txtValue.Text = browserForm.RegistryValueText
            End If
            browserForm.Dispose()
        End Using
    End Sub

    Private Sub RadioButtonHKEYCR_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButtonHKEYCR.CheckedChanged
        ' Each hive handler runs on any check change and replaces the whole key path with that
        ' hive's root, discarding any subkey already typed.
        txtKeyName.Text = "HKEY_CLASSES_ROOT\"
    End Sub

    Private Sub RadioButtonHKEYCU_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButtonHKEYCU.CheckedChanged
        txtKeyName.Text = "HKEY_CURRENT_USER\"
    End Sub

    Private Sub RadioButtonHKEYLM_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButtonHKEYLM.CheckedChanged
        txtKeyName.Text = "HKEY_LOCAL_MACHINE\"
    End Sub

    Private Sub RadioButtonHKEYU_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButtonHKEYU.CheckedChanged
        txtKeyName.Text = "HKEY_USERS\"
    End Sub

    Private Sub RadioButtonHKEYCC_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButtonHKEYCC.CheckedChanged
        txtKeyName.Text = "HKEY_CURRENT_CONFIG\"
    End Sub
End Class
