Option Strict On
Option Explicit On


Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "16.3.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(sender As Global.System.Object, e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                
#If _MyType = "WindowsForms" Then
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Blue")>  _
        Public Property ColorCommands() As Global.System.Drawing.Color
            Get
                Return CType(Me("ColorCommands"),Global.System.Drawing.Color)
            End Get
            Set
                Me("ColorCommands") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Green")>  _
        Public Property ColorComments() As Global.System.Drawing.Color
            Get
                Return CType(Me("ColorComments"),Global.System.Drawing.Color)
            End Get
            Set
                Me("ColorComments") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Fuchsia")>  _
        Public Property ColorFunctions() As Global.System.Drawing.Color
            Get
                Return CType(Me("ColorFunctions"),Global.System.Drawing.Color)
            End Get
            Set
                Me("ColorFunctions") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Navy")>  _
        Public Property ColorMacros() As Global.System.Drawing.Color
            Get
                Return CType(Me("ColorMacros"),Global.System.Drawing.Color)
            End Get
            Set
                Me("ColorMacros") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("64, 0, 0")>  _
        Public Property ColorOperators() As Global.System.Drawing.Color
            Get
                Return CType(Me("ColorOperators"),Global.System.Drawing.Color)
            End Get
            Set
                Me("ColorOperators") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("192, 0, 192")>  _
        Public Property ColorStrings() As Global.System.Drawing.Color
            Get
                Return CType(Me("ColorStrings"),Global.System.Drawing.Color)
            End Get
            Set
                Me("ColorStrings") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("192, 0, 0")>  _
        Public Property ColorVariables() As Global.System.Drawing.Color
            Get
                Return CType(Me("ColorVariables"),Global.System.Drawing.Color)
            End Get
            Set
                Me("ColorVariables") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DebugAutoSaveOnDebug() As Boolean
            Get
                Return CType(Me("DebugAutoSaveOnDebug"),Boolean)
            End Get
            Set
                Me("DebugAutoSaveOnDebug") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DebugClearInfo() As Boolean
            Get
                Return CType(Me("DebugClearInfo"),Boolean)
            End Get
            Set
                Me("DebugClearInfo") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DebugFSwitch() As Boolean
            Get
                Return CType(Me("DebugFSwitch"),Boolean)
            End Get
            Set
                Me("DebugFSwitch") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DebugISwitch() As Boolean
            Get
                Return CType(Me("DebugISwitch"),Boolean)
            End Get
            Set
                Me("DebugISwitch") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("c:\Windows\WKix32.exe")>  _
        Public Property DebugKiXtartLocation() As String
            Get
                Return CType(Me("DebugKiXtartLocation"),String)
            End Get
            Set
                Me("DebugKiXtartLocation") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property DebugUseTempFiles() As Boolean
            Get
                Return CType(Me("DebugUseTempFiles"),Boolean)
            End Get
            Set
                Me("DebugUseTempFiles") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DebugUSwitch() As Boolean
            Get
                Return CType(Me("DebugUSwitch"),Boolean)
            End Get
            Set
                Me("DebugUSwitch") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AutoSaveOnExit() As Boolean
            Get
                Return CType(Me("AutoSaveOnExit"),Boolean)
            End Get
            Set
                Me("AutoSaveOnExit") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property AutoSaveOnOpen() As Boolean
            Get
                Return CType(Me("AutoSaveOnOpen"),Boolean)
            End Get
            Set
                Me("AutoSaveOnOpen") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("466")>  _
        Public Property Compatibility() As Integer
            Get
                Return CType(Me("Compatibility"),Integer)
            End Get
            Set
                Me("Compatibility") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property KIXExtension() As Boolean
            Get
                Return CType(Me("KIXExtension"),Boolean)
            End Get
            Set
                Me("KIXExtension") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property KXSExtension() As Boolean
            Get
                Return CType(Me("KXSExtension"),Boolean)
            End Get
            Set
                Me("KXSExtension") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property KXFExtension() As Boolean
            Get
                Return CType(Me("KXFExtension"),Boolean)
            End Get
            Set
                Me("KXFExtension") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property SCRExtension() As Boolean
            Get
                Return CType(Me("SCRExtension"),Boolean)
            End Get
            Set
                Me("SCRExtension") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property UDFExtension() As Boolean
            Get
                Return CType(Me("UDFExtension"),Boolean)
            End Get
            Set
                Me("UDFExtension") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Lucida Console, 9.75pt")>  _
        Public Property GeneralFont() As Global.System.Drawing.Font
            Get
                Return CType(Me("GeneralFont"),Global.System.Drawing.Font)
            End Get
            Set
                Me("GeneralFont") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property FormattingAutoNest() As Boolean
            Get
                Return CType(Me("FormattingAutoNest"),Boolean)
            End Get
            Set
                Me("FormattingAutoNest") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property FormattingConvertCommandsAndFunctions() As Boolean
            Get
                Return CType(Me("FormattingConvertCommandsAndFunctions"),Boolean)
            End Get
            Set
                Me("FormattingConvertCommandsAndFunctions") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property FormattingConvertMacros() As Boolean
            Get
                Return CType(Me("FormattingConvertMacros"),Boolean)
            End Get
            Set
                Me("FormattingConvertMacros") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property FormattingItalicizeComments() As Boolean
            Get
                Return CType(Me("FormattingItalicizeComments"),Boolean)
            End Get
            Set
                Me("FormattingItalicizeComments") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property GeneralAddFavoritesToMRU() As Boolean
            Get
                Return CType(Me("GeneralAddFavoritesToMRU"),Boolean)
            End Get
            Set
                Me("GeneralAddFavoritesToMRU") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property GeneralAlphabatizeLables() As Boolean
            Get
                Return CType(Me("GeneralAlphabatizeLables"),Boolean)
            End Get
            Set
                Me("GeneralAlphabatizeLables") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property GeneralFindMultipleLines() As Boolean
            Get
                Return CType(Me("GeneralFindMultipleLines"),Boolean)
            End Get
            Set
                Me("GeneralFindMultipleLines") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("500")>  _
        Public Property GeneralMainFormHeight() As Integer
            Get
                Return CType(Me("GeneralMainFormHeight"),Integer)
            End Get
            Set
                Me("GeneralMainFormHeight") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("750")>  _
        Public Property GeneralMainFormWidth() As Integer
            Get
                Return CType(Me("GeneralMainFormWidth"),Integer)
            End Get
            Set
                Me("GeneralMainFormWidth") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property GeneralLineNumbering() As Boolean
            Get
                Return CType(Me("GeneralLineNumbering"),Boolean)
            End Get
            Set
                Me("GeneralLineNumbering") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property GeneralShowTipsAtStartup() As Boolean
            Get
                Return CType(Me("GeneralShowTipsAtStartup"),Boolean)
            End Get
            Set
                Me("GeneralShowTipsAtStartup") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property GeneralWordWrap() As Boolean
            Get
                Return CType(Me("GeneralWordWrap"),Boolean)
            End Get
            Set
                Me("GeneralWordWrap") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property HTMLExportAddTitle() As Boolean
            Get
                Return CType(Me("HTMLExportAddTitle"),Boolean)
            End Get
            Set
                Me("HTMLExportAddTitle") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property HTMLExportExecuteAfterExport() As Boolean
            Get
                Return CType(Me("HTMLExportExecuteAfterExport"),Boolean)
            End Get
            Set
                Me("HTMLExportExecuteAfterExport") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property HTMLExportFullHeader() As Boolean
            Get
                Return CType(Me("HTMLExportFullHeader"),Boolean)
            End Get
            Set
                Me("HTMLExportFullHeader") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property HTMLExportAddCR() As Boolean
            Get
                Return CType(Me("HTMLExportAddCR"),Boolean)
            End Get
            Set
                Me("HTMLExportAddCR") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property HTMLExportDefaultFontName() As Boolean
            Get
                Return CType(Me("HTMLExportDefaultFontName"),Boolean)
            End Get
            Set
                Me("HTMLExportDefaultFontName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property HTMLExportDefaultFontSize() As Boolean
            Get
                Return CType(Me("HTMLExportDefaultFontSize"),Boolean)
            End Get
            Set
                Me("HTMLExportDefaultFontSize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property NewScriptASCII() As Boolean
            Get
                Return CType(Me("NewScriptASCII"),Boolean)
            End Get
            Set
                Me("NewScriptASCII") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property NewScriptAssignVarSO() As Boolean
            Get
                Return CType(Me("NewScriptAssignVarSO"),Boolean)
            End Get
            Set
                Me("NewScriptAssignVarSO") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property NewScriptBreak() As Boolean
            Get
                Return CType(Me("NewScriptBreak"),Boolean)
            End Get
            Set
                Me("NewScriptBreak") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property NewScriptCaseSensitive() As Boolean
            Get
                Return CType(Me("NewScriptCaseSensitive"),Boolean)
            End Get
            Set
                Me("NewScriptCaseSensitive") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property NewScriptDisableDebugging() As Boolean
            Get
                Return CType(Me("NewScriptDisableDebugging"),Boolean)
            End Get
            Set
                Me("NewScriptDisableDebugging") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property NewScriptExplicit() As Boolean
            Get
                Return CType(Me("NewScriptExplicit"),Boolean)
            End Get
            Set
                Me("NewScriptExplicit") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property NewScriptHideCursor() As Boolean
            Get
                Return CType(Me("NewScriptHideCursor"),Boolean)
            End Get
            Set
                Me("NewScriptHideCursor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property NewScriptNoMacrosInStrings() As Boolean
            Get
                Return CType(Me("NewScriptNoMacrosInStrings"),Boolean)
            End Get
            Set
                Me("NewScriptNoMacrosInStrings") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("True")>  _
        Public Property NewScriptNoVariablesInStrings() As Boolean
            Get
                Return CType(Me("NewScriptNoVariablesInStrings"),Boolean)
            End Get
            Set
                Me("NewScriptNoVariablesInStrings") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property NewScriptAuthorName() As String
            Get
                Return CType(Me("NewScriptAuthorName"),String)
            End Get
            Set
                Me("NewScriptAuthorName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property NewScriptSkipWizard() As Boolean
            Get
                Return CType(Me("NewScriptSkipWizard"),Boolean)
            End Get
            Set
                Me("NewScriptSkipWizard") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property NewScriptUseAuthor() As Boolean
            Get
                Return CType(Me("NewScriptUseAuthor"),Boolean)
            End Get
            Set
                Me("NewScriptUseAuthor") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property NewScriptWrapAtEOL() As Boolean
            Get
                Return CType(Me("NewScriptWrapAtEOL"),Boolean)
            End Get
            Set
                Me("NewScriptWrapAtEOL") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PathsFavorites() As String
            Get
                Return CType(Me("PathsFavorites"),String)
            End Get
            Set
                Me("PathsFavorites") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PathsLastOpened() As String
            Get
                Return CType(Me("PathsLastOpened"),String)
            End Get
            Set
                Me("PathsLastOpened") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute(".kix")>  _
        Public Property PathsLastOpenedEXT() As String
            Get
                Return CType(Me("PathsLastOpenedEXT"),String)
            End Get
            Set
                Me("PathsLastOpenedEXT") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PathsLastSaved() As String
            Get
                Return CType(Me("PathsLastSaved"),String)
            End Get
            Set
                Me("PathsLastSaved") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property Version() As String
            Get
                Return CType(Me("Version"),String)
            End Get
            Set
                Me("Version") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("3")>  _
        Public Property GeneralFindLinesToDisplay() As Decimal
            Get
                Return CType(Me("GeneralFindLinesToDisplay"),Decimal)
            End Get
            Set
                Me("GeneralFindLinesToDisplay") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("4")>  _
        Public Property GeneralMRUSize() As Decimal
            Get
                Return CType(Me("GeneralMRUSize"),Decimal)
            End Get
            Set
                Me("GeneralMRUSize") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrevAssociationKIX() As String
            Get
                Return CType(Me("PrevAssociationKIX"),String)
            End Get
            Set
                Me("PrevAssociationKIX") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrevAssociationKXS() As String
            Get
                Return CType(Me("PrevAssociationKXS"),String)
            End Get
            Set
                Me("PrevAssociationKXS") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrevAssociationKXF() As String
            Get
                Return CType(Me("PrevAssociationKXF"),String)
            End Get
            Set
                Me("PrevAssociationKXF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrevAssociationSCR() As String
            Get
                Return CType(Me("PrevAssociationSCR"),String)
            End Get
            Set
                Me("PrevAssociationSCR") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property PrevAssociationUDF() As String
            Get
                Return CType(Me("PrevAssociationUDF"),String)
            End Get
            Set
                Me("PrevAssociationUDF") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("TAB")>  _
        Public Property FormattingAutoNestAmount() As String
            Get
                Return CType(Me("FormattingAutoNestAmount"),String)
            End Get
            Set
                Me("FormattingAutoNestAmount") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("Normal")>  _
        Public Property GeneralWindowState() As Global.System.Windows.Forms.FormWindowState
            Get
                Return CType(Me("GeneralWindowState"),Global.System.Windows.Forms.FormWindowState)
            End Get
            Set
                Me("GeneralWindowState") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property DebugLastTempFileName() As String
            Get
                Return CType(Me("DebugLastTempFileName"),String)
            End Get
            Set
                Me("DebugLastTempFileName") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MRU0() As String
            Get
                Return CType(Me("MRU0"),String)
            End Get
            Set
                Me("MRU0") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MRU1() As String
            Get
                Return CType(Me("MRU1"),String)
            End Get
            Set
                Me("MRU1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MRU2() As String
            Get
                Return CType(Me("MRU2"),String)
            End Get
            Set
                Me("MRU2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MRU3() As String
            Get
                Return CType(Me("MRU3"),String)
            End Get
            Set
                Me("MRU3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MRU4() As String
            Get
                Return CType(Me("MRU4"),String)
            End Get
            Set
                Me("MRU4") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MRU5() As String
            Get
                Return CType(Me("MRU5"),String)
            End Get
            Set
                Me("MRU5") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MRU6() As String
            Get
                Return CType(Me("MRU6"),String)
            End Get
            Set
                Me("MRU6") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MRU7() As String
            Get
                Return CType(Me("MRU7"),String)
            End Get
            Set
                Me("MRU7") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MRU8() As String
            Get
                Return CType(Me("MRU8"),String)
            End Get
            Set
                Me("MRU8") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MRU9() As String
            Get
                Return CType(Me("MRU9"),String)
            End Get
            Set
                Me("MRU9") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MRU10() As String
            Get
                Return CType(Me("MRU10"),String)
            End Get
            Set
                Me("MRU10") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MRU11() As String
            Get
                Return CType(Me("MRU11"),String)
            End Get
            Set
                Me("MRU11") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MRU12() As String
            Get
                Return CType(Me("MRU12"),String)
            End Get
            Set
                Me("MRU12") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MRU13() As String
            Get
                Return CType(Me("MRU13"),String)
            End Get
            Set
                Me("MRU13") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MRU14() As String
            Get
                Return CType(Me("MRU14"),String)
            End Get
            Set
                Me("MRU14") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property MRU15() As String
            Get
                Return CType(Me("MRU15"),String)
            End Get
            Set
                Me("MRU15") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property ForceConversionOfSpacesInHTML() As Boolean
            Get
                Return CType(Me("ForceConversionOfSpacesInHTML"),Boolean)
            End Get
            Set
                Me("ForceConversionOfSpacesInHTML") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property TimesProgramRun() As Integer
            Get
                Return CType(Me("TimesProgramRun"),Integer)
            End Get
            Set
                Me("TimesProgramRun") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property DonateLinkClicked() As Boolean
            Get
                Return CType(Me("DonateLinkClicked"),Boolean)
            End Get
            Set
                Me("DonateLinkClicked") = value
            End Set
        End Property
    End Class
End Namespace
Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.Kixtarter.My.MySettings
            Get
                Return Global.Kixtarter.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
