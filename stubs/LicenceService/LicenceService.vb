Imports System.Net
Imports System.Text
Imports System.Threading

' A stand-in for the licence service: a small HTTP server on this machine that refuses every
' request with a JSON Message. It knows no licence and never answers that one is valid.
Public Class LicenceService

    Private ReadOnly _listener As New HttpListener()

    Public Sub New(ByVal prefix As String)
        _listener.Prefixes.Add(prefix)
    End Sub

    Public Sub Start()
        _listener.Start()
        Dim server As New Thread(AddressOf Serve) With {.IsBackground = True}
        server.Start()
    End Sub

    Public Sub [Stop]()
        _listener.Close()
    End Sub

    Private Sub Serve()
        Try
            Do
                Dim context = _listener.GetContext()
                Dim body = Encoding.UTF8.GetBytes("{""Message"": ""Refused: this copy is not registered.""}")
                context.Response.ContentType = "application/json"
                context.Response.OutputStream.Write(body, 0, body.Length)
                context.Response.Close()
            Loop
        Catch ex As Exception
            ' The listener was closed.
        End Try
    End Sub

    ''' <summary>
    ''' Serves at the prefix it is given, by default the port of the program's shipped ServiceUrl.
    ''' </summary>
    Public Shared Sub Main(ByVal args() As String)
        Dim service As New LicenceService(If(args.Length > 0, args(0), "http://127.0.0.1:47811/"))
        service.Start()
        Console.WriteLine("Licence service stand-in listening; Ctrl+C ends it.")
        Thread.Sleep(Timeout.Infinite)
    End Sub

End Class
