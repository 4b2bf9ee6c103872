' A four-step wizard dialog builds one line of drive-mapping script text of the form USE letter
' "share", with optional /USER, /PASSWORD and /PERSISTENT switches. Next and Back move
' intStepNumber up or down by one, and each move calls SetupStepsDisplay to show that step's panel
' and highlight its indicator, then SetupButtons to enable the navigation buttons. ShareNameOK
' guards both the entry to step 3 and Finish, and on failure it sends the wizard back to step 2.
' The result is exposed through the TextToInsert and CancelClicked properties.
Option Strict Off
Option Explicit On
Public Class InsertDriveMappingForm

    'This number describes the stage of the wizard
    Private intStepNumber As Integer

    ''' <summary>
    ''' Only the Cancel button sets this, so closing the form any other way leaves it False.
    ''' </summary>
    Private _CancelClicked As Boolean
    Property CancelClicked() As Boolean
        Get
            CancelClicked = _CancelClicked
        End Get
        Set(ByVal Value As Boolean)
            _CancelClicked = Value
        End Set
    End Property
    ''' <summary>
    ''' Stays Nothing unless Finish passes the share check.
    ''' </summary>
    Private _TextToInsert As String
    Property TextToInsert() As String
        Get
            TextToInsert = _TextToInsert
        End Get
        Set(ByVal Value As String)
            _TextToInsert = Value
        End Set
    End Property

    ''' <summary>
    ''' Clearing both boxes on uncheck means re-checking starts with empty credentials; Finish reads
    ''' them only while this box is checked.
    ''' </summary>
    Private Sub CheckBoxConnectAsDifferentUser_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CheckBoxConnectAsDifferentUser.CheckStateChanged

        If CheckBoxConnectAsDifferentUser.Checked = True Then
            lblUserName.Enabled = True
            lblPassword.Enabled = True
            txtUserName.Enabled = True
            txtPassword.Enabled = True
        Else
            'The user is not connecting as a different user
            lblUserName.Enabled = False
            lblPassword.Enabled = False
            txtUserName.Enabled = False
            txtPassword.Enabled = False

            'Clear values
            txtUserName.Text = ""
            txtPassword.Text = ""
        End If
    End Sub

    Private Sub BackButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BackButton.Click
        'Set the applicable design depending on what the value of intStepNumber
        intStepNumber -= 1

        SetupStepsDisplay()
        SetupButtons()
    End Sub

    Private Sub ButtonBrowseForShare_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonBrowseForShare.Click
        'The user wants to browse for a shared resource
        Using myFolderBrowserDialog As New FolderBrowserDialog
            myFolderBrowserDialog.Description = "Select the network resource that you will map the drive to:"
            ' Browsing starts at the path saved in the PathsFavorites setting.
            myFolderBrowserDialog.SelectedPath = My.Settings.PathsFavorites
            If myFolderBrowserDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                'set the text box containing the path to the
                'directory selected by the user
                Me.txtSharedResource.Text = myFolderBrowserDialog.SelectedPath
            End If
        End Using
    End Sub

    Private Sub CancelWizardButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CancelWizardButton.Click
        CancelClicked = True
        Me.Close()
    End Sub

    Private Sub FinishButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FinishButton.Click
        'The user wants to insert the mapping code

        'Make sure the share name is Ok
        If ShareNameOK() = False Then Exit Sub

        Dim sTextToInsert As String
        sTextToInsert = "USE "

        sTextToInsert += Trim(Me.ComboBoxDriveLetter.Text) + " "

        ' The share is wrapped in double quotes so a path with spaces stays one argument; drive Z:
        ' and share \\srv\data give USE Z: "\\srv\data".
        sTextToInsert += """" & Trim(Me.txtSharedResource.Text) & """"

        If CheckBoxConnectAsDifferentUser.Checked = True Then
            ' The user name and password are appended unquoted, giving for example USE Z:
            ' "\\srv\data" /USER:u1 /PASSWORD:p1, followed by /PERSISTENT when that box is
            ' checked.
            sTextToInsert += " /USER:" & Trim(txtUserName.Text) & " /PASSWORD:" & Trim(txtPassword.Text)
        End If

        If CheckBoxPersistantConnection.Checked = True Then
            sTextToInsert += " /PERSISTENT"
        End If

        Me.TextToInsert = sTextToInsert
        ' Marks the document as modified through a flag that is not declared in this class.
        DocumentChangedBoolean = True
        Me.Close()
    End Sub

    Private Sub NextButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NextButton.Click
        'Set the applicable design depending on what the value of intStepNumber
        intStepNumber += 1

        SetupStepsDisplay()
        SetupButtons()
    End Sub
    Private Sub FrmInsertDriveMapping_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Every load restarts at step 0, so a reused form does not resume at an earlier step.
        intStepNumber = 0
        SetupStepsDisplay()
        SetupButtons()
    End Sub

    Private Sub SetupStepsDisplay()
        ' Each case hides only the panels of neighbouring steps, because navigation moves one step
        ' at a time; the current step gets a bold label and a lime marker, and its neighbours are
        ' reset to regular and gray.
        Select Case intStepNumber
            Case 0 'Start
                Me.lblHeader.Text = "This wizard helps you create the code for mapping a network drive."

                Me.fraDrivetoMap.Visible = False

                Me.lblStart.Font = New System.Drawing.Font(lblStart.Font, FontStyle.Bold)
                Me.sStart.BackColor = System.Drawing.Color.Lime

                Me.lblStep1.Font = New System.Drawing.Font(lblStep1.Font, FontStyle.Regular)
                Me.sStep1.BackColor = System.Drawing.Color.Gray

            Case 1
                Me.lblHeader.Text = "Enter the drive letter to map"

                Me.fraDrivetoMap.Visible = True

                Me.fraSharedResource.Visible = False

                Me.lblStep1.Font = New System.Drawing.Font(lblStep1.Font, FontStyle.Bold)
                Me.sStep1.BackColor = System.Drawing.Color.Lime

                Me.lblStart.Font = New System.Drawing.Font(lblStart.Font, FontStyle.Regular)
                Me.sStart.BackColor = System.Drawing.Color.Gray

                Me.lblStep2.Font = New System.Drawing.Font(lblStep2.Font, FontStyle.Regular)
                Me.sStep2.BackColor = System.Drawing.Color.Gray

            Case 2
                Me.lblHeader.Text = "Enter the universal naming convention name of the shared resource or click browse to browse the network."

                Me.fraSharedResource.Visible = True

                Me.fraDrivetoMap.Visible = False

                Me.fraOtherOptions.Visible = False

                Me.lblStep2.Font = New System.Drawing.Font(lblStep2.Font, FontStyle.Bold)
                Me.sStep2.BackColor = System.Drawing.Color.Lime

                Me.lblStep1.Font = New System.Drawing.Font(lblStep1.Font, FontStyle.Regular)
                Me.sStep1.BackColor = System.Drawing.Color.Gray

                Me.lblStep3.Font = New System.Drawing.Font(lblStep3.Font, FontStyle.Regular)
                Me.sStep3.BackColor = System.Drawing.Color.Gray

            Case 3
                'Check that the entered share name is correct before showing the options
                If ShareNameOK() = True Then
                    Me.lblHeader.Text = "Select other options for this connection."

                    Me.fraOtherOptions.Visible = True

                    Me.fraSharedResource.Visible = False

                    Me.lblStep3.Font = New System.Drawing.Font(lblStep3.Font, FontStyle.Bold)
                    Me.sStep3.BackColor = System.Drawing.Color.Lime

                    Me.lblStep2.Font = New System.Drawing.Font(lblStep2.Font, FontStyle.Regular)
                    Me.sStep2.BackColor = System.Drawing.Color.Gray

                    Me.lblFinish.Font = New System.Drawing.Font(lblFinish.Font, FontStyle.Regular)
                    ' The finish marker is red at step 3 and turns lime only at step 4.
                    Me.sFinish.BackColor = System.Drawing.Color.Red
                End If

            Case 4
                'Make next stage
                Me.lblHeader.Text = "The wizard is now ready to insert your drive mapping code.  Press finish to insert."

                Me.fraOtherOptions.Visible = False

                Me.lblFinish.Font = New System.Drawing.Font(lblFinish.Font, FontStyle.Bold)
                Me.sFinish.BackColor = System.Drawing.Color.Lime

                Me.lblStep3.Font = New System.Drawing.Font(lblStep3.Font, FontStyle.Regular)
                Me.sStep3.BackColor = System.Drawing.Color.Gray

            ' Any other value leaves the display unchanged.
            Case Else

        End Select
    End Sub

    ''' <summary>
    ''' The three checks run in order: at step 0 Back and Finish are off, at steps 1 to 3 all three
    ''' are on, and at step 4 Next is turned off again; at step 0 Next keeps its current state.
    ''' </summary>
    Private Sub SetupButtons()
        'Disable buttons according to the value of intStepNumber
        If intStepNumber < 1 Then
            'disable back button
            Me.BackButton.Enabled = False
            'disable the finish button
            Me.FinishButton.Enabled = False
        End If

        If intStepNumber >= 1 Then
            'Enable back button
            Me.BackButton.Enabled = True
            'next page can be next or finish
            Me.NextButton.Enabled = True
            Me.FinishButton.Enabled = True
        End If

        If intStepNumber > 3 Then
            'disable next button at last stage
            Me.NextButton.Enabled = False
        End If
    End Sub
    Private Function ShareNameOK() As Boolean
        'This function takes the text from the shared resource
        'text box, and makes sure that the beginning is correct
        'for a share name

        If Mid(Trim(Me.txtSharedResource.Text), 1, 2) <> "\\" Then
            'share name entry is invalid, tell the user to retype it
            MsgBox("The share name does not appear to be correct.  Mapped drives must start with the server name followed by the share, for example \\ServerName\SharedFolder.  Please verify your entry.")
            ' Only the display is redrawn here, not the buttons, so the caller's own SetupButtons
            ' call or the current button state applies.
            intStepNumber = 2

            SetupStepsDisplay()

            ShareNameOK = False
        Else
            ShareNameOK = True
        End If
    End Function
End Class
