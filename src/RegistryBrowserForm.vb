''' <summary>
''' A form for picking a registry key, or a key and one of its values, which hands the choice back
''' through its properties once it closes. The caller sets StartKey and KeyOnly before the form
''' loads. On activation the matching hive radio button is checked, and its CheckedChanged handler
''' reads that whole hive into the tree through LoadSubkeys and the recursive GetSubKeys. Selecting
''' a node reopens the key from the node's FullPath and lists its values. The select buttons copy
''' the chosen path, and the value name if any, into the result fields, clear CancelClicked and
''' close the form.
''' </summary>
Public Class RegistryBrowserForm

    Private isLoading As Boolean
    Private mCancelClicked As Boolean = True
    Private mRegistryKeyText As String = String.Empty
    Private mRegistryValueText As String = String.Empty
    ''' <summary>
    ''' Takes one of "HKLM", "HKCR", "HKCU", "HKU" or "HKCC". Any other text, the empty default
    ''' included, checks no hive, and the tree stays empty until the user picks one.
    ''' </summary>
    Private mStartKey As String = String.Empty
    ''' <summary>
    ''' Read only in the Load handler, so it must be set before the form is first shown.
    ''' </summary>
    Private mKeyOnly As Boolean

    ''' <summary>
    ''' True until a key or value is chosen; closing the form any other way leaves it True.
    ''' </summary>
    Public Property CancelClicked() As Boolean
        Get
            Return mCancelClicked
        End Get
        Set(ByVal Value As Boolean)
            mCancelClicked = Value
        End Set
    End Property

    Public Property RegistryKeyText() As String
        Get
            Return mRegistryKeyText
        End Get
        Set(ByVal Value As String)
            mRegistryKeyText = Value
        End Set
    End Property

    Public Property RegistryValueText() As String
        Get
            Return mRegistryValueText
        End Get
        Set(ByVal Value As String)
            mRegistryValueText = Value
        End Set
    End Property

    Public Property StartKey() As String
        Get
            Return mStartKey
        End Get
        Set(ByVal value As String)
            mStartKey = value
        End Set
    End Property

    Public Property KeyOnly As Boolean
        Get
            Return mKeyOnly
        End Get
        Set(value As Boolean)
            mKeyOnly = value
        End Set
    End Property

    ''' <summary>
    ''' Column headers are added once here. AfterSelect adds them again after each ListView.Clear,
    ''' because Clear removes columns as well as items.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        SetupColumnHeaders()
        If KeyOnly Then

            lblValues.Visible = False
            lvValues.Visible = False
            btnSelectValue.Visible = False
            tvRegistryKeys.Width = 575
            btnSelectKey.Left = 470
        Else
            btnSelectKey.Visible = False
        End If
    End Sub

    Private Sub frmMain_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        isLoading = False
        ' Setting Checked raises CheckedChanged only when the value changes. A later activation
        ' with the same StartKey therefore does not reload the hive.
        Select Case Me.StartKey
            Case "HKLM"
                rbHKEY_LOCAL_MACHINE.Checked = True
            Case "HKCR"
                rbHKEY_CLASSES_ROOT.Checked = True
            Case "HKCU"
                rbHKEY_CURRENT_USER.Checked = True
            Case "HKU"
                rbHKEY_USERS.Checked = True
            Case "HKCC"
                rbHKEY_CURRENT_CONFIG.Checked = True
        End Select

    End Sub

    Private Sub GetSubKeys(ByVal key As Microsoft.Win32.RegistryKey, ByVal nodes As TreeNodeCollection)

        Try
            ' Path.GetFileName keeps the text after the last backslash, so
            ' "HKEY_CURRENT_USER\Software" becomes a node named "Software" and the hive key itself
            ' keeps its full name. A node's FullPath therefore matches its registry path, which
            ' AfterSelect depends on.
            Dim node As TreeNode = nodes.Add(System.IO.Path.GetFileName(key.Name))
            Dim subKeyName As String

            For Each subKeyName In key.GetSubKeyNames

                Try
                    ' The whole hive is read up front, each key opened for reading only and closed
                    ' once read. A sub-key that throws SecurityException is left out, and its
                    ' siblings are still loaded.
                    Using subKey As Microsoft.Win32.RegistryKey = key.OpenSubKey(subKeyName)
                        GetSubKeys(subKey, node.Nodes)
                    End Using
                Catch ex As System.Security.SecurityException

                End Try

            Next

        Catch ex As Exception

        End Try

    End Sub


    Private Sub LoadSubkeys(ByVal myKey As Microsoft.Win32.RegistryKey)

        Cursor = System.Windows.Forms.Cursors.WaitCursor
        tvRegistryKeys.BeginUpdate()

        For Each myNode As TreeNode In tvRegistryKeys.Nodes
            tvRegistryKeys.Nodes.RemoveAt(myNode.Index)
        Next

        lblKeys.Text = "Keys (Populating...please wait...)"
        ' Refresh paints the "Populating" label now, because the recursive load below runs on the
        ' UI thread and blocks painting until it ends.
        Refresh()

        GetSubKeys(myKey, tvRegistryKeys.Nodes)

        lblKeys.Text = "Keys"
        tvRegistryKeys.EndUpdate()
        Cursor = System.Windows.Forms.Cursors.Default

    End Sub

    Private Sub tvRegistryKeys_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvRegistryKeys.AfterSelect
        If isLoading = False Then
            Dim nodePath As String = tvRegistryKeys.SelectedNode.FullPath
            Dim hiveKey As Microsoft.Win32.RegistryKey
            Dim valueNames() As String
            Dim displayName As String

            lvValues.BeginUpdate()
            lvValues.Clear()
            SetupColumnHeaders()
            ' The hive is found by a case-insensitive substring test on the path, tried in this
            ' order, and falls back to CurrentConfig when none of the names match.
            If InStr(nodePath, "HKEY_CLASSES_ROOT", CompareMethod.Text) > 0 Then
                hiveKey = Microsoft.Win32.Registry.ClassesRoot
            ElseIf InStr(nodePath, "HKEY_CURRENT_USER", CompareMethod.Text) > 0 Then
                hiveKey = Microsoft.Win32.Registry.CurrentUser
            ElseIf InStr(nodePath, "HKEY_LOCAL_MACHINE", CompareMethod.Text) > 0 Then
                hiveKey = Microsoft.Win32.Registry.LocalMachine
            ElseIf InStr(nodePath, "HKEY_USERS", CompareMethod.Text) > 0 Then
                hiveKey = Microsoft.Win32.Registry.Users
            Else
                hiveKey = Microsoft.Win32.Registry.CurrentConfig
            End If


            Try
                ' Mid strips the root node's text from the path, so
                ' "HKEY_CURRENT_USER\Software\Foo" opens as "Software\Foo" under the hive chosen
                ' above, and the root node itself, with no backslash, as the hive. The key is
                ' opened for reading only.
                Dim keyPath As String = If(InStr(nodePath, "\") = 0, "", Mid(nodePath, 1 + InStr(nodePath, "\")))
                Dim listKey As Microsoft.Win32.RegistryKey = hiveKey.OpenSubKey(keyPath)
                ' If the key no longer exists, OpenSubKey returns Nothing and this call throws, so
                ' the outer handler shows "Error accessing key".
                valueNames = listKey.GetValueNames()
                listKey.Close()
                ' The unnamed default value has the name "", which sorts first, so "(default)"
                ' heads the list.
                Array.Sort(valueNames)
                If valueNames.Length > 0 Then
                    Dim count As Integer = 0
                    For Each displayName In valueNames
                        Dim valueName As String = displayName
                        If displayName = "" Then
                            displayName = "(default)"
                        End If
                        lvValues.Items.Add(displayName)
                        Dim MyRegistryValue As String
                        ' The key is opened again for each value and closed in the Finally block,
                        ' so it is released even when reading fails.
                        Dim curKey As Microsoft.Win32.RegistryKey = hiveKey.OpenSubKey(keyPath)
                        Try
                            ' The Object from GetValue is turned into a String implicitly. A value
                            ' that cannot be converted to String throws, and the row shows "Error
                            ' getting value" instead.
                            MyRegistryValue = curKey.GetValue(valueName)
                        Catch e1 As Exception
                            MyRegistryValue = "Error getting value"
                        Finally
                            curKey?.Close()
                        End Try

                        ' count tracks the index of the row just added, so the data lands in the
                        ' second column of the same row.
                        lvValues.Items(count).SubItems.Add(MyRegistryValue)
                        count = count + 1

                    Next
                Else
                    lvValues.Items.Add("No values found")

                End If
            Catch ex As Exception
                lvValues.Items.Add("Error accessing key")
            End Try

            ' A new node starts with no value selected, so only key selection is offered until
            ' lvValues_SelectedIndexChanged runs.
            btnSelectValue.Enabled = False
            btnSelectKey.Enabled = True
            lvValues.EndUpdate()

        End If

    End Sub

    Private Sub rbHKEY_CLASSES_ROOT_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbHKEY_CLASSES_ROOT.CheckedChanged

        LoadSubkeys(Microsoft.Win32.Registry.ClassesRoot)

    End Sub

    Private Sub rbHKEY_CURRENT_USER_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbHKEY_CURRENT_USER.CheckedChanged

        LoadSubkeys(Microsoft.Win32.Registry.CurrentUser)

    End Sub

    Private Sub rbHKEY_LOCAL_MACHINE_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbHKEY_LOCAL_MACHINE.CheckedChanged

        LoadSubkeys(Microsoft.Win32.Registry.LocalMachine)

    End Sub

    Private Sub rbHKEY_USERS_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbHKEY_USERS.CheckedChanged

        LoadSubkeys(Microsoft.Win32.Registry.Users)

    End Sub

    Private Sub rbHKEY_CURRENT_CONFIG_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbHKEY_CURRENT_CONFIG.CheckedChanged

        LoadSubkeys(Microsoft.Win32.Registry.CurrentConfig)

    End Sub

    Private Sub btnSelectValue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectValue.Click

        ' The placeholder rows share the Name column with real values, so they are rejected by
        ' their text.
        If lvValues.SelectedItems(0).Text = "Error accessing key" Or lvValues.SelectedItems(0).Text = "No values found" Then
            Exit Sub
        End If

        CancelClicked = False
        mRegistryKeyText = tvRegistryKeys.SelectedNode.FullPath
        ' The display text is stored, so the default value comes back as "(default)", not as an
        ' empty name.
        mRegistryValueText = lvValues.SelectedItems(0).Text
        Close()

    End Sub

    Private Sub btnSelectKey_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectKey.Click

        If Len(tvRegistryKeys.SelectedNode.Text) = 0 Then
            Exit Sub
        End If

        CancelClicked = False
        ' For example, "HKEY_LOCAL_MACHINE\SOFTWARE" is stored, with the hive's full name first.
        ' RegistryValueText keeps whatever it held before.
        mRegistryKeyText = tvRegistryKeys.SelectedNode.FullPath
        Close()

    End Sub

    Private Sub lvValues_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvValues.SelectedIndexChanged

        btnSelectValue.Enabled = True
        btnSelectKey.Enabled = False
        ' Clicking a different item first fires this event with nothing selected and then again
        ' with the new item, so the Value button is set from the final state.
        If lvValues.SelectedIndices.Count = 0 Then
            btnSelectValue.Enabled = False
            Exit Sub
        End If

        If lvValues.SelectedItems(0).Text = "Error accessing key" Or lvValues.SelectedItems(0).Text = "No values found" Then
            btnSelectValue.Enabled = False
        End If

    End Sub

    Private Sub SetupColumnHeaders()

        ' The 22 pixels are taken off before the split. A 400-pixel list gives 378, so each column
        ' is 189 wide. CInt rounds halves to even, so 377 gives 188.
        Dim LVWidth As Integer = lvValues.Width - 22

        lvValues.Columns.Add("Name", CInt(LVWidth * 0.5), HorizontalAlignment.Left)
        lvValues.Columns.Add("Data (as string)", CInt(LVWidth * 0.5), HorizontalAlignment.Left)

    End Sub

End Class
