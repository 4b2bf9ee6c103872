Imports System.Reflection

''' <summary>
''' The Edit menu: Undo and Redo, the clipboard items, the Find dialog, the toolbar's quick find and
''' Go To.
''' </summary>
Public Class EditTests

    ''' <summary>MainForm's own Find dialog, once a menu item has shown it.</summary>
    Private Shared Function FindDialog() As FindDialogForm
        Return Application.OpenForms.OfType(Of FindDialogForm)().Single()
    End Function

    ''' <summary>
    ''' A key as it reaches the box: KeyDown, KeyPress, the character typed unless the editor's
    ''' handlers took it, and KeyUp.
    ''' </summary>
    Private Shared Sub Key(ByVal code As Keys, Optional ByVal typed As String = Nothing)
        Dim raise = Sub(name As String, args As EventArgs)
                        GetType(Control).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Box(), {args})
                    End Sub
        raise("OnKeyDown", New KeyEventArgs(code))
        If typed IsNot Nothing Then
            Dim press As New KeyPressEventArgs(typed(0))
            raise("OnKeyPress", press)
            If Not press.Handled Then Box().SelectedText = typed
        End If
        raise("OnKeyUp", New KeyEventArgs(code))
    End Sub

    ''' <summary>Selects as Shift and an arrow key do: the box's own Select leaves Cut and Copy off here.</summary>
    Private Shared Sub SelectByKeys(ByVal start As Integer, ByVal length As Integer)
        Box().Select(start, length)
        Key(Keys.Shift Or Keys.Right)
    End Sub

    ''' <summary>
    ''' Makes the window active, as a user's click on it does, unless the window manager already has;
    ''' then lets the editor see it, since Mono raises Activated only when the active window it last
    ''' saw changes. Once the main window's Close has been cancelled (File > Exit, Cancel), Mono loses
    ''' track of the active window for good, though the display has it; then the window gets the
    ''' Activated event that a click would give it.
    ''' </summary>
    Private Shared Sub ActivateWindow(ByVal window As Func(Of Form))
        Dim active As Boolean = False
        For tries = 1 To 20
            OnUi(Sub()
                     active = Form.ActiveForm Is window()
                     If Not active Then window().Activate()
                 End Sub)
            If active Then Exit For
            Threading.Thread.Sleep(100)
        Next
        If Not active Then
            OnUi(Sub() GetType(Form).GetMethod("OnActivated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(window(), {EventArgs.Empty}))
        End If
        Threading.Thread.Sleep(100)
        OnUi(Sub() Return)
    End Sub

    ''' <summary>
    ''' Clicks the menu item that shows the modeless Find dialog with the editor's window active, and
    ''' waits a bounded while for the dialog's Activated handler to give the outcome.
    ''' </summary>
    Private Shared Sub ShowFindDialog(ByVal item As ToolStripItem, ByVal shown As Func(Of FindDialogForm, Boolean))
        ActivateWindow(Function() Editor())
        OnUi(Sub()
                 item.PerformClick()
                 Assert.True(FindDialog().Visible, "The Find dialog is not shown")
             End Sub)
        ActivateWindow(Function() FindDialog())
        Dim done As Boolean = False
        For tries = 1 To 50
            OnUi(Sub() done = shown(FindDialog()))
            If done Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.True(done, "The Find dialog did not show what was expected")
    End Sub

    ''' <summary>Cancel on the Find dialog, which hides it, and back to the editor's window.</summary>
    Private Shared Sub HideFindDialog()
        OnUi(Sub() Press(FindDialog(), "Cancel"))
        ActivateWindow(Function() Editor())
    End Sub

    <Fact>
    Public Sub UndoAndRedoTyping()
        NewScript("CLS")
        OnUi(Sub()
                 Box().Select(3, 0)
                 ' Two keys that change nothing; their key-ups use up any key-up the go-to and quick
                 ' find boxes leave the box to ignore.
                 Key(Keys.End)
                 Key(Keys.End)
                 Key(Keys.X, "X")
                 Assert.Equal("CLSX", Box().Text)
                 Editor().UndoToolStripMenuItem.PerformClick()
                 Assert.Equal("CLS", Box().Text)
                 Editor().RedoToolStripMenuItem.PerformClick()
                 Assert.Equal("CLSX", Box().Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub CutCopyPasteClearAndSelectAll()
        NewScript("$a = $bcd")
        OnUi(Sub()
                 Editor().SelectAllToolStripMenuItem.PerformClick()
                 Assert.Equal("$a = $bcd", Box().SelectedText)
                 Editor().CopyToolStripMenuItem.PerformClick()
                 Assert.Equal("$a = $bcd", Clipboard.GetText())
                 SelectByKeys(5, 4)
                 Editor().CutToolStripMenuItem.PerformClick()
                 Assert.Equal("$a = ", Box().Text)
                 Assert.Equal("$bcd", Clipboard.GetText())
                 SelectByKeys(0, 0)
                 Editor().PasteToolStripMenuItem.PerformClick()
                 Assert.Equal("$bcd$a = ", Box().Text)
                 SelectByKeys(4, 5)
                 Editor().ClearToolStripMenuItem.PerformClick()
                 Assert.Equal("$bcd", Box().Text)
                 SelectByKeys(0, 2)
                 Editor().PlainTextToolStripMenuItem.PerformClick()
                 Assert.Equal("$b", Clipboard.GetText())
             End Sub)
    End Sub

    <Fact>
    Public Sub FindWithMatchCaseWholeWordAndUp()
        NewScript("beep BEEPER BEEP BEEP")
        OnUi(Sub() Box().Select(0, 0))
        ShowFindDialog(Editor().FindToolStripMenuItem, Function(d) True)
        Try
            OnUi(Sub()
                     Dim find As FindDialogForm = FindDialog()
                     find.TextBoxFindMulti.Text = "BEEP"
                     find.CheckBoxMatchCase.Checked = True
                     find.CheckBoxWholeWord.Checked = True
                     find.ButtonFind.PerformClick()
                     Assert.Equal(12, Box().SelectionStart)
                     find.ButtonFind.PerformClick()
                     Assert.Equal(17, Box().SelectionStart)
                     find.OptionUp.Checked = True
                     find.ButtonFind.PerformClick()
                     Assert.Equal(12, Box().SelectionStart)
                     Assert.Equal(4, Box().SelectionLength)
                 End Sub)
            ' Text set and button pressed at once, as the dialog's Activated handler puts back the
            ' last search.
            Answering(Sub()
                          FindDialog().TextBoxFindMulti.Text = "QUIT"
                          FindDialog().ButtonFind.PerformClick()
                      End Sub,
                      Sub(d)
                          Assert.Equal("Search text (QUIT) was not found!", MessageText(d))
                          Press(d, "OK")
                      End Sub)
        Finally
            OnUi(Sub()
                     FindDialog().CheckBoxMatchCase.Checked = False
                     FindDialog().CheckBoxWholeWord.Checked = False
                     FindDialog().OptionDown.Checked = True
                 End Sub)
            HideFindDialog()
        End Try
    End Sub

    <Fact>
    Public Sub ReplaceAndReplaceAll()
        NewScript("$a = 1" & vbLf & "; ------")
        OnUi(Sub() Box().Select(0, 0))
        ShowFindDialog(Editor().ReplaceToolStripMenuItem, Function(d) d.TextBoxReplaceMulti.Visible)
        Try
            OnUi(Sub()
                     Dim find As FindDialogForm = FindDialog()
                     find.TextBoxFindMulti.Text = "$a"
                     find.TextBoxReplaceMulti.Text = "$b"
                     ' The first press finds the text, the second replaces it.
                     Press(find, "Replace")
                     Press(find, "Replace")
                     Assert.Equal("$b = 1" & vbLf & "; ------", Box().Text)
                 End Sub)
            Answering(Sub()
                          Box().Select(0, 0)
                          FindDialog().TextBoxFindMulti.Text = "--"
                          FindDialog().TextBoxReplaceMulti.Text = "=="
                          Press(FindDialog(), "Replace All")
                      End Sub,
                      Sub(d)
                          Assert.Contains("3 replacements have been made.", MessageText(d))
                          Press(d, "OK")
                      End Sub)
            OnUi(Sub() Assert.Equal("$b = 1" & vbLf & "; ======", Box().Text))
            ' Up: each press goes to the match above the caret, not to one below it.
            OnUi(Sub()
                     Dim find As FindDialogForm = FindDialog()
                     Box().Text = "$x = 1" & vbLf & "$x = 2" & vbLf & "$x = 3"
                     Box().Select(13, 0)
                     find.OptionUp.Checked = True
                     find.TextBoxFindMulti.Text = "$x"
                     find.TextBoxReplaceMulti.Text = "$y"
                     Press(find, "Replace")
                     Assert.Equal(7, Box().SelectionStart)
                     Press(find, "Replace")
                     Assert.Equal("$x = 1" & vbLf & "$y = 2" & vbLf & "$x = 3", Box().Text)
                     Assert.Equal(0, Box().SelectionStart)
                     Assert.Equal(2, Box().SelectionLength)
                 End Sub)
        Finally
            OnUi(Sub() FindDialog().OptionDown.Checked = True)
            HideFindDialog()
        End Try
    End Sub

    <Fact>
    Public Sub FindNextRepeatsTheLastSearch()
        NewScript("BEEP CLS BEEP CLS")
        OnUi(Sub() Box().Select(0, 0))
        ShowFindDialog(Editor().FindToolStripMenuItem, Function(d) True)
        OnUi(Sub()
                 FindDialog().TextBoxFindMulti.Text = "CLS"
                 FindDialog().ButtonFind.PerformClick()
                 Assert.Equal(5, Box().SelectionStart)
             End Sub)
        HideFindDialog()
        Try
            ShowFindDialog(Editor().FindNextToolStripMenuItem, Function(d) Box().SelectionStart = 14)
        Finally
            HideFindDialog()
        End Try
    End Sub

    <Fact>
    Public Sub QuickFindSelectsTheTextAndHandsItToTheFindDialog()
        NewScript("CLS BEEP QUIT")
        Dim quickFind = Sub(text As String)
                            Editor().FindToolStripTextBox.Text = text
                            GetType(ToolStripControlHost).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).
                                Invoke(Editor().FindToolStripTextBox, {New KeyEventArgs(Keys.Enter)})
                        End Sub
        OnUi(Sub()
                 quickFind("NOPE")
                 Assert.Equal(Color.Pink, Editor().FindToolStripTextBox.BackColor)
                 quickFind("QUIT")
                 Assert.Equal(9, Box().SelectionStart)
                 Assert.Equal(4, Box().SelectionLength)
                 ' Another selection, which Edit > Find would offer were there no last search.
                 Box().Select(4, 4)
                 ' What an earlier search left in the dialog's box goes: the text seen is what
                 ' Activated puts there.
                 Application.OpenForms.OfType(Of FindDialogForm)().SingleOrDefault()?.TextBoxFindMulti.Clear()
             End Sub)
        Try
            ShowFindDialog(Editor().FindToolStripMenuItem, Function(d) d.TextBoxFindMulti.Text <> "")
            OnUi(Sub() Assert.Equal("QUIT", FindDialog().TextBoxFindMulti.Text))
        Finally
            HideFindDialog()
        End Try
    End Sub

    ''' <summary>Edit > Go To, filled in and gone; then the answers to what it shows in turn.</summary>
    Private Shared Sub GoToWith(ByVal fill As Action(Of GoToForm), ByVal ParamArray more As Action(Of Form)())
        Dim go As Action(Of Form) = Sub(d)
                                        fill(CType(d, GoToForm))
                                        Press(d, "Go")
                                    End Sub
        Answering(Sub() Editor().GoToToolStripMenuItem.PerformClick(), {go}.Concat(more).ToArray())
    End Sub

    <Fact>
    Public Sub GoToALineOrALabel()
        NewScript("CLS" & vbLf & ":Start" & vbLf & "BEEP" & vbLf)
        OnUi(Sub() Box().Select(0, 0))
        GoToWith(Sub(d)
                     d.OptionLine.Checked = True
                     d.TextBoxLineNumber.Text = "3"
                 End Sub)
        OnUi(Sub() Assert.Equal(11, Box().SelectionStart))
        ' Past the end: a message, and the caret stays.
        GoToWith(Sub(d)
                     d.OptionLine.Checked = True
                     d.TextBoxLineNumber.Text = "9"
                 End Sub,
                 Sub(d)
                     Assert.Equal("The line number must be a numeric number between 1 and 4", MessageText(d))
                     Press(d, "OK")
                 End Sub)
        OnUi(Sub() Assert.Equal(11, Box().SelectionStart))
        GoToWith(Sub(d)
                     Assert.Equal("Start", d.ComboBoxLabelCombo.Text)
                     d.OptionLabel.Checked = True
                 End Sub)
        OnUi(Sub()
                 Assert.Equal(4, Box().SelectionStart)
                 Assert.Equal(":Start", Box().SelectedText)
             End Sub)
        ' A label at the very start of the script, with no line feed after it.
        NewScript(":Start")
        GoToWith(Sub(d)
                     Assert.Equal("Start", d.ComboBoxLabelCombo.Text)
                     d.OptionLabel.Checked = True
                 End Sub)
        OnUi(Sub() Assert.Equal(":Start", Box().SelectedText))
    End Sub

End Class
