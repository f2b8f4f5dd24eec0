Imports System.Threading
Imports System.ComponentModel
Imports System.Management

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "Declaration"
    ''' <summary>
    ''' Class-level Dim fields are Private, while the Public ones below can be read and set from
    ''' other types. Until assigned, Booleans are False, numbers are 0 and strings are Nothing.
    ''' </summary>
    Dim _hadError As Boolean
    Dim _findText As String
    ''' <summary>
    ''' Declared without bounds, so the array is Nothing until it is ReDim'd or assigned. Indexing
    ''' it or calling GetLength before then throws NullReferenceException.
    ''' </summary>
    Dim _replacementTable(,) As String
    Dim _baseFolder As String

    Dim _processedCount As Integer
    Dim _totalCount As Integer
    Dim _errorCount As Integer
    ''' <summary>
    ''' Point is a structure, so this starts at (0, 0) rather than Nothing.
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
    ''' An unset Date holds Date.MinValue, so subtracting an unset start time from Now gives a span
    ''' of thousands of years instead of zero.
    ''' </summary>
    Dim _startTime As Date
    Dim _endTime As Date
    ''' <summary>
    ''' Stays TimeSpan.Zero until assigned.
    ''' </summary>
    Dim _elapsedTime As TimeSpan
    Dim _lastStatus As String
    Dim _isBusy As Boolean
    Dim _isRunning As Boolean
    ''' <summary>
    ''' Nothing until assigned, like the table above, so check for Nothing before reading Length.
    ''' </summary>
    Dim _selectedFiles() As String
    Dim _selectedDirectory As String
    Dim _targetFolder As String
    ''' <summary>
    ''' A ListViewItem can belong to only one ListView at a time. Adding this instance to another
    ''' list while it is still in one throws ArgumentException, so Clone it or Remove it first.
    ''' </summary>
    Dim _currentItem As ListViewItem
    ''' <summary>
    ''' With Option Strict Off, member calls on an Object field bind at run time. A misspelled
    ''' member fails only when that line executes, with MissingMemberException.
    ''' </summary>
    Dim _lateBoundTarget As Object
    Dim _replaceText As String
    Dim _compactMode As Boolean

    Dim _progressForm As ProgressForm
    Dim _lastSavedPath As String
#End Region

    ''' <summary>
    ''' Components placed in this container are disposed along with it.
    ''' </summary>
    Private _components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets Handles clauses follow whatever instance the field holds. Assigning a new
    ''' instance moves the handlers to it, and assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents _fileOpenDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents _helpLabel As System.Windows.Forms.Label
    Friend WithEvents _progressLabel As System.Windows.Forms.Label
    Friend WithEvents Panel7Host As System.Windows.Forms.Panel
    Friend WithEvents Panel30Host As System.Windows.Forms.Panel
    Friend WithEvents Panel2Host As System.Windows.Forms.Panel
    Friend WithEvents Panel1Host As System.Windows.Forms.Panel
    Friend WithEvents Panel68Host As System.Windows.Forms.Panel
    Friend WithEvents Panel69Host As System.Windows.Forms.Panel
    Friend WithEvents Panel70Host As System.Windows.Forms.Panel
    Friend WithEvents Panel71Host As System.Windows.Forms.Panel
    Friend WithEvents Panel73Host As System.Windows.Forms.Panel
    Friend WithEvents Panel3Host As System.Windows.Forms.Panel
    Friend WithEvents _label11 As System.Windows.Forms.Label
    ''' <summary>
    ''' DoWork runs on a thread-pool thread and must not touch controls. ProgressChanged and
    ''' RunWorkerCompleted are raised on the UI thread when RunWorkerAsync is called from it.
    ''' CancelAsync only sets CancellationPending, which DoWork has to check.
    ''' </summary>
    Friend WithEvents _scanWorker As System.ComponentModel.BackgroundWorker
    ''' <summary>
    ''' Follows the same threading rules as _scanWorker. Calling RunWorkerAsync while IsBusy is
    ''' still True throws InvalidOperationException.
    ''' </summary>
    Friend WithEvents _replaceWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents Panel85Host As System.Windows.Forms.Panel
    Friend WithEvents Panel84Host As System.Windows.Forms.Panel
    Friend WithEvents Panel86Host As System.Windows.Forms.Panel
    Friend WithEvents Panel87Host As System.Windows.Forms.Panel
    Friend WithEvents _label46Caption As System.Windows.Forms.Label
    Friend WithEvents Panel88Host As System.Windows.Forms.Panel
    Friend WithEvents _secondaryButton As System.Windows.Forms.Button
    Friend WithEvents Panel89Host As System.Windows.Forms.Panel
    Friend WithEvents _label47Caption As System.Windows.Forms.Label
    Friend WithEvents _mainPanel As System.Windows.Forms.Panel
    Friend WithEvents Panel4Host As System.Windows.Forms.Panel
    Friend WithEvents Panel66Host As System.Windows.Forms.Panel
    Friend WithEvents Panel65Host As System.Windows.Forms.Panel
    Friend WithEvents Panel64Host As System.Windows.Forms.Panel
    Friend WithEvents Panel63Host As System.Windows.Forms.Panel
    Friend WithEvents Panel13Host As System.Windows.Forms.Panel
    Friend WithEvents _label4Caption As System.Windows.Forms.Label
    Friend WithEvents Panel8Host As System.Windows.Forms.Panel
    Friend WithEvents _overwriteCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _removeSelectedButton As System.Windows.Forms.Button
    Friend WithEvents _clearFileListButton As System.Windows.Forms.Button
    Friend WithEvents Panel31Host As System.Windows.Forms.Panel
    Friend WithEvents _fileListView As System.Windows.Forms.ListView
    Friend WithEvents _firstColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents _secondColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents _dateColumnHeader As System.Windows.Forms.ColumnHeader
    Friend WithEvents _statusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents _statusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents _statusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents _folderOptionButton As System.Windows.Forms.Button
    Friend WithEvents _filesCountLabel As System.Windows.Forms.Label
    Friend WithEvents _openFolderButton As System.Windows.Forms.Button
    Friend WithEvents _primaryTableLayout As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel5Host As System.Windows.Forms.Panel
    ''' <summary>
    ''' RadioButtons that share a parent container clear each other automatically. Buttons in
    ''' different containers do not.
    ''' </summary>
    Friend WithEvents _docxRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _docRadio As System.Windows.Forms.RadioButton
    Friend WithEvents _otpPanel As System.Windows.Forms.Panel
    Friend WithEvents _label1Caption As System.Windows.Forms.Label

End Class
