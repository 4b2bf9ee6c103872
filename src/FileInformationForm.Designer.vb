<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FileInformationForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FileInformationForm))
        Me.OKButton = New System.Windows.Forms.Button()
        Me.AccessedLabel = New System.Windows.Forms.Label()
        Me.ModifiedLabel = New System.Windows.Forms.Label()
        Me.CreatedLabel = New System.Windows.Forms.Label()
        Me.LocationLabel = New System.Windows.Forms.Label()
        Me.FileNameLabel = New System.Windows.Forms.Label()
        Me.HiddenCheckBox = New System.Windows.Forms.CheckBox()
        Me.ReadOnlyCheckbox = New System.Windows.Forms.CheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'OKButton
        '
        Me.OKButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.OKButton.Location = New System.Drawing.Point(313, 161)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(75, 23)
        Me.OKButton.TabIndex = 4
        Me.OKButton.Text = "OK"
        '
        'AccessedLabel
        '
        Me.AccessedLabel.Location = New System.Drawing.Point(84, 121)
        Me.AccessedLabel.Name = "AccessedLabel"
        Me.AccessedLabel.Size = New System.Drawing.Size(304, 16)
        Me.AccessedLabel.TabIndex = 29
        '
        'ModifiedLabel
        '
        Me.ModifiedLabel.Location = New System.Drawing.Point(84, 97)
        Me.ModifiedLabel.Name = "ModifiedLabel"
        Me.ModifiedLabel.Size = New System.Drawing.Size(304, 16)
        Me.ModifiedLabel.TabIndex = 28
        '
        'CreatedLabel
        '
        Me.CreatedLabel.Location = New System.Drawing.Point(84, 73)
        Me.CreatedLabel.Name = "CreatedLabel"
        Me.CreatedLabel.Size = New System.Drawing.Size(304, 16)
        Me.CreatedLabel.TabIndex = 27
        '
        'LocationLabel
        '
        Me.LocationLabel.Location = New System.Drawing.Point(84, 33)
        Me.LocationLabel.Name = "LocationLabel"
        Me.LocationLabel.Size = New System.Drawing.Size(304, 16)
        Me.LocationLabel.TabIndex = 26
        '
        'FileNameLabel
        '
        Me.FileNameLabel.Location = New System.Drawing.Point(84, 9)
        Me.FileNameLabel.Name = "FileNameLabel"
        Me.FileNameLabel.Size = New System.Drawing.Size(304, 16)
        Me.FileNameLabel.TabIndex = 25
        '
        'HiddenCheckBox
        '
        Me.HiddenCheckBox.Enabled = False
        Me.HiddenCheckBox.Location = New System.Drawing.Point(188, 161)
        Me.HiddenCheckBox.Name = "HiddenCheckBox"
        Me.HiddenCheckBox.Size = New System.Drawing.Size(88, 16)
        Me.HiddenCheckBox.TabIndex = 24
        Me.HiddenCheckBox.Text = "Hidden"
        '
        'ReadOnlyCheckbox
        '
        Me.ReadOnlyCheckbox.Enabled = False
        Me.ReadOnlyCheckbox.Location = New System.Drawing.Point(92, 161)
        Me.ReadOnlyCheckbox.Name = "ReadOnlyCheckbox"
        Me.ReadOnlyCheckbox.Size = New System.Drawing.Size(88, 16)
        Me.ReadOnlyCheckbox.TabIndex = 23
        Me.ReadOnlyCheckbox.Text = "Read Only"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(12, 161)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 23)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "Attributes:"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(12, 121)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 23)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "Accessed:"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(12, 97)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 23)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "Modified:"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 73)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 23)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "Created:"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 33)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 23)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "Location:"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 23)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "File Name:"
        '
        'FileInformationForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(400, 192)
        Me.Controls.Add(Me.AccessedLabel)
        Me.Controls.Add(Me.ModifiedLabel)
        Me.Controls.Add(Me.CreatedLabel)
        Me.Controls.Add(Me.LocationLabel)
        Me.Controls.Add(Me.FileNameLabel)
        Me.Controls.Add(Me.HiddenCheckBox)
        Me.Controls.Add(Me.ReadOnlyCheckbox)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.OKButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FileInformationForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "File Information"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OKButton As System.Windows.Forms.Button
    Friend WithEvents AccessedLabel As System.Windows.Forms.Label
    Friend WithEvents ModifiedLabel As System.Windows.Forms.Label
    Friend WithEvents CreatedLabel As System.Windows.Forms.Label
    Friend WithEvents LocationLabel As System.Windows.Forms.Label
    Friend WithEvents FileNameLabel As System.Windows.Forms.Label
    Friend WithEvents HiddenCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ReadOnlyCheckbox As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
