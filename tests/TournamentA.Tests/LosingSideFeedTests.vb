''' <summary>
''' Where the winning side's losers and the losing side's champion land for the team counts whose
''' own cells differ from the rest: 9 teams from ViewFinal, and the printed grand final for 7 and 9.
''' </summary>
Public Class LosingSideFeedTests
    ''' <summary>Prints the winning side, cancelling the print dialog, and returns its grand final.</summary>
    Private Shared Function PrintedGrandFinal(main As Form1) As String
        Dim printed = String.Join(vbLf, PrintCancelled(main, "MenuItemPrintWinningSide_Click"))
        Return printed.Substring(printed.IndexOf("GRAND PLAYOFF"))
    End Function

    <Fact>
    Sub NineTeamsLateMatchesFromViewFinalDropLosersWhereTheLosingSideReadsThem()
        Dim main = StartForm1()
        main.LabelTournamentName.Text = "Nine"
        main.TeamQty = 9
        main.SeedingStyle = "Fixed Seeding"
        main.QtyOfBds = 1
        main.dlString = "Double Elimination"
        Dim aStr = CType(GetField(main, "aStr"), String())
        aStr(97) = "North" : aStr(98) = "South" : aStr(99) = "East" : aStr(100) = "West"
        main.ViewFinal()

        ' Nine's losing side plays 224/225 into 233, 232/233 into 240 and 240/241 into 245.
        WhenMatchDetailsShown("1", "2", "")
        CallMethod(main, "LabelMatch1_Click", Nothing, EventArgs.Empty)
        WhenMatchDetailsShown("1", "2", "")
        CallMethod(main, "LabelMatch2_Click", Nothing, EventArgs.Empty)
        WhenMatchDetailsShown("1", "2", "")
        CallMethod(main, "LabelMatch9_Click", Nothing, EventArgs.Empty)
        Assert.Equal({"North", "East", "North"}, {aStr(113), aStr(114), aStr(121)})
        Assert.Equal({"South", "West", "East"}, {aStr(225), aStr(232), aStr(241)})

        aStr(245) = "South"
        Dim grandFinal = PrintedGrandFinal(main)
        Assert.Contains("North", grandFinal)
        Assert.Contains("South", grandFinal)
        main.Close()
    End Sub

    <Fact>
    Sub SevenTeamsPrintedGrandFinalNamesTheLosingSideChampionOfCell208()
        Dim main = StartForm1()
        main.TeamQty = 7
        main.dlString = "Double Elimination"
        Dim aStr = CType(GetField(main, "aStr"), String())
        aStr(113) = "North" : aStr(208) = "South"

        Dim grandFinal = PrintedGrandFinal(main)
        Assert.Contains("North", grandFinal)
        Assert.Contains("South", grandFinal)
        main.Close()
    End Sub
End Class
