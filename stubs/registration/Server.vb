' Stands in for the vendor's registration server, the address in the setting RegistrationAddress
' (by default the one frmTest uses), which Register in Module1 asks with install_regcode,
' install_computer and install_school. It listens on 127.0.0.1 only, logs each request it gets
' to its console and refuses every registration (HTTP 403): it never accepts one.
Public Class Server
    Private ReadOnly listener As New HttpListener

    Public Sub New(ByVal port As Integer)
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
    End Sub

    ''' <summary>
    ''' Starts listening and answers each request on a background thread until [Stop].
    ''' </summary>
    Public Sub Start()
        listener.Start()
        Dim t As New Threading.Thread(AddressOf Serve)
        t.IsBackground = True
        t.Start()
    End Sub

    Public Sub [Stop]()
        listener.Close()
    End Sub

    Private Sub Serve()
        Do
            Dim ctx As HttpListenerContext
            Try
                ctx = listener.GetContext()
            Catch ex As Exception
                Exit Sub ' the listener was closed
            End Try
            Dim q As Collections.Specialized.NameValueCollection = ctx.Request.QueryString
            Console.WriteLine(Now & " " & ctx.Request.Url.AbsolutePath & " regcode=" & q("install_regcode") _
                & " computer=" & q("install_computer") & " school=" & q("install_school") & " -> 403 refused")
            Dim body As Byte() = Text.Encoding.UTF8.GetBytes("Registration refused.")
            ctx.Response.StatusCode = 403
            ctx.Response.ContentType = "text/plain"
            ctx.Response.ContentLength64 = body.Length
            ctx.Response.OutputStream.Write(body, 0, body.Length)
            ctx.Response.Close()
        Loop
    End Sub
End Class

Module Program
    ''' <summary>
    ''' mono registration.exe [port]: the port defaults to 8087.
    ''' </summary>
    Sub Main(ByVal args As String())
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), 8087)
        Dim s As New Server(port)
        s.Start()
        Console.WriteLine("Registration server stand-in on http://127.0.0.1:" & port & "/ refusing every registration (Ctrl+C ends it)")
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module
