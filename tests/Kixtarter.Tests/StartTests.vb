Public Class StartTests

    <Fact>
    Public Sub FileNewGivesAnEnabledEditor()
        NewScript("CLS")
        OnUi(Sub()
                 Assert.True(Editor().Visible)
                 Assert.True(Editor().ScriptRichTextBox.Enabled)
                 Assert.Equal("CLS", Editor().ScriptRichTextBox.Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub SelectingByKeyOffersCutAndCopy()
        NewScript("CLS")
        OnUi(Sub()
                 Dim box As RichTextBox = Editor().ScriptRichTextBox
                 box.Select(0, 0)
                 GetType(Control).GetMethod("OnKeyUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                     Invoke(box, {New KeyEventArgs(Keys.Left)})
                 Assert.False(Editor().CopyToolStripMenuItem.Enabled)
                 box.Select(0, 3)
                 GetType(Control).GetMethod("OnKeyUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                     Invoke(box, {New KeyEventArgs(Keys.Shift Or Keys.Right)})
                 Assert.True(Editor().CopyToolStripMenuItem.Enabled)
                 Assert.True(Editor().CutToolStripMenuItem.Enabled)
             End Sub)
    End Sub

End Class
