''' <summary>
''' Tests Form1's team list: 2/Man teams typed by hand, drawn by luck or paired Hi/Lo, singles made
''' from players, deleting a team and renaming a player. Each test fills Form1's private arrays
''' through GetField, or lines up answers with WhenAskedForText and WhenAsked before the click, in
''' the order the prompts come. It then clicks a menu item and checks ListBox1, the labels and the
''' arrays. StartWithSixPlayers gives four tests the same six players and averages, and AverageOf
''' looks up a player's average to check a team's mean.
''' </summary>
Public Class TeamListTests
    <Fact>
    Sub DeletingATeamFromSixtyFourMovesTheLaterTeamsUpAndNumbersThemAgain()
        Dim main = StartForm1()
        Dim teams = DirectCast(GetField(main, "t6String"), String())
        For t = 1 To 64
            ' Pads the number to six characters: "1     Team 1". After the delete, number 63 takes
            ' four spaces: "63    Team 64".
            teams(t) = CStr(t).PadRight(6) & "Team " & t
        Next
        main.TeamQty = 64
        main.s1 = 128
        main.EnterAverages = "Yes"
        ' Delete asks for the team number, then for confirmation, then whether to sort.
        WhenAskedForText("1")
        WhenAsked(DialogResult.Yes)
        WhenAsked(DialogResult.No)
        main.MenuDeleteTeam.PerformClick()

        ' Team 1 is gone, so each later team moves up one place and takes the number of that
        ' place.
        Assert.Equal(63, main.TeamQty)
        Assert.Equal("1     Team 2", teams(1))
        Assert.Equal("63    Team 64", teams(63))
        main.Close()
    End Sub

    ''' <summary>Types one 2/Man team, each player with an average, and answers "another team?".</summary>
    Private Shared Sub WhenAskedForTeam(first As String, firstAverage As String, second As String, secondAverage As String, another As DialogResult)
        ' Answers player 1, its average, player 2 and its average, in that order, and then
        ' "another team?".
        For Each answer In {first, firstAverage, second, secondAverage}
            WhenAskedForText(answer)
        Next
        WhenAsked(another)
    End Sub

    <Fact>
    Sub ManualTeamsSortedByAverageAreNumberedInThatOrderAndKeepNumbersThroughADeleteAndANameChange()
        Dim main = StartForm1()
        Dim teams = DirectCast(GetField(main, "t6String"), String())
        WhenAsked(DialogResult.Yes) ' averages
        WhenAskedForTeam("Ann", "50", "Bob", "30", DialogResult.Yes)
        WhenAskedForTeam("Cy", "60", "Di", "50", DialogResult.No)
        WhenAsked(DialogResult.No) ' sort
        ' Starts the list with Ann/Bob and Cy/Di, unsorted.
        CallMethod(main, "MenuItemStartNew2Man_Click", Nothing, EventArgs.Empty)
        WhenAskedForTeam("Ed", "40", "Flo", "50", DialogResult.No)
        WhenAsked(DialogResult.Yes) ' sort
        ' Adds Ed/Flo. Yes to sorting orders all three teams by average.
        CallMethod(main, "MenuItemAddto2Man_Click", Nothing, EventArgs.Empty)

        ' The team average is the mean of its two players: Cy 60 and Di 50 give 55.00, Ed 40 and
        ' Flo 50 give 45.00, and Ann 50 and Bob 30 give 40.00. Skip(2) passes over the header and
        ' the blank line.
        Assert.Equal({"1     Cy/Di  55.00", "2     Ed/Flo  45.00", "3     Ann/Bob  40.00"}, main.ListBox1.Items.Cast(Of String)().Skip(2))

        WhenAskedForText("1")
        WhenAsked(DialogResult.Yes) ' the right team
        WhenAsked(DialogResult.No) ' sort
        main.MenuDeleteTeam.PerformClick()
        ' t6String lines carry no average, although ListBox1 shows one.
        Assert.Equal({"1     Ed/Flo", "2     Ann/Bob"}, {teams(1), teams(2)})

        ' Asks for the team number, the player number within that team, and the new name, so Ann
        ' becomes Al.
        For Each answer In {"2", "1", "Al"}
            WhenAskedForText(answer)
        Next
        CallMethod(main, "MenuItemChange2ManName_Click", Nothing, EventArgs.Empty)
        Assert.Equal("2     Al/Bob", teams(2))
        main.Close()
    End Sub

    <Fact>
    Sub DeletingALuckOfTheDrawTeamNumbersTheRestAndLeavesThePlayersAverages()
        Dim main = StartWithSixPlayers()
        Dim players = DirectCast(GetField(main, "PlayerName"), String())
        Dim averages = DirectCast(GetField(main, "so"), Single())
        Dim teams = DirectCast(GetField(main, "t6String"), String())
        WhenAsked(DialogResult.No) ' double elimination
        WhenAsked(DialogResult.No) ' sort
        main.MenuItemPick2ManLuck.PerformClick()
        ' Kept from before the delete, to show that deleting a team leaves every player's average
        ' as it was.
        Dim averageOf = Enumerable.Range(1, 6).ToDictionary(Function(p) players(p), Function(p) averages(p))
        ' Substring(6) drops the six-character number field, leaving the players part of team 3.
        Dim lastTeam = teams(3).Substring(6)

        WhenAskedForText("2")
        WhenAsked(DialogResult.Yes) ' the right team
        WhenAsked(DialogResult.No) ' sort
        main.MenuDeleteTeam.PerformClick()

        Assert.Equal(averageOf, Enumerable.Range(1, 6).ToDictionary(Function(p) players(p), Function(p) averages(p)))
        Assert.Equal("2     " & lastTeam, teams(2))
        For Each answer In {"2", "1", "Zoe"}
            WhenAskedForText(answer)
        Next
        CallMethod(main, "MenuItemChange2ManName_Click", Nothing, EventArgs.Empty)
        ' Renaming player 1 of the team leaves the partner after the slash unchanged.
        Assert.Equal("2     Zoe/" & lastTeam.Split("/"c)(1), teams(2))
        main.Close()
    End Sub

    ''' <summary>Six typed players with their averages, in no particular order.</summary>
    Private Shared ReadOnly Players As String() = {"Cy", "Flo", "Al", "Ed", "Bea", "Di"}
    ''' <summary>
    ''' Parallel to Players: Averages(i) belongs to Players(i), e.g. Flo has 90.
    ''' </summary>
    Private Shared ReadOnly Averages As Single() = {60, 90, 40, 80, 50, 70}

    Private Shared Function AverageOf(player As String) As Single
        ' A name that is not in Players gives index -1, and reading Averages(-1) throws.
        Return Averages(Array.IndexOf(Players, player))
    End Function

    Private Shared Function StartWithSixPlayers() As Form1
        Dim main = StartForm1()
        Dim names = CType(GetField(main, "PlayerName"), String())
        Dim so = CType(GetField(main, "so"), Single())
        For p = 1 To 6
            ' Fills from index 1 and leaves index 0 unused, matching how the tests read these
            ' arrays.
            names(p) = Players(p - 1) : so(p) = Averages(p - 1)
        Next
        main.s1 = 6
        main.srtString = "y"
        main.EnterAverages = "Yes"
        Return main
    End Function

    <Fact>
    Sub Pick2ManLuckOfTheDrawPutsEveryPlayerInOneTeamWithTheMeanAverageAndKeepsThemWhenARePickIsDeclined()
        Dim main = StartWithSixPlayers()
        WhenAsked(DialogResult.Yes) ' Double Elimination?
        WhenAsked(DialogResult.Yes) ' Sort the teams?
        main.MenuItemPick2ManLuck.PerformClick()

        Dim lines = main.ListBox1.Items.Cast(Of String)().ToList()
        Assert.Equal({"Luck of the Draw Teams with their Team 01 Average", ""}, lines.Take(2))
        ' Two header lines plus three teams, since six players make three pairs.
        Assert.Equal(5, lines.Count)
        Dim drawn As New List(Of String)
        For Each line In lines.Skip(2)
            ' "<team number> <first>/<second>  <team average>"; the number and order are left out.
            Dim team = Text.RegularExpressions.Regex.Match(line, "^\d+ +(\S+)/(\S+)  (\S+)$")
            Assert.True(team.Success, line)
            Dim first = team.Groups(1).Value, second = team.Groups(2).Value
            drawn.Add(first) : drawn.Add(second)
            ' Each team average is the players' mean formatted with two decimals, e.g. Flo 90 and
            ' Al 40 give "65.00".
            Assert.Equal(String.Format("{0:n2}", (AverageOf(first) + AverageOf(second)) / 2), team.Groups(3).Value)
        Next
        ' Comparing both lists sorted shows that each of the six players was drawn exactly once.
        Assert.Equal(Players.OrderBy(Function(n) n), drawn.OrderBy(Function(n) n))
        Assert.Equal(" 3   2/Man Luck of the Draw Teams", main.LabelTeamStyle.Text)
        Assert.Equal("Double Elimination", main.LabelEliminationStyle.Text)

        ' Declining to re-pick them as 3/Man teams keeps the 2/Man teams.
        WhenAsked(DialogResult.No)
        ' No to re-picking leaves the team count and the team-style label from the 2/Man draw.
        main.MenuItemPick3ManLuck.PerformClick()
        Assert.Equal(3, main.TeamQty)
        Assert.Equal(" 3   2/Man Luck of the Draw Teams", main.LabelTeamStyle.Text)
        main.Close()
    End Sub

    <Fact>
    Sub Match2ManHiLoPairsTheBestWithTheWorst()
        Dim main = StartWithSixPlayers()
        WhenAsked(DialogResult.Yes) ' Double Elimination?
        main.MenuItemMatch2ManHiLo.PerformClick()

        ' Averages high to low: Flo 90, Ed 80, Di 70, Cy 60, Bea 50, Al 40.
        Assert.Equal({"1     Flo/Al", "2     Ed/Bea", "3     Di/Cy", "", "This is truly a match made in heaven"},
                     main.ListBox1.Items.Cast(Of String)())
        ' The label starts with the team count, here " 3".
        Assert.Equal(" 3   2/Man Hi/Lo Teams", main.LabelTeamStyle.Text)
        Assert.Equal("Double Elimination", main.LabelEliminationStyle.Text)
        main.Close()
    End Sub

    <Fact>
    Sub SetUpAsSinglesMakesEachPlayerAnEntryHighToLow()
        Dim main = StartWithSixPlayers()
        ' Starts as if three 2/Man Hi/Lo teams were already made, so the conversion must turn the
        ' six players back into six entries, numbered by average from high to low.
        main.maString = "2/Man Hi/Lo"
        main.TeamQty = 3
        WhenAsked(DialogResult.Yes) ' Double Elimination?
        main.MenuItemConvertToSingles.PerformClick()

        Assert.Equal({"1     Flo", "2     Ed", "3     Di", "4     Cy", "5     Bea", "6     Al"},
                     main.ListBox1.Items.Cast(Of String)())
        Assert.Equal(6, main.TeamQty)
        Assert.Equal(" 6   Singles Teams", main.LabelTeamStyle.Text)
        Assert.Equal("Double Elimination", main.LabelEliminationStyle.Text)
        main.Close()
    End Sub
End Class
