Imports System.Drawing.Printing
Imports System.Text

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "MRU List Code"
    Private Sub PopulateMRUList()

        Dim FoundExisting As Boolean
        Dim WhichMRU As Integer
        Dim IndexCount As Integer

        RecentFilesToolStripMenuItem.DropDownItems.Clear()

        IndexCount = 0

        For WhichMRU = 0 To My.Settings.GeneralMRUSize - 1

            Try

                Dim ExistingMRU As String
                Select Case WhichMRU
                    Case 0
                        ExistingMRU = My.Settings.MRU0
                    Case 1
                        ExistingMRU = My.Settings.MRU1
                    Case 2
                        ExistingMRU = My.Settings.MRU2
                    Case 3
                        ExistingMRU = My.Settings.MRU3
                    Case 4
                        ExistingMRU = My.Settings.MRU4
                    Case 5
                        ExistingMRU = My.Settings.MRU5
                    Case 6
                        ExistingMRU = My.Settings.MRU6
                    Case 7
                        ExistingMRU = My.Settings.MRU7
                    Case 8
                        ExistingMRU = My.Settings.MRU8
                    Case 9
                        ExistingMRU = My.Settings.MRU9
                    Case 10
                        ExistingMRU = My.Settings.MRU10
                    Case 11
                        ExistingMRU = My.Settings.MRU11
                    Case 12
                        ExistingMRU = My.Settings.MRU12
                    Case 13
                        ExistingMRU = My.Settings.MRU13
                    Case 14
                        ExistingMRU = My.Settings.MRU14
                    ' Every slot from 15 upward reads MRU15, so a GeneralMRUSize above 16 repeats
                    ' that entry.
                    Case Else
                        ExistingMRU = My.Settings.MRU15
                End Select

                If My.Computer.FileSystem.FileExists(ExistingMRU) Then

                    FoundExisting = True
                    ' Existing files are packed to the front. IndexCount counts skipped slots so
                    ' the array index and menu number close the gaps. With MRU0 present, MRU1
                    ' missing and MRU2 present, slots 0 and 1 get MRU0 and MRU2 and the menu shows
                    ' "1 - " and "2 - ".
                    MostRecentlyUsedFilePathsStringArray(WhichMRU - IndexCount) = ExistingMRU

                    Dim tsmiMRU As New ToolStripButton
                    ' The label must start with the number, because MRUMenuClick reads it back
                    ' with Val to find the array index.
                    tsmiMRU.Text = CStr(WhichMRU - IndexCount + 1) & " - " & My.Computer.FileSystem.GetName(ExistingMRU)
                    Me.RecentFilesToolStripMenuItem.DropDownItems.Add(tsmiMRU)
                    AddHandler tsmiMRU.Click, AddressOf MRUMenuClick
                Else
                    IndexCount += 1
                End If

            Catch excpAny As System.Exception
                ' A slot that throws while being read or stored is treated like a missing file and
                ' closes up the numbering.
                IndexCount += 1
            End Try

        Next

        ' The slots that packing left behind are emptied, or AddtoMRUs would save their old paths
        ' back as duplicate or dead entries.
        For WhichMRU = My.Settings.GeneralMRUSize - IndexCount To My.Settings.GeneralMRUSize - 1
            MostRecentlyUsedFilePathsStringArray(WhichMRU) = ""
        Next

        If FoundExisting = False Then
            Me.RecentFilesToolStripMenuItem.DropDownItems.Add("(None)")
        End If

        ' "(None)" is the only item when no file was found, and then there is nothing to clear.
        If Me.RecentFilesToolStripMenuItem.DropDownItems.Count > 0 Then
            If Me.RecentFilesToolStripMenuItem.DropDownItems.Item(0).Text = "(None)" Then
                Me.ClearMRUListToolStripMenuItem.Enabled = False
            Else
                ' Only the first item is widened, at four pixels per character. "1 - login.kix"
                ' has 13 characters and gets width 52.
                Me.ClearMRUListToolStripMenuItem.Enabled = True
                'Setting width = Len(x) * 4 for  the first button without using a loop
                Me.RecentFilesToolStripMenuItem.DropDownItems.Item(0).Width = Len(Me.RecentFilesToolStripMenuItem.DropDownItems.Item(0).Text) * 4
            End If
        Else
            Me.ClearMRUListToolStripMenuItem.Enabled = False
        End If

    End Sub 'PopulateMRUList

    ''' <summary>
    ''' Val reads the leading number of the clicked label, so "3 - name.kix" gives 3 and array index
    ''' 2. Changing the label format breaks this lookup.
    ''' </summary>
    Private Sub MRUMenuClick(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Determine what item clicked
        Dim ClickedItemNumber As Integer = CInt(Val(sender.ToString)) - 1

        ' Set the global PassedCommandString to the file name
        ' associated with the passed sender and call the open
        ' file event.
        If My.Computer.FileSystem.FileExists(Me.MostRecentlyUsedFilePathsStringArray(ClickedItemNumber)) Then
            PassedCommandString = Me.MostRecentlyUsedFilePathsStringArray(ClickedItemNumber)
            OpenFile("Existing")
        Else
            ' The file may have gone since the menu was built, and rebuilding drops it from the
            ' list.
            MsgBox("This file has been moved, deleted, or you currently do not have access to it.", MsgBoxStyle.OkOnly, "File Not Found.")
            PopulateMRUList()
        End If

    End Sub 'MRUMenuClick

    ''' <summary>
    ''' Empty paths never pass FileExists, so the rebuilt menu shows "(None)".
    ''' </summary>
    Private Sub ClearOutMRU()
        My.Settings.MRU0 = ""
        My.Settings.MRU1 = ""
        My.Settings.MRU2 = ""
        My.Settings.MRU3 = ""
        My.Settings.MRU4 = ""
        My.Settings.MRU5 = ""
        My.Settings.MRU6 = ""
        My.Settings.MRU7 = ""
        My.Settings.MRU8 = ""
        My.Settings.MRU9 = ""
        My.Settings.MRU10 = ""
        My.Settings.MRU11 = ""
        My.Settings.MRU12 = ""
        My.Settings.MRU13 = ""
        My.Settings.MRU14 = ""
        My.Settings.MRU15 = ""
        Array.Clear(MostRecentlyUsedFilePathsStringArray, 0, MostRecentlyUsedFilePathsStringArray.Length)
        PopulateMRUList()
    End Sub

    ''' <summary>
    ''' Moves strFilePath to the top of the recent list and saves all 16 slots to settings. Entries
    ''' are matched by file name only, so a file of the same name in another folder replaces the old
    ''' entry. The search runs over the menu items, so while "(None)" is shown only slot 0 is
    ''' checked.
    ''' </summary>
    Private Sub AddtoMRUs(ByRef strFilePath As String)

        Dim WhichFile As Integer
        Dim MRUExists As Boolean
        Dim RewriteIndex As Integer

        MRUExists = False

        For WhichFile = 0 To Me.RecentFilesToolStripMenuItem.DropDownItems.Count - 1
            ' On a match at slot n, slots 0 to n-1 move down one and overwrite the old copy. For n
            ' = 3, slot 3 takes 2, 2 takes 1 and 1 takes 0, and then slot 0 gets the new path.
            If My.Computer.FileSystem.GetName(strFilePath) = My.Computer.FileSystem.GetName(Me.MostRecentlyUsedFilePathsStringArray(WhichFile)) Then
                MRUExists = True
                If WhichFile = 16 Then MRUExists = False
                If WhichFile > 14 Then Me.MostRecentlyUsedFilePathsStringArray(15) = Me.MostRecentlyUsedFilePathsStringArray(14)
                If WhichFile > 13 Then Me.MostRecentlyUsedFilePathsStringArray(14) = Me.MostRecentlyUsedFilePathsStringArray(13)
                If WhichFile > 12 Then Me.MostRecentlyUsedFilePathsStringArray(13) = Me.MostRecentlyUsedFilePathsStringArray(12)
                If WhichFile > 11 Then Me.MostRecentlyUsedFilePathsStringArray(12) = Me.MostRecentlyUsedFilePathsStringArray(11)
                If WhichFile > 10 Then Me.MostRecentlyUsedFilePathsStringArray(11) = Me.MostRecentlyUsedFilePathsStringArray(10)
                If WhichFile > 9 Then Me.MostRecentlyUsedFilePathsStringArray(10) = Me.MostRecentlyUsedFilePathsStringArray(9)
                If WhichFile > 8 Then Me.MostRecentlyUsedFilePathsStringArray(9) = Me.MostRecentlyUsedFilePathsStringArray(8)
                If WhichFile > 7 Then Me.MostRecentlyUsedFilePathsStringArray(8) = Me.MostRecentlyUsedFilePathsStringArray(7)
                If WhichFile > 6 Then Me.MostRecentlyUsedFilePathsStringArray(7) = Me.MostRecentlyUsedFilePathsStringArray(6)
                If WhichFile > 5 Then Me.MostRecentlyUsedFilePathsStringArray(6) = Me.MostRecentlyUsedFilePathsStringArray(5)
                If WhichFile > 4 Then Me.MostRecentlyUsedFilePathsStringArray(5) = Me.MostRecentlyUsedFilePathsStringArray(4)
                If WhichFile > 3 Then Me.MostRecentlyUsedFilePathsStringArray(4) = Me.MostRecentlyUsedFilePathsStringArray(3)
                If WhichFile > 2 Then Me.MostRecentlyUsedFilePathsStringArray(3) = Me.MostRecentlyUsedFilePathsStringArray(2)
                If WhichFile > 1 Then Me.MostRecentlyUsedFilePathsStringArray(2) = Me.MostRecentlyUsedFilePathsStringArray(1)
                If WhichFile > 0 Then Me.MostRecentlyUsedFilePathsStringArray(1) = Me.MostRecentlyUsedFilePathsStringArray(0)
                Exit For
            End If
        Next

        ' For a new file every slot moves down one, and whatever was in slot 15 is dropped.
        If MRUExists = False Then
            Me.MostRecentlyUsedFilePathsStringArray(15) = Me.MostRecentlyUsedFilePathsStringArray(14)
            Me.MostRecentlyUsedFilePathsStringArray(14) = Me.MostRecentlyUsedFilePathsStringArray(13)
            Me.MostRecentlyUsedFilePathsStringArray(13) = Me.MostRecentlyUsedFilePathsStringArray(12)
            Me.MostRecentlyUsedFilePathsStringArray(12) = Me.MostRecentlyUsedFilePathsStringArray(11)
            Me.MostRecentlyUsedFilePathsStringArray(11) = Me.MostRecentlyUsedFilePathsStringArray(10)
            Me.MostRecentlyUsedFilePathsStringArray(10) = Me.MostRecentlyUsedFilePathsStringArray(9)
            Me.MostRecentlyUsedFilePathsStringArray(9) = Me.MostRecentlyUsedFilePathsStringArray(8)
            Me.MostRecentlyUsedFilePathsStringArray(8) = Me.MostRecentlyUsedFilePathsStringArray(7)
            Me.MostRecentlyUsedFilePathsStringArray(7) = Me.MostRecentlyUsedFilePathsStringArray(6)
            Me.MostRecentlyUsedFilePathsStringArray(6) = Me.MostRecentlyUsedFilePathsStringArray(5)
            Me.MostRecentlyUsedFilePathsStringArray(5) = Me.MostRecentlyUsedFilePathsStringArray(4)
            Me.MostRecentlyUsedFilePathsStringArray(4) = Me.MostRecentlyUsedFilePathsStringArray(3)
            Me.MostRecentlyUsedFilePathsStringArray(3) = Me.MostRecentlyUsedFilePathsStringArray(2)
            Me.MostRecentlyUsedFilePathsStringArray(2) = Me.MostRecentlyUsedFilePathsStringArray(1)
            Me.MostRecentlyUsedFilePathsStringArray(1) = Me.MostRecentlyUsedFilePathsStringArray(0)
        End If

        Me.MostRecentlyUsedFilePathsStringArray(0) = strFilePath
        ' Empty slots must become "" because the ToString calls below throw on Nothing.
        For RewriteIndex = 0 To 15
            If Me.MostRecentlyUsedFilePathsStringArray(RewriteIndex) Is Nothing Then
                Me.MostRecentlyUsedFilePathsStringArray(RewriteIndex) = ""
            End If
        Next

        My.Settings.MRU0 = Me.MostRecentlyUsedFilePathsStringArray(0).ToString
        My.Settings.MRU1 = Me.MostRecentlyUsedFilePathsStringArray(1).ToString
        My.Settings.MRU2 = Me.MostRecentlyUsedFilePathsStringArray(2).ToString
        My.Settings.MRU3 = Me.MostRecentlyUsedFilePathsStringArray(3).ToString
        My.Settings.MRU4 = Me.MostRecentlyUsedFilePathsStringArray(4).ToString
        My.Settings.MRU5 = Me.MostRecentlyUsedFilePathsStringArray(5).ToString
        My.Settings.MRU6 = Me.MostRecentlyUsedFilePathsStringArray(6).ToString
        My.Settings.MRU7 = Me.MostRecentlyUsedFilePathsStringArray(7).ToString
        My.Settings.MRU8 = Me.MostRecentlyUsedFilePathsStringArray(8).ToString
        My.Settings.MRU9 = Me.MostRecentlyUsedFilePathsStringArray(9).ToString
        My.Settings.MRU10 = Me.MostRecentlyUsedFilePathsStringArray(10).ToString
        My.Settings.MRU11 = Me.MostRecentlyUsedFilePathsStringArray(11).ToString
        My.Settings.MRU12 = Me.MostRecentlyUsedFilePathsStringArray(12).ToString
        My.Settings.MRU13 = Me.MostRecentlyUsedFilePathsStringArray(13).ToString
        My.Settings.MRU14 = Me.MostRecentlyUsedFilePathsStringArray(14).ToString
        My.Settings.MRU15 = Me.MostRecentlyUsedFilePathsStringArray(15).ToString

        ' Rebuilding re-reads the settings and packs the array again, so menu numbers and array
        ' indexes line up.
        PopulateMRUList()

    End Sub 'AddtoMRUs
#End Region

#Region "Favorites File List Code"
    ''' <summary>
    ''' Item 0 is always the change-folder button and item 1 the separator, so script entries start
    ''' at item 2.
    ''' </summary>
    Private Sub PopulateFavorites()

        Dim FavoritesPath As String
        Dim WhichFavorite As Integer

        FavoritesPath = My.Settings.PathsFavorites

        ' Check that this still exists.  If not, then use
        '   the application path
        If Not My.Computer.FileSystem.DirectoryExists(FavoritesPath) Then
            ' Falls back to the application folder when the saved folder is gone; the setting
            ' itself is left unchanged.
            FavoritesPath = Application.StartupPath
        End If

        Me.FavoritesToolStripMenuItem.DropDownItems.Clear()

        Dim tsmiChangeFavoritesPath As New ToolStripButton()

        Using tsmiSeparator As New ToolStripButton()

            tsmiSeparator.Text = "-"
            If Len(FavoritesPath) > 40 Then
                ' Paths over 40 characters keep their first and last 18 characters. A 50-character
                ' path shows characters 1-18, "..." and characters 33-50.
                tsmiChangeFavoritesPath.Text = Trim(Mid(FavoritesPath, 1, 18) & "..." & Mid(FavoritesPath, Len(FavoritesPath) - 17, 18)) & "  (Change)"
            Else
                tsmiChangeFavoritesPath.Text = FavoritesPath & "  (Change)"
            End If
            Me.FavoritesToolStripMenuItem.DropDownItems.Add(tsmiChangeFavoritesPath)
            ' The change-folder button shares FavoritesMenuClick. Its label starts with the path,
            ' not a number, so Val gives 0 and the index -1 picks the folder browser.
            AddHandler Me.FavoritesToolStripMenuItem.DropDownItems.Item(0).Click, AddressOf FavoritesMenuClick

            ' Only the text is added, so the collection creates its own item and disposing
            ' tsmiSeparator at End Using does not touch the menu. The text "-" makes the strip
            ' create a separator.
            Me.FavoritesToolStripMenuItem.DropDownItems.Add(tsmiSeparator.Text)

        End Using

        Dim FavoritesPaths As String() = Nothing

        ' GetFiles returns an empty array, not Nothing, when nothing matches. A three-character
        ' pattern such as "*.kix" also matches longer extensions that begin with ".kix".
        Dim kixScriptFiles As String() = System.IO.Directory.GetFiles(FavoritesPath, "*.kix")

        If Not kixScriptFiles Is Nothing Then
            If Not FavoritesPaths Is Nothing Then
                ' Resize the array for the new items
                ReDim Preserve FavoritesPaths(UBound(FavoritesPaths) + UBound(kixScriptFiles) + 1)
                ' And add them
                kixScriptFiles.CopyTo(FavoritesPaths, UBound(FavoritesPaths) - UBound(kixScriptFiles))
            Else
                ' Size the array precisely
                ReDim Preserve FavoritesPaths(UBound(kixScriptFiles))
                ' Copy in the entire array
                System.Array.Copy(kixScriptFiles, FavoritesPaths, UBound(kixScriptFiles) + 1)
            End If
        End If

        Dim IndexCount As Integer = 0

        If Not FavoritesPaths Is Nothing Then

            ' Menu numbers follow this sorted order, and FavoritesMenuClick uses the number minus
            ' one as the index into FavoritesFilePathStringArray, so both must keep the same
            ' order.
            System.Array.Sort(Of String)(FavoritesPaths)

            Me.FavoritesFilePathStringArray = New String(UBound(FavoritesPaths)) {}
            System.Array.Copy(FavoritesPaths, Me.FavoritesFilePathStringArray, UBound(FavoritesPaths) + 1)

            For WhichFavorite = 0 To UBound(Me.FavoritesFilePathStringArray)
                If My.Computer.FileSystem.FileExists(Me.FavoritesFilePathStringArray(WhichFavorite)) Then

                    Dim tsmiFavorite As New ToolStripButton
                    tsmiFavorite.Text = CStr(WhichFavorite - IndexCount + 1) & " - " & My.Computer.FileSystem.GetName(Me.FavoritesFilePathStringArray(WhichFavorite))
                    Me.FavoritesToolStripMenuItem.DropDownItems.Add(tsmiFavorite)
                    AddHandler tsmiFavorite.Click, AddressOf FavoritesMenuClick
                Else
                    IndexCount += 1
                End If
            Next
        End If

        ' Fewer than three items means no script was added after the two fixed items.
        If FavoritesToolStripMenuItem.DropDownItems.Count < 3 Then
            Me.FavoritesToolStripMenuItem.DropDownItems.Add("No scripts found in this directory.")
            ' Two slots with "NoFilesFound" in slot 0 mark an empty folder for FavoritesMenuClick.
            ReDim Me.FavoritesFilePathStringArray(1)
            Me.FavoritesFilePathStringArray(0) = "NoFilesFound"
        End If

    End Sub 'PopulateFavorites

    ''' <summary>
    ''' Also handles File > Change Favorites Directory: its text starts with no number, so like the
    ''' "(Change)" button it gives the index -1 and opens the folder browser.
    ''' </summary>
    Private Sub FavoritesMenuClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChangeFavoritesDirectoryToolStripMenuItem.Click

        ' Determine what item clicked
        Dim ClickedItemNumber As Integer = CInt(Val(sender.ToString)) - 1

        If ClickedItemNumber < 0 Then
            Using Browser As Windows.Forms.FolderBrowserDialog = New FolderBrowserDialog

                ' Set the help text description
                Browser.Description = "Select the directory to look for script files:"

                ' The browser opens at the saved folder, even when the menu fell back to the
                ' application folder.
                Browser.SelectedPath = My.Settings.PathsFavorites

                ' Show the dialog and get result.
                If Browser.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    My.Settings.PathsFavorites = Browser.SelectedPath
                    PopulateFavorites()
                End If
                Browser.Dispose()
            End Using
        ElseIf Me.FavoritesFilePathStringArray(0) <> "NoFilesFound" Then
            ' Set the global PassedCommandString to the file name
            ' associated with the passed sender and call the open
            ' file event.

            If My.Computer.FileSystem.FileExists(Me.FavoritesFilePathStringArray(ClickedItemNumber)) Then
                PassedCommandString = Me.FavoritesFilePathStringArray(ClickedItemNumber)
                OpenFile("Existing")
            Else
                MsgBox("This file has been moved, deleted, or you currently do not have access to it.", MsgBoxStyle.OkOnly, "File Not Found.")
                PopulateFavorites()
            End If
        End If
    End Sub 'FavoritesMenuClick
#End Region

    ''' <summary>
    ''' Only the first command-line argument is used. A path that does not exist is ignored without
    ''' a message.
    ''' </summary>
    Private Sub CheckForPassedFile()
        If My.Application.CommandLineArgs.Count > 0 Then
            ' If it exists, the check for the file
            If My.Computer.FileSystem.FileExists(My.Application.CommandLineArgs.Item(0)) = True Then
                ' And open it
                PassedCommandString = My.Application.CommandLineArgs.Item(0)
                OpenFile("Existing")
            End If
        End If
    End Sub

    ''' <summary>
    ''' intMode 0 saves to a chosen file, and any other value copies the HTML to the clipboard.
    ''' Options are joined with no separator, as in "-FF+G+H+CR". The clipboard path gets only the
    ''' -FF and -FS flags.
    ''' </summary>
    Private Sub ExportAsHTML(ByVal strStringToExport As String, ByVal intMode As Integer)

        Dim Dialog As New SaveFileDialog
        Dim strOptionsString As New StringBuilder

        If My.Settings.HTMLExportDefaultFontName = True Then
            strOptionsString.Append("-FF")
        End If

        If My.Settings.HTMLExportDefaultFontSize = True Then
            strOptionsString.Append("-FS")
        End If

        Try
            If intMode = 0 Then
                With Dialog
                    ' This changes the shared CurrentFileString for the rest of the program, not
                    ' just the dialog's default name.
                    If CurrentFileString = "" Then
                        CurrentFileString = "Untitled"
                    End If
                    .FileName = CurrentFileString & ".html"
                    .Title = "Save as Web Page..."
                    .Filter = "Web Page (*.htm; *.html)|*.htm;*.html|All files (*.*)|*.*"
                    If .ShowDialog() = Windows.Forms.DialogResult.OK Then

                        If Len(.FileName) = 0 Then
                            Exit Sub
                        End If
                        strOptionsString.Append("+G")
                        If My.Settings.HTMLExportFullHeader = True Then
                            strOptionsString.Append("+H")
                        End If
                        If My.Settings.HTMLExportAddTitle = True Then
                            ' The title uses the chosen file name without its extension, so
                            ' "report.html" gives "KiXtart Script: report Converted to HTML".
                            strOptionsString.Append("+T='KiXtart Script: " & System.IO.Path.GetFileNameWithoutExtension(.FileName) & " Converted to HTML'")
                        End If
                        If My.Settings.HTMLExportAddCR = True Then
                            strOptionsString.Append("+CR")
                        End If

                        Me.Refresh()
                        Me.Cursor = Windows.Forms.Cursors.WaitCursor

                        ' The editor stays disabled and the wait cursor stays shown while
                        ' ConvertRTFtoHTML runs; the Catch below gives them back if it throws.
                        ScriptRichTextBox.Enabled = False
                        Me.Refresh()
                        strStringToExport = ConvertRTFtoHTML(strStringToExport, strOptionsString.ToString)

                        ScriptRichTextBox.Enabled = True
                        Me.Cursor = Windows.Forms.Cursors.Default

                        If My.Computer.FileSystem.FileExists(.FileName) = True Then
                            My.Computer.FileSystem.DeleteFile(.FileName)
                        End If

                        Dim myStream As New System.IO.FileStream(.FileName, IO.FileMode.Create)
                        Dim myStreamwriter As New System.IO.StreamWriter(myStream)

                        myStreamwriter.Write(strStringToExport)
                        myStreamwriter.Close()

                        If My.Settings.HTMLExportExecuteAfterExport = True Then
                            If My.Computer.FileSystem.FileExists(.FileName) = True Then
                                ' Process.Start on a file opens it with the application associated
                                ' with its extension.
                                Call System.Diagnostics.Process.Start(.FileName)
                            End If
                        End If

                    End If
                End With
            Else
                Me.Cursor = Windows.Forms.Cursors.WaitCursor
                ScriptRichTextBox.Enabled = False
                Me.Refresh()
                strStringToExport = ConvertRTFtoHTML(strStringToExport, strOptionsString.ToString)
                ScriptRichTextBox.Enabled = True
                Me.Cursor = Windows.Forms.Cursors.Default
                ' Passing True keeps the data on the clipboard after the program exits.
                System.Windows.Forms.Clipboard.SetDataObject(strStringToExport, True)
            End If

        Catch excpAny As System.Exception
            ' A conversion that threw gives back the editor and the cursor it had taken.
            ScriptRichTextBox.Enabled = True
            Me.Cursor = Windows.Forms.Cursors.Default
            MsgBox("An exception was thrown by the ExportHTML routine.  Details: " & vbCrLf & vbCrLf & excpAny.Message, MsgBoxStyle.Exclamation, "Error!")
        Finally
            Dialog = Nothing
        End Try
    End Sub

#Region "StatusBar Code"
    ''' <summary>
    ''' The status strip layout is fixed by index: 1 CAPS, 2 NUM, 3 OVR and 4 the date. Nothing is
    ''' updated while IsProcessingTextBoolean is True.
    ''' </summary>
    Private Sub TimerForStatusBar_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerForStatusBar.Tick

        If IsProcessingTextBoolean = False Then
            Me.StatusStriponFormMain.Items(4).Text = System.DateTime.Now.ToShortDateString()

            ' GetKeyState sets the low bit when a key is toggled and the high bit while it is
            ' held. CAPS and NUM therefore show only when the key is toggled and not pressed at
            ' that tick, while the Insert test treats any non-zero value, including a held key, as
            ' OVR.
            If UnsafeNativeMethods.GetKeyState(System.Windows.Forms.Keys.CapsLock) = 1 Then
                Me.StatusStriponFormMain.Items(1).Text = "CAPS"
            Else
                Me.StatusStriponFormMain.Items(1).Text = ""
            End If
            If UnsafeNativeMethods.GetKeyState(System.Windows.Forms.Keys.NumLock) = 1 Then
                Me.StatusStriponFormMain.Items(2).Text = "NUM"
            Else
                Me.StatusStriponFormMain.Items(2).Text = ""
            End If
            If UnsafeNativeMethods.GetKeyState(System.Windows.Forms.Keys.Insert) = 0 Then
                Me.StatusStriponFormMain.Items(3).Text = ""
            Else
                Me.StatusStriponFormMain.Items(3).Text = "OVR"
            End If
        End If

    End Sub
#End Region

    Private Sub ShowAboutDialog()

        ' This works best for internal forms
        Using MyAboutDialog As New AboutBoxForm
            MyAboutDialog.ShowDialog(Me)
            MyAboutDialog.Dispose()
        End Using

    End Sub

    ''' <summary>
    ''' Prints one page per call and keeps reading StreamToPrint where the last page stopped, so the
    ''' stream must stay open across all pages of one print job.
    ''' </summary>
    Private Sub PrintPage(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        Dim LinesPerMarginPage As Single
        Dim LineCount As Integer = 0
        Dim YPos As Single
        Dim LeftMargin As Single = ev.MarginBounds.Left
        Dim TopMargin As Single = ev.MarginBounds.Top
        Dim StreamLine As String = Nothing

        ' A margin height of 1000 with a 20-unit font gives 50 lines, drawn while LineCount runs
        ' from 0 to 49.
        LinesPerMarginPage = ev.MarginBounds.Height / NormalRichTextFont.GetHeight(ev.Graphics)

        While LineCount < LinesPerMarginPage
            StreamLine = StreamToPrint.ReadLine

            If StreamLine Is Nothing Then
                Exit While
            End If

            YPos = TopMargin + (LineCount * NormalRichTextFont.GetHeight(ev.Graphics))
            ' Each line is drawn at a point, so long lines are not wrapped.
            ev.Graphics.DrawString(StreamLine, NormalRichTextFont, Brushes.Black, LeftMargin, YPos, New StringFormat())

            LineCount += 1
        End While

        ' A last line that is not Nothing means the page filled before the file ended, so another
        ' page is requested, unless no line is left to print on it.
        If Not StreamLine Is Nothing AndAlso StreamToPrint.Peek() >= 0 Then
            ev.HasMorePages = True
        Else
            ev.HasMorePages = False
        End If

    End Sub

    ''' <summary>
    ''' An empty saved version means a first run or a fresh settings file, and any textual
    ''' difference counts as an update. The new version is shown with two decimals, so "3.5" appears
    ''' as "3.50", while the old one is shown as stored.
    ''' </summary>
    Private Sub CheckVersion()

        Dim LastRunVersion As String

        LastRunVersion = My.Settings.Version

        If LastRunVersion = "" Then
            My.Settings.Version = myVersionNumber
            MsgBox("This is either the first time you are running Kixtarter or you have uninstalled and reinstalled a different version.  " & _
                    "Please check out the help file for information on this program by going to Help -> Contents and then verify the program " & _
                    "settings by going to Tools -> Options", MsgBoxStyle.OkOnly, "Welcome to Kixtarter!")
        Else
            If Not myVersionNumber = LastRunVersion Then
                MsgBox("You have updated Kixtarter since the last time you ran it.  Please check the help file for changes (click Help -> Contents... then click on Revision History).  You were running " & LastRunVersion & " and are now running " & FormatNumber(Val(myVersionNumber), 2) & ".", MsgBoxStyle.OkOnly, "Updated Version")
                My.Settings.Version = myVersionNumber
            End If
        End If

    End Sub 'CheckVersion

    ''' <summary>
    ''' Returns the executable path, or the literal "Cancelled!" when the options dialog was
    ''' cancelled, so callers must test for that string. The path read after the dialog is not
    ''' checked for existence.
    ''' </summary>
    Private Shared Function KixtartFound() As String
        Dim returnString As String
        Dim KixtartDebugLocation As String

        KixtartDebugLocation = My.Settings.DebugKiXtartLocation

        If My.Computer.FileSystem.FileExists(KixtartDebugLocation) Then
            returnString = KixtartDebugLocation
        Else

            Dim frmOptions As New OptionsForm
            MsgBox("The location of the KiXtart executable has not been specified or can not be found." & vbLf & "Kixtarter will attempt to locate it.  Please confirm the location on the next dialog box.", MsgBoxStyle.Information, "KiXtart not found.")
            frmOptions.CalledFromDebug = True
            frmOptions.ShowDialog()
            KixtartDebugLocation = My.Settings.DebugKiXtartLocation
            If frmOptions.CanceledOut = True Then
                returnString = "Cancelled!"
            Else
                returnString = KixtartDebugLocation
            End If
            frmOptions.Dispose()

        End If
        Return returnString
    End Function 'KixtartFound

    ''' <summary>
    ''' True means the caller may go on to KiXtart. False comes when the user answers No, or when
    ''' the Save As of a new file is cancelled and it still has no name. With auto-save on, a file
    ''' that already has a name is saved without asking.
    ''' </summary>
    Private Function FileSaved() As Boolean

        If My.Settings.DebugAutoSaveOnDebug = True Then
            If CurrentFileString = "" Or CurrentFileString = "Untitled" Then
                If MsgBox("This is a new file that has not been saved.  It must be saved before being passed to KiXtart.  Would you like to save it now?", MsgBoxStyle.YesNo, "Save Changes?") = MsgBoxResult.Yes Then
                    ' Only a Save As that gave the file a name lets KiXtart run.
                    Call SaveAsToolStripMenuItem_Click(Me, New System.EventArgs())
                    FileSaved = Not (CurrentFileString = "" Or CurrentFileString = "Untitled")
                Else
                    FileSaved = False
                End If
            Else
                Call SaveToolStripMenuItem_Click(SaveToolStripMenuItem, New System.EventArgs())
                FileSaved = True
                myDebugInfo = myDebugInfo & "- Script file auto save is on" & vbNewLine
            End If
        Else
            If DocumentChangedBoolean = True Then
                If MsgBox("It is recommended that you save your script before passing it to KiXtart. Would you like to save changes?", MsgBoxStyle.YesNo, "Save Changes?") = MsgBoxResult.Yes Then
                    Call SaveToolStripMenuItem_Click(Me, New System.EventArgs())
                    FileSaved = True
                Else
                    FileSaved = False
                End If
            Else
                FileSaved = True
            End If
        End If

    End Function

    ''' <summary>
    ''' True for Shift, Ctrl, Page Up, Page Down, Home, End and the left and right arrows. Up, Down
    ''' and Alt return False.
    ''' </summary>
    Private Shared Function IsControlKey(ByVal KeyCode As Integer) As Boolean
        Select Case KeyCode
            Case Keys.ShiftKey, Keys.ControlKey, _
                Keys.PageUp, Keys.PageDown, _
                Keys.End, Keys.Home, _
                Keys.Left, Keys.Right
                Return True
            Case Else
                Return False
        End Select
    End Function 'IsControlKey

    Private Sub HighlightTheCurrentLineinRTB(ByVal lngStartingLine As Integer, ByVal lngEndingLine As Integer)
        ' Select the beginning of the specified line
        ' Using line-oriented API to get first char position of line (moving index)
        ScriptRichTextBox.SelectionStart = UnsafeNativeMethods.SendMessageLong(Me.ScriptRichTextBox.Handle, NativeMethods.EM_LINEINDEX, lngStartingLine, 0)
        ' Or, use a SelectionStart value from RichTextbox1.GetFirstCharIndexFromLine(LineNumber)
        If UnsafeNativeMethods.SendMessageLong(Me.ScriptRichTextBox.Handle, NativeMethods.EM_LINEINDEX, lngEndingLine, 0) = -1 Then
            ' If EM_LINEINDEX returns -1 then the line does not exist
            lngEndingLine = lngEndingLine - 1
        End If
        ' Extends the selection to the end of the specified line.
        ' ("line length" + 1) ensures that both char index is same for
        ' end of one line and start of next line.
        ' ("start line" + 1) is NOT the same as "start of next line".
        ' (for last line, return value of GetFIFL(endline + 1) is -1)
        ScriptRichTextBox.SelectionLength = UnsafeNativeMethods.SendMessageLong(Me.ScriptRichTextBox.Handle, NativeMethods.EM_LINEINDEX, lngEndingLine, 0) - ScriptRichTextBox.SelectionStart
    End Sub 'HighlightTheCurrentLineinRTB

    ''' <summary>
    ''' The tooltip shows EM_GETLINECOUNT minus one, so a count of 50 gives "from 1 to 49".
    ''' </summary>
    Private Sub UpdateCursorInformation()
        'Line 1, Column 2
        CurrentLineNumberInteger = (Me.ScriptRichTextBox.GetLineFromCharIndex(Me.ScriptRichTextBox.SelectionStart) + 1)
        ' The column is the 1-based offset from the line's first character. A line starting at
        ' character 120 with the caret at 125 shows Col 6.
        Me.LineColumnToolStripLabel.Text = "Ln " & CurrentLineNumberInteger & _
                                ", Col " & Me.ScriptRichTextBox.SelectionStart + 1 - _
                                UnsafeNativeMethods.SendMessageLong(Me.ScriptRichTextBox.Handle, NativeMethods.EM_LINEINDEX, CurrentLineNumberInteger - 1, 0)

        ' Set the tooltip on the toolstrip text box
        ' to show the max line number
        GoToLineNumberToolStripTextBox.ToolTipText = "Enter the line number to jump to (from 1 to " & CStr((UnsafeNativeMethods.SendMessageLong(Me.ScriptRichTextBox.Handle, NativeMethods.EM_GETLINECOUNT, 0, 0) - 1)) & ")"

    End Sub
End Class
