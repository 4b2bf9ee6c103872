Imports System.Text.RegularExpressions

Namespace ColorRichTextBox

    ''' <summary>
    ''' Colours a RichTextBox by the rules of a ClassColorRichTextBoxSchema, built when the object
    ''' is made, so it follows the settings of that moment. Each format is applied by selecting the
    ''' text and setting SelectionColor and SelectionFont; the user's selection and scroll position
    ''' are put back afterwards.
    ''' </summary>
    Public Class ColorRichTextBoxObject

        ''' <summary>
        ''' A schema CharacterFormat turned back into the font and colour it was built from.
        ''' </summary>
        Private Class TextFormat
            Public ReadOnly Font As Font
            Public ReadOnly Color As Color

            Public Sub New(ByVal CharFormat As CharacterFormat)
                ' CFE_BOLD, CFE_ITALIC and CFE_UNDERLINE have the values of FontStyle's Bold, Italic
                ' and Underline, and yHeight is in twips, 20 per point.
                Font = New Font(CharFormat.szFaceName, CSng(CharFormat.yHeight / 20), CType(CharFormat.dwEffects, FontStyle))
                Color = ColorTranslator.FromOle(CharFormat.crTextColor)
            End Sub
        End Class

        Private ReadOnly m_Box As RichTextBox
        Private ReadOnly m_Schema As New ClassColorRichTextBoxSchema

        Private ReadOnly m_Normal As TextFormat
        Private ReadOnly m_String As TextFormat
        Private ReadOnly m_Comment As TextFormat
        ' Applied in this order, so a later kind wins where two match the same text: a variable
        ' "$Set" or a label ":Loop" over the command inside it.
        Private ReadOnly m_Kinds As New List(Of KeyValuePair(Of Regex, TextFormat))
        ' Strings and comments are found in one left-to-right pass, so whichever starts first takes
        ' in the other: a ";" inside a string starts no comment, and a quote inside a comment no
        ' string.
        Private ReadOnly m_StringsAndComments As Regex
        ' The same pass with the words InsertTextString may respell; strings and comments are
        ' matched first, so no word inside them is touched.
        Private ReadOnly m_Words As Regex

        Private m_bColorCode As Boolean
        ' The text as it was after the last change, to find what the next change touched.
        Private m_sLastText As String

        Public Sub New(ByVal box As RichTextBox)
            m_Box = box

            With m_Schema
                m_Normal = New TextFormat(.CharFormatNormalText)
                m_String = New TextFormat(.CharFormatString)
                m_Comment = New TextFormat(.CharFormatLineComment)

                AddKind(.RegexPatternCommand, .CharFormatCommand)
                AddKind(.RegexPatternFunctions, .CharFormatFunction)
                AddKind(.RegexPatternMacros, .CharFormatMacros)
                AddKind(.RegexPatternOperators, .CharFormatOperators)
                AddKind(.RegexPatternVariables, .CharFormatVariables)
                AddKind(.RegexPatternLabels, .CharFormatLabels)

                Dim stringsAndComments As String = "(?<comment>" & .RegexPatternLineComment & ")|" & .RegexPatternDQuoteString & "|" & .RegexPatternSQuoteString
                m_StringsAndComments = New Regex(stringsAndComments)
                m_Words = New Regex(stringsAndComments & "|(?<macro>" & .RegexPatternMacros & ")|(?<command>" & .RegexPatternCommand & ")|(?<function>" & .RegexPatternFunctions & ")", RegexOptions.IgnoreCase)
            End With
        End Sub

        Private Sub AddKind(ByVal Pattern As String, ByVal CharFormat As CharacterFormat)
            ' KiXtart ignores case, so "cls" is coloured as a command just as "CLS" is.
            m_Kinds.Add(New KeyValuePair(Of Regex, TextFormat)(New Regex(Pattern, RegexOptions.IgnoreCase), New TextFormat(CharFormat)))
        End Sub

        ''' <summary>
        ''' While True, each change of the text recolours the lines it touched, unless the change is
        ''' made while IsProcessingTextBoolean or RecoloringBoolean is set. While False the object
        ''' is detached from the box and colours nothing.
        ''' </summary>
        Public Property ColorCode() As Boolean
            Get
                Return m_bColorCode
            End Get
            Set(ByVal value As Boolean)
                If value = m_bColorCode Then Return
                m_bColorCode = value
                If value Then
                    m_sLastText = m_Box.Text
                    AddHandler m_Box.TextChanged, AddressOf Box_TextChanged
                Else
                    RemoveHandler m_Box.TextChanged, AddressOf Box_TextChanged
                End If
            End Set
        End Property

        ''' <summary>
        ''' Colours the whole text. Does nothing while ColorCode is False.
        ''' </summary>
        Public Sub RecolorEntireText()
            If m_bColorCode Then ColorLines(0, m_Box.TextLength)
        End Sub

        ''' <summary>
        ''' Returns the text with each command, function and macro spelt as the schema's list spells
        ''' it, for the kinds whose Format flag is on: "messagebox(" becomes "MessageBox(" and
        ''' "@date" becomes "@DATE". Text inside strings and comments is left as it is.
        ''' </summary>
        Public Function InsertTextString(ByVal Text As String) As String
            Return m_Words.Replace(Text, AddressOf Respell)
        End Function

        Private Function Respell(ByVal WordMatch As Match) As String
            ' The sorted lists map the lower-cased word to the list's spelling.
            Dim key As String = WordMatch.Value.ToLower(myCurrentCulture)
            If WordMatch.Groups("command").Success AndAlso m_Schema.FormatCommand Then Return CStr(m_Schema.SortedListCommands(key))
            If WordMatch.Groups("function").Success AndAlso m_Schema.FormatFunction Then Return CStr(m_Schema.SortedListFunctions(key))
            If WordMatch.Groups("macro").Success AndAlso m_Schema.FormatMacros Then Return CStr(m_Schema.SortedListMacros(key))
            Return WordMatch.Value
        End Function

        Private Sub Box_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
            Dim oldText As String = m_sLastText
            Dim newText As String = m_Box.Text
            m_sLastText = newText

            'do not analyze changed text
            If IsProcessingTextBoolean OrElse RecoloringBoolean Then Return

            ' The change lies between the end both texts share and the start both share. Typing,
            ' pasting and inserting leave the caret at the end of the change, so the shared end is
            ' counted no further back than the caret; that keeps "ab" typed before "ab" from being
            ' taken for "ab" typed after it.
            Dim afterCaret As Integer = newText.Length - m_Box.SelectionStart
            Dim sameEnd As Integer = 0
            Dim sameStart As Integer = 0
            Dim shorter As Integer = Math.Min(oldText.Length, newText.Length)
            Do While sameEnd < shorter AndAlso sameEnd < afterCaret AndAlso
                  oldText(oldText.Length - 1 - sameEnd) = newText(newText.Length - 1 - sameEnd)
                sameEnd += 1
            Loop
            Do While sameStart < shorter - sameEnd AndAlso oldText(sameStart) = newText(sameStart)
                sameStart += 1
            Loop

            ColorLines(sameStart, newText.Length - sameEnd)
        End Sub

        ''' <summary>
        ''' Colours the whole lines from the line of FirstChar to the line of LastChar: all of it in
        ''' the normal format, then each kind's matches, then strings and comments over what they
        ''' contain. Every rule ends at the end of its line, so no other line can change.
        ''' </summary>
        Private Sub ColorLines(ByVal FirstChar As Integer, ByVal LastChar As Integer)
            Dim start As Integer = m_Box.GetFirstCharIndexFromLine(m_Box.GetLineFromCharIndex(FirstChar))
            ' -1 past the last line.
            Dim finish As Integer = m_Box.GetFirstCharIndexFromLine(m_Box.GetLineFromCharIndex(LastChar) + 1)
            If finish < 0 Then finish = m_Box.TextLength
            Dim text As String = m_Box.Text.Substring(start, finish - start)

            Dim selectionStart As Integer = m_Box.SelectionStart
            Dim selectionLength As Integer = m_Box.SelectionLength
            Dim topChar As Integer = m_Box.GetCharIndexFromPosition(New Point(1, 1))
            ' The selection jumps below are no one else's business.
            Dim wasProcessing As Boolean = IsProcessingTextBoolean
            IsProcessingTextBoolean = True

            ApplyFormat(start, text, m_Normal)
            For Each kind As KeyValuePair(Of Regex, TextFormat) In m_Kinds
                For Each found As Match In kind.Key.Matches(text)
                    ApplyFormat(start + found.Index, found.Value, kind.Value)
                Next
            Next
            For Each found As Match In m_StringsAndComments.Matches(text)
                ApplyFormat(start + found.Index, found.Value, If(found.Groups("comment").Success, m_Comment, m_String))
            Next

            m_Box.Select(selectionStart, selectionLength)
            If m_Box.GetCharIndexFromPosition(New Point(1, 1)) <> topChar Then
                ' Selecting scrolls only as far as it must, so coming back up from the end puts the
                ' old top line at the top again.
                m_Box.Select(m_Box.TextLength, 0)
                m_Box.Select(topChar, 0)
                m_Box.Select(selectionStart, selectionLength)
            End If
            IsProcessingTextBoolean = wasProcessing
        End Sub

        Private Sub ApplyFormat(ByVal Start As Integer, ByVal Part As String, ByVal Format As TextFormat)
            ' Mono's RichTextBox also formats the character after the end of a selection that spans
            ' a line break, the first of the next line when the selection ends with a line break.
            ' Line breaks show nothing, so those at either end of the part are left out.
            Dim trimmed As String = Part.TrimStart(ControlChars.Cr, ControlChars.Lf)
            Start += Part.Length - trimmed.Length
            trimmed = trimmed.TrimEnd(ControlChars.Cr, ControlChars.Lf)
            If trimmed.Length = 0 Then Return
            m_Box.Select(Start, trimmed.Length)
            m_Box.SelectionColor = Format.Color
            ' The normal pass has already given the whole range the normal font; setting a font is
            ' slow here, so it is set again only where it differs.
            If Format Is m_Normal OrElse Not Format.Font.Equals(m_Normal.Font) Then m_Box.SelectionFont = Format.Font
        End Sub

    End Class

End Namespace
