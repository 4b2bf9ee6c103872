' Stand-in for the user32.dll calls the editor makes. There is no user32 here and Mono's Windows
' Forms answers none of these messages, so each call is answered from the control itself
' (Control.FromHandle), with the meaning the Win32 documentation gives it.

''' <summary>
''' The Win32 edit-control messages the editor sends to its text boxes.
''' </summary>
Friend Module NativeMethods
    Friend Const EM_GETLINECOUNT As Integer = &HBA
    Friend Const EM_LINEINDEX As Integer = &HBB
    Friend Const EM_LINEFROMCHAR As Integer = &HC9
End Module

Friend NotInheritable Class UnsafeNativeMethods

    Private Sub New()
    End Sub

    ''' <summary>
    ''' EM_LINEFROMCHAR: the zero-based line of a character index (-1: the caret's line).
    ''' EM_LINEINDEX: the first character of a line (-1: the caret's line; -1 past the last line).
    ''' EM_GETLINECOUNT: the number of lines, at least 1.
    ''' </summary>
    Friend Shared Function SendMessageLong(ByVal hWnd As IntPtr, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
        Dim box As TextBoxBase = TryCast(Control.FromHandle(hWnd), TextBoxBase)
        If box Is Nothing Then Return 0
        Select Case wMsg
            Case EM_LINEFROMCHAR
                If wParam = -1 Then wParam = box.SelectionStart
                Return box.GetLineFromCharIndex(wParam)
            Case EM_LINEINDEX
                If wParam = -1 Then wParam = box.GetLineFromCharIndex(box.SelectionStart)
                Return box.GetFirstCharIndexFromLine(wParam)
            Case EM_GETLINECOUNT
                Return box.GetLineFromCharIndex(box.TextLength) + 1
        End Select
        Return 0
    End Function

    ''' <summary>
    ''' 1 while CapsLock or NumLock is toggled on, else 0. Mono cannot report Insert, which gives 0.
    ''' </summary>
    Friend Shared Function GetKeyState(ByVal nVirtKey As Keys) As Short
        Try
            Return If(Control.IsKeyLocked(nVirtKey), 1S, 0S)
        Catch ex As NotSupportedException
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' The callers only pair these around bulk edits; nothing is locked here.
    ''' </summary>
    Friend Shared Function LockWindowUpdate(ByVal hWndLock As IntPtr) As Boolean
        Return True
    End Function

    Friend Shared Function GetDesktopWindow() As IntPtr
        Return IntPtr.Zero
    End Function

End Class
