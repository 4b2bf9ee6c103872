''' <summary>
''' Drives the shared editor through File &gt; New, both directly and through the new-script wizard,
''' and through a keyboard selection. It checks the text box state, the changed flag with the
''' asterisk it puts in the title, and which Edit commands are enabled.
''' </summary>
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
    Public Sub FileNewThroughTheWizardGivesAChangedScript()
        NewScript()
        ' The wizard appears only when skipping is off, and Finally turns skipping back on
        ' whatever happens in the dialog.
        Kixtarter.My.Settings.NewScriptSkipWizard = False
        Try
            WithDialog(Of NewScriptWizardForm)(Editor().NewToolStripMenuItem,
                                               Sub(wizard)
                                                   wizard.txtScriptName.Text = "logon"
                                                   wizard.ButtonEnterNewWizardInfo.PerformClick()
                                               End Sub)
        Finally
            Kixtarter.My.Settings.NewScriptSkipWizard = True
        End Try
        OnUi(Sub()
                 Assert.Contains(";  Script Name:   logon", Editor().ScriptRichTextBox.Text)
                 Assert.True(DocumentChangedBoolean)
                 Assert.EndsWith("*", Editor().Text)
             End Sub)
    End Sub

    <Fact>
    Public Sub SelectingByKeyOffersCutAndCopy()
        NewScript("CLS")
        OnUi(Sub()
                 Dim box As RichTextBox = Editor().ScriptRichTextBox
                 box.Select(0, 0)
                 ' OnKeyUp is protected, so reflection is used to raise the key-up handling. With
                 ' an empty selection Copy stays disabled, and after three characters are selected
                 ' both Copy and Cut are enabled.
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
