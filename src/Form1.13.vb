' Hands a winning-side match to a details dialog through files, then writes the result back into
' the bracket. Each LabelMatchN_Click handler uses the current View to pick the two entrant cells,
' the cell the winner moves to, the board, and a losing-side cell chosen by TeamQty, then calls
' CheckMatchDetails. That method writes form state to files under C:\darts, shows the
' CheckMatchDetails dialog modally, and reads a subset of fields back. It then puts Team3 and
' Team4 into the winner and loser cells before refreshing board availability and the save timer.
' The handler redraws with the matching View routine only after CheckMatchDetails returns, so the
' redraw sees the updated cells.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region


#Region " Common Variables Area "
    'Part of Common Variables Area---------------------------------------------

#End Region
    ''' <summary>
    ''' The caller must first load Team1 to Team3, TeamNumber(1 to 3), CellNumber, BoardNumber and
    ''' LosingSideCellNumber. These values go out in the file and come back after the dialog, which
    ''' is how the dialog's edits reach the form.
    ''' </summary>
    Public Sub CheckMatchDetails()
        ' The label still shows its default text only when no name has been set, and in that case
        ' nothing is written.
        If LabelTournamentName.Text = "Tournament Name" Then
            MessageBox.Show("Enter a Name for this tournament" + Chr(10) + "by clicking EDIT/Change Tournament Name.", "Name this Tournament")
            Exit Sub
        End If

        ' A failed open shows the message and leaves, but files already written stay written. If
        ' CheckDetails.det cannot be opened, Details.det has already been rewritten. Only
        ' IOException is caught.
        Try
            FileOpen(1, "C:\darts\Details.det", OpenMode.Output)
        Catch ex As IOException
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
        ' Details.det holds only the single CheckDetails value, written before the full record.
        PrintLine(1, CheckDetails)
        FileClose(1)

        '**************************************
        '***CREATE CheckDetails.det***

        Try
            ' Output replaces whatever the file held, so the dialog reads this record from the top.
            FileOpen(1, "C:\darts\CheckDetails.det", OpenMode.Output)
        Catch ex As IOException
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
        ' The record layout is positional, one PrintLine per field, so reordering these lines
        ' shifts every field a reader picks up after the change.
        PrintLine(1, TournamentName)
        PrintLine(1, TournamentDate)
        PrintLine(1, TeamQty)
        ' t6String contributes one line per team. With TeamQty at 0 the loop writes nothing, and
        ' the next field follows the count directly.
        For t = 1 To TeamQty
            PrintLine(1, t6String(t))
        Next
        PrintLine(1, TeamNumber(1)) 'Num of Team1 
        PrintLine(1, TeamNumber(2)) 'Num of Team2
        PrintLine(1, TeamNumber(3)) 'Num of Team3
        PrintLine(1, Team1) 'Name of Team1
        PrintLine(1, Team2) 'Name of Team2
        PrintLine(1, Team3) 'Name of Team3
        PrintLine(1, Team4)
        PrintLine(1, CellNumber) 'Cell Num Match # will follow
        PrintLine(1, BoardNumber)
        ' Per-board fields are written only for the current BoardNumber, not for every board.
        PrintLine(1, Board(BoardNumber))
        PrintLine(1, maString) 'Match No
        PrintLine(1, StartTime(BoardNumber)) 'Match Start time
        PrintLine(1, EndTime(BoardNumber))
        PrintLine(1, Started(BoardNumber))
        PrintLine(1, StartCheck(BoardNumber))
        PrintLine(1, TopWins(BoardNumber))
        PrintLine(1, BottomWins(BoardNumber))
        PrintLine(1, ReturnTo)
        PrintLine(1, TeamFollowingNumber)
        PrintLine(1, UnsavedData)
        PrintLine(1, QtyOfBds)
        PrintLine(1, GameFormat)
        PrintLine(1, MatchFormat)
        PrintLine(1, OneMatch)
        PrintLine(1, WinLoseSide)
        PrintLine(1, View)
        PrintLine(1, LosingSideView)
        PrintLine(1, PayDownTo)
        PrintLine(1, ShowPayout)
        PrintLine(1, TeamQtyRemaining)
        FileClose(1)
        '**************************************

        Try
            ' This file holds a snapshot of every board's state, separate from the single-board
            ' fields above.
            FileOpen(1, "C:\darts\CheckFreeBoards.frb", OpenMode.Output)
        Catch ex As IOException
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
        ' t is reused from the team loop and reset here. The loop stops when t reaches 127, so
        ' boards 1 to 126 each get three lines (Board, TopWins, BottomWins), 378 lines in all,
        ' followed by QtyOfBds.
        t = 1
        Do
            PrintLine(1, Board(t))
            PrintLine(1, TopWins(t))
            PrintLine(1, BottomWins(t))
            t = t + 1
        Loop Until t = 127
        PrintLine(1, QtyOfBds)
        FileClose(1)
        '**************************************

        Dim CheckMatchDetails As New CheckMatchDetails
        ' ShowDialog blocks until the dialog closes, so the read below sees whatever the file
        ' holds at that moment.
        CheckMatchDetails.ShowDialog(Me)
        '**************************************
        Try
            ' The read-back starts at TeamNumber(1) and has no tournament header, team list, match
            ' number or format fields. The file must therefore hold exactly these fields in this
            ' order when the dialog returns.
            FileOpen(1, "C:\darts\CheckDetails.det", OpenMode.Input)
        Catch ex As IOException
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
        Input(1, TeamNumber(1)) 'Num of Team1 
        Input(1, TeamNumber(2)) 'Num of Team2
        Input(1, TeamNumber(3)) 'Num of Team3
        Input(1, Team1) 'Name of Team1
        Input(1, Team2) 'Name of Team2
        Input(1, Team3) 'Name of Team3
        Input(1, Team4)
        Input(1, CellNumber) 'Cell Num Match # will follow
        Input(1, BoardNumber)
        Input(1, Board(BoardNumber))
        Input(1, StartTime(BoardNumber)) 'Match Start time
        Input(1, EndTime(BoardNumber))
        Input(1, Started(BoardNumber))
        Input(1, StartCheck(BoardNumber))
        Input(1, TopWins(BoardNumber))
        Input(1, BottomWins(BoardNumber))
        Input(1, ReturnTo)
        Input(1, TeamFollowingNumber)
        Input(1, UnsavedData)
        ' ShowPayout, ReturnTo and UnsavedData take whatever the file holds, replacing any value
        ' the click handler set before the call.
        Input(1, ShowPayout)
        Input(1, TeamQtyRemaining)
        FileClose(1)

        ' Team3 goes to the winner cell and Team4 to the losing-side cell. TeamFollowing gets the
        ' matching numbers, with the loser's number taken from TeamFollowingNumber.
        aStr(CellNumber) = Team3
        aStr(LosingSideCellNumber) = Team4

        TeamFollowing(CellNumber) = TeamNumber(3)
        TeamFollowing(LosingSideCellNumber) = TeamFollowingNumber
        ' AvailableBoards runs only after the per-board values for BoardNumber have been reloaded,
        ' and SetNextSaveTime runs last.
        AvailableBoards()
        SetNextSaveTime()
    End Sub


    ''' <summary>
    ''' Handles the first match of the visible bracket section. After the seeding confirmation and
    ''' the check on the two entry boxes, it copies the pair cells and winner cell for the current
    ''' View into the shared fields that CheckMatchDetails writes out.
    ''' </summary>
    Public Sub LabelMatch1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch1.Click
        If SeedingStyle = "*" Then
            ' Button2 makes No the default answer, so pressing Enter cancels the click.
            If MessageBox.Show("This Tournament has not been seeded" + Chr(10) + "Are you sure you want to do this?", "Are You Sure?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.No Then
                Exit Sub
            End If
        End If
        ' Both entrants must be present. ImMissingNames is called and the handler stops before any
        ' state is changed.
        If TextBox1.Text = "" Or TextBox2.Text = "" Then
            ImMissingNames()
            Exit Sub
        End If
        ' ReturnTo is written into the record file and read back after the dialog, so the dialog's
        ' copy of it wins.
        ReturnTo = "WinningSide"
        If View = 1 Then
            Team1 = aStr(1)
            Team2 = aStr(2)
            ' Cells 2k-1 and 2k feed cell 64+k. Here cells 1 and 2 (k=1) feed 65; in View 2, cells
            ' 17 and 18 (k=9) feed 73; in View 5, cells 97 and 98 (k=49) feed 113.
            Team3 = aStr(65)
            CellNumber = 65
            BoardNumber = 1
            TeamNumber(1) = TeamFollowing(1)
            TeamNumber(2) = TeamFollowing(2)
            TeamNumber(3) = TeamFollowing(CellNumber)
            ' The first matching test wins. For example, TeamQty 20 reaches the 19 to 24 branch
            ' and gets 160, while TeamQty 13 passes every count test and falls to the text box
            ' test.
            If TeamQty = 4 Or TeamQty = 7 Or TeamQty = 8 Then
                LosingSideCellNumber = (128)
            ElseIf TeamQty = 5 Or TeamQty = 6 Or TeamQty = 9 Then
                LosingSideCellNumber = (160)
            ElseIf TeamQty = 10 Or TeamQty = 11 Then
                LosingSideCellNumber = (166)
            ElseIf TeamQty = 12 Then
                LosingSideCellNumber = (164)
            ElseIf TeamQty >= 19 And TeamQty <= 24 Then
                LosingSideCellNumber = (160)
            ElseIf TeamQty = 25 Then
                LosingSideCellNumber = (160)
            ElseIf TeamQty >= 26 And TeamQty <= 32 Then
                LosingSideCellNumber = (128)
            ElseIf TextBox2.Text = "" Or TextBox3.Text = "" Then
                LosingSideCellNumber = (160)
            Else : LosingSideCellNumber = (128)
            End If
            CheckMatchDetails()
            View1()
        ElseIf View = 2 Then
            Team1 = aStr(17)
            Team2 = aStr(18)
            Team3 = aStr(73)
            CellNumber = 73
            BoardNumber = 16
            TeamNumber(1) = TeamFollowing(17)
            TeamNumber(2) = TeamFollowing(18)
            TeamNumber(3) = TeamFollowing(CellNumber)
            ' Counts 20 to 24 give 168 and 25 to 32 give 136. Any other count depends on TextBox3,
            ' as in View 1.
            If TeamQty >= 20 And TeamQty <= 24 Then
                LosingSideCellNumber = (168)
            ElseIf TeamQty >= 25 And TeamQty <= 32 Then
                LosingSideCellNumber = (136)
            ElseIf TextBox2.Text = "" Or TextBox3.Text = "" Then
                LosingSideCellNumber = (168)
            Else : LosingSideCellNumber = (136)
            End If
            CheckMatchDetails()
            View2()
        ElseIf View = 3 Then
            Team1 = aStr(33)
            Team2 = aStr(34)
            Team3 = aStr(81)
            CellNumber = 81
            BoardNumber = 31
            TeamNumber(1) = TeamFollowing(33)
            TeamNumber(2) = TeamFollowing(34)
            TeamNumber(3) = TeamFollowing(CellNumber)
            If TextBox2.Text = "" Or TextBox3.Text = "" Then
                LosingSideCellNumber = (176)
            Else : LosingSideCellNumber = (144)
            End If
            CheckMatchDetails()
            View3()
        ElseIf View = 4 Then
            Team1 = aStr(49)
            Team2 = aStr(50)
            Team3 = aStr(89)
            CellNumber = 89
            BoardNumber = 46
            TeamNumber(1) = TeamFollowing(49)
            TeamNumber(2) = TeamFollowing(50)
            TeamNumber(3) = TeamFollowing(CellNumber)
            If TextBox2.Text = "" Or TextBox3.Text = "" Then
                LosingSideCellNumber = (184)
            Else : LosingSideCellNumber = (152)
            End If
            CheckMatchDetails()
            View4()
        ElseIf View = 5 Then
            Team1 = aStr(97)
            Team2 = aStr(98)
            Team3 = aStr(113)
            CellNumber = 113
            BoardNumber = 13
            TeamNumber(1) = TeamFollowing(97)
            TeamNumber(2) = TeamFollowing(98)
            TeamNumber(3) = TeamFollowing(CellNumber)
            ' 209 is the default that the count chain may overwrite. The TeamQty = 9 line runs
            ' after the chain, so 9 first gets 211 from the 9 to 12 branch and then 225.
            LosingSideCellNumber = (209)
            If TeamQty = 5 Then
                LosingSideCellNumber = (193)
            ElseIf TeamQty = 7 Then
                LosingSideCellNumber = (163)
            ElseIf TeamQty >= 9 And TeamQty <= 12 Then
                LosingSideCellNumber = (211)
            ElseIf TeamQty >= 17 And TeamQty <= 32 Then
                LosingSideCellNumber = (211)
            ElseIf TeamQty >= 33 And TeamQty <= 64 Then
                LosingSideCellNumber = (215)
            End If
            If TeamQty = 9 Then LosingSideCellNumber = (225)
            ' ShowPayout is only ever set to Yes here, never cleared, so the previous value stays
            ' when no test matches. For example, TeamQty 24 with PayDownTo FiveEight or
            ' NineSixteen gives Yes; any other PayDownTo leaves it unchanged.
            If TeamQty <= 16 And PayDownTo <> "No" Then
                ShowPayout = "Yes"
            End If
            If TeamQty <= 32 And PayDownTo = "FiveEight" Then
                ShowPayout = "Yes"
            End If
            If TeamQty <= 64 And PayDownTo = "NineSixteen" Then
                ShowPayout = "Yes"
            End If
            CheckMatchDetails()
            ViewFinal()

        End If

    End Sub

    ''' <summary>
    ''' Same flow as LabelMatch1_Click, for the second pair of entry boxes (TextBox3 and TextBox4),
    ''' using boards 2, 17, 32, 47 and 14 for Views 1 to 5.
    ''' </summary>
    Private Sub LabelMatch2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch2.Click
        If SeedingStyle = "*" Then
            If MessageBox.Show("This Tournament has not been seeded" + Chr(10) + "Are you sure you want to do this?", "Are You Sure?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.No Then
                Exit Sub
            End If
        End If
        If TextBox3.Text = "" Or TextBox4.Text = "" Then
            ImMissingNames()
            Exit Sub
        End If
        ReturnTo = "WinningSide"
        If View = 1 Then
            Team1 = aStr(3)
            Team2 = aStr(4)
            Team3 = aStr(66)
            CellNumber = 66
            BoardNumber = 2
            TeamNumber(1) = TeamFollowing(3)
            TeamNumber(2) = TeamFollowing(4)
            TeamNumber(3) = TeamFollowing(CellNumber)
            ' For this match the losing-side cell is fixed in each view; only View 5 varies it by
            ' TeamQty.
            LosingSideCellNumber = (129)
            CheckMatchDetails()
            View1()
        ElseIf View = 2 Then
            Team1 = aStr(19)
            Team2 = aStr(20)
            Team3 = aStr(74)
            CellNumber = 74
            BoardNumber = 17
            TeamNumber(1) = TeamFollowing(19)
            TeamNumber(2) = TeamFollowing(20)
            TeamNumber(3) = TeamFollowing(CellNumber)
            LosingSideCellNumber = (137)

            CheckMatchDetails()
            View2()
        ElseIf View = 3 Then
            Team1 = aStr(35)
            Team2 = aStr(36)
            Team3 = aStr(82)
            CellNumber = 82
            BoardNumber = 32
            TeamNumber(1) = TeamFollowing(35)
            TeamNumber(2) = TeamFollowing(36)
            TeamNumber(3) = TeamFollowing(CellNumber)
            LosingSideCellNumber = (145)
            CheckMatchDetails()
            View3()
        ElseIf View = 4 Then
            Team1 = aStr(51)
            Team2 = aStr(52)
            Team3 = aStr(90)
            CellNumber = 90
            BoardNumber = 47
            TeamNumber(1) = TeamFollowing(51)
            TeamNumber(2) = TeamFollowing(52)
            TeamNumber(3) = TeamFollowing(CellNumber)
            LosingSideCellNumber = (153)

            CheckMatchDetails()
            View4()
        ElseIf View = 5 Then
            Team1 = aStr(99)
            Team2 = aStr(100)
            Team3 = aStr(114)
            CellNumber = 114
            BoardNumber = 14
            TeamNumber(1) = TeamFollowing(99)
            TeamNumber(2) = TeamFollowing(100)
            TeamNumber(3) = TeamFollowing(CellNumber)
            ' The default is 211. Counts of 9 to 12 and 17 to 32 give 209, and 33 to 64 give 213.
            ' The later TeamQty = 9 line then replaces 209 with 232.
            LosingSideCellNumber = (211)

            If TeamQty >= 9 And TeamQty <= 12 Then
                LosingSideCellNumber = (209)
            ElseIf TeamQty >= 17 And TeamQty <= 32 Then
                LosingSideCellNumber = (209)
            ElseIf TeamQty >= 33 And TeamQty <= 64 Then
                LosingSideCellNumber = (213)
            End If
            If TeamQty = 9 Then LosingSideCellNumber = (232)

            If TeamQty <= 16 And PayDownTo <> "No" Then
                ShowPayout = "Yes"
            End If
            If TeamQty <= 32 And PayDownTo = "FiveEight" Then
                ShowPayout = "Yes"
            End If
            If TeamQty <= 64 And PayDownTo = "NineSixteen" Then
                ShowPayout = "Yes"
            End If

            CheckMatchDetails()
            ViewFinal()
        End If
    End Sub

    ''' <summary>
    ''' Same flow for the third pair of entry boxes (TextBox5 and TextBox6). Views 2 and 4 choose
    ''' the losing-side cell partly by whether TextBox8 or TextBox9 is empty.
    ''' </summary>
    Private Sub LabelMatch3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch3.Click
        If SeedingStyle = "*" Then
            If MessageBox.Show("This Tournament has not been seeded" + Chr(10) + "Are you sure you want to do this?", "Are You Sure?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.No Then
                Exit Sub
            End If
        End If
        If TextBox5.Text = "" Or TextBox6.Text = "" Then
            ImMissingNames()
            Exit Sub
        End If
        ReturnTo = "WinningSide"
        If View = 1 Then
            Team1 = aStr(5)
            Team2 = aStr(6)
            Team3 = aStr(67)
            CellNumber = 67
            BoardNumber = 3

            TeamNumber(1) = TeamFollowing(5)
            TeamNumber(2) = TeamFollowing(6)
            TeamNumber(3) = TeamFollowing(CellNumber)
            LosingSideCellNumber = (130)
            CheckMatchDetails()
            View1()
        ElseIf View = 2 Then
            Team1 = aStr(21)
            Team2 = aStr(22)
            Team3 = aStr(75)
            CellNumber = 75
            BoardNumber = 18
            TeamNumber(1) = TeamFollowing(21)
            TeamNumber(2) = TeamFollowing(22)
            TeamNumber(3) = TeamFollowing(CellNumber)
            ' TeamQty 22 and 28 to 31 give 170, 25 to 27 give 137, and 32 gives 138. Other counts
            ' fall to the text box test, where an empty TextBox8 or TextBox9 gives 170.
            If TeamQty = 22 Then
                LosingSideCellNumber = (170)
            ElseIf TeamQty >= 25 And TeamQty <= 27 Then
                LosingSideCellNumber = (137)
            ElseIf TeamQty >= 28 And TeamQty <= 31 Then
                LosingSideCellNumber = (170)
            ElseIf TeamQty = 32 Then
                LosingSideCellNumber = (138)
            ElseIf TextBox8.Text = "" Or TextBox9.Text = "" Then
                LosingSideCellNumber = (170)
            Else : LosingSideCellNumber = (138)
            End If
            CheckMatchDetails()
            View2()
        ElseIf View = 3 Then
            Team1 = aStr(37)
            Team2 = aStr(38)
            Team3 = aStr(83)
            CellNumber = 83
            BoardNumber = 33
            TeamNumber(1) = TeamFollowing(37)
            TeamNumber(2) = TeamFollowing(38)
            TeamNumber(3) = TeamFollowing(CellNumber)
            LosingSideCellNumber = (146)
            CheckMatchDetails()
            View3()
        ElseIf View = 4 Then
            Team1 = aStr(53)
            Team2 = aStr(54)
            Team3 = aStr(91)
            CellNumber = 91
            BoardNumber = 48
            TeamNumber(1) = TeamFollowing(53)
            TeamNumber(2) = TeamFollowing(54)
            TeamNumber(3) = TeamFollowing(CellNumber)
            If TextBox8.Text = "" Or TextBox9.Text = "" Then
                LosingSideCellNumber = (186)
            Else : LosingSideCellNumber = (154)
            End If
            CheckMatchDetails()
            View4()
        ElseIf View = 5 Then
            Team1 = aStr(101)
            Team2 = aStr(102)
            Team3 = aStr(115)
            CellNumber = 115
            ' Board numbers are set by hand for each view: 3, 18, 33 and 48 for Views 1 to 4, and
            ' 28 here.
            BoardNumber = 28
            TeamNumber(1) = TeamFollowing(101)
            TeamNumber(2) = TeamFollowing(102)
            TeamNumber(3) = TeamFollowing(CellNumber)
            ' The default is 213. Counts of 17 to 32 give 215 and 33 to 64 give 211, the reverse
            ' of LabelMatch1_Click's View 5 values for those ranges.
            LosingSideCellNumber = (213)
            If TeamQty >= 17 And TeamQty <= 32 Then
                LosingSideCellNumber = (215)
            ElseIf TeamQty >= 33 And TeamQty <= 64 Then
                LosingSideCellNumber = (211)
            End If
            ' There is no TeamQty <= 16 test here, so with up to 16 teams ShowPayout becomes Yes
            ' only for FiveEight or NineSixteen.
            If TeamQty <= 32 And PayDownTo = "FiveEight" Then
                ShowPayout = "Yes"
            End If
            If TeamQty <= 64 And PayDownTo = "NineSixteen" Then
                ShowPayout = "Yes"
            End If
            CheckMatchDetails()
            ViewFinal()
        End If
    End Sub

End Class
