<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InsertLogonDialogForm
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
        Me.fraColors = New System.Windows.Forms.Panel()
        Me.Frame1 = New System.Windows.Forms.Panel()
        Me.OptionDark = New System.Windows.Forms.RadioButton()
        Me.OptionLight = New System.Windows.Forms.RadioButton()
        Me.OptionMagenta = New System.Windows.Forms.RadioButton()
        Me.OptionBrown = New System.Windows.Forms.RadioButton()
        Me.OptionGray = New System.Windows.Forms.RadioButton()
        Me.OptionBlue = New System.Windows.Forms.RadioButton()
        Me.OptionRed = New System.Windows.Forms.RadioButton()
        Me.OptionGreen = New System.Windows.Forms.RadioButton()
        Me.OptionCyan = New System.Windows.Forms.RadioButton()
        Me.txtHeaderTitle = New System.Windows.Forms.TextBox()
        Me.optEqual = New System.Windows.Forms.RadioButton()
        Me.sStart = New System.Windows.Forms.Label()
        Me.Line1 = New System.Windows.Forms.Label()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Line2 = New System.Windows.Forms.Label()
        Me.lblStep2 = New System.Windows.Forms.Label()
        Me.lblStep3 = New System.Windows.Forms.Label()
        Me.lblStep1 = New System.Windows.Forms.Label()
        Me.optLine = New System.Windows.Forms.RadioButton()
        Me.lblFinish = New System.Windows.Forms.Label()
        Me.lblStart = New System.Windows.Forms.Label()
        Me.Line3 = New System.Windows.Forms.Label()
        Me.Line4 = New System.Windows.Forms.Label()
        Me.Line5 = New System.Windows.Forms.Label()
        Me.Shape1 = New System.Windows.Forms.Label()
        Me.sWhiteBackground = New System.Windows.Forms.Label()
        Me.NextButton = New System.Windows.Forms.Button()
        Me.BackButton = New System.Windows.Forms.Button()
        Me.CancelWizardButton = New System.Windows.Forms.Button()
        Me.chkDomainName = New System.Windows.Forms.CheckBox()
        Me.chkPasswordInfo = New System.Windows.Forms.CheckBox()
        Me.optStars = New System.Windows.Forms.RadioButton()
        Me.FinishButton = New System.Windows.Forms.Button()
        Me.sFinish = New System.Windows.Forms.Label()
        Me.sStep3 = New System.Windows.Forms.Label()
        Me.sStep2 = New System.Windows.Forms.Label()
        Me.chkUserName = New System.Windows.Forms.CheckBox()
        Me.sStep1 = New System.Windows.Forms.Label()
        Me.fraBannerDisplay = New System.Windows.Forms.Panel()
        Me.chkPrivilegeLevel = New System.Windows.Forms.CheckBox()
        Me.fraOtherOptions = New System.Windows.Forms.Panel()
        Me.fraColors.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.fraBannerDisplay.SuspendLayout()
        Me.fraOtherOptions.SuspendLayout()
        Me.SuspendLayout()
        '
        'fraColors
        '
        Me.fraColors.BackColor = System.Drawing.Color.White
        Me.fraColors.Controls.Add(Me.Frame1)
        Me.fraColors.Controls.Add(Me.OptionMagenta)
        Me.fraColors.Controls.Add(Me.OptionBrown)
        Me.fraColors.Controls.Add(Me.OptionGray)
        Me.fraColors.Controls.Add(Me.OptionBlue)
        Me.fraColors.Controls.Add(Me.OptionRed)
        Me.fraColors.Controls.Add(Me.OptionGreen)
        Me.fraColors.Controls.Add(Me.OptionCyan)
        Me.fraColors.Cursor = System.Windows.Forms.Cursors.Default
        Me.fraColors.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraColors.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraColors.Location = New System.Drawing.Point(167, 149)
        Me.fraColors.Name = "fraColors"
        Me.fraColors.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraColors.Size = New System.Drawing.Size(334, 125)
        Me.fraColors.TabIndex = 56
        Me.fraColors.Text = "Frame1"
        Me.fraColors.Visible = False
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.White
        Me.Frame1.Controls.Add(Me.OptionDark)
        Me.Frame1.Controls.Add(Me.OptionLight)
        Me.Frame1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(8, 16)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(97, 97)
        Me.Frame1.TabIndex = 29
        '
        'OptionDark
        '
        Me.OptionDark.BackColor = System.Drawing.Color.White
        Me.OptionDark.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionDark.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionDark.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionDark.Location = New System.Drawing.Point(0, 64)
        Me.OptionDark.Name = "OptionDark"
        Me.OptionDark.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionDark.Size = New System.Drawing.Size(81, 25)
        Me.OptionDark.TabIndex = 31
        Me.OptionDark.TabStop = True
        Me.OptionDark.Text = "Dark Colors"
        Me.OptionDark.UseVisualStyleBackColor = False
        '
        'OptionLight
        '
        Me.OptionLight.BackColor = System.Drawing.Color.White
        Me.OptionLight.Checked = True
        Me.OptionLight.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionLight.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionLight.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionLight.Location = New System.Drawing.Point(0, 24)
        Me.OptionLight.Name = "OptionLight"
        Me.OptionLight.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionLight.Size = New System.Drawing.Size(81, 25)
        Me.OptionLight.TabIndex = 30
        Me.OptionLight.TabStop = True
        Me.OptionLight.Text = "Light Colors"
        Me.OptionLight.UseVisualStyleBackColor = False
        '
        'OptionMagenta
        '
        Me.OptionMagenta.BackColor = System.Drawing.Color.White
        Me.OptionMagenta.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionMagenta.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionMagenta.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionMagenta.Location = New System.Drawing.Point(224, 48)
        Me.OptionMagenta.Name = "OptionMagenta"
        Me.OptionMagenta.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionMagenta.Size = New System.Drawing.Size(89, 25)
        Me.OptionMagenta.TabIndex = 22
        Me.OptionMagenta.Text = "Magenta"
        Me.OptionMagenta.UseVisualStyleBackColor = False
        '
        'OptionBrown
        '
        Me.OptionBrown.BackColor = System.Drawing.Color.White
        Me.OptionBrown.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionBrown.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionBrown.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionBrown.Location = New System.Drawing.Point(224, 24)
        Me.OptionBrown.Name = "OptionBrown"
        Me.OptionBrown.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionBrown.Size = New System.Drawing.Size(89, 25)
        Me.OptionBrown.TabIndex = 21
        Me.OptionBrown.Text = "Brown"
        Me.OptionBrown.UseVisualStyleBackColor = False
        '
        'OptionGray
        '
        Me.OptionGray.BackColor = System.Drawing.Color.White
        Me.OptionGray.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionGray.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionGray.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionGray.Location = New System.Drawing.Point(224, 72)
        Me.OptionGray.Name = "OptionGray"
        Me.OptionGray.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionGray.Size = New System.Drawing.Size(89, 25)
        Me.OptionGray.TabIndex = 20
        Me.OptionGray.Text = "Gray"
        Me.OptionGray.UseVisualStyleBackColor = False
        '
        'OptionBlue
        '
        Me.OptionBlue.BackColor = System.Drawing.Color.White
        Me.OptionBlue.Checked = True
        Me.OptionBlue.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionBlue.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionBlue.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionBlue.Location = New System.Drawing.Point(128, 24)
        Me.OptionBlue.Name = "OptionBlue"
        Me.OptionBlue.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionBlue.Size = New System.Drawing.Size(81, 25)
        Me.OptionBlue.TabIndex = 15
        Me.OptionBlue.TabStop = True
        Me.OptionBlue.Text = "Blue"
        Me.OptionBlue.UseVisualStyleBackColor = False
        '
        'OptionRed
        '
        Me.OptionRed.BackColor = System.Drawing.Color.White
        Me.OptionRed.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionRed.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionRed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionRed.Location = New System.Drawing.Point(128, 96)
        Me.OptionRed.Name = "OptionRed"
        Me.OptionRed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionRed.Size = New System.Drawing.Size(89, 25)
        Me.OptionRed.TabIndex = 14
        Me.OptionRed.Text = "Red"
        Me.OptionRed.UseVisualStyleBackColor = False
        '
        'OptionGreen
        '
        Me.OptionGreen.BackColor = System.Drawing.Color.White
        Me.OptionGreen.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionGreen.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionGreen.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionGreen.Location = New System.Drawing.Point(128, 48)
        Me.OptionGreen.Name = "OptionGreen"
        Me.OptionGreen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionGreen.Size = New System.Drawing.Size(57, 25)
        Me.OptionGreen.TabIndex = 13
        Me.OptionGreen.Text = "Green"
        Me.OptionGreen.UseVisualStyleBackColor = False
        '
        'OptionCyan
        '
        Me.OptionCyan.BackColor = System.Drawing.Color.White
        Me.OptionCyan.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionCyan.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionCyan.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionCyan.Location = New System.Drawing.Point(128, 72)
        Me.OptionCyan.Name = "OptionCyan"
        Me.OptionCyan.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionCyan.Size = New System.Drawing.Size(65, 25)
        Me.OptionCyan.TabIndex = 12
        Me.OptionCyan.Text = "Cyan"
        Me.OptionCyan.UseVisualStyleBackColor = False
        '
        'txtHeaderTitle
        '
        Me.txtHeaderTitle.AcceptsReturn = True
        Me.txtHeaderTitle.BackColor = System.Drawing.Color.White
        Me.txtHeaderTitle.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHeaderTitle.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHeaderTitle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtHeaderTitle.Location = New System.Drawing.Point(16, 16)
        Me.txtHeaderTitle.MaxLength = 0
        Me.txtHeaderTitle.Multiline = True
        Me.txtHeaderTitle.Name = "txtHeaderTitle"
        Me.txtHeaderTitle.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHeaderTitle.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtHeaderTitle.Size = New System.Drawing.Size(297, 43)
        Me.txtHeaderTitle.TabIndex = 19
        Me.txtHeaderTitle.Text = "Welcome to the (your company name) network."
        '
        'optEqual
        '
        Me.optEqual.BackColor = System.Drawing.Color.White
        Me.optEqual.Checked = True
        Me.optEqual.Cursor = System.Windows.Forms.Cursors.Default
        Me.optEqual.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optEqual.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optEqual.Location = New System.Drawing.Point(24, 80)
        Me.optEqual.Name = "optEqual"
        Me.optEqual.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optEqual.Size = New System.Drawing.Size(81, 17)
        Me.optEqual.TabIndex = 26
        Me.optEqual.TabStop = True
        Me.optEqual.Text = "======="
        Me.optEqual.UseVisualStyleBackColor = False
        '
        'sStart
        '
        Me.sStart.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.sStart.Cursor = System.Windows.Forms.Cursors.Default
        Me.sStart.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sStart.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sStart.Location = New System.Drawing.Point(7, 21)
        Me.sStart.Name = "sStart"
        Me.sStart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sStart.Size = New System.Drawing.Size(17, 17)
        Me.sStart.TabIndex = 59
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.Location = New System.Drawing.Point(-1, 309)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(616, 1)
        Me.Line1.TabIndex = 64
        '
        'lblHeader
        '
        Me.lblHeader.BackColor = System.Drawing.SystemColors.Window
        Me.lblHeader.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHeader.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHeader.Location = New System.Drawing.Point(175, 61)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHeader.Size = New System.Drawing.Size(313, 57)
        Me.lblHeader.TabIndex = 55
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial Black", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(143, -3)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(329, 57)
        Me.Label1.TabIndex = 54
        Me.Label1.Text = "Logon Dialog"
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.SystemColors.Window
        Me.Line2.Location = New System.Drawing.Point(15, 37)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(1, 144)
        Me.Line2.TabIndex = 65
        '
        'lblStep2
        '
        Me.lblStep2.BackColor = System.Drawing.Color.Black
        Me.lblStep2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStep2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStep2.ForeColor = System.Drawing.Color.White
        Me.lblStep2.Location = New System.Drawing.Point(47, 101)
        Me.lblStep2.Name = "lblStep2"
        Me.lblStep2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStep2.Size = New System.Drawing.Size(97, 17)
        Me.lblStep2.TabIndex = 53
        Me.lblStep2.Text = "Colors"
        '
        'lblStep3
        '
        Me.lblStep3.BackColor = System.Drawing.Color.Black
        Me.lblStep3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStep3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStep3.ForeColor = System.Drawing.Color.White
        Me.lblStep3.Location = New System.Drawing.Point(47, 141)
        Me.lblStep3.Name = "lblStep3"
        Me.lblStep3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStep3.Size = New System.Drawing.Size(97, 17)
        Me.lblStep3.TabIndex = 52
        Me.lblStep3.Text = "Options"
        '
        'lblStep1
        '
        Me.lblStep1.BackColor = System.Drawing.Color.Black
        Me.lblStep1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStep1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStep1.ForeColor = System.Drawing.Color.White
        Me.lblStep1.Location = New System.Drawing.Point(47, 61)
        Me.lblStep1.Name = "lblStep1"
        Me.lblStep1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStep1.Size = New System.Drawing.Size(97, 17)
        Me.lblStep1.TabIndex = 51
        Me.lblStep1.Text = "Banner Display"
        '
        'optLine
        '
        Me.optLine.BackColor = System.Drawing.Color.White
        Me.optLine.Cursor = System.Windows.Forms.Cursors.Default
        Me.optLine.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optLine.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optLine.Location = New System.Drawing.Point(224, 80)
        Me.optLine.Name = "optLine"
        Me.optLine.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optLine.Size = New System.Drawing.Size(81, 17)
        Me.optLine.TabIndex = 28
        Me.optLine.TabStop = True
        Me.optLine.Text = "--------------"
        Me.optLine.UseVisualStyleBackColor = False
        '
        'lblFinish
        '
        Me.lblFinish.BackColor = System.Drawing.Color.Black
        Me.lblFinish.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFinish.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFinish.ForeColor = System.Drawing.Color.White
        Me.lblFinish.Location = New System.Drawing.Point(39, 181)
        Me.lblFinish.Name = "lblFinish"
        Me.lblFinish.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFinish.Size = New System.Drawing.Size(57, 17)
        Me.lblFinish.TabIndex = 50
        Me.lblFinish.Text = "Finish"
        '
        'lblStart
        '
        Me.lblStart.BackColor = System.Drawing.Color.Black
        Me.lblStart.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStart.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStart.ForeColor = System.Drawing.Color.White
        Me.lblStart.Location = New System.Drawing.Point(39, 21)
        Me.lblStart.Name = "lblStart"
        Me.lblStart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStart.Size = New System.Drawing.Size(57, 17)
        Me.lblStart.TabIndex = 49
        Me.lblStart.Text = "Start"
        '
        'Line3
        '
        Me.Line3.BackColor = System.Drawing.SystemColors.Window
        Me.Line3.Location = New System.Drawing.Point(31, 29)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(1, 160)
        Me.Line3.TabIndex = 66
        '
        'Line4
        '
        Me.Line4.BackColor = System.Drawing.SystemColors.Window
        Me.Line4.Location = New System.Drawing.Point(15, 29)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(16, 1)
        Me.Line4.TabIndex = 67
        '
        'Line5
        '
        Me.Line5.BackColor = System.Drawing.SystemColors.Window
        Me.Line5.Location = New System.Drawing.Point(15, 189)
        Me.Line5.Name = "Line5"
        Me.Line5.Size = New System.Drawing.Size(16, 1)
        Me.Line5.TabIndex = 68
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.Color.Black
        Me.Shape1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Shape1.Location = New System.Drawing.Point(-1, -3)
        Me.Shape1.Name = "Shape1"
        Me.Shape1.Size = New System.Drawing.Size(145, 313)
        Me.Shape1.TabIndex = 69
        '
        'sWhiteBackground
        '
        Me.sWhiteBackground.BackColor = System.Drawing.SystemColors.Window
        Me.sWhiteBackground.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sWhiteBackground.Location = New System.Drawing.Point(143, -3)
        Me.sWhiteBackground.Name = "sWhiteBackground"
        Me.sWhiteBackground.Size = New System.Drawing.Size(393, 313)
        Me.sWhiteBackground.TabIndex = 70
        '
        'NextButton
        '
        Me.NextButton.BackColor = System.Drawing.SystemColors.Control
        Me.NextButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.NextButton.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NextButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.NextButton.Location = New System.Drawing.Point(343, 325)
        Me.NextButton.Name = "NextButton"
        Me.NextButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.NextButton.Size = New System.Drawing.Size(73, 25)
        Me.NextButton.TabIndex = 47
        Me.NextButton.Text = "&Next >"
        Me.NextButton.UseVisualStyleBackColor = True
        '
        'BackButton
        '
        Me.BackButton.BackColor = System.Drawing.SystemColors.Control
        Me.BackButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.BackButton.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BackButton.Location = New System.Drawing.Point(271, 325)
        Me.BackButton.Name = "BackButton"
        Me.BackButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BackButton.Size = New System.Drawing.Size(73, 25)
        Me.BackButton.TabIndex = 46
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
        Me.CancelWizardButton.Location = New System.Drawing.Point(175, 325)
        Me.CancelWizardButton.Name = "CancelWizardButton"
        Me.CancelWizardButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CancelWizardButton.Size = New System.Drawing.Size(73, 25)
        Me.CancelWizardButton.TabIndex = 45
        Me.CancelWizardButton.Text = "&Cancel"
        Me.CancelWizardButton.UseVisualStyleBackColor = True
        '
        'chkDomainName
        '
        Me.chkDomainName.BackColor = System.Drawing.Color.White
        Me.chkDomainName.Checked = True
        Me.chkDomainName.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDomainName.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDomainName.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDomainName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDomainName.Location = New System.Drawing.Point(8, 48)
        Me.chkDomainName.Name = "chkDomainName"
        Me.chkDomainName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDomainName.Size = New System.Drawing.Size(209, 17)
        Me.chkDomainName.TabIndex = 23
        Me.chkDomainName.Text = "Display Domain name"
        Me.chkDomainName.UseVisualStyleBackColor = False
        '
        'chkPasswordInfo
        '
        Me.chkPasswordInfo.BackColor = System.Drawing.Color.White
        Me.chkPasswordInfo.Checked = True
        Me.chkPasswordInfo.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPasswordInfo.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkPasswordInfo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPasswordInfo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkPasswordInfo.Location = New System.Drawing.Point(8, 96)
        Me.chkPasswordInfo.Name = "chkPasswordInfo"
        Me.chkPasswordInfo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkPasswordInfo.Size = New System.Drawing.Size(320, 17)
        Me.chkPasswordInfo.TabIndex = 17
        Me.chkPasswordInfo.Text = "Display password age and when it will need to be changed"
        Me.chkPasswordInfo.UseVisualStyleBackColor = False
        '
        'optStars
        '
        Me.optStars.BackColor = System.Drawing.Color.White
        Me.optStars.Cursor = System.Windows.Forms.Cursors.Default
        Me.optStars.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optStars.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optStars.Location = New System.Drawing.Point(120, 80)
        Me.optStars.Name = "optStars"
        Me.optStars.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optStars.Size = New System.Drawing.Size(81, 17)
        Me.optStars.TabIndex = 27
        Me.optStars.TabStop = True
        Me.optStars.Text = "**********"
        Me.optStars.UseVisualStyleBackColor = False
        '
        'FinishButton
        '
        Me.FinishButton.BackColor = System.Drawing.SystemColors.Control
        Me.FinishButton.Cursor = System.Windows.Forms.Cursors.Default
        Me.FinishButton.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FinishButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FinishButton.Location = New System.Drawing.Point(439, 325)
        Me.FinishButton.Name = "FinishButton"
        Me.FinishButton.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FinishButton.Size = New System.Drawing.Size(73, 25)
        Me.FinishButton.TabIndex = 48
        Me.FinishButton.Text = "&Finish"
        Me.FinishButton.UseVisualStyleBackColor = True
        '
        'sFinish
        '
        Me.sFinish.BackColor = System.Drawing.Color.Red
        Me.sFinish.Cursor = System.Windows.Forms.Cursors.Default
        Me.sFinish.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sFinish.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sFinish.Location = New System.Drawing.Point(7, 181)
        Me.sFinish.Name = "sFinish"
        Me.sFinish.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sFinish.Size = New System.Drawing.Size(17, 17)
        Me.sFinish.TabIndex = 63
        '
        'sStep3
        '
        Me.sStep3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.sStep3.Cursor = System.Windows.Forms.Cursors.Default
        Me.sStep3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sStep3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sStep3.Location = New System.Drawing.Point(23, 141)
        Me.sStep3.Name = "sStep3"
        Me.sStep3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sStep3.Size = New System.Drawing.Size(17, 17)
        Me.sStep3.TabIndex = 62
        '
        'sStep2
        '
        Me.sStep2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.sStep2.Cursor = System.Windows.Forms.Cursors.Default
        Me.sStep2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sStep2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sStep2.Location = New System.Drawing.Point(23, 101)
        Me.sStep2.Name = "sStep2"
        Me.sStep2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sStep2.Size = New System.Drawing.Size(17, 17)
        Me.sStep2.TabIndex = 61
        '
        'chkUserName
        '
        Me.chkUserName.BackColor = System.Drawing.Color.White
        Me.chkUserName.Checked = True
        Me.chkUserName.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkUserName.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkUserName.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUserName.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkUserName.Location = New System.Drawing.Point(8, 24)
        Me.chkUserName.Name = "chkUserName"
        Me.chkUserName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkUserName.Size = New System.Drawing.Size(145, 17)
        Me.chkUserName.TabIndex = 24
        Me.chkUserName.Text = "Display User name"
        Me.chkUserName.UseVisualStyleBackColor = False
        '
        'sStep1
        '
        Me.sStep1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.sStep1.Cursor = System.Windows.Forms.Cursors.Default
        Me.sStep1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sStep1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sStep1.Location = New System.Drawing.Point(23, 61)
        Me.sStep1.Name = "sStep1"
        Me.sStep1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sStep1.Size = New System.Drawing.Size(17, 17)
        Me.sStep1.TabIndex = 60
        '
        'fraBannerDisplay
        '
        Me.fraBannerDisplay.BackColor = System.Drawing.Color.White
        Me.fraBannerDisplay.Controls.Add(Me.optLine)
        Me.fraBannerDisplay.Controls.Add(Me.optStars)
        Me.fraBannerDisplay.Controls.Add(Me.optEqual)
        Me.fraBannerDisplay.Controls.Add(Me.txtHeaderTitle)
        Me.fraBannerDisplay.Cursor = System.Windows.Forms.Cursors.Default
        Me.fraBannerDisplay.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraBannerDisplay.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraBannerDisplay.Location = New System.Drawing.Point(159, 149)
        Me.fraBannerDisplay.Name = "fraBannerDisplay"
        Me.fraBannerDisplay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraBannerDisplay.Size = New System.Drawing.Size(334, 125)
        Me.fraBannerDisplay.TabIndex = 58
        Me.fraBannerDisplay.Visible = False
        '
        'chkPrivilegeLevel
        '
        Me.chkPrivilegeLevel.BackColor = System.Drawing.Color.White
        Me.chkPrivilegeLevel.Checked = True
        Me.chkPrivilegeLevel.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPrivilegeLevel.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkPrivilegeLevel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkPrivilegeLevel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkPrivilegeLevel.Location = New System.Drawing.Point(8, 72)
        Me.chkPrivilegeLevel.Name = "chkPrivilegeLevel"
        Me.chkPrivilegeLevel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkPrivilegeLevel.Size = New System.Drawing.Size(297, 17)
        Me.chkPrivilegeLevel.TabIndex = 25
        Me.chkPrivilegeLevel.Text = "Display privilege level in domain"
        Me.chkPrivilegeLevel.UseVisualStyleBackColor = False
        '
        'fraOtherOptions
        '
        Me.fraOtherOptions.BackColor = System.Drawing.Color.White
        Me.fraOtherOptions.Controls.Add(Me.chkPrivilegeLevel)
        Me.fraOtherOptions.Controls.Add(Me.chkUserName)
        Me.fraOtherOptions.Controls.Add(Me.chkDomainName)
        Me.fraOtherOptions.Controls.Add(Me.chkPasswordInfo)
        Me.fraOtherOptions.Cursor = System.Windows.Forms.Cursors.Default
        Me.fraOtherOptions.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraOtherOptions.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraOtherOptions.Location = New System.Drawing.Point(167, 149)
        Me.fraOtherOptions.Name = "fraOtherOptions"
        Me.fraOtherOptions.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraOtherOptions.Size = New System.Drawing.Size(334, 125)
        Me.fraOtherOptions.TabIndex = 57
        Me.fraOtherOptions.Visible = False
        '
        'InsertLogonDialogForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(524, 357)
        Me.ControlBox = False
        Me.Controls.Add(Me.sFinish)
        Me.Controls.Add(Me.sStep3)
        Me.Controls.Add(Me.sStep2)
        Me.Controls.Add(Me.sStep1)
        Me.Controls.Add(Me.fraColors)
        Me.Controls.Add(Me.fraBannerDisplay)
        Me.Controls.Add(Me.fraOtherOptions)
        Me.Controls.Add(Me.sStart)
        Me.Controls.Add(Me.Line1)
        Me.Controls.Add(Me.lblHeader)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Line2)
        Me.Controls.Add(Me.lblStep2)
        Me.Controls.Add(Me.lblStep3)
        Me.Controls.Add(Me.lblStep1)
        Me.Controls.Add(Me.lblFinish)
        Me.Controls.Add(Me.lblStart)
        Me.Controls.Add(Me.Line3)
        Me.Controls.Add(Me.Line4)
        Me.Controls.Add(Me.Line5)
        Me.Controls.Add(Me.sWhiteBackground)
        Me.Controls.Add(Me.NextButton)
        Me.Controls.Add(Me.BackButton)
        Me.Controls.Add(Me.CancelWizardButton)
        Me.Controls.Add(Me.FinishButton)
        Me.Controls.Add(Me.Shape1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "InsertLogonDialogForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Insert Logon Dialog Wizard"
        Me.fraColors.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        Me.fraBannerDisplay.ResumeLayout(False)
        Me.fraBannerDisplay.PerformLayout()
        Me.fraOtherOptions.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents fraColors As System.Windows.Forms.Panel
    Public WithEvents Frame1 As System.Windows.Forms.Panel
    Public WithEvents OptionDark As System.Windows.Forms.RadioButton
    Public WithEvents OptionLight As System.Windows.Forms.RadioButton
    Public WithEvents OptionMagenta As System.Windows.Forms.RadioButton
    Public WithEvents OptionBrown As System.Windows.Forms.RadioButton
    Public WithEvents OptionGray As System.Windows.Forms.RadioButton
    Public WithEvents OptionBlue As System.Windows.Forms.RadioButton
    Public WithEvents OptionRed As System.Windows.Forms.RadioButton
    Public WithEvents OptionGreen As System.Windows.Forms.RadioButton
    Public WithEvents OptionCyan As System.Windows.Forms.RadioButton
    Public WithEvents txtHeaderTitle As System.Windows.Forms.TextBox
    Public WithEvents optEqual As System.Windows.Forms.RadioButton
    Public WithEvents sStart As System.Windows.Forms.Label
    Public WithEvents Line1 As System.Windows.Forms.Label
    Public WithEvents lblHeader As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Line2 As System.Windows.Forms.Label
    Public WithEvents lblStep2 As System.Windows.Forms.Label
    Public WithEvents lblStep3 As System.Windows.Forms.Label
    Public WithEvents lblStep1 As System.Windows.Forms.Label
    Public WithEvents optLine As System.Windows.Forms.RadioButton
    Public WithEvents lblFinish As System.Windows.Forms.Label
    Public WithEvents lblStart As System.Windows.Forms.Label
    Public WithEvents Line3 As System.Windows.Forms.Label
    Public WithEvents Line4 As System.Windows.Forms.Label
    Public WithEvents Line5 As System.Windows.Forms.Label
    Public WithEvents Shape1 As System.Windows.Forms.Label
    Public WithEvents sWhiteBackground As System.Windows.Forms.Label
    Public WithEvents NextButton As System.Windows.Forms.Button
    Public WithEvents BackButton As System.Windows.Forms.Button
    Public WithEvents CancelWizardButton As System.Windows.Forms.Button
    Public WithEvents chkDomainName As System.Windows.Forms.CheckBox
    Public WithEvents chkPasswordInfo As System.Windows.Forms.CheckBox
    Public WithEvents optStars As System.Windows.Forms.RadioButton
    Public WithEvents FinishButton As System.Windows.Forms.Button
    Public WithEvents sFinish As System.Windows.Forms.Label
    Public WithEvents sStep3 As System.Windows.Forms.Label
    Public WithEvents sStep2 As System.Windows.Forms.Label
    Public WithEvents chkUserName As System.Windows.Forms.CheckBox
    Public WithEvents sStep1 As System.Windows.Forms.Label
    Public WithEvents fraBannerDisplay As System.Windows.Forms.Panel
    Public WithEvents chkPrivilegeLevel As System.Windows.Forms.CheckBox
    Public WithEvents fraOtherOptions As System.Windows.Forms.Panel
#End Region 
End Class
