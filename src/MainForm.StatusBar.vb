Imports System.Windows.Forms
Imports System.Threading
Imports System.Media
Imports System.Runtime.InteropServices

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Delegate Sub SetStatusBarStatusCallback(text As String, panel As Int32)

    Friend Sub SetStatusBarValue(text As String, panel As Int32)
        ' Make it thread safe, and send value to user in the status bar. Invoke/BeginInvoke forces to wait for the main thread and runs 
        ' May fail is its closing and therefor is wrapped in try catch in every callr
        If StatusStriponFormMain.InvokeRequired Then
            ' Invoke reruns this method on the UI thread, where the Else branch applies the text.
            Invoke(New SetStatusBarStatusCallback(AddressOf SetStatusBarValue), New Object() {text, panel})        ' First parameter is the value, second a control to affect on the form
        Else
            ' Panel is a zero-based item index; a number out of range throws.
            StatusStriponFormMain.Items(panel).Text = text
            ' Repaints now rather than waiting for the message loop.
            StatusStriponFormMain.Refresh()
        End If
    End Sub

End Class
