Imports System.IO
Imports System.Runtime.InteropServices

' A stand-in for the word processor's automation object: the program creates it by its ProgId,
' opens each document with it and saves the document under a new name. It holds the opened
' documents' bytes until they are closed and writes them as they are: it converts nothing.
<ProgId("Word.Application")>
Public Class Application

    Public Property Visible As Boolean
    Public ReadOnly Property Version As String = "16.0"
    Public ReadOnly Property Documents As New Documents()

    ' The last document opened and not closed yet; with none open this throws, as the real one does.
    Public ReadOnly Property ActiveDocument As Document
        Get
            Return Documents.Opened.Last()
        End Get
    End Property

End Class

Public Class Documents

    Friend ReadOnly Opened As New List(Of Document)

    Public ReadOnly Property Count As Integer
        Get
            Return Opened.Count
        End Get
    End Property

    Public Function Open(FileName As Object, ConfirmConversions As Object, [ReadOnly] As Object, AddToRecentFiles As Object,
                         PasswordDocument As Object, PasswordTemplate As Object, Revert As Object, WritePasswordDocument As Object,
                         WritePasswordTemplate As Object, Format As Object, Encoding As Object, Visible As Object) As Document
        Opened.Add(New Document With {.FullName = FileName, .Content = File.ReadAllBytes(FileName), .Owner = Me})
        Return Opened.Last()
    End Function

    Public Function OpenNoRepairDialog(FileName As Object, ConfirmConversions As Object, [ReadOnly] As Object, AddToRecentFiles As Object,
                                       PasswordDocument As Object, PasswordTemplate As Object, Revert As Object, WritePasswordDocument As Object,
                                       WritePasswordTemplate As Object, Format As Object, Encoding As Object, Visible As Object) As Document
        Return Open(FileName, ConfirmConversions, [ReadOnly], AddToRecentFiles, PasswordDocument, PasswordTemplate, Revert,
                    WritePasswordDocument, WritePasswordTemplate, Format, Encoding, Visible)
    End Function

End Class

Public Class Document

    Public Property FullName As String
    Public Property Content As Byte()
    Public Property TrackRevisions As Boolean
    Public Property ShowRevisions As Boolean
    Friend Property Owner As Documents

    Public Sub SaveAs(FileName As Object, FileFormat As Object, LockComments As Object, Password As Object, AddToRecentFiles As Object,
                      WritePassword As Object, ReadOnlyRecommended As Object, EmbedTrueTypeFonts As Object,
                      SaveNativePictureFormat As Object, SaveFormsData As Object, SaveAsAOCELetter As Object)
        FullName = FileName
        Save()
    End Sub

    Public Sub Save()
        File.WriteAllBytes(FullName, Content)
    End Sub

    Public Sub Close(ByVal SaveChanges As Object)
        If SaveChanges Then Save()
        Owner.Opened.Remove(Me)
    End Sub

End Class
