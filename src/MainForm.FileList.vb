' Declares the form's file-list controls (buttons, a three-column list view, status labels, a
' context menu, format radio buttons) as WithEvents fields, plus two delegate signatures for file
' progress and file events.
Imports System.Runtime.CompilerServices
Imports System.Management
Imports System.Security.Permissions
Imports Newtonsoft.Json
Imports VB = Microsoft.VisualBasic

Partial Public Class MainForm
    Inherits Form

    Friend WithEvents cmdAddFolder As Button
    Friend WithEvents cmdRemoveSelected As Button
    Friend WithEvents cmdClearFileList As Button
    Friend WithEvents Panel31 As Panel
    ''' <summary>
    ''' Because this is WithEvents, assigning a different ListView to it moves every Handles-clause
    ''' handler onto the new instance.
    ''' </summary>
    Friend WithEvents lstFiles As ListView
    Friend WithEvents ColumnHeader4 As ColumnHeader
    Friend WithEvents ColumnHeader6 As ColumnHeader
    Friend WithEvents ColumnHeader7 As ColumnHeader
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel
    Friend WithEvents lblStatus As ToolStripStatusLabel
    Friend WithEvents btnFolderOption As Button
    Friend WithEvents lblFiles As Label
    Friend WithEvents btnOpenFolder As Button
    Friend WithEvents _filesContextMenu As ContextMenuStrip
    Friend WithEvents _deleteMenuItem As ToolStripMenuItem
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Panel5 As Panel
    Friend WithEvents optDocx As RadioButton
    Friend WithEvents optDoc As RadioButton
    ''' <summary>
    ''' Unlike the Friend fields above, these three are Private, so only MainForm's own code can
    ''' reach them.
    ''' </summary>
    Private WithEvents panelOtp As Panel
    Private WithEvents Label1 As Label
    Private WithEvents label8 As Label

    ''' <summary>
    ''' Handlers receive the sender, an integer file count, a directory string and a file path.
    ''' </summary>
    Public Delegate Sub FileProgressHandler(sender As Object, numFiles As Integer, currentDirectory As String, filePath As String)
    ''' <summary>
    ''' fName is typed Object, so handlers must cast it before use.
    ''' </summary>
    Public Delegate Sub FileEventHandler(sender As Object, fName As Object, listOfFiles As String)
End Class
