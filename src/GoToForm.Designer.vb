<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class GoToForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GoToForm))
        Me.TextBoxLineNumber = New System.Windows.Forms.TextBox()
        Me.OptionLabel = New System.Windows.Forms.RadioButton()
        Me.OptionLine = New System.Windows.Forms.RadioButton()
        Me.ComboBoxLabelCombo = New System.Windows.Forms.ComboBox()
        Me.ButtonCancelForm = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ButtonGo = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'TextBoxLineNumber
        '
        Me.TextBoxLineNumber.AcceptsReturn = True
        Me.TextBoxLineNumber.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxLineNumber.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxLineNumber.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxLineNumber.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxLineNumber.Location = New System.Drawing.Point(90, 6)
        Me.TextBoxLineNumber.MaxLength = 0
        Me.TextBoxLineNumber.Name = "TextBoxLineNumber"
        Me.TextBoxLineNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxLineNumber.Size = New System.Drawing.Size(65, 20)
        Me.TextBoxLineNumber.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.TextBoxLineNumber, "Enter the line number to jump to")
        '
        'OptionLabel
        '
        Me.OptionLabel.BackColor = System.Drawing.SystemColors.Control
        Me.OptionLabel.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionLabel.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionLabel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionLabel.Location = New System.Drawing.Point(10, 30)
        Me.OptionLabel.Name = "OptionLabel"
        Me.OptionLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionLabel.Size = New System.Drawing.Size(73, 17)
        Me.OptionLabel.TabIndex = 11
        Me.OptionLabel.TabStop = True
        Me.OptionLabel.Text = "Label"
        Me.ToolTip1.SetToolTip(Me.OptionLabel, "Go to a label")
        Me.OptionLabel.UseVisualStyleBackColor = True
        '
        'OptionLine
        '
        Me.OptionLine.BackColor = System.Drawing.SystemColors.Control
        Me.OptionLine.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptionLine.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptionLine.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptionLine.Location = New System.Drawing.Point(10, 6)
        Me.OptionLine.Name = "OptionLine"
        Me.OptionLine.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptionLine.Size = New System.Drawing.Size(73, 17)
        Me.OptionLine.TabIndex = 10
        Me.OptionLine.TabStop = True
        Me.OptionLine.Text = "Line"
        Me.ToolTip1.SetToolTip(Me.OptionLine, "Go to a line")
        Me.OptionLine.UseVisualStyleBackColor = True
        '
        'ComboBoxLabelCombo
        '
        Me.ComboBoxLabelCombo.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxLabelCombo.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxLabelCombo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxLabelCombo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxLabelCombo.Location = New System.Drawing.Point(90, 30)
        Me.ComboBoxLabelCombo.Name = "ComboBoxLabelCombo"
        Me.ComboBoxLabelCombo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxLabelCombo.Size = New System.Drawing.Size(169, 22)
        Me.ComboBoxLabelCombo.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.ComboBoxLabelCombo, "Choose the label in your script to go to")
        '
        'ButtonCancelForm
        '
        Me.ButtonCancelForm.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonCancelForm.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonCancelForm.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancelForm.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCancelForm.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonCancelForm.Location = New System.Drawing.Point(282, 30)
        Me.ButtonCancelForm.Name = "ButtonCancelForm"
        Me.ButtonCancelForm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonCancelForm.Size = New System.Drawing.Size(57, 22)
        Me.ButtonCancelForm.TabIndex = 9
        Me.ButtonCancelForm.Text = "&Cancel"
        Me.ToolTip1.SetToolTip(Me.ButtonCancelForm, "Close this window")
        Me.ButtonCancelForm.UseVisualStyleBackColor = True
        '
        'ButtonGo
        '
        Me.ButtonGo.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonGo.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonGo.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonGo.Location = New System.Drawing.Point(282, 6)
        Me.ButtonGo.Name = "ButtonGo"
        Me.ButtonGo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonGo.Size = New System.Drawing.Size(57, 20)
        Me.ButtonGo.TabIndex = 8
        Me.ButtonGo.Text = "&Go"
        Me.ToolTip1.SetToolTip(Me.ButtonGo, "Go to the specified place in your script")
        Me.ButtonGo.UseVisualStyleBackColor = True
        '
        'GoToForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(348, 59)
        Me.Controls.Add(Me.TextBoxLineNumber)
        Me.Controls.Add(Me.OptionLabel)
        Me.Controls.Add(Me.OptionLine)
        Me.Controls.Add(Me.ComboBoxLabelCombo)
        Me.Controls.Add(Me.ButtonCancelForm)
        Me.Controls.Add(Me.ButtonGo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GoToForm"
        Me.Text = "Go To..."
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Public WithEvents TextBoxLineNumber As TextBox
    Public WithEvents ToolTip1 As ToolTip
    Public WithEvents OptionLabel As RadioButton
    Public WithEvents OptionLine As RadioButton
    Public WithEvents ComboBoxLabelCombo As ComboBox
    Public WithEvents ButtonCancelForm As Button
    Public WithEvents ButtonGo As Button
End Class
