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

    ''' <summary>
    ''' Four singles players in the first round, four boards, the name given through
    ''' Edit/Tournament Name.
    ''' </summary>
    Private Function StartFourSingles() As Form1
        Dim main = StartForm1()
        WhenAskedForText("Friday Singles")
        main.MenuItemChangeTournamentName.PerformClick()
        main.TeamQty = 4
        main.maString = "Singles"
        main.SeedingStyle = "Fixed"
        main.QtyOfBds = 4
        Dim cells = DirectCast(GetField(main, "aStr"), String())
        cells(1) = "Ann" : cells(2) = "Bob" : cells(3) = "Cy" : cells(4) = "Dee"
        main.View1()
        Return main
    End Function

    <Fact>
    Sub FreeBoardsLeavesOutTheBoardOfAStartedMatchWithNoResultYet()
        Dim main = StartFourSingles()
        ' Match 1 is sent to board 3 and no games are entered.
        WhenMatchDetailsShown("3", "", "")
        CallMethod(main, "LabelMatch1_Click", main, EventArgs.Empty)
        ' The match dialog already refreshed the list; the menu must fill it on its own.
        main.ListBox1.Items.Clear()

        main.MenuItemBoardsAvailable.PerformClick()

        Assert.Equal({"The Total Qty of Boards available today is 4", "", "These boards are free to use.",
                      "Board 1", "Board 2", "Board 4"}, main.ListBox1.Items.Cast(Of String)())
        main.Close()
    End Sub

    <Fact>
    Sub CheckMatchesSavesTheTournamentToItsFileOnceTheSaveTimeHasCome()
        Dim main = StartFourSingles()
        WhenMatchDetailsShown("1", "2", "1")
        CallMethod(main, "LabelMatch1_Click", main, EventArgs.Empty)
        ' The fifteen minutes to the next save have passed.
        main.TimeCheck = "12:00 AM"

        WhenAsked(DialogResult.OK)
        main.ButtonCheckMatch.PerformClick()

        ' Date, comment count, player count, team size, team style, team count, elimination style,
        ' luck, then the bracket cells from 1: Ann won match 1 into cell 65. PrintLine writes a
        ' number with a space on each side.
        Dim lines = File.ReadAllLines(Path.Combine("C:", "darts", "TournamentBackup.trn"))
        Assert.Equal({"Singles", " 4 ", "Single Elimination"}, lines.Skip(4).Take(3))
        Assert.Equal({"Ann", "Bob", "Cy", "Dee"}, lines.Skip(8).Take(4))
        Assert.Equal("Ann", lines(8 + 64))
        Assert.Contains("Friday Singles", lines)
        Assert.Equal("Next Save" & vbLf & "No Changes", main.LabelNextSave.Text)
        main.Close()
    End Sub
End Class
