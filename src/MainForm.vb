Imports System.IO

Partial Public Class MainForm
  Inherits Form

#Disable Warning IDE1006 ' Naming Styles
  Friend mColorRTB As ColorRichTextBox.ColorRichTextBoxObject
  ''' <summary>
  ''' Declared without bounds, these arrays stay Nothing until assigned, so they must be sized
  ''' before indexing.
  ''' </summary>
  Dim FavoritesFilePathStringArray() As String
  Dim UndoBufferFilePathStringArray() As String
  Dim UndoBufferCursorPostionIntegerArray() As Integer
  ''' <summary>
  ''' Both counters start at zero.
  ''' </summary>
  Dim UndoCountInteger As Integer
  Dim UndoPositionInteger As Integer
  ''' <summary>
  ''' StreamReader comes from the System.IO import.
  ''' </summary>
  Dim StreamToPrint As StreamReader
  Dim QuickFindNext As Boolean
  Dim myVersionNumber As String
#Enable Warning IDE1006 ' Naming Styles

End Class
