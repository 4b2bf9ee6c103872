Imports System.ComponentModel
Imports System.IO

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "Variables"

    'Capture the current line number (doing it here speeds things up greatly),to restore the text after clicking Cancel.
    Private CurrentLineNumberInteger As Integer = 1

    'Set the path to the last opened .KIX file,to set the path for the Open File dialog to use.
    Private LastOpenedFilePathString As String = Application.StartupPath

    'Set the extension of the last opened .KIX file,to set the extension for the Open File dialog to use.
    Private LastOpenedFileExtensionString As String = ".kix"

    'Set the path to the last saved .KIX file,to set the path for the Save File dialog to use.
    Private LastSavedFilePathString As String = Application.StartupPath

    'Set the most recently used files array
    Private ReadOnly MostRecentlyUsedFilePathsStringArray(15) As String

    'Ignore the Enter key, because it is intended for the MessageBox that will be displayed instead.
    Private IgnoreKeyOnGoToBoolean As Boolean = True

    'Ignore the Enter key,otherwise a ding will sound.
    Private IgnoreKeyOnQuickFind As Boolean = True

    'Create a new instance of the Find dialog Form
    Private ReadOnly FindDialog As New FindDialogForm

#End Region

#Region "Routines"
    ''' <summary>
    ''' Field initializers have already run here, so InitializeComponent may rely on them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only when disposing is True; components stays Nothing if
        ' the designer added none.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case so the form's own handle and controls are still
        ' released.
        MyBase.Dispose(disposing)
    End Sub
#End Region

End Class
