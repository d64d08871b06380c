'chiavi del dictionary, costanti e dichiarazioni native usate da initialize.vb
Partial Public Class Initialize

    ''' <summary>
    ''' These are keys into the Initialize dictionary, whose values are Object, so callers cast by
    ''' key (the tests read SEARCHPAGES as a DataTable and REMEX as an Exception).
    ''' </summary>
    Public Const _APPCODE As String = "APPCODE"
    Public Const _BASEURL As String = "BASEURL"
    Public Const _UPDATER As String = "UPDATER"
    Public Const _PRODUCTNAME As String = "PRODUCTNAME"
    Public Const _OLDCCSUPCSA As String = "OLDCCSUPCSA"
    Public Const _MAINSITE As String = "MAINSITE"
    Public Const _MAINMAIL As String = "MAINMAIL"
    Public Const _COPYRIGHT As String = "COPYRIGHT"
    Public Const _AUTODEMO As String = "AUTODEMO"
    Public Const _PDFJALTEVIA As String = "PDFJALTEVIA"
    Public Const _ABSOLUTESFX As String = "ABSOLUTESFX"
    Public Const _SEARCHCOD As String = "SEARCHCOD"
    Public Const _SHOWSPLASH As String = "SHOWSPLASH"
    Public Const _SHOWPOWERBY As String = "SHOWPOWERBY"
    Public Const _SHOWCONTACT As String = "SHOWCONTACT"
    Public Const _CNTMAIL As String = "CNTMAIL"
    Public Const _CNTTEL As String = "CNTTEL"
    Public Const _CNTFAX As String = "CNTFAX"
    Public Const _CNTADDR As String = "CNTADDR"
    Public Const _SEARCHPAGES As String = "SEARCHPAGES"
    Public Const _HARDWAREID As String = "HARDWAREID"
    ''' <summary>
    ''' The tests expect HFROM to name where the hardware id came from, either EMBEDDED or FILE
    ''' PROXY.
    ''' </summary>
    Public Const _HFROM As String = "HFROM"
    ''' <summary>
    ''' The tests expect RESETPK to hold the product key with its '!' removed, or an empty string
    ''' when the key has no '!'.
    ''' </summary>
    Public Const _RESETPK As String = "RESETPK"
    ''' <summary>
    ''' REMEX holds an Exception whose InnerException chain carries the messages of the steps of
    ''' Remove that failed.
    ''' </summary>
    Public Const _REMEX As String = "REMEX"
    ''' <summary>
    ''' Unlike most keys, its text is not the constant's name; the tests expect RETRYLATER@READALL
    ''' here when the server refuses or cannot be reached.
    ''' </summary>
    Public Const _LICENSENEW As String = "!L"
    Public Const _PROXY_HWID As String = "ID"

    'chiave rsa pubblica del server licenze (la privata e' solo sul website)
    Shared ReadOnly POST_pubkey As String = "<RSAKeyValue><Modulus>u0njmjRWBppCOeaMobP2CzqblecCKVAzxJOaLMxyejaDoQA33Qn72+YorBcgK/DTRWdFtB2Kr1MmjvzPbONppscRSfA1gbvbZmLy3NaZvVawoyHzJrLpsVBsrp1yY2332F1zV5TRKo28ck/2MsbgEp0DwAvdoO5KF0IPxtE67OE=</Modulus><Exponent>AQAB</Exponent></RSAKeyValue>"

    'come SYSTEM_INFO di Windows: wProcessorLevel e wProcessorRevision letti insieme
    Private Structure SYSTEM_INFO
        ''' <summary>
        ''' This is Windows' wProcessorArchitecture, and Reserved pads it to 32 bits.
        ''' </summary>
        Public ProcessorArchitecture As Short
        Public Reserved As Short
        Public PageSize As Integer
        ''' <summary>
        ''' IntPtr is 4 or 8 bytes depending on the process bitness, which keeps the field offsets
        ''' in line with the native structure on both.
        ''' </summary>
        Public MinimumApplicationAddress As IntPtr
        Public MaximumApplicationAddress As IntPtr
        Public ActiveProcessorMask As IntPtr
        Public NumberOfProcessors As Integer
        Public ProcessorType As Integer
        Public AllocationGranularity As Integer
        ''' <summary>
        ''' Two adjacent 16-bit native fields are read as one Integer: on little-endian x86
        ''' wProcessorLevel is the low word and wProcessorRevision the high word.
        ''' </summary>
        Public ProcessorLevelRevision As Integer
    End Structure

    ''' <summary>
    ''' The structure is passed ByRef so that GetSystemInfo can fill it in place.
    ''' </summary>
    Private Declare Auto Sub P Lib "kernel32" Alias "GetSystemInfo" (ByRef lpSystemInfo As SYSTEM_INFO)

    ''' <summary>
    ''' The volume serial comes back through the ByRef lpVolumeSerialNumber; each StringBuilder
    ''' needs at least the capacity passed as its size, and on False the outputs are not to be
    ''' relied on.
    ''' </summary>
    Private Declare Auto Function V Lib "kernel32" Alias "GetVolumeInformation" (ByVal lpRootPathName As String, ByVal lpVolumeNameBuffer As Text.StringBuilder, ByVal nVolumeNameSize As Integer, ByRef lpVolumeSerialNumber As Integer, ByRef lpMaximumComponentLength As Integer, ByRef lpFileSystemFlags As Integer, ByVal lpFileSystemNameBuffer As Text.StringBuilder, ByVal nFileSystemNameSize As Integer) As Boolean

End Class
