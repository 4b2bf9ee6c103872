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

End Class
