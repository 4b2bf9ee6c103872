<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FindDialogForm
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
        Me.fraOptions = New System.Windows.Forms.GroupBox()
        Me.CheckBoxMatchCase = New System.Windows.Forms.CheckBox()
        Me.CheckBoxWholeWord = New System.Windows.Forms.CheckBox()
        Me.OptionDown = New System.Windows.Forms.RadioButton()
        Me.ButtonFind = New System.Windows.Forms.Button()
        Me.lblReplace = New System.Windows.Forms.Label()
        Me.fraDirection = New System.Windows.Forms.GroupBox()
        Me.OptionUp = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButtonCancelFind = New System.Windows.Forms.Button()
        Me.TextBoxFindMulti = New System.Windows.Forms.TextBox()
        Me.TextBoxReplaceMulti = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ButtonReplaceAll = New System.Windows.Forms.Button()
        Me.ButtonReplace = New System.Windows.Forms.Button()
        Me.fraOptions.SuspendLayout()
        Me.fraDirection.SuspendLayout()
        Me.SuspendLayout()
        '
        'fraOptions
        '
        Me.fraOptions.BackColor = System.Drawing.SystemColors.Control
        Me.fraOptions.Controls.Add(Me.CheckBoxMatchCase)
        Me.fraOptions.Controls.Add(Me.CheckBoxWholeWord)
        Me.fraOptions.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraOptions.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraOptions.Location = New System.Drawing.Point(92, 71)
        Me.fraOptions.Name = "fraOptions"
        Me.fraOptions.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraOptions.Size = New System.Drawing.Size(160, 64)
        Me.fraOptions.TabIndex = 20
        Me.fraOptions.TabStop = False
        Me.fraOptions.Text = "Options"
        '
        'CheckBoxMatchCase
        '
        Me.CheckBoxMatchCase.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBoxMatchCase.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBoxMatchCase.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxMatchCase.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBoxMatchCase.Location = New System.Drawing.Point(16, 16)
        Me.CheckBoxMatchCase.Name = "CheckBoxMatchCase"
        Me.CheckBoxMatchCase.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBoxMatchCase.Size = New System.Drawing.Size(89, 17)
        Me.CheckBoxMatchCase.TabIndex = 4
        Me.CheckBoxMatchCase.Text = "&Match Case"
        Me.ToolTip1.SetToolTip(Me.CheckBoxMatchCase, "Match case of words exactly")
        Me.CheckBoxMatchCase.UseVisualStyleBackColor = True
        '
        'CheckBoxWholeWord
        '
        Me.CheckBoxWholeWord.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBoxWholeWord.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBoxWholeWord.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxWholeWord.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBoxWholeWord.Location = New System.Drawing.Point(16, 40)
        Me.CheckBoxWholeWord.Name = "CheckBoxWholeWord"
        Me.CheckBoxWholeWord.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBoxWholeWord.Size = New System.Drawing.Size(136, 17)
        Me.CheckBoxWholeWord.TabIndex = 5
        Me.CheckBoxWholeWord.Text = "Find Whole Word &Only"
        Me.ToolTip1.SetToolTip(Me.CheckBoxWholeWord, "Find word by itself, not within another word")
        Me.CheckBoxWholeWord.UseVisualStyleBackColor = True
        '
        'OptionDown
        '
        Me.OptionDown.Checked = True
        Me.OptionDown.Location = New System.Drawing.Point(24, 40)
        Me.OptionDown.Name = "OptionDown"
        Me.OptionDown.Size = New System.Drawing.Size(80, 16)
        Me.OptionDown.TabIndex = 7
        Me.OptionDown.TabStop = True
        Me.OptionDown.Text = "&Down"
        '
        'ButtonFind
        '
        Me.ButtonFind.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonFind.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonFind.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFind.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonFind.Location = New System.Drawing.Point(420, 7)
        Me.ButtonFind.Name = "ButtonFind"
        Me.ButtonFind.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonFind.Size = New System.Drawing.Size(80, 25)
        Me.ButtonFind.TabIndex = 1
        Me.ButtonFind.Text = "&Find"
        Me.ToolTip1.SetToolTip(Me.ButtonFind, "Start Search")
        Me.ButtonFind.UseVisualStyleBackColor = True
        '
        'lblReplace
        '
        Me.lblReplace.BackColor = System.Drawing.SystemColors.Control
        Me.lblReplace.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblReplace.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReplace.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblReplace.Location = New System.Drawing.Point(12, 39)
        Me.lblReplace.Name = "lblReplace"
        Me.lblReplace.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblReplace.Size = New System.Drawing.Size(73, 20)
        Me.lblReplace.TabIndex = 19
        Me.lblReplace.Text = "Replace &With:"
        Me.lblReplace.Visible = False
        '
        'fraDirection
        '
        Me.fraDirection.Controls.Add(Me.OptionDown)
        Me.fraDirection.Controls.Add(Me.OptionUp)
        Me.fraDirection.Location = New System.Drawing.Point(268, 71)
        Me.fraDirection.Name = "fraDirection"
        Me.fraDirection.Size = New System.Drawing.Size(136, 64)
        Me.fraDirection.TabIndex = 21
        Me.fraDirection.TabStop = False
        Me.fraDirection.Text = "Direction"
        '
        'OptionUp
        '
        Me.OptionUp.Location = New System.Drawing.Point(24, 16)
        Me.OptionUp.Name = "OptionUp"
        Me.OptionUp.Size = New System.Drawing.Size(64, 16)
        Me.OptionUp.TabIndex = 6
        Me.OptionUp.Text = "&Up"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(73, 20)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Fi&nd What:"
        '
        'ButtonCancelFind
        '
        Me.ButtonCancelFind.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonCancelFind.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonCancelFind.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancelFind.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCancelFind.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonCancelFind.Location = New System.Drawing.Point(420, 39)
        Me.ButtonCancelFind.Name = "ButtonCancelFind"
        Me.ButtonCancelFind.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonCancelFind.Size = New System.Drawing.Size(80, 25)
        Me.ButtonCancelFind.TabIndex = 3
        Me.ButtonCancelFind.Text = "&Cancel"
        Me.ToolTip1.SetToolTip(Me.ButtonCancelFind, "Close the Find Dialog")
        Me.ButtonCancelFind.UseVisualStyleBackColor = True
        '
        'TextBoxFindMulti
        '
        Me.TextBoxFindMulti.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxFindMulti.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxFindMulti.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxFindMulti.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxFindMulti.Location = New System.Drawing.Point(92, 9)
        Me.TextBoxFindMulti.MaxLength = 0
        Me.TextBoxFindMulti.Multiline = True
        Me.TextBoxFindMulti.Name = "TextBoxFindMulti"
        Me.TextBoxFindMulti.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxFindMulti.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxFindMulti.Size = New System.Drawing.Size(312, 20)
        Me.TextBoxFindMulti.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.TextBoxFindMulti, "Text to Find")
        Me.TextBoxFindMulti.WordWrap = False
        '
        'TextBoxReplaceMulti
        '
        Me.TextBoxReplaceMulti.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxReplaceMulti.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxReplaceMulti.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxReplaceMulti.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxReplaceMulti.Location = New System.Drawing.Point(92, 39)
        Me.TextBoxReplaceMulti.MaxLength = 0
        Me.TextBoxReplaceMulti.Multiline = True
        Me.TextBoxReplaceMulti.Name = "TextBoxReplaceMulti"
        Me.TextBoxReplaceMulti.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxReplaceMulti.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxReplaceMulti.Size = New System.Drawing.Size(312, 20)
        Me.TextBoxReplaceMulti.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.TextBoxReplaceMulti, "Text to Replace With")
        Me.TextBoxReplaceMulti.Visible = False
        Me.TextBoxReplaceMulti.WordWrap = False
        '
        'ButtonReplaceAll
        '
        Me.ButtonReplaceAll.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonReplaceAll.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonReplaceAll.Enabled = False
        Me.ButtonReplaceAll.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonReplaceAll.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonReplaceAll.Location = New System.Drawing.Point(420, 111)
        Me.ButtonReplaceAll.Name = "ButtonReplaceAll"
        Me.ButtonReplaceAll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonReplaceAll.Size = New System.Drawing.Size(80, 25)
        Me.ButtonReplaceAll.TabIndex = 9
        Me.ButtonReplaceAll.Text = "Replace &All"
        Me.ToolTip1.SetToolTip(Me.ButtonReplaceAll, "Replace All Matching Text")
        Me.ButtonReplaceAll.UseVisualStyleBackColor = True
        Me.ButtonReplaceAll.Visible = False
        '
        'ButtonReplace
        '
        Me.ButtonReplace.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonReplace.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonReplace.Enabled = False
        Me.ButtonReplace.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonReplace.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonReplace.Location = New System.Drawing.Point(420, 79)
        Me.ButtonReplace.Name = "ButtonReplace"
        Me.ButtonReplace.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonReplace.Size = New System.Drawing.Size(80, 25)
        Me.ButtonReplace.TabIndex = 8
        Me.ButtonReplace.Text = "&Replace..."
        Me.ToolTip1.SetToolTip(Me.ButtonReplace, "Replace Text")
        Me.ButtonReplace.UseVisualStyleBackColor = True
        '
        'FindDialogForm
        '
        Me.AcceptButton = Me.ButtonFind
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonCancelFind
        Me.ClientSize = New System.Drawing.Size(504, 138)
        Me.ControlBox = False
        Me.Controls.Add(Me.fraOptions)
        Me.Controls.Add(Me.ButtonFind)
        Me.Controls.Add(Me.lblReplace)
        Me.Controls.Add(Me.fraDirection)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButtonCancelFind)
        Me.Controls.Add(Me.TextBoxFindMulti)
        Me.Controls.Add(Me.TextBoxReplaceMulti)
        Me.Controls.Add(Me.ButtonReplaceAll)
        Me.Controls.Add(Me.ButtonReplace)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FindDialogForm"
        Me.Text = "Find..."
        Me.fraOptions.ResumeLayout(False)
        Me.fraDirection.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents fraOptions As System.Windows.Forms.GroupBox
    Public WithEvents CheckBoxMatchCase As System.Windows.Forms.CheckBox
    Public WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents CheckBoxWholeWord As System.Windows.Forms.CheckBox
    Friend WithEvents OptionDown As System.Windows.Forms.RadioButton
    Public WithEvents ButtonFind As System.Windows.Forms.Button
    Public WithEvents lblReplace As System.Windows.Forms.Label
    Friend WithEvents fraDirection As System.Windows.Forms.GroupBox
    Friend WithEvents OptionUp As System.Windows.Forms.RadioButton
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents ButtonCancelFind As System.Windows.Forms.Button
    Public WithEvents TextBoxFindMulti As System.Windows.Forms.TextBox
    Public WithEvents TextBoxReplaceMulti As System.Windows.Forms.TextBox
    Public WithEvents ButtonReplaceAll As System.Windows.Forms.Button
    Public WithEvents ButtonReplace As System.Windows.Forms.Button
End Class
