''' <summary>
''' A wizard form that walks the user through steps 0 to 5 and, on Finish, builds one
''' MESSAGEBOX(...) call as text in TextToInsert. intStepNumber drives everything: Load, Back and
''' Next set it and then call SetupStepsDisplay, SetupButtons and SetupFrames in that order, to show
''' the step's frame, set the navigation buttons and limit which button sets and default buttons can
''' be picked. The option CheckedChanged handlers rerun SetupFrames when their option becomes
''' checked. After the form closes, a caller reads CancelClicked and TextToInsert; Finish also sets
''' the shared DocumentChangedBoolean flag.
''' </summary>
Public Class InsertMessageBoxForm
    ''' <summary>
    ''' Current wizard step, from 0 (start) to 5 (ready to finish). The range is kept only by
    ''' SetupButtons, which disables Back below 1 and Next above 4.
    ''' </summary>
    Dim intStepNumber As Integer
    ''' <summary>
    ''' For a Short, Nothing means 0, so FinishButton_Click sees this as unset while it still holds
    ''' its starting value.
    ''' </summary>
    Dim intIcontoDisplay As Short
    ''' <summary>
    ''' Set True only by the Cancel button. Closing through Finish or the window frame leaves it
    ''' False, and the window frame also leaves TextToInsert as Nothing.
    ''' </summary>
    Public Property CancelClicked As Boolean
    Public Property TextToInsert As String

    Private Sub BackButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BackButton.Click

        ' Back is disabled at step 0, so this never takes the step below zero through the button.
        intStepNumber -= 1
        ' Order matters: the step sets the frames' visibility first, then the buttons, then
        ' SetupFrames re-applies the option rules, whatever the step.
        Call SetupStepsDisplay()
        Call SetupButtons()
        Call SetupFrames()

    End Sub

    Private Sub CancelWizardButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CancelWizardButton.Click
        ' Set before Close so the caller can read it once the form has closed.
        Me.CancelClicked = True
        Me.Close()
    End Sub

    Private Sub FinishButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FinishButton.Click

        ' Stays empty unless the user chose to keep the reply, so by default the call has no
        ' assignment.
        Dim strVariableToStoreResults As String
        strVariableToStoreResults = ""

        ' For a Short, Nothing is 0, so this test is true while the field holds zero.
        If intIcontoDisplay = Nothing Then
            intIcontoDisplay = 1
        End If

        ' Empty fields get defaults written back into the controls, so the built call always has a
        ' variable, message and title. Text made only of spaces is not empty here, but Trim later
        ' turns it into an empty string.
        If txtVariable.Text = "" Then
            txtVariable.Text = "$MessageResponse"
        End If

        If txtMessage.Text = "" Then
            txtMessage.Text = "This is where your message will go"
        End If

        If txtTitle.Text = "" Then
            txtTitle.Text = "Message Box Title"
        End If

        ' The style is a sum of independent parts: a button set (OK Only adds 0, others 1 to 5),
        ' an icon (16, 32, 48 or 64), a default button (first adds 0, then 256 or 512) and 4096
        ' for system modal. Every checked option is added, so the total is meaningful only while
        ' at most one option per group is checked.
        Dim intMessageBoxStyle As Integer
        intMessageBoxStyle = 0

        If OptionOKandCancel.Checked = True Then
            intMessageBoxStyle = intMessageBoxStyle + 1
        End If

        If OptionAbortRetryandIgnore.Checked = True Then
            intMessageBoxStyle = intMessageBoxStyle + 2
        End If

        If OptionYesNoandCancel.Checked = True Then
            intMessageBoxStyle = intMessageBoxStyle + 3
        End If

        If OptionYesandNo.Checked = True Then
            intMessageBoxStyle = intMessageBoxStyle + 4
        End If

        If OptionRetryandCancel.Checked = True Then
            intMessageBoxStyle = intMessageBoxStyle + 5
        End If

        ' With no icon option checked, nothing is added and the icon part stays 0.
        If OptionStop.Checked = True Then
            intMessageBoxStyle = intMessageBoxStyle + 16
        End If

        If OptionQuestion.Checked = True Then
            intMessageBoxStyle = intMessageBoxStyle + 32
        End If

        If OptionExclamation.Checked = True Then
            intMessageBoxStyle = intMessageBoxStyle + 48
        End If

        If OptionInfo.Checked = True Then
            intMessageBoxStyle = intMessageBoxStyle + 64
        End If

        ' OptionFirst has no test because the first default button adds 0.
        If OptionSecond.Checked = True Then
            intMessageBoxStyle = intMessageBoxStyle + 256
        End If

        If OptionThird.Checked = True Then
            intMessageBoxStyle = intMessageBoxStyle + 512
        End If

        If CheckBoxSystemModal.Checked = True Then
            intMessageBoxStyle = intMessageBoxStyle + 4096
        End If

        ' The name is trimmed and followed by "=", turning the call into an assignment. Without
        ' this option the default name filled in above is never used.
        If OptionAllowUserInput.Checked = True Then
            strVariableToStoreResults = Trim(txtVariable.Text) + "="
        End If

        ' Builds one MESSAGEBOX call from the fields. Example: reply kept, OK and Cancel (1),
        ' question mark (32) and second default button (256) give style 289. With timeout "10" the
        ' result is $MessageResponse=MESSAGEBOX("text","title",289,10). Val turns a non-numeric
        ' timeout into 0, which means no timeout. A quote in the text or title would end its string
        ' early, so it is written as the string's end, +Chr(34)+ and the string's start again.
        Dim strQuote As String = Chr(34) + "+Chr(34)+" + Chr(34)
        Me.TextToInsert = strVariableToStoreResults + "MESSAGEBOX(" + Chr(34) + Replace(Trim(txtMessage.Text), Chr(34), strQuote) + Chr(34) + "," + Chr(34) + Replace(Trim(txtTitle.Text), Chr(34), strQuote) + Chr(34) + "," + CStr(intMessageBoxStyle) + "," + CStr(Val(Trim(txtTimeout.Text))) + ")"

        ' Marks the document as changed; CancelClicked stays False on this path.
        DocumentChangedBoolean = True

        Me.Close()


    End Sub

    Private Sub NextButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NextButton.Click

        ' Next is disabled once the step passes 4, so this stops at 5.
        intStepNumber += 1
        Call SetupStepsDisplay()
        Call SetupButtons()
        Call SetupFrames()

    End Sub

    Private Sub FrmInsertMessageBox_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ' Step 0 disables Back and Finish. SetupButtons never touches Next below step 1, so Next
        ' keeps whatever state it already has.
        intStepNumber = 0
        Call SetupStepsDisplay()
        Call SetupButtons()
        Call SetupFrames()

    End Sub

    ''' <summary>
    ''' For each step it shows that step's frame, bolds its label and paints its marker lime, and
    ''' resets only the neighbouring frames, labels and markers. Resetting only neighbours is enough
    ''' because Back and Next move one step at a time. Values outside 0 to 5 change nothing.
    ''' </summary>
    Private Sub SetupStepsDisplay()

        Select Case intStepNumber

            Case 0
                lblHeader.Text = "This wizard will help you create a message box to notify a user of a issue or ask for input."
                ' Hidden here so that going Back from step 1 leaves the start page without the
                ' input frame.
                fraUserInput.Visible = False
                lblStart.Font = New System.Drawing.Font(lblStart.Font, System.Drawing.FontStyle.Bold)
                sStart.BackColor = System.Drawing.Color.Lime
                lblStep1.Font = New System.Drawing.Font(lblStep1.Font, System.Drawing.FontStyle.Regular)
                sStep1.BackColor = System.Drawing.Color.Gray

            Case 1
                lblHeader.Text = "Do you want the user to respond to your message box or is it only to acknowledge an event or message?"
                fraUserInput.Visible = True
                fraButtonsToDisplayForMessagebox.Visible = False
                lblStep1.Font = New System.Drawing.Font(lblStep1.Font, System.Drawing.FontStyle.Bold)
                sStep1.BackColor = System.Drawing.Color.Lime
                lblStart.Font = New System.Drawing.Font(lblStart.Font, System.Drawing.FontStyle.Regular)
                sStart.BackColor = System.Drawing.Color.Gray
                lblStep2.Font = New System.Drawing.Font(lblStep2.Font, System.Drawing.FontStyle.Regular)
                sStep2.BackColor = System.Drawing.Color.Gray


            Case 2
                lblHeader.Text = "What buttons do you want to display?"
                fraButtonsToDisplayForMessagebox.Visible = True
                fraUserInput.Visible = False
                fraIcontoDisplay.Visible = False
                lblStep2.Font = New System.Drawing.Font(lblStep2.Font, System.Drawing.FontStyle.Bold)
                sStep2.BackColor = System.Drawing.Color.Lime
                lblStep1.Font = New System.Drawing.Font(lblStep1.Font, System.Drawing.FontStyle.Regular)
                sStep1.BackColor = System.Drawing.Color.Gray
                lblStep3.Font = New System.Drawing.Font(lblStep3.Font, System.Drawing.FontStyle.Regular)
                sStep3.BackColor = System.Drawing.Color.Gray

            Case 3
                lblHeader.Text = "What icon do you want to display?"
                fraIcontoDisplay.Visible = True
                fraButtonsToDisplayForMessagebox.Visible = False
                fraOtherOptions.Visible = False
                lblStep3.Font = New System.Drawing.Font(lblStep3.Font, System.Drawing.FontStyle.Bold)
                sStep3.BackColor = System.Drawing.Color.Lime
                lblStep2.Font = New System.Drawing.Font(lblStep2.Font, System.Drawing.FontStyle.Regular)
                sStep2.BackColor = System.Drawing.Color.Gray
                lblStep4.Font = New System.Drawing.Font(lblStep4.Font, System.Drawing.FontStyle.Regular)
                sStep4.BackColor = System.Drawing.Color.Gray

            Case 4
                lblHeader.Text = "Type the message you want displayed and select any other options"
                fraOtherOptions.Visible = True
                fraIcontoDisplay.Visible = False
                lblStep4.Font = New System.Drawing.Font(lblStep4.Font, System.Drawing.FontStyle.Bold)
                sStep4.BackColor = System.Drawing.Color.Lime
                lblStep3.Font = New System.Drawing.Font(lblStep3.Font, System.Drawing.FontStyle.Regular)
                sStep3.BackColor = System.Drawing.Color.Gray
                lblFinish.Font = New System.Drawing.Font(lblFinish.Font, System.Drawing.FontStyle.Regular)
                ' The finish marker is red while on step 4, including when coming Back from step
                ' 5, and turns lime only at step 5.
                sFinish.BackColor = System.Drawing.Color.Red

            Case 5
                lblHeader.Text = "The wizard is now ready to insert your message box.  Press finish to insert."
                ' Step 5 shows no option frame, only the header and the finish marker.
                fraOtherOptions.Visible = False
                lblFinish.Font = New System.Drawing.Font(lblFinish.Font, System.Drawing.FontStyle.Bold)
                sFinish.BackColor = System.Drawing.Color.Lime
                lblStep4.Font = New System.Drawing.Font(lblStep4.Font, System.Drawing.FontStyle.Regular)
                sStep4.BackColor = System.Drawing.Color.Gray

        End Select

    End Sub

    Private Sub SetupButtons()

        ' Finish is enabled from step 1 on, so the user can finish early and rely on the defaults
        ' filled in by FinishButton_Click.
        If intStepNumber < 1 Then
            BackButton.Enabled = False
            FinishButton.Enabled = False
        End If

        ' This also re-enables Next when going Back from step 5.
        If intStepNumber >= 1 Then
            BackButton.Enabled = True
            NextButton.Enabled = True
            FinishButton.Enabled = True
        End If

        If intStepNumber > 4 Then
            NextButton.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' The blocks run in order and later ones narrow earlier ones. For example, with reply kept and
    ''' Yes and No checked, the first choice block enables everything, the OK Only block keeps
    ''' Second and Third enabled, the two-button block keeps Second, and the last block moves a
    ''' checked Third to First and disables Third, leaving First and Second.
    ''' </summary>
    Private Sub SetupFrames()

        ' The response variable field is shown only when the reply is kept.
        If OptionAllowUserInput.Checked = True Then
            lblAssignResponseVariable.Visible = True
            txtVariable.Visible = True
        Else
            lblAssignResponseVariable.Visible = False
            txtVariable.Visible = False
        End If

        ' With no reply kept, OK Only and the first default button are forced and the other button
        ' sets are disabled.
        If OptionNoUserInput.Checked = True Then
            OptionFirst.Checked = True
            OptionSecond.Enabled = False
            OptionThird.Enabled = False
            OptionOKandCancel.Enabled = False
            OptionYesandNo.Enabled = False
            OptionRetryandCancel.Enabled = False
            OptionAbortRetryandIgnore.Enabled = False
            OptionYesNoandCancel.Enabled = False
            ' Checking OK Only raises its CheckedChanged, which calls SetupFrames again. The
            ' nested call sees the same state and sets the same values, so it ends.
            OptionOKOnly.Checked = True
        Else
            OptionSecond.Enabled = True
            OptionThird.Enabled = True
            OptionOKandCancel.Enabled = True
            OptionYesandNo.Enabled = True
            OptionRetryandCancel.Enabled = True
            OptionAbortRetryandIgnore.Enabled = True
            OptionYesNoandCancel.Enabled = True
        End If

        ' OK Only has a single button, so only the first default is allowed.
        If OptionOKOnly.Checked = True Then
            OptionFirst.Checked = True
            OptionSecond.Enabled = False
            OptionThird.Enabled = False
        Else
            OptionSecond.Enabled = True
            OptionThird.Enabled = True
        End If

        If OptionOKandCancel.Checked = True Or OptionYesandNo.Checked = True Or OptionRetryandCancel.Checked = True Then
            OptionSecond.Enabled = True
        End If

        ' Only Yes, No and Cancel or Abort, Retry and Ignore have a third button to default to.
        If OptionYesNoandCancel.Checked = True Or OptionAbortRetryandIgnore.Checked = True Then
            OptionThird.Enabled = True
        Else
            ' A set without a third button cannot default to it.
            If OptionThird.Checked = True Then OptionFirst.Checked = True
            OptionThird.Enabled = False
        End If


    End Sub

    ''' <summary>
    ''' Each option handler acts only when its option becomes checked. The option being unchecked
    ''' raises the event too, but the newly checked one already reruns SetupFrames.
    ''' </summary>
    Private Sub OptionAbortRetryandIgnore_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptionAbortRetryandIgnore.CheckedChanged

        If OptionAbortRetryandIgnore.Checked = True Then
            Call SetupFrames()
        End If

    End Sub

    Private Sub OptionAllowUserInput_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptionAllowUserInput.CheckedChanged

        If OptionAllowUserInput.Checked = True Then
            Call SetupFrames()
        End If

    End Sub

    Private Sub OptionNoUserInput_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptionNoUserInput.CheckedChanged

        If OptionNoUserInput.Checked = True Then
            Call SetupFrames()
        End If

    End Sub

    Private Sub OptionOKandCancel_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptionOKandCancel.CheckedChanged

        If OptionOKandCancel.Checked = True Then
            Call SetupFrames()
        End If

    End Sub

    Private Sub OptionOKOnly_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptionOKOnly.CheckedChanged

        If OptionOKOnly.Checked = True Then
            Call SetupFrames()
        End If

    End Sub

    Private Sub OptionRetryandCancel_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptionRetryandCancel.CheckedChanged

        If OptionRetryandCancel.Checked = True Then
            Call SetupFrames()
        End If

    End Sub

    Private Sub OptionYesandNo_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptionYesandNo.CheckedChanged

        If OptionYesandNo.Checked = True Then
            Call SetupFrames()
        End If

    End Sub

    Private Sub OptionYesNoandCancel_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptionYesNoandCancel.CheckedChanged

        If OptionYesNoandCancel.Checked = True Then
            Call SetupFrames()
        End If

    End Sub

End Class
