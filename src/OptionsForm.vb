' Lets the user view and edit the editor's saved settings and apply them to the running program.
' Load reloads My.Settings and copies each value into the controls. cmdSave_Click copies the
' controls back, updates the module-level globals the main screen reads, saves, and closes. The
' colour and font dialogs change the swatch controls and the NormalRichTextFont global, and only
' cmdSave_Click turns the swatches into settings. The form sets CompatibilityChange, ColorChange
' and CanceledOut but never reads them; CalledFromDebug must be set before the form loads, because
' only Load reads it.
Option Strict Off
Option Explicit On

Public Class OptionsForm
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' While True, colour clicks and the italics toggle are ignored. Load sets it while it fills the
    ''' controls, and clears it at its end, as Activated does on every activation.
    ''' </summary>
    Dim isLoading As Boolean
    ''' <summary>
    ''' Compatibility value read from the settings at Load. cmdSave_Click compares it with the value
    ''' derived from the radio buttons to decide whether compatibility changed.
    ''' </summary>
    Dim intOldCompatibility As Integer
    ''' <summary>
    ''' Set by a colour pick, a font pick, the italics toggle outside loading, or a change to either
    ''' case-conversion box. cmdSave_Click turns it into ColorChange; nothing ever clears it.
    ''' </summary>
    Dim myColorChanged As Boolean

    ''' <summary>
    ''' Set True only by cmdSave_Click, when the stored compatibility value differs from the one
    ''' being saved.
    ''' </summary>
    Private mCompatibilityChange As Boolean
    Public Property CompatibilityChange() As Boolean
        Get
            Return mCompatibilityChange
        End Get
        Set(ByVal Value As Boolean)
            mCompatibilityChange = Value
        End Set
    End Property


    ''' <summary>
    ''' Set True by cmdSave_Click after any colour, font, italics, conversion or compatibility
    ''' change, and by cmdUseDefaultColors_Click. The Default-colours path sets it even if the form
    ''' is later cancelled.
    ''' </summary>
    Private mColorChange As Boolean
    Public Property ColorChange() As Boolean
        Get
            Return mColorChange
        End Get
        Set(ByVal Value As Boolean)
            mColorChange = Value
        End Set
    End Property

    'F0616 -- Cancel Button Function added v4.6.1.6
    Private mCanceledOut As Boolean
    Public Property CanceledOut() As Boolean
        Get
            Return mCanceledOut
        End Get
        Set(ByVal Value As Boolean)
            mCanceledOut = Value
        End Set
    End Property

    'F0977 - 4.5.5 - Properly verifies KiXtart setting when launch from the Debug menu
    Private mCalledFromDebug As Boolean
    Public Property CalledFromDebug() As Boolean
        Get
            Return mCalledFromDebug
        End Get
        Set(ByVal Value As Boolean)
            mCalledFromDebug = Value
        End Set
    End Property

    ''' <summary>
    ''' Setting each control's Checked or Value here can raise its change handler, which is why
    ''' isLoading is raised first. The order of the steps matters. The settings are read before the
    ''' three interlocking handlers are called, so that those handlers see the loaded values. The
    ''' executable path is settled before DisplayVersion reads it.
    ''' </summary>
    Private Sub frmSettings_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '
        ' Options and Settings Form Load
        '
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        isLoading = True

        'Reloads the settings from the disk and overwrites anything in the object
        'This is so we make sure the object is exactly what is stored on the disk
        My.Settings.Reload()
        ' NumericUpDown throws ArgumentOutOfRangeException if a stored value lies outside its
        ' Minimum and Maximum. Option Strict Off lets the stored value convert implicitly to the
        ' Decimal Value.
        chkUseMultipleLinesforFindandReplace.Checked = My.Settings.GeneralFindMultipleLines
        Me.FindLinesNumericUpDown.Value = My.Settings.GeneralFindLinesToDisplay
        chkAlphabetizeLabels.Checked = My.Settings.GeneralAlphabatizeLables
        Me.MRUNumericUpDown.Value = My.Settings.GeneralMRUSize
        chkAddFavoritesToMRU.Checked = My.Settings.GeneralAddFavoritesToMRU
        chkSkipWizard.Checked = My.Settings.NewScriptSkipWizard
        chkUseFollowingAuthor.Checked = My.Settings.NewScriptUseAuthor
        txtDefaultName.Text = My.Settings.NewScriptAuthorName

        ' Script Wizard Default Options
        cbSOASCII.Checked = My.Settings.NewScriptASCII
        cbSOCaseSensitive.Checked = My.Settings.NewScriptCaseSensitive
        cbSODisableDebugging.Checked = My.Settings.NewScriptDisableDebugging
        cbSOExplicit.Checked = My.Settings.NewScriptExplicit
        cbSOHideCursor.Checked = My.Settings.NewScriptHideCursor
        cbSONoVarsInStrings.Checked = My.Settings.NewScriptNoVariablesInStrings
        cbSONoMacrosInStrings.Checked = My.Settings.NewScriptNoMacrosInStrings
        cbSOWrapAtEOL.Checked = My.Settings.NewScriptWrapAtEOL
        cbBreak.Checked = My.Settings.NewScriptBreak
        cbSOAssignVarSO.Checked = My.Settings.NewScriptAssignVarSO

        chkAutomaticallySaveChangesOnExit.Checked = My.Settings.AutoSaveOnExit
        chkAutosaveWhenOpeningAnotherFile.Checked = My.Settings.AutoSaveOnOpen
        Me.chkAutomaticallySaveChangesWhenDebugging.Checked = My.Settings.DebugAutoSaveOnDebug
        Me.chkUseTemporaryFiles.Checked = My.Settings.DebugUseTempFiles
        Me.chkClearDebugWindow.Checked = My.Settings.DebugClearInfo
        chkAutoConvertMacrosToUppercase.Checked = My.Settings.FormattingConvertMacros
        chkAutoConvertCommandsandFunctionsCase.Checked = My.Settings.FormattingConvertCommandsAndFunctions
        chkAutoNest.Checked = My.Settings.FormattingAutoNest
        ' This raises chkItalicizeComments_CheckedChanged whenever the state differs from the
        ' designer's. isLoading keeps that from counting as a colour change.
        chkItalicizeComments.Checked = My.Settings.FormattingItalicizeComments

        ' Any other stored string checks none of the three buttons here. On save, anything but the
        ' two space buttons is written back as "TAB".
        Select Case My.Settings.FormattingAutoNestAmount
            Case "TAB"
                rbIndentUseTab.Checked = True
            Case "2spaces"
                rbIndentUse2Spaces.Checked = True
            Case "4spaces"
                rbIndentUse4Spaces.Checked = True
        End Select

        chkHTMLFullHeader.Checked = My.Settings.HTMLExportFullHeader
        chkHTMLAddTitle.Checked = My.Settings.HTMLExportAddTitle
        chkHTMLUseDefaultFont.Checked = My.Settings.HTMLExportDefaultFontName
        chkHTMLUseDefaultFontSize.Checked = My.Settings.HTMLExportDefaultFontSize
        chkHTMLAddCR.Checked = My.Settings.HTMLExportAddCR
        chkHTMLExecuteAfterExport.Checked = My.Settings.HTMLExportExecuteAfterExport
        ConvertSpacesToNonBreakingCheckBox.Checked = My.Settings.ForceConversionOfSpacesInHTML

        ' Kept aside so that cmdSave_Click can tell whether the user changed compatibility.
        intOldCompatibility = My.Settings.Compatibility

        ' All three are cleared first, so that exactly one ends up checked whatever the designer
        ' set.
        optVersion363.Checked = False
        optVersion423.Checked = False
        optVersion466.Checked = False

        'Load Items
        Select Case intOldCompatibility
            Case 363
                optVersion363.Checked = True
            Case 423
                optVersion423.Checked = True
            ' Any value other than 363 or 423 selects the 466 option. For example, a stored 0
            ' loads as 466. Saving then stores 466, and because 0 differs from 466, the save
            ' counts as a compatibility change even if nothing was touched.
            Case Else
                optVersion466.Checked = True
        End Select

        'Load the colors and current font
        LoadColors()

        Call chkHTMLFullHeader_CheckedChanged(Me, New System.EventArgs())
        Call chkSkipWizard_CheckedChanged(Me, New System.EventArgs())
        Call chkUseMultipleLinesforFindandReplace_CheckedChanged(Me, New System.EventArgs())
        'DEBUG:
        'Kixtart Location
        txtKixtartLocation.Text = My.Settings.DebugKiXtartLocation
        ' A blank or missing stored path is replaced by the first executable found. The search
        ' goes in this order: WKix32.exe in windir, Kix32.exe in windir, Kix32.exe in the startup
        ' folder, then WKix32.exe there. If none exists, the stored text stays and DisplayVersion
        ' reports no version.
        If txtKixtartLocation.Text = "" Or My.Computer.FileSystem.FileExists(txtKixtartLocation.Text) = False Then
            If My.Computer.FileSystem.FileExists(Environ("windir") & "\WKix32.exe") Then
                txtKixtartLocation.Text = Environ("windir") & "\WKix32.exe"
            ElseIf My.Computer.FileSystem.FileExists(Environ("windir") & "\Kix32.exe") Then
                txtKixtartLocation.Text = Environ("windir") & "\Kix32.exe"
            ElseIf My.Computer.FileSystem.FileExists(Application.StartupPath & "\Kix32.exe") Then
                txtKixtartLocation.Text = Application.StartupPath & "\Kix32.exe"
            ElseIf My.Computer.FileSystem.FileExists(Application.StartupPath & "\WKix32.exe") Then
                txtKixtartLocation.Text = Application.StartupPath & "\WKix32.exe"
            End If
        End If
        ' Setting the path above may have blanked lblVersion through
        ' txtKixtartLocation_TextChanged. This call fills the label again and may show a mismatch
        ' warning during load.
        Call DisplayVersion()


        If mCalledFromDebug = True Then
            'Make the debug tab the foreground tab here -- Properly verifies KiXtart setting when launch from the Debug menu - v4.5.5
            GeneralFunctionsModule.myDebugInfo = myDebugInfo & "- Verifying KiXtart location with user..." & vbNewLine
            Me.OptionsTabControl.SelectedTab = Me.DebuggingTabPage
        Else
            Me.OptionsTabControl.SelectedTab = Me.GeneralTabPage
        End If
        ' Cleared only after every control is filled. From here on, colour clicks and the italics
        ' toggle count as user changes.
        isLoading = False

    End Sub


    ''' <summary>
    ''' Shared by the seven swatch click handlers. The text box's ForeColor is the value
    ''' cmdSave_Click later stores, and the label's BackColor mirrors it. The dialog opens on the
    ''' current colour. Cancelling it changes nothing and leaves myColorChanged as it was.
    ''' </summary>
    Private Sub ChangeColor(ByVal myTextbox As System.Windows.Forms.TextBox, ByVal myColorbox As System.Windows.Forms.Label)
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '
        ' Change Color of fonts
        '
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Dim ColorDialog As New ColorDialog
        If Not isLoading Then
            With ColorDialog
                .AnyColor = True
                .AllowFullOpen = True
                .Color = myTextbox.ForeColor
                .ShowHelp = True
                If .ShowDialog() = DialogResult.OK Then
                    myColorChanged = True
                    myTextbox.ForeColor = .Color
                    myColorbox.BackColor = .Color
                End If
            End With
        End If
    End Sub

    ''' <summary>
    ''' Activated follows Load when the form is shown, and it fires again each time the form regains
    ''' focus, for example after one of its own dialogs closes. Clearing the flag there again has no
    ''' effect once Load has finished.
    ''' </summary>
    Private Sub frmSettings_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        isLoading = False

    End Sub

    ''' <summary>
    ''' Fills the seven swatches from the g...Color globals, not from My.Settings. The font label
    ''' shows NormalRichTextFont as "name,size", for example "Courier New,10".
    ''' </summary>
    Private Sub LoadColors()
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '
        ' Load Color Choices
        '
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        txtCommentsColor.ForeColor = gCommentsColor
        txtCommentsColorBox.BackColor = gCommentsColor

        txtCommandsColor.ForeColor = gCommandsColor
        txtCommandsColorBox.BackColor = gCommandsColor

        txtFunctionsColor.ForeColor = gFunctionsColor
        txtFunctionsColorBox.BackColor = gFunctionsColor

        txtMacrosColor.ForeColor = gMacrosColor
        txtMacrosColorBox.BackColor = gMacrosColor

        txtVariablesColor.ForeColor = gVariablesColor
        txtVariablesColorBox.BackColor = gVariablesColor

        txtStringsColor.ForeColor = gStringsColor
        txtStringsColorBox.BackColor = gStringsColor

        txtOperatorsColor.ForeColor = gOperatorsColor
        txtOperatorsColorBox.BackColor = gOperatorsColor

        'Font Color
        lblCurrentFont.Font = NormalRichTextFont
        lblCurrentFont.Text = String.Format(My.Application.Culture, NormalRichTextFont.Name & "," & NormalRichTextFont.SizeInPoints.ToString())

    End Sub

    ''' <summary>
    ''' The chosen font replaces the global NormalRichTextFont at once, before any save. Cancelling
    ''' the form afterwards leaves the new font in that global. Only the font face, size and style
    ''' are taken, because effects and colour are hidden in the dialog.
    ''' </summary>
    Private Sub btnChangeFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeFont.Click
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '
        ' Change Default Fonts
        '
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Dim FontDialog As New FontDialog
        With FontDialog
            .ShowEffects = False
            .ShowColor = False
            .Font = NormalRichTextFont
            If .ShowDialog() = DialogResult.OK Then
                myColorChanged = True
                ' Rebuilt in points, so Size and SizeInPoints agree for the label text below.
                NormalRichTextFont = New Font(.Font.FontFamily, .Font.Size, .Font.Style, System.Drawing.GraphicsUnit.Point)
                lblCurrentFont.Font = New System.Drawing.Font(NormalRichTextFont.Name, NormalRichTextFont.Size, NormalRichTextFont.Style)
                lblCurrentFont.Text = NormalRichTextFont.Name() & "," & NormalRichTextFont.SizeInPoints
            End If
        End With
    End Sub

    ''' <summary>
    ''' With the wizard skipped, both author controls are locked. Otherwise the author checkbox is
    ''' unlocked, and that checkbox's own handler decides whether the name box is editable.
    ''' </summary>
    Private Sub chkSkipWizard_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSkipWizard.CheckedChanged
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '
        ' Updates interface to lock/unlock author fields
        '
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        If chkSkipWizard.Checked Then
            chkUseFollowingAuthor.Enabled = False
            txtDefaultName.Enabled = False
            txtDefaultName.BackColor = Me.BackColor
        Else
            chkUseFollowingAuthor.Enabled = True
            ' This may be overridden straight away by the call below, which greys the box again if
            ' the author checkbox is off.
            txtDefaultName.BackColor = System.Drawing.Color.White
            Call chkUseFollowingAuthor_CheckedChanged(chkUseFollowingAuthor, New System.EventArgs())
        End If
    End Sub

    ''' <summary>
    ''' The name box is editable only while the author checkbox is ticked. When it is locked, its
    ''' background takes the form's colour so that it looks disabled.
    ''' </summary>
    Private Sub chkUseFollowingAuthor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUseFollowingAuthor.CheckedChanged
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '
        ' Updates UI by locking/unlocking the proper textbox(s)
        '
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        txtDefaultName.Enabled = chkUseFollowingAuthor.Checked
        If txtDefaultName.Enabled Then
            txtDefaultName.BackColor = System.Drawing.Color.White
        Else
            txtDefaultName.BackColor = Me.BackColor
        End If
    End Sub

    Private Sub txtStringsColorBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtStringsColorBox.Click
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '
        ' Executes the changing of the color boxes
        '
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ChangeColor(txtStringsColor, txtStringsColorBox)

    End Sub

    Private Sub txtVariablesColorBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtVariablesColorBox.Click
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '
        ' Executes the changing of the color boxes
        '
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ChangeColor(txtVariablesColor, txtVariablesColorBox)

    End Sub

    Private Sub txtMacrosColorBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMacrosColorBox.Click
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '
        ' Executes the changing of the color boxes
        '
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ChangeColor(txtMacrosColor, txtMacrosColorBox)

    End Sub

    Private Sub txtFunctionsColorBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFunctionsColorBox.Click
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '
        ' Executes the changing of the color boxes
        '
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ChangeColor(txtFunctionsColor, txtFunctionsColorBox)

    End Sub

    Private Sub txtOperatorsColorBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOperatorsColorBox.Click
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '
        ' Executes the changing of the color boxes
        '
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ChangeColor(txtOperatorsColor, txtOperatorsColorBox)

    End Sub


    Private Sub txtCommandsColorBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCommandsColorBox.Click
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '
        ' Executes the changing of the color boxes
        '
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ChangeColor(txtCommandsColor, txtCommandsColorBox)

    End Sub

    Private Sub txtCommentsColorBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCommentsColorBox.Click
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '
        ' Executes the changing of the color boxes
        '
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ChangeColor(txtCommentsColor, txtCommentsColorBox)

    End Sub

    ''' <summary>
    ''' Globals are updated before the settings, so the main screen can use them without rereading
    ''' the settings. The change flags are worked out before Save, and Close comes last.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '
        ' Saves the settings and makes them global
        '
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        'First, set global settings used by the main screen so they take effect. The colouring
        ' schema reads the two conversion globals only when it is built, so a change of either
        ' counts as a colour change, which rebuilds it.
        If ConvertMacrosBoolean <> chkAutoConvertMacrosToUppercase.Checked OrElse ConvertCommandsAndFunctionsBoolean <> chkAutoConvertCommandsandFunctionsCase.Checked Then myColorChanged = True
        ConvertMacrosBoolean = chkAutoConvertMacrosToUppercase.Checked
        ConvertCommandsAndFunctionsBoolean = chkAutoConvertCommandsandFunctionsCase.Checked

        ' Nothing else depends on the previous value, so it is copied without comparison.
        AutoNestBoolean = chkAutoNest.Checked

        'Save compatibility changes
        If optVersion363.Checked Then
            CompatibilityVersionInteger = 363
        ElseIf optVersion423.Checked Then
            CompatibilityVersionInteger = 423
        Else
            CompatibilityVersionInteger = 466
        End If

        ' Save changes no matter what since we have already verified them
        Dim CompatibilityChangedBoolean As Boolean

        ' The right-hand side is the same global set just above. For example, it was loaded as 423
        ' and saved as 466, so the flag is set.
        If intOldCompatibility <> GeneralFunctionsModule.CompatibilityVersionInteger Then
            CompatibilityChangedBoolean = True
        End If

        My.Settings.GeneralFindMultipleLines = Me.chkUseMultipleLinesforFindandReplace.Checked
        My.Settings.GeneralFindLinesToDisplay = Me.FindLinesNumericUpDown.Value
        My.Settings.GeneralAlphabatizeLables = Me.chkAlphabetizeLabels.Checked
        My.Settings.GeneralMRUSize = Me.MRUNumericUpDown.Value
        My.Settings.GeneralAddFavoritesToMRU = Me.chkAddFavoritesToMRU.Checked
        My.Settings.NewScriptSkipWizard = Me.chkSkipWizard.Checked
        My.Settings.NewScriptUseAuthor = Me.chkUseFollowingAuthor.Checked
        ' A blank or all-space author name is stored as "(None)", and the text box is rewritten to
        ' match.
        If Trim(txtDefaultName.Text) = "" Then txtDefaultName.Text = "(None)"
        My.Settings.NewScriptAuthorName = Trim(txtDefaultName.Text)
        My.Settings.NewScriptASCII = Me.cbSOASCII.Checked
        My.Settings.NewScriptCaseSensitive = Me.cbSOCaseSensitive.Checked
        My.Settings.NewScriptDisableDebugging = Me.cbSODisableDebugging.Checked
        My.Settings.NewScriptExplicit = Me.cbSOExplicit.Checked
        My.Settings.NewScriptHideCursor = Me.cbSOHideCursor.Checked
        My.Settings.NewScriptNoMacrosInStrings = Me.cbSONoMacrosInStrings.Checked
        My.Settings.NewScriptNoVariablesInStrings = Me.cbSONoVarsInStrings.Checked
        My.Settings.NewScriptWrapAtEOL = Me.cbSOWrapAtEOL.Checked
        My.Settings.NewScriptBreak = Me.cbBreak.Checked
        My.Settings.NewScriptAssignVarSO = Me.cbSOAssignVarSO.Checked
        My.Settings.AutoSaveOnExit = chkAutomaticallySaveChangesOnExit.Checked
        My.Settings.AutoSaveOnOpen = chkAutosaveWhenOpeningAnotherFile.Checked
        My.Settings.Compatibility = CompatibilityVersionInteger
        My.Settings.DebugAutoSaveOnDebug = Me.chkAutomaticallySaveChangesWhenDebugging.Checked
        My.Settings.DebugUseTempFiles = Me.chkUseTemporaryFiles.Checked
        My.Settings.DebugClearInfo = Me.chkClearDebugWindow.Checked
        My.Settings.DebugKiXtartLocation = Trim(Me.txtKixtartLocation.Text)
        My.Settings.FormattingConvertMacros = Me.chkAutoConvertMacrosToUppercase.Checked
        My.Settings.FormattingConvertCommandsAndFunctions = Me.chkAutoConvertCommandsandFunctionsCase.Checked
        My.Settings.FormattingAutoNest = Me.chkAutoNest.Checked

        ' The setting keyword and the indent string written to IndentCharacterString are chosen
        ' together, so they always agree. For example, the 4-space button gives "4spaces" and four
        ' spaces.
        If Me.rbIndentUse2Spaces.Checked Then
            My.Settings.FormattingAutoNestAmount = "2spaces"
            IndentCharacterString = "  "
        ElseIf Me.rbIndentUse4Spaces.Checked Then
            My.Settings.FormattingAutoNestAmount = "4spaces"
            IndentCharacterString = "    "
        Else
            My.Settings.FormattingAutoNestAmount = "TAB"
            IndentCharacterString = vbTab
        End If

        ' The colours are taken from the swatch text boxes, which ChangeColor and LoadColors keep
        ' in step with the labels.
        My.Settings.ColorComments = Me.txtCommentsColor.ForeColor
        My.Settings.ColorCommands = Me.txtCommandsColor.ForeColor
        My.Settings.ColorFunctions = Me.txtFunctionsColor.ForeColor
        My.Settings.ColorMacros = Me.txtMacrosColor.ForeColor
        My.Settings.ColorOperators = Me.txtOperatorsColor.ForeColor
        My.Settings.ColorStrings = Me.txtStringsColor.ForeColor
        My.Settings.ColorVariables = Me.txtVariablesColor.ForeColor
        My.Settings.FormattingItalicizeComments = Me.chkItalicizeComments.Checked
        My.Settings.GeneralFont = NormalRichTextFont
        My.Settings.HTMLExportFullHeader = Me.chkHTMLFullHeader.Checked
        My.Settings.HTMLExportAddTitle = Me.chkHTMLAddTitle.Checked
        My.Settings.HTMLExportDefaultFontName = Me.chkHTMLUseDefaultFont.Checked
        My.Settings.HTMLExportDefaultFontSize = Me.chkHTMLUseDefaultFontSize.Checked
        My.Settings.HTMLExportAddCR = Me.chkHTMLAddCR.Checked
        My.Settings.HTMLExportExecuteAfterExport = Me.chkHTMLExecuteAfterExport.Checked
        My.Settings.ForceConversionOfSpacesInHTML = Me.ConvertSpacesToNonBreakingCheckBox.Checked

        ' A compatibility change also raises ColorChange. Otherwise ColorChange is raised only by
        ' myColorChanged. Neither property is ever reset to False here.
        If CompatibilityChangedBoolean Then
            Me.CompatibilityChange = True
            Me.ColorChange = True
        ElseIf myColorChanged Then
            Me.ColorChange = True
        End If


        My.Settings.Save()

        Me.Close()
    End Sub

    ''' <summary>
    ''' Writes the declared default colours into My.Settings without calling Save. They persist only
    ''' if the form is later saved, or if the settings are saved somewhere else. ColorChange is
    ''' raised either way.
    ''' </summary>
    Private Sub cmdUseDefaultColors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdUseDefaultColors.Click
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '
        ' Sets the colors to the defaults
        '
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        My.Settings.ColorCommands = DefaultColor("ColorCommands")
        My.Settings.ColorComments = DefaultColor("ColorComments")
        My.Settings.ColorFunctions = DefaultColor("ColorFunctions")
        My.Settings.ColorMacros = DefaultColor("ColorMacros")
        My.Settings.ColorOperators = DefaultColor("ColorOperators")
        My.Settings.ColorStrings = DefaultColor("ColorStrings")
        My.Settings.ColorVariables = DefaultColor("ColorVariables")

        'Set global Color Change protection so colors sets on startup 
        Me.ColorChange = True
        ' LoadColors runs after SetupColorCoding, and it reads the g...Color globals, not the
        ' settings just written.
        SetupColorCoding()
        LoadColors()

    End Sub

    ''' <summary>
    ''' The default that MySettings declares for a colour setting, not its current value.
    ''' </summary>
    Private Shared Function DefaultColor(ByVal settingName As String) As Color
        ' DefaultValue is the declared default as an Object. Option Strict Off lets it pass as the
        ' String argument and lets the converted Object return as a Color. The invariant parse
        ' accepts forms such as a colour name or "R, G, B".
        Return New ColorConverter().ConvertFromInvariantString(My.Settings.Properties(settingName).DefaultValue)
    End Function

    ''' <summary>
    ''' Only a Yes answer acts. It clears every setting to its declared default, saves, raises
    ''' RestoreToDefaultsBoolean, and closes without setting CanceledOut or ColorChange.
    ''' </summary>
    Private Sub cmdResetSettingsToDefaults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdResetSettingsToDefaults.Click
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '
        ' Resets the settings in the registry to default
        '
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        If MsgBox("This will delete all program settings in the registry including file associations, colors, font selections, and window positions.  Are you sure you want to do this?", MsgBoxStyle.YesNo, "Restore Defaults?") = MsgBoxResult.Yes Then
            My.Settings.Reset()
            MsgBox("Settings reset to defaults.  Please restart Kixtarter to complete this process.", MsgBoxStyle.OkOnly, "Done!")
            GeneralFunctionsModule.RestoreToDefaultsBoolean = True
            My.Settings.Save()

            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Only sets CanceledOut and closes. Settings are untouched, but a font pick or Default-colours
    ''' click made earlier has already changed globals.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '
        ' If forms is closed... don't save
        '
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        'F0616 -- Cancel Button Function added v4.6.1.6
        Me.CanceledOut = True
        Me.Close()

    End Sub

    ''' <summary>
    ''' The line-count box is editable only when multi-line find is ticked. Its value is still saved
    ''' either way.
    ''' </summary>
    Private Sub chkUseMultipleLinesforFindandReplace_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUseMultipleLinesforFindandReplace.CheckedChanged
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '
        ' Disables the numeric up down when using a single line find
        '
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        FindLinesNumericUpDown.Enabled = chkUseMultipleLinesforFindandReplace.Checked
    End Sub

    ''' <summary>
    ''' Ignored while isLoading is True, so filling the checkbox in Load is not taken as a user
    ''' change.
    ''' </summary>
    Private Sub chkItalicizeComments_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkItalicizeComments.CheckedChanged

        'FR0089: Changes font comments to italic; changes to this setting weren't saving when the Save button was clicked.  Fixed - v4.6.4
        If isLoading = False Then
            myColorChanged = True
        End If

    End Sub

    ''' <summary>
    ''' Unchecking the full header also clears "add title", so a title is never saved as on without
    ''' a full header.
    ''' </summary>
    Private Sub chkHTMLFullHeader_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkHTMLFullHeader.CheckedChanged
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '
        ' Turns the title color switch on or off based on full header setting
        '
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        If chkHTMLFullHeader.Checked Then
            chkHTMLAddTitle.Enabled = True
        Else
            chkHTMLAddTitle.Enabled = False
            chkHTMLAddTitle.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' The ShowDialog result is not checked. On cancel, FileName keeps the starting path, which was
    ''' set only if that file existed, so the text stays the same. DisplayVersion runs in every
    ''' case.
    ''' </summary>
    Private Sub cmdBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBrowse.Click
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '
        ' Debug options
        '
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Dim KiXtartOpenFileDialog As System.Windows.Forms.OpenFileDialog
        KiXtartOpenFileDialog = New OpenFileDialog
        If My.Computer.FileSystem.FileExists(txtKixtartLocation.Text) Then
            KiXtartOpenFileDialog.FileName = txtKixtartLocation.Text
        Else
            KiXtartOpenFileDialog.FileName = ""
        End If
        KiXtartOpenFileDialog.Filter = "Executables (*.exe)|*.exe|All files (*.*)|*.*"
        KiXtartOpenFileDialog.Title = "Select KiXtart Executable..."
        KiXtartOpenFileDialog.ShowDialog()

        If My.Computer.FileSystem.FileExists(KiXtartOpenFileDialog.FileName) Then
            txtKixtartLocation.Text = KiXtartOpenFileDialog.FileName
        End If
        KiXtartOpenFileDialog = Nothing
        Call DisplayVersion()

    End Sub

    Private Sub DisplayVersion()

        Dim myFileVersionInfo As System.Diagnostics.FileVersionInfo

        If My.Computer.FileSystem.FileExists(Trim(txtKixtartLocation.Text)) Then

            myFileVersionInfo = System.Diagnostics.FileVersionInfo.GetVersionInfo(Trim(txtKixtartLocation.Text))
            lblVersion.Text = Replace(myFileVersionInfo.FileVersion, ", ", ".")

            If lblVersion.Text = "" Then
                MsgBox("Warning: Version information could not be retrieved from the file you selected.  Please make sure you selected a valid KiXtart executable.", MsgBoxStyle.Exclamation, "Version Missing.")
            ElseIf Mid(lblVersion.Text, 1, 1) <> Mid(CompatibilityVersionInteger, 1, 1) Then
                MsgBox("Warning: The version of Kixtart you selected is different from the compatibility you set in the Settings screen.  Please verify the correct version of KiXtart is selected or that the settings are correct.", MsgBoxStyle.Exclamation, "Version Mismatch")

            End If

        End If

        ' Also reached when the path does not exist. Because txtKixtartLocation_TextChanged blanks
        ' the label on each edit, an edited path that is missing ends here with this message.
        If lblVersion.Text = "" Then lblVersion.Text = "No version found or invalid file."
    End Sub


    ''' <summary>
    ''' Clears the version shown for the previous path. Only DisplayVersion fills it again, from
    ''' Load and cmdBrowse_Click.
    ''' </summary>
    Private Sub txtKixtartLocation_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtKixtartLocation.TextChanged

        lblVersion.Text = ""

    End Sub

    ''' <summary>
    ''' The indent radio buttons are usable only while auto-nest is ticked. This runs only when the
    ''' checked state actually changes.
    ''' </summary>
    Private Sub chkAutoNest_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAutoNest.CheckedChanged
        Me.rbIndentUseTab.Enabled = Me.chkAutoNest.Checked
        Me.rbIndentUse2Spaces.Enabled = Me.chkAutoNest.Checked
        Me.rbIndentUse4Spaces.Enabled = Me.chkAutoNest.Checked
    End Sub

End Class
