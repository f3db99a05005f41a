Public Class TeamListTests
    <Fact>
    Sub DeletingATeamFromSixtyFourMovesTheLaterTeamsUpAndNumbersThemAgain()
        Dim main = StartForm1()
        Dim teams = DirectCast(GetField(main, "t6String"), String())
        For t = 1 To 64
            teams(t) = CStr(t).PadRight(6) & "Team " & t
        Next
        main.TeamQty = 64
        main.s1 = 128
        main.EnterAverages = "Yes"
        WhenAskedForText("1")
        WhenShown("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.Yes)
        WhenShown("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.No)
        main.MenuDeleteTeam.PerformClick()

        Assert.Equal(63, main.TeamQty)
        Assert.Equal("1     Team 2", teams(1))
        Assert.Equal("63    Team 64", teams(63))
        main.Close()
    End Sub

    ''' <summary>Answers a MessageBox with Yes or No.</summary>
    Private Shared Sub WhenAsked(answer As DialogResult)
        WhenShown("MessageBoxForm", Sub(f) f.DialogResult = answer)
    End Sub

    ''' <summary>Types one 2/Man team, each player with an average, and answers "another team?".</summary>
    Private Shared Sub WhenAskedForTeam(first As String, firstAverage As String, second As String, secondAverage As String, another As DialogResult)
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
        CallMethod(main, "MenuItemStartNew2Man_Click", Nothing, EventArgs.Empty)
        WhenAskedForTeam("Ed", "40", "Flo", "50", DialogResult.No)
        WhenAsked(DialogResult.Yes) ' sort
        CallMethod(main, "MenuItemAddto2Man_Click", Nothing, EventArgs.Empty)

        Assert.Equal({"1     Cy/Di  55.00", "2     Ed/Flo  45.00", "3     Ann/Bob  40.00"}, main.ListBox1.Items.Cast(Of String)().Skip(2))

        WhenAskedForText("1")
        WhenAsked(DialogResult.Yes) ' the right team
        WhenAsked(DialogResult.No) ' sort
        main.MenuDeleteTeam.PerformClick()
        Assert.Equal({"1     Ed/Flo", "2     Ann/Bob"}, {teams(1), teams(2)})

        For Each answer In {"2", "1", "Al"}
            WhenAskedForText(answer)
        Next
        CallMethod(main, "MenuItemChange2ManName_Click", Nothing, EventArgs.Empty)
        Assert.Equal("2     Al/Bob", teams(2))
        main.Close()
    End Sub

    <Fact>
    Sub DeletingALuckOfTheDrawTeamNumbersTheRestAndLeavesThePlayersAverages()
        Dim main = StartForm1()
        Dim players = DirectCast(GetField(main, "PlayerName"), String())
        Dim averages = DirectCast(GetField(main, "so"), Single())
        Dim teams = DirectCast(GetField(main, "t6String"), String())
        Dim names = {"Ann", "Bob", "Cy", "Di", "Ed", "Flo"}
        For p = 1 To 6
            players(p) = names(p - 1) : averages(p) = 10 * p
        Next
        main.s1 = 6
        main.EnterAverages = "Yes"
        WhenAsked(DialogResult.No) ' double elimination
        WhenAsked(DialogResult.No) ' sort
        main.MenuItemPick2ManLuck.PerformClick()
        Dim averageOf = Enumerable.Range(1, 6).ToDictionary(Function(p) players(p), Function(p) averages(p))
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
        Assert.Equal("2     Zoe/" & lastTeam.Split("/"c)(1), teams(2))
        main.Close()
    End Sub
End Class
