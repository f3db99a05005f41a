''' <summary>
''' The tournament's settings as the Edit and Money menus set them, and the Mystery Out.
''' </summary>
Public Class SettingsTests
    <Fact>
    Sub EditAndMoneyMenusSetTheNameDateFormatsStyleFeeAndBoards()
        Dim main = StartForm1()
        ' The estimated time shown for a format counts the rounds of 12 teams.
        main.TeamQty = 12

        WhenAskedForText("Friday Doubles")
        main.MenuItemChangeTournamentName.PerformClick()
        WhenAskedForText("3/14/2025")
        main.MenuItemChangeTheDate.PerformClick()
        Assert.Equal("Friday Doubles", main.LabelTournamentName.Text)
        Assert.Equal("3/14/2025", main.LabelDate.Text)

        ' Match format 2 is Best 3 out of 5, then game format 3 is Cricket: 5 games of 13 minutes.
        WhenAskedForText("2")
        WhenAskedForText("3")
        main.MenuItemChangeGameMatchFormat.PerformClick()
        Assert.Equal("Estimated time to play" & vbLf & "this Best 3 out of 5" & vbLf & "Cricket" & vbLf & "Tournament is", main.LabelEstimated.Text)
        ' Single elimination of 12 teams: 4 rounds of 65 minutes, 260 minutes.
        Assert.Equal("4 Rounds:" & vbLf & "4.3 Hours", main.LabelEstimatedTime.Text)

        ' Double elimination doubles the rounds: 8 of 65 minutes, 520 minutes.
        main.MenuItemChangeStyle.PerformClick()
        Assert.Equal("Double Elimination", main.LabelEliminationStyle.Text)
        Assert.Equal("8 Rounds:" & vbLf & "8.7 Hours", main.LabelEstimatedTime.Text)
        main.MenuItemChangeStyle.PerformClick()
        Assert.Equal("Single Elimination", main.LabelEliminationStyle.Text)

        ' The fee starts at $5.00; Yes, then 7.50. Asked again, the caption shows the new fee.
        Dim captions As New List(Of String)
        WhenAsked(DialogResult.Yes, captions)
        WhenAskedForText("7.50")
        main.MenuItemEntryFee.PerformClick()
        WhenAsked(DialogResult.No, captions)
        main.MenuItemEntryFee.PerformClick()
        Assert.Equal({"Current Entry Fee $5.00", "Current Entry Fee $7.50"}, captions)

        ' Six boards, then 0 is refused: Free Boards lists the six and does not ask for a count.
        WhenAskedForText("6")
        main.MenuItemQtyOfDartboards.PerformClick()
        WhenAskedForText("0")
        main.MenuItemQtyOfDartboards.PerformClick()
        main.MenuItemBoardsAvailable.PerformClick()
        Assert.Equal({"The Total Qty of Boards available today is 6", "", "These boards are free to use.",
                      "Board 1", "Board 2", "Board 3", "Board 4", "Board 5", "Board 6"},
                     main.ListBox1.Items.Cast(Of String)())
        main.Close()
    End Sub

    ''' <summary>Clicks item, answers the MessageBox it shows with OK and returns the message.</summary>
    Private Shared Function MessageShown(item As MenuItem) As String
        Dim message = ""
        WhenShown("MessageBoxForm",
            Sub(f)
                message = GetField(f, "msgbox_text")
                f.DialogResult = DialogResult.OK
            End Sub)
        item.PerformClick()
        Return message
    End Function

    <Fact>
    Sub PickMysteryOutDrawsFrom4To50AndViewShowsThatPick()
        Dim main = StartForm1()
        Dim picked = MessageShown(main.MenuItemPickMystery)
        Dim viewed = MessageShown(main.MenuItemViewMystery)
        ' Picking again asks first; No keeps the pick.
        WhenAsked(DialogResult.No)
        main.MenuItemPickMystery.PerformClick()
        Dim viewedAfterNo = MessageShown(main.MenuItemViewMystery)

        ' Str puts a space before the number, so two spaces follow "is".
        Assert.Matches("^The Mystery Out is  \d+$", picked)
        Assert.InRange(CInt(Mid(picked, 21)), 4, 50)
        Assert.Equal(picked, viewed)
        Assert.Equal(picked, viewedAfterNo)
        main.Close()
    End Sub
End Class
