''' <summary>
''' The print jobs of File > Print Tournament/Players and the match sheet: each writes its page
''' to a file in C:\darts and opens the print dialog, answered here with Cancel. Names are 19
''' characters, the longest Form1 keeps.
''' </summary>
Public Class PrintTests
    ''' <summary>
    ''' Nineteen dashes, the length of a Name19 name, as the expected lines show them.
    ''' </summary>
    Const Dashes = "-------------------"

    ''' <summary>"Player Number 00007": a 19-character name for cell 7.</summary>
    Private Shared Function Name19(cell As Integer) As String
        ' Fourteen characters of text plus five digits make 19; for example, cell 7 gives "Player
        ' Number 00007".
        Return "Player Number " & cell.ToString("00000")
    End Function

    ''' <summary>
    ''' Runs job on a thread of its own with a new Form1 named "Spring Open" of "4/12/2025"; the
    ''' job finishing within a minute is asserted, so a padding loop that never ends fails the test
    ''' instead of hanging the run.
    ''' </summary>
    Private Shared Sub RunForm1(job As Action(Of Form1))
        ' An exception on the worker would not fail the test by itself, so it is kept and thrown
        ' again on the test thread.
        Dim failure As Exception = Nothing
        Dim worker As New Threading.Thread(
            Sub()
                Try
                    Dim main = StartForm1()
                    main.TournamentName = "Spring Open"
                    main.TournamentDate = "4/12/2025"
                    job(main)
                    main.Close()
                Catch ex As Exception
                    failure = ex
                End Try
            End Sub) With {.IsBackground = True}
        ' The form and its modal dialogs live on this thread, and Windows Forms expects a
        ' single-threaded apartment for them.
        worker.SetApartmentState(Threading.ApartmentState.STA)
        worker.Start()
        ' Join waits at most 60000 ms, and because the worker is a background thread, a hung
        ' worker does not keep the process alive.
        Assert.True(worker.Join(60000), "the print job did not finish")
        If failure IsNot Nothing Then Throw failure
    End Sub

    <Fact>
    Sub PlayerListsPrintNumberedNamesAlphabeticallyAndHighToLow()
        Dim alphabetical As String() = Nothing, hiLo As String() = Nothing
        RunForm1(
            Sub(main)
                Dim names = CType(GetField(main, "PlayerName"), String())
                Dim averages = CType(GetField(main, "so"), Single())
                names(1) = "Zed" : averages(1) = 50
                names(2) = Name19(2) : averages(2) = 40
                names(3) = "Mary Lou" : averages(3) = 60
                main.s1 = 3
                ' Each print returns its page file; the alphabetical page puts Player Number 00002
                ' before Zed, and the high-to-low page orders by average: 60, 50, 40.
                alphabetical = PrintCancelled(main, "MenuItemPrintAlphabeticalList_Click")
                hiLo = PrintCancelled(main, "MenuItemPrintHiLo_Click")
            End Sub)
        ' A title, a date and a blank line head each of these pages.
        Assert.Equal({"Spring Open", "4/12/2025", "", " 1     Mary Lou -  60", " 2     Player Number 00002 -  40", " 3     Zed -  50"}, alphabetical)
        Assert.Equal({"Spring Open", "4/12/2025", "", " 1     Mary Lou -  60", " 2     Zed -  50", " 3     Player Number 00002 -  40"}, hiLo)
    End Sub

    <Fact>
    Sub TeamListPrintsEveryTeamLine()
        Dim page As String() = Nothing
        RunForm1(
            Sub(main)
                Dim teams = CType(GetField(main, "t6String"), String())
                teams(1) = Name19(1) & "/" & Name19(2)
                teams(2) = Name19(3) & "/" & Name19(4)
                main.TeamQty = 2
                page = PrintCancelled(main, "MenuItemTeamList_Click")
            End Sub)
        Assert.Equal({"Spring Open", "4/12/2025", "", Name19(1) & "/" & Name19(2), Name19(3) & "/" & Name19(4)}, page)
    End Sub

    ''' <summary>Fills every bracket cell with its 19-character name and prints with Cancel.</summary>
    Private Shared Function PrintBracket(teamQty As Integer, handler As String) As String()
        Dim page As String() = Nothing
        RunForm1(
            Sub(main)
                Dim cells = CType(GetField(main, "aStr"), String())
                ' Every cell holds a name carrying its own number, so a printed name tells which
                ' cell it came from.
                For cell = 1 To 253
                    cells(cell) = Name19(cell)
                Next
                main.TeamQty = teamQty
                main.dlString = "Double Elimination"
                page = PrintCancelled(main, handler)
            End Sub)
        Return page
    End Function

    <Fact>
    Sub WinningSideOf64OrOf0PrintsFourPagesThePlayoffAndTheGrandFinal()
        Dim page = PrintBracket(64, "MenuItemPrintWinningSide_Click")
        Assert.Equal(Name19(1).PadRight(55) & "Spring Open   4/12/2025", page(0))
        ' Dashes padded to 26, then a 19-character name: 26 + 19 = 45 characters.
        Assert.Equal(Dashes.PadRight(26) & Name19(65), page(1).Substring(0, 45))
        ' Names that end at the next connector's column are followed by one space and then it.
        Assert.Contains(Dashes.PadRight(72) & ")".PadRight(6) & Name19(114) & " )", page)
        Assert.Contains(Dashes.PadRight(72) & ")".PadRight(6) & Name19(120) & " )", page)
        Assert.Contains(New String(" "c, 14) & Name19(122) & " )" & New String(" "c, 25) & ")", page)
        Assert.Contains(New String(" "c, 14) & Name19(124) & " )", page)
        ' A count of 0 prints the same four pages, so its grand final is between 127 and 252 too.
        For Each printed In {page, PrintBracket(0, "MenuItemPrintWinningSide_Click")}
            Dim final = Array.IndexOf(printed, "      GRAND PLAYOFF ROUND BETWEEN WINNING SIDE AND LOSING SIDE")
            Dim losers = Array.FindIndex(printed, Function(line) line.EndsWith("From LOSERS Playoff"))
            ' Cell 127 is two lines below the heading, and cell 252 is two lines above the From
            ' LOSERS Playoff line.
            Assert.Equal(New String(" "c, 14) & Name19(127), printed(final + 2))
            Assert.Equal(New String(" "c, 14) & Name19(252) & " )", printed(losers - 2))
        Next
    End Sub

    <Fact>
    Sub LosingSideOf16PrintsItsGroupAndItsFinal()
        Dim page = PrintBracket(16, "MenuItemPrintLosingSide_Click")
        Assert.Equal(New String(" "c, 21) & "Loser's Side of Elimination Tournament - Spring Open   4/12/2025", page(0))
        ' Cell 192 is the name that used to hang this print.
        Assert.Contains(New String(" "c, 63) & (Name19(192) & " (").PadRight(39) & "(" & Name19(129), page)
        Assert.Contains(New String(" "c, 84) & Name19(233), page)
        ' The last line is the dashes and arrow, indented 84 like cell 233 above.
        Assert.Equal(New String(" "c, 84) & Dashes & " <<<", page(page.Length - 1))
    End Sub

    <Fact>
    Sub LosingSideOf64With19CharacterNamesNoLongerHangs()
        Dim page = PrintBracket(64, "MenuItemPrintLosingSide_Click")
        Assert.Contains(New String(" "c, 52) & "LOSING SIDE FINAL PLAYOFF ROUND", page)
        ' The line before the last opens with "(" at column 83 and names cell 250.
        Assert.Equal(New String(" "c, 83) & "(" & Name19(250), page(page.Length - 2))
    End Sub

    <Fact>
    Sub MatchSheetPrintsTheTwoSidesAndTheirTeams()
        Dim page As String() = Nothing
        RunForm1(
            Sub(main)
                Dim cells = CType(GetField(main, "aStr"), String())
                Dim following = CType(GetField(main, "TeamFollowing"), Integer())
                Dim teams = CType(GetField(main, "t6String"), String())
                ' Each cell's TeamFollowing number, 1 or 2, is the index of the t6String team line
                ' that the sheet is expected to print under the name.
                cells(1) = Name19(1) : following(1) = 1 : teams(1) = "Ann Lee/" & Name19(1)
                cells(2) = Name19(2) : following(2) = 2 : teams(2) = "Bob Ray/" & Name19(2)
                main.TeamQty = 2
                main.QtyOfBds = 4
                main.maString = "2/Man Manual Build"
                main.SeedingStyle = "Manual"
                main.View = 1
                main.LabelTournamentName.Text = "Spring Open"
                main.TextBox1.Text = Name19(1)
                main.TextBox2.Text = Name19(2)
                ' The print dialog's answer is queued from inside the sheet's answer, so it comes
                ' after the sheet is answered; Exit then closes the sheet.
                WhenShown("CheckMatchDetails",
                    Sub(sheet)
                        Dim details = CType(sheet, CheckMatchDetails)
                        WhenAskedToPrintCancel()
                        details.ButtonPrint.PerformClick()
                        details.ButtonExit.PerformClick()
                    End Sub)
                main.LabelMatch1_Click(Nothing, EventArgs.Empty)
                ' Read after LabelMatch1_Click returns, once the sheet has closed.
                page = File.ReadAllLines(Path.Combine("C:", "darts", "PrintDetails.det"))
            End Sub)
        Assert.Equal({"Spring Open", "", "4/12/2025", Name19(1), "Ann Lee/" & Name19(1), "", Name19(2), "Bob Ray/" & Name19(2), "",
                      "Games played in each of these Matches are 501/Cricket/Choice",
                      "The Format for each of these Matches is Best 2 out of 3"}, New ArraySegment(Of String)(page, 0, 11))
        Assert.Contains("Games (Legs) Won for " & Name19(1) & " _____________", page)
        ' The last line places the match: winning side, view 1, screen location 1.
        Assert.Equal("(Winning Side     View  1     Screen Location  1)", page(page.Length - 1))
    End Sub
End Class
