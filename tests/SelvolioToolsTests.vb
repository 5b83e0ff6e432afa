Imports selvolio.net

''' <summary>
''' MakeNodeText joins a first part, a separator and a second part into one node text.
''' </summary>
Public Class SelvolioToolsTests

    <Fact>
    Public Sub MakeNodeTextLaesstDenTrennerOhneZweitenTeilWeg()
        Assert.Equal("Name, Ort", tools.MakeNodeText("Name", ", ", "Ort"))
        ' If the second part is empty, the separator is dropped as well, so only the first part is
        ' returned.
        Assert.Equal("Name", tools.MakeNodeText("Name", ", ", ""))
    End Sub

End Class
