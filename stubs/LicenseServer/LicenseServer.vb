'Stand-in for the licence server, so that Initialize.Remove runs here: LicenseServer.exe <port>
'answers GET /default.aspx?msg=...&ack=... on 127.0.0.1 and always refuses. It holds no private
'key, so it cannot read msg, and it never answers in base 64.
Module LicenseServer

    Sub Main(ByVal args As String())
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & Integer.Parse(args(0)) & "/")
        listener.Start()
        Console.WriteLine("listening on " & listener.Prefixes.First())

        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Dim request As HttpListenerRequest = context.Request
            Dim answer As String
            If IsSafeBase64(request.QueryString("msg")) AndAlso IsSafeBase64(request.QueryString("ack")) Then
                answer = "REFUSED: no licence for this request"
            Else
                answer = "ERROR: msg and ack must be given in safe base 64"
            End If

            Dim body As Byte() = Encoding.UTF8.GetBytes(answer)
            context.Response.ContentType = "text/plain; charset=utf-8"
            context.Response.OutputStream.Write(body, 0, body.Length)
            context.Response.Close()
        Loop
    End Sub

    'base 64 as Initialize.safeb64 writes it: '-' '_' ',' for '+' '/' '='
    Private Function IsSafeBase64(ByVal value As String) As Boolean
        Return Not String.IsNullOrEmpty(value) AndAlso value.Length Mod 4 = 0 AndAlso
            RegularExpressions.Regex.IsMatch(value, "^[A-Za-z0-9_-]*,{0,2}$")
    End Function

End Module
