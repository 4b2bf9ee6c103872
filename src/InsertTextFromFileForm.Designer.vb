<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InsertTextFromFileForm
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Friend WithEvents txtTextToInsert As System.Windows.Forms.RichTextBox
	Public WithEvents ButtonColorInsertText As System.Windows.Forms.Button
	Public WithEvents ButtonCancelForm As System.Windows.Forms.Button
	Public WithEvents ButtonInsertAllText As System.Windows.Forms.Button
	Public WithEvents ButtonInsertSelectedText As System.Windows.Forms.Button
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.txtTextToInsert = New System.Windows.Forms.RichTextBox()
		Me.ButtonColorInsertText = New System.Windows.Forms.Button()
		Me.ButtonCancelForm = New System.Windows.Forms.Button()
		Me.ButtonInsertAllText = New System.Windows.Forms.Button()
		Me.ButtonInsertSelectedText = New System.Windows.Forms.Button()
		Me.SuspendLayout()
		'
		'txtTextToInsert
		'
		Me.txtTextToInsert.DetectUrls = False
		Me.txtTextToInsert.HideSelection = False
		Me.txtTextToInsert.Location = New System.Drawing.Point(1, 3)
		Me.txtTextToInsert.Name = "txtTextToInsert"
		Me.txtTextToInsert.Size = New System.Drawing.Size(672, 392)
		Me.txtTextToInsert.TabIndex = 10
		Me.txtTextToInsert.Text = ""
		'
		'ButtonColorInsertText
		'
		Me.ButtonColorInsertText.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonColorInsertText.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonColorInsertText.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonColorInsertText.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonColorInsertText.Location = New System.Drawing.Point(273, 403)
		Me.ButtonColorInsertText.Name = "ButtonColorInsertText"
		Me.ButtonColorInsertText.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonColorInsertText.Size = New System.Drawing.Size(113, 25)
		Me.ButtonColorInsertText.TabIndex = 9
		Me.ButtonColorInsertText.Text = "&Color TheText"
		Me.ButtonColorInsertText.UseVisualStyleBackColor = True
		'
		'ButtonCancelForm
		'
		Me.ButtonCancelForm.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonCancelForm.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonCancelForm.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonCancelForm.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonCancelForm.Location = New System.Drawing.Point(17, 403)
		Me.ButtonCancelForm.Name = "ButtonCancelForm"
		Me.ButtonCancelForm.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonCancelForm.Size = New System.Drawing.Size(73, 25)
		Me.ButtonCancelForm.TabIndex = 8
		Me.ButtonCancelForm.Text = "&Cancel"
		Me.ButtonCancelForm.UseVisualStyleBackColor = True
		'
		'ButtonInsertAllText
		'
		Me.ButtonInsertAllText.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonInsertAllText.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonInsertAllText.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonInsertAllText.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonInsertAllText.Location = New System.Drawing.Point(401, 403)
		Me.ButtonInsertAllText.Name = "ButtonInsertAllText"
		Me.ButtonInsertAllText.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonInsertAllText.Size = New System.Drawing.Size(121, 25)
		Me.ButtonInsertAllText.TabIndex = 7
		Me.ButtonInsertAllText.Text = "Insert &All Text"
		Me.ButtonInsertAllText.UseVisualStyleBackColor = True
		'
		'ButtonInsertSelectedText
		'
		Me.ButtonInsertSelectedText.BackColor = System.Drawing.SystemColors.Control
		Me.ButtonInsertSelectedText.Cursor = System.Windows.Forms.Cursors.Default
		Me.ButtonInsertSelectedText.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ButtonInsertSelectedText.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ButtonInsertSelectedText.Location = New System.Drawing.Point(537, 403)
		Me.ButtonInsertSelectedText.Name = "ButtonInsertSelectedText"
		Me.ButtonInsertSelectedText.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ButtonInsertSelectedText.Size = New System.Drawing.Size(121, 25)
		Me.ButtonInsertSelectedText.TabIndex = 6
		Me.ButtonInsertSelectedText.Text = "Insert &Selected Text"
		Me.ButtonInsertSelectedText.UseVisualStyleBackColor = True
		'
		'InsertTextFromFileForm
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(675, 430)
		Me.ControlBox = False
		Me.Controls.Add(Me.txtTextToInsert)
		Me.Controls.Add(Me.ButtonColorInsertText)
		Me.Controls.Add(Me.ButtonCancelForm)
		Me.Controls.Add(Me.ButtonInsertAllText)
		Me.Controls.Add(Me.ButtonInsertSelectedText)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "InsertTextFromFileForm"
		Me.Text = "Insert Text From File"
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
