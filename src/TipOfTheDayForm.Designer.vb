<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TipOfTheDayForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TipLabel = New System.Windows.Forms.Label()
        Me.ShowTipsCheckBox = New System.Windows.Forms.CheckBox()
        Me.NextTipButton = New System.Windows.Forms.Button()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'TipLabel
        '
        Me.TipLabel.BackColor = System.Drawing.SystemColors.Window
        Me.TipLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TipLabel.Location = New System.Drawing.Point(12, 12)
        Me.TipLabel.Name = "TipLabel"
        Me.TipLabel.Padding = New System.Windows.Forms.Padding(8)
        Me.TipLabel.Size = New System.Drawing.Size(360, 120)
        Me.TipLabel.TabIndex = 0
        '
        'ShowTipsCheckBox
        '
        Me.ShowTipsCheckBox.AutoSize = True
        Me.ShowTipsCheckBox.Location = New System.Drawing.Point(12, 146)
        Me.ShowTipsCheckBox.Name = "ShowTipsCheckBox"
        Me.ShowTipsCheckBox.Size = New System.Drawing.Size(125, 17)
        Me.ShowTipsCheckBox.TabIndex = 1
        Me.ShowTipsCheckBox.Text = "&Show tips at startup"
        Me.ShowTipsCheckBox.UseVisualStyleBackColor = True
        '
        'NextTipButton
        '
        Me.NextTipButton.Location = New System.Drawing.Point(216, 142)
        Me.NextTipButton.Name = "NextTipButton"
        Me.NextTipButton.Size = New System.Drawing.Size(75, 23)
        Me.NextTipButton.TabIndex = 2
        Me.NextTipButton.Text = "&Next Tip"
        Me.NextTipButton.UseVisualStyleBackColor = True
        '
        'CloseButton
        '
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CloseButton.Location = New System.Drawing.Point(297, 142)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.Size = New System.Drawing.Size(75, 23)
        Me.CloseButton.TabIndex = 3
        Me.CloseButton.Text = "&Close"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'TipOfTheDayForm
        '
        Me.AcceptButton = Me.NextTipButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.CloseButton
        Me.ClientSize = New System.Drawing.Size(384, 177)
        Me.Controls.Add(Me.TipLabel)
        Me.Controls.Add(Me.ShowTipsCheckBox)
        Me.Controls.Add(Me.NextTipButton)
        Me.Controls.Add(Me.CloseButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TipOfTheDayForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Tip of the Day"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TipLabel As System.Windows.Forms.Label
    Friend WithEvents ShowTipsCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents NextTipButton As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button
End Class
