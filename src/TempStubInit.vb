' TEMPORARY scaffold: delete when MainForm.InitializeComponent lands.
Partial Class MainForm
Private Sub InitializeComponent()
End Sub
End Class
