Imports System.Runtime.InteropServices

Namespace ColorRichTextBox

    ''' <summary>
    ''' The RichEdit CHARFORMAT layout that ClassColorRichTextBoxSchema fills in for each kind of
    ''' text: which members count (dwMask), bold/italic/underline (dwEffects), the size in twips,
    ''' the colour as a COLORREF and the face name.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential, CharSet:=CharSet.Auto)>
    Public Structure CharacterFormat
        Public cbSize As Integer
        Public dwMask As Integer
        Public dwEffects As Integer
        Public yHeight As Integer
        Public yOffset As Integer
        Public crTextColor As Integer
        Public bCharSet As Byte
        Public bPitchAndFamily As Byte
        <MarshalAs(UnmanagedType.ByValTStr, SizeConst:=32)>
        Public szFaceName As String
    End Structure

    Public Enum CharFormatMasks As Integer
        CFM_BOLD = &H1
        CFM_ITALIC = &H2
        CFM_UNDERLINE = &H4
        CFM_SIZE = &H80000000
        CFM_COLOR = &H40000000
        CFM_FACE = &H20000000
    End Enum

    Public Enum CharFormatEffects As Integer
        CFE_BOLD = &H1
        CFE_ITALIC = &H2
        CFE_UNDERLINE = &H4
    End Enum

End Namespace
