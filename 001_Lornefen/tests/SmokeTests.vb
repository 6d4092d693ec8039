Public Class SmokeTests
    <Fact>
    Public Sub DatabasesAreMadeAndAnInputBoxIsAnswered()
        FreshDatabases()
        Assert.True(CInt(Sql("select count(*) from Devise")) >= 17)
        Dim got As String = Nothing
        Answering(Sub()
                      got = InputBox("Donnez le N° de Bordereau:")
                      MsgBox("vu " & got)
                  End Sub, "12")
        Assert.Equal("12", got)
        Assert.Contains("vu 12", Said)
    End Sub
End Class
