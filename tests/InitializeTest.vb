''' <summary>
''' Checks, without any network call, that a new Initialize already holds the application code, a
''' six-row search page table and 51 Color entries.
''' </summary>
Public Class InitializeTest

    <Fact>
    Public Sub NewFillsConstantsSearchPagesAndColours()
        Dim init As New Initialize()

        Assert.Equal("TCD", init(Initialize._APPCODE))
        Dim search As DataTable = init(Initialize._SEARCHPAGES)
        Assert.Equal(6, search.Rows.Count)
        Assert.Equal("Ultimi Veicoli", search.Rows(5)("Display"))

        ' Every Color value in the dictionary is counted, so adding or removing any colour key
        ' breaks this test.
        Assert.Equal(51, init.Values.OfType(Of Color)().Count())
        Assert.Equal(Color.FromArgb(149, 83, 126), init("COL_WDB"))
        Assert.Equal(Color.White, init("COL_TITLE_FORE"))
    End Sub

End Class
