'Remove(productKey) against the licence stand-in; one class, since PROXY.CFG is one file.
Public Class RemoveTest
    Implements IDisposable

    ''' <summary>
    ''' PROXY.CFG lives in the machine-wide application data folder and is shared by every test, so
    ''' it is saved here and restored in Dispose.
    ''' </summary>
    Private ReadOnly proxyPath As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "PROXY.CFG")
    Private ReadOnly savedProxy As Byte()
    Private ReadOnly server As Process
    Private ReadOnly serverUrl As String

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own stub server and starts
    ''' with no PROXY.CFG.
    ''' </summary>
    Public Sub New()
        If IO.File.Exists(proxyPath) Then
            savedProxy = IO.File.ReadAllBytes(proxyPath)
            IO.File.Delete(proxyPath)
        End If
        Dim port As Integer = FreePort()
        server = Process.Start(New ProcessStartInfo("mono", "LicenseServer.exe " & port) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory})
        ' The stub prints this line only after listener.Start, so reading it ensures the server is
        ' listening before Remove sends anything.
        server.StandardOutput.ReadLine() 'listening on ...
        serverUrl = "http://127.0.0.1:" & port
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Puts back the saved file byte for byte, or deletes any file the test created.
        server.Kill()
        If savedProxy IsNot Nothing Then IO.File.WriteAllBytes(proxyPath, savedProxy) Else IO.File.Delete(proxyPath)
    End Sub

    Private Shared Function FreePort() As Integer
        ' Port 0 lets the OS pick an unused port, which is read back from LocalEndpoint once the
        ' listener has started.
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        listener.Start()
        FreePort = CType(listener.LocalEndpoint, Net.IPEndPoint).Port
        listener.Stop()
    End Function

    Private Function RunRemove(ByVal pk As String, ByVal url As String) As Initialize
        Dim init As New Initialize()
        init(Initialize._BASEURL) = url
        ' Remove returns True in every case here, even when the server refuses or is absent;
        ' failure shows up in REMEX and LICENSENEW.
        Assert.True(init.Remove(pk))
        Return init
    End Function

    Private Shared Function Remex(ByVal init As Initialize) As String
        Dim messages As New List(Of String)
        Dim ex As Exception = init(Initialize._REMEX)
        Do While ex IsNot Nothing
            messages.Add(ex.Message)
            ex = ex.InnerException
        Loop
        Return String.Join(Environment.NewLine, messages)
    End Function

    Private Sub WriteProxyId(ByVal id As Byte())
        ' BitConverter gives "01-FF" for {1, 255}, which is written as "01:FF".
        IO.File.WriteAllText(proxyPath, "<config><id>" & BitConverter.ToString(id).Replace("-", ":") & "</id></config>")
    End Sub

    Private Function ProxyId() As Byte()
        Dim doc As New Xml.XmlDocument()
        doc.Load(proxyPath)
        ' This reverses WriteProxyId: "01:FF" is split and parsed from hex back to {1, 255}.
        Return doc.DocumentElement("id").InnerText.Split(":"c).Select(Function(h) Convert.ToByte(h, 16)).ToArray()
    End Function

    <Fact>
    Public Sub PlainKeyTakesTheEmbeddedIdAndSavesIt()
        Dim init As Initialize = RunRemove("ABC", serverUrl)

        Assert.Equal("EMBEDDED", init(Initialize._HFROM))
        Dim hwid As Byte() = Convert.FromBase64String(init(Initialize._HARDWAREID))
        Assert.Equal(16, hwid.Length)
        Assert.Equal("RETRYLATER@READALL", init(Initialize._LICENSENEW))
        Assert.Contains("@POSTREMOTE : REMOTE:REFUSED", Remex(init))
        ' Remove has written the embedded id into PROXY.CFG in the colon-hex form.
        Assert.Equal(hwid, ProxyId())
    End Sub

    <Fact>
    Public Sub KeyWithBangResetsTheKeyAndIgnoresTheProxyId()
        ' A proxy id is present, yet the '!' in the key makes Remove use the embedded id instead.
        WriteProxyId(New Byte(15) {})

        Dim init As Initialize = RunRemove("AB!C", serverUrl)

        Assert.Equal("ABC", init(Initialize._RESETPK))
        Assert.Equal("EMBEDDED", init(Initialize._HFROM))
    End Sub

    <Fact>
    Public Sub EmptyKeyTakesTheIdOfProxyCfg()
        ' The bytes are 15, 30, … 240, all within Byte range, written as "0F:1E:…:F0".
        Dim id As Byte() = Enumerable.Range(1, 16).Select(Function(i) CByte(i * 15)).ToArray()
        WriteProxyId(id)

        Dim init As Initialize = RunRemove("", serverUrl)

        Assert.Equal("FILE PROXY", init(Initialize._HFROM))
        Assert.Equal(Convert.ToBase64String(id), init(Initialize._HARDWAREID))
        Assert.Equal("", init(Initialize._RESETPK))
        Assert.Equal("", init(Initialize._LICENSENEW))
    End Sub

    <Fact>
    Public Sub NoServerListeningMeansRetryLater()
        ' A freshly released free port has nothing listening, so the send step fails, while Remove
        ' still returns True.
        Dim init As Initialize = RunRemove("ABC", "http://127.0.0.1:" & FreePort())

        Assert.Contains("@POSTSEND", Remex(init))
        Assert.Equal("RETRYLATER@READALL", init(Initialize._LICENSENEW))
    End Sub

End Class
