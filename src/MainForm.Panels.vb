' Declares MainForm's dialogs, timer, context menus, panels, labels, buttons and background
' workers as Friend WithEvents fields, so any method in this partial class that names one of them
' in a Handles clause is wired to its events whenever the field is assigned. No control is
' created, sized or placed here, and each field stays Nothing until it is assigned.
Imports System.Drawing.Drawing2D
Imports System.Security.Cryptography
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Partial Public Class MainForm
    Inherits Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Modal dialogs such as this one, FolderBrowser and ColorPicker return a DialogResult from
    ''' ShowDialog, so their FileName, SelectedPath or Color should be read only after checking for
    ''' OK.
    ''' </summary>
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents FolderBrowser As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ColorPicker As System.Windows.Forms.ColorDialog
    Friend WithEvents _exitCloseLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread through the message loop, so its handlers
    ''' can update labels and panels directly, but a slow handler freezes the form.
    ''' </summary>
    Friend WithEvents RefreshTimer As System.Windows.Forms.Timer
    ''' <summary>
    ''' Reassigning a WithEvents field detaches Handles-clause handlers from the old object and
    ''' attaches them to the new one, so swapping a menu or item here moves its click handling with
    ''' it.
    ''' </summary>
    Friend WithEvents _replaceContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents _replacePmMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _replaceTcMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _replaceMlbMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _findContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents _findPmMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _findTcMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _findAdMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _findAlMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _findMlbMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _findAcMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InfoLabel As System.Windows.Forms.Label
    Friend WithEvents HeaderPanel As System.Windows.Forms.Panel
    Friend WithEvents FooterPanel As System.Windows.Forms.Panel
    Friend WithEvents SidebarPanel As System.Windows.Forms.Panel
    Friend WithEvents ToolbarPanel As System.Windows.Forms.Panel
    Friend WithEvents _progressStatusLabel As System.Windows.Forms.Label
    Friend WithEvents _stopButton As System.Windows.Forms.Button
    Friend WithEvents _processingPanel As System.Windows.Forms.Panel
    Friend WithEvents DetailPanel As System.Windows.Forms.Panel
    Friend WithEvents ListPanel As System.Windows.Forms.Panel
    Friend WithEvents GridPanel As System.Windows.Forms.Panel
    Friend WithEvents ScrollPanel As System.Windows.Forms.Panel
    Friend WithEvents _processStatusLabel As System.Windows.Forms.Label
    Friend WithEvents BodyPanel As System.Windows.Forms.Panel
    Friend WithEvents MarginPanel As System.Windows.Forms.Panel
    Friend WithEvents HintLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' DoWork runs on a thread-pool thread and must not touch these controls, while ProgressChanged
    ''' and RunWorkerCompleted are raised on the UI thread when RunWorkerAsync is called from it,
    ''' which is where panels and labels may be updated.
    ''' </summary>
    Friend WithEvents LoadWorker As System.ComponentModel.BackgroundWorker
    ''' <summary>
    ''' Follows the same threading rules as LoadWorker. Calling RunWorkerAsync while IsBusy is
    ''' still True throws InvalidOperationException.
    ''' </summary>
    Friend WithEvents SaveWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents _exitPanel As System.Windows.Forms.Panel
    Friend WithEvents FilterPanel As System.Windows.Forms.Panel
    Friend WithEvents SearchPanel As System.Windows.Forms.Panel
    Friend WithEvents ResultsPanel As System.Windows.Forms.Panel
    Friend WithEvents NavigationPanel As System.Windows.Forms.Panel
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
    Friend WithEvents ProgressPanel As System.Windows.Forms.Panel
    Friend WithEvents _exitCancelButton As System.Windows.Forms.Button
    Friend WithEvents ConfirmButton As System.Windows.Forms.Button
    Friend WithEvents ButtonPanel As System.Windows.Forms.Panel
    Friend WithEvents CountLabel As System.Windows.Forms.Label
    Friend WithEvents ListingPanel As System.Windows.Forms.Panel
    Friend WithEvents _processPanel As System.Windows.Forms.Panel
    Friend WithEvents EditorPanel As System.Windows.Forms.Panel
    Friend WithEvents InspectorPanel As System.Windows.Forms.Panel
    Friend WithEvents LogPanel As System.Windows.Forms.Panel
    Friend WithEvents ColumnPanel As System.Windows.Forms.Panel
    Friend WithEvents RowPanel As System.Windows.Forms.Panel
    Friend WithEvents CellPanel As System.Windows.Forms.Panel
    Friend WithEvents VersionLabel As System.Windows.Forms.Label
    Friend WithEvents DividerPanel As System.Windows.Forms.Panel
    ''' <summary>
    ''' Handlers bound with Handles CheckedChanged run on every toggle, including changes made from
    ''' code.
    ''' </summary>
    Friend WithEvents _datedFolderCheckBox As System.Windows.Forms.CheckBox
#End Region

End Class
