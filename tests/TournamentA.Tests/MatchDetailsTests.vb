Public Class MatchDetailsTests
    ''' <summary>Enters a match through its Details label: the dialog gives the wins, then EXIT.</summary>
    Private Sub EnterMatch(main As Form1, handler As String, topWins As String, bottomWins As String)
        WhenShown("CheckMatchDetails",
            Sub(f)
                Dim details = DirectCast(f, CheckMatchDetails)
                details.TextBoxWins1.Text = topWins
                details.TextBoxWins2.Text = bottomWins
                details.ButtonExit.PerformClick()
            End Sub)
        CallMethod(main, handler, main, EventArgs.Empty)
    End Sub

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

        EnterMatch(main, "LabelMatch1_Click", "2", "1")
        EnterMatch(main, "LabelMatch2_Click", "0", "2")

        Assert.Equal("Ann", cells(65))
        Assert.Equal("Dee", cells(66))
        Assert.Equal("Bob", cells(128))
        Assert.Equal("Cy", cells(129))
        main.Close()
    End Sub
End Class
