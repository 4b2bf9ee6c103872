''' <summary>
''' The script editor's text box. Mono's RichTextBox.Find returns where the text is but leaves the
''' selection where it was; the editor's find, replace and go-to-label code rely on Find selecting
''' the match, as the documentation says it does, so here it does.
''' </summary>
Public Class FindSelectingRichTextBox
    Inherits RichTextBox

    Public Shadows Function Find(ByVal str As String, ByVal start As Integer, ByVal options As RichTextBoxFinds) As Integer
        Return Find(str, start, -1, options)
    End Function

    Public Shadows Function Find(ByVal str As String, ByVal start As Integer, ByVal [end] As Integer, ByVal options As RichTextBoxFinds) As Integer
        Dim found As Integer = MyBase.Find(str, start, [end], options)
        If found >= 0 Then [Select](found, str.Length)
        Return found
    End Function

End Class
