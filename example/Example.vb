'Example.exe <productkey> <baseurl>: runs the licence check against the licence server at baseurl.
Module Example

    ''' <summary>
    ''' args(0) is the product key and args(1) the server base URL; with fewer than two arguments
    ''' this throws before any request is made.
    ''' </summary>
    Sub Main(ByVal args As String())
        Dim init As New Initialize()
        ' The server address goes into the same dictionary that Remove works on, and it is stored
        ' before Remove is called.
        init(Initialize._BASEURL) = args(1)
        Console.WriteLine("Remove: " & init.Remove(args(0)))

        For Each item As KeyValuePair(Of String, Object) In init
            ' REMEX holds an exception, which is printed below together with its inner exceptions.
            If item.Key = Initialize._REMEX Then Continue For
            Console.WriteLine(item.Key & " = " & Convert.ToString(item.Value))
        Next

        ' TryCast gives Nothing when REMEX is missing or is not an Exception, and then the loop
        ' does not run.
        Dim ex As Exception = TryCast(init(Initialize._REMEX), Exception)
        Do While ex IsNot Nothing
            Console.WriteLine("REMEX: " & ex.Message)
            ex = ex.InnerException
        Loop
    End Sub

End Module
