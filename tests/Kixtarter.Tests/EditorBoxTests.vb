''' <summary>
''' The script box as the editor's code expects it on this machine: line ends, Tab on a block and
''' the line numbers beside it.
''' </summary>
Public Class EditorBoxTests

    <Fact>
    Public Sub GoToListsTheLabelsOfAScriptWithCrLfLineEnds()
        Dim script As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName() & ".kix")
        File.WriteAllText(script, ":Start" & vbCrLf & "CLS" & vbCrLf & ":End" & vbCrLf)
        Try
            OnUi(Sub()
                     ' What the last test left is not to be saved: no "save changes?" question.
                     DocumentChangedBoolean = False
                     PassedCommandString = script
                     Editor().OpenToolStripMenuItem.PerformClick()
                 End Sub)
            WithDialog(Of GoToForm)(Editor().GoToToolStripMenuItem,
                                    Sub(dialog) Assert.Equal({"End", "Start"}, dialog.ComboBoxLabelCombo.Items.Cast(Of String)().OrderBy(Function(label) label)))
            OnUi(Sub()
                     Box().SelectedText = "BEEP" & vbCrLf
                     Assert.Equal("BEEP" & vbLf & ":Start" & vbLf & "CLS" & vbLf & ":End" & vbLf, Box().Text)
                 End Sub)
        Finally
            File.Delete(script)
        End Try
    End Sub

    ''' <summary>Tab and Shift+Tab as the keyboard sends them to the box: the key going down.</summary>
    <Fact>
    Public Sub TabOnABlockChangesOnlyTheBlock()
        NewScript("IF 1" & vbLf & "CLS" & vbLf & "BEEP" & vbLf & "ENDIF")
        OnUi(Sub()
                 Dim wndProc As Reflection.MethodInfo = GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                 Box().Select(5, 8)
                 wndProc.Invoke(Box(), {Message.Create(Box().Handle, &H100, New IntPtr(Keys.Tab), IntPtr.Zero)})
                 Assert.Equal("IF 1" & vbLf & vbTab & "CLS" & vbLf & vbTab & "BEEP" & vbLf & "ENDIF", Box().Text)
             End Sub)
    End Sub

    ''' <summary>The label beside the box shows the numbers of the lines in view.</summary>
    <Fact>
    Public Sub LineNumbersFollowTheLinesInView()
        NewScript(String.Join(vbLf, Enumerable.Range(1, 120).Select(Function(n) "; line " & n)))
        OnUi(Sub()
                 Dim numbersShown = Editor().DisplayLineNumbersToolStripMenuItem.Checked
                 If Not numbersShown Then Editor().DisplayLineNumbersToolStripMenuItem.PerformClick()
                 Try
                     Box().Select(Box().TextLength, 0)
                     Box().ScrollToCaret()
                     Dim numbers As String() = Editor().myLineNumberingLabel.Text.Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
                     Assert.Equal("120", numbers.Last())
                     Assert.NotEqual("1", numbers.First())
                     Box().Text = "CLS"
                     Assert.Equal("1", Editor().myLineNumberingLabel.Text.Trim())
                 Finally
                     If Not numbersShown Then Editor().DisplayLineNumbersToolStripMenuItem.PerformClick()
                 End Try
             End Sub)
    End Sub

End Class
