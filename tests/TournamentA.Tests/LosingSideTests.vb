''' <summary>
''' Seeds eight 2/Man teams into a double elimination bracket and plays winning-side matches 1 and
''' 2, so their losers reach the losing side. It then drives the LosingView window that the Win/Lose
''' button opens. The LosingView answer runs inside that window's modal loop, so every step on it,
''' including the nested match and FreeBoards answers, finishes before Button1 closes it. The
''' captured strings are checked once the click returns, and Form1's arrays show what the losing
''' side handed back. A second opening checks that the window starts on the half it was left on.
''' </summary>
Public Class LosingSideTests
    ''' <summary>
    ''' Eight 2/Man teams seeded into a double elimination tournament, put into the bracket slots
    ''' as Fixed Seeding puts them.
    ''' </summary>
    Private Function StartSeededTournament() As Form1
        Dim main = StartForm1()
        Dim aStr = CType(GetField(main, "aStr"), String())
        Dim following = CType(GetField(main, "TeamFollowing"), Integer())
        Dim t6String = CType(GetField(main, "t6String"), String())
        ' Empties every bracket cell so that only the eight seeded names below are in the bracket.
        For t = 1 To 253 : aStr(t) = "" : Next
        ' Slot order for Fixed Seeding of eight: slot 1 gets seed 1 and slot 2 gets seed 8, so
        ' match 1 is Team # 1 against Team # 8, and match 2 is Team # 4 against Team # 5.
        Dim seeds() As Integer = {1, 8, 4, 5, 2, 7, 3, 6}
        For slot = 1 To 8
            aStr(slot) = "Team # " & seeds(slot - 1)
            following(slot) = seeds(slot - 1)
            t6String(slot) = slot & "      Player" & slot & "/Partner" & slot
        Next
        main.TeamQty = 8
        main.TeamQtyRemaining = 8
        main.QtyOfBds = 4
        main.maString = "2/Man Manual Build"
        main.dlString = "Double Elimination"
        main.SeedingStyle = "Fixed Seeding"
        main.TournamentName = "Friday Darts"
        main.LabelTournamentName.Text = "Friday Darts"
        main.View1()
        Return main
    End Function

    <Fact>
    Sub ViewLosingSideShowsTheLosersPlaysTheirMatchAndKeepsItForTheMainWindow()
        Dim main = StartSeededTournament()
        ' Winning side matches 1 and 2: Team # 8 and Team # 4 lose and go to the losing side.
        WhenMatchDetailsShown("1", "2", "")
        CallMethod(main, "LabelMatch1_Click", main, EventArgs.Empty)
        WhenMatchDetailsShown("2", "", "2")
        CallMethod(main, "LabelMatch2_Click", main, EventArgs.Empty)
        Dim aStr = CType(GetField(main, "aStr"), String())
        Dim following = CType(GetField(main, "TeamFollowing"), Integer())

        ' These are set inside the answer and asserted after the click returns, when the window
        ' has closed.
        Dim opened = "", bottomCaption = "", bottomFirst = "", advanced = "", boardShown = ""
        Dim freeBoards As New List(Of String)
        WhenShown("LosingView",
            Sub(f)
                Dim lv = CType(f, LosingView)
                opened = lv.Label1.Text & "|" & lv.Label2.Text & "|" & lv.LabelYoureViewingTop.Text
                ' Both losers so far are on the top half, so the bottom half's first label is
                ' expected to be blank.
                CallMethod(lv, "LabelView2_Click", lv, EventArgs.Empty)
                bottomCaption = lv.LabelYoureViewingBottom.Text
                bottomFirst = lv.Label1.Text
                CallMethod(lv, "LabelView1_Click", lv, EventArgs.Empty)
                ' Losing side game 64: Team # 4 beats Team # 8 on board 3 and moves to game 80.
                WhenMatchDetailsShown("3", "", "2")
                CallMethod(lv, "LabelMatch1_Click", lv, EventArgs.Empty)
                advanced = lv.Label17.Text
                boardShown = lv.LabelBoard16.Text
                WhenShown("FreeBoards",
                    Sub(fb)
                        For Each item In CType(fb, FreeBoards).ListBox1.Items : freeBoards.Add(item.ToString()) : Next
                        fb.Close()
                    End Sub)
                CallMethod(lv, "ButtonFreeBoards_Click", lv, EventArgs.Empty)
                ' Leave on the bottom half: the half in view is saved with the rest.
                CallMethod(lv, "LabelView2_Click", lv, EventArgs.Empty)
                lv.Button1.PerformClick()
            End Sub)
        main.ButtonWinLose.PerformClick()

        Assert.Equal("Team # 8|Team # 4|You're Viewing the" & vbLf & "Top Half", opened)
        Assert.Equal("You're Viewing the" & vbLf & "Bottom Half", bottomCaption)
        Assert.Equal("", bottomFirst)
        Assert.Equal("Team # 4", advanced)
        Assert.Equal("Bd 3", boardShown)
        Assert.Contains("Board 3", freeBoards)
        ' Form1 read back what Return to Winning Side saved.
        Assert.Equal("Team # 4", aStr(160))
        Assert.Equal(4, following(160))
        Assert.Equal("3", CType(GetField(main, "Board"), String())(64))
        Assert.Equal("Bottom", main.LosingSideView)

        Dim reopenedView = 0, reopened = ""
        WhenShown("LosingView",
            Sub(f)
                Dim lv = CType(f, LosingView)
                reopenedView = lv.View
                CallMethod(lv, "LabelView1_Click", lv, EventArgs.Empty)
                reopened = lv.Label1.Text & "|" & lv.Label2.Text & "|" & lv.Label17.Text & "|" & lv.LabelBoard16.Text
                lv.Button1.PerformClick()
            End Sub)
        main.ButtonWinLose.PerformClick()

        ' View 2 is the bottom half the window was left on; LabelView1_Click goes back to the top
        ' to read the game played before.
        Assert.Equal(2, reopenedView)
        Assert.Equal("Team # 8|Team # 4|Team # 4|Bd 3", reopened)
        main.Close()
    End Sub
End Class
