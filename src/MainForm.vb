' Declares the form's instance state as fields; nothing here initializes them, so each starts at
' its type's default (Nothing, False or zero) until other code of the class assigns it.
Imports System.Threading
Imports System.ComponentModel
Imports System.Management

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "Declaration"
    Dim _hadError As Boolean
    Dim _datedFolderName As String
    ''' <summary>
    ''' Declared without bounds, so it is Nothing until something allocates or assigns it.
    ''' </summary>
    Dim _replacementTable(,) As String
    Dim _baseFolder As String

    Dim _processedCount As Integer
    Dim _totalCount As Integer
    Dim _errorCount As Integer
    ''' <summary>
    ''' Public fields like this one can be read and written by any code holding the form instance.
    ''' </summary>
    Public _contextPoint As Point
    Dim _outputFolder As String
    Dim _overwriteExisting As Boolean
    Public _confirmed As Boolean
    Public _cancelRequested As Boolean
    Public _includeHiddenFiles As Boolean
    Public _matchCase As Boolean
    Public _matchWholeWord As Boolean
    Dim _fileIndex As Integer
    Dim _processedCount2 As Integer
    ''' <summary>
    ''' Defaults to Date.MinValue until assigned.
    ''' </summary>
    Dim _startTime As Date
    Dim _endTime As Date
    Dim _elapsedTime As TimeSpan
    Dim _lastStatus As String
    Dim _isBusy As Boolean
    Dim _isRunning As Boolean
    Dim _selectedFiles() As String
    Dim _documentPath As String
    Dim _targetFolder As String
    Dim _currentItem As ListViewItem
    Dim _lateBoundTarget As Object
    Dim _replaceText As String
    Dim _saveAsDocx As Boolean

    Dim _progressForm As ProgressForm
    Dim _lastSavedPath As String
#End Region

    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private _components As System.ComponentModel.IContainer

End Class
