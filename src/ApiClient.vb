Imports System.Net
Imports App.Text
Imports Newtonsoft.Json

' The licence service's client: posts a request as JSON and returns the answer's body.
Public Class ApiClient

    Public Class RequestData
        Public Property Url As String
        Public Property MachineId As String
        Public Property ProductCode As String
        Public Property AppVersion As String
        Public Property LicenseKey As String
    End Class

    Public Class ResponseData
        Public Property Message As String
    End Class

    ''' <summary>
    ''' A service that cannot be reached is answered in the service's own form, with the error's
    ''' text as the message, so that the caller always gets a body it can read.
    ''' </summary>
    Public Shared Function Send(ByVal method As String, ByVal data As RequestData) As String
        Try
            Using client As New WebClient()
                client.Headers(HttpRequestHeader.ContentType) = StringTable.Text342()
                Return client.UploadString(data.Url, method, JsonConvert.SerializeObject(data))
            End Using
        Catch ex As Exception
            Return JsonConvert.SerializeObject(New ResponseData With {.Message = ex.Message})
        End Try
    End Function

End Class
