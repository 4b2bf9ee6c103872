<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InsertRegistryAccessForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblValue = New System.Windows.Forms.Label
        Me.txtValue = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.RadioButtonHKEYCU = New System.Windows.Forms.RadioButton
        Me.RadioButtonHKEYLM = New System.Windows.Forms.RadioButton
        Me.ButtonBackToOptions = New System.Windows.Forms.Button
        Me.RadioButtonHKEYU = New System.Windows.Forms.RadioButton
        Me.RadioButtonHKEYCC = New System.Windows.Forms.RadioButton
        Me.txtKeyName = New System.Windows.Forms.TextBox
        Me.RadioButtonHKEYCR = New System.Windows.Forms.RadioButton
        Me.RadioButtonREG_DWORD = New System.Windows.Forms.RadioButton
        Me.pKeyValue = New System.Windows.Forms.Panel
        Me.ButtonBrowseRegistry = New System.Windows.Forms.Button
        Me.pFunction = New System.Windows.Forms.Panel
        Me.RadioButtonCheckaValuesDataType = New System.Windows.Forms.RadioButton
        Me.RadioButtonCheckifKeyExists = New System.Windows.Forms.RadioButton
        Me.RadioButtonDeleteaKeyandSubkeys = New System.Windows.Forms.RadioButton
        Me.RadioButtonDeleteAKey = New System.Windows.Forms.RadioButton
        Me.RadioButtonAddaKey = New System.Windows.Forms.RadioButton
        Me.RadioButtonDeleteAValue = New System.Windows.Forms.RadioButton
        Me.RadioButtonWriteAValue = New System.Windows.Forms.RadioButton
        Me.RadioButtonReadaValue = New System.Windows.Forms.RadioButton
        Me.RadioButtonREG_BINARY = New System.Windows.Forms.RadioButton
        Me.RadioButtonREG_DWORD_LITTLE_ENDIAN = New System.Windows.Forms.RadioButton
        Me.RadioButtonREG_FULL_RESOURCE_LIST = New System.Windows.Forms.RadioButton
        Me.RadioButtonREG_RESOURCE_LIST = New System.Windows.Forms.RadioButton
        Me.RadioButtonREG_MULTI_SZ = New System.Windows.Forms.RadioButton
        Me.RadioButtonREG_LINK = New System.Windows.Forms.RadioButton
        Me.RadioButtonREG_DWORD_BIG_ENDIAN = New System.Windows.Forms.RadioButton
        Me.RadioButtonREG_EXPAND_SZ = New System.Windows.Forms.RadioButton
        Me.RadioButtonREG_SZ = New System.Windows.Forms.RadioButton
        Me.CheckAddFeedback = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtReturnCode = New System.Windows.Forms.TextBox
        Me.RadioButtonREG_NONE = New System.Windows.Forms.RadioButton
        Me.pWriteOptions = New System.Windows.Forms.Panel
        Me.lblWriteaValue = New System.Windows.Forms.Label
        Me.ButtonChangeDataType = New System.Windows.Forms.Button
        Me.lblDataType = New System.Windows.Forms.Label
        Me.pOptions = New System.Windows.Forms.Panel
        Me.lblDataTypeLabel = New System.Windows.Forms.Label
        Me.txtValueToWrite = New System.Windows.Forms.TextBox
        Me.ButtonCancelWizard = New System.Windows.Forms.Button
        Me.ButtonBack = New System.Windows.Forms.Button
        Me.ButtonNext = New System.Windows.Forms.Button
        Me.lblHeader = New System.Windows.Forms.Label
        Me.Line5 = New System.Windows.Forms.Label
        Me.Line4 = New System.Windows.Forms.Label
        Me.lblStart = New System.Windows.Forms.Label
        Me.lblFinish = New System.Windows.Forms.Label
        Me.lblStep1 = New System.Windows.Forms.Label
        Me.sStart = New System.Windows.Forms.Label
        Me.ButtonFinish = New System.Windows.Forms.Button
        Me.sFinish = New System.Windows.Forms.Label
        Me.lblStep3 = New System.Windows.Forms.Label
        Me.lblStep2 = New System.Windows.Forms.Label
        Me.Line2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Line1 = New System.Windows.Forms.Label
        Me.sStep2 = New System.Windows.Forms.Label
        Me.sStep1 = New System.Windows.Forms.Label
        Me.sStep3 = New System.Windows.Forms.Label
        Me.Line3 = New System.Windows.Forms.Label
        Me.Shape1 = New System.Windows.Forms.Label
        Me.sWhiteBackground = New System.Windows.Forms.Label
        Me.pKeyValue.SuspendLayout()
        Me.pFunction.SuspendLayout()
        Me.pWriteOptions.SuspendLayout()
        Me.pOptions.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblValue
        '
        Me.lblValue.Location = New System.Drawing.Point(8, 120)
        Me.lblValue.Name = "lblValue"
        Me.lblValue.Size = New System.Drawing.Size(88, 23)
        Me.lblValue.TabIndex = 10
        Me.lblValue.Text = "Value:"
        '
        'txtValue
        '
        Me.txtValue.Location = New System.Drawing.Point(96, 120)
        Me.txtValue.Name = "txtValue"
        Me.txtValue.Size = New System.Drawing.Size(120, 20)
        Me.txtValue.TabIndex = 9
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(312, 16)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Select Key:"
        '
        'RadioButtonHKEYCU
        '
        Me.RadioButtonHKEYCU.Location = New System.Drawing.Point(16, 32)
        Me.RadioButtonHKEYCU.Name = "RadioButtonHKEYCU"
        Me.RadioButtonHKEYCU.Size = New System.Drawing.Size(152, 24)
        Me.RadioButtonHKEYCU.TabIndex = 6
        Me.RadioButtonHKEYCU.Text = "HKEY_CURRENT_USER"
        '
        'RadioButtonHKEYLM
        '
        Me.RadioButtonHKEYLM.Location = New System.Drawing.Point(16, 56)
        Me.RadioButtonHKEYLM.Name = "RadioButtonHKEYLM"
        Me.RadioButtonHKEYLM.Size = New System.Drawing.Size(152, 24)
        Me.RadioButtonHKEYLM.TabIndex = 5
        Me.RadioButtonHKEYLM.Text = "HKEY_LOCAL_MACHINE"
        '
        'ButtonBackToOptions
        '
        Me.ButtonBackToOptions.Location = New System.Drawing.Point(192, 128)
        Me.ButtonBackToOptions.Name = "ButtonBackToOptions"
        Me.ButtonBackToOptions.Size = New System.Drawing.Size(112, 21)
        Me.ButtonBackToOptions.TabIndex = 11
        Me.ButtonBackToOptions.Text = "Back to Options"
        '
        'RadioButtonHKEYU
        '
        Me.RadioButtonHKEYU.Location = New System.Drawing.Point(168, 8)
        Me.RadioButtonHKEYU.Name = "RadioButtonHKEYU"
        Me.RadioButtonHKEYU.Size = New System.Drawing.Size(96, 24)
        Me.RadioButtonHKEYU.TabIndex = 4
        Me.RadioButtonHKEYU.Text = "HKEY_USERS"
        '
        'RadioButtonHKEYCC
        '
        Me.RadioButtonHKEYCC.Checked = True
        Me.RadioButtonHKEYCC.Location = New System.Drawing.Point(168, 32)
        Me.RadioButtonHKEYCC.Name = "RadioButtonHKEYCC"
        Me.RadioButtonHKEYCC.Size = New System.Drawing.Size(168, 24)
        Me.RadioButtonHKEYCC.TabIndex = 3
        Me.RadioButtonHKEYCC.TabStop = True
        Me.RadioButtonHKEYCC.Text = "HKEY_CURRENT_CONFIG"
        '
        'txtKeyName
        '
        Me.txtKeyName.Location = New System.Drawing.Point(8, 96)
        Me.txtKeyName.Name = "txtKeyName"
        Me.txtKeyName.Size = New System.Drawing.Size(312, 20)
        Me.txtKeyName.TabIndex = 2
        '
        'RadioButtonHKEYCR
        '
        Me.RadioButtonHKEYCR.Location = New System.Drawing.Point(16, 8)
        Me.RadioButtonHKEYCR.Name = "RadioButtonHKEYCR"
        Me.RadioButtonHKEYCR.Size = New System.Drawing.Size(152, 24)
        Me.RadioButtonHKEYCR.TabIndex = 1
        Me.RadioButtonHKEYCR.Text = "HKEY_CLASSES_ROOT"
        '
        'RadioButtonREG_DWORD
        '
        Me.RadioButtonREG_DWORD.Location = New System.Drawing.Point(16, 128)
        Me.RadioButtonREG_DWORD.Name = "RadioButtonREG_DWORD"
        Me.RadioButtonREG_DWORD.Size = New System.Drawing.Size(104, 16)
        Me.RadioButtonREG_DWORD.TabIndex = 10
        Me.RadioButtonREG_DWORD.Text = "REG_DWORD"
        '
        'pKeyValue
        '
        Me.pKeyValue.BackColor = System.Drawing.SystemColors.Window
        Me.pKeyValue.Controls.Add(Me.ButtonBrowseRegistry)
        Me.pKeyValue.Controls.Add(Me.lblValue)
        Me.pKeyValue.Controls.Add(Me.txtValue)
        Me.pKeyValue.Controls.Add(Me.Label2)
        Me.pKeyValue.Controls.Add(Me.RadioButtonHKEYCU)
        Me.pKeyValue.Controls.Add(Me.RadioButtonHKEYLM)
        Me.pKeyValue.Controls.Add(Me.RadioButtonHKEYU)
        Me.pKeyValue.Controls.Add(Me.RadioButtonHKEYCC)
        Me.pKeyValue.Controls.Add(Me.txtKeyName)
        Me.pKeyValue.Controls.Add(Me.RadioButtonHKEYCR)
        Me.pKeyValue.Location = New System.Drawing.Point(175, 147)
        Me.pKeyValue.Name = "pKeyValue"
        Me.pKeyValue.Size = New System.Drawing.Size(328, 144)
        Me.pKeyValue.TabIndex = 66
        '
        'ButtonBrowseRegistry
        '
        Me.ButtonBrowseRegistry.Location = New System.Drawing.Point(248, 120)
        Me.ButtonBrowseRegistry.Name = "ButtonBrowseRegistry"
        Me.ButtonBrowseRegistry.Size = New System.Drawing.Size(72, 24)
        Me.ButtonBrowseRegistry.TabIndex = 11
        Me.ButtonBrowseRegistry.Text = "Browse.."
        '
        'pFunction
        '
        Me.pFunction.BackColor = System.Drawing.SystemColors.Window
        Me.pFunction.Controls.Add(Me.RadioButtonCheckaValuesDataType)
        Me.pFunction.Controls.Add(Me.RadioButtonCheckifKeyExists)
        Me.pFunction.Controls.Add(Me.RadioButtonDeleteaKeyandSubkeys)
        Me.pFunction.Controls.Add(Me.RadioButtonDeleteAKey)
        Me.pFunction.Controls.Add(Me.RadioButtonAddaKey)
        Me.pFunction.Controls.Add(Me.RadioButtonDeleteAValue)
        Me.pFunction.Controls.Add(Me.RadioButtonWriteAValue)
        Me.pFunction.Controls.Add(Me.RadioButtonReadaValue)
        Me.pFunction.Location = New System.Drawing.Point(175, 155)
        Me.pFunction.Name = "pFunction"
        Me.pFunction.Size = New System.Drawing.Size(328, 136)
        Me.pFunction.TabIndex = 65
        '
        'RadioButtonCheckaValuesDataType
        '
        Me.RadioButtonCheckaValuesDataType.Location = New System.Drawing.Point(152, 8)
        Me.RadioButtonCheckaValuesDataType.Name = "RadioButtonCheckaValuesDataType"
        Me.RadioButtonCheckaValuesDataType.Size = New System.Drawing.Size(160, 24)
        Me.RadioButtonCheckaValuesDataType.TabIndex = 8
        Me.RadioButtonCheckaValuesDataType.Text = "Check a values data type"
        '
        'RadioButtonCheckifKeyExists
        '
        Me.RadioButtonCheckifKeyExists.Location = New System.Drawing.Point(16, 8)
        Me.RadioButtonCheckifKeyExists.Name = "RadioButtonCheckifKeyExists"
        Me.RadioButtonCheckifKeyExists.Size = New System.Drawing.Size(128, 24)
        Me.RadioButtonCheckifKeyExists.TabIndex = 7
        Me.RadioButtonCheckifKeyExists.Text = "Check if a key exists"
        '
        'RadioButtonDeleteaKeyandSubkeys
        '
        Me.RadioButtonDeleteaKeyandSubkeys.Location = New System.Drawing.Point(152, 104)
        Me.RadioButtonDeleteaKeyandSubkeys.Name = "RadioButtonDeleteaKeyandSubkeys"
        Me.RadioButtonDeleteaKeyandSubkeys.Size = New System.Drawing.Size(152, 24)
        Me.RadioButtonDeleteaKeyandSubkeys.TabIndex = 6
        Me.RadioButtonDeleteaKeyandSubkeys.Text = "Delete a key and subkeys"
        '
        'RadioButtonDeleteAKey
        '
        Me.RadioButtonDeleteAKey.Location = New System.Drawing.Point(152, 72)
        Me.RadioButtonDeleteAKey.Name = "RadioButtonDeleteAKey"
        Me.RadioButtonDeleteAKey.Size = New System.Drawing.Size(104, 24)
        Me.RadioButtonDeleteAKey.TabIndex = 5
        Me.RadioButtonDeleteAKey.Text = "Delete a key"
        '
        'RadioButtonAddaKey
        '
        Me.RadioButtonAddaKey.Location = New System.Drawing.Point(152, 40)
        Me.RadioButtonAddaKey.Name = "RadioButtonAddaKey"
        Me.RadioButtonAddaKey.Size = New System.Drawing.Size(104, 24)
        Me.RadioButtonAddaKey.TabIndex = 4
        Me.RadioButtonAddaKey.Text = "Add a key"
        '
        'RadioButtonDeleteAValue
        '
        Me.RadioButtonDeleteAValue.Location = New System.Drawing.Point(16, 104)
        Me.RadioButtonDeleteAValue.Name = "RadioButtonDeleteAValue"
        Me.RadioButtonDeleteAValue.Size = New System.Drawing.Size(104, 24)
        Me.RadioButtonDeleteAValue.TabIndex = 3
        Me.RadioButtonDeleteAValue.Text = "Delete a value"
        '
        'RadioButtonWriteAValue
        '
        Me.RadioButtonWriteAValue.Location = New System.Drawing.Point(16, 72)
        Me.RadioButtonWriteAValue.Name = "RadioButtonWriteAValue"
        Me.RadioButtonWriteAValue.Size = New System.Drawing.Size(104, 24)
        Me.RadioButtonWriteAValue.TabIndex = 2
        Me.RadioButtonWriteAValue.Text = "Write a value"
        '
        'RadioButtonReadaValue
        '
        Me.RadioButtonReadaValue.Checked = True
        Me.RadioButtonReadaValue.Location = New System.Drawing.Point(16, 40)
        Me.RadioButtonReadaValue.Name = "RadioButtonReadaValue"
        Me.RadioButtonReadaValue.Size = New System.Drawing.Size(104, 24)
        Me.RadioButtonReadaValue.TabIndex = 1
        Me.RadioButtonReadaValue.TabStop = True
        Me.RadioButtonReadaValue.Text = "Read a value"
        '
        'RadioButtonREG_BINARY
        '
        Me.RadioButtonREG_BINARY.Location = New System.Drawing.Point(16, 104)
        Me.RadioButtonREG_BINARY.Name = "RadioButtonREG_BINARY"
        Me.RadioButtonREG_BINARY.Size = New System.Drawing.Size(104, 16)
        Me.RadioButtonREG_BINARY.TabIndex = 9
        Me.RadioButtonREG_BINARY.Text = "REG_BINARY"
        '
        'RadioButtonREG_DWORD_LITTLE_ENDIAN
        '
        Me.RadioButtonREG_DWORD_LITTLE_ENDIAN.Location = New System.Drawing.Point(136, 8)
        Me.RadioButtonREG_DWORD_LITTLE_ENDIAN.Name = "RadioButtonREG_DWORD_LITTLE_ENDIAN"
        Me.RadioButtonREG_DWORD_LITTLE_ENDIAN.Size = New System.Drawing.Size(192, 16)
        Me.RadioButtonREG_DWORD_LITTLE_ENDIAN.TabIndex = 8
        Me.RadioButtonREG_DWORD_LITTLE_ENDIAN.Text = "REG_DWORD_LITTLE_ENDIAN"
        '
        'RadioButtonREG_FULL_RESOURCE_LIST
        '
        Me.RadioButtonREG_FULL_RESOURCE_LIST.Location = New System.Drawing.Point(136, 104)
        Me.RadioButtonREG_FULL_RESOURCE_LIST.Name = "RadioButtonREG_FULL_RESOURCE_LIST"
        Me.RadioButtonREG_FULL_RESOURCE_LIST.Size = New System.Drawing.Size(184, 16)
        Me.RadioButtonREG_FULL_RESOURCE_LIST.TabIndex = 7
        Me.RadioButtonREG_FULL_RESOURCE_LIST.Text = "REG_FULL_RESOURCE_LIST"
        '
        'RadioButtonREG_RESOURCE_LIST
        '
        Me.RadioButtonREG_RESOURCE_LIST.Location = New System.Drawing.Point(136, 80)
        Me.RadioButtonREG_RESOURCE_LIST.Name = "RadioButtonREG_RESOURCE_LIST"
        Me.RadioButtonREG_RESOURCE_LIST.Size = New System.Drawing.Size(168, 16)
        Me.RadioButtonREG_RESOURCE_LIST.TabIndex = 6
        Me.RadioButtonREG_RESOURCE_LIST.Text = "REG_RESOURCE_LIST"
        '
        'RadioButtonREG_MULTI_SZ
        '
        Me.RadioButtonREG_MULTI_SZ.Location = New System.Drawing.Point(16, 80)
        Me.RadioButtonREG_MULTI_SZ.Name = "RadioButtonREG_MULTI_SZ"
        Me.RadioButtonREG_MULTI_SZ.Size = New System.Drawing.Size(144, 16)
        Me.RadioButtonREG_MULTI_SZ.TabIndex = 5
        Me.RadioButtonREG_MULTI_SZ.Text = "REG_MULTI_SZ"
        '
        'RadioButtonREG_LINK
        '
        Me.RadioButtonREG_LINK.Location = New System.Drawing.Point(136, 56)
        Me.RadioButtonREG_LINK.Name = "RadioButtonREG_LINK"
        Me.RadioButtonREG_LINK.Size = New System.Drawing.Size(104, 16)
        Me.RadioButtonREG_LINK.TabIndex = 4
        Me.RadioButtonREG_LINK.Text = "REG_LINK"
        '
        'RadioButtonREG_DWORD_BIG_ENDIAN
        '
        Me.RadioButtonREG_DWORD_BIG_ENDIAN.Location = New System.Drawing.Point(136, 32)
        Me.RadioButtonREG_DWORD_BIG_ENDIAN.Name = "RadioButtonREG_DWORD_BIG_ENDIAN"
        Me.RadioButtonREG_DWORD_BIG_ENDIAN.Size = New System.Drawing.Size(184, 16)
        Me.RadioButtonREG_DWORD_BIG_ENDIAN.TabIndex = 3
        Me.RadioButtonREG_DWORD_BIG_ENDIAN.Text = "REG_DWORD_BIG_ENDIAN"
        '
        'RadioButtonREG_EXPAND_SZ
        '
        Me.RadioButtonREG_EXPAND_SZ.Location = New System.Drawing.Point(16, 56)
        Me.RadioButtonREG_EXPAND_SZ.Name = "RadioButtonREG_EXPAND_SZ"
        Me.RadioButtonREG_EXPAND_SZ.Size = New System.Drawing.Size(120, 16)
        Me.RadioButtonREG_EXPAND_SZ.TabIndex = 2
        Me.RadioButtonREG_EXPAND_SZ.Text = "REG_EXPAND_SZ"
        '
        'RadioButtonREG_SZ
        '
        Me.RadioButtonREG_SZ.Checked = True
        Me.RadioButtonREG_SZ.Location = New System.Drawing.Point(16, 32)
        Me.RadioButtonREG_SZ.Name = "RadioButtonREG_SZ"
        Me.RadioButtonREG_SZ.Size = New System.Drawing.Size(104, 16)
        Me.RadioButtonREG_SZ.TabIndex = 1
        Me.RadioButtonREG_SZ.TabStop = True
        Me.RadioButtonREG_SZ.Text = "REG_SZ"
        '
        'CheckAddFeedback
        '
        Me.CheckAddFeedback.Checked = True
        Me.CheckAddFeedback.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckAddFeedback.Location = New System.Drawing.Point(32, 32)
        Me.CheckAddFeedback.Name = "CheckAddFeedback"
        Me.CheckAddFeedback.Size = New System.Drawing.Size(184, 24)
        Me.CheckAddFeedback.TabIndex = 2
        Me.CheckAddFeedback.Text = "Add feedback for return value"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 23)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Assign Return Value to:"
        '
        'txtReturnCode
        '
        Me.txtReturnCode.Location = New System.Drawing.Point(144, 8)
        Me.txtReturnCode.Name = "txtReturnCode"
        Me.txtReturnCode.Size = New System.Drawing.Size(168, 20)
        Me.txtReturnCode.TabIndex = 0
        Me.txtReturnCode.Text = "$ReturnCode"
        '
        'RadioButtonREG_NONE
        '
        Me.RadioButtonREG_NONE.Location = New System.Drawing.Point(16, 8)
        Me.RadioButtonREG_NONE.Name = "RadioButtonREG_NONE"
        Me.RadioButtonREG_NONE.Size = New System.Drawing.Size(104, 16)
        Me.RadioButtonREG_NONE.TabIndex = 0
        Me.RadioButtonREG_NONE.Text = "REG_NONE"
        '
        'pWriteOptions
        '
        Me.pWriteOptions.BackColor = System.Drawing.SystemColors.Window
        Me.pWriteOptions.Controls.Add(Me.ButtonBackToOptions)
        Me.pWriteOptions.Controls.Add(Me.RadioButtonREG_DWORD)
        Me.pWriteOptions.Controls.Add(Me.RadioButtonREG_BINARY)
        Me.pWriteOptions.Controls.Add(Me.RadioButtonREG_DWORD_LITTLE_ENDIAN)
        Me.pWriteOptions.Controls.Add(Me.RadioButtonREG_FULL_RESOURCE_LIST)
        Me.pWriteOptions.Controls.Add(Me.RadioButtonREG_RESOURCE_LIST)
        Me.pWriteOptions.Controls.Add(Me.RadioButtonREG_MULTI_SZ)
        Me.pWriteOptions.Controls.Add(Me.RadioButtonREG_LINK)
        Me.pWriteOptions.Controls.Add(Me.RadioButtonREG_DWORD_BIG_ENDIAN)
        Me.pWriteOptions.Controls.Add(Me.RadioButtonREG_EXPAND_SZ)
        Me.pWriteOptions.Controls.Add(Me.RadioButtonREG_SZ)
        Me.pWriteOptions.Controls.Add(Me.RadioButtonREG_NONE)
        Me.pWriteOptions.Location = New System.Drawing.Point(175, 147)
        Me.pWriteOptions.Name = "pWriteOptions"
        Me.pWriteOptions.Size = New System.Drawing.Size(328, 152)
        Me.pWriteOptions.TabIndex = 41
        '
        'lblWriteaValue
        '
        Me.lblWriteaValue.Location = New System.Drawing.Point(16, 64)
        Me.lblWriteaValue.Name = "lblWriteaValue"
        Me.lblWriteaValue.Size = New System.Drawing.Size(100, 16)
        Me.lblWriteaValue.TabIndex = 3
        Me.lblWriteaValue.Text = "Value to Write:"
        '
        'ButtonChangeDataType
        '
        Me.ButtonChangeDataType.Location = New System.Drawing.Point(216, 120)
        Me.ButtonChangeDataType.Name = "ButtonChangeDataType"
        Me.ButtonChangeDataType.Size = New System.Drawing.Size(96, 16)
        Me.ButtonChangeDataType.TabIndex = 7
        Me.ButtonChangeDataType.Text = "Change..."
        '
        'lblDataType
        '
        Me.lblDataType.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDataType.Location = New System.Drawing.Point(120, 104)
        Me.lblDataType.Name = "lblDataType"
        Me.lblDataType.Size = New System.Drawing.Size(192, 16)
        Me.lblDataType.TabIndex = 6
        Me.lblDataType.Text = "REG_SZ"
        '
        'pOptions
        '
        Me.pOptions.BackColor = System.Drawing.SystemColors.Window
        Me.pOptions.Controls.Add(Me.ButtonChangeDataType)
        Me.pOptions.Controls.Add(Me.lblDataType)
        Me.pOptions.Controls.Add(Me.lblDataTypeLabel)
        Me.pOptions.Controls.Add(Me.txtValueToWrite)
        Me.pOptions.Controls.Add(Me.lblWriteaValue)
        Me.pOptions.Controls.Add(Me.CheckAddFeedback)
        Me.pOptions.Controls.Add(Me.Label3)
        Me.pOptions.Controls.Add(Me.txtReturnCode)
        Me.pOptions.Location = New System.Drawing.Point(175, 147)
        Me.pOptions.Name = "pOptions"
        Me.pOptions.Size = New System.Drawing.Size(328, 144)
        Me.pOptions.TabIndex = 67
        '
        'lblDataTypeLabel
        '
        Me.lblDataTypeLabel.Location = New System.Drawing.Point(24, 104)
        Me.lblDataTypeLabel.Name = "lblDataTypeLabel"
        Me.lblDataTypeLabel.Size = New System.Drawing.Size(80, 16)
        Me.lblDataTypeLabel.TabIndex = 5
        Me.lblDataTypeLabel.Text = "Data type:"
        '
        'txtValueToWrite
        '
        Me.txtValueToWrite.Location = New System.Drawing.Point(120, 64)
        Me.txtValueToWrite.Name = "txtValueToWrite"
        Me.txtValueToWrite.Size = New System.Drawing.Size(192, 20)
        Me.txtValueToWrite.TabIndex = 4
        '
        'ButtonCancelWizard
        '
        Me.ButtonCancelWizard.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonCancelWizard.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonCancelWizard.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancelWizard.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCancelWizard.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonCancelWizard.Location = New System.Drawing.Point(175, 323)
        Me.ButtonCancelWizard.Name = "ButtonCancelWizard"
        Me.ButtonCancelWizard.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonCancelWizard.Size = New System.Drawing.Size(73, 25)
        Me.ButtonCancelWizard.TabIndex = 45
        Me.ButtonCancelWizard.Text = "&Cancel"
        Me.ButtonCancelWizard.UseVisualStyleBackColor = True
        '
        'ButtonBack
        '
        Me.ButtonBack.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonBack.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonBack.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBack.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonBack.Location = New System.Drawing.Point(271, 323)
        Me.ButtonBack.Name = "ButtonBack"
        Me.ButtonBack.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonBack.Size = New System.Drawing.Size(73, 25)
        Me.ButtonBack.TabIndex = 44
        Me.ButtonBack.Text = "< &Back"
        Me.ButtonBack.UseVisualStyleBackColor = True
        '
        'ButtonNext
        '
        Me.ButtonNext.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonNext.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonNext.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNext.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonNext.Location = New System.Drawing.Point(343, 323)
        Me.ButtonNext.Name = "ButtonNext"
        Me.ButtonNext.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonNext.Size = New System.Drawing.Size(73, 25)
        Me.ButtonNext.TabIndex = 43
        Me.ButtonNext.Text = "&Next >"
        Me.ButtonNext.UseVisualStyleBackColor = True
        '
        'lblHeader
        '
        Me.lblHeader.BackColor = System.Drawing.SystemColors.Window
        Me.lblHeader.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHeader.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblHeader.Location = New System.Drawing.Point(175, 59)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHeader.Size = New System.Drawing.Size(313, 57)
        Me.lblHeader.TabIndex = 46
        '
        'Line5
        '
        Me.Line5.BackColor = System.Drawing.SystemColors.Window
        Me.Line5.Location = New System.Drawing.Point(15, 187)
        Me.Line5.Name = "Line5"
        Me.Line5.Size = New System.Drawing.Size(16, 1)
        Me.Line5.TabIndex = 58
        '
        'Line4
        '
        Me.Line4.BackColor = System.Drawing.SystemColors.Window
        Me.Line4.Location = New System.Drawing.Point(15, 27)
        Me.Line4.Name = "Line4"
        Me.Line4.Size = New System.Drawing.Size(16, 1)
        Me.Line4.TabIndex = 59
        '
        'lblStart
        '
        Me.lblStart.BackColor = System.Drawing.Color.Black
        Me.lblStart.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStart.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStart.ForeColor = System.Drawing.Color.White
        Me.lblStart.Location = New System.Drawing.Point(39, 19)
        Me.lblStart.Name = "lblStart"
        Me.lblStart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStart.Size = New System.Drawing.Size(57, 17)
        Me.lblStart.TabIndex = 52
        Me.lblStart.Text = "Start"
        '
        'lblFinish
        '
        Me.lblFinish.BackColor = System.Drawing.Color.Black
        Me.lblFinish.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFinish.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFinish.ForeColor = System.Drawing.Color.White
        Me.lblFinish.Location = New System.Drawing.Point(39, 179)
        Me.lblFinish.Name = "lblFinish"
        Me.lblFinish.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFinish.Size = New System.Drawing.Size(57, 17)
        Me.lblFinish.TabIndex = 51
        Me.lblFinish.Text = "Finish"
        '
        'lblStep1
        '
        Me.lblStep1.BackColor = System.Drawing.Color.Black
        Me.lblStep1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStep1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStep1.ForeColor = System.Drawing.Color.White
        Me.lblStep1.Location = New System.Drawing.Point(47, 59)
        Me.lblStep1.Name = "lblStep1"
        Me.lblStep1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStep1.Size = New System.Drawing.Size(97, 17)
        Me.lblStep1.TabIndex = 50
        Me.lblStep1.Text = "Function"
        '
        'sStart
        '
        Me.sStart.BackColor = System.Drawing.Color.Lime
        Me.sStart.Cursor = System.Windows.Forms.Cursors.Default
        Me.sStart.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sStart.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sStart.Location = New System.Drawing.Point(7, 19)
        Me.sStart.Name = "sStart"
        Me.sStart.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sStart.Size = New System.Drawing.Size(17, 17)
        Me.sStart.TabIndex = 53
        '
        'ButtonFinish
        '
        Me.ButtonFinish.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonFinish.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonFinish.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFinish.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonFinish.Location = New System.Drawing.Point(439, 323)
        Me.ButtonFinish.Name = "ButtonFinish"
        Me.ButtonFinish.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonFinish.Size = New System.Drawing.Size(73, 25)
        Me.ButtonFinish.TabIndex = 42
        Me.ButtonFinish.Text = "&Finish"
        Me.ButtonFinish.UseVisualStyleBackColor = True
        '
        'sFinish
        '
        Me.sFinish.BackColor = System.Drawing.Color.Red
        Me.sFinish.Cursor = System.Windows.Forms.Cursors.Default
        Me.sFinish.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sFinish.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sFinish.Location = New System.Drawing.Point(7, 179)
        Me.sFinish.Name = "sFinish"
        Me.sFinish.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sFinish.Size = New System.Drawing.Size(17, 17)
        Me.sFinish.TabIndex = 57
        '
        'lblStep3
        '
        Me.lblStep3.BackColor = System.Drawing.Color.Black
        Me.lblStep3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStep3.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStep3.ForeColor = System.Drawing.Color.White
        Me.lblStep3.Location = New System.Drawing.Point(47, 139)
        Me.lblStep3.Name = "lblStep3"
        Me.lblStep3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStep3.Size = New System.Drawing.Size(97, 17)
        Me.lblStep3.TabIndex = 49
        Me.lblStep3.Text = "Options"
        '
        'lblStep2
        '
        Me.lblStep2.BackColor = System.Drawing.Color.Black
        Me.lblStep2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStep2.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStep2.ForeColor = System.Drawing.Color.White
        Me.lblStep2.Location = New System.Drawing.Point(47, 99)
        Me.lblStep2.Name = "lblStep2"
        Me.lblStep2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblStep2.Size = New System.Drawing.Size(97, 17)
        Me.lblStep2.TabIndex = 48
        Me.lblStep2.Text = "Key/Value"
        '
        'Line2
        '
        Me.Line2.BackColor = System.Drawing.SystemColors.Window
        Me.Line2.Location = New System.Drawing.Point(15, 35)
        Me.Line2.Name = "Line2"
        Me.Line2.Size = New System.Drawing.Size(1, 144)
        Me.Line2.TabIndex = 60
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial Black", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(143, -5)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(360, 57)
        Me.Label1.TabIndex = 47
        Me.Label1.Text = "Registry Access"
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.Location = New System.Drawing.Point(-1, 307)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(616, 1)
        Me.Line1.TabIndex = 61
        '
        'sStep2
        '
        Me.sStep2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.sStep2.Cursor = System.Windows.Forms.Cursors.Default
        Me.sStep2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sStep2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sStep2.Location = New System.Drawing.Point(23, 99)
        Me.sStep2.Name = "sStep2"
        Me.sStep2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sStep2.Size = New System.Drawing.Size(17, 17)
        Me.sStep2.TabIndex = 55
        '
        'sStep1
        '
        Me.sStep1.BackColor = System.Drawing.Color.Gray
        Me.sStep1.Cursor = System.Windows.Forms.Cursors.Default
        Me.sStep1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sStep1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sStep1.Location = New System.Drawing.Point(23, 59)
        Me.sStep1.Name = "sStep1"
        Me.sStep1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sStep1.Size = New System.Drawing.Size(17, 17)
        Me.sStep1.TabIndex = 54
        '
        'sStep3
        '
        Me.sStep3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.sStep3.Cursor = System.Windows.Forms.Cursors.Default
        Me.sStep3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sStep3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.sStep3.Location = New System.Drawing.Point(23, 139)
        Me.sStep3.Name = "sStep3"
        Me.sStep3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.sStep3.Size = New System.Drawing.Size(17, 17)
        Me.sStep3.TabIndex = 56
        '
        'Line3
        '
        Me.Line3.BackColor = System.Drawing.SystemColors.Window
        Me.Line3.Location = New System.Drawing.Point(31, 27)
        Me.Line3.Name = "Line3"
        Me.Line3.Size = New System.Drawing.Size(1, 160)
        Me.Line3.TabIndex = 63
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.Color.Black
        Me.Shape1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Shape1.Location = New System.Drawing.Point(-1, -5)
        Me.Shape1.Name = "Shape1"
        Me.Shape1.Size = New System.Drawing.Size(145, 313)
        Me.Shape1.TabIndex = 64
        '
        'sWhiteBackground
        '
        Me.sWhiteBackground.BackColor = System.Drawing.SystemColors.Window
        Me.sWhiteBackground.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.sWhiteBackground.Location = New System.Drawing.Point(143, -5)
        Me.sWhiteBackground.Name = "sWhiteBackground"
        Me.sWhiteBackground.Size = New System.Drawing.Size(393, 313)
        Me.sWhiteBackground.TabIndex = 62
        '
        'InsertRegistryAccessForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(524, 357)
        Me.ControlBox = False
        Me.Controls.Add(Me.pKeyValue)
        Me.Controls.Add(Me.pFunction)
        Me.Controls.Add(Me.pWriteOptions)
        Me.Controls.Add(Me.pOptions)
        Me.Controls.Add(Me.ButtonCancelWizard)
        Me.Controls.Add(Me.ButtonBack)
        Me.Controls.Add(Me.ButtonNext)
        Me.Controls.Add(Me.lblHeader)
        Me.Controls.Add(Me.Line5)
        Me.Controls.Add(Me.Line4)
        Me.Controls.Add(Me.lblStart)
        Me.Controls.Add(Me.lblFinish)
        Me.Controls.Add(Me.lblStep1)
        Me.Controls.Add(Me.sStart)
        Me.Controls.Add(Me.ButtonFinish)
        Me.Controls.Add(Me.sFinish)
        Me.Controls.Add(Me.lblStep3)
        Me.Controls.Add(Me.lblStep2)
        Me.Controls.Add(Me.Line2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Line1)
        Me.Controls.Add(Me.sStep2)
        Me.Controls.Add(Me.sStep1)
        Me.Controls.Add(Me.sStep3)
        Me.Controls.Add(Me.Line3)
        Me.Controls.Add(Me.Shape1)
        Me.Controls.Add(Me.sWhiteBackground)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "InsertRegistryAccessForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Insert Registry Access Wizard"
        Me.pKeyValue.ResumeLayout(False)
        Me.pKeyValue.PerformLayout()
        Me.pFunction.ResumeLayout(False)
        Me.pWriteOptions.ResumeLayout(False)
        Me.pOptions.ResumeLayout(False)
        Me.pOptions.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblValue As System.Windows.Forms.Label
    Friend WithEvents txtValue As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonHKEYCU As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonHKEYLM As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonBackToOptions As System.Windows.Forms.Button
    Friend WithEvents RadioButtonHKEYU As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonHKEYCC As System.Windows.Forms.RadioButton
    Friend WithEvents txtKeyName As System.Windows.Forms.TextBox
    Friend WithEvents RadioButtonHKEYCR As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonREG_DWORD As System.Windows.Forms.RadioButton
    Friend WithEvents pKeyValue As System.Windows.Forms.Panel
    Friend WithEvents ButtonBrowseRegistry As System.Windows.Forms.Button
    Friend WithEvents pFunction As System.Windows.Forms.Panel
    Friend WithEvents RadioButtonCheckaValuesDataType As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonCheckifKeyExists As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonDeleteaKeyandSubkeys As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonDeleteAKey As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonAddaKey As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonDeleteAValue As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonWriteAValue As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonReadaValue As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonREG_BINARY As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonREG_DWORD_LITTLE_ENDIAN As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonREG_FULL_RESOURCE_LIST As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonREG_RESOURCE_LIST As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonREG_MULTI_SZ As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonREG_LINK As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonREG_DWORD_BIG_ENDIAN As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonREG_EXPAND_SZ As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonREG_SZ As System.Windows.Forms.RadioButton
    Friend WithEvents CheckAddFeedback As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtReturnCode As System.Windows.Forms.TextBox
    Friend WithEvents RadioButtonREG_NONE As System.Windows.Forms.RadioButton
    Friend WithEvents pWriteOptions As System.Windows.Forms.Panel
    Friend WithEvents lblWriteaValue As System.Windows.Forms.Label
    Friend WithEvents ButtonChangeDataType As System.Windows.Forms.Button
    Friend WithEvents lblDataType As System.Windows.Forms.Label
    Friend WithEvents pOptions As System.Windows.Forms.Panel
    Friend WithEvents lblDataTypeLabel As System.Windows.Forms.Label
    Friend WithEvents txtValueToWrite As System.Windows.Forms.TextBox
    Public WithEvents ButtonCancelWizard As System.Windows.Forms.Button
    Public WithEvents ButtonBack As System.Windows.Forms.Button
    Public WithEvents ButtonNext As System.Windows.Forms.Button
    Public WithEvents lblHeader As System.Windows.Forms.Label
    Public WithEvents Line5 As System.Windows.Forms.Label
    Public WithEvents Line4 As System.Windows.Forms.Label
    Public WithEvents lblStart As System.Windows.Forms.Label
    Public WithEvents lblFinish As System.Windows.Forms.Label
    Public WithEvents lblStep1 As System.Windows.Forms.Label
    Public WithEvents sStart As System.Windows.Forms.Label
    Public WithEvents ButtonFinish As System.Windows.Forms.Button
    Public WithEvents sFinish As System.Windows.Forms.Label
    Public WithEvents lblStep3 As System.Windows.Forms.Label
    Public WithEvents lblStep2 As System.Windows.Forms.Label
    Public WithEvents Line2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Line1 As System.Windows.Forms.Label
    Public WithEvents sStep2 As System.Windows.Forms.Label
    Public WithEvents sStep1 As System.Windows.Forms.Label
    Public WithEvents sStep3 As System.Windows.Forms.Label
    Public WithEvents Line3 As System.Windows.Forms.Label
    Public WithEvents Shape1 As System.Windows.Forms.Label
    Public WithEvents sWhiteBackground As System.Windows.Forms.Label
End Class
