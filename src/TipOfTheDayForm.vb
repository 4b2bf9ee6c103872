''' <summary>
''' Shows one hint at a time from a fixed list, starting at an entry picked by the day of the year
''' and stepping forward, wrapping round, on each Next click. The startup check box is filled from
''' the settings on load and written back and saved when the form closes.
''' </summary>
Public Class TipOfTheDayForm

    Private ReadOnly Tips() As String = {
        "Type a line number in the box on the toolbar and press Enter to jump straight to that line.",
        "Type a word in the find box on the toolbar and press Enter to find it. Press Enter again to find the next one.",
        "The Insert menu holds every KiXtart command, function and macro. Pick one to put it into your script at the cursor.",
        "The Insert Wizards write message boxes, drive mappings, registry access, logon banners and script headers for you.",
        "Select some lines and click Indent, Outdent, Comment or Uncomment on the toolbar to change them all at once.",
        "Edit > Copy As > HTML copies the selected script with its colours, ready to paste into a web page.",
        "The Debug menu runs your script with KiXtart. Tell the editor where KiXtart is in Tools > Options."}

    Private TipIndex As Integer

    ''' <summary>
    ''' The first tip shown changes with the day of the year.
    ''' </summary>
    Private Sub TipOfTheDayForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ShowTipsCheckBox.Checked = My.Settings.GeneralShowTipsAtStartup
        ' DayOfYear runs from 1 to 366, and the Mod keeps the index inside the list: day 45 with
        ' seven tips gives 45 Mod 7 = 3, the fourth tip.
        TipIndex = Date.Today.DayOfYear Mod Tips.Length
        TipLabel.Text = Tips(TipIndex)
    End Sub

    Private Sub NextTipButton_Click(sender As Object, e As EventArgs) Handles NextTipButton.Click
        ' With seven tips, index 6 plus one gives 7 Mod 7 = 0, so Next wraps back to the first
        ' tip.
        TipIndex = (TipIndex + 1) Mod Tips.Length
        TipLabel.Text = Tips(TipIndex)
    End Sub

    ''' <summary>
    ''' Saved at once, since the Options dialog reloads the settings from disk.
    ''' </summary>
    Private Sub TipOfTheDayForm_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        My.Settings.GeneralShowTipsAtStartup = ShowTipsCheckBox.Checked
        My.Settings.Save()
    End Sub

End Class
