' Stand-ins for the web services TaldaTix calls, which can't be had here: the licence service
' (LicenceService) and the expense service (ExpenseService). Each is a small HTTP server on this
' machine. Run one with "Services.exe licence [address]" or "Services.exe expenses [address] [data file]".
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Threading

Namespace Services
    Public MustInherit Class HttpStub
        Private ReadOnly _listener As New HttpListener

        Protected Sub New(address As String)
            _listener.Prefixes.Add(address)
        End Sub

        Public Sub Start()
            _listener.Start()
            Dim loopThread As New Thread(AddressOf Listen) With {.IsBackground = True}
            loopThread.Start()
        End Sub

        Public Sub [Stop]()
            _listener.Close()
        End Sub

        Private Sub Listen()
            While _listener.IsListening
                Dim context As HttpListenerContext
                Try
                    context = _listener.GetContext()
                Catch ex As Exception
                    Return
                End Try
                Dim status = 200
                Dim body As String
                Dim contentType = "application/json"
                Try
                    Using reader As New StreamReader(context.Request.InputStream, Encoding.UTF8)
                        body = Answer(context.Request, reader.ReadToEnd(), status, contentType)
                    End Using
                Catch ex As Exception
                    status = 500
                    body = ex.Message
                End Try
                Dim bytes = Encoding.UTF8.GetBytes(body)
                context.Response.StatusCode = status
                context.Response.ContentType = contentType
                context.Response.ContentLength64 = bytes.Length
                context.Response.OutputStream.Write(bytes, 0, bytes.Length)
                context.Response.Close()
            End While
        End Sub

        ''' <summary>
        ''' The response body for one request; status and content type may be changed.
        ''' </summary>
        Protected MustOverride Function Answer(request As HttpListenerRequest, body As String, ByRef status As Integer, ByRef contentType As String) As String
    End Class

    Module Program
        Sub Main(args As String())
            Dim server As HttpStub
            If args.Length > 0 AndAlso args(0) = "licence" Then
                server = New LicenceService(If(args.Length > 1, args(1), "http://localhost:5081/"))
            Else
                server = New ExpenseService(If(args.Length > 1, args(1), "http://localhost:5080/"),
                                            If(args.Length > 2, args(2), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "expenses.json")))
            End If
            server.Start()
            Console.WriteLine("Listening; press Enter to stop.")
            Console.ReadLine()
            server.Stop()
        End Sub
    End Module
End Namespace
