Imports selvolio.net

Public Class SelvolioToolsTests

    <Fact>
    Public Sub LoeschanfrageOhneTextFragtWirklichLoeschenUndGibtDieAntwort()
        Dim result As MsgBoxResult
        Dim texts = Dialogs.Answer(Sub() result = tools.msg(tools.DialogArt.Loeschanfrage), Dialogs.Click(DialogResult.No))
        Assert.Equal({"Wirklich löschen?"}, texts)
        Assert.Equal(MsgBoxResult.No, result)
    End Sub

    <Fact>
    Public Sub MakeNodeTextLaesstDenTrennerOhneZweitenTeilWeg()
        Assert.Equal("Name, Ort", tools.MakeNodeText("Name", ", ", "Ort"))
        Assert.Equal("Name", tools.MakeNodeText("Name", ", ", ""))
    End Sub

End Class
