''' <summary>
''' Checks the pay-down two ways. A tournament saved with a 9-16 pay-down must show it again once
''' loaded, and a 19-team, 38-player field with money added to the pot is paid out in both the local
''' and ADO styles. The PayOut window opens modally, so its answer copies the shown amounts through
''' Amounts and exits it, and the arrays are compared after the menu click returns. LabelPayDownTo
''' is read after each style because the second calculation writes its own pay-down over the first.
''' </summary>
Public Class PayoutTests
    <Fact>
    Sub ANineToSixteenPayoutShowsAgainAfterTheTournamentIsSavedAndLoaded()
        Dim main = StartForm1()
        ' Absolute path of the file Form1 writes as C:\darts\League.trn, under the fresh data
        ' folder.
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
        ' A save time already past, so the save is due.
        main.TimeCheck = "12:00 AM"
        CallMethod(main, "SaveCurrentTournament")
        Assert.True(File.Exists(saved))

        ' Yes answers LoadTournament's MessageBox first, then the file dialog is given the saved
        ' file's full path.
        WhenAsked(DialogResult.Yes)
        WhenAskedForFile(main.OpenFileDialog1, saved)
        main.LoadTournament()

        Assert.Equal("Pay Down to 9-16 Places", main.LabelPayDownTo.Text)
        main.Close()
    End Sub

    ''' <summary>The amounts the PayOut form shows, from the player count down to the column total.</summary>
    Private Shared Function Amounts(f As Form) As String()
        Dim pay = DirectCast(f, PayOut)
        Return {pay.LabelPlayerCount.Text, pay.LabelEntryFee.Text, pay.LabelTotalFromPlayers.Text, pay.LabelAdditional.Text,
                pay.LabelTotalPayout.Text, pay.LabelTeamsEntered.Text, pay.Label1stPlacePayout.Text, pay.Label2ndPlacePayout.Text,
                pay.Label3rdRowPayout.Text, pay.LabelTotalPlace3.Text, pay.Label4thRowPayout.Text, pay.LabelTotalPlace4.Text,
                pay.LabelColumnTotal.Text}
    End Function

    <Fact>
    Sub WinningsOfNineteenTeamsPayEightPlacesLocalAndFourADOFromTheFeesAndTheAddedMoney()
        Dim main = StartForm1()
        main.EntryFee = 10
        main.s1 = 38
        main.TeamQty = 19
        ' Add to Pot adds what is entered to what is there: 30, then -10, then OK on the box as it
        ' opens, leaves 20.
        WhenAsked(DialogResult.Yes)
        WhenAskedForText("30")
        main.MenuItemAddToPot.PerformClick()
        Dim potCaption As New List(Of String)
        ' Only this confirmation's caption is kept; it names the $30.00 that the first add left in
        ' the pot.
        WhenAsked(DialogResult.Yes, potCaption)
        WhenAskedForText("-10")
        main.MenuItemAddToPot.PerformClick()
        WhenAsked(DialogResult.Yes)
        WhenShown("Form", Sub(f) DirectCast(f.AcceptButton, Button).PerformClick())
        main.MenuItemAddToPot.PerformClick()
        Assert.Equal({"Do you want to change the $30.00"}, potCaption)

        Dim local As String() = Nothing, ado As String() = Nothing
        WhenShown("PayOut",
            Sub(f)
                local = Amounts(f)
                DirectCast(f, PayOut).ButtonExit.PerformClick()
            End Sub)
        ' Local split of $400.00: 160 + 80 + 2 × 40 + 4 × 20 = 400, the column total.
        main.CalculateWinningsLocalStyle.PerformClick()
        Dim localPayDown = main.LabelPayDownTo.Text
        WhenShown("PayOut",
            Sub(f)
                ado = Amounts(f)
                DirectCast(f, PayOut).ButtonExit.PerformClick()
            End Sub)
        ' ADO split: 200 + 100 + 2 × 50 = 400, with the 5-8 row left blank.
        main.CalculateWinningsADOStyle.PerformClick()

        ' 38 players at $10.00 make $380.00; with the $20.00 added the pot is $400.00.
        ' Local, 17 to 32 teams: 40%, 20%, 10% each to 3-4 and 5% each to 5-8.
        Assert.Equal({"38", "10.00", "380.00", "20.00", "400.00", "19 Teams Entered",
                      "160.00", "80.00", "40.00", "80.00", "20.00", "80.00", "400.00"}, local)
        Assert.Equal("Pay Down to 5-8 Places", localPayDown)
        ' ADO, 17 to 32 teams: 50%, 25% and 12.5% each to 3-4.
        Assert.Equal({"38", "10.00", "380.00", "20.00", "400.00", "19 Teams Entered",
                      "200.00", "100.00", "50.00", "100.00", "", "", "400.00"}, ado)
        Assert.Equal("Pay Down to 3-4 Places", main.LabelPayDownTo.Text)
        main.Close()
    End Sub
End Class
