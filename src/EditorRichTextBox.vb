''' <summary>
''' The script editor's text box: a RichTextBox that does under Mono what the editor's code expects
''' of it. Mono's RichTextBox.Find returns where the text is but leaves the selection where it was,
''' and its SelectionChanged event is never raised; the find, replace and go-to-label code rely on
''' Find selecting the match, and the cut, copy and paste items follow SelectionChanged. Windows'
''' box holds one line feed a line however the text comes in, where Mono's keeps the CRs and reads
''' an RTF file (Undo, Redo) with one line more; and Mono types a tab when the key goes down, which
''' KeyPress cannot then stop.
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

    Public Overrides Property Text As String
        Get
            Return MyBase.Text
        End Get
        Set(ByVal value As String)
            MyBase.Text = OneLineFeed(value)
        End Set
    End Property

    Public Overrides Property SelectedText As String
        Get
            Return MyBase.SelectedText
        End Get
        Set(ByVal value As String)
            MyBase.SelectedText = OneLineFeed(value)
        End Set
    End Property

    ''' <summary>CR, LF and CRLF each end a line, as one line feed in the box.</summary>
    Private Shared Function OneLineFeed(ByVal value As String) As String
        Return value?.Replace(vbCrLf, vbLf).Replace(vbCr, vbLf)
    End Function

    Public Shadows Sub LoadFile(ByVal path As String, ByVal fileType As RichTextBoxStreamType)
        MyBase.LoadFile(path, fileType)
        If fileType = RichTextBoxStreamType.PlainText Then
            Text = MyBase.Text
        ElseIf MyBase.Text.EndsWith(vbLf) Then
            ' Mono reads the \par that ends the last line as a line of its own; Windows' box does not.
            [Select](TextLength - 1, 1)
            MyBase.SelectedText = ""
        End If
    End Sub

    ' The editor's KeyDown handler indents or outdents a block on Tab itself and sets
    ' HandleKeypressBoolean, so that no tab is typed as well.
    Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
        MyBase.OnKeyDown(e)
        If e.KeyCode = Keys.Tab AndAlso HandleKeypressBoolean Then e.Handled = True
    End Sub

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
