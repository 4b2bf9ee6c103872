Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions

Module RTFtoHTMLModule

    ''' <summary>
    ''' Converts the script box's RTF (font and colour tables, \cf, \b, \i, \ul, \f, \fs, \par,
    ''' \tab, \{ \} \\ and \'hh) to HTML: every run in a font tag of its colour, every line ending in
    ''' &lt;br&gt;. Options are joined with no separator: -FF leaves out the font face, -FS the font
    ''' size, +G adds a generator comment, +H a whole document, +T='title' its title and +CR a line
    ''' break after each &lt;br&gt;. Spaces become &amp;nbsp; when ForceConversionOfSpacesInHTML is
    ''' on; a tab always becomes eight of them, the width the script box shows it.
    ''' </summary>
    Friend Function ConvertRTFtoHTML(ByVal rtf As String, ByVal options As String) As String
        Dim title As String = ""
        Dim titleStart As Integer = options.IndexOf("+T='")
        If titleStart >= 0 Then
            ' The title holds a file name, which may have an apostrophe, so it runs to the last one.
            Dim titleEnd As Integer = options.LastIndexOf("'")
            title = options.Substring(titleStart + 4, titleEnd - titleStart - 4)
            options = options.Remove(titleStart, titleEnd - titleStart + 1)
        End If

        Dim fonts As New Dictionary(Of Integer, String)
        For Each entry As Match In Regex.Matches(rtf, "\{\\f(\d+)[^ ;{}]* ([^;{}]*);\}")
            fonts(CInt(entry.Groups(1).Value)) = entry.Groups(2).Value
        Next
        ' Entry 0 may be a real colour or empty (automatic); an empty entry is taken as black.
        Dim colours As New List(Of String)
        For Each entry As String In Regex.Match(rtf, "\\colortbl([^}]*)").Groups(1).Value.Split(";"c)
            Dim rgb As Match = Regex.Match(entry, "\\red(\d+)\\green(\d+)\\blue(\d+)")
            colours.Add(If(rgb.Success, String.Format("#{0:X2}{1:X2}{2:X2}", CInt(rgb.Groups(1).Value), CInt(rgb.Groups(2).Value), CInt(rgb.Groups(3).Value)), "#000000"))
        Next

        Dim html As New StringBuilder
        Dim run As New StringBuilder
        Dim runOpen As String = ""
        Dim runClose As String = ""
        Dim colour, font, halfPoints, depth, skipDepth As Integer
        Dim bold, italic, underline, groupStart As Boolean
        Dim space As String = If(My.Settings.ForceConversionOfSpacesInHTML, "&nbsp;", " ")
        Dim tab As String = String.Concat(Enumerable.Repeat("&nbsp;", 8))

        Dim flush As Action = Sub()
                                  If run.Length > 0 Then html.Append(runOpen).Append(run).Append(runClose)
                                  run.Clear()
                              End Sub
        ' A run is written out when the formatting of the text that follows it differs.
        Dim addText As Action(Of String) =
            Sub(text As String)
                Dim open As String = "<font color=""" & If(colour < colours.Count, colours(colour), "#000000") & """"
                If Not options.Contains("-FF") AndAlso fonts.ContainsKey(font) Then open &= " face=""" & fonts(font) & """"
                If Not options.Contains("-FS") AndAlso halfPoints > 0 Then open &= " style=""font-size:" & (halfPoints / 2).ToString(CultureInfo.InvariantCulture) & "pt"""
                open &= ">" & If(bold, "<b>", "") & If(italic, "<i>", "") & If(underline, "<u>", "")
                If open <> runOpen Then
                    flush()
                    runOpen = open
                    runClose = If(underline, "</u>", "") & If(italic, "</i>", "") & If(bold, "</b>", "") & "</font>"
                End If
                run.Append(text)
            End Sub

        ' Tokens: a control word with its number and delimiting space, \'hh, a control symbol, a
        ' brace, a line end of the RTF source (not of the text), or plain text. In a run that holds
        ' \, { or }, this machine's RichTextBox writes \'hh with its backslash doubled.
        For Each token As Match In Regex.Matches(rtf, "\\([a-z]+)(-?\d+)? ?|\\\\?'([0-9a-fA-F]{2})|\\(.)|[{}]|[\r\n]|[^\\{}\r\n]+", RegexOptions.Singleline)
            If token.Value = "{" Then
                depth += 1
                groupStart = True
                Continue For
            ElseIf token.Value = "}" Then
                If depth = skipDepth Then skipDepth = 0
                depth -= 1
                Continue For
            End If
            ' Groups of tables, generator and other destinations hold no text.
            If groupStart AndAlso skipDepth = 0 AndAlso (token.Value = "\*" OrElse token.Groups(1).Value = "fonttbl" OrElse token.Groups(1).Value = "colortbl" OrElse token.Groups(1).Value = "stylesheet" OrElse token.Groups(1).Value = "info") Then
                skipDepth = depth
            End If
            groupStart = False
            If skipDepth > 0 Then Continue For

            Dim number As Integer = If(token.Groups(2).Success, CInt(token.Groups(2).Value), 1)
            Select Case token.Groups(1).Value
                Case "cf"
                    colour = number
                Case "f"
                    font = number
                Case "fs"
                    halfPoints = number
                Case "b"
                    bold = number <> 0
                Case "i"
                    italic = number <> 0
                Case "ul"
                    underline = number <> 0
                Case "ulnone"
                    underline = False
                Case "par", "line"
                    flush()
                    html.Append("<br>")
                    If options.Contains("+CR") Then html.Append(vbCrLf)
                Case "tab"
                    addText(tab)
                Case ""
                    If token.Groups(3).Success Then
                        addText("&#" & Convert.ToInt32(token.Groups(3).Value, 16) & ";")
                    ElseIf token.Groups(4).Success Then
                        If "{}\".Contains(token.Groups(4).Value) Then addText(token.Groups(4).Value)
                    ElseIf token.Value <> vbCr AndAlso token.Value <> vbLf Then
                        ' This machine's RichTextBox writes tabs as they are, not as \tab.
                        addText(EscapeHTML(token.Value).Replace(" ", space).Replace(vbTab, tab))
                    End If
            End Select
        Next
        flush()

        Dim result As String = html.ToString
        If options.Contains("+H") Then
            result = "<html>" & vbCrLf & "<head>" & If(title = "", "", "<title>" & EscapeHTML(title) & "</title>") & "</head>" & vbCrLf &
                "<body>" & vbCrLf & result & vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf
        End If
        If options.Contains("+G") Then
            result = "<!-- Generated by Kixtarter - KiXtart Script Editor -->" & vbCrLf & result
        End If
        Return result
    End Function

    Private Function EscapeHTML(ByVal text As String) As String
        Return text.Replace("&", "&amp;").Replace("<", "&lt;").Replace(">", "&gt;")
    End Function

End Module
