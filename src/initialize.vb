Imports System.Text
Imports System.Security.Cryptography
Imports System.Net
Imports System.Management
Imports System.Drawing


Partial Public Class Initialize
    Inherits Dictionary(Of String, Object)


    ''' <summary>
    ''' Field separator shared by both directions: _POST joins the request fields with it and
    ''' ReadALL splits the decrypted reply on it, so both must use the same character.
    ''' </summary>
    Shared ReadOnly POST_sepchr8 As Char = Convert.ToChar(8)

    'oggetto che ritorna nell'avvio dell'applicazione.
    Public Function Remove(ByVal pk As String) As Boolean
        ' Startup sequence: resolve the hardware id, optionally get a reset key, then request the
        ' license with type 1 and load the reply into the dictionary. A "!" anywhere in the key
        ' turns on license-fix mode and is then stripped, e.g. "AB!C" becomes "ABC" with the flag
        ' True. Every step uses Dictionary.Add, so a second call on the same instance makes those
        ' Adds throw, and the Try blocks below log the errors.
        Dim _IS_FIXLICENSE As Boolean = False
        If Not String.IsNullOrEmpty(pk) Then
            If pk.Contains("!") Then
                'FIX LICENZA
                _IS_FIXLICENSE = True
                pk = pk.Replace("!", "")
            End If
        End If

        Try
            ' InitHWID also records _HFROM, which the next block reads; if it throws first, _HFROM
            ' is missing and the lookup below fails, which is logged as RESETPK.
            Add(_HARDWAREID, InitHWID(pk, _IS_FIXLICENSE, _PROXY_HWID))
        Catch ex As Exception
            LogEX(ex, "INITHWID")
        End Try

        Try
            If _IS_FIXLICENSE Then
                ' In fix mode the cleaned key itself becomes the reset key.
                Add(_RESETPK, pk)

            ElseIf String.IsNullOrEmpty(pk) And Me(_HFROM).ToString = "FILE PROXY" Then
                'e' un id proxy - pulisco IL LICENSE (sopratutto se è vecchia)
                pk = _POST(2, Me(_APPCODE).ToString, Me(_HARDWAREID).ToString)
                ' _POST returns Nothing on failure, so this normalizes _RESETPK to a String. The
                ' type 1 request below then runs with whatever key is left; an empty key makes
                ' _POST return "" without contacting the server, and ReadALL stores an empty
                ' _LICENSENEW.
                If pk Is Nothing Then pk = ""
                Add(_RESETPK, pk)
            End If
        Catch ex As Exception
            LogEX(ex, "RESETPK")
        End Try


        Try
            ' The reply is parsed before the product name is adjusted, because
            ' SET_PRODUCTNAME_BASED_ON_FLAGS reads flags that only ReadALL adds. Returns False
            ' only when this block throws; earlier failures are logged but do not change the
            ' result.
            ReadALL(_POST(1, pk, Me(_HARDWAREID).ToString), _LICENSENEW)
            SET_PRODUCTNAME_BASED_ON_FLAGS()
            Return True
        Catch ex As Exception
            LogEX(ex, "REMOVE:[" & pk & "]")
            Return False
        End Try

    End Function


    'recupera le proxy impostazioni da un file xml
    'setta il webproxy oggetto
    Private Function InitProxy(ByVal url As String) As WebProxy
        'ritorna il webproxy oggetto
        If String.IsNullOrEmpty(myP("Proxy_Server")) Then Return Nothing

        Dim _proxy_builder As New StringBuilder("http://" & myP("Proxy_Server"))
        Dim _proxy_port As Integer = 0
        Integer.TryParse(myP("Proxy_Port"), _proxy_port)
        Select Case _proxy_port
            Case 0, 80
            Case Else
                _proxy_builder.Append(":" & _proxy_port.ToString)
        End Select

        Dim _proxy_credential As New CredentialCache
        Dim _proxy_networkcredential As NetworkCredential
        If String.IsNullOrEmpty(myP("Proxy_Domain")) Then
            _proxy_networkcredential = New NetworkCredential(myP("Proxy_Login"), myP("Proxy_Password"))
        Else
            _proxy_networkcredential = New NetworkCredential(myP("Proxy_Login"), myP("Proxy_Password"), myP("Proxy_Domain"))
        End If
        _proxy_credential.Add(New Uri(url), "Basic", _proxy_networkcredential)
        ' The returned proxy bypasses local addresses (True) and carries the network credential
        ' directly.
        Return New WebProxy(_proxy_builder.ToString, True, Nothing, _proxy_networkcredential)

    End Function

    ''' <summary>
    ''' Cached PROXY.CFG from the common application data folder. Nothing means the file is missing
    ''' or unreadable, so myP tries to load it again on every read until the file appears.
    ''' </summary>
    Private _myP As Xml.XmlDocument = Nothing

    ''' <summary>
    ''' A missing file and a parse error both leave _myP as Nothing, so callers treat them alike as
    ''' no configuration. Only parse errors are logged.
    ''' </summary>
    Private Sub LoadMyProxy()

        Dim _path_myProxy As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "PROXY.CFG")
        _myP = New Xml.XmlDocument
        If Not IO.File.Exists(_path_myProxy) Then
            _myP = Nothing
            Return
        End If
        Dim fs As IO.FileStream = Nothing
        Try
            _myP.Load(_path_myProxy)
        Catch ex As Exception
            LogEX(ex, "LOADPROXY")
            _myP = Nothing
        End Try

    End Sub
    ''' <summary>
    ''' Looks up the root's child element named by the lower-cased setting, e.g. "Proxy_Port" reads
    ''' &lt;proxy_port&gt;. Returns Nothing when there is no file and "" when the element is absent;
    ''' callers test with IsNullOrEmpty, so both mean unset.
    ''' </summary>
    Private ReadOnly Property myP(ByVal name As String) As String
        Get
            If _myP Is Nothing Then LoadMyProxy()
            If _myP Is Nothing Then Return Nothing
            Dim _x As Xml.XmlNode = _myP.DocumentElement.SelectSingleNode(name.ToLower)
            If _x IsNot Nothing Then Return _x.InnerText Else Return ""

        End Get
    End Property

    'qualunque IP, identifica univocamente un Computer.
    Private Function GetHWID() As Byte()
        ' Sixteen bytes, the size of an MD5 hash, so the fallback below can fill it with four
        ' 4-byte slices.
        Dim hwid(15) As Byte

        Try


            Dim _CPUID As String = ""
            Dim _HDDID As String = ""
            ' Joins the processor ids of every processor with the serial number of the first
            ' physical drive. If either is empty, the throw sends control to the fallback id.
            For Each _ManagementObject As ManagementObject In New ManagementObjectSearcher("SELECT * FROM Win32_Processor").Get
                _CPUID &= _ManagementObject("ProcessorID").ToString.Trim
            Next
            For Each _m As ManagementObject In New ManagementObjectSearcher("SELECT * FROM Win32_PhysicalMedia WHERE Tag = '\\\\.\\PHYSICALDRIVE0'").Get
                _HDDID &= _m("SerialNumber").ToString.Trim()
            Next

            If String.IsNullOrEmpty(_CPUID) OrElse String.IsNullOrEmpty(_HDDID) Then Throw New Exception("WMI INFO NOT FOUND!")

            ' The hash covers the UTF-16 bytes of the joined ids, so the same hardware always
            ' gives the same 16 bytes.
            Dim _MD5 As New MD5CryptoServiceProvider
            hwid = _MD5.ComputeHash(Encoding.Unicode.GetBytes(_CPUID & _HDDID))
        Catch ex As Exception

            'fail...

            Dim _SysInfo As New SYSTEM_INFO
            P(_SysInfo)
            Dim _VolumeName As New StringBuilder(256)
            Dim _VolumeSerialNumber As Integer, _MaximumComponentLength As Integer, _SystemFlags As Integer
            Dim _FileSystemName As New StringBuilder(256)
            ' The drive root is the first three characters of the executing assembly's path, e.g.
            ' "C:\".
            Dim _GetVolumeInformationResult As Boolean = V(Reflection.Assembly.GetExecutingAssembly().Location.Substring(0, 3), _VolumeName, 256, _VolumeSerialNumber, _MaximumComponentLength, _SystemFlags, _FileSystemName, 256)

            ' The fallback id is four 32-bit values laid end to end. For example, architecture 9
            ' with 4 processors gives (9 << 4) Xor 4 = 144 Xor 4 = 148 in bytes 0-3.
            Dim _Processor As Integer = ((_SysInfo.ProcessorArchitecture << _SysInfo.NumberOfProcessors) Xor _SysInfo.NumberOfProcessors)
            Array.Copy(BitConverter.GetBytes(_Processor), hwid, 4)
            Array.Copy(BitConverter.GetBytes(_SysInfo.ProcessorType), 0, hwid, 4, 4)
            Array.Copy(BitConverter.GetBytes(_SysInfo.ProcessorLevelRevision), 0, hwid, 8, 4)
            Array.Copy(BitConverter.GetBytes(_VolumeSerialNumber), 0, hwid, 12, 4)

        End Try

        Return hwid

    End Function


    'FUNZIONI PER IL WEB
    Private Function _POST(ByVal reqtype As Integer, ByVal pk As String, ByVal ParamArray otherparams() As String) As String

        ' Return contract: "" for an empty key or an empty reply, Nothing for any failure,
        ' otherwise the decrypted reply text. Callers rely on this to tell "no data" from
        ' "failed".
        If String.IsNullOrEmpty(pk) Then Return ""

        'reqtype 1 = reset license n. 2 - crea license da id proxy

        Dim _base64_msg As String
        Dim _base64_ack As String

        ' The fields are the request type, the key and any extras. RSA_Encrypt rejects messages
        ' over 117 bytes, so a long key or many extras makes this block fail and return Nothing.
        Try
            Dim _list As New List(Of String)
            _list.Add(reqtype.ToString)
            _list.Add(pk)
            If otherparams IsNot Nothing AndAlso otherparams.Length > 0 Then _list.AddRange(otherparams)

            'chr(8) non stampabile
            'stringhe criptate, scritte in formato base64
            'chiave rsa -> pubblica (inserita nel programma)
            '           -> privata (inserita nel website)
            Dim _bytes_msg As Byte() = Encoding.UTF8.GetBytes(String.Join(POST_sepchr8, _list.ToArray))
            _base64_msg = Convert.ToBase64String(RSA_Encrypt(_bytes_msg, POST_pubkey))

            ' A fresh random 16-byte value is sent as ack and later used as the TEA key to decrypt
            ' this request's reply.
            Dim rnd As New RNGCryptoServiceProvider
            Dim b(15) As Byte
            rnd.GetBytes(b)
            _base64_ack = Convert.ToBase64String(b)

        Catch ex As Exception
            LogEX(ex, "POSTDATA")
            Return Nothing
        End Try

        Dim _postresult As String = Nothing
        Try

            ' The base64 text is remapped by safeb64 before it goes into the query string.
            Dim querystring As String = String.Format("msg={0}&ack={1}", safeb64(_base64_msg), safeb64(_base64_ack))
            _postresult = ReqGET(querystring)

        Catch ex As Exception
            LogEX(ex, "POSTSEND")
            Return Nothing
        End Try

        If String.IsNullOrEmpty(_postresult) Then Return "" 'registration
        'se mi arriva una stringa base64_
        If _postresult.Length Mod 4 = 0 AndAlso System.Text.RegularExpressions.Regex.IsMatch(_postresult, "^[a-zA-Z0-9\+/]*={0,3}$", System.Text.RegularExpressions.RegexOptions.None) Then

            Try

                Dim _bytes_post As Byte() = Convert.FromBase64String(_postresult)
                Dim _bytes_msg As Byte() = TEA_Decrypt(_bytes_post, Convert.FromBase64String(_base64_ack))
                Return Encoding.UTF8.GetString(_bytes_msg)

            Catch ex As Exception
                LogEX(ex, "POSTREAD")
                Return Nothing
            End Try

        Else
            LogEX(New Exception("REMOTE:" & _postresult), "POSTREMOTE")
            Return Nothing
        End If

    End Function

    Private Function ReqPOST(ByVal poststring As String) As String
        ServicePointManager.Expect100Continue = False

        Dim _url As String = Me(_BASEURL) & "/default.aspx"
        Dim _httprequest As WebRequest = HttpWebRequest.Create(_url) ' Create the web request  
        _httprequest.Method = "POST"
        _httprequest.Proxy = InitProxy(_url)
        _httprequest.ContentType = "application/x-www-form-urlencoded"

        Dim myWriter As New IO.StreamWriter(_httprequest.GetRequestStream)
        myWriter.Write(poststring)
        myWriter.Close()

        Dim responseString As String = Nothing
        Using _response As WebResponse = _httprequest.GetResponse, dataStream As New IO.StreamReader(_response.GetResponseStream)
            responseString = dataStream.ReadToEnd()
        End Using

        Return responseString
    End Function
    Private Function utf8hex(ByVal s As String) As String
        Dim _bytes As Byte() = Encoding.UTF8.GetBytes(s)
        Dim _s As String = ""
        For i As Integer = 0 To _bytes.Length - 1
            _s &= "%" & _bytes(i).ToString("X2")
        Next
        Return _s
    End Function
    ''' <summary>
    ''' Swaps + to -, / to _ and = to ,; for example "ab+/==" becomes "ab-_,,".
    ''' </summary>
    Private Function safeb64(ByVal b64 As String) As String
        Dim sb As New System.Text.StringBuilder(b64)
        sb.Replace("+"c, "-"c)
        sb.Replace("/"c, "_"c)
        sb.Replace("="c, ","c)
        Return sb.ToString
    End Function

    ''' <summary>
    ''' Sends the whole message as a GET query to default.aspx under _BASEURL, through the
    ''' configured proxy if there is one. Network errors propagate to _POST, which logs them as
    ''' POSTSEND. Expect100Continue is a process-wide setting, so clearing it here affects every
    ''' later request.
    ''' </summary>
    Private Function ReqGET(ByVal querystring As String) As String
        ServicePointManager.Expect100Continue = False

        Dim _url As String = Me(_BASEURL) & "/default.aspx"
        Dim _httprequest As WebRequest = HttpWebRequest.Create(_url & "?" & querystring) ' Create the web request  
        _httprequest.Proxy = InitProxy(_url)

        Dim responseString As String = Nothing
        Using _response As WebResponse = _httprequest.GetResponse, dataStream As New IO.StreamReader(_response.GetResponseStream)
            responseString = dataStream.ReadToEnd()
        End Using

        Return responseString
    End Function

    'dal byte passato restituisce l'array di byte criptato
    '(regola fondamentale data.length max 117 byte
    Private Function RSA_Encrypt(ByVal data() As Byte, ByVal key As String) As Byte()
        ' 117 bytes is the PKCS#1 v1.5 limit for a 1024-bit key (128 minus 11); the False argument
        ' selects that padding.
        If data.Length > 117 Then Throw New ArgumentException("Data too long")
        Dim _rsa As New RSACryptoServiceProvider(1024)
        _rsa.FromXmlString(key) 'get key from xml string 
        Return _rsa.Encrypt(data, False)
    End Function

    '2 elementi del vettore rappresentano un blocco di otto byte
    Private Function TEA_Decrypt(ByVal data() As Byte, ByVal key() As Byte) As Byte()
        If (data.Length Mod 8) <> 0 Then Throw New ArgumentException("Invalid data format!")

        'TEA aspetta una chiave a 16 bytes
        ReDim Preserve key(15)
        ' The key is padded or cut to 16 bytes above, then read as four little-endian Int32 words;
        ' the 16-byte ack fits exactly.
        Try
            Dim _32key(3) As Int32
            Dim j As Integer = 0
            For j = 0 To 3
                _32key(j) = BitConverter.ToInt32(key, j * 4)
            Next

            Dim _datalength As Integer = data.Length

            ' The output holds two bytes per 8-byte block, one from each decoded half, e.g. 24
            ' input bytes give 6 output bytes. Each half must decode to less than 256, or
            ' Convert.ToByte throws.
            Dim _return((_datalength \ 8 * 2) - 1) As Byte
            Dim val(1) As UInt32

            Dim i As Integer = 0
            Dim i2 As Integer = 0
            Do While i < _datalength
                val(0) = BitConverter.ToUInt32(data, i)
                val(1) = BitConverter.ToUInt32(data, i + 4)
                decode(val, _32key)
                _return(i2) = Convert.ToByte(val(0))
                _return(i2 + 1) = Convert.ToByte(val(1))
                i2 += 2
                i += 8
            Loop

            ' Only the last byte is checked, and at most one zero is trimmed, e.g. 41 42 43 00
            ' becomes 41 42 43.
            If _return(_return.Length - 1) = 0 Then ReDim Preserve _return(_return.Length - 2)

            Return _return

        Catch ex As Exception
            ' Every failure, from key conversion to an out-of-range byte, becomes this one
            ' exception, which _POST logs as POSTREAD.
            Throw New Exception("Data corrupcted!")
        End Try


    End Function

    ''' <summary>
    ''' Runs 32 inverse TEA rounds on one block in Long arithmetic. sum starts at delta &lt;&lt; 5
    ''' (delta times 32) and drops by delta each round, so the rounds replay the encryption in
    ''' reverse order.
    ''' </summary>
    Private Sub decode(ByRef v As UInt32(), ByVal k As Integer())
        Dim n As Integer = 32
        Dim sum As Long = 0

        Dim y As Long = Convert.ToInt64(v(0))
        Dim z As Long = Convert.ToInt64(v(1))
        Dim delta As Long = &H9E3779B9L '0x9e3779b9
        Dim maximum_uint As Long = UInt32.MaxValue

        sum = delta << 5
        ' start cycle
        Do While n > 0
            ' Shifts of y and z can exceed 32 bits inside a Long. The mask after each half-step
            ' keeps them within 0..UInt32.MaxValue, so the final Convert.ToUInt32 calls cannot
            ' overflow.
            z = z - ((((y << 4) + k(2)) Xor (y + sum) Xor ((y >> 5) + k(3))))
            ' Prevent 32-bit arithmetic overflow
            z = z And maximum_uint

            y = y - ((((z << 4) + k(0)) Xor (z + sum) Xor ((z >> 5) + k(1))))
            ' Prevent 32-bit arithmetic overflow
            y = y And maximum_uint

            sum -= delta
            n -= 1
        Loop
        ' end cycle
        v(0) = Convert.ToUInt32(y)
        v(1) = Convert.ToUInt32(z)
    End Sub

    'ELABORA IL BODY E ASSEGNA DEI VALORI AL DICTIONARY
    Private Sub ReadALL(ByVal body As String, Optional ByVal _LICENSENEW As String = "!L")

        Try
            If Not String.IsNullOrEmpty(body) Then

                ' Each line is either "KEY:value" or a bare KEY. Keys are upper-cased, bare keys
                ' become True, and only the first colon splits, e.g. "max:5" gives MAX="5" and
                ' "a:b:c" gives A="b:c". A duplicate or existing key makes Add throw, and the
                ' outer Try then skips the remaining lines.
                For Each line As String In body.Split(POST_sepchr8)
                    If line = "" Then Continue For

                    Dim i As Integer = line.IndexOf(":"c)
                    Dim _key As String, _value As Object
                    If i = -1 Then
                        _key = line.ToUpper
                        _value = True
                    Else
                        _key = line.Substring(0, i).ToUpper
                        _value = line.Substring(i + 1)
                    End If
                    Add(_key, _value)
                Next

                'controllo utlizzando la License metterle !L se non le ha
            ElseIf body Is Nothing Then
                ' Nothing from _POST means the exchange failed, so the entry is marked for a
                ' retry. An empty string means the server sent nothing, or no key was given, and
                ' leaves the entry blank.
                Add(_LICENSENEW, "RETRYLATER@READALL")
            Else
                Add(_LICENSENEW, "")
            End If
        Catch ex As Exception
            LogEX(ex, "READALL:BODY=[" & body & "]")
        End Try

    End Sub

    Private Function InitHWID(ByVal pk As String, ByVal FIXLICENSE As Boolean, Optional ByVal _PROXY_HWID As String = "ID") As String
        Dim hwid As String
        ' An id stored in the proxy file wins unless a license fix is requested. Otherwise request
        ' type 0 asks the server for the id tied to the key and falls back to the locally computed
        ' one. That id is then written to the proxy file, so later runs take the first branch and
        ' set _HFROM to FILE PROXY.
        If Not String.IsNullOrEmpty(myP(_PROXY_HWID)) And Not FIXLICENSE Then
            hwid = myP(_PROXY_HWID)
            Add(_HFROM, "FILE PROXY")
        Else
            hwid = ReadHexHWID(_POST(0, pk))
            If String.IsNullOrEmpty(hwid) Then
                hwid = ToHex(GetHWID(), ":")
                Add(_HFROM, "EMBEDDED")
            Else
                Add(_HFROM, "POST PK")
            End If
            'SALVA LA PROXY ID!
            SaveProxy_SetID(hwid, _PROXY_HWID)
        End If

        ' The id is kept as colon-separated hex, e.g. "0A:FF" becomes bytes 0A FF and then base64
        ' "Cv8=".
        Return Convert.ToBase64String(FromHex(hwid, ":"))
    End Function


    Private Sub SaveProxy_SetID(ByVal value As String, Optional ByVal _PROXY_HWID As String = "ID")
        Dim _path_myProxy As String

        'CARICO IL DOCUMENTO MYP (CREALO SE NECESSARIO)
        Try

            ' With no loaded file, a minimal document is created. The id element is named by the
            ' lower-cased key, which matches what myP looks up.
            If _myP Is Nothing Then
                _myP = New Xml.XmlDocument
                _myP.LoadXml("<config><proxy_trasp>True</proxy_trasp></config>")
            End If

            If value Is Nothing Then value = ""
            Dim _x As Xml.XmlNode = _myP.DocumentElement.SelectSingleNode(_PROXY_HWID.ToLower)
            If _x IsNot Nothing Then
                _x.InnerText = value
            Else
                _x = _myP.CreateElement(_PROXY_HWID.ToLower)
                _x.InnerText = value
                _myP.DocumentElement.AppendChild(_x)
            End If

        Catch ex As Exception
            LogEX(ex, "SAVVEPROXY_SETID")
        End Try
        'SALVO IL DOCUMENTO MYP!!
        _path_myProxy = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData), "PROXY.CFG")
        Try
            _myP.Save(_path_myProxy)
        Catch ex As Exception
            LogEX(ex, "SAVEPROXY")
        End Try
        ' If saving failed and the file does not exist, GetAccessControl throws and this is logged
        ' as SAVEPROXY_PERMISSION.
        Try
            ' SET PERMISSION
            Dim _file_security As System.Security.AccessControl.FileSecurity = IO.File.GetAccessControl(_path_myProxy)
            _file_security.AddAccessRule(New System.Security.AccessControl.FileSystemAccessRule("Everyone", System.Security.AccessControl.FileSystemRights.FullControl, System.Security.AccessControl.AccessControlType.Allow))
            IO.File.SetAccessControl(_path_myProxy, _file_security)
        Catch ex As Exception
            LogEX(ex, "SAVEPROXY_PERMISSION")
        End Try


    End Sub

    ''' <summary>
    ''' Converts the server's base64 reply to colon-separated hex. Nothing, "" or invalid base64 all
    ''' yield "", which sends InitHWID to the local id.
    ''' </summary>
    Private Function ReadHexHWID(ByVal body As String) As String
        'ritorna id.. se non lo trova ritorna nulla
        Try
            If String.IsNullOrEmpty(body) Then Return ""
            Dim id As Byte() = Convert.FromBase64String(body)
            Return ToHex(id, ":")
        Catch ex As Exception
            LogEX(ex, "READHEXHWID:BODY=[" & body & "]")
            Return ""
        End Try
    End Function

    'hex funcs
    Private Function ToHex(ByVal b As Byte(), Optional ByVal sep As String = "") As String
        ' A separator is appended after every byte and the last one is trimmed, e.g. bytes {1,
        ' 171} with ":" give "01:AB".
        If b Is Nothing OrElse b.Length = 0 Then Return ""

        Dim tmp As New StringBuilder((2 + sep.Length) * b.Length)
        For i As Integer = 0 To b.Length - 1
            tmp.Append(b(i).ToString("X2"))
            tmp.Append(sep)
        Next

        Return tmp.ToString(0, tmp.Length - sep.Length)
    End Function

    Private Function FromHex(ByVal hex As String, Optional ByVal sep As String = "") As Byte()
        'restituisce l'ENCODING STRING DA EXADEC

        If String.IsNullOrEmpty(hex) Then Return New Byte() {}
        Dim ret As Byte()
        Dim i As Integer = 0
        ' Without a separator, characters are read in pairs, so an odd length makes the last
        ' Substring throw. With a separator, empty pieces are dropped, e.g. "0A::FF" yields two
        ' bytes.
        If String.IsNullOrEmpty(sep) Then

            ReDim ret(hex.Length \ 2 - 1)
            Do While i < hex.Length
                ret(i \ 2) = Convert.ToByte(hex.Substring(i, 2), 16)
                i += 2
            Loop

        Else

            Dim hexarr As String() = hex.Split(New String() {sep}, StringSplitOptions.RemoveEmptyEntries)
            ReDim ret(hexarr.Length - 1)
            For i = 0 To hexarr.Length - 1
                ret(i) = Convert.ToByte(hexarr(i), 16)
            Next

        End If
        Return ret

    End Function
    Private Sub LogEX(ByVal ex As Exception, Optional ByVal into As String = "")
        ' Errors are chained, not replaced: each new exception wraps the previous one as its
        ' InnerException. For example, after INITHWID and then RESETPK fail, _REMEX reads
        ' "@RESETPK : ..." with the INITHWID error inside.
        If ContainsKey(_REMEX) Then
            'largo per poter avere lo stack trace
            Dim _current As Exception = TryCast(Me(_REMEX), Exception)
            Me(_REMEX) = New Exception("@" & into & " : " & ex.Message, _current)
        Else
            Add(_REMEX, New Exception("@" & into & " : " & ex.Message))
        End If
    End Sub

    ''' <summary>
    ''' Seeds defaults before Remove runs. Because ReadALL and the other steps use Add, a reply key
    ''' that matches any entry added here makes that Add throw.
    ''' </summary>
    Public Sub New()


        'public constants
        Add(_APPCODE, "TCD")
        Add(_BASEURL, "http://service.example")
        Add(_UPDATER, "UpdApp.exe")
        Add(_PRODUCTNAME, "TechData")

        Add(_OLDCCSUPCSA, "")
        Add(_MAINSITE, "") 'dovrebbe non reoperlo perchè lo setta in initform
        Add(_MAINMAIL, "") 'dovrebbe non reoperlo perchè lo setta in initform
        Add(_COPYRIGHT, Nothing)

        Add(_AUTODEMO, True) 'di default e' abilitato (disabilitalo fallo se posso)
        Add(_PDFJALTEVIA, False)
        Add(_ABSOLUTESFX, "DwnParts.exe")

        Add(_SEARCHCOD, True)
        Add(_SHOWSPLASH, True)
        Add(_SHOWPOWERBY, True)
        Add(_SHOWCONTACT, True)

        'informazioni per il form contact
        Add(_CNTMAIL, "info@contact.example")
        Add(_CNTTEL, "000/0000000")
        Add(_CNTFAX, "000/0000001")
        Add(_CNTADDR, "Company S.r.l. - Via Esempio n. 1\n00000 - Citta (XX)")

        Dim _dt As New DataTable("SEARCH")
        _dt.Columns.Add("Value", GetType(Integer))
        _dt.Columns.Add("Display", GetType(String))
        _dt.AcceptChanges()
        With _dt.Rows
            .Add(0, "Ricerca per Marca")
            .Add(1, "Ricerca Avanzata")
            .Add(2, "Ricerca Testuale")
            .Add(3, "Ricerca Diretta")
            .Add(4, "Ricerca Guasto")
            .Add(5, "Ultimi Veicoli")
        End With
        _dt.AcceptChanges()
        Add(_SEARCHPAGES, _dt)

        Dim _definedcol As Color
        ' Each application setting becomes a Color keyed by the setting name. Three
        ' comma-separated numbers give an RGB color, four give alpha first, and any other text is
        ' read as a color name, e.g. "255,0,0" is opaque red.
        For Each SP As System.Configuration.SettingsProperty In My.Settings.Properties
            Dim _color As String = SP.DefaultValue
            If _color.Contains(",") Then
                'metto il colore
                Dim C As String() = _color.Split(",")
                If C.Length > 3 Then
                    _definedcol = Color.FromArgb(C(0), C(1), C(2), C(3))
                Else
                    _definedcol = Color.FromArgb(C(0), C(1), C(2))
                End If
            Else
                _definedcol = Color.FromName(_color)
            End If

            Add(SP.Name, _definedcol)

        Next

    End Sub

    ''' <summary>
    ''' Adds " Parts" to the product name when the reply held a true #FLAG_PARTS entry, e.g.
    ''' "TechData" becomes "TechData Parts". ReadALL upper-cases keys, so the reply line can be in
    ''' any case. A second call would append the suffix again.
    ''' </summary>
    Private Sub SET_PRODUCTNAME_BASED_ON_FLAGS()
        'se ha parts 
        Dim _p As String = Me(_PRODUCTNAME)
        If ContainsKey("#FLAG_PARTS") AndAlso CBool(Me("#FLAG_PARTS")) Then
            _p &= " Parts"
        End If
        Me(_PRODUCTNAME) = _p

    End Sub

End Class
