Public Class TournamentLengthTests
    <Fact>
    Sub OnAFreshDataFolderTheLengthOfSixteenTeamsComesFromTheShippedGameMinutes()
        Dim main = StartForm1()
        Dim shown As String = Nothing
        WhenShown("TournamentLength",
            Sub(f)
                Dim length = DirectCast(f, TournamentLength)
                WhenAskedForText("16")
                WhenAskedForText("2")
                WhenAskedForText("3")
                length.ButtonBegin.PerformClick()
                shown = length.LabelEstimatedTime.Text
                length.Close()
            End Sub)
        main.MenuItemTournamentLength.PerformClick()

        ' Best 3 out of 5 games of Cricket at 13 minutes a game, over 4 rounds: 260 minutes.
        Assert.Equal("4 Rounds:" & vbLf & "4.3 Hours", shown)
        main.Close()
    End Sub

    <Fact>
    Sub TheMainWindowEstimatesTwoTeamsAsOneMatch()
        Dim main = StartForm1()
        main.TeamQty = 2
        CallMethod(main, "EstimatedTime")

        ' Best 2 out of 3 of 501, Cricket and 501 at 13 minutes a game: 39 minutes.
        Assert.Equal("1 Round:" & vbLf & "0.7 Hours", main.LabelEstimatedTime.Text)
        main.Close()
    End Sub
End Class
