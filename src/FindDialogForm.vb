' Runs find, replace and replace-all over MainForm.ScriptRichTextBox, and takes the caret and
' current selection as the starting point of every search. Each button handler gets
' RichTextBoxFinds flags from ReturnFindOptions and picks a start and end range from the Up/Down
' choice. RichTextBox.Find then selects the match, so the next click continues from that
' selection. The Find button's caption serves as state: "&Find" until a match is found, then
' "&Find Next" until a search fails. Activated lays the dialog out from the settings and the
' IsReplaceBoolean flag, and TextBoxFindMulti_TextChanged is called directly after each action to
' recompute which buttons are enabled.
#Region " Imports "

#End Region

Public Class FindDialogForm

    ''' <summary>
    ''' Holds the text of the most recent find or replace, and Cancel clears it. When the dialog
    ''' activates with text selected in the editor, a non-empty value here is used as the search
    ''' text in place of the selection.
    ''' </summary>
    Friend strLastFind As String
    ''' <summary>
    ''' Set through FindNext. When True, the next activation runs one search with the current dialog
    ''' settings, skips the layout and text seeding, and resets the flag to False.
    ''' </summary>
    Private mFindNext As Boolean

    Public Property FindNext() As Boolean
        Get
            Return mFindNext
        End Get
        Set(ByVal value As Boolean)
            mFindNext = value
        End Set
    End Property

    ''' <summary>
    ''' Searches once in the chosen direction. On the "&amp;Find" caption a hit enables replacing
    ''' and switches the caption to "&amp;Find Next". On "&amp;Find Next" a miss also disables both
    ''' replace buttons and returns the caption to "&amp;Find". In both cases the main form's find
    ''' menu item ends up enabled exactly when the search succeeded.
    ''' </summary>
    Private Sub ButtonFind_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonFind.Click

        Dim lFindStart As Integer
        Dim lFindEnd As Integer
        Dim lFindOptions As Integer

        strLastFind = TextBoxFindMulti.Text

        lFindOptions = ReturnFindOptions()

        If OptionUp.Checked = True Then
            lFindStart = 0
            ' Find takes an end position here, not a length, and -1 means search to the end of the
            ' text. With Reverse, the range from 0 to the caret yields the nearest match above it,
            ' and never the match selected there.
            lFindEnd = MainForm.ScriptRichTextBox.SelectionStart
        Else
            ' Down starts just past the current selection so that a match already selected is not
            ' found again: a selection at 10 of length 4 starts the search at 14.
            lFindStart = MainForm.ScriptRichTextBox.SelectionStart + MainForm.ScriptRichTextBox.SelectionLength
            If lFindStart < 0 Then lFindStart = 0
            lFindEnd = -1
        End If

        If ButtonFind.Text = "&Find" Then
            ' On success Find selects the match, which moves SelectionStart and SelectionLength
            ' and so sets the range of the following search.
            If MainForm.ScriptRichTextBox.Find(TextBoxFindMulti.Text, lFindStart, lFindEnd, CType(lFindOptions, RichTextBoxFinds)) = -1 Then
                MsgBox("Search text (" & TextBoxFindMulti.Text & ") was not found!", MsgBoxStyle.Exclamation, System.Reflection.Assembly.GetExecutingAssembly.GetName.Name)
                ButtonFind.Text = "&Find"
                MainForm.FindToolStripMenuItem.Enabled = False
            Else
                ButtonReplace.Enabled = True
                ButtonReplaceAll.Enabled = True
                ButtonFind.Text = "&Find Next"
                MainForm.FindToolStripMenuItem.Enabled = True
            End If
        Else
            If MainForm.ScriptRichTextBox.Find(TextBoxFindMulti.Text, lFindStart, lFindEnd, CType(lFindOptions, RichTextBoxFinds)) = -1 Then
                MsgBox("Search text (" & TextBoxFindMulti.Text & ") was not found!", MsgBoxStyle.Exclamation, System.Reflection.Assembly.GetExecutingAssembly.GetName.Name)
                ButtonFind.Text = "&Find"
                ButtonReplace.Enabled = False
                ButtonReplaceAll.Enabled = False
                MainForm.FindToolStripMenuItem.Enabled = False
            Else
                MainForm.FindToolStripMenuItem.Enabled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' The first click, while the caption is "&amp;Replace...", only reveals the replace box and
    ''' Replace All and grows the form. After that, each click replaces the selection if it equals
    ''' the find text and then selects the next match. If it does not, the click only searches, so a
    ''' match must be selected before it can be replaced.
    ''' </summary>
    Private Sub ButtonReplace_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonReplace.Click

        Dim lFindStart As Integer
        Dim lFindEnd As Integer = -1
        Dim lFindOptions As Integer

        IsReplaceBoolean = True

        strLastFind = TextBoxFindMulti.Text

        lFindStart = MainForm.ScriptRichTextBox.SelectionStart - 1

        If lFindStart < 1 Then lFindStart = 1

        If ButtonReplace.Text = "&Replace..." Then
            ButtonReplace.Text = "&Replace"
            lblReplace.Visible = True
            TextBoxReplaceMulti.Visible = True
            ButtonReplaceAll.Visible = True
            ' Moves both frames 15 below the replace box and sizes the form to end 40 below them,
            ' the same layout Activated uses in replace mode.
            fraOptions.Top = TextBoxReplaceMulti.Height + TextBoxReplaceMulti.Top + 15
            fraDirection.Top = fraOptions.Top
            Me.Height = fraOptions.Top + fraOptions.Height + 40
            ' Called directly to recompute the enabled state of the buttons for the new caption.
            TextBoxFindMulti_TextChanged(TextBoxFindMulti, New System.EventArgs())
        Else

            lFindOptions = ReturnFindOptions()

            If OptionUp.Checked = True Then
                ' As in Find: from the top to the caret, so Reverse takes the match nearest above.
                lFindStart = 0
                lFindEnd = MainForm.ScriptRichTextBox.SelectionStart
            Else
                lFindStart = MainForm.ScriptRichTextBox.SelectionStart + MainForm.ScriptRichTextBox.SelectionLength
                If lFindStart < 0 Then lFindStart = 0
            End If

            With MainForm.ScriptRichTextBox
                ' Only a selection whose text equals the find text is replaced; any other
                ' selection leads to the search in the Else branch instead.
                If .SelectedText = TextBoxFindMulti.Text Then

                    InsertTextString = TextBoxReplaceMulti.Text

                    'do not analyze changed text
                    IsProcessingTextBoolean = True
                    ' The selection is removed first, while IsProcessingTextBoolean is set, and
                    ' then the value returned by MainForm.mColorRTB.InsertTextString for the
                    ' replace text is set as the new selected text.
                    .SelectedText = ""
                    IsProcessingTextBoolean = False

                    MainForm.ScriptRichTextBox.SelectedText = MainForm.mColorRTB.InsertTextString(InsertTextString)
                    DocumentChangedBoolean = True
                    MainForm.UpdateCaption()

                    ' Up searches from the top to where the inserted text starts, and Reverse takes
                    ' the match nearest above it; down searches on from the caret.
                    If OptionUp.Checked = True Then
                        lFindStart = 0
                        ' After setting SelectedText the caret sits just past the inserted text,
                        ' so subtracting the replace length gives where it began when the inserted
                        ' text is as long as InsertTextString: "abc" inserted at 50 leaves the
                        ' caret at 53, and the range ends at 50.
                        lFindEnd = .SelectionStart - Len(InsertTextString)
                    Else
                        lFindStart = .SelectionStart + .SelectionLength
                    End If

                    ' The result is not checked here. When nothing further matches, the selection
                    ' stays at the caret, so the next Replace click falls through to the search
                    ' branch and reports the miss.
                    .Find(TextBoxFindMulti.Text, lFindStart, lFindEnd, CType(lFindOptions, RichTextBoxFinds))
                Else
                    If .Find(TextBoxFindMulti.Text, lFindStart, lFindEnd, CType(lFindOptions, RichTextBoxFinds)) = -1 Then
                        MsgBox("The search text (" & TextBoxFindMulti.Text & ") was not found!  No replacements were made.", MsgBoxStyle.Information, System.Reflection.Assembly.GetExecutingAssembly.GetName.Name)
                        ButtonFind.Text = "&Find"
                        ButtonReplace.Enabled = False
                        ButtonReplaceAll.Enabled = False
                    End If
                End If
            End With
            ' Button states end up as TextChanged sets them: with any find text in the box, Find,
            ' Replace and Replace All are all enabled.
            Me.TextBoxFindMulti_TextChanged(TextBoxFindMulti, New System.EventArgs())
        End If
    End Sub

    ''' <summary>
    ''' Repeats find-then-replace until Find returns -1, counting replacements. It then reports the
    ''' count, or a not-found message, and resets the dialog to its initial "&amp;Find" state. Each
    ''' replacement acts on the match Find just selected, and the next range is taken from the caret
    ''' the insertion leaves behind, so the inserted text lies outside the next range.
    ''' </summary>
    Private Sub ButtonReplaceAll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonReplaceAll.Click

        Dim lReplaceCount As Integer
        Dim lFindStart As Integer
        Dim lFindEnd As Integer
        Dim lFindOptions As Integer

        lReplaceCount = 0

        IsReplaceBoolean = True

        strLastFind = TextBoxFindMulti.Text

        lFindOptions = ReturnFindOptions()

        If OptionUp.Checked = True Then
            lFindStart = 0
            lFindEnd = MainForm.ScriptRichTextBox.SelectionStart
        Else
            lFindStart = MainForm.ScriptRichTextBox.SelectionStart + MainForm.ScriptRichTextBox.SelectionLength
            If lFindStart < 0 Then lFindStart = 0
            lFindEnd = -1
        End If

        With MainForm.ScriptRichTextBox

            Do
                ' A failed search is the only exit from this loop.
                If .Find(TextBoxFindMulti.Text, lFindStart, lFindEnd, CType(lFindOptions, RichTextBoxFinds)) = -1 Then
                    If lReplaceCount > 0 Then
                        MsgBox("The script file has been searched. " & vbCrLf & lReplaceCount & " replacements have been made.", , "Replace All Finished")
                    Else
                        MsgBox("The search text (" & TextBoxFindMulti.Text & ") was not found!  No replacements were made.", MsgBoxStyle.Information, System.Reflection.Assembly.GetExecutingAssembly.GetName.Name)
                    End If
                    ButtonFind.Text = "&Find"
                    ButtonReplace.Enabled = False
                    ButtonReplaceAll.Enabled = False
                    MainForm.FindToolStripMenuItem.Enabled = False
                    Exit Do
                Else

                    DocumentChangedBoolean = True
                    MainForm.UpdateCaption()

                    lReplaceCount += 1

                    InsertTextString = TextBoxReplaceMulti.Text

                    'do not analyze changed text
                    IsProcessingTextBoolean = True
                    .SelectedText = ""
                    IsProcessingTextBoolean = False

                    MainForm.ScriptRichTextBox.SelectedText = MainForm.mColorRTB.InsertTextString(InsertTextString)

                    If OptionUp.Checked = True Then
                        ' Up moves the caret back over the inserted text so that the next range
                        ' ends where that text began: "xy" ending at 10 gives a caret and range
                        ' end of 8. The guard keeps SelectionStart from going negative.
                        If MainForm.ScriptRichTextBox.SelectionStart - Len(InsertTextString) >= 0 Then MainForm.ScriptRichTextBox.SelectionStart -= Len(InsertTextString)
                        lFindStart = 0
                        lFindEnd = MainForm.ScriptRichTextBox.SelectionStart

                        ' The end is kept at least 1, so after a replacement at position 0 the
                        ' range is 0 to 1 rather than 0 to 0.
                        If lFindEnd < 1 Then lFindEnd = 1

                    Else
                        ' Down searches resume at the caret, just past the inserted text, clamped
                        ' so the start never passes the text length.
                        lFindStart = .SelectionStart

                        If lFindStart > Len(.Text) Then lFindStart = Len(.Text)

                        lFindEnd = -1
                    End If

                End If
            Loop

        End With

        TextBoxFindMulti_TextChanged(TextBoxFindMulti, New System.EventArgs())

    End Sub

    ''' <summary>
    ''' Hides the dialog instead of closing it, so the form and its fields remain for the next Show.
    ''' Clearing strLastFind lets the next activation take the editor selection as the search text.
    ''' IsReplaceBoolean is left as it is, and Activated sets the replace controls from it.
    ''' </summary>
    Private Sub ButtonCancelFind_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonCancelFind.Click
        TextBoxReplaceMulti.Visible = False
        lblReplace.Visible = False
        ButtonReplace.Text = "&Replace..."
        Me.Hide()
        strLastFind = ""
    End Sub

    ''' <summary>
    ''' Enables Find and Replace All only when there is find text. With an empty box, Replace stays
    ''' usable only while its caption is "&amp;Replace...", where a click just expands the dialog.
    ''' The handlers call this method directly with a new EventArgs to refresh the button states.
    ''' </summary>
    Private Sub TextBoxFindMulti_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBoxFindMulti.TextChanged
        If Len(TextBoxFindMulti.Text) > 0 Then
            ButtonFind.Enabled = True
            ButtonReplaceAll.Enabled = True
            ButtonReplace.Enabled = True
        Else
            ButtonFind.Enabled = False
            If ButtonReplace.Text = "&Replace..." Then
                ButtonReplace.Enabled = True
            Else
                ButtonReplace.Enabled = False
            End If
            ButtonReplaceAll.Enabled = False
        End If

    End Sub

    Private Sub FrmFindDialog_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated

        Dim lShowLines As Integer

        ' The FindNext path returns before the layout below, so the dialog keeps the layout from
        ' its previous activation.
        If mFindNext Then
            mFindNext = False
            ButtonFind_Click(Me, New System.EventArgs())
            ButtonFind.Focus()
            Exit Sub
        End If

        ' The find box is filled only when the editor has a selection; otherwise it keeps whatever
        ' it held.
        If MainForm.ScriptRichTextBox.SelectionLength > 0 Then
            If strLastFind = "" Then
                TextBoxFindMulti.Text = MainForm.ScriptRichTextBox.SelectedText
            Else
                TextBoxFindMulti.Text = strLastFind
            End If
        End If

        lShowLines = My.Settings.GeneralFindLinesToDisplay + 1

        If My.Settings.GeneralFindMultipleLines Then

            ' With AcceptsReturn set, Enter types a line break in a multiline box instead of
            ' pressing the AcceptButton.
            TextBoxFindMulti.Multiline = True
            TextBoxReplaceMulti.Multiline = True
            TextBoxFindMulti.AcceptsReturn = True
            TextBoxReplaceMulti.AcceptsReturn = True

            ' Each line takes 17, and one line more than the setting is shown, so a setting of 2
            ' gives 3 lines and a height of 51.
            TextBoxFindMulti.Height = 17 * lShowLines
            lblReplace.Top = TextBoxFindMulti.Top + TextBoxFindMulti.Height + 15
            TextBoxReplaceMulti.Top = lblReplace.Top
            TextBoxReplaceMulti.Height = TextBoxFindMulti.Height

        Else

            TextBoxFindMulti.Multiline = False
            TextBoxReplaceMulti.Multiline = False
            TextBoxFindMulti.AcceptsReturn = False
            TextBoxReplaceMulti.AcceptsReturn = False
            TextBoxFindMulti.Height = 20

            ' The single-line layout uses fixed positions: a box of height 20 and the replace row
            ' at 40.
            lblReplace.Top = 40
            TextBoxReplaceMulti.Top = lblReplace.Top
            TextBoxReplaceMulti.Height = TextBoxFindMulti.Height

        End If

        ' IsReplaceBoolean, which the Replace and Replace All handlers set, decides whether the
        ' replace row is shown and where the frames go.
        If IsReplaceBoolean Then
            fraOptions.Top = TextBoxReplaceMulti.Height + TextBoxReplaceMulti.Top + 15
            ButtonReplace.Text = "&Replace"
            lblReplace.Visible = True
            TextBoxReplaceMulti.Visible = True
            ButtonReplaceAll.Visible = True
        Else
            fraOptions.Top = TextBoxFindMulti.Height + TextBoxFindMulti.Top + 15
            ButtonReplace.Text = "&Replace..."
            lblReplace.Visible = False
            TextBoxReplaceMulti.Visible = False
            ButtonReplaceAll.Visible = False
        End If

        fraDirection.Top = fraOptions.Top

        Me.Height = fraOptions.Top + fraOptions.Height + 40

        TextBoxFindMulti_TextChanged(TextBoxFindMulti, New System.EventArgs())
    End Sub

    ''' <summary>
    ''' The Enter key triggers the button for the box that has focus: Find from the search box,
    ''' Replace from the replace box.
    ''' </summary>
    Private Sub TextBoxFindMulti_GotFocus(sender As Object, e As EventArgs) Handles TextBoxFindMulti.GotFocus
        Me.AcceptButton = ButtonFind
    End Sub

    Private Sub TextBoxReplaceMulti_GotFocus(sender As Object, e As EventArgs) Handles TextBoxReplaceMulti.GotFocus
        Me.AcceptButton = ButtonReplace
    End Sub

    ''' <summary>
    ''' Builds the RichTextBoxFinds flags from the check boxes and the direction. Each flag is a
    ''' distinct bit added at most once, so the sum equals a bitwise Or, and callers cast the
    ''' Integer back to RichTextBoxFinds.
    ''' </summary>
    Private Function ReturnFindOptions() As Integer

        Dim lReturnOptions As Integer

        lReturnOptions = 0

        If CheckBoxMatchCase.Checked = True Then lReturnOptions += RichTextBoxFinds.MatchCase
        If CheckBoxWholeWord.Checked = True Then lReturnOptions += RichTextBoxFinds.WholeWord
        ' Up searches add Reverse so that Find returns the last match before the caret instead of
        ' the first.
        If OptionUp.Checked = True Then lReturnOptions += RichTextBoxFinds.Reverse

        Return lReturnOptions

    End Function
End Class
