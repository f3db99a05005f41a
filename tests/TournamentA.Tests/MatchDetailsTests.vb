Public Class MatchDetailsTests
    <Fact>
    Sub TwoMatchesInARowEachMoveTheirWinnerOnAndTheirLoserToTheLosingSide()
        Dim main = StartForm1()
        main.LabelTournamentName.Text = "Friday Singles"
        main.TeamQty = 4
        main.maString = "Singles"
        main.SeedingStyle = "Fixed"
        main.dlString = "Double Elimination"
        main.QtyOfBds = 4
        Dim cells = DirectCast(GetField(main, "aStr"), String())
        cells(1) = "Ann" : cells(2) = "Bob" : cells(3) = "Cy" : cells(4) = "Dee"
        main.View1()

        WhenMatchDetailsShown("1", "2", "1")
        CallMethod(main, "LabelMatch1_Click", main, EventArgs.Empty)
        WhenMatchDetailsShown("2", "0", "2")
        CallMethod(main, "LabelMatch2_Click", main, EventArgs.Empty)

        Assert.Equal("Ann", cells(65))
        Assert.Equal("Dee", cells(66))
        Assert.Equal("Bob", cells(128))
        Assert.Equal("Cy", cells(129))
        main.Close()
    End Sub
End Class
