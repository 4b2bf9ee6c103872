''' <summary>
''' The line-oriented commands, which ask the script box for its lines through the edit-control
''' messages (NativeMethods).
''' </summary>
Public Class LineCommandTests

    <Fact>
    Public Sub IndentAndOutdentWorkOnEverySelectedLineUpToTheLast()
        ' Three lines joined by line feeds only, all of them selected below.
        NewScript("CLS" & vbLf & "BEEP" & vbLf & "QUIT")
        OnUi(Sub()
                 Box().Select(0, Box().TextLength)
                 Editor().IndentToolStripMenuItem.PerformClick()
                 ' Each selected line, the last included, gets one leading tab, and outdent takes
                 ' exactly that tab off again.
                 Assert.Equal(vbTab & "CLS" & vbLf & vbTab & "BEEP" & vbLf & vbTab & "QUIT", Box().Text)
                 Box().Select(0, Box().TextLength)
                 Editor().OutdentToolStripMenuItem.PerformClick()
                 Assert.Equal("CLS" & vbLf & "BEEP" & vbLf & "QUIT", Box().Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub CommentAndUncommentTheLinesOfTheSelection()
        NewScript("CLS" & vbLf & "  BEEP" & vbLf & "QUIT")
        OnUi(Sub()
                 ' Offset 4 is the start of "  BEEP", so CLS stays outside the selection.
                 Box().Select(4, Box().TextLength - 4)
                 Editor().CommentToolStripMenuItem.PerformClick()
                 ' The ";" goes at the very start of each line, ahead of its leading spaces.
                 Assert.Equal("CLS" & vbLf & ";  BEEP" & vbLf & ";QUIT", Box().Text)
                 Box().Select(4, Box().TextLength - 4)
                 Editor().UncommentToolStripMenuItem.PerformClick()
                 Assert.Equal("CLS" & vbLf & "  BEEP" & vbLf & "QUIT", Box().Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub IndentOnAnEmptyScriptIndentsItsOnlyLine()
        NewScript()
        OnUi(Sub()
                 ' With no text the script still has one line, and that line gets the tab.
                 Editor().IndentToolStripMenuItem.PerformClick()
                 Assert.Equal(vbTab, Box().Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub TheGoToLineBoxMovesTheCaretAndTheLabelFollows()
        NewScript("CLS" & vbLf & "BEEP" & vbLf & "QUIT" & vbLf)
        OnUi(Sub()
                 Dim lineBox As ToolStripTextBox = Editor().GoToLineNumberToolStripTextBox
                 lineBox.Text = "3"
                 ' OnKeyDown is protected, so it is called by reflection to feed Enter to the box.
                 GetType(ToolStripControlHost).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                     Invoke(lineBox, {New KeyEventArgs(Keys.Enter)})
                 Assert.Equal(9, Box().SelectionStart)
                 Assert.Equal("Ln 3, Col 1", Editor().LineColumnToolStripLabel.Text)
             End Sub)
    End Sub

End Class
