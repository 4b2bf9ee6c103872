''' <summary>
''' The script editor's text box: a RichTextBox that does under Mono what the editor's code expects
''' of it. Mono's RichTextBox.Find returns where the text is but leaves the selection where it was,
''' and its SelectionChanged event is never raised; the find, replace and go-to-label code rely on
''' Find selecting the match, and the cut, copy and paste items follow SelectionChanged.
''' </summary>
Public Class EditorRichTextBox
    Inherits RichTextBox

    Public Shadows Function Find(ByVal str As String, ByVal start As Integer, ByVal options As RichTextBoxFinds) As Integer
        Return Find(str, start, -1, options)
    End Function

    Public Shadows Function Find(ByVal str As String, ByVal start As Integer, ByVal [end] As Integer, ByVal options As RichTextBoxFinds) As Integer
        Dim found As Integer = MyBase.Find(str, start, [end], options)
        If found >= 0 Then
            [Select](found, str.Length)
            OnSelectionChanged(EventArgs.Empty)
        End If
        Return found
    End Function

    ' Keys and the mouse are what move the selection by hand.
    Protected Overrides Sub OnKeyUp(ByVal e As KeyEventArgs)
        MyBase.OnKeyUp(e)
        OnSelectionChanged(EventArgs.Empty)
    End Sub

    Protected Overrides Sub OnMouseUp(ByVal mevent As MouseEventArgs)
        MyBase.OnMouseUp(mevent)
        OnSelectionChanged(EventArgs.Empty)
    End Sub

End Class
