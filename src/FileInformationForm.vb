' Shows the name, folder, local-time timestamps and hidden/read-only flags of the file at
' FileToCheck, filling the controls once when the form loads.
Imports System.IO

Public Class FileInformationForm
    Private myFileInfo As FileInfo

    ''' <summary>
    ''' Must be set before the form is shown, because Load reads it only once.
    ''' </summary>
    Public Property FileToCheck As String

    Private Sub OKButton_Click(sender As Object, e As EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

    Private Sub FileInformationForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If My.Computer.FileSystem.FileExists(FileToCheck) Then
            myFileInfo = New FileInfo(FileToCheck)
            FileNameLabel.Text = myFileInfo.Name
            LocationLabel.Text = myFileInfo.DirectoryName
            ' UTC times are converted to local time, so the display follows the machine's time
            ' zone.
            CreatedLabel.Text = myFileInfo.CreationTimeUtc.ToLocalTime.ToString(myDTFI)
            ModifiedLabel.Text = myFileInfo.LastWriteTimeUtc.ToLocalTime.ToString(myDTFI)
            AccessedLabel.Text = myFileInfo.LastAccessTimeUtc.ToLocalTime.ToString(myDTFI)
            ' Masking isolates one bit: Hidden plus Archive, masked with Hidden, gives Hidden, so
            ' the box is checked.
            If (myFileInfo.Attributes And FileAttributes.Hidden) = FileAttributes.Hidden Then
                HiddenCheckBox.Checked = True
            Else
                HiddenCheckBox.Checked = False
            End If
            If (myFileInfo.Attributes And FileAttributes.ReadOnly) = FileAttributes.ReadOnly Then
                ReadOnlyCheckbox.Checked = True
            Else
                ReadOnlyCheckbox.Checked = False
            End If
        Else
            ' A missing path leaves every other field unfilled.
            FileNameLabel.Text = "File needs to be saved before displaying properties..."
        End If
    End Sub

End Class
