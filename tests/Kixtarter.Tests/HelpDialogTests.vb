Imports System.Threading

Public Class HelpDialogTests

    ''' <summary>
    ''' Clicks the menu item without waiting for its modal dialog; a timer on the UI thread finds the
    ''' dialog, runs act on it and closes it. What act throws is thrown here.
    ''' </summary>
    Private Shared Sub WithDialog(Of T As Form)(ByVal item As ToolStripMenuItem, ByVal act As Action(Of T))
        Dim closed As New ManualResetEvent(False)
        Dim failure As Exception = Nothing
        OnUi(Sub()
                 Dim poll As New Windows.Forms.Timer With {.Interval = 100}
                 AddHandler poll.Tick,
                     Sub()
                         Dim dialog As T = Application.OpenForms.OfType(Of T).FirstOrDefault()
                         If dialog Is Nothing Then Return
                         poll.Dispose()
                         Try
                             act(dialog)
                         Catch ex As Exception
                             failure = ex
                         End Try
                         dialog.Close()
                     End Sub
                 poll.Start()
                 Editor().BeginInvoke(Sub()
                                          item.PerformClick()
                                          closed.Set()
                                      End Sub)
             End Sub)
        Assert.True(closed.WaitOne(TimeSpan.FromSeconds(30)), "The dialog did not open and close")
        If failure IsNot Nothing Then Throw failure
    End Sub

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
