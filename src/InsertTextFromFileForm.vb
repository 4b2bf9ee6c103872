''' <summary>
''' Shows text passed in through TextToInsert in a rich text box and lets the user return either all
''' of it or only the selected part. On load the property's value moves into the box and the
''' property is emptied, so after closing it holds only what an insert button set. Callers check
''' CancelClicked and TextToInsert once the form has closed.
''' </summary>
Public Class InsertTextFromFileForm

    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    'Keep track if cancel button was clicked
    Property CancelClicked As Boolean

    Property TextToInsert As String

    Private Sub ButtonCancelForm_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonCancelForm.Click
        CancelClicked = True
        Close()
    End Sub

    Private Sub ButtonColorInsertText_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonColorInsertText.Click
        m_ColorTXT.ColorCode = True

        Me.Cursor = Cursors.WaitCursor
        LockWindow(True)
        m_ColorTXT.RecolorEntireText()
        LockWindow(False)
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub ButtonInsertAllText_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonInsertAllText.Click
        TextToInsert = txtTextToInsert.Text
        Close()
    End Sub

    Private Sub ButtonInsertSelectedText_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonInsertSelectedText.Click
        ' With no selection, SelectedText is empty, so an empty string is returned.
        TextToInsert = txtTextToInsert.SelectedText
        Close()
    End Sub

    Private Sub FrmInsertTextFromFile_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        m_ColorTXT = New ColorRichTextBox.ColorRichTextBoxObject(txtTextToInsert)
        ' ColorCode starts False and is set True only by the colour button.
        m_ColorTXT.ColorCode = False

        txtTextToInsert.Font = NormalRichTextFont
        txtTextToInsert.Text = TextToInsert

        ' Clearing it makes a close by cancel or the window box return an empty string rather than
        ' the original text.
        TextToInsert = ""

    End Sub

    Private m_ColorTXT As ColorRichTextBox.ColorRichTextBoxObject
End Class
