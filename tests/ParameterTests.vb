Imports selvolio.net

''' <summary>
''' tools.WriteParameter and tools.ReadParameter through LINQ to SQL and the SQL Server stand-in.
''' Each test has a Bereich of its own, so the rows of one test don't meet another's.
''' </summary>
Public Class ParameterTests

    Private ReadOnly Bereich As String = "TEST_" & Guid.NewGuid.ToString("N")

    Public Sub New()
        Dim t As New tools
        t.ConnectionString = Configuration.ConfigurationManager.ConnectionStrings("selvolio.net.My.MySettings.quatanexConnectionString").ConnectionString
    End Sub

    Private Function Stored(ByVal name As String) As List(Of tblParameter)
        ' A context of its own reads the rows from the database, not from the shared context's cache.
        Return New parameterDataContext().tblParameter.Where(Function(p) p.parBereich = Bereich AndAlso p.parName = name).ToList
    End Function

    <Fact>
    Public Sub WriteParameterFuegtEinenNeuenParameterEinUndReadParameterLiestIhn()
        tools.WriteParameter(New tblParameter With {.parBereich = Bereich, .parName = "Farbe", .parStringValue1 = "rot",
                                                    .parint1 = 3, .parfloat1 = 1.5, .parbool1 = True, .parvisible = Nothing})
        Dim row = Stored("Farbe").Single
        Assert.True(row.parid > 0)
        Assert.Equal("rot", row.parStringValue1)
        Assert.Equal(3, row.parint1)
        Assert.Equal(1.5, row.parfloat1)
        Assert.True(row.parbool1)
        Assert.Null(row.parvisible)
        Assert.Equal("rot", tools.ReadParameter(Bereich, "Farbe").parStringValue1)
    End Sub

    <Fact>
    Public Sub ZweitesWriteParameterDesselbenNamensAendertDieZeile()
        tools.WriteParameter(New tblParameter With {.parBereich = Bereich, .parName = "Pfad", .parStringValue1 = "/alt", .parvisible = True})
        Dim id = Stored("Pfad").Single.parid
        tools.WriteParameter(New tblParameter With {.parBereich = Bereich, .parName = "Pfad", .parStringValue1 = "/neu", .parvisible = False})
        Dim row = Stored("Pfad").Single
        Assert.Equal(id, row.parid)
        Assert.Equal("/neu", row.parStringValue1)
        Assert.False(row.parvisible)
    End Sub

    <Fact>
    Public Sub ReadParameterEinesFehlendenParametersGibtNothing()
        Assert.Null(tools.ReadParameter(Bereich, "Fehlt"))
    End Sub

End Class
