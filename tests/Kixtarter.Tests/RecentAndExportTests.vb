''' <summary>
''' File > Export File As > Rich Text Format, Favorites, Recent Files, Clear MRU List and Exit, each
''' through the editor's menus and the dialogs they open.
''' </summary>
Public Class RecentAndExportTests

    ''' <summary>
    ''' Reads the drop-down item texts inside OnUi and passes them back to the caller through the
    ''' captured local, so callers need not be on the UI thread.
    ''' </summary>
    Private Shared Function MenuTexts(ByVal menu As ToolStripMenuItem) As String()
        Dim texts As String() = Nothing
        OnUi(Sub() texts = menu.DropDownItems.Cast(Of ToolStripItem)().Select(Function(i) i.Text).ToArray())
        Return texts
    End Function

    ''' <summary>Clicks the menu's item of this text; call it on the UI thread.</summary>
    Private Shared Sub ClickMenuItem(ByVal menu As ToolStripMenuItem, ByVal text As String)
        ' First throws when no item has exactly this text, so the test fails instead of clicking
        ' nothing.
        menu.DropDownItems.Cast(Of ToolStripItem)().First(Function(i) i.Text = text).PerformClick()
    End Sub

    ''' <summary>
    ''' Picks the folder in Mono's folder browser by opening its tree from My Computer down, as a
    ''' user does, and presses OK.
    ''' </summary>
    Private Shared Sub ChooseFolder(ByVal dialog As Form, ByVal folder As String)
        ' Single requires the dialog to hold exactly one TreeView among its top-level controls.
        Dim tree As TreeView = dialog.Controls.OfType(Of TreeView)().Single()
        ' The search starts below the tree's first root node, and a missing My Computer node
        ' throws here.
        Dim node As TreeNode = tree.Nodes(0).Nodes.Cast(Of TreeNode)().First(Function(n) n.Text = "My Computer")
        ' Each pass expands the current node so that its children exist, then steps to the child
        ' whose Tag path leads toward the target. It stops when the Tag equals the folder or when
        ' no child matches.
        While node IsNot Nothing AndAlso CStr(node.Tag) <> folder
            node.Expand()
            ' Trailing slashes are trimmed and one is appended on both sides, so a folder of
            ' /tmp/x matches a Tag of /tmp/ (/tmp/x/ starts with /tmp/) but not /tmp/xy (/tmp/x/
            ' does not start with /tmp/xy/).
            node = node.Nodes.Cast(Of TreeNode)().FirstOrDefault(Function(n) TypeOf n.Tag Is String AndAlso (folder & "/").StartsWith(CStr(n.Tag).TrimEnd("/"c) & "/"))
        End While
        ' Node is Nothing here only when no child's path led toward the folder.
        Assert.True(node IsNot Nothing, "The folder browser does not show " & folder)
        tree.SelectedNode = node
        Press(dialog, "OK")
    End Sub

    <Fact>
    Public Sub ExportAsRichTextFormatKeepsTheScriptsColours()
        NewScript()
        InTempFolder(Sub(folder)
                         Dim script As String = Path.Combine(folder, "colours.kix")
                         Dim rtf As String = Path.Combine(folder, "colours.rtf")
                         File.WriteAllText(script, "CLS")
                         OpenScript(script)
                         ' The save dialog that Export opens is answered with the .rtf path, and
                         ' reading the file next relies on the export being finished once
                         ' Answering returns.
                         Answering(Sub() Editor().RichTextFormatrtfToolStripMenuItem.PerformClick(), Sub(d) ChooseFile(d, rtf))
                         Dim written As String = File.ReadAllText(rtf)
                         Dim commands As Color = Kixtarter.My.Settings.ColorCommands
                         Assert.StartsWith("{\rtf", written)
                         ' An RTF colour table entry has the form \redR\greenG\blueB;, so blue (0,
                         ' 0, 255) must appear as \red0\green0\blue255;.
                         Assert.Contains(String.Format("\red{0}\green{1}\blue{2};", commands.R, commands.G, commands.B), written)
                         Assert.Contains("CLS", written)
                     End Sub)
    End Sub

    <Fact>
    Public Sub FavoritesListTheFoldersScriptsAndOpenThem()
        ' Kept so that the favourites path can be put back after the test, since settings outlast
        ' it.
        Dim favoritesBefore As String = Kixtarter.My.Settings.PathsFavorites
        NewScript()
        InTempFolder(Sub(folder)
                         File.WriteAllText(Path.Combine(folder, "b.kix"), "BEEP")
                         File.WriteAllText(Path.Combine(folder, "a.kix"), "CLS")
                         File.WriteAllText(Path.Combine(folder, "notes.txt"), "")
                         ' The .txt file and the subfolder must not show up in the menu, because
                         ' only a.kix and b.kix are expected.
                         Directory.CreateDirectory(Path.Combine(folder, "empty"))
                         Try
                             Answering(Sub() Editor().ChangeFavoritesDirectoryToolStripMenuItem.PerformClick(), Sub(d) ChooseFolder(d, folder))
                             Assert.Equal(folder, Kixtarter.My.Settings.PathsFavorites)
                             ' Skip(2) passes over the menu's first two items. The scripts follow,
                             ' numbered from 1 in name order, so a.kix is first although it was
                             ' written second.
                             Assert.Equal({"1 - a.kix", "2 - b.kix"}, MenuTexts(Editor().FavoritesToolStripMenuItem).Skip(2))
                             OnUi(Sub()
                                      ClickMenuItem(Editor().FavoritesToolStripMenuItem, "2 - b.kix")
                                      Assert.Equal("BEEP", Editor().ScriptRichTextBox.Text)
                                      ' CurrentFileString shows that the click opened the file
                                      ' itself, not just its text.
                                      Assert.Equal(Path.Combine(folder, "b.kix"), CurrentFileString)
                                  End Sub)
                         Finally
                             ' An empty folder lists no script, as the editor's own folder did at the start.
                             Answering(Sub() Editor().ChangeFavoritesDirectoryToolStripMenuItem.PerformClick(), Sub(d) ChooseFolder(d, Path.Combine(folder, "empty")))
                             ' Restored after the empty folder is chosen, because that choice also
                             ' changes the setting.
                             Kixtarter.My.Settings.PathsFavorites = favoritesBefore
                         End Try
                     End Sub)
    End Sub

    <Fact>
    Public Sub RecentFilesOpenTheirScriptsAndClearMruListEmptiesTheList()
        NewScript()
        InTempFolder(Sub(folder)
                         Dim a As String = Path.Combine(folder, "a.kix")
                         Dim b As String = Path.Combine(folder, "b.kix")
                         File.WriteAllText(a, "CLS")
                         File.WriteAllText(b, "BEEP")
                         File.WriteAllText(Path.Combine(folder, "e.kix"), "QUIT")
                         OpenScript(a)
                         OpenScript(b)
                         Dim recent As ToolStripMenuItem = Editor().RecentFilesToolStripMenuItem
                         ' The most recently opened file is numbered 1, and Take(2) ignores any
                         ' entries left from earlier.
                         Assert.Equal({"1 - b.kix", "2 - a.kix"}, MenuTexts(recent).Take(2))
                         OnUi(Sub()
                                  ClickMenuItem(recent, "2 - a.kix")
                                  Assert.Equal("CLS", Editor().ScriptRichTextBox.Text)
                              End Sub)

                         ' With b.kix deleted, its recent entry points at nothing, so clicking it
                         ' must bring up the not-found box.
                         File.Delete(b)
                         Answering(Sub() ClickMenuItem(recent, "1 - b.kix"),
                                   Sub(d)
                                       Assert.Equal("File Not Found.", d.Text)
                                       Assert.StartsWith("This file has been moved, deleted", MessageText(d))
                                       Press(d, "OK")
                                   End Sub)
                         ' After the missing file is reported, its entry is dropped and a.kix
                         ' moves up to 1.
                         Assert.Equal("1 - a.kix", MenuTexts(recent)(0))

                         OnUi(Sub() Editor().ClearMRUListToolStripMenuItem.PerformClick())
                         ' A cleared list shows a single (None) item.
                         Assert.Equal({"(None)"}, MenuTexts(recent))
                         OpenScript(Path.Combine(folder, "e.kix"))
                         ' A file opened after the clear replaces the (None) item instead of being
                         ' added beside it.
                         Assert.Equal({"1 - e.kix"}, MenuTexts(recent))
                     End Sub)
    End Sub

    <Fact>
    Public Sub ExitWithAChangedScriptAsksAndCancelKeepsTheEditor()
        NewScript("CLS")
        OnUi(Sub()
                 ' Format > Comment changes the script as typing does.
                 Editor().ScriptRichTextBox.Select(0, 0)
                 Editor().CommentToolStripMenuItem.PerformClick()
                 ' Without a change Exit would really close the window all tests share.
                 Assert.True(DocumentChangedBoolean, "Format > Comment did not mark the script changed")
             End Sub)
        ' Cancel in the Save Changes box keeps the editor open, and the ; that Comment put before
        ' CLS must still be in the text.
        Try
            Answering(Sub() Editor().ExitToolStripMenuItem.PerformClick(),
                      Sub(d)
                          Assert.Equal("Save Changes?", d.Text)
                          Assert.StartsWith("You have made changes to the current document.", MessageText(d))
                          Press(d, "Cancel")
                      End Sub)
            OnUi(Sub()
                     Assert.True(Editor().Visible)
                     Assert.Equal(";CLS", Editor().ScriptRichTextBox.Text)
                     Assert.True(DocumentChangedBoolean)
                 End Sub)
        Finally
            ' Clears the flag so that the editor, which all tests share, is not left holding an
            ' unsaved change.
            OnUi(Sub() DocumentChangedBoolean = False)
        End Try
    End Sub

End Class
