<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InsertMessageBoxForm
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InsertMessageBoxForm))
		Me.txtTimeout = New System.Windows.Forms.TextBox
		Me.txtTitle = New System.Windows.Forms.TextBox
		Me.txtMessage = New System.Windows.Forms.TextBox
		Me.CheckBoxSystemModal = New System.Windows.Forms.CheckBox
		Me.OptionSecond = New System.Windows.Forms.RadioButton
		Me.OptionThird = New System.Windows.Forms.RadioButton
		Me.OptionOKandCancel = New System.Windows.Forms.RadioButton
		Me.OptionAbortRetryandIgnore = New System.Windows.Forms.RadioButton
		Me.OptionYesNoandCancel = New System.Windows.Forms.RadioButton
		Me.OptionFirst = New System.Windows.Forms.RadioButton
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.OptionYesandNo = New System.Windows.Forms.RadioButton
		Me.Label2 = New System.Windows.Forms.Label
		Me.OptionRetryandCancel = New System.Windows.Forms.RadioButton
		Me.OptionOKOnly = New System.Windows.Forms.RadioButton
		Me.lblAssignResponseVariable = New System.Windows.Forms.Label
		Me.FinishButton = New System.Windows.Forms.Button
		Me.NextButton = New System.Windows.Forms.Button
		Me.BackButton = New System.Windows.Forms.Button
		Me.CancelWizardButton = New System.Windows.Forms.Button
		Me.fraOtherOptions = New System.Windows.Forms.Panel
		Me.sStep4 = New System.Windows.Forms.Label
		Me.sFinish = New System.Windows.Forms.Label
		Me.sStep3 = New System.Windows.Forms.Label
		Me.sStep2 = New System.Windows.Forms.Label
		Me.sStep1 = New System.Windows.Forms.Label
		Me.sStart = New System.Windows.Forms.Label
		Me.Line1 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Line2 = New System.Windows.Forms.Label
		Me.lblStep4 = New System.Windows.Forms.Label
		Me.lblStep2 = New System.Windows.Forms.Label
		Me.lblStep3 = New System.Windows.Forms.Label
		Me.lblStep1 = New System.Windows.Forms.Label
		Me.lblFinish = New System.Windows.Forms.Label
		Me.lblStart = New System.Windows.Forms.Label
		Me.Line3 = New System.Windows.Forms.Label
		Me.Line4 = New System.Windows.Forms.Label
		Me.Line5 = New System.Windows.Forms.Label
		Me.Shape1 = New System.Windows.Forms.Label
		Me.lblHeader = New System.Windows.Forms.Label
		Me.fraIcontoDisplay = New System.Windows.Forms.Panel
		Me.OptionStop = New System.Windows.Forms.RadioButton
		Me.OptionQuestion = New System.Windows.Forms.RadioButton
		Me.OptionExclamation = New System.Windows.Forms.RadioButton
		Me.OptionInfo = New System.Windows.Forms.RadioButton
		Me.Image4 = New System.Windows.Forms.PictureBox
		Me.Image3 = New System.Windows.Forms.PictureBox
		Me.Image2 = New System.Windows.Forms.PictureBox
		Me.Image1 = New System.Windows.Forms.PictureBox
		Me.fraUserInput = New System.Windows.Forms.Panel
		Me.txtVariable = New System.Windows.Forms.TextBox
		Me.OptionNoUserInput = New System.Windows.Forms.RadioButton
		Me.OptionAllowUserInput = New System.Windows.Forms.RadioButton
		Me.fraButtonsToDisplayForMessagebox = New System.Windows.Forms.Panel
		Me.sWhiteBackground = New System.Windows.Forms.Label
		Me.fraOtherOptions.SuspendLayout()
		Me.fraIcontoDisplay.SuspendLayout()
		CType(Me.Image4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Image1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.fraUserInput.SuspendLayout()
		Me.fraButtonsToDisplayForMessagebox.SuspendLayout()
		Me.SuspendLayout()
		'
		'txtTimeout
		'
		Me.txtTimeout.AcceptsReturn = True
		Me.txtTimeout.BackColor = System.Drawing.SystemColors.Window
		Me.txtTimeout.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTimeout.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTimeout.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTimeout.Location = New System.Drawing.Point(144, 152)
		Me.txtTimeout.MaxLength = 0
		Me.txtTimeout.Name = "txtTimeout"
		Me.txtTimeout.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTimeout.Size = New System.Drawing.Size(33, 20)
		Me.txtTimeout.TabIndex = 39
		Me.txtTimeout.Text = "0"
		'
		'txtTitle
		'
		Me.txtTitle.AcceptsReturn = True
		Me.txtTitle.BackColor = System.Drawing.SystemColors.Window
		Me.txtTitle.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtTitle.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtTitle.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtTitle.Location = New System.Drawing.Point(48, 64)
		Me.txtTitle.MaxLength = 0
		Me.txtTitle.Name = "txtTitle"
		Me.txtTitle.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtTitle.Size = New System.Drawing.Size(273, 20)
		Me.txtTitle.TabIndex = 37
		'
		'txtMessage
		'
		Me.txtMessage.AcceptsReturn = True
		Me.txtMessage.BackColor = System.Drawing.SystemColors.Window
		Me.txtMessage.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtMessage.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtMessage.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtMessage.Location = New System.Drawing.Point(8, 8)
		Me.txtMessage.MaxLength = 0
		Me.txtMessage.Multiline = True
		Me.txtMessage.Name = "txtMessage"
		Me.txtMessage.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtMessage.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me.txtMessage.Size = New System.Drawing.Size(313, 49)
		Me.txtMessage.TabIndex = 33
		'
		'CheckBoxSystemModal
		'
		Me.CheckBoxSystemModal.BackColor = System.Drawing.Color.White
		Me.CheckBoxSystemModal.Cursor = System.Windows.Forms.Cursors.Default
		Me.CheckBoxSystemModal.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckBoxSystemModal.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CheckBoxSystemModal.Location = New System.Drawing.Point(16, 128)
		Me.CheckBoxSystemModal.Name = "CheckBoxSystemModal"
		Me.CheckBoxSystemModal.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CheckBoxSystemModal.Size = New System.Drawing.Size(273, 17)
		Me.CheckBoxSystemModal.TabIndex = 31
		Me.CheckBoxSystemModal.Text = "Pause all other applications until user responds"
		Me.CheckBoxSystemModal.UseVisualStyleBackColor = False
		'
		'OptionSecond
		'
		Me.OptionSecond.BackColor = System.Drawing.Color.White
		Me.OptionSecond.Cursor = System.Windows.Forms.Cursors.Default
		Me.OptionSecond.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OptionSecond.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OptionSecond.Location = New System.Drawing.Point(80, 104)
		Me.OptionSecond.Name = "OptionSecond"
		Me.OptionSecond.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OptionSecond.Size = New System.Drawing.Size(73, 25)
		Me.OptionSecond.TabIndex = 30
		Me.OptionSecond.TabStop = True
		Me.OptionSecond.Text = "Second"
		Me.OptionSecond.UseVisualStyleBackColor = False
		'
		'OptionThird
		'
		Me.OptionThird.BackColor = System.Drawing.Color.White
		Me.OptionThird.Cursor = System.Windows.Forms.Cursors.Default
		Me.OptionThird.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OptionThird.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OptionThird.Location = New System.Drawing.Point(168, 104)
		Me.OptionThird.Name = "OptionThird"
		Me.OptionThird.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OptionThird.Size = New System.Drawing.Size(113, 25)
		Me.OptionThird.TabIndex = 29
		Me.OptionThird.TabStop = True
		Me.OptionThird.Text = "Third"
		Me.OptionThird.UseVisualStyleBackColor = False
		'
		'OptionOKandCancel
		'
		Me.OptionOKandCancel.BackColor = System.Drawing.Color.White
		Me.OptionOKandCancel.Cursor = System.Windows.Forms.Cursors.Default
		Me.OptionOKandCancel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OptionOKandCancel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OptionOKandCancel.Location = New System.Drawing.Point(8, 56)
		Me.OptionOKandCancel.Name = "OptionOKandCancel"
		Me.OptionOKandCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OptionOKandCancel.Size = New System.Drawing.Size(233, 17)
		Me.OptionOKandCancel.TabIndex = 18
		Me.OptionOKandCancel.TabStop = True
		Me.OptionOKandCancel.Text = "OK and Cancel"
		Me.OptionOKandCancel.UseVisualStyleBackColor = False
		'
		'OptionAbortRetryandIgnore
		'
		Me.OptionAbortRetryandIgnore.BackColor = System.Drawing.Color.White
		Me.OptionAbortRetryandIgnore.Cursor = System.Windows.Forms.Cursors.Default
		Me.OptionAbortRetryandIgnore.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OptionAbortRetryandIgnore.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OptionAbortRetryandIgnore.Location = New System.Drawing.Point(8, 80)
		Me.OptionAbortRetryandIgnore.Name = "OptionAbortRetryandIgnore"
		Me.OptionAbortRetryandIgnore.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OptionAbortRetryandIgnore.Size = New System.Drawing.Size(233, 17)
		Me.OptionAbortRetryandIgnore.TabIndex = 17
		Me.OptionAbortRetryandIgnore.TabStop = True
		Me.OptionAbortRetryandIgnore.Text = "Abort, Retry, and Ignore"
		Me.OptionAbortRetryandIgnore.UseVisualStyleBackColor = False
		'
		'OptionYesNoandCancel
		'
		Me.OptionYesNoandCancel.BackColor = System.Drawing.Color.White
		Me.OptionYesNoandCancel.Cursor = System.Windows.Forms.Cursors.Default
		Me.OptionYesNoandCancel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OptionYesNoandCancel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OptionYesNoandCancel.Location = New System.Drawing.Point(8, 104)
		Me.OptionYesNoandCancel.Name = "OptionYesNoandCancel"
		Me.OptionYesNoandCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OptionYesNoandCancel.Size = New System.Drawing.Size(233, 17)
		Me.OptionYesNoandCancel.TabIndex = 16
		Me.OptionYesNoandCancel.TabStop = True
		Me.OptionYesNoandCancel.Text = "Yes, No, and Cancel"
		Me.OptionYesNoandCancel.UseVisualStyleBackColor = False
		'
		'OptionFirst
		'
		Me.OptionFirst.BackColor = System.Drawing.Color.White
		Me.OptionFirst.Cursor = System.Windows.Forms.Cursors.Default
		Me.OptionFirst.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OptionFirst.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OptionFirst.Location = New System.Drawing.Point(16, 104)
		Me.OptionFirst.Name = "OptionFirst"
		Me.OptionFirst.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OptionFirst.Size = New System.Drawing.Size(73, 25)
		Me.OptionFirst.TabIndex = 27
		Me.OptionFirst.TabStop = True
		Me.OptionFirst.Text = "First"
		Me.OptionFirst.UseVisualStyleBackColor = False
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.Color.White
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(184, 152)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(137, 17)
		Me.Label5.TabIndex = 40
		Me.Label5.Text = "second.  (0 for no timeout)"
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.Color.White
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(16, 152)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(128, 17)
		Me.Label4.TabIndex = 38
		Me.Label4.Text = "Close message box after"
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.Color.White
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(8, 64)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(33, 17)
		Me.Label3.TabIndex = 36
		Me.Label3.Text = "Title:"
		'
		'OptionYesandNo
		'
		Me.OptionYesandNo.BackColor = System.Drawing.Color.White
		Me.OptionYesandNo.Cursor = System.Windows.Forms.Cursors.Default
		Me.OptionYesandNo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OptionYesandNo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OptionYesandNo.Location = New System.Drawing.Point(8, 128)
		Me.OptionYesandNo.Name = "OptionYesandNo"
		Me.OptionYesandNo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OptionYesandNo.Size = New System.Drawing.Size(233, 17)
		Me.OptionYesandNo.TabIndex = 15
		Me.OptionYesandNo.TabStop = True
		Me.OptionYesandNo.Text = "Yes and No"
		Me.OptionYesandNo.UseVisualStyleBackColor = False
		'
		'Label2
		'
		Me.Label2.BackColor = System.Drawing.Color.White
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Location = New System.Drawing.Point(8, 88)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(137, 17)
		Me.Label2.TabIndex = 28
		Me.Label2.Text = "Default button"
		'
		'OptionRetryandCancel
		'
		Me.OptionRetryandCancel.BackColor = System.Drawing.Color.White
		Me.OptionRetryandCancel.Cursor = System.Windows.Forms.Cursors.Default
		Me.OptionRetryandCancel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OptionRetryandCancel.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OptionRetryandCancel.Location = New System.Drawing.Point(8, 152)
		Me.OptionRetryandCancel.Name = "OptionRetryandCancel"
		Me.OptionRetryandCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OptionRetryandCancel.Size = New System.Drawing.Size(129, 17)
		Me.OptionRetryandCancel.TabIndex = 14
		Me.OptionRetryandCancel.TabStop = True
		Me.OptionRetryandCancel.Text = "Retry and Cancel"
		Me.OptionRetryandCancel.UseVisualStyleBackColor = False
		'
		'OptionOKOnly
		'
		Me.OptionOKOnly.BackColor = System.Drawing.Color.White
		Me.OptionOKOnly.Cursor = System.Windows.Forms.Cursors.Default
		Me.OptionOKOnly.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OptionOKOnly.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OptionOKOnly.Location = New System.Drawing.Point(8, 32)
		Me.OptionOKOnly.Name = "OptionOKOnly"
		Me.OptionOKOnly.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OptionOKOnly.Size = New System.Drawing.Size(233, 17)
		Me.OptionOKOnly.TabIndex = 13
		Me.OptionOKOnly.TabStop = True
		Me.OptionOKOnly.Text = "OK only"
		Me.OptionOKOnly.UseVisualStyleBackColor = False
		'
		'lblAssignResponseVariable
		'
		Me.lblAssignResponseVariable.BackColor = System.Drawing.Color.White
		Me.lblAssignResponseVariable.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblAssignResponseVariable.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblAssignResponseVariable.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblAssignResponseVariable.Location = New System.Drawing.Point(40, 104)
		Me.lblAssignResponseVariable.Name = "lblAssignResponseVariable"
		Me.lblAssignResponseVariable.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblAssignResponseVariable.Size = New System.Drawing.Size(241, 17)
		Me.lblAssignResponseVariable.TabIndex = 34
		Me.lblAssignResponseVariable.Text = "Assign the response to this variable:"
		'
		'FinishButton
		'
		Me.FinishButton.BackColor = System.Drawing.SystemColors.Control
		Me.FinishButton.Cursor = System.Windows.Forms.Cursors.Default
		Me.FinishButton.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FinishButton.ForeColor = System.Drawing.SystemColors.ControlText
		Me.FinishButton.Location = New System.Drawing.Point(424, 322)
		Me.FinishButton.Name = "FinishButton"
		Me.FinishButton.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.FinishButton.Size = New System.Drawing.Size(73, 25)
		Me.FinishButton.TabIndex = 58
		Me.FinishButton.Text = "&Finish"
		Me.FinishButton.UseVisualStyleBackColor = True
		'
		'NextButton
		'
		Me.NextButton.BackColor = System.Drawing.SystemColors.Control
		Me.NextButton.Cursor = System.Windows.Forms.Cursors.Default
		Me.NextButton.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.NextButton.ForeColor = System.Drawing.SystemColors.ControlText
		Me.NextButton.Location = New System.Drawing.Point(328, 322)
		Me.NextButton.Name = "NextButton"
		Me.NextButton.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.NextButton.Size = New System.Drawing.Size(73, 25)
		Me.NextButton.TabIndex = 57
		Me.NextButton.Text = "&Next >"
		Me.NextButton.UseVisualStyleBackColor = True
		'
		'BackButton
		'
		Me.BackButton.BackColor = System.Drawing.SystemColors.Control
		Me.BackButton.Cursor = System.Windows.Forms.Cursors.Default
		Me.BackButton.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BackButton.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BackButton.Location = New System.Drawing.Point(256, 322)
		Me.BackButton.Name = "BackButton"
		Me.BackButton.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BackButton.Size = New System.Drawing.Size(73, 25)
		Me.BackButton.TabIndex = 56
		Me.BackButton.Text = "< &Back"
		Me.BackButton.UseVisualStyleBackColor = True
		'
		'CancelWizardButton
		'
		Me.CancelWizardButton.BackColor = System.Drawing.SystemColors.Control
		Me.CancelWizardButton.Cursor = System.Windows.Forms.Cursors.Default
		Me.CancelWizardButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
		Me.CancelWizardButton.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CancelWizardButton.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CancelWizardButton.Location = New System.Drawing.Point(160, 322)
		Me.CancelWizardButton.Name = "CancelWizardButton"
		Me.CancelWizardButton.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CancelWizardButton.Size = New System.Drawing.Size(73, 25)
		Me.CancelWizardButton.TabIndex = 55
		Me.CancelWizardButton.Text = "&Cancel"
		Me.CancelWizardButton.UseVisualStyleBackColor = True
		'
		'fraOtherOptions
		'
		Me.fraOtherOptions.BackColor = System.Drawing.Color.White
		Me.fraOtherOptions.Controls.Add(Me.txtTimeout)
		Me.fraOtherOptions.Controls.Add(Me.txtTitle)
		Me.fraOtherOptions.Controls.Add(Me.txtMessage)
		Me.fraOtherOptions.Controls.Add(Me.CheckBoxSystemModal)
		Me.fraOtherOptions.Controls.Add(Me.OptionSecond)
		Me.fraOtherOptions.Controls.Add(Me.OptionThird)
		Me.fraOtherOptions.Controls.Add(Me.OptionFirst)
		Me.fraOtherOptions.Controls.Add(Me.Label5)
		Me.fraOtherOptions.Controls.Add(Me.Label4)
		Me.fraOtherOptions.Controls.Add(Me.Label3)
		Me.fraOtherOptions.Controls.Add(Me.Label2)
		Me.fraOtherOptions.Cursor = System.Windows.Forms.Cursors.Default
		Me.fraOtherOptions.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraOtherOptions.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraOtherOptions.Location = New System.Drawing.Point(136, 122)
		Me.fraOtherOptions.Name = "fraOtherOptions"
		Me.fraOtherOptions.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraOtherOptions.Size = New System.Drawing.Size(334, 174)
		Me.fraOtherOptions.TabIndex = 70
		Me.fraOtherOptions.Visible = False
		'
		'sStep4
		'
		Me.sStep4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.sStep4.Cursor = System.Windows.Forms.Cursors.Default
		Me.sStep4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.sStep4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.sStep4.Location = New System.Drawing.Point(24, 186)
		Me.sStep4.Name = "sStep4"
		Me.sStep4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.sStep4.Size = New System.Drawing.Size(17, 17)
		Me.sStep4.TabIndex = 76
		'
		'sFinish
		'
		Me.sFinish.BackColor = System.Drawing.Color.Red
		Me.sFinish.Cursor = System.Windows.Forms.Cursors.Default
		Me.sFinish.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.sFinish.ForeColor = System.Drawing.SystemColors.ControlText
		Me.sFinish.Location = New System.Drawing.Point(8, 226)
		Me.sFinish.Name = "sFinish"
		Me.sFinish.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.sFinish.Size = New System.Drawing.Size(17, 17)
		Me.sFinish.TabIndex = 75
		'
		'sStep3
		'
		Me.sStep3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.sStep3.Cursor = System.Windows.Forms.Cursors.Default
		Me.sStep3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.sStep3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.sStep3.Location = New System.Drawing.Point(24, 138)
		Me.sStep3.Name = "sStep3"
		Me.sStep3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.sStep3.Size = New System.Drawing.Size(17, 17)
		Me.sStep3.TabIndex = 74
		'
		'sStep2
		'
		Me.sStep2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.sStep2.Cursor = System.Windows.Forms.Cursors.Default
		Me.sStep2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.sStep2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.sStep2.Location = New System.Drawing.Point(24, 98)
		Me.sStep2.Name = "sStep2"
		Me.sStep2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.sStep2.Size = New System.Drawing.Size(17, 17)
		Me.sStep2.TabIndex = 73
		'
		'sStep1
		'
		Me.sStep1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.sStep1.Cursor = System.Windows.Forms.Cursors.Default
		Me.sStep1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.sStep1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.sStep1.Location = New System.Drawing.Point(24, 58)
		Me.sStep1.Name = "sStep1"
		Me.sStep1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.sStep1.Size = New System.Drawing.Size(17, 17)
		Me.sStep1.TabIndex = 72
		'
		'sStart
		'
		Me.sStart.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.sStart.Cursor = System.Windows.Forms.Cursors.Default
		Me.sStart.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.sStart.ForeColor = System.Drawing.SystemColors.ControlText
		Me.sStart.Location = New System.Drawing.Point(8, 18)
		Me.sStart.Name = "sStart"
		Me.sStart.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.sStart.Size = New System.Drawing.Size(17, 17)
		Me.sStart.TabIndex = 71
		'
		'Line1
		'
		Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line1.Location = New System.Drawing.Point(0, 306)
		Me.Line1.Name = "Line1"
		Me.Line1.Size = New System.Drawing.Size(616, 1)
		Me.Line1.TabIndex = 77
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.Color.Black
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Arial Black", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.Color.White
		Me.Label1.Location = New System.Drawing.Point(128, -6)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(353, 57)
		Me.Label1.TabIndex = 65
		Me.Label1.Text = "Message Box"
		'
		'Line2
		'
		Me.Line2.BackColor = System.Drawing.SystemColors.Window
		Me.Line2.Location = New System.Drawing.Point(16, 34)
		Me.Line2.Name = "Line2"
		Me.Line2.Size = New System.Drawing.Size(1, 192)
		Me.Line2.TabIndex = 78
		'
		'lblStep4
		'
		Me.lblStep4.BackColor = System.Drawing.Color.Black
		Me.lblStep4.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblStep4.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblStep4.ForeColor = System.Drawing.Color.White
		Me.lblStep4.Location = New System.Drawing.Point(48, 186)
		Me.lblStep4.Name = "lblStep4"
		Me.lblStep4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblStep4.Size = New System.Drawing.Size(81, 17)
		Me.lblStep4.TabIndex = 64
		Me.lblStep4.Text = "Options"
		'
		'lblStep2
		'
		Me.lblStep2.BackColor = System.Drawing.Color.Black
		Me.lblStep2.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblStep2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblStep2.ForeColor = System.Drawing.Color.White
		Me.lblStep2.Location = New System.Drawing.Point(48, 98)
		Me.lblStep2.Name = "lblStep2"
		Me.lblStep2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblStep2.Size = New System.Drawing.Size(81, 17)
		Me.lblStep2.TabIndex = 63
		Me.lblStep2.Text = "Buttons"
		'
		'lblStep3
		'
		Me.lblStep3.BackColor = System.Drawing.Color.Black
		Me.lblStep3.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblStep3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblStep3.ForeColor = System.Drawing.Color.White
		Me.lblStep3.Location = New System.Drawing.Point(48, 138)
		Me.lblStep3.Name = "lblStep3"
		Me.lblStep3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblStep3.Size = New System.Drawing.Size(73, 17)
		Me.lblStep3.TabIndex = 62
		Me.lblStep3.Text = "Icon"
		'
		'lblStep1
		'
		Me.lblStep1.BackColor = System.Drawing.Color.Black
		Me.lblStep1.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblStep1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblStep1.ForeColor = System.Drawing.Color.White
		Me.lblStep1.Location = New System.Drawing.Point(48, 58)
		Me.lblStep1.Name = "lblStep1"
		Me.lblStep1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblStep1.Size = New System.Drawing.Size(81, 17)
		Me.lblStep1.TabIndex = 61
		Me.lblStep1.Text = "User Input"
		'
		'lblFinish
		'
		Me.lblFinish.BackColor = System.Drawing.Color.Black
		Me.lblFinish.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblFinish.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblFinish.ForeColor = System.Drawing.Color.White
		Me.lblFinish.Location = New System.Drawing.Point(40, 226)
		Me.lblFinish.Name = "lblFinish"
		Me.lblFinish.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblFinish.Size = New System.Drawing.Size(57, 17)
		Me.lblFinish.TabIndex = 60
		Me.lblFinish.Text = "Finish"
		'
		'lblStart
		'
		Me.lblStart.BackColor = System.Drawing.Color.Black
		Me.lblStart.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblStart.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblStart.ForeColor = System.Drawing.Color.White
		Me.lblStart.Location = New System.Drawing.Point(40, 18)
		Me.lblStart.Name = "lblStart"
		Me.lblStart.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblStart.Size = New System.Drawing.Size(57, 17)
		Me.lblStart.TabIndex = 59
		Me.lblStart.Text = "Start"
		'
		'Line3
		'
		Me.Line3.BackColor = System.Drawing.SystemColors.Window
		Me.Line3.Location = New System.Drawing.Point(32, 26)
		Me.Line3.Name = "Line3"
		Me.Line3.Size = New System.Drawing.Size(1, 208)
		Me.Line3.TabIndex = 79
		'
		'Line4
		'
		Me.Line4.BackColor = System.Drawing.SystemColors.Window
		Me.Line4.Location = New System.Drawing.Point(16, 26)
		Me.Line4.Name = "Line4"
		Me.Line4.Size = New System.Drawing.Size(16, 1)
		Me.Line4.TabIndex = 80
		'
		'Line5
		'
		Me.Line5.BackColor = System.Drawing.SystemColors.Window
		Me.Line5.Location = New System.Drawing.Point(16, 234)
		Me.Line5.Name = "Line5"
		Me.Line5.Size = New System.Drawing.Size(16, 1)
		Me.Line5.TabIndex = 81
		'
		'Shape1
		'
		Me.Shape1.BackColor = System.Drawing.Color.Black
		Me.Shape1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.Shape1.Location = New System.Drawing.Point(0, -6)
		Me.Shape1.Name = "Shape1"
		Me.Shape1.Size = New System.Drawing.Size(129, 313)
		Me.Shape1.TabIndex = 82
		'
		'lblHeader
		'
		Me.lblHeader.BackColor = System.Drawing.SystemColors.Window
		Me.lblHeader.Cursor = System.Windows.Forms.Cursors.Default
		Me.lblHeader.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHeader.ForeColor = System.Drawing.SystemColors.WindowText
		Me.lblHeader.Location = New System.Drawing.Point(160, 58)
		Me.lblHeader.Name = "lblHeader"
		Me.lblHeader.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.lblHeader.Size = New System.Drawing.Size(313, 57)
		Me.lblHeader.TabIndex = 66
		'
		'fraIcontoDisplay
		'
		Me.fraIcontoDisplay.BackColor = System.Drawing.Color.White
		Me.fraIcontoDisplay.Controls.Add(Me.OptionStop)
		Me.fraIcontoDisplay.Controls.Add(Me.OptionQuestion)
		Me.fraIcontoDisplay.Controls.Add(Me.OptionExclamation)
		Me.fraIcontoDisplay.Controls.Add(Me.OptionInfo)
		Me.fraIcontoDisplay.Controls.Add(Me.Image4)
		Me.fraIcontoDisplay.Controls.Add(Me.Image3)
		Me.fraIcontoDisplay.Controls.Add(Me.Image2)
		Me.fraIcontoDisplay.Controls.Add(Me.Image1)
		Me.fraIcontoDisplay.Cursor = System.Windows.Forms.Cursors.Default
		Me.fraIcontoDisplay.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraIcontoDisplay.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraIcontoDisplay.Location = New System.Drawing.Point(136, 122)
		Me.fraIcontoDisplay.Name = "fraIcontoDisplay"
		Me.fraIcontoDisplay.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraIcontoDisplay.Size = New System.Drawing.Size(334, 174)
		Me.fraIcontoDisplay.TabIndex = 69
		Me.fraIcontoDisplay.Text = "Frame1"
		Me.fraIcontoDisplay.Visible = False
		'
		'OptionStop
		'
		Me.OptionStop.BackColor = System.Drawing.Color.White
		Me.OptionStop.Cursor = System.Windows.Forms.Cursors.Default
		Me.OptionStop.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OptionStop.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OptionStop.Location = New System.Drawing.Point(8, 40)
		Me.OptionStop.Name = "OptionStop"
		Me.OptionStop.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OptionStop.Size = New System.Drawing.Size(81, 25)
		Me.OptionStop.TabIndex = 24
		Me.OptionStop.TabStop = True
		Me.OptionStop.Text = "Stop symbol"
		Me.OptionStop.UseVisualStyleBackColor = False
		'
		'OptionQuestion
		'
		Me.OptionQuestion.BackColor = System.Drawing.Color.White
		Me.OptionQuestion.Cursor = System.Windows.Forms.Cursors.Default
		Me.OptionQuestion.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OptionQuestion.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OptionQuestion.Location = New System.Drawing.Point(8, 104)
		Me.OptionQuestion.Name = "OptionQuestion"
		Me.OptionQuestion.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OptionQuestion.Size = New System.Drawing.Size(89, 25)
		Me.OptionQuestion.TabIndex = 23
		Me.OptionQuestion.TabStop = True
		Me.OptionQuestion.Text = "Question mark"
		Me.OptionQuestion.UseVisualStyleBackColor = False
		'
		'OptionExclamation
		'
		Me.OptionExclamation.BackColor = System.Drawing.Color.White
		Me.OptionExclamation.Cursor = System.Windows.Forms.Cursors.Default
		Me.OptionExclamation.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OptionExclamation.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OptionExclamation.Location = New System.Drawing.Point(160, 40)
		Me.OptionExclamation.Name = "OptionExclamation"
		Me.OptionExclamation.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OptionExclamation.Size = New System.Drawing.Size(105, 25)
		Me.OptionExclamation.TabIndex = 22
		Me.OptionExclamation.TabStop = True
		Me.OptionExclamation.Text = "Exclamation mark"
		Me.OptionExclamation.UseVisualStyleBackColor = False
		'
		'OptionInfo
		'
		Me.OptionInfo.BackColor = System.Drawing.Color.White
		Me.OptionInfo.Cursor = System.Windows.Forms.Cursors.Default
		Me.OptionInfo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OptionInfo.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OptionInfo.Location = New System.Drawing.Point(160, 104)
		Me.OptionInfo.Name = "OptionInfo"
		Me.OptionInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OptionInfo.Size = New System.Drawing.Size(113, 25)
		Me.OptionInfo.TabIndex = 21
		Me.OptionInfo.TabStop = True
		Me.OptionInfo.Text = "Information symbol"
		Me.OptionInfo.UseVisualStyleBackColor = False
		'
		'Image4
		'
		Me.Image4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Image4.Image = CType(resources.GetObject("Image4.Image"), System.Drawing.Image)
		Me.Image4.Location = New System.Drawing.Point(280, 40)
		Me.Image4.Name = "Image4"
		Me.Image4.Size = New System.Drawing.Size(32, 32)
		Me.Image4.TabIndex = 25
		Me.Image4.TabStop = False
		'
		'Image3
		'
		Me.Image3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Image3.Image = CType(resources.GetObject("Image3.Image"), System.Drawing.Image)
		Me.Image3.Location = New System.Drawing.Point(104, 104)
		Me.Image3.Name = "Image3"
		Me.Image3.Size = New System.Drawing.Size(32, 32)
		Me.Image3.TabIndex = 26
		Me.Image3.TabStop = False
		'
		'Image2
		'
		Me.Image2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Image2.Image = CType(resources.GetObject("Image2.Image"), System.Drawing.Image)
		Me.Image2.Location = New System.Drawing.Point(280, 104)
		Me.Image2.Name = "Image2"
		Me.Image2.Size = New System.Drawing.Size(32, 32)
		Me.Image2.TabIndex = 27
		Me.Image2.TabStop = False
		'
		'Image1
		'
		Me.Image1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Image1.Image = CType(resources.GetObject("Image1.Image"), System.Drawing.Image)
		Me.Image1.Location = New System.Drawing.Point(104, 40)
		Me.Image1.Name = "Image1"
		Me.Image1.Size = New System.Drawing.Size(32, 32)
		Me.Image1.TabIndex = 28
		Me.Image1.TabStop = False
		'
		'fraUserInput
		'
		Me.fraUserInput.BackColor = System.Drawing.Color.White
		Me.fraUserInput.Controls.Add(Me.txtVariable)
		Me.fraUserInput.Controls.Add(Me.OptionNoUserInput)
		Me.fraUserInput.Controls.Add(Me.OptionAllowUserInput)
		Me.fraUserInput.Controls.Add(Me.lblAssignResponseVariable)
		Me.fraUserInput.Cursor = System.Windows.Forms.Cursors.Default
		Me.fraUserInput.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraUserInput.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraUserInput.Location = New System.Drawing.Point(136, 122)
		Me.fraUserInput.Name = "fraUserInput"
		Me.fraUserInput.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraUserInput.Size = New System.Drawing.Size(334, 174)
		Me.fraUserInput.TabIndex = 68
		Me.fraUserInput.Visible = False
		'
		'txtVariable
		'
		Me.txtVariable.AcceptsReturn = True
		Me.txtVariable.BackColor = System.Drawing.SystemColors.Window
		Me.txtVariable.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtVariable.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtVariable.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtVariable.Location = New System.Drawing.Point(40, 120)
		Me.txtVariable.MaxLength = 0
		Me.txtVariable.Name = "txtVariable"
		Me.txtVariable.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.txtVariable.Size = New System.Drawing.Size(225, 20)
		Me.txtVariable.TabIndex = 35
		Me.txtVariable.Text = "$MessageResponse"
		'
		'OptionNoUserInput
		'
		Me.OptionNoUserInput.BackColor = System.Drawing.Color.White
		Me.OptionNoUserInput.Cursor = System.Windows.Forms.Cursors.Default
		Me.OptionNoUserInput.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OptionNoUserInput.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OptionNoUserInput.Location = New System.Drawing.Point(16, 32)
		Me.OptionNoUserInput.Name = "OptionNoUserInput"
		Me.OptionNoUserInput.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OptionNoUserInput.Size = New System.Drawing.Size(249, 25)
		Me.OptionNoUserInput.TabIndex = 32
		Me.OptionNoUserInput.TabStop = True
		Me.OptionNoUserInput.Text = "Display a message box with an O.K. button"
		Me.OptionNoUserInput.UseVisualStyleBackColor = False
		'
		'OptionAllowUserInput
		'
		Me.OptionAllowUserInput.BackColor = System.Drawing.Color.White
		Me.OptionAllowUserInput.Cursor = System.Windows.Forms.Cursors.Default
		Me.OptionAllowUserInput.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OptionAllowUserInput.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OptionAllowUserInput.Location = New System.Drawing.Point(16, 72)
		Me.OptionAllowUserInput.Name = "OptionAllowUserInput"
		Me.OptionAllowUserInput.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OptionAllowUserInput.Size = New System.Drawing.Size(249, 25)
		Me.OptionAllowUserInput.TabIndex = 25
		Me.OptionAllowUserInput.TabStop = True
		Me.OptionAllowUserInput.Text = "Allow user to respond to message box and keep track of reply"
		Me.OptionAllowUserInput.UseVisualStyleBackColor = False
		'
		'fraButtonsToDisplayForMessagebox
		'
		Me.fraButtonsToDisplayForMessagebox.BackColor = System.Drawing.Color.White
		Me.fraButtonsToDisplayForMessagebox.Controls.Add(Me.OptionOKandCancel)
		Me.fraButtonsToDisplayForMessagebox.Controls.Add(Me.OptionAbortRetryandIgnore)
		Me.fraButtonsToDisplayForMessagebox.Controls.Add(Me.OptionYesNoandCancel)
		Me.fraButtonsToDisplayForMessagebox.Controls.Add(Me.OptionYesandNo)
		Me.fraButtonsToDisplayForMessagebox.Controls.Add(Me.OptionRetryandCancel)
		Me.fraButtonsToDisplayForMessagebox.Controls.Add(Me.OptionOKOnly)
		Me.fraButtonsToDisplayForMessagebox.Cursor = System.Windows.Forms.Cursors.Default
		Me.fraButtonsToDisplayForMessagebox.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fraButtonsToDisplayForMessagebox.ForeColor = System.Drawing.SystemColors.ControlText
		Me.fraButtonsToDisplayForMessagebox.Location = New System.Drawing.Point(136, 122)
		Me.fraButtonsToDisplayForMessagebox.Name = "fraButtonsToDisplayForMessagebox"
		Me.fraButtonsToDisplayForMessagebox.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.fraButtonsToDisplayForMessagebox.Size = New System.Drawing.Size(334, 174)
		Me.fraButtonsToDisplayForMessagebox.TabIndex = 67
		Me.fraButtonsToDisplayForMessagebox.Visible = False
		'
		'sWhiteBackground
		'
		Me.sWhiteBackground.BackColor = System.Drawing.SystemColors.Window
		Me.sWhiteBackground.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.sWhiteBackground.Location = New System.Drawing.Point(128, -6)
		Me.sWhiteBackground.Name = "sWhiteBackground"
		Me.sWhiteBackground.Size = New System.Drawing.Size(414, 313)
		Me.sWhiteBackground.TabIndex = 83
		'
		'InsertMessageBoxForm
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(524, 357)
		Me.ControlBox = False
		Me.Controls.Add(Me.FinishButton)
		Me.Controls.Add(Me.NextButton)
		Me.Controls.Add(Me.BackButton)
		Me.Controls.Add(Me.CancelWizardButton)
		Me.Controls.Add(Me.fraOtherOptions)
		Me.Controls.Add(Me.sStep4)
		Me.Controls.Add(Me.sFinish)
		Me.Controls.Add(Me.sStep3)
		Me.Controls.Add(Me.sStep2)
		Me.Controls.Add(Me.sStep1)
		Me.Controls.Add(Me.sStart)
		Me.Controls.Add(Me.Line1)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.Line2)
		Me.Controls.Add(Me.lblStep4)
		Me.Controls.Add(Me.lblStep2)
		Me.Controls.Add(Me.lblStep3)
		Me.Controls.Add(Me.lblStep1)
		Me.Controls.Add(Me.lblFinish)
		Me.Controls.Add(Me.lblStart)
		Me.Controls.Add(Me.Line3)
		Me.Controls.Add(Me.Line4)
		Me.Controls.Add(Me.Line5)
		Me.Controls.Add(Me.Shape1)
		Me.Controls.Add(Me.lblHeader)
		Me.Controls.Add(Me.fraIcontoDisplay)
		Me.Controls.Add(Me.fraUserInput)
		Me.Controls.Add(Me.fraButtonsToDisplayForMessagebox)
		Me.Controls.Add(Me.sWhiteBackground)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Name = "InsertMessageBoxForm"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "Insert Message Box Wizard"
		Me.fraOtherOptions.ResumeLayout(False)
		Me.fraOtherOptions.PerformLayout()
		Me.fraIcontoDisplay.ResumeLayout(False)
		CType(Me.Image4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Image3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Image2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Image1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.fraUserInput.ResumeLayout(False)
		Me.fraUserInput.PerformLayout()
		Me.fraButtonsToDisplayForMessagebox.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
	Public WithEvents txtTimeout As System.Windows.Forms.TextBox
	Public WithEvents txtTitle As System.Windows.Forms.TextBox
	Public WithEvents txtMessage As System.Windows.Forms.TextBox
	Public WithEvents CheckBoxSystemModal As System.Windows.Forms.CheckBox
	Public WithEvents OptionSecond As System.Windows.Forms.RadioButton
	Public WithEvents OptionThird As System.Windows.Forms.RadioButton
	Public WithEvents OptionOKandCancel As System.Windows.Forms.RadioButton
	Public WithEvents OptionAbortRetryandIgnore As System.Windows.Forms.RadioButton
	Public WithEvents OptionYesNoandCancel As System.Windows.Forms.RadioButton
	Public WithEvents OptionFirst As System.Windows.Forms.RadioButton
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents OptionYesandNo As System.Windows.Forms.RadioButton
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents OptionRetryandCancel As System.Windows.Forms.RadioButton
	Public WithEvents OptionOKOnly As System.Windows.Forms.RadioButton
	Public WithEvents lblAssignResponseVariable As System.Windows.Forms.Label
	Public WithEvents FinishButton As System.Windows.Forms.Button
	Public WithEvents NextButton As System.Windows.Forms.Button
	Public WithEvents BackButton As System.Windows.Forms.Button
	Public WithEvents CancelWizardButton As System.Windows.Forms.Button
	Public WithEvents fraOtherOptions As System.Windows.Forms.Panel
	Public WithEvents sStep4 As System.Windows.Forms.Label
	Public WithEvents sFinish As System.Windows.Forms.Label
	Public WithEvents sStep3 As System.Windows.Forms.Label
	Public WithEvents sStep2 As System.Windows.Forms.Label
	Public WithEvents sStep1 As System.Windows.Forms.Label
	Public WithEvents sStart As System.Windows.Forms.Label
	Public WithEvents Line1 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Line2 As System.Windows.Forms.Label
	Public WithEvents lblStep4 As System.Windows.Forms.Label
	Public WithEvents lblStep2 As System.Windows.Forms.Label
	Public WithEvents lblStep3 As System.Windows.Forms.Label
	Public WithEvents lblStep1 As System.Windows.Forms.Label
	Public WithEvents lblFinish As System.Windows.Forms.Label
	Public WithEvents lblStart As System.Windows.Forms.Label
	Public WithEvents Line3 As System.Windows.Forms.Label
	Public WithEvents Line4 As System.Windows.Forms.Label
	Public WithEvents Line5 As System.Windows.Forms.Label
	Public WithEvents Shape1 As System.Windows.Forms.Label
	Public WithEvents lblHeader As System.Windows.Forms.Label
	Public WithEvents fraIcontoDisplay As System.Windows.Forms.Panel
	Public WithEvents OptionStop As System.Windows.Forms.RadioButton
	Public WithEvents OptionQuestion As System.Windows.Forms.RadioButton
	Public WithEvents OptionExclamation As System.Windows.Forms.RadioButton
	Public WithEvents OptionInfo As System.Windows.Forms.RadioButton
	Public WithEvents Image4 As System.Windows.Forms.PictureBox
	Public WithEvents Image3 As System.Windows.Forms.PictureBox
	Public WithEvents Image2 As System.Windows.Forms.PictureBox
	Public WithEvents Image1 As System.Windows.Forms.PictureBox
	Public WithEvents fraUserInput As System.Windows.Forms.Panel
	Public WithEvents txtVariable As System.Windows.Forms.TextBox
	Public WithEvents OptionNoUserInput As System.Windows.Forms.RadioButton
	Public WithEvents OptionAllowUserInput As System.Windows.Forms.RadioButton
	Public WithEvents fraButtonsToDisplayForMessagebox As System.Windows.Forms.Panel
	Public WithEvents sWhiteBackground As System.Windows.Forms.Label
#End Region 
End Class
