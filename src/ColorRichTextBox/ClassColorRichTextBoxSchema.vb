' Holds the word lists, markers, colours and fonts used to colour a script language in a rich text
' box. From them it derives the regular-expression patterns, lower-case lookup lists and native
' character-format structures that a highlighter reads through the read-only properties.
' Construction picks a schema type, and that setter runs ChangeSchema to load the type's word
' lists and the program-wide default colours and fonts. ChangeSchema then ends with PrepareSchema,
' which rebuilds every derived value. Setting a word list or marker rebuilds everything through
' PrepareSchema, while setting a colour or font rebuilds only the matching format through
' PrepareCharFormats. After ChangeSchema, every font slot holds the shared normal font, except
' that the line-comment slot may hold an italic copy the schema owns and disposes.
Imports System.Runtime.InteropServices

Namespace ColorRichTextBox
''' <summary>
''' Serialisation writes only the word lists, markers, colours, fonts, flags and schema type. The
''' NonSerialized fields are all derived, so after deserialisation PrepareSchema must run before any
''' pattern, lookup list or format is read.
''' </summary>
<Serializable()>
Public Class ClassColorRichTextBoxSchema
    Implements IDisposable
    ''' <summary>
    ''' Selects which word lists ChangeSchema loads. The constructor maps a compatibility setting of
    ''' 466 to FourSixtySix, 423 to FourTwentyThree, and any other value to ThreeSixtyThree.
    ''' </summary>
    Public Enum ENColorSchemaType
        ThreeSixtyThree = 0
        FourTwentyThree = 1
        FourSixtySix = 2
    End Enum

    ''' <summary>
    ''' PrepareSchema puts this between the escaped words to make one regex alternation, and its
    ''' length is what gets trimmed off the end after the loop.
    ''' </summary>
    Private Const SCHEMA_Commands_SEPARATOR As String = "|"
    Private Const SCHEMA_Functions_SEPARATOR As String = "|"
    Private Const SCHEMA_Macros_SEPARATOR As String = "|"

    ''' <summary>
    ''' Raw word lists, split from comma-separated literals by ChangeSchema or assigned through the
    ''' properties; each word becomes one alternative in a pattern and one key in a sorted list.
    ''' </summary>
    Private m_aCommands() As String
    Private m_aFunctions() As String
    Private m_aMacros() As String

    ''' <summary>
    ''' Single markers that open a comment, a variable or a label; an empty value leaves the
    ''' matching pattern empty.
    ''' </summary>
    Private m_sLineComment As String
    Private m_sVariables As String
    Private m_sLabels As String
    Private m_sOperators As String

    ''' <summary>
    ''' One colour per token kind; each is paired with the font of the same kind when
    ''' PrepareCharFormats builds that kind's format.
    ''' </summary>
    Private m_cNormalColor As Color
    Private m_cCommandColor As Color
    Private m_cFunctionColor As Color
    Private m_cVariablesColor As Color
    Private m_cLabelsColor As Color
    Private m_cOperatorsColor As Color
    Private m_cLineCommentColor As Color
    Private m_cStringColor As Color
    Private m_cMacrosColor As Color
    ''' <summary>
    ''' These flags are only stored and returned in this class; no pattern or format depends on
    ''' them.
    ''' </summary>
    Private m_bFormatCommand As Boolean
    Private m_bFormatFunction As Boolean
    Private m_bFormatMacros As Boolean


    ''' <summary>
    ''' One font per token kind. After ChangeSchema all of these refer to the same shared normal
    ''' font, apart from the line-comment font when comments are italicised.
    ''' </summary>
    Private m_fNormalFont As Font
    Private m_fCommandsFont As Font
    Private m_fFunctionsFont As Font
    Private m_fVariablesFont As Font
    Private m_fLabelsFont As Font
    Private m_fOperatorsFont As Font
    Private m_fLineCommentFont As Font
    Private m_fStringFont As Font
    Private m_fMacrosFont As Font

    Private m_ColorSchemaType As ENColorSchemaType

    ''' <summary>
    ''' Patterns built by PrepareSchema. The word and marker patterns stay empty for a kind whose
    ''' list is null or empty or whose marker is empty.
    ''' </summary>
    <NonSerialized()> Private m_sRegexPatternCommand As String
    <NonSerialized()> Private m_sRegexPatternFunction As String
    <NonSerialized()> Private m_sRegexPatternVariables As String
    <NonSerialized()> Private m_sRegexPatternLabels As String
    <NonSerialized()> Private m_sRegexPatternOperators As String
    <NonSerialized()> Private m_sRegexPatternLineComment As String
    <NonSerialized()> Private m_sRegexPatternMacros As String

    <NonSerialized()> Private m_sRegexPatternDQuoteString As String
    <NonSerialized()> Private m_sRegexPatternSQuoteString As String

    ''' <summary>
    ''' Keyed by the lower-cased word, with the word as listed as the value, so text found in any
    ''' letter case can be mapped back to the listed spelling.
    ''' </summary>
    <NonSerialized()> Private m_slCommands As New SortedList
    <NonSerialized()> Private m_slFunctions As New SortedList
    <NonSerialized()> Private m_slMacros As New SortedList

    ''' <summary>
    ''' Native format blocks; PrepareCharFormats replaces each with a new one whenever its colour or
    ''' font changes, and PrepareSchema replaces all of them.
    ''' </summary>
    <NonSerialized()> Private m_cfNormalText As CharacterFormat
    <NonSerialized()> Private m_cfCommands As CharacterFormat
    <NonSerialized()> Private m_cfFunctions As CharacterFormat
    <NonSerialized()> Private m_cfVariables As CharacterFormat
    <NonSerialized()> Private m_cfLabels As CharacterFormat
    <NonSerialized()> Private m_cfOperators As CharacterFormat
    <NonSerialized()> Private m_cfMacros As CharacterFormat

    <NonSerialized()> Private m_cfLineComment As CharacterFormat

    <NonSerialized()> Private m_cfString As CharacterFormat


    ''' <summary>
    ''' Disposes the owned line-comment font and suppresses finalisation; the class declares no
    ''' finaliser of its own.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Me.Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

    ''' <summary>
    ''' Of the fonts, only the line-comment font is disposed here, and only where it is not the
    ''' normal font, which every other slot and the rest of the program share.
    ''' </summary>
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Me.m_fLineCommentFont IsNot Me.m_fNormalFont Then
            Me.m_fLineCommentFont.Dispose()
        End If
    End Sub


    ''' <summary>
    ''' Assigning the ColorSchemaType property rather than the field is what loads the lists,
    ''' colours and fonts and runs PrepareSchema, so a new schema is fully prepared on return.
    ''' </summary>
    Public Sub New()
        If CompatibilityVersionInteger = 466 Then
            Me.ColorSchemaType = ENColorSchemaType.FourSixtySix
        Else
            If CompatibilityVersionInteger = 423 Then
                Me.ColorSchemaType = ENColorSchemaType.FourTwentyThree
            Else
                Me.ColorSchemaType = ENColorSchemaType.ThreeSixtyThree
            End If
        End If
    End Sub


    ''' <summary>
    ''' The setter stores the caller's array reference without copying and rebuilds all patterns,
    ''' lookup lists and formats. Editing an element of that array later changes nothing derived
    ''' until PrepareSchema is called again.
    ''' </summary>
    Public Property Commands() As String()
        Get
            Return Me.m_aCommands
        End Get
        Set(ByVal value() As String)
            Me.m_aCommands = value
            Me.PrepareSchema()
        End Set
    End Property

    Public Property Functions() As String()
        Get
            Return Me.m_aFunctions
        End Get
        Set(ByVal value() As String)
            Me.m_aFunctions = value
            Me.PrepareSchema()
        End Set
    End Property

    Public Property Macros() As String()
        Get
            Return Me.m_aMacros
        End Get
        Set(ByVal value() As String)
            Me.m_aMacros = value
            Me.PrepareSchema()
        End Set
    End Property

    ''' <summary>
    ''' LineComment, Variables and Labels pass through ChangeSystemSymbols before use, so a marker
    ''' such as "$" or ":" is matched literally.
    ''' </summary>
    Public Property LineComment() As String
        Get
            Return Me.m_sLineComment
        End Get
        Set(ByVal value As String)
            Me.m_sLineComment = value
            Me.PrepareSchema()
        End Set
    End Property

    Public Property Variables() As String
        Get
            Return Me.m_sVariables
        End Get
        Set(ByVal value As String)
            Me.m_sVariables = value
            Me.PrepareSchema()
        End Set
    End Property
    Public Property Labels() As String
        Get
            Return Me.m_sLabels
        End Get
        Set(ByVal value As String)
            Me.m_sLabels = value
            Me.PrepareSchema()
        End Set
    End Property

    Public Property Operators() As String
        Get
            Return Me.m_sOperators
        End Get
        Set(ByVal value As String)
            Me.m_sOperators = value
            Me.PrepareSchema()
        End Set
    End Property

    ''' <summary>
    ''' A colour setter rebuilds only its own format through PrepareCharFormats; the patterns and
    ''' lookup lists are untouched.
    ''' </summary>
    Public Property NormalColor() As Color
        Get
            Return Me.m_cNormalColor
        End Get
        Set(ByVal value As Color)
            Me.m_cNormalColor = value
            Me.PrepareCharFormats(Me.m_cfNormalText, Me.m_fNormalFont, Me.m_cNormalColor)
        End Set
    End Property

    Public Property CommandColor() As Color
        Get
            Return Me.m_cCommandColor
        End Get
        Set(ByVal value As Color)
            Me.m_cCommandColor = value
            Me.PrepareCharFormats(Me.m_cfCommands, Me.m_fCommandsFont, Me.m_cCommandColor)
        End Set
    End Property

    Public Property FunctionColor() As Color
        Get
            Return Me.m_cFunctionColor
        End Get
        Set(ByVal value As Color)
            Me.m_cFunctionColor = value
            Me.PrepareCharFormats(Me.m_cfFunctions, Me.m_fFunctionsFont, Me.m_cFunctionColor)
        End Set
    End Property

    Public Property LineCommentColor() As Color
        Get
            Return Me.m_cLineCommentColor
        End Get
        Set(ByVal value As Color)
            Me.m_cLineCommentColor = value
            Me.PrepareCharFormats(Me.m_cfLineComment, Me.m_fLineCommentFont, Me.m_cLineCommentColor)
        End Set
    End Property

    Public Property VariablesColor() As Color
        Get
            Return Me.m_cVariablesColor
        End Get
        Set(ByVal value As Color)
            Me.m_cVariablesColor = value
            Me.PrepareCharFormats(Me.m_cfVariables, Me.m_fVariablesFont, Me.m_cVariablesColor)
        End Set
    End Property
    Public Property LabelsColor() As Color
        Get
            Return Me.m_cLabelsColor
        End Get
        Set(ByVal value As Color)
            Me.m_cLabelsColor = value
            Me.PrepareCharFormats(Me.m_cfLabels, Me.m_fLabelsFont, Me.m_cLabelsColor)
        End Set
    End Property

    Public Property OperatorsColor() As Color
        Get
            Return Me.m_cOperatorsColor
        End Get
        Set(ByVal value As Color)
            Me.m_cOperatorsColor = value
            Me.PrepareCharFormats(Me.m_cfOperators, Me.m_fOperatorsFont, Me.m_cOperatorsColor)
        End Set
    End Property

    Public Property StringColor() As Color
        Get
            Return Me.m_cStringColor
        End Get
        Set(ByVal value As Color)
            Me.m_cStringColor = value
            Me.PrepareCharFormats(Me.m_cfString, Me.m_fStringFont, Me.m_cStringColor)
        End Set
    End Property

    Public Property MacrosColor() As Color
        Get
            Return Me.m_cMacrosColor
        End Get
        Set(ByVal value As Color)
            Me.m_cMacrosColor = value
            Me.PrepareCharFormats(Me.m_cfMacros, Me.m_fMacrosFont, Me.m_cMacrosColor)
        End Set
    End Property

    ''' <summary>
    ''' Setting the normal font leaves the other slots holding whatever font they had. A null font
    ''' throws in PrepareCharFormats on its first property read.
    ''' </summary>
    Public Property NormalFont() As Font
        Get
            Return Me.m_fNormalFont
        End Get
        Set(ByVal value As Font)
            Me.m_fNormalFont = value
            Me.PrepareCharFormats(Me.m_cfNormalText, Me.m_fNormalFont, Me.m_cNormalColor)
        End Set
    End Property

    Public Property CommandsFont() As Font
        Get
            Return Me.m_fCommandsFont
        End Get
        Set(ByVal value As Font)
            Me.m_fCommandsFont = value
            Me.PrepareCharFormats(Me.m_cfCommands, Me.m_fCommandsFont, Me.m_cCommandColor)
        End Set
    End Property

    Public Property FunctionsFont() As Font
        Get
            Return Me.m_fFunctionsFont
        End Get
        Set(ByVal value As Font)
            Me.m_fFunctionsFont = value
            Me.PrepareCharFormats(Me.m_cfFunctions, Me.m_fFunctionsFont, Me.m_cFunctionColor)
        End Set
    End Property

    Public Property LineCommentFont() As Font
        Get
            Return Me.m_fLineCommentFont
        End Get
        Set(ByVal value As Font)
            ' The font it replaces is the schema's own unless it is the shared normal font.
            If Me.m_fLineCommentFont IsNot Me.m_fNormalFont AndAlso Me.m_fLineCommentFont IsNot value Then Me.m_fLineCommentFont?.Dispose()
            ' The new font is held by reference, not copied, and from here on this schema disposes
            ' it on replacement or Dispose unless it is the normal font.
            Me.m_fLineCommentFont = value
            Me.PrepareCharFormats(Me.m_cfLineComment, Me.m_fLineCommentFont, Me.m_cLineCommentColor)
        End Set
    End Property

    Public Property StringFont() As Font
        Get
            Return Me.m_fStringFont
        End Get
        Set(ByVal value As Font)
            Me.m_fStringFont = value
            Me.PrepareCharFormats(Me.m_cfString, Me.m_fStringFont, Me.m_cStringColor)
        End Set
    End Property

    Public Property MacrosFont() As Font
        Get
            Return Me.m_fMacrosFont
        End Get
        Set(ByVal value As Font)
            Me.m_fMacrosFont = value
            Me.PrepareCharFormats(Me.m_cfMacros, Me.m_fMacrosFont, Me.m_cMacrosColor)
        End Set
    End Property
    Public Property OperatorsFont() As Font
        Get
            Return Me.m_fOperatorsFont
        End Get
        Set(ByVal value As Font)
            Me.m_fOperatorsFont = value
            Me.PrepareCharFormats(Me.m_cfOperators, Me.m_fOperatorsFont, Me.m_cOperatorsColor)
        End Set
    End Property

    ''' <summary>
    ''' Only stored; nothing derived depends on the format flags, so no rebuild runs.
    ''' </summary>
    Public Property FormatCommand() As Boolean
        Get
            Return Me.m_bFormatCommand
        End Get
        Set(ByVal value As Boolean)
            m_bFormatCommand = value
        End Set
    End Property

    Public Property FormatFunction() As Boolean
        Get
            Return Me.m_bFormatFunction
        End Get
        Set(ByVal value As Boolean)
            m_bFormatFunction = value
        End Set
    End Property

    Public Property FormatMacros() As Boolean
        Get
            Return Me.m_bFormatMacros
        End Get
        Set(ByVal value As Boolean)
            m_bFormatMacros = value
        End Set
    End Property

    ''' <summary>
    ''' Assigning a type, even the current one, reloads the word lists and resets every marker,
    ''' colour and font to the defaults, discarding any custom values set earlier.
    ''' </summary>
    Public Property ColorSchemaType() As ENColorSchemaType
        Get
            Return Me.m_ColorSchemaType
        End Get
        Set(ByVal value As ENColorSchemaType)
            Me.m_ColorSchemaType = value
            Me.ChangeSchema(value)
        End Set
    End Property


    ''' <summary>
    ''' Read-only views of the patterns; they change only when PrepareSchema runs.
    ''' </summary>
    Public ReadOnly Property RegexPatternCommand() As String
        Get
            Return m_sRegexPatternCommand
        End Get
    End Property

    Public ReadOnly Property RegexPatternFunctions() As String
        Get
            Return Me.m_sRegexPatternFunction
        End Get
    End Property

    Public ReadOnly Property RegexPatternMacros() As String
        Get
            Return Me.m_sRegexPatternMacros
        End Get
    End Property

    Public ReadOnly Property RegexPatternLineComment() As String
        Get
            Return Me.m_sRegexPatternLineComment
        End Get
    End Property

    Public ReadOnly Property RegexPatternVariables() As String
        Get
            Return Me.m_sRegexPatternVariables
        End Get
    End Property

    Public ReadOnly Property RegexPatternOperators() As String
        Get
            Return Me.m_sRegexPatternOperators
        End Get
    End Property

    Public ReadOnly Property RegexPatternLabels() As String
        Get
            Return Me.m_sRegexPatternLabels
        End Get
    End Property

    Public ReadOnly Property RegexPatternDQuoteString() As String
        Get
            Return m_sRegexPatternDQuoteString
        End Get
    End Property

    Public ReadOnly Property RegexPatternSQuoteString() As String
        Get
            Return m_sRegexPatternSQuoteString
        End Get
    End Property


    ''' <summary>
    ''' Returns the live list, not a copy. PrepareSchema builds a new instance for each non-empty
    ''' list, so a reference held by a caller no longer reflects the schema after a rebuild.
    ''' </summary>
    Public ReadOnly Property SortedListCommands() As SortedList
        Get
            Return m_slCommands
        End Get
    End Property

    Public ReadOnly Property SortedListFunctions() As SortedList
        Get
            Return m_slFunctions
        End Get
    End Property

    Public ReadOnly Property SortedListMacros() As SortedList
        Get
            Return m_slMacros
        End Get
    End Property

    Public ReadOnly Property CharFormatNormalText() As CharacterFormat
        Get
            Return m_cfNormalText
        End Get
    End Property

    Public ReadOnly Property CharFormatCommand() As CharacterFormat
        Get
            Return m_cfCommands
        End Get
    End Property

    Public ReadOnly Property CharFormatFunction() As CharacterFormat
        Get
            Return m_cfFunctions
        End Get
    End Property
    Public ReadOnly Property CharFormatMacros() As CharacterFormat
        Get
            Return m_cfMacros
        End Get
    End Property
    Public ReadOnly Property CharFormatVariables() As CharacterFormat
        Get
            Return m_cfVariables
        End Get
    End Property

    Public ReadOnly Property CharFormatLabels() As CharacterFormat
        Get
            Return m_cfLabels
        End Get
    End Property

    Public ReadOnly Property CharFormatOperators() As CharacterFormat
        Get
            Return m_cfOperators
        End Get
    End Property

    Public ReadOnly Property CharFormatLineComment() As CharacterFormat
        Get
            Return m_cfLineComment
        End Get
    End Property

    Public ReadOnly Property CharFormatString() As CharacterFormat
        Get
            Return m_cfString
        End Get
    End Property

    ''' <summary>
    ''' Loads the three word lists for the chosen type, then resets markers, flags, colours and
    ''' fonts from program-wide settings, and ends with a full PrepareSchema. A type outside the
    ''' three cases keeps the lists it had but still resets everything else.
    ''' </summary>
    Private Sub ChangeSchema(ByVal SchemaType As ENColorSchemaType)


        Select Case SchemaType
            ' Compared with the FourTwentyThree set, the command list here adds Include and the
            ' macro list adds @ONWOW64 and @TSSESSION.
            Case ENColorSchemaType.FourSixtySix
                ' Kix 4.6.6
                m_aCommands = "Beep,Big,Break,Call,CD,CLS,Color,Cookie1,Copy,DEL,DIM,Display,Do,Until,Exit,FlushKB,Get,Gets,Global,GoSub,GoTo,Include,If,Else,EndIf,MD,Password,Play,Quit,RD,Return,Run,Select,Case,EndSelect,Set,SetL,SetM,SetTime,Shell,Sleep,Small,Use,While,Loop,Debug,For,Each,Next,In,To,Step,Function,EndFunction,Move,ReDIM".Split(",")

                ' NOTE: The following didn't have AT, KBHit at all so added here
                m_aFunctions = "AddKey,AddPrinterConnection,AddProgramGroup,AddProgramItem,ASC,AT,BackupEventLog,Box,CHR,ClearEventLog,Close,CompareFileTimes,DecToHex,DelKey,DelPrinterConnection,DelProgramGroup,DelProgramItem,DelTree,DelValue,Dir,EnumGroup,EnumKey,EnumLocalGroup,EnumValue,Execute,Exist,ExistKey,ExpandEnvironmentVars,GetDiskSpace,GetFileAttr,GetFileSize,GetFileTime,GetFileVersion,InGroup,InSTR,LCase,Len,LoadHive,LoadKey,LogEvent,LogOff,LTrim,MessageBox,Open,ReadLine,ReadProfileString,ReadType,ReadValue,RedirectOutput,RND,RTrim,SaveKey,SendKeys,SendMessage,SetASCII,SetConsole,SetDefaultPrinter,SetFileAttr,SetFocus,SetWallpaper,ShowProgramGroup,Shutdown,SRND,SubSTR,UCase,UnloadHive,Val,WriteLine,WriteProfileString,WriteValue,ABS,AScan,CDBL,CINT,CreateObject,CSTR,EnumIPInfo,Fix,FormatNumber,FreeFileHandle,GetObject,IIf,InStrRev,INT,IsDeclared,Join,KBHit,KeyExist,Left,MemorySize,Right,Round,SetOption,SetSystemState,SetTitle,SIDToName,Split,Trim,UBound,VarType,VarTypeName".Split(",")

                m_aMacros = "@ADDRESS,@COMMENT,@CURDIR,@DATE,@DAY,@DOMAIN,@DOS,@ERROR,@FULLNAME,@HOMEDIR,@HOMEDRIVE,@HOMESHR,@HOSTNAME,@INWIN,@IPADDRESS0,@IPADDRESS1,@IPADDRESS2,@IPADDRESS3,@KIX,@LANROOT,@LDOMAIN,@LDRIVE,@LM,@LONGHOMEDIR,@LSERVER,@MAXPWAGE,@MDAYNO,@MONTHNO,@MONTH,@ONWOW64,@PRIMARYGROUP,@PRIV,@PWAGE,@RAS,@RSERVER,@SCRIPTDIR,@SERROR,@SID,@SITE,@STARTDIR,@SYSLANG,@TIME,@TSSESSION,@USERID,@USERLANG,@WDAYNO,@WKSTA,@WUSERID,@YDAYNO,@YEAR,@BUILD,@COLOR,@CPU,@CRLF,@CSD,@LOGONMODE,@MHZ,@MSECS,@PID,@PRODUCTSUITE,@PRODUCTTYPE,@RESULT,@SCRIPTEXE,@SCRIPTNAME,@TICKS".Split(",")

            Case ENColorSchemaType.FourTwentyThree
                ' Kix 4.2.3
                m_aCommands = "Beep,Big,Break,Call,CD,CLS,Color,Cookie1,Copy,DEL,DIM,Display,Do,Until,Exit,FlushKB,Get,Gets,Global,GoSub,GoTo,If,Else,EndIf,MD,Password,Play,Quit,RD,Return,Run,Select,Case,EndSelect,Set,SetL,SetM,SetTime,Shell,Sleep,Small,Use,While,Loop,Debug,For,Each,Next,In,To,Step,Function,EndFunction,Move,ReDIM".Split(",")
                m_aFunctions = "AddKey,AddPrinterConnection,AddProgramGroup,AddProgramItem,ASC,AT,BackupEventLog,Box,CHR,ClearEventLog,Close,CompareFileTimes,DecToHex,DelKey,DelPrinterConnection,DelProgramGroup,DelProgramItem,DelTree,DelValue,Dir,EnumGroup,EnumKey,EnumLocalGroup,EnumValue,Execute,Exist,ExistKey,ExpandEnvironmentVars,GetDiskSpace,GetFileAttr,GetFileSize,GetFileTime,GetFileVersion,InGroup,InSTR,LCase,Len,LoadHive,LoadKey,LogEvent,LogOff,LTrim,MessageBox,Open,ReadLine,ReadProfileString,ReadType,ReadValue,RedirectOutput,RND,RTrim,SaveKey,SendKeys,SendMessage,SetASCII,SetConsole,SetDefaultPrinter,SetFileAttr,SetFocus,SetWallpaper,ShowProgramGroup,Shutdown,SRND,SubSTR,UCase,UnloadHive,Val,WriteLine,WriteProfileString,WriteValue,ABS,AScan,CDBL,CINT,CreateObject,CSTR,EnumIPInfo,Fix,FormatNumber,FreeFileHandle,GetObject,IIf,InStrRev,INT,IsDeclared,Join,KBHit,KeyExist,Left,MemorySize,Right,Round,SetOption,SetSystemState,SetTitle,SIDToName,Split,Trim,UBound,VarType,VarTypeName".Split(",")
                m_aMacros = "@ADDRESS,@COMMENT,@CURDIR,@DATE,@DAY,@DOMAIN,@DOS,@ERROR,@FULLNAME,@HOMEDIR,@HOMEDRIVE,@HOMESHR,@HOSTNAME,@INWIN,@IPADDRESS0,@IPADDRESS1,@IPADDRESS2,@IPADDRESS3,@KIX,@LANROOT,@LDOMAIN,@LDRIVE,@LM,@LONGHOMEDIR,@LSERVER,@MAXPWAGE,@MDAYNO,@MONTHNO,@MONTH,@PRIMARYGROUP,@PRIV,@PWAGE,@RAS,@RSERVER,@SCRIPTDIR,@SERROR,@SID,@SITE,@STARTDIR,@SYSLANG,@TIME,@USERID,@USERLANG,@WDAYNO,@WKSTA,@WUSERID,@YDAYNO,@YEAR,@BUILD,@COLOR,@CPU,@CRLF,@CSD,@LOGONMODE,@MHZ,@MSECS,@PID,@PRODUCTSUITE,@PRODUCTTYPE,@RESULT,@SCRIPTEXE,@SCRIPTNAME,@TICKS".Split(",")

            ' The oldest set has a command list that stops at Loop, has OLE-prefixed functions in
            ' place of the later additions, and has macros that end at @YEAR.
            Case ENColorSchemaType.ThreeSixtyThree
                ' Kix 3.6.3 - version used in Kixtart pdf document
                m_aCommands = "Beep,Big,Break,Call,CD,CLS,Color,Cookie1,Copy,DEL,DIM,Display,Do,Until,Exit,FlushKB,Get,Gets,Global,GoSub,GoTo,If,Else,EndIf,MD,Password,Play,Quit,RD,Return,Run,Select,Case,EndSelect,Set,SetL,SetM,SetTime,Shell,Sleep,Small,Use,While,Loop".Split(",")
                m_aFunctions = "AddKey,AddPrinterConnection,AddProgramGroup,AddProgramItem,ASC,AT,BackupEventLog,Box,CHR,ClearEventLog,Close,CompareFileTimes,DecToHex,DelKey,DelPrinterConnection,DelProgramGroup,DelProgramItem,DelTree,DelValue,Dir,EnumGroup,EnumKey,EnumLocalGroup,EnumValue,Execute,Exist,ExistKey,ExpandEnvironmentVars,GetDiskSpace,GetFileAttr,GetFileSize,GetFileTime,GetFileVersion,InGroup,InSTR,LCase,Len,LoadHive,LoadKey,LogEvent,LogOff,LTrim,MessageBox,Open,ReadLine,ReadProfileString,ReadType,ReadValue,RedirectOutput,RND,RTrim,SaveKey,SendKeys,SendMessage,SetASCII,SetConsole,SetDefaultPrinter,SetFileAttr,SetFocus,SetWallpaper,ShowProgramGroup,Shutdown,SRND,SubSTR,UCase,UnloadHive,Val,WriteLine,WriteProfileString,WriteValue,OLECallFunc,OLECallProc,OLECreateObject,OLEEnumObject,OLEGetObject,OLEGetProperty,OLEGetSubject,OLEPutProperty,OLEReleaseObject".Split(",")
                m_aMacros = "@ADDRESS,@COMMENT,@CURDIR,@DATE,@DAY,@DOMAIN,@DOS,@ERROR,@FULLNAME,@HOMEDIR,@HOMEDRIVE,@HOMESHR,@HOSTNAME,@INWIN,@IPADDRESS0,@IPADDRESS1,@IPADDRESS2,@IPADDRESS3,@KIX,@LANROOT,@LDOMAIN,@LDRIVE,@LM,@LONGHOMEDIR,@LSERVER,@MAXPWAGE,@MDAYNO,@MONTHNO,@MONTH,@PRIMARYGROUP,@PRIV,@PWAGE,@RAS,@RSERVER,@SCRIPTDIR,@SERROR,@SID,@SITE,@STARTDIR,@SYSLANG,@TIME,@USERID,@USERLANG,@WDAYNO,@WKSTA,@WUSERID,@YDAYNO,@YEAR".Split(",")

        End Select

        ' These markers are the same for every schema type: ";" opens a comment, "$" a variable
        ' and ":" a label.
        Me.m_sLineComment = ";"
        Me.m_sVariables = "$"
        Me.m_sOperators = String.Empty

        Me.m_sLabels = ":"

        Me.m_bFormatCommand = ConvertCommandsAndFunctionsBoolean
        Me.m_bFormatFunction = ConvertCommandsAndFunctionsBoolean
        Me.m_bFormatMacros = ConvertMacrosBoolean

        Me.m_cNormalColor = Color.Black

        Me.m_cCommandColor = gCommandsColor
        ' Labels take the command colour rather than a setting of their own.
        Me.m_cLabelsColor = Me.m_cCommandColor
        Me.m_cFunctionColor = gFunctionsColor
        Me.m_cLineCommentColor = gCommentsColor
        Me.m_cVariablesColor = gVariablesColor
        Me.m_cStringColor = gStringsColor
        Me.m_cOperatorsColor = gOperatorsColor

        Me.m_cMacrosColor = gMacrosColor

        ' The italic variant is a new Font created here, and the one an earlier schema type made is
        ' disposed. Every other font slot shares NormalRichTextFont.
        If Me.m_fLineCommentFont IsNot Me.m_fNormalFont Then Me.m_fLineCommentFont?.Dispose()
        ' The italic font is built from the shared font with only the style changed, so its face
        ' and size follow normal text each time the schema is reloaded.
        If ItalicizeCommentsBoolean Then
            Me.m_fLineCommentFont = New Font(NormalRichTextFont, FontStyle.Italic)
        Else
            Me.m_fLineCommentFont = NormalRichTextFont
        End If

        ' The normal font is assigned after the line-comment step because the dispose check above
        ' must compare against the previous normal font. Assigning it first could dispose a font
        ' that is still shared.
        Me.m_fNormalFont = NormalRichTextFont

        Me.m_fCommandsFont = NormalRichTextFont
        Me.m_fFunctionsFont = NormalRichTextFont
        Me.m_fStringFont = NormalRichTextFont
        Me.m_fVariablesFont = NormalRichTextFont
        Me.m_fOperatorsFont = NormalRichTextFont
        Me.m_fLabelsFont = NormalRichTextFont
        Me.m_fMacrosFont = NormalRichTextFont

        PrepareSchema()
    End Sub

    ''' <summary>
    ''' Rebuilds every pattern, lookup list and format from the current lists, markers, colours and
    ''' fonts. It is public so callers can run it after changing list elements in place or after
    ''' deserialisation.
    ''' </summary>
    Public Sub PrepareSchema()
        ' Clearing first means a kind whose list is now null or empty ends with an empty pattern,
        ' rather than keeping the one from a previous run.
        m_sRegexPatternCommand = String.Empty
        m_sRegexPatternFunction = String.Empty
        m_sRegexPatternVariables = String.Empty
        m_sRegexPatternLineComment = String.Empty
        m_sRegexPatternOperators = String.Empty
        m_sRegexPatternLabels = String.Empty
        m_sRegexPatternSQuoteString = String.Empty
        m_sRegexPatternDQuoteString = String.Empty
        m_sRegexPatternMacros = String.Empty

        Dim i As Integer

        If Not m_aCommands Is Nothing Then
            ' The length is converted to Boolean, so an empty array is skipped just like a null
            ' one.
            If m_aCommands.Length Then
                ' A fresh list is made on each run. SortedList.Add throws ArgumentException on a
                ' repeated key, so two words that differ only in case, such as "Set" and "SET",
                ' would end the loop with the pattern half built.
                m_slCommands = New SortedList

                For i = 0 To m_aCommands.Length - 1
                    ' Each word is escaped and followed by a separator: {"If","Else"} gives
                    ' "If|Else|" before trimming.
                    m_sRegexPatternCommand += ChangeSystemSymbols(m_aCommands(i)) & SCHEMA_Commands_SEPARATOR
                    m_slCommands.Add(m_aCommands(i).ToLower(myCurrentCulture), m_aCommands(i))
                Next i

                ' Cuts off the final separator, so "If|Else|" becomes "If|Else". The list is
                ' non-empty here, so the string holds at least one separator and the length never
                ' goes negative.
                m_sRegexPatternCommand = m_sRegexPatternCommand.Substring(0, m_sRegexPatternCommand.Length - SCHEMA_Commands_SEPARATOR.Length)

                ' The pattern is empty only when the list is a single empty string. Otherwise word
                ' boundaries wrap it, giving "\b(If|Else)\b", so "If" is not found inside "Iffy".
                ' With Get listed before Gets, the trailing \b fails after "Get" in "Gets", and
                ' the engine moves on to the longer alternative.
                If m_sRegexPatternCommand <> String.Empty Then
                    m_sRegexPatternCommand = "\b" & "(" & m_sRegexPatternCommand & ")" & "\b"
                End If
            End If
        End If


        ' Functions go through the same steps as commands, with their own separator, pattern and
        ' list.
        If Not m_aFunctions Is Nothing Then
            If m_aFunctions.Length Then
                m_slFunctions = New SortedList

                For i = 0 To m_aFunctions.Length - 1
                    m_sRegexPatternFunction += ChangeSystemSymbols(m_aFunctions(i)) & SCHEMA_Functions_SEPARATOR
                    m_slFunctions.Add(m_aFunctions(i).ToLower(myCurrentCulture), m_aFunctions(i))
                Next i

                m_sRegexPatternFunction = m_sRegexPatternFunction.Substring(0, m_sRegexPatternFunction.Length - SCHEMA_Functions_SEPARATOR.Length)

                If m_sRegexPatternFunction <> String.Empty Then
                    m_sRegexPatternFunction = "\b" & "(" & m_sRegexPatternFunction & ")" & "\b"
                End If
            End If
        End If

        If Not m_aMacros Is Nothing Then
            If m_aMacros.Length Then
                m_slMacros = New SortedList

                For i = 0 To m_aMacros.Length - 1
                    m_sRegexPatternMacros += ChangeSystemSymbols(m_aMacros(i)) & SCHEMA_Macros_SEPARATOR
                    m_slMacros.Add(m_aMacros(i).ToLower(myCurrentCulture), m_aMacros(i))
                Next i

                m_sRegexPatternMacros = m_sRegexPatternMacros.Substring(0, m_sRegexPatternMacros.Length - SCHEMA_Macros_SEPARATOR.Length)

                If m_sRegexPatternMacros <> String.Empty Then
                    ' Macros begin with "@", a non-word character, so a leading \b would need a
                    ' word character just before it. \B instead needs the previous character to be
                    ' a non-word one or the start of the text. The trailing \b stops "@MONTH" from
                    ' matching the front of "@MONTHNO".
                    m_sRegexPatternMacros = "\B" & "(" & m_sRegexPatternMacros & ")" & "\b"
                End If
            End If
        End If

        If m_sVariables <> String.Empty Then
            ' The match runs lazily from the sigil up to, but not including, the first whitespace,
            ' comma, "=", bracket, arithmetic sign, slash or line end. For example, "$x=1" yields
            ' "$x". The repeated commas inside the class are redundant but harmless; the minus is
            ' escaped, since between two commas it would make a range from comma to comma.
            m_sRegexPatternVariables = "\B" & ChangeSystemSymbols(m_sVariables) & "(.*?)(?=[\s,=,\(,\)\]\[,+,\-,\*,\\,\/]|\n|$)"
        End If

        If m_sLineComment <> String.Empty Then
            ' The lazy group stops at the first newline, so ";note" matches to the end of its own
            ' line, with the newline included in the match.
            m_sRegexPatternLineComment = ChangeSystemSymbols(m_sLineComment) & "(.*?)" & "(\n|$)"
        End If

        If m_sLabels <> String.Empty Then
            ' A label runs from the colon to the first whitespace or line end, and that whitespace
            ' is part of the match. Because of \B the colon must not follow a word character, so
            ' "a:b" does not start a label.
            m_sRegexPatternLabels = "\B" & ChangeSystemSymbols(m_sLabels) & "(.*?)" & "(\s|\n|$)"
        End If

        ' An operator matches only with whitespace on both sides, and both spaces are part of the
        ' match, so " + " in "a + b" matches but "x<>y" does not. For " <> ", "<" is tried first,
        ' fails on the following \s, and then "<>" matches.
        m_sRegexPatternOperators = "(\s)" & "(" & "AND|OR|NOT|\+|\-|\*|\/|MOD|\&|\||\^|~|<|>|=|<>|<=|>=|==" & ")" & "(\s)"

        ' A double-quoted string runs to the next double quote. When the string is unclosed, it
        ' runs up to the line end, and the newline is then part of the match.
        m_sRegexPatternDQuoteString = """" & "(.*?)" & "(" & """" & "|\n" & "|$)"
        ' Single-quoted strings follow the same rule with the single quote as delimiter.
        m_sRegexPatternSQuoteString = "'" & "(.*?)" & "(" & "'" & "|\n" & "|$)"


        ' Formats are rebuilt even when only a word list changed, so every setter that calls
        ' PrepareSchema also refreshes all nine formats.
        PrepareCharFormats(m_cfNormalText, m_fNormalFont, m_cNormalColor)

        PrepareCharFormats(m_cfCommands, m_fCommandsFont, m_cCommandColor)
        PrepareCharFormats(m_cfFunctions, m_fFunctionsFont, m_cFunctionColor)
        PrepareCharFormats(m_cfMacros, m_fMacrosFont, m_cMacrosColor)

        PrepareCharFormats(m_cfLineComment, m_fLineCommentFont, m_cLineCommentColor)

        PrepareCharFormats(m_cfVariables, m_fVariablesFont, m_cVariablesColor)
        PrepareCharFormats(m_cfLabels, m_fLabelsFont, m_cLabelsColor)
        PrepareCharFormats(m_cfString, m_fStringFont, m_cStringColor)
        PrepareCharFormats(m_cfOperators, m_fOperatorsFont, m_cOperatorsColor)
    End Sub

    ''' <summary>
    ''' Builds a new format for one token kind from a font and a colour and assigns it through
    ''' ByRef, so the field passed in is replaced rather than edited. A null font throws on its
    ''' first property read.
    ''' </summary>
    Private Shared Sub PrepareCharFormats(ByRef CharFormat As CharacterFormat, _
                                          ByVal CharFormatFont As Font, _
                                          ByVal CharFormatColor As Color)
        CharFormat = New CharacterFormat()

        CharFormat.cbSize = Marshal.SizeOf(GetType(CharacterFormat))

        ' The mask marks size, face, bold, italic, underline and colour as given. The three style
        ' bits are therefore always supplied, and they stay cleared when the font lacks that
        ' style.
        CharFormat.dwMask = CharFormatMasks.CFM_SIZE Or _
                CharFormatMasks.CFM_FACE Or _
                CharFormatMasks.CFM_BOLD Or _
                CharFormatMasks.CFM_ITALIC Or _
                CharFormatMasks.CFM_UNDERLINE Or _
                CharFormatMasks.CFM_COLOR

        ' dwEffects starts at zero in the new format, so a plain assignment for bold followed by
        ' Or for italic and underline builds the combined bits.
        If CharFormatFont.Bold Then
            CharFormat.dwEffects = CharFormatEffects.CFE_BOLD
        End If

        If CharFormatFont.Italic Then
            CharFormat.dwEffects = CharFormat.dwEffects Or CharFormatEffects.CFE_ITALIC
        End If

        If CharFormatFont.Underline Then
            CharFormat.dwEffects = CharFormat.dwEffects Or CharFormatEffects.CFE_UNDERLINE
        End If
        ' Points times 20 gives twentieths of a point: a 10 pt font gives 200 and a 9.75 pt font
        ' gives 195.
        CharFormat.yHeight = CInt(CharFormatFont.Size * 20)
        CharFormat.szFaceName = CharFormatFont.Name

        ' Passing blue, green and red in the red, green and blue positions with alpha 0 packs the
        ' colour as 0x00BBGGRR, with red in the low byte. Pure red (255,0,0) becomes
        ' FromArgb(0,0,0,255), whose ToArgb is 255.
        CharFormat.crTextColor = Color.FromArgb(0, CharFormatColor.B, CharFormatColor.G, CharFormatColor.R).ToArgb()
    End Sub

    Private Shared Function ChangeSystemSymbols(ByVal sString As String) As String

        ' Backslashes must be doubled first. If this ran later, the backslashes added for the
        ' other characters would be doubled too, turning "+" into "\\+", which is a repeated
        ' literal backslash.
        sString = sString.Replace("\", "\\")
        sString = sString.Replace("/", "\/")
        sString = sString.Replace("*", "\*")
        sString = sString.Replace("^", "\^")
        sString = sString.Replace("+", "\+")
        sString = sString.Replace("?", "\?")
        sString = sString.Replace("[", "\[")
        sString = sString.Replace("]", "\]")
        sString = sString.Replace("{", "\{")
        sString = sString.Replace("}", "\}")
        sString = sString.Replace(".", "\.")
        sString = sString.Replace("|", "\|")
        sString = sString.Replace("$", "\$")
        sString = sString.Replace(":", "\:")

        Return sString
    End Function

End Class
End Namespace
