''' <summary>
''' The shipped seed files C:\darts\Seed3Teams.sed … Seed64Teams.sed, as the seeding jobs read them.
''' </summary>
Public Class SeedFilesTests
    ''' <summary>
    ''' Answers the seeding job's prompts in the order they come: each InputBox (a plain Form) with
    ''' OK, keeping its default, and each MessageBox with OK, or No to saving.
    ''' </summary>
    Private Shared Sub AnswerInTurn(ParamArray formTypes() As String)
        For Each formType In formTypes
            WhenShown(formType, Sub(f) f.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK" Or b.Text = "No").PerformClick())
        Next
    End Sub

    <Fact>
    Sub FixedSeedingPlacesFiveTeamsFromTheSeedFileWithByesInRoundTwoAndASecondSeedingOfTwoClearsThem()
        Dim main = StartForm1()
        main.TeamQty = 5
        main.maString = "2/Man Manual Build"
        ' Boards, entry fee, match format and game format, then the mystery out and the save question.
        AnswerInTurn("Form", "Form", "Form", "Form", "MessageBoxForm", "MessageBoxForm")
        CallMethod(main, "MenuItemFixedSeed_Click", Nothing, EventArgs.Empty)

        Dim aStr = CType(GetField(main, "aStr"), String())
        Dim following = CType(GetField(main, "TeamFollowing"), Integer())
        ' Seeds 1 to 3 wait in round 2; seeds 4 and 5 play the one first-round match, slots 7 and 8.
        Assert.Equal({"Team # 4", "Team # 5"}, {aStr(7), aStr(8)})
        Assert.Equal({"Team # 2", "Team # 3", "Team # 1", ""}, {aStr(65), aStr(66), aStr(67), aStr(68)})
        Assert.Equal({4, 5, 2, 3, 1}, {following(7), following(8), following(65), following(66), following(67)})
        Assert.Equal(5, Enumerable.Range(1, 96).Count(Function(c) aStr(c) <> ""))
        Assert.Equal("Fixed Seeding", main.SeedingStyle)
        Assert.Equal({"Team # 4", "Team # 5", "Team # 2", "Team # 3", "Team # 1"},
                     {main.TextBox7.Text, main.TextBox8.Text, main.TextBox17.Text, main.TextBox18.Text, main.TextBox19.Text})

        ' Seeding again for two entrants leaves nothing of the five-team bracket.
        main.TeamQty = 2
        WhenAsked(DialogResult.Yes) ' already seeded
        AnswerInTurn("Form", "Form", "Form", "Form", "MessageBoxForm", "MessageBoxForm")
        CallMethod(main, "MenuItemRandomSeed_Click", Nothing, EventArgs.Empty)
        Assert.Equal({"Team # 1", "Team # 2"}, {aStr(1), aStr(2)})
        Assert.Equal(2, Enumerable.Range(1, 96).Count(Function(c) aStr(c) <> ""))
        main.Close()
    End Sub

    <Fact>
    Sub EverySeedFileHoldsTwoFieldsAnEntrantAndPlacesEachOnceWithNoHalfFilledFirstRoundPair()
        Dim main = StartForm1()
        Dim aStr = CType(GetField(main, "aStr"), String())
        For n = 3 To 64
            Assert.Equal(2 * n, File.ReadAllLines(Path.Combine("C:", "darts", "Seed" & n & "Teams.sed")).Length)
            ' The program's own loader opens the file for TeamQty and puts label t into aStr(place t).
            Array.Clear(aStr, 0, aStr.Length)
            main.TeamQty = n
            CallMethod(main, "OpenSeedFile")
            CallMethod(main, "LoadSeedFile")

            Dim placed = Enumerable.Range(0, aStr.Length).Where(Function(c) aStr(c) <> "").ToList()
            Assert.Equal(Enumerable.Range(1, n).Select(Function(t) "Team # " & t), placed.Select(Function(c) aStr(c)).OrderBy(Function(name) Val(Mid(name, 8))))
            Assert.All(placed, Sub(c) Assert.InRange(c, 1, 96))
            ' Match m plays slots 2m-1 and 2m into cell 64+m; a team with a bye waits in 64+m.
            For m = 1 To 32
                Dim plays = aStr(2 * m - 1) <> ""
                Assert.True(plays = (aStr(2 * m) <> ""), "N=" & n & ", first-round match " & m & " is half filled")
                Assert.False(plays And aStr(64 + m) <> "", "N=" & n & ", match " & m & " is played into a bye's cell")
            Next
        Next
        main.Close()
    End Sub
End Class
