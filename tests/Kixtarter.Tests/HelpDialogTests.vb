''' <summary>
''' Opens Tip of the Day and About through their menu items with WithDialog and checks what each
''' dialog shows. The tip test turns the show-tips setting on first and restores it in Finally,
''' because unticking the dialog's box saves that setting.
''' </summary>
Public Class HelpDialogTests

    <Fact>
    Public Sub TipOfTheDayShowsNextTipAndSavesUntickedBox()
        Dim item As ToolStripMenuItem = Editor().TipOfTheDayToolStripMenuItem
        Dim saved As Boolean = Kixtarter.My.Settings.GeneralShowTipsAtStartup
        Kixtarter.My.Settings.GeneralShowTipsAtStartup = True
        Try
            WithDialog(Of TipOfTheDayForm)(item,
                Sub(tip)
                    Dim first As String = tip.TipLabel.Text
                    Assert.NotEqual("", first)
                    tip.NextTipButton.PerformClick()
                    Assert.NotEqual(first, tip.TipLabel.Text)
                    Assert.True(tip.ShowTipsCheckBox.Checked)
                    tip.ShowTipsCheckBox.Checked = False
                End Sub)
            ' This is read after WithDialog has closed the dialog, so the unticked box must have
            ' been saved by then.
            Assert.False(Kixtarter.My.Settings.GeneralShowTipsAtStartup)
        Finally
            Kixtarter.My.Settings.GeneralShowTipsAtStartup = saved
        End Try
    End Sub

    <Fact>
    Public Sub AboutShowsTheVersion()
        WithDialog(Of AboutBoxForm)(Editor().AboutKixtarterToolStripMenuItem,
            Sub(about) Assert.Equal("Version " & Kixtarter.My.MyProject.Application.Info.Version.ToString, about.VersionLabel.Text))
    End Sub

End Class
