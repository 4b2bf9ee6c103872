''' <summary>
''' A step-by-step wizard form that collects logon-banner choices and, on Finish, builds a block of
''' logon-script text from the chosen border, color and checkbox options. intStepNumber holds the
''' current step, from 0 (intro) to 4 (ready). Back and Next move it by one, then call
''' SetupStepsDisplay to show that step's panel and highlight its label, and SetupButtons to enable
''' the right buttons. Finish stores the built text in TextToInsert, sets the module's
''' DocumentChangedBoolean flag and closes the form, while Cancel sets CancelClicked and closes.
''' Load resets the wizard to step 0 and matches the color labels to the dark/light choice.
''' </summary>
Public Class InsertLogonDialogForm
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Only Load, Back and Next change this value, and SetupStepsDisplay and SetupButtons both read
  ''' it.
  ''' </summary>
  Private intStepNumber As Integer
  Private m_CancelClicked As Boolean
  ''' <summary>
  ''' This is set only by FinishButton_Click, so it stays Nothing if the form closes any other way.
  ''' </summary>
  Private m_TextToInsert As String

  Public Property CancelClicked As Boolean
    Get
      Return m_CancelClicked
    End Get
    Set(value As Boolean)
      m_CancelClicked = value
    End Set
  End Property

  Public Property TextToInsert As String
    Get
      Return m_TextToInsert
    End Get
    Set(value As String)
      m_TextToInsert = value
    End Set
  End Property

  Private Sub BackButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BackButton.Click
    ' SetupButtons disables Back at step 0, so this handler cannot take the step below 0.
    intStepNumber = intStepNumber - 1
    SetupStepsDisplay()
    SetupButtons()

  End Sub


  Private Sub CancelWizardButton_Click( _
      ByVal eventSender As System.Object, _
      ByVal eventArgs As System.EventArgs _
  ) Handles CancelWizardButton.Click

    ' The flag is set before Close so it can still be read from the form after the form closes.
    CancelClicked = True
    Me.Close()
  End Sub

  Private Sub FinishButton_Click( _
      ByVal eventSender As System.Object, _
      ByVal eventArgs As System.EventArgs _
  ) Handles FinishButton.Click
    Dim strColor As String
    Dim TextToAddHere As String
    Dim BorderString As String

    'We set this up to exit the wizard
    'However, before we do it, we need to build the text
    'to insert here.

    TextToAddHere = String.Empty
    BorderString = String.Empty
    strColor = String.Empty
    ' If no border option is checked, BorderString stays empty and every border line becomes ? "".
    ' If several are checked, the last check here wins.
    If (optEqual.Checked) Then
      BorderString = "================================================================="
    End If
    If (optStars.Checked) Then
      BorderString = "*****************************************************************"
    End If
    If (optLine.Checked) Then
      BorderString = "-----------------------------------------------------------------"
    End If
    ' Each color option maps to a one-letter code placed before "/n" in the COLOR line; Gray maps
    ' to W.
    If (OptionBlue.Checked) Then
      strColor = "B"
    End If
    If (OptionGreen.Checked) Then
      strColor = "G"
    End If
    If (OptionCyan.Checked) Then
      strColor = "C"
    End If
    If (OptionRed.Checked) Then
      strColor = "R"
    End If
    If (OptionMagenta.Checked) Then
      strColor = "M"
    End If
    If (OptionBrown.Checked) Then
      strColor = "Y"
    End If
    If (OptionGray.Checked) Then
      strColor = "W"
    End If

    'Add the bold commend  to the color if we need it.
    If (OptionLight.Checked) Then
      ' For example, Red with Light checked gives "R+", so the script line reads COLOR R+/n. If no
      ' color is checked, the line gets just "" or "+".
      strColor = strColor & "+"
    End If

    ' The generated script starts by clearing the screen and printing a blank line.
    TextToAddHere = "CLS"
    TextToAddHere = TextToAddHere & vbCrLf & "?"

    'Let's add the COLOR command.
    TextToAddHere = TextToAddHere & vbCrLf & "COLOR " & strColor & "/n"

    'Let's add any ? commands
    'First, add the border or header or whatver string we have in BorderString

    TextToAddHere = TextToAddHere & vbCrLf & "? " & Chr(34) & BorderString & Chr(34)
    ' The header title is placed between Chr(34) quotes exactly as typed.
    TextToAddHere = TextToAddHere & vbCrLf & "? " & Chr(34) & txtHeaderTitle.Text & Chr(34)

    ' Let's do the date was now
    TextToAddHere = TextToAddHere & vbCrLf & "? " & Chr(34) & "Today is " & Chr(34) & " + @DAY + " & Chr(34) & ", " & Chr(34) & " + @MONTH + " & Chr(34) & " " & Chr(34) & " + @MDAYNO + " & Chr(34) & "." & Chr(34)

    'Let's add the thinner line after the date
    TextToAddHere = TextToAddHere & vbCrLf & "? " & Chr(34) & BorderString & Chr(34)

    'Now, what else is checked in the "Other Options?
    If (chkUserName.Checked) Then
      ' Each output line joins quoted literals and @ macros with " + ". For example, this produces
      ' ? "Hello "  + @FULLNAME + ".".
      TextToAddHere = TextToAddHere & vbCrLf & "? " & Chr(34) & "Hello " & Chr(34) & "  + @FULLNAME + " & Chr(34) & "." & Chr(34)
    End If

    ' The domain checkbox only picks which wording is used; a line naming @USERID is written
    ' either way.
    If (chkDomainName.Checked) Then
      TextToAddHere = TextToAddHere & vbCrLf & "? " & Chr(34) & "You are logged onto the " & Chr(34) & " + @DOMAIN + " & Chr(34) & " domain as " & Chr(34) & " + @USERID + " & Chr(34) & "." & Chr(34)
    Else
      TextToAddHere = TextToAddHere & vbCrLf & "? " & Chr(34) & "You are logged on as " & Chr(34) & " + @USERID + " & Chr(34) & "." & Chr(34)
    End If

    If (chkPrivilegeLevel.Checked) Then
      TextToAddHere = TextToAddHere & vbCrLf & "? " & Chr(34) & "Your access level in the domain is " & Chr(34) & " + @PRIV + " & Chr(34) & "." & Chr(34)
    End If

    ' This assignment is written even when password info is unchecked. For example, @MAXPWAGE 42
    ' and @PWAGE 10 give $expire = 31.
    TextToAddHere = TextToAddHere & vbCrLf & "$expire = (@MAXPWAGE - @PWAGE - 1)"

    If (chkPasswordInfo.Checked) Then
      TextToAddHere = TextToAddHere & vbCrLf & "? " & Chr(34) & "Your password is " & Chr(34) & " + @PWAGE + " & Chr(34) & " days old and will expire in " & Chr(34) & " + $expire + " & Chr(34) & " days." & Chr(34)

    End If

    'Here, we want to add another line that matches the line at before. 
    TextToAddHere = TextToAddHere & vbCrLf & "? " & Chr(34) & BorderString & Chr(34)

    'Set the default colors back
    TextToAddHere = TextToAddHere & vbCrLf & "COLOR w/n"
    TextToAddHere = TextToAddHere & vbCrLf & "?"

    'Hand TextToAddHere back for insertion into the script.
    Me.TextToInsert = TextToAddHere
    ' This marks the open document as modified through the shared module flag.
    GeneralFunctionsModule.DocumentChangedBoolean = True
    Me.Close()

  End Sub

  Private Sub NextButton_Click( _
      ByVal eventSender As System.Object, _
      ByVal eventArgs As System.EventArgs _
  ) Handles NextButton.Click
    intStepNumber = intStepNumber + 1
    SetupStepsDisplay()
    SetupButtons()

  End Sub

  Private Sub FrmInsertLogonDialog_Load( _
      ByVal eventSender As System.Object, _
      ByVal eventArgs As System.EventArgs _
  ) Handles MyBase.Load

    ' Every time the form loads, the wizard restarts at the intro step.
    intStepNumber = 0
    ' The handler is called directly so the Magenta, Brown and Gray labels match the dark/light
    ' state before the first step is shown.
    OptionDark_CheckedChanged(OptionDark, New System.EventArgs())
    SetupStepsDisplay()
    SetupButtons()

  End Sub

  Private Sub SetupStepsDisplay()

    ' Each case shows its own panel, bolds its step label and turns its indicator lime. It resets
    ' only the neighbouring steps to regular and gray, which is enough because Back and Next move
    ' one step at a time.
    Select Case intStepNumber

      Case 0
        lblHeader.Text = "This wizard helps you create a banner for displaying logon information after a user logs in."
        fraBannerDisplay.Visible = False
        lblStart.Font = New Font(lblStart.Font, FontStyle.Bold)
        sStart.BackColor = Color.Lime
        lblStep1.Font = New Font(lblStep1.Font, FontStyle.Regular)
        sStep1.BackColor = Color.Gray

      Case 1
        lblHeader.Text = "Enter the header message and border style for the display"
        fraBannerDisplay.Visible = True
        fraColors.Visible = False
        lblStep1.Font = New Font(lblStep1.Font, FontStyle.Bold)
        sStep1.BackColor = Color.Lime
        lblStart.Font = New Font(lblStart.Font, FontStyle.Regular)
        sStart.BackColor = Color.Gray
        lblStep2.Font = New Font(lblStep2.Font, FontStyle.Regular)
        sStep2.BackColor = Color.Gray

      Case 2
        lblHeader.Text = "What color do you want your message displayed in?"
        fraColors.Visible = True
        fraBannerDisplay.Visible = False
        fraOtherOptions.Visible = False
        lblStep2.Font = New Font(lblStep2.Font, FontStyle.Bold)
        sStep2.BackColor = Color.Lime
        lblStep1.Font = New Font(lblStep1.Font, FontStyle.Regular)
        sStep1.BackColor = Color.Gray
        lblStep3.Font = New Font(lblStep3.Font, FontStyle.Regular)
        sStep3.BackColor = Color.Gray

      Case 3
        lblHeader.Text = "What other information do you want listed within the banner?"
        fraOtherOptions.Visible = True
        fraColors.Visible = False
        lblStep3.Font = New Font(lblStep3.Font, FontStyle.Bold)
        sStep3.BackColor = Color.Lime
        lblStep2.Font = New Font(lblStep2.Font, FontStyle.Regular)
        sStep2.BackColor = Color.Gray
        lblFinish.Font = New Font(lblFinish.Font, FontStyle.Regular)
        ' Reaching step 3 turns the Finish indicator red; step 4 then turns it lime.
        sFinish.BackColor = Color.Red

      Case 4
        lblHeader.Text = "The wizard is now ready to insert your logon banner.  Press finish to insert."
        fraOtherOptions.Visible = False
        lblFinish.Font = New Font(lblFinish.Font, FontStyle.Bold)
        sFinish.BackColor = Color.Lime
        lblStep3.Font = New Font(lblStep3.Font, FontStyle.Regular)
        sStep3.BackColor = Color.Gray

    End Select

  End Sub

  Private Sub SetupButtons()

    ' At step 0, Back and Finish are disabled and Next is left as it is.
    If (intStepNumber < 1) Then
      Me.BackButton.Enabled = False
      Me.FinishButton.Enabled = False
    End If

    ' Finish is enabled from step 1 onward, so the text can be built before later steps are
    ' visited; unvisited options keep their current values.
    If (intStepNumber >= 1) Then
      Me.BackButton.Enabled = True
      Me.NextButton.Enabled = True
      Me.FinishButton.Enabled = True
    End If

    ' Disabling Next at step 4 keeps the step from going past 4, the last case SetupStepsDisplay
    ' handles.
    If (intStepNumber > 3) Then
      Me.NextButton.Enabled = False
    End If

  End Sub

  ''' <summary>
  ''' This handler runs for both Dark and Light changes and renames three options to their
  ''' light-palette names. Choosing Light also makes FinishButton_Click add "+" to the color letter.
  ''' </summary>
  Private Sub OptionDark_CheckedChanged(eventSender As Object, eventArgs As EventArgs) Handles OptionDark.CheckedChanged, OptionLight.CheckedChanged
    If (OptionDark.Checked = True) Then
      OptionMagenta.Text = "Magenta"
      OptionBrown.Text = "Brown"
      OptionGray.Text = "Light Gray"
    Else
      OptionMagenta.Text = "Pink"
      OptionBrown.Text = "Yellow"
      OptionGray.Text = "White"
    End If
  End Sub

End Class
