Imports System.Threading

''' <summary>
''' Runs the program's own main window on one UI thread with its own message loop, as the
''' program does, and lets the tests work on it there.
''' </summary>
Friend Module EditorHost

    Private uiThread As Thread
    Private editorForm As MainForm
    Private ReadOnly loaded As New ManualResetEvent(False)
    Private startFailure As Exception

    Friend Function Editor() As MainForm
        If uiThread Is Nothing Then
            uiThread = New Thread(
                Sub()
                    Try
                        Kixtarter.My.Settings.GeneralShowTipsAtStartup = False
                        ' File > New goes straight to an empty script instead of the wizard dialog.
                        Kixtarter.My.Settings.NewScriptSkipWizard = True
                        ' The version the editor shows, so that no first-run message box waits.
                        Kixtarter.My.Settings.Version = EditorVersion()
                        Kixtarter.My.Settings.Save()
                        editorForm = Kixtarter.My.MyProject.Forms.MainForm
                        ' Shown comes in the middle of MainForm_Load; the posted call runs once it is over.
                        AddHandler editorForm.Shown, Sub() editorForm.BeginInvoke(New Action(Sub() loaded.Set()))
                        Application.Run(editorForm)
                    Catch ex As Exception
                        startFailure = ex
                        loaded.Set()
                    End Try
                End Sub)
            uiThread.SetApartmentState(ApartmentState.STA)
            uiThread.IsBackground = True
            uiThread.Start()
            loaded.WaitOne(TimeSpan.FromMinutes(1))
        End If
        If startFailure IsNot Nothing Then Throw New InvalidOperationException("The editor did not start", startFailure)
        Return editorForm
    End Function

    ''' <summary>The version text MainForm_Load works out, e.g. "1.00".</summary>
    Private Function EditorVersion() As String
        Dim version As Version = Kixtarter.My.MyProject.Application.Info.Version
        Dim separator As String = Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\Control Panel\International", "sDecimal", ".")?.ToString()
        If separator Is Nothing Then separator = "."
        Return version.Major & separator & If(version.Minor < 10, "0" & version.Minor, version.Minor.ToString())
    End Function

    ''' <summary>The editor's script box.</summary>
    Friend Function Box() As RichTextBox
        Return Editor().ScriptRichTextBox
    End Function

    ''' <summary>
    ''' Runs the action on the editor's UI thread; what it throws is thrown here, and so is a time-out
    ''' where a dialog is left waiting.
    ''' </summary>
    Friend Sub OnUi(ByVal action As Action)
        Dim pending As IAsyncResult = Editor().BeginInvoke(action)
        If Not pending.AsyncWaitHandle.WaitOne(TimeSpan.FromMinutes(1)) Then
            Throw New TimeoutException("The editor did not answer: is a dialog left open?")
        End If
        Editor().EndInvoke(pending)
    End Sub

    ''' <summary>
    ''' Clicks an item that opens a modal dialog of type T, runs the action on the dialog once it
    ''' shows and closes it. What the action throws is thrown here.
    ''' </summary>
    Friend Sub WithDialog(Of T As Form)(ByVal item As ToolStripItem, ByVal action As Action(Of T))
        Dim failure As Exception = Nothing
        OnUi(Sub()
                 Dim poll As New Windows.Forms.Timer With {.Interval = 100}
                 AddHandler poll.Tick,
                     Sub()
                         Dim dialog As T = Application.OpenForms.OfType(Of T)().FirstOrDefault()
                         If dialog Is Nothing OrElse Not dialog.Visible Then Return
                         poll.Stop()
                         Try
                             action(dialog)
                         Catch ex As Exception
                             failure = ex
                         End Try
                         dialog.Close()
                     End Sub
                 poll.Start()
                 item.PerformClick()
                 poll.Dispose()
             End Sub)
        If failure IsNot Nothing Then Throw New Xunit.Sdk.XunitException("In the dialog: " & failure.Message)
    End Sub

    ''' <summary>
    ''' Runs the trigger on the editor's UI thread and answers each modal dialog it opens, in turn,
    ''' with the next answer, which must close it (Press, ChooseFile). Each answer runs from a posted
    ''' call, so that a dialog it opens in turn is answered too. What an answer throws is thrown here.
    ''' </summary>
    Friend Sub Answering(ByVal trigger As Action, ByVal ParamArray answers As Action(Of Form)())
        Dim failure As Exception = Nothing
        Dim answered As New HashSet(Of Form)
        OnUi(Sub()
                 Dim poll As New Windows.Forms.Timer With {.Interval = 100}
                 AddHandler poll.Tick,
                     Sub()
                         Dim dialog As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal AndAlso f.Visible)
                         If dialog Is Nothing OrElse answered.Contains(dialog) OrElse answered.Count = answers.Length Then Return
                         Dim answer As Action(Of Form) = answers(answered.Count)
                         answered.Add(dialog)
                         dialog.BeginInvoke(New Action(
                             Sub()
                                 Try
                                     answer(dialog)
                                 Catch ex As Exception
                                     If failure Is Nothing Then failure = ex
                                     dialog.Close()
                                 End Try
                             End Sub))
                     End Sub
                 poll.Start()
                 Try
                     trigger()
                 Finally
                     poll.Dispose()
                 End Try
             End Sub)
        If failure IsNot Nothing Then Throw New Xunit.Sdk.XunitException("In dialog " & answered.Count & ": " & failure.Message)
        Assert.True(answered.Count = answers.Length, answered.Count & " of " & answers.Length & " dialogs were shown")
    End Sub

    ''' <summary>The message of a message box (MsgBox) as Mono's message box form holds it.</summary>
    Friend Function MessageText(ByVal dialog As Form) As String
        Return CStr(dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(dialog))
    End Function

    ''' <summary>Clicks the dialog's button that shows this text ("&" left out).</summary>
    Friend Sub Press(ByVal dialog As Control, ByVal buttonText As String)
        Dim button As Button = AllControls(dialog).OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Replace("&", "") = buttonText)
        Assert.True(button IsNot Nothing, "No button """ & buttonText & """ on " & dialog.Text)
        button.PerformClick()
    End Sub

    ''' <summary>Types the path into a file dialog's name box and presses Open or Save.</summary>
    Friend Sub ChooseFile(ByVal dialog As Form, ByVal path As String)
        AllControls(dialog).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown AndAlso Not c.GetType().Name.StartsWith("Dir")).Text = path
        Press(dialog, If(AllControls(dialog).OfType(Of Button)().Any(Function(b) b.Text = "Open"), "Open", "Save"))
    End Sub

    Private Iterator Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        For Each child As Control In parent.Controls
            Yield child
            For Each grandChild In AllControls(child)
                Yield grandChild
            Next
        Next
    End Function

    ''' <summary>Runs the action on a new temporary folder, deleted afterwards.</summary>
    Friend Sub InTempFolder(ByVal action As Action(Of String))
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Try
            action(folder)
        Finally
            Directory.Delete(folder, True)
        End Try
    End Sub

    ''' <summary>File > Open, answering its dialog with the script.</summary>
    Friend Sub OpenScript(ByVal script As String)
        Answering(Sub() Editor().OpenToolStripMenuItem.PerformClick(), Sub(d) ChooseFile(d, script))
    End Sub

    ''' <summary>Starts a new, empty script in the editor, as File > New does.</summary>
    Friend Sub NewScript(Optional ByVal text As String = "")
        OnUi(Sub()
                 Dim form As MainForm = Editor()
                 ' What the last test left is not to be saved: no "save changes?" question.
                 DocumentChangedBoolean = False
                 form.NewToolStripMenuItem.PerformClick()
                 form.ScriptRichTextBox.Text = text
             End Sub)
    End Sub

End Module
