''' <summary>
''' Starting Form1 with nothing loaded reads NameData.dat as its name-count file and shows the
''' default title, zero teams and an empty TextBox1.
''' </summary>
Public Class StartTests
    <Fact>
    Sub Form1LoadsTheShippedNameCountAndShowsAnEmptyTournament()
        Dim main = StartForm1()
        Assert.Equal("NameData.dat", main.NameCountFileName)
        Assert.Equal("Tournament Name", main.LabelTournamentName.Text)
        Assert.Equal(0, main.TeamQty)
        Assert.Equal("", main.TextBox1.Text)
        main.Close()
    End Sub
End Class
