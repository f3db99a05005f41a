Public Class PayoutTests
    <Fact>
    Sub ANineToSixteenPayoutShowsAgainAfterTheTournamentIsSavedAndLoaded()
        Dim main = StartForm1()
        Dim saved = Path.Combine(Environment.CurrentDirectory, "C:", "darts", "League.trn")
        main.LabelTournamentName.Text = "League Night"
        main.TournamentName = "League Night"
        main.PayDownTo = "NineSixteen"
        main.s1 = 2
        main.TeamQty = 2
        main.maString = "Singles"
        Dim players = DirectCast(GetField(main, "PlayerName"), String())
        Dim teams = DirectCast(GetField(main, "t6String"), String())
        players(1) = "Ann" : players(2) = "Bob"
        teams(1) = "Ann" : teams(2) = "Bob"
        main.MainTournamentFile = "C:\darts\League.trn"
        main.UnsavedData = "Unsaved"
        main.TimeCheck = "12:00 AM"
        CallMethod(main, "SaveCurrentTournament")
        Assert.True(File.Exists(saved))

        WhenShown("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.Yes)
        WhenAskedForFile(main.OpenFileDialog1, saved)
        main.LoadTournament()

        Assert.Equal("Pay Down to 9-16 Places", main.LabelPayDownTo.Text)
        main.Close()
    End Sub
End Class
