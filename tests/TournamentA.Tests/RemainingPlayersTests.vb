Public Class RemainingPlayersTests
    ''' <summary>
    ''' Answers the next CheckMatchDetails as the user does with one click on the winner's games
    ''' box, which enters the match format's winning count and takes one team off those remaining.
    ''' </summary>
    Private Shared Sub WhenMatchDetailsWonBy(board As String, winsBox As String)
        WhenShown("CheckMatchDetails",
            Sub(f)
                Dim details = DirectCast(f, CheckMatchDetails)
                details.TextBoxBoard.Text = board
                CallMethod(details, winsBox & "_Click", details, EventArgs.Empty)
                details.ButtonExit.PerformClick()
            End Sub)
    End Sub

    ''' <summary>Clicks Button - 2, then the team at its place in the list, and answers Yes.</summary>
    Private Shared Sub RemoveTeam(players As RemainingPlayers, place As Integer)
        players.ButtonRemoveTeams.PerformClick()
        WhenAsked(DialogResult.Yes)
        ' A header line and a blank line come before team 1.
        players.ListBox1.SelectedIndex = place + 1
    End Sub

    <Fact>
    Sub AfterTwoFirstRoundResultsRemovingTheLosersListsThePlayersOfTheTwoTeamsLeft()
        Dim main = StartForm1()
        Dim aStr = CType(GetField(main, "aStr"), String())
        Dim following = CType(GetField(main, "TeamFollowing"), Integer())
        Dim t6String = CType(GetField(main, "t6String"), String())
        t6String(1) = "1     Zed/Amy" : t6String(2) = "2     Cy/Dee"
        t6String(3) = "3     Kim/Bea" : t6String(4) = "4     Gus/Hal"
        ' Fixed Seeding of four teams: 1 plays 4, and 2 plays 3.
        Dim seeds() As Integer = {1, 4, 2, 3}
        For slot = 1 To 4
            aStr(slot) = "Team # " & seeds(slot - 1)
            following(slot) = seeds(slot - 1)
        Next
        main.TeamQty = 4
        main.TeamQtyRemaining = 4
        main.ma = 2
        main.maString = "2/Man Manual Build"
        main.SeedingStyle = "Fixed Seeding"
        main.QtyOfBds = 2
        main.TournamentName = "Friday Doubles"
        main.LabelTournamentName.Text = "Friday Doubles"
        main.View1()
        ' Team # 1 beats Team # 4, and Team # 3 beats Team # 2.
        WhenMatchDetailsWonBy("1", "TextBoxWins1")
        CallMethod(main, "LabelMatch1_Click", main, EventArgs.Empty)
        WhenMatchDetailsWonBy("2", "TextBoxWins2")
        CallMethod(main, "LabelMatch2_Click", main, EventArgs.Empty)

        Dim remainingLabel = ""
        Dim listed As New List(Of String)
        WhenShown("RemainingPlayers",
            Sub(f)
                Dim players = CType(f, RemainingPlayers)
                remainingLabel = players.LabelRemainingTeamQty.Text
                players.Button1.PerformClick()
                RemoveTeam(players, 4)
                ' Teams 1, 2 and 3 are left, in that order.
                RemoveTeam(players, 2)
                listed.AddRange(players.ListBox1.Items.Cast(Of String)())
                players.ButtonExit.PerformClick()
            End Sub)
        main.MenuItemRemainingPlayers.PerformClick()

        Assert.Contains("there should be 2 teams remaining in the 1st Tournament", remainingLabel)
        Assert.Equal({"1      Amy", "2      Bea", "3      Kim", "4      Zed"}, listed)

        ' Form1 kept the list: opened again, the window shows the two teams at once.
        Dim reopened As New List(Of String)
        WhenShown("RemainingPlayers",
            Sub(f)
                Dim players = CType(f, RemainingPlayers)
                reopened.AddRange(players.ListBox1.Items.Cast(Of String)())
                players.ButtonExit.PerformClick()
            End Sub)
        main.MenuItemRemainingPlayers.PerformClick()

        Assert.Equal({"1      1     Zed/Amy", "2      3     Kim/Bea"}, reopened.Skip(2).Take(2))
        main.Close()
    End Sub
End Class
