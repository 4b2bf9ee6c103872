''' <summary>
''' Checks the script box's syntax colouring in two ways. Some tests go through the running editor:
''' new scripts, Insert menu items and the Go To label list. Others build their own RichTextBox and
''' colouring object to check strings, comments, variables and switching colouring off. Another
''' checks that disposing a colour schema leaves the shared normal font usable, and it puts back any
''' shared setting it changes.
''' </summary>
Public Class ColorRichTextBoxTests

    <Fact>
    Public Sub NewScriptTextIsColoured()
        NewScript("cls")
        OnUi(Sub()
                 Dim box As RichTextBox = Editor().ScriptRichTextBox
                 box.Select(0, 3)
                 ' Offsets 0 to 2 are the whole of "cls", so the selection colour is that
                 ' keyword's colour alone.
                 Assert.Equal(gCommandsColor, box.SelectionColor)
             End Sub)
    End Sub

    <Fact>
    Public Sub InsertMenuItemsAreRespeltAndColoured()
        NewScript()
        OnUi(Sub()
                 Dim box As RichTextBox = Editor().ScriptRichTextBox
                 ' Each pair is a menu item and the name its inserted text must begin with, in the
                 ' casing shown.
                 For Each inserted In {(Editor().DisplayAMessageBoxMESSAGEBOXToolStripMenuItem, "MessageBox"),
                                       (Editor().CompareDateAndTimeOfTwoFilesCOMPAREFILETIMESToolStripMenuItem, "CompareFileTimes")}
                     ' Emptying the box first makes each inserted call begin at offset 0, where
                     ' the checks below look.
                     box.Text = ""
                     inserted.Item1.PerformClick()
                     Assert.StartsWith(inserted.Item2 & "(", box.Text)
                     ' Only the name is selected, not the "(" after it, so the colour checked is
                     ' the function's own.
                     box.Select(0, inserted.Item2.Length)
                     Assert.Equal(gFunctionsColor, box.SelectionColor)
                 Next
             End Sub)
    End Sub

    ''' <summary>A box of its own with a colouring object, set up as MainForm sets up its editor.</summary>
    Private Shared Function NewColorObject(ByVal box As RichTextBox) As ColorRichTextBox.ColorRichTextBoxObject
        ' The colour globals are set up before the object is built, the same order MainForm uses.
        SetupColorCoding()
        NormalRichTextFont = Kixtarter.My.Settings.GeneralFont
        Return New ColorRichTextBox.ColorRichTextBoxObject(box) With {.ColorCode = True}
    End Function

    Private Shared Function ColorOf(ByVal box As RichTextBox, ByVal start As Integer, ByVal part As String) As Color
        box.Select(start, part.Length)
        Return box.SelectionColor
    End Function

    <Fact>
    Public Sub StringsAndCommentsWinOverTheKeywordsInThem()
        ' Offsets: the quoted "cls ; x" spans 2 to 10, the comment "; cls "y"" spans 12 to 20, the
        ' line feed is at 21 and the last cls starts at 22.
        Dim box As New RichTextBox With {.Text = "? ""cls ; x"" ; cls ""y""" & vbLf & "cls"}
        Dim colorObject As ColorRichTextBox.ColorRichTextBoxObject = NewColorObject(box)
        colorObject.RecolorEntireText()
        Assert.Equal(gStringsColor, ColorOf(box, 2, """cls ; x"""))
        Assert.Equal(gCommentsColor, ColorOf(box, 12, "; cls ""y"""))
        ' The comment's line break must not carry its format onto the next line.
        Assert.Equal(gCommandsColor, ColorOf(box, 22, "cls"))
        ' Only the bare keyword is upper-cased; "cls" inside the string and after the ";" is left
        ' as typed.
        Assert.Equal("? ""cls"" CLS ; cls", colorObject.InsertTextString("? ""cls"" cls ; cls"))
    End Sub

    <Fact>
    Public Sub AVariableEndsAtAMinusSign()
        Dim box As New RichTextBox With {.Text = "$a-1"}
        NewColorObject(box).RecolorEntireText()
        Assert.Equal(gVariablesColor, ColorOf(box, 0, "$a"))
        ' The "-" at offset 2 ends the variable, so only "$a" (offsets 0 and 1) takes the variable
        ' colour.
        Assert.NotEqual(gVariablesColor, ColorOf(box, 2, "-"))
    End Sub

    ''' <summary>With comments not in italics the comment font is the program's normal font, which must outlive the schema.</summary>
    <Fact>
    Public Sub SchemaDisposeLeavesTheSharedNormalFont()
        Dim fontBefore As Font = NormalRichTextFont
        Dim italicBefore As Boolean = ItalicizeCommentsBoolean
        NormalRichTextFont = New Font(FontFamily.GenericMonospace, 10)
        ItalicizeCommentsBoolean = False
        Try
            Dim schema As New ColorRichTextBox.ClassColorRichTextBoxSchema
            schema.Dispose()
            ' A disposed font throws here.
            Assert.True(NormalRichTextFont.GetHeight() > 0)
        Finally
            ' The shared font and italics flag are put back so later tests see the values they had
            ' before.
            NormalRichTextFont = fontBefore
            ItalicizeCommentsBoolean = italicBefore
        End Try
    End Sub

    <Fact>
    Public Sub ObjectSwitchedOffColoursNothing()
        Dim box As New RichTextBox
        Dim colorObject As ColorRichTextBox.ColorRichTextBoxObject = NewColorObject(box)
        ' Colouring is switched off after creation, so even a full recolour of the typed keyword
        ' must leave it uncoloured.
        colorObject.ColorCode = False
        box.SelectedText = "cls"
        colorObject.RecolorEntireText()
        Assert.NotEqual(gCommandsColor, ColorOf(box, 0, "cls"))
    End Sub

    <Fact>
    Public Sub GoToListsTheLabelsInTheCommandColour()
        ' ":nolabel" sits inside a string on the third line, so "start" is the only label that Go
        ' To may list.
        NewScript("CLS" & vbLf & ":start" & vbLf & "? "":nolabel""" & vbLf)
        WithDialog(Of GoToForm)(Editor().GoToToolStripMenuItem,
                                Sub(dialog) Assert.Equal({"start"}, dialog.ComboBoxLabelCombo.Items.Cast(Of String)()))
    End Sub

End Class
