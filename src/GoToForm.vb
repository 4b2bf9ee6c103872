' Offers a jump within MainForm's script box, either to a line number or to a label, and moves
' that box's selection there. On load it scans the script for each colon, takes the text after it
' up to the line end as a candidate, and keeps it only when it is drawn in the commands colour.
' The kept names fill the combo box. The Go button reads whichever option is checked and sets the
' selection, while Cancel records CancelClicked before closing. The scan moves the script's
' selection, so load saves and restores it and keeps IsProcessingTextBoolean set while it runs.
Partial Public Class GoToForm
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Entering either input checks its matching option, so the jump mode follows where the user
    ''' last typed.
    ''' </summary>
    Private Sub ComboBoxLabelCombo_Enter(sender As Object, e As EventArgs) Handles ComboBoxLabelCombo.Enter
        OptionLabel.Checked = True
    End Sub

    Private Sub ButtonCancelForm_Click(sender As Object, e As EventArgs) Handles ButtonCancelForm.Click
        CancelClicked = True
        Close()
    End Sub

    Private Sub ButtonGo_Click(sender As Object, e As EventArgs) Handles ButtonGo.Click
        ' Close follows in every case, including after the invalid line number message.
        GotoSelectedText()
        Close()
    End Sub

    ''' <summary>
    ''' Stays False unless the Cancel button was pressed.
    ''' </summary>
    Private _cancelClicked As Boolean
    Public Property CancelClicked() As Boolean
        Get
            Return _cancelClicked
        End Get
        Set(ByVal value As Boolean)
            _cancelClicked = value
        End Set
    End Property

    Private Sub FrmGoTo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim currentStart As Integer
        Dim currentLength As Integer

        IsProcessingTextBoolean = True
        LockWindow(True)
        Me.Cursor = Cursors.WaitCursor
        Try

            ComboBoxLabelCombo.Items.Clear()

            currentStart = MainForm.ScriptRichTextBox.SelectionStart
            currentLength = MainForm.ScriptRichTextBox.SelectionLength

            ' FindLabels searches from SelectionStart, so starting at 0 scans the whole script.
            MainForm.ScriptRichTextBox.SelectionStart = 0

            ' Each pass resumes just past the text the last call selected, and the loop ends once
            ' no colon remains after it.
            Do While FindLabels()
                MainForm.ScriptRichTextBox.SelectionStart = MainForm.ScriptRichTextBox.SelectionStart + _
                                                            MainForm.ScriptRichTextBox.SelectionLength
            Loop

            ' Sorting applies to the items already added by the scan above.
            ComboBoxLabelCombo.Sorted = My.Settings.GeneralAlphabatizeLables

            If ComboBoxLabelCombo.Items.Count > 0 Then

                ComboBoxLabelCombo.Enabled = True
                ComboBoxLabelCombo.SelectedIndex = 0
                OptionLabel.Enabled = True
            Else
                ComboBoxLabelCombo.Enabled = False
                OptionLabel.Enabled = False
            End If

            ' The same range as the check in GotoSelectedText: every line, the last one included.
            ToolTip1.SetToolTip(TextBoxLineNumber, "Enter the line number to jump to (from 1 to " & UnsafeNativeMethods.SendMessageLong(MainForm.ScriptRichTextBox.Handle, EM_GETLINECOUNT, 0, 0) & ")")

            ' Restores the user's selection, which the scan overwrote.
            MainForm.ScriptRichTextBox.SelectionStart = currentStart
            MainForm.ScriptRichTextBox.SelectionLength = currentLength

        Finally
            ' Inside Finally, so redrawing, the cursor and the flag are reset even if the scan
            ' throws.
            LockWindow(False)
            Me.Cursor = Cursors.Default
            IsProcessingTextBoolean = False
        End Try
    End Sub

    Private Sub TextBoxLineNumber_Enter(sender As Object, e As EventArgs) Handles TextBoxLineNumber.Enter
        OptionLine.Checked = True
    End Sub

    ''' <summary>
    ''' Returns True while a colon is found at or after SelectionStart, leaving the text after it
    ''' selected for the caller to step past.
    ''' </summary>
    Private Function FindLabels() As Boolean

        'find the next location to the RIGHT of :

        Dim FoundLoc As Integer
        Dim FoundEndLoc As Integer

        FoundLoc = MainForm.ScriptRichTextBox.Find(":", MainForm.ScriptRichTextBox.SelectionStart, -1, RichTextBoxFinds.None)
        If Not FoundLoc = -1 Then
            FindLabels = True
            'find the next space after foundloc
            FoundEndLoc = InStr(FoundLoc + 1, MainForm.ScriptRichTextBox.Text, vbLf, vbTextCompare)
            If FoundEndLoc = 0 Then
                FoundEndLoc = InStr(FoundLoc + 1, MainForm.ScriptRichTextBox.Text, " ", vbTextCompare)
                If FoundEndLoc = 0 Then
                    ' Where the text ends, as InStr would give a character just past it.
                    FoundEndLoc = Len(MainForm.ScriptRichTextBox.Text) + 1
                End If
            End If
            ' For ":abc" followed by a line feed, FoundLoc is 0 and the line feed is at 1-based 5,
            ' so the selection starts at 1 with length 5 - 0 - 2 = 3, giving "abc".
            MainForm.ScriptRichTextBox.SelectionStart = FoundLoc + 1
            MainForm.ScriptRichTextBox.SelectionLength = FoundEndLoc - FoundLoc - 2
            ' Colour decides what counts as a label: only text drawn in the commands colour is
            ' kept.
            If MainForm.ScriptRichTextBox.SelectionColor.Equals(gCommandsColor) Then
                ComboBoxLabelCombo.Items.Add(MainForm.ScriptRichTextBox.SelectedText)
            End If
        Else
            FindLabels = False
        End If

    End Function

    Private Sub GotoSelectedText()

        ' A Double, so that a number too large for an Integer is refused below rather than thrown.
        Dim LineNumber As Double
        Dim LabelPosition As Integer

        If OptionLine.Checked Then
            ' Val reads the leading number and gives 0 for text that doesn't start with one, so
            ' such input fails the range check below and shows the message.
            LineNumber = Val(Trim(TextBoxLineNumber.Text))

            If IsNumeric(LineNumber) Then
                If LineNumber > 0 AndAlso LineNumber <= UnsafeNativeMethods.SendMessageLong(MainForm.ScriptRichTextBox.Handle, EM_GETLINECOUNT, 0, 0) Then
                    ' EM_LINEINDEX takes a 0-based line, hence the -1: entering 3 moves the caret
                    ' to the first character of the third line.
                    MainForm.ScriptRichTextBox.SelectionStart = UnsafeNativeMethods.SendMessageLong(MainForm.ScriptRichTextBox.Handle, _
                                                                                EM_LINEINDEX, _
                                                                                CInt(Val(Trim(TextBoxLineNumber.Text)) - 1), 0)
                Else
                    MsgBox("The line number must be a numeric number between 1 and " & _
                           UnsafeNativeMethods.SendMessageLong(MainForm.ScriptRichTextBox.Handle, EM_GETLINECOUNT, 0, 0), _
                           MsgBoxStyle.OkOnly, _
                           "Invalid Line Number")
                End If
            End If
        Else
            ' The search starts at the top, so the first matching label in the script wins.
            MainForm.ScriptRichTextBox.SelectionStart = 0
            ' WholeWord keeps a label from matching the start of a longer name.
            LabelPosition = MainForm.ScriptRichTextBox.Find(":" & ComboBoxLabelCombo.Text, _
                   MainForm.ScriptRichTextBox.SelectionStart, _
                                                                Len(MainForm.ScriptRichTextBox.Text), _
                                                                RichTextBoxFinds.WholeWord)
            ' Find has already selected the match, so this tests the colour of the found text; a
            ' match in another colour, such as one in a comment, is passed over for the next.
            Do Until LabelPosition = -1 OrElse MainForm.ScriptRichTextBox.SelectionColor.Equals(gCommandsColor)
                LabelPosition = MainForm.ScriptRichTextBox.Find(":" & ComboBoxLabelCombo.Text, LabelPosition + 1, Len(MainForm.ScriptRichTextBox.Text), RichTextBoxFinds.WholeWord)
            Loop
            If Not LabelPosition = -1 Then
                ' The final selection covers the colon and the label, hence the +1.
                If MainForm.ScriptRichTextBox.SelectionColor.Equals(gCommandsColor) Then
                    MainForm.ScriptRichTextBox.SelectionStart = LabelPosition
                    MainForm.ScriptRichTextBox.SelectionLength = Len(ComboBoxLabelCombo.Text) + 1
                End If
            End If
        End If
    End Sub
End Class
