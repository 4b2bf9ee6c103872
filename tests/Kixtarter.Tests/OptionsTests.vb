''' <summary>
''' Sets two syntax colours to red and saves them, then presses Use Default Colors and Save in the
''' Options dialog opened from the editor's menu. It checks that the settings return to blue and to
''' dark red (64, 0, 0), and that the open script is recoloured.
''' </summary>
Public Class OptionsTests

    <Fact>
    Public Sub UseDefaultColorsBringsBackTheDeclaredColours()
        NewScript("CLS")
        OnUi(Sub()
                 Kixtarter.My.Settings.ColorCommands = Color.Red
                 Kixtarter.My.Settings.ColorOperators = Color.Red
                 Kixtarter.My.Settings.Save()
             End Sub)
        WithDialog(Of OptionsForm)(Editor().OptionsToolStripMenuItem,
                                   Sub(options)
                                       options.cmdUseDefaultColors.PerformClick()
                                       options.cmdSave.PerformClick()
                                   End Sub)
        OnUi(Sub()
                 Assert.Equal(Color.Blue, Kixtarter.My.Settings.ColorCommands)
                 Assert.Equal(Color.FromArgb(64, 0, 0), Kixtarter.My.Settings.ColorOperators)
                 ' CLS is a command, so once Save has applied the options its first character
                 ' takes the default command colour, blue.
                 Editor().ScriptRichTextBox.Select(0, 1)
                 Assert.Equal(Color.Blue, Editor().ScriptRichTextBox.SelectionColor)
             End Sub)
    End Sub

End Class
