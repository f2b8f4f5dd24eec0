Imports System.IO
Imports System.Runtime.InteropServices

' A stand-in for the word processor's automation object: the program creates it by its ProgId,
' opens each document with it and saves the document under a new name. It holds the opened
' document's bytes and writes them as they are: it converts nothing.
<ProgId("Word.Application")>
Public Class Application

    ''' <summary>
    ''' Version is a fixed "16.0" in this stub, whatever the machine has; Word reports its own
    ''' installed version.
    ''' </summary>
    Public Property Visible As Boolean
    Public ReadOnly Property Version As String = "16.0"
    Public ReadOnly Property Documents As New Documents(Me)
    Public Property ActiveDocument As Document

End Class

Public Class Documents

    Private ReadOnly _application As Application

    Public Sub New(ByVal application As Application)
        _application = application
    End Sub

    Public Function Open(FileName As Object, ConfirmConversions As Object, [ReadOnly] As Object, AddToRecentFiles As Object,
                         PasswordDocument As Object, PasswordTemplate As Object, Revert As Object, WritePasswordDocument As Object,
                         WritePasswordTemplate As Object, Format As Object, Encoding As Object, Visible As Object) As Document
        ' Only FileName is used: the stub reads the raw bytes and ignores every other argument,
        ' whereas Word parses the document and honours options such as ReadOnly and the passwords.
        _application.ActiveDocument = New Document With {.FullName = FileName, .Content = File.ReadAllBytes(FileName)}
        Return _application.ActiveDocument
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

    ''' <summary>
    ''' FileFormat and the other options are ignored, so the opened bytes are written unchanged
    ''' under the new name; Word converts the document to the requested format.
    ''' </summary>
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
    End Sub

End Class
