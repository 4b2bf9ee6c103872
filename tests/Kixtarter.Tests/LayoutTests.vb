Imports System.ComponentModel
Imports System.Reflection

''' <summary>
''' The main window as MainForm.InitializeComponent lays it out: menus, toolbar, status strip,
''' editor panel and timer.
''' </summary>
Public Class LayoutTests

    ''' <summary>
    ''' Removes every ampersand, so a mnemonic text such as "&amp;File" compares as "File"; an
    ''' escaped "&amp;&amp;" vanishes entirely rather than becoming one "&amp;".
    ''' </summary>
    Private Shared Function Plain(ByVal text As String) As String
        Return text.Replace("&", "")
    End Function

    ''' <summary>Every item of a strip and of all the drop-downs under it.</summary>
    Private Shared Iterator Function AllItems(ByVal items As ToolStripItemCollection) As IEnumerable(Of ToolStripItem)
        ' Walks depth-first with each parent before its children, so a menu is yielded and then
        ' everything under it before its next sibling; items that are not ToolStripDropDownItem,
        ' such as separators, buttons and text boxes, are yielded but not descended into.
        For Each item As ToolStripItem In items
            Yield item
            Dim dropDown = TryCast(item, ToolStripDropDownItem)
            If dropDown IsNot Nothing Then
                For Each child In AllItems(dropDown.DropDownItems)
                    Yield child
                Next
            End If
        Next
    End Function

    ''' <summary>The texts of a drop-down's items, separators as "-".</summary>
    Private Shared Function Texts(ByVal item As ToolStripDropDownItem) As String()
        ' Keeps the drop-down's order, so tests can compare the whole list with an array,
        ' separators included.
        Return item.DropDownItems.Cast(Of ToolStripItem)().Select(
            Function(i) If(TypeOf i Is ToolStripSeparator, "-", Plain(i.Text))).ToArray()
    End Function

    ''' <summary>Follows a path of item texts down from the menu strip.</summary>
    Private Shared Function MenuPath(ByVal form As MainForm, ParamArray path As String()) As ToolStripMenuItem
        ' Each step searches only the drop-down of the item matched by the step before, starting
        ' from the top-level menu strip.
        Dim items As ToolStripItemCollection = form.MenuStriponMainForm.Items
        Dim found As ToolStripMenuItem = Nothing
        For Each itemText In path
            ' Only ToolStripMenuItem entries are matched, and the first with that plain text wins,
            ' so a second item with the same text in the same drop-down can never be reached by a
            ' path.
            found = items.OfType(Of ToolStripMenuItem)().FirstOrDefault(Function(i) Plain(i.Text) = itemText)
            ' The message carries the whole path so a failure shows which level went missing; with
            ' an empty path the loop does not run and the result is Nothing.
            Assert.True(found IsNot Nothing, "No menu item """ & itemText & """ on the path " & String.Join(" > ", path))
            items = found.DropDownItems
        Next
        Return found
    End Function

    ''' <summary>The strip items MainForm declares, by field name.</summary>
    Private Shared Function DeclaredItems(ByVal form As MainForm) As Dictionary(Of String, ToolStripItem)
        Dim result As New Dictionary(Of String, ToolStripItem)
        ' VB turns each WithEvents declaration into a property, so reading properties rather than
        ' fields finds the form's items; DeclaredOnly leaves out anything inherited from Form.
        For Each p In GetType(MainForm).GetProperties(BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly)
            ' Indexed properties are skipped because GetValue without index arguments would throw
            ' for them.
            If GetType(ToolStripItem).IsAssignableFrom(p.PropertyType) AndAlso p.GetIndexParameters().Length = 0 Then
                result(p.Name) = CType(p.GetValue(form), ToolStripItem)
            End If
        Next
        Return result
    End Function

    ''' <summary>The names of the methods joined to an item's Click event.</summary>
    Private Shared Function ClickHandlers(ByVal item As ToolStripItem) As String()
        ' The Click event is kept in the component's EventHandlerList under the static key
        ' ToolStripItem.ClickEvent, so both that key and the protected Events property are read by
        ' reflection; this depends on those private member names in the WinForms implementation in
        ' use.
        Dim key As Object = GetType(ToolStripItem).GetField("ClickEvent", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
        Dim events = CType(GetType(Component).GetProperty("Events", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(item), EventHandlerList)
        Dim handler As [Delegate] = events(key)
        ' No subscriber means no entry in the list, reported as an empty array rather than Nothing
        ' so callers can use Contains directly.
        If handler Is Nothing Then Return New String() {}
        ' Each delegate in the multicast chain gives one method name, so an item joined to two
        ' handlers lists both.
        Return handler.GetInvocationList().Select(Function(d) d.Method.Name).ToArray()
    End Function

    <Fact>
    Public Sub EveryDeclaredStripItemIsOnTheWindow()
        OnUi(Sub()
                 Dim form = Editor()
                 ' The items of all four strips, including everything nested in their drop-downs,
                 ' form the set of items reachable on the window.
                 Dim shown As New HashSet(Of ToolStripItem)(
                     AllItems(form.MenuStriponMainForm.Items).
                     Concat(AllItems(form.ContextMenuStripForRichTextBox.Items)).
                     Concat(AllItems(form.ToolbarOnMainForm.Items)).
                     Concat(AllItems(form.StatusStriponFormMain.Items)))
                 Dim declared = DeclaredItems(form)
                 ' Guards against the reflection finding almost nothing, in which case the Empty
                 ' check below would pass without testing anything.
                 Assert.True(declared.Count > 350, "only " & declared.Count & " declared items found")
                 ' A property that is Nothing counts as missing just like an item attached to no
                 ' strip; the failure lists property names.
                 Dim missing = declared.Where(Function(kv) kv.Value Is Nothing OrElse Not shown.Contains(kv.Value)).Select(Function(kv) kv.Key).ToList()
                 Assert.Empty(missing)
             End Sub)
    End Sub

    <Fact>
    Public Sub EveryLeafMenuItemRunsTheHandlerThatNamesIt()
        OnUi(Sub()
                 Dim form = Editor()
                 Dim declared = DeclaredItems(form)
                 ' Filled at run time with the recent files and the favourite scripts.
                 Dim filledLater = {"RecentFilesToolStripMenuItem", "FavoritesToolStripMenuItem"}
                 ' Handlers whose names do not follow their item's.
                 Dim handlerOf As New Dictionary(Of String, String) From {
                     {"ChangeFavoritesDirectoryToolStripMenuItem", "FavoritesMenuClick"}}
                 ' Collects one line per leaf menu item whose Click chain lacks the expected
                 ' handler, so one run reports all of them at once.
                 Dim unjoined As New List(Of String)
                 For Each kv In declared
                     Dim item = TryCast(kv.Value, ToolStripMenuItem)
                     ' Only leaf menu items are checked: items with submenus open them rather than
                     ' run a handler, non-menu items fail the TryCast, and the two lists filled
                     ' later have no fixed handler.
                     If item Is Nothing OrElse item.HasDropDownItems OrElse filledLater.Contains(kv.Key) Then Continue For
                     Dim expected As String = Nothing
                     ' By default the handler name is the property name plus "_Click", e.g.
                     ' NewToolStripMenuItem expects NewToolStripMenuItem_Click; handlerOf
                     ' overrides that for the listed exceptions.
                     If Not handlerOf.TryGetValue(kv.Key, expected) Then expected = kv.Key & "_Click"
                     Dim names = ClickHandlers(item)
                     ' Matching is by method name only, so another handler joined alongside the
                     ' expected one does not fail the test.
                     If Not names.Contains(expected) Then unjoined.Add(kv.Key & " -> [" & String.Join(", ", names) & "]")
                 Next
                 Assert.Empty(unjoined)
                 ' The find-next toolbar button is a ToolStripButton, which the TryCast above
                 ' drops, so its handler is checked here on its own.
                 Assert.Contains("FindNextToolStripButton_Click", ClickHandlers(form.FindNextToolStripButton))
             End Sub)
    End Sub

    <Fact>
    Public Sub TopMenusAndInsertCategoriesAreInPlace()
        OnUi(Sub()
                 Dim form = Editor()
                 ' The top-level order is compared exactly, so adding, removing or moving a menu
                 ' fails this line.
                 Assert.Equal({"File", "Edit", "Format", "Debug", "Insert", "Tools", "Help"},
                              form.MenuStriponMainForm.Items.Cast(Of ToolStripItem)().Select(Function(i) Plain(i.Text)).ToArray())
                 Assert.Equal({"Display", "File System", "User Input", "Variables", "Program Execution", "Environmental Variables"},
                              Texts(MenuPath(form, "Insert", "Commands")))
                 Assert.Equal({"OLE", "Registry", "String and Number Manipulation", "KiXtart Execution and Display",
                               "File and Directory Information", "Windows and PC Manipulation", "Windows Event Log"},
                              Texts(MenuPath(form, "Insert", "Functions")))
                 Assert.Equal({"Logon and Session Information", "KiXtart Information", "Computer Information", "Time and Date",
                               "Current User Information"},
                              Texts(MenuPath(form, "Insert", "Macros")))
                 ' Only the number of wizards is fixed here, not their texts.
                 Assert.Equal(5, MenuPath(form, "Insert", "Insert Wizards").DropDownItems.Count)
                 ' Assert.Same checks that the named property is the very item at that path, not
                 ' merely one with the same text.
                 Assert.Same(form.LargeTextBIGToolStripMenuItem, MenuPath(form, "Insert", "Commands", "Display", "Large Text (BIG)"))
                 Assert.Equal({"Strings", "Numbers"}, Texts(MenuPath(form, "Insert", "Functions", "String and Number Manipulation", "Convert")))
                 Assert.Same(form.AStringToLowercaseLCASEToolStripMenuItem,
                             MenuPath(form, "Insert", "Functions", "String and Number Manipulation", "Convert", "Strings", "A String to Lowercase (LCASE)"))
                 Assert.Same(form.CurrentDirectoryCURDIRToolStripMenuItem,
                             MenuPath(form, "Insert", "Macros", "Logon and Session Information", "Current Directory (@CURDIR)"))
             End Sub)
    End Sub

    <Fact>
    Public Sub DebugAndCopyAsSubmenusHoldTheirItems()
        OnUi(Sub()
                 Dim form = Editor()
                 ' The Run Options submenu must hold exactly these two items in this order and
                 ' nothing else.
                 Assert.Equal({form.RefreshGroupMembershipInfoCachefToolStripMenuItem, form.InvisibleModeiToolStripMenuItem},
                              form.KiXtartRunOptionsToolStripMenuItem.DropDownItems.Cast(Of ToolStripItem)().ToArray())
                 ' The command-line switch each option stands for must appear in its text.
                 Assert.Contains("/f", form.RefreshGroupMembershipInfoCachefToolStripMenuItem.Text)
                 Assert.Contains("/i", form.InvisibleModeiToolStripMenuItem.Text)
                 Assert.Equal({form.PromptForAPassworduToolStripMenuItem},
                              form.PretokenizeOptionsToolStripMenuItem.DropDownItems.Cast(Of ToolStripItem)().ToArray())
                 Assert.Contains("/u", form.PromptForAPassworduToolStripMenuItem.Text)
                 ' OwnerItem confirms that the Run Options submenu hangs directly under the Debug
                 ' menu.
                 Assert.Same(form.DebugToolStripMenuItem, form.KiXtartRunOptionsToolStripMenuItem.OwnerItem)
                 ' Under Copy As, the HTML choices sit one level deeper than Plain Text.
                 Assert.Same(form.StraightHTMLToolStripMenuItem, MenuPath(form, "Edit", "Copy As", "HTML", "Straight HTML"))
                 Assert.Same(form.SingleCelledTableToolStripMenuItem, MenuPath(form, "Edit", "Copy As", "HTML", "Single-Celled Table"))
                 Assert.Same(form.PlainTextToolStripMenuItem, MenuPath(form, "Edit", "Copy As", "Plain Text"))
             End Sub)
    End Sub

    <Fact>
    Public Sub FileAndEditCarryTheUsualShortcuts()
        OnUi(Sub()
                 Dim form = Editor()
                 Dim expected As New Dictionary(Of ToolStripMenuItem, Keys) From {
                     {form.NewToolStripMenuItem, Keys.Control Or Keys.N},
                     {form.OpenToolStripMenuItem, Keys.Control Or Keys.O},
                     {form.SaveToolStripMenuItem, Keys.Control Or Keys.S},
                     {form.PrintToolStripMenuItem, Keys.Control Or Keys.P},
                     {form.UndoToolStripMenuItem, Keys.Control Or Keys.Z},
                     {form.RedoToolStripMenuItem, Keys.Control Or Keys.Y},
                     {form.CutToolStripMenuItem, Keys.Control Or Keys.X},
                     {form.CopyToolStripMenuItem, Keys.Control Or Keys.C},
                     {form.PasteToolStripMenuItem, Keys.Control Or Keys.V},
                     {form.SelectAllToolStripMenuItem, Keys.Control Or Keys.A},
                     {form.FindToolStripMenuItem, Keys.Control Or Keys.F},
                     {form.ReplaceToolStripMenuItem, Keys.Control Or Keys.H},
                     {form.GoToToolStripMenuItem, Keys.Control Or Keys.G},
                     {form.FindNextToolStripMenuItem, Keys.F3}}
                 For Each kv In expected
                     ' ShortcutKeys is compared as a whole, so an extra or a missing modifier
                     ' fails alike; F3 alone carries no modifier.
                     Assert.Equal(kv.Value, kv.Key.ShortcutKeys)
                 Next
             End Sub)
    End Sub

    <Fact>
    Public Sub ToolbarItemsSitAtTheIndexesTheCodeReads()
        OnUi(Sub()
                 Dim form = Editor()
                 Dim items = form.ToolbarOnMainForm.Items
                 ' The whole toolbar is compared item by item, separators and labels included,
                 ' because code reads toolbar items by index and any reordering would shift those
                 ' indexes.
                 Assert.Equal(New ToolStripItem() {
                     form.NewToolStripButton, form.OpenToolStripButton, form.SaveToolStripButton, form.ToolStripSeparator1,
                     form.CutToolStripButton, form.CopyToolStripButton, form.PasteToolStripButton, form.ToolStripSeparator2,
                     form.FindToolStripButton, form.ToolStripSeparator3, form.UndoToolStripButton, form.RedoToolStripButton,
                     form.ToolStripSeparator4, form.IndentToolStripButton, form.OutdentToolStripButton, form.ToolStripSeparator5,
                     form.CommentToolStripButton, form.UncommentToolStripButton, form.LineColumnToolStripLabel,
                     form.ToolStripLabel2, form.GoToLineNumberToolStripTextBox, form.ToolStripLabel1, form.FindToolStripTextBox,
                     form.FindNextToolStripButton},
                     items.Cast(Of ToolStripItem)().ToArray())
                 ' Mono lays an auto-sized ToolStripTextBox out with no width at all.
                 Assert.True(form.GoToLineNumberToolStripTextBox.Width >= 40)
                 Assert.True(form.FindToolStripTextBox.Width >= 80)
                 ' Every ToolStripButton on the toolbar shows text only, so each must have some
                 ' text to be seen at all.
                 For Each button In items.OfType(Of ToolStripButton)()
                     Assert.Equal(ToolStripItemDisplayStyle.Text, button.DisplayStyle)
                     Assert.False(String.IsNullOrEmpty(button.Text))
                 Next
             End Sub)
    End Sub

    ''' <summary>
    ''' The button after the quick-find box runs FindNextToolStripButton_Click: a miss marks the box
    ''' pink, a hit clears it and selects the match, and the next click goes on from there.
    ''' </summary>
    <Fact>
    Public Sub FindNextButtonRunsTheQuickFind()
        ' The script puts "abc" at offsets 0 and 8, which the selection checks below rely on.
        NewScript("abc xyz abc")
        OnUi(Sub()
                 Dim form = Editor()
                 ' The caret starts at the very beginning, so the first hit is the match at offset
                 ' 0.
                 form.ScriptRichTextBox.Select(0, 0)
                 form.FindToolStripTextBox.Text = "nowhere"
                 form.FindNextToolStripButton.PerformClick()
                 ' A search with no hit turns the box pink.
                 Assert.Equal(Color.Pink, form.FindToolStripTextBox.BackColor)
                 form.FindToolStripTextBox.Text = "abc"
                 form.FindNextToolStripButton.PerformClick()
                 ' A hit restores the default window colour and selects the first "abc", at 0.
                 Assert.Equal(SystemColors.Window, form.FindToolStripTextBox.BackColor)
                 Assert.Equal(0, form.ScriptRichTextBox.SelectionStart)
                 form.FindNextToolStripButton.PerformClick()
                 ' Searching resumes after the current selection, so the second click finds "abc"
                 ' at 8 (after "abc xyz "), length 3.
                 Assert.Equal(8, form.ScriptRichTextBox.SelectionStart)
                 Assert.Equal(3, form.ScriptRichTextBox.SelectionLength)
             End Sub)
    End Sub

    <Fact>
    Public Sub StatusStripPanelsSitAtTheIndexesTheCodeReads()
        OnUi(Sub()
                 Dim form = Editor()
                 ' The exact order is checked because code reads the status panels by index.
                 Assert.Equal(New ToolStripItem() {form.FileName, form.CapsLockIndicator, form.NumberLockIndicator,
                                                   form.OverwriteIndicator, form.CurrentDate, form.FileStatus},
                              form.StatusStriponFormMain.Items.Cast(Of ToolStripItem)().ToArray())
             End Sub)
    End Sub

    <Fact>
    Public Sub EditorFillsThePanelBesideTheLineNumbers()
        OnUi(Sub()
                 Dim form = Editor()
                 ' Panel1 sits directly on the form, with the editor and the line-number label as
                 ' its children.
                 Assert.Same(form, form.Panel1.Parent)
                 Assert.Equal(DockStyle.Fill, form.Panel1.Dock)
                 Assert.Same(form.Panel1, form.ScriptRichTextBox.Parent)
                 Assert.Same(form.Panel1, form.myLineNumberingLabel.Parent)
                 Assert.Equal(DockStyle.Fill, form.ScriptRichTextBox.Dock)
                 Assert.Equal(DockStyle.Left, form.myLineNumberingLabel.Dock)
                 ' With line numbers shown, the numbers stand left of the editor.
                 Dim numbersShown = form.DisplayLineNumbersToolStripMenuItem.Checked
                 ' Line numbers are turned on if they were off, and the same click later turns
                 ' them back off, leaving the form as it was.
                 If Not numbersShown Then form.DisplayLineNumbersToolStripMenuItem.PerformClick()
                 Assert.True(form.myLineNumberingLabel.Visible)
                 Assert.True(form.myLineNumberingLabel.Width > 0)
                 ' The left-docked label ends where the fill-docked editor begins, so the two
                 ' never overlap.
                 Assert.True(form.myLineNumberingLabel.Right <= form.ScriptRichTextBox.Left)
                 If Not numbersShown Then form.DisplayLineNumbersToolStripMenuItem.PerformClick()
                 Assert.Same(form.ContextMenuStripForRichTextBox, form.ScriptRichTextBox.ContextMenuStrip)
                 Assert.Same(form.MenuStriponMainForm, form.MainMenuStrip)
                 ' The panel lies between the strips, not under them.
                 Assert.True(form.Panel1.Top >= form.ToolbarOnMainForm.Bottom)
                 Assert.True(form.Panel1.Bottom <= form.StatusStriponFormMain.Top)
                 ' The toolbar in turn sits below the menu strip.
                 Assert.True(form.ToolbarOnMainForm.Top >= form.MenuStriponMainForm.Bottom)
                 ' The status bar timer must be running from the start, ticking at between half a
                 ' second and two seconds.
                 Assert.True(form.TimerForStatusBar.Enabled)
                 Assert.InRange(form.TimerForStatusBar.Interval, 500, 2000)
             End Sub)
    End Sub

    <Fact>
    Public Sub CheckedMenuItemsToggleOncePerClick()
        OnUi(Sub()
                 Dim form = Editor()
                 ' WordWrap and the Debug /i option are the checked items tried.
                 For Each item In {form.WordWrapToolStripMenuItem, form.InvisibleModeiToolStripMenuItem}
                     Dim before = item.Checked
                     item.PerformClick()
                     ' Two clicks must bring the item back to where it began; if one click flipped
                     ' Checked twice, for instance through both CheckOnClick and a handler, the
                     ' state would not change and this fails.
                     Assert.Equal(Not before, item.Checked)
                     item.PerformClick()
                     Assert.Equal(before, item.Checked)
                 Next
             End Sub)
    End Sub

    ''' <summary>
    ''' Each item under Insert > Commands, Functions and Macros puts the keyword its text shows
    ''' in brackets into the script, with its brackets closed.
    ''' </summary>
    <Fact>
    Public Sub InsertItemsInsertTheKeywordTheyShow()
        NewScript()
        OnUi(Sub()
                 Dim form = Editor()
                 Dim wrong As New List(Of String)
                 Dim count = 0
                 For Each category In {form.CommandsToolStripMenuItem, form.FunctionsToolStripMenuItem, form.MacrosToolStripMenuItem}
                     ' Only leaf menu items under the three categories are clicked; items with
                     ' submenus only group them.
                     For Each item In AllItems(category.DropDownItems).OfType(Of ToolStripMenuItem)().Where(Function(i) Not i.HasDropDownItems)
                         Dim text = Plain(item.Text)
                         Dim open = text.LastIndexOf("("c)
                         ' The keyword is the text between the last "(" and the final character,
                         ' cut at any "..."; e.g. "Large Text (BIG)" gives open 11, length 16-11-2
                         ' = 3, so "BIG", and "(FOO...)" would give "FOO". The text must end with
                         ' ")" for this to hold.
                         Dim keyword = text.Substring(open + 1, text.Length - open - 2).Split({"..."}, StringSplitOptions.None)(0)
                         Dim wasEnabled = item.Enabled
                         ' PerformClick raises Click only on an enabled item, so each item is
                         ' enabled for its own click and then set back as it was.
                         item.Enabled = True
                         ' The box is cleared first so that only this item's insertion is checked.
                         form.ScriptRichTextBox.Text = ""
                         item.PerformClick()
                         item.Enabled = wasEnabled
                         count += 1
                         Dim inserted = form.ScriptRichTextBox.Text
                         ' A failure is recorded when the keyword is missing, matched without
                         ' regard to case, or when round or square brackets do not pair up in
                         ' number.
                         If inserted.IndexOf(keyword, StringComparison.OrdinalIgnoreCase) < 0 OrElse
                            inserted.Count(Function(c) c = "("c) <> inserted.Count(Function(c) c = ")"c) OrElse
                            inserted.Count(Function(c) c = "["c) <> inserted.Count(Function(c) c = "]"c) Then
                             wrong.Add(text & " inserted """ & inserted & """")
                         End If
                     Next
                 Next
                 ' Leaves the script empty after the walk.
                 form.ScriptRichTextBox.Text = ""
                 ' Guards against the walk finding too few items for the check to mean anything.
                 Assert.True(count > 200, "only " & count & " insert items found")
                 Assert.Empty(wrong)
             End Sub)
    End Sub

End Class
