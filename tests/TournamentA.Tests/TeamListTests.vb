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
End Class
