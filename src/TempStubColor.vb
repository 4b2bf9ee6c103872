' TEMPORARY scaffold: delete when ColorRichTextBoxObject lands.
Namespace ColorRichTextBox
Public Class ColorRichTextBoxObject
Public Sub New(b As RichTextBox)
End Sub
Public Property ColorCode As Boolean
Public Sub RecolorEntireText()
End Sub
Public Function InsertTextString(s As String) As String
Return s
End Function
End Class
End Namespace
