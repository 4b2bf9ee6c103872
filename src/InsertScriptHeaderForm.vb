''' <summary>
''' Dialog that gathers script name, author, date and description and, when confirmed, builds a
''' semicolon-prefixed comment block into Header before closing; the caller checks CancelClicked or
''' reads Header afterward.
''' </summary>
Public Class InsertScriptHeaderForm
    Public Property CancelClicked As Boolean
    Public Property Header As String

    Private Sub CancelWizardButton_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles CancelWizardButton.Click
        ' Setting this flag lets the caller tell a cancel apart from a confirmed header.
        CancelClicked = True
        Me.Close()
    End Sub

    Private Sub EnterNewWizardInfoButton_Click(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles EnterNewWizardInfoButton.Click
        Dim Description As String

        'multi-line technique requires the description string to be formated differently
        Description = Replace(txtDescription.Text, vbCrLf, vbCrLf & ";                 ")
        ' Continuation lines of the description get a semicolon and padding so they line up under
        ' the first line's text; the block ends with a line holding one space.
        Header = ";*************************************************************************" & vbCrLf & ";  Script Name:   " & txtScriptName.Text & vbCrLf & ";  Author:        " & txtAuthor.Text & vbCrLf & ";  Date:          " & txtDate.Text & vbCrLf & ";  Description:   " & Description & vbCrLf & ";*************************************************************************" & vbCrLf & " " & vbCrLf
        Me.Close()
    End Sub

    Private Sub frmInsertScriptHeaderWizard_Load(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles Me.Load
        'use todays date for the date default value
        txtDate.Text = Today
        ' Author is prefilled only when this setting is on.
        If My.Settings.NewScriptUseAuthor = True Then
            txtAuthor.Text = My.Settings.NewScriptAuthorName
        End If
    End Sub
End Class
