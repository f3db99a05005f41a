' Loads a saved tournament state from a fixed file into shared arrays and variables when the form
' opens, then calls View1 or View2 depending on LosingSideView. Button1 writes its own sequence of
' those values back to the same file and closes the form. The LabelMatch handlers act on a match
' slot: each checks that a pair of name labels is filled, copies fixed aStr and TeamFollowing
' entries into Team1..Team3 and TeamNumber, sets CellNumber and BoardNumber, calls
' CheckMatchDetails and redraws. The load and save handlers both use file number 1 and each closes
' it before returning, so the two never hold it at the same time.
Imports System.IO

Partial Public Class LosingView
    Inherits System.Windows.Forms.Form
    Private Sub LosingView_Load( _
                 ByVal sender As System.Object, _
                ByVal e As System.EventArgs) Handles MyBase.Load
        ' Because Catch names this pre-declared variable, only IOException and its subclasses are
        ' caught. FileNotFoundException and DirectoryNotFoundException are among them, so a
        ' missing file or folder shows a message instead of an unhandled error.
        Dim BoardInput As System.IO.IOException
        Try
            ' Fixed absolute path opened as file number 1, the same number Button1_Click uses for
            ' output.
            FileOpen(1, "C:\darts\LosingSide.los", OpenMode.Input)
        Catch BoardInput
            MessageBox.Show(BoardInput.Message)
            ' Leaving here means no shared value is read, WinLoseSide is not set and neither view
            ' routine runs, so the form shows whatever the designer and earlier state left.
            Exit Sub
        End Try

        ' A short or reordered file makes these Input calls fail
        ' or put values into the wrong fields.
        Try
            ' Input reads one delimited field per call, in file order, and converts it to the
            ' target variable's type, so the order of these calls is the file layout.
            Input(1, TournamentName)
            Input(1, TournamentDate)
            ' TeamQty has to be read before the next loop because it sets that loop's bound; a
            ' value of 0 makes the loop read nothing.
            Input(1, TeamQty)

            ' Example: TeamQty = 16 reads the next 16 fields into t6String(1) through
            ' t6String(16).
            For t = 1 To TeamQty : Input(1, t6String(t)) : Next
            ' 126 fields, indices 128 to 253; the click handlers below read names from this range.
            For t = 128 To 253 : Input(1, aStr(t)) : Next
            ' Board, TopWins and BottomWins read 126 fields each (1..126), while StartTime,
            ' EndTime, Started and StartCheck read 63 each (64..126).
            For t = 1 To 126 : Input(1, Board(t)) : Next
            For t = 64 To 126 : Input(1, StartTime(t)) : Next
            For t = 64 To 126 : Input(1, EndTime(t)) : Next
            For t = 64 To 126 : Input(1, Started(t)) : Next
            For t = 64 To 126 : Input(1, StartCheck(t)) : Next
            For t = 1 To 126 : Input(1, TopWins(t)) : Next
            For t = 1 To 126 : Input(1, BottomWins(t)) : Next
            ' TeamFollowing covers the same 128..253 range as aStr, and the click handlers read
            ' both arrays at the same index.
            For t = 128 To 253 : Input(1, TeamFollowing(t)) : Next


            ' The eight scalars follow all the arrays, so any change to an array's range shifts
            ' every one of them.
            Input(1, UnsavedData)
            Input(1, QtyOfBds)
            Input(1, GameFormat)
            Input(1, MatchFormat)
            Input(1, OneMatch)
            ' This value decides which view routine runs after loading.
            Input(1, LosingSideView)
            Input(1, PayDownTo)
            Input(1, ShowPayout)

        Finally
            ' Finally closes file 1 even when an Input call throws. That exception is not caught
            ' here, so it still leaves the Load handler after the close.
            FileClose(1)
        End Try

        ' Assigned after a successful read, independent of the file contents.
        WinLoseSide = "Losing Side"

        ' Any value not equal to "Top", including an empty one, selects View2.
        If LosingSideView = "Top" Then View1() Else View2()

    End Sub
    ''' <summary>
    ''' Saves the current state to the same file, then closes the form.
    ''' </summary>
    Private Sub Button1_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) _
        Handles Button1.Click

        Dim BoardOutput As System.IO.IOException
        Try
            ' OpenMode.Output creates or truncates the file, so once this succeeds the old
            ' contents are gone even if a later write fails.
            FileOpen(1, "C:\darts\LosingSide.los", OpenMode.Output)
        Catch BoardOutput
            MessageBox.Show(BoardOutput.Message)
            ' On failure nothing is written and the form stays open.
            Exit Sub
        End Try

        ' PrintLine puts each value on its own line. The order is TeamQty, the TeamQty names, 126
        ' aStr entries, 63 entries each of seven arrays, 126 TeamFollowing entries, then four
        ' scalars.
        PrintLine(1, TeamQty)
        ' Example: TeamQty = 8 writes t6String(1) through t6String(8).
        For t = 1 To TeamQty : PrintLine(1, t6String(t)) : Next
        For t = 128 To 253 : PrintLine(1, aStr(t)) : Next
        ' Only indices 64..126 are written for Board here, and likewise for TopWins and BottomWins
        ' below.
        For t = 64 To 126 : PrintLine(1, Board(t)) : Next
        For t = 64 To 126 : PrintLine(1, StartTime(t)) : Next
        For t = 64 To 126 : PrintLine(1, EndTime(t)) : Next
        For t = 64 To 126 : PrintLine(1, Started(t)) : Next
        For t = 64 To 126 : PrintLine(1, StartCheck(t)) : Next
        For t = 64 To 126 : PrintLine(1, TopWins(t)) : Next
        For t = 64 To 126 : PrintLine(1, BottomWins(t)) : Next
        For t = 128 To 253 : PrintLine(1, TeamFollowing(t)) : Next

        ' Only these four scalars are written after the arrays.
        PrintLine(1, UnsavedData)
        PrintLine(1, QtyOfBds)
        PrintLine(1, LosingSideView)
        PrintLine(1, ShowPayout)

        ' The file is closed before the form closes, so file number 1 is free for the next Load.
        FileClose(1)

        Me.Close()

    End Sub
    ''' <summary>
    ''' Despite its name, this runs on LabelMatch16 clicks. Throughout the form, LabelMatchN_Click
    ''' handles LabelMatch(N+15).Click, up to LabelMatch18_Click handling LabelMatch33.
    ''' </summary>
    Private Sub LabelMatch1_Click( _
       ByVal sender As System.Object, _
       ByVal e As System.EventArgs) _
       Handles LabelMatch16.Click
        ' Handler N checks Label(2N-1) and Label(2N); here Label1 and Label2. Or evaluates both
        ' sides, and one blank label is enough to stop.
        If Label1.Text = "" Or Label2.Text = "" Then
            ' Returning here leaves ReturnTo, Team1..Team3, CellNumber, BoardNumber and TeamNumber
            ' unchanged.
            ImMissingNames()
            Exit Sub
        End If
        ' Set before the View test, so it changes even when View is neither 1 nor 2, in which case
        ' nothing else in the handler runs.
        ReturnTo = "LosingSide"
        ' For handlers 1 to 8 with View = 1, the teams come from aStr(128 + 2(N-1)) and the next
        ' index, the cell is 160 + 2(N-1) and the board is 63 + N. Here that gives 128, 129, cell
        ' 160, board 64.
        If View = 1 Then
            Team1 = aStr(128)
            Team2 = aStr(129)
            Team3 = aStr(160)
            CellNumber = 160
            BoardNumber = 64
            TeamNumber(1) = TeamFollowing(128)
            TeamNumber(2) = TeamFollowing(129)
            ' Indexing by CellNumber keeps TeamNumber(3) aligned with Team3, and it depends on
            ' CellNumber having been assigned just above.
            TeamNumber(3) = TeamFollowing(CellNumber)
            ' Every shared value is assigned before CheckMatchDetails is called, and the view is
            ' redrawn only after it returns.
            CheckMatchDetails()
            View1()
        End If
        ' This is a separate If, not ElseIf. If anything called in the first block set View to 2,
        ' this block would also run.
        If View = 2 Then
            ' For handlers 1 to 8 with View = 2, everything shifts by 16 slots and 8 boards: here
            ' aStr(144), aStr(145), cell 176, board 72.
            Team1 = aStr(144)
            Team2 = aStr(145)
            Team3 = aStr(176)
            CellNumber = 176
            BoardNumber = 72
            TeamNumber(1) = TeamFollowing(144)
            TeamNumber(2) = TeamFollowing(145)
            TeamNumber(3) = TeamFollowing(CellNumber)
            CheckMatchDetails()
            View2()
        End If
    End Sub
    ''' <summary>
    ''' Runs on LabelMatch17 clicks and checks Label3 and Label4.
    ''' </summary>
    Private Sub LabelMatch2_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) _
        Handles LabelMatch17.Click
        If Label3.Text = "" Or Label4.Text = "" Then
            ImMissingNames()
            Exit Sub
        End If
        ReturnTo = "LosingSide"
        ' View 1 gives slots 130, 131, cell 162, board 65.
        If View = 1 Then
            Team1 = aStr(130)
            Team2 = aStr(131)
            Team3 = aStr(162)
            CellNumber = 162
            BoardNumber = 65
            TeamNumber(1) = TeamFollowing(130)
            TeamNumber(2) = TeamFollowing(131)
            TeamNumber(3) = TeamFollowing(CellNumber)
            CheckMatchDetails()
            View1()
        End If
        ' View 2 gives slots 146, 147, cell 178, board 73.
        If View = 2 Then
            Team1 = aStr(146)
            Team2 = aStr(147)
            Team3 = aStr(178)
            CellNumber = 178
            BoardNumber = 73
            TeamNumber(1) = TeamFollowing(146)
            TeamNumber(2) = TeamFollowing(147)
            TeamNumber(3) = TeamFollowing(CellNumber)
            CheckMatchDetails()
            View2()
        End If
    End Sub
    ''' <summary>
    ''' Runs on LabelMatch18 clicks; it uses slots 132/133 or 148/149.
    ''' </summary>
    Private Sub LabelMatch3_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) _
        Handles LabelMatch18.Click
        If Label5.Text = "" Or Label6.Text = "" Then
            ImMissingNames()
            Exit Sub
        End If
        ReturnTo = "LosingSide"
        If View = 1 Then
            Team1 = aStr(132)
            Team2 = aStr(133)
            Team3 = aStr(164)
            CellNumber = 164
            BoardNumber = 66
            TeamNumber(1) = TeamFollowing(132)
            TeamNumber(2) = TeamFollowing(133)
            TeamNumber(3) = TeamFollowing(CellNumber)
            CheckMatchDetails()
            View1()
        End If
        If View = 2 Then
            Team1 = aStr(148)
            Team2 = aStr(149)
            Team3 = aStr(180)
            CellNumber = 180
            BoardNumber = 74
            TeamNumber(1) = TeamFollowing(148)
            TeamNumber(2) = TeamFollowing(149)
            TeamNumber(3) = TeamFollowing(CellNumber)
            CheckMatchDetails()
            View2()
        End If
    End Sub
    ''' <summary>
    ''' Runs on LabelMatch19 clicks; cell 166 in view 1 and 182 in view 2.
    ''' </summary>
    Private Sub LabelMatch4_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) _
        Handles LabelMatch19.Click
        If Label7.Text = "" Or Label8.Text = "" Then
            ImMissingNames()
            Exit Sub
        End If
        ReturnTo = "LosingSide"
        If View = 1 Then
            Team1 = aStr(134)
            Team2 = aStr(135)
            Team3 = aStr(166)
            CellNumber = 166
            BoardNumber = 67
            TeamNumber(1) = TeamFollowing(134)
            TeamNumber(2) = TeamFollowing(135)
            TeamNumber(3) = TeamFollowing(CellNumber)
            CheckMatchDetails()
            View1()
        End If
        If View = 2 Then
            Team1 = aStr(150)
            Team2 = aStr(151)
            Team3 = aStr(182)
            CellNumber = 182
            BoardNumber = 75
            TeamNumber(1) = TeamFollowing(150)
            TeamNumber(2) = TeamFollowing(151)
            TeamNumber(3) = TeamFollowing(CellNumber)
            CheckMatchDetails()
            View2()
        End If
    End Sub
    ''' <summary>
    ''' Runs on LabelMatch20 clicks; boards 68 and 76.
    ''' </summary>
    Private Sub LabelMatch5_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) _
        Handles LabelMatch20.Click
        If Label9.Text = "" Or Label10.Text = "" Then
            ImMissingNames()
            Exit Sub
        End If
        ReturnTo = "LosingSide"
        If View = 1 Then
            Team1 = aStr(136)
            Team2 = aStr(137)
            Team3 = aStr(168)
            CellNumber = 168
            BoardNumber = 68
            TeamNumber(1) = TeamFollowing(136)
            TeamNumber(2) = TeamFollowing(137)
            TeamNumber(3) = TeamFollowing(CellNumber)
            CheckMatchDetails()
            View1()
        End If
        If View = 2 Then
            Team1 = aStr(152)
            Team2 = aStr(153)
            Team3 = aStr(184)
            CellNumber = 184
            BoardNumber = 76
            TeamNumber(1) = TeamFollowing(152)
            TeamNumber(2) = TeamFollowing(153)
            TeamNumber(3) = TeamFollowing(CellNumber)
            CheckMatchDetails()
            View2()
        End If
    End Sub
    ''' <summary>
    ''' Runs on LabelMatch21 clicks; boards 69 and 77.
    ''' </summary>
    Private Sub LabelMatch6_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) _
        Handles LabelMatch21.Click
        If Label11.Text = "" Or Label12.Text = "" Then
            ImMissingNames()
            Exit Sub
        End If
        ReturnTo = "LosingSide"
        If View = 1 Then
            Team1 = aStr(138)
            Team2 = aStr(139)
            Team3 = aStr(170)
            CellNumber = 170
            BoardNumber = 69
            TeamNumber(1) = TeamFollowing(138)
            TeamNumber(2) = TeamFollowing(139)
            TeamNumber(3) = TeamFollowing(CellNumber)
            CheckMatchDetails()
            View1()
        End If
        If View = 2 Then
            Team1 = aStr(154)
            Team2 = aStr(155)
            Team3 = aStr(186)
            CellNumber = 186
            BoardNumber = 77
            TeamNumber(1) = TeamFollowing(154)
            TeamNumber(2) = TeamFollowing(155)
            TeamNumber(3) = TeamFollowing(CellNumber)
            CheckMatchDetails()
            View2()
        End If
    End Sub
    ''' <summary>
    ''' Runs on LabelMatch22 clicks; cells 172 and 188.
    ''' </summary>
    Private Sub LabelMatch7_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) _
        Handles LabelMatch22.Click
        If Label13.Text = "" Or Label14.Text = "" Then
            ImMissingNames()
            Exit Sub
        End If
        ReturnTo = "LosingSide"
        If View = 1 Then
            Team1 = aStr(140)
            Team2 = aStr(141)
            Team3 = aStr(172)
            CellNumber = 172
            BoardNumber = 70
            TeamNumber(1) = TeamFollowing(140)
            TeamNumber(2) = TeamFollowing(141)
            TeamNumber(3) = TeamFollowing(CellNumber)
            CheckMatchDetails()
            View1()
        End If
        If View = 2 Then
            Team1 = aStr(156)
            Team2 = aStr(157)
            Team3 = aStr(188)
            CellNumber = 188
            BoardNumber = 78
            TeamNumber(1) = TeamFollowing(156)
            TeamNumber(2) = TeamFollowing(157)
            TeamNumber(3) = TeamFollowing(CellNumber)
            CheckMatchDetails()
            View2()
        End If
    End Sub
    ''' <summary>
    ''' The last handler of the first group. View 1 ends at slots 142/143, cell 174, board 71, and
    ''' view 2 at slots 158/159, cell 190, board 79.
    ''' </summary>
    Private Sub LabelMatch8_Click( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) _
        Handles LabelMatch23.Click
        If Label15.Text = "" Or Label16.Text = "" Then
            ImMissingNames()
            Exit Sub
        End If
        ReturnTo = "LosingSide"
        If View = 1 Then
            Team1 = aStr(142)
            Team2 = aStr(143)
            Team3 = aStr(174)
            CellNumber = 174
            BoardNumber = 71
            TeamNumber(1) = TeamFollowing(142)
            TeamNumber(2) = TeamFollowing(143)
            TeamNumber(3) = TeamFollowing(CellNumber)
            CheckMatchDetails()
            View1()
        End If
        If View = 2 Then
            Team1 = aStr(158)
            Team2 = aStr(159)
            Team3 = aStr(190)
            CellNumber = 190
            BoardNumber = 79
            TeamNumber(1) = TeamFollowing(158)
            TeamNumber(2) = TeamFollowing(159)
            TeamNumber(3) = TeamFollowing(CellNumber)
            CheckMatchDetails()
            View2()
        End If
    End Sub
    ''' <summary>
    ''' From handler 9 on, the team slots are the cells set by the first group. Here slots 160/161
    ''' are the cells of handlers 1 and 2 in view 1, and the new cell steps by 1 instead of 2.
    ''' </summary>
    Private Sub LabelMatch9_Click( _
       ByVal sender As System.Object, _
       ByVal e As System.EventArgs) _
       Handles LabelMatch24.Click
        If Label17.Text = "" Or Label18.Text = "" Then
            ImMissingNames()
            Exit Sub
        End If
        ReturnTo = "LosingSide"
        ' For handlers 9 to 16 in view 1: slots 160 + 2(N-9) and the next index, cell 192 + (N-9),
        ' board 80 + (N-9). Here that is 160, 161, cell 192, board 80.
        If View = 1 Then
            Team1 = aStr(160)
            Team2 = aStr(161)
            Team3 = aStr(192)
            CellNumber = 192
            BoardNumber = 80
            TeamNumber(1) = TeamFollowing(160)
            TeamNumber(2) = TeamFollowing(161)
            TeamNumber(3) = TeamFollowing(CellNumber)
            CheckMatchDetails()
            View1()
        End If
        ' View 2 uses slots 176/177, cell 200, board 88; 176 and 178 are the view 2 cells of
        ' handlers 1 and 2.
        If View = 2 Then
            Team1 = aStr(176)
            Team2 = aStr(177)
            Team3 = aStr(200)
            CellNumber = 200
            BoardNumber = 88
            TeamNumber(1) = TeamFollowing(176)
            TeamNumber(2) = TeamFollowing(177)
            TeamNumber(3) = TeamFollowing(CellNumber)
            CheckMatchDetails()
            View2()
        End If
    End Sub
    ''' <summary>
    ''' Runs on LabelMatch25 clicks; slots 162/163, cell 193, board 81 in view 1.
    ''' </summary>
    Private Sub LabelMatch10_Click( _
       ByVal sender As System.Object, _
       ByVal e As System.EventArgs) _
       Handles LabelMatch25.Click
        If Label19.Text = "" Or Label20.Text = "" Then
            ImMissingNames()
            Exit Sub
        End If
        ReturnTo = "LosingSide"
        If View = 1 Then
            Team1 = aStr(162)
            Team2 = aStr(163)
            Team3 = aStr(193)
            CellNumber = 193
            BoardNumber = 81
            TeamNumber(1) = TeamFollowing(162)
            TeamNumber(2) = TeamFollowing(163)
            TeamNumber(3) = TeamFollowing(CellNumber)
            CheckMatchDetails()
            View1()
        End If
        ' View 2: slots 178/179, cell 201, board 89.
        If View = 2 Then
            Team1 = aStr(178)
            Team2 = aStr(179)
            Team3 = aStr(201)
            CellNumber = 201
            BoardNumber = 89
            TeamNumber(1) = TeamFollowing(178)
            TeamNumber(2) = TeamFollowing(179)
            TeamNumber(3) = TeamFollowing(CellNumber)
            CheckMatchDetails()
            View2()
        End If
    End Sub
    ''' <summary>
    ''' Runs on LabelMatch26 clicks; cells 194 and 202.
    ''' </summary>
    Private Sub LabelMatch11_Click( _
       ByVal sender As System.Object, _
       ByVal e As System.EventArgs) _
       Handles LabelMatch26.Click
        If Label21.Text = "" Or Label22.Text = "" Then
            ImMissingNames()
            Exit Sub
        End If
        ReturnTo = "LosingSide"
        If View = 1 Then
            Team1 = aStr(164)
            Team2 = aStr(165)
            Team3 = aStr(194)
            CellNumber = 194
            BoardNumber = 82
            TeamNumber(1) = TeamFollowing(164)
            TeamNumber(2) = TeamFollowing(165)
            TeamNumber(3) = TeamFollowing(CellNumber)
            CheckMatchDetails()
            View1()
        End If
        If View = 2 Then
            Team1 = aStr(180)
            Team2 = aStr(181)
            Team3 = aStr(202)
            CellNumber = 202
            BoardNumber = 90
            TeamNumber(1) = TeamFollowing(180)
            TeamNumber(2) = TeamFollowing(181)
            TeamNumber(3) = TeamFollowing(CellNumber)
            CheckMatchDetails()
            View2()
        End If
    End Sub
    ''' <summary>
    ''' Runs on LabelMatch27 clicks; boards 83 and 91.
    ''' </summary>
    Private Sub LabelMatch12_Click( _
       ByVal sender As System.Object, _
       ByVal e As System.EventArgs) _
       Handles LabelMatch27.Click
        If Label23.Text = "" Or Label24.Text = "" Then
            ImMissingNames()
            Exit Sub
        End If
        ReturnTo = "LosingSide"
        If View = 1 Then
            Team1 = aStr(166)
            Team2 = aStr(167)
            Team3 = aStr(195)
            CellNumber = 195
            BoardNumber = 83
            TeamNumber(1) = TeamFollowing(166)
            TeamNumber(2) = TeamFollowing(167)
            TeamNumber(3) = TeamFollowing(CellNumber)
            CheckMatchDetails()
            View1()
        End If
        If View = 2 Then
            Team1 = aStr(182)
            Team2 = aStr(183)
            Team3 = aStr(203)
            CellNumber = 203
            BoardNumber = 91
            TeamNumber(1) = TeamFollowing(182)
            TeamNumber(2) = TeamFollowing(183)
            TeamNumber(3) = TeamFollowing(CellNumber)
            CheckMatchDetails()
            View2()
        End If
    End Sub
    ''' <summary>
    ''' Runs on LabelMatch28 clicks; cells 196 and 204.
    ''' </summary>
    Private Sub LabelMatch13_Click( _
       ByVal sender As System.Object, _
       ByVal e As System.EventArgs) _
       Handles LabelMatch28.Click
        If Label25.Text = "" Or Label26.Text = "" Then
            ImMissingNames()
            Exit Sub
        End If
        ReturnTo = "LosingSide"
        If View = 1 Then
            Team1 = aStr(168)
            Team2 = aStr(169)
            Team3 = aStr(196)
            CellNumber = 196
            BoardNumber = 84
            TeamNumber(1) = TeamFollowing(168)
            TeamNumber(2) = TeamFollowing(169)
            TeamNumber(3) = TeamFollowing(CellNumber)
            CheckMatchDetails()
            View1()
        End If
        If View = 2 Then
            Team1 = aStr(184)
            Team2 = aStr(185)
            Team3 = aStr(204)
            CellNumber = 204
            BoardNumber = 92
            TeamNumber(1) = TeamFollowing(184)
            TeamNumber(2) = TeamFollowing(185)
            TeamNumber(3) = TeamFollowing(CellNumber)
            CheckMatchDetails()
            View2()
        End If
    End Sub
    ''' <summary>
    ''' Runs on LabelMatch29 clicks; boards 85 and 93.
    ''' </summary>
    Private Sub LabelMatch14_Click( _
      ByVal sender As System.Object, _
      ByVal e As System.EventArgs) _
      Handles LabelMatch29.Click
        If Label27.Text = "" Or Label28.Text = "" Then
            ImMissingNames()
            Exit Sub
        End If
        ReturnTo = "LosingSide"
        If View = 1 Then
            Team1 = aStr(170)
            Team2 = aStr(171)
            Team3 = aStr(197)
            CellNumber = 197
            BoardNumber = 85
            TeamNumber(1) = TeamFollowing(170)
            TeamNumber(2) = TeamFollowing(171)
            TeamNumber(3) = TeamFollowing(CellNumber)
            CheckMatchDetails()
            View1()
        End If
        If View = 2 Then
            Team1 = aStr(186)
            Team2 = aStr(187)
            Team3 = aStr(205)
            CellNumber = 205
            BoardNumber = 93
            TeamNumber(1) = TeamFollowing(186)
            TeamNumber(2) = TeamFollowing(187)
            TeamNumber(3) = TeamFollowing(CellNumber)
            CheckMatchDetails()
            View2()
        End If
    End Sub
    ''' <summary>
    ''' Runs on LabelMatch30 clicks; slots 172/173 or 188/189.
    ''' </summary>
    Private Sub LabelMatch15_Click( _
       ByVal sender As System.Object, _
       ByVal e As System.EventArgs) _
       Handles LabelMatch30.Click
        If Label29.Text = "" Or Label30.Text = "" Then
            ImMissingNames()
            Exit Sub
        End If
        ReturnTo = "LosingSide"
        If View = 1 Then
            Team1 = aStr(172)
            Team2 = aStr(173)
            Team3 = aStr(198)
            CellNumber = 198
            BoardNumber = 86
            TeamNumber(1) = TeamFollowing(172)
            TeamNumber(2) = TeamFollowing(173)
            TeamNumber(3) = TeamFollowing(CellNumber)
            CheckMatchDetails()
            View1()
        End If
        If View = 2 Then
            Team1 = aStr(188)
            Team2 = aStr(189)
            Team3 = aStr(206)
            CellNumber = 206
            BoardNumber = 94
            TeamNumber(1) = TeamFollowing(188)
            TeamNumber(2) = TeamFollowing(189)
            TeamNumber(3) = TeamFollowing(CellNumber)
            CheckMatchDetails()
            View2()
        End If
    End Sub
    ''' <summary>
    ''' The last handler of the second group: cell 199 and board 87 in view 1, cell 207 and board 95
    ''' in view 2.
    ''' </summary>
    Private Sub LabelMatch16_Click( _
       ByVal sender As System.Object, _
       ByVal e As System.EventArgs) _
       Handles LabelMatch31.Click
        If Label31.Text = "" Or Label32.Text = "" Then
            ImMissingNames()
            Exit Sub
        End If
        ReturnTo = "LosingSide"
        If View = 1 Then
            Team1 = aStr(174)
            Team2 = aStr(175)
            Team3 = aStr(199)
            CellNumber = 199
            BoardNumber = 87
            TeamNumber(1) = TeamFollowing(174)
            TeamNumber(2) = TeamFollowing(175)
            TeamNumber(3) = TeamFollowing(CellNumber)
            CheckMatchDetails()
            View1()
        End If
        If View = 2 Then
            Team1 = aStr(190)
            Team2 = aStr(191)
            Team3 = aStr(207)
            CellNumber = 207
            BoardNumber = 95
            TeamNumber(1) = TeamFollowing(190)
            TeamNumber(2) = TeamFollowing(191)
            TeamNumber(3) = TeamFollowing(CellNumber)
            CheckMatchDetails()
            View2()
        End If
    End Sub
    ''' <summary>
    ''' Handlers 17 and 18 take the cells written by the second group. Slots 192/193 are the view 1
    ''' cells of handlers 9 and 10, and the cell steps by 2 again.
    ''' </summary>
    Private Sub LabelMatch17_Click( _
       ByVal sender As System.Object, _
       ByVal e As System.EventArgs) _
       Handles LabelMatch32.Click
        If Label33.Text = "" Or Label34.Text = "" Then
            ImMissingNames()
            Exit Sub
        End If
        ReturnTo = "LosingSide"
        ' View 1: slots 192, 193, cell 208, board 96.
        If View = 1 Then
            Team1 = aStr(192)
            Team2 = aStr(193)
            Team3 = aStr(208)
            CellNumber = 208
            BoardNumber = 96
            TeamNumber(1) = TeamFollowing(192)
            TeamNumber(2) = TeamFollowing(193)
            TeamNumber(3) = TeamFollowing(CellNumber)
            CheckMatchDetails()
            View1()
        End If
        ' View 2: slots 200/201, the view 2 cells of handlers 9 and 10, with cell 216 and board
        ' 100.
        If View = 2 Then
            Team1 = aStr(200)
            Team2 = aStr(201)
            Team3 = aStr(216)
            CellNumber = 216
            BoardNumber = 100
            TeamNumber(1) = TeamFollowing(200)
            TeamNumber(2) = TeamFollowing(201)
            TeamNumber(3) = TeamFollowing(CellNumber)
            CheckMatchDetails()
            View2()
        End If
    End Sub
    ''' <summary>
    ''' Runs on LabelMatch33 clicks and checks Label35 and Label36.
    ''' </summary>
    Private Sub LabelMatch18_Click( _
    ByVal sender As System.Object, _
    ByVal e As System.EventArgs) _
    Handles LabelMatch33.Click
        If Label35.Text = "" Or Label36.Text = "" Then
            ImMissingNames()
            Exit Sub
        End If
        ReturnTo = "LosingSide"
        ' View 1: slots 194/195 (the cells of handlers 11 and 12), cell 210, board 97.
        If View = 1 Then
            Team1 = aStr(194)
            Team2 = aStr(195)
            Team3 = aStr(210)
            CellNumber = 210
            BoardNumber = 97
            TeamNumber(1) = TeamFollowing(194)
            TeamNumber(2) = TeamFollowing(195)
            TeamNumber(3) = TeamFollowing(CellNumber)
            CheckMatchDetails()
            View1()
        End If
        ' View 2: slots 202/203, cell 218, board 101. Board numbers in view 2 stop at 101, inside
        ' the 64..126 range that Load reads for the per-board arrays.
        If View = 2 Then
            Team1 = aStr(202)
            Team2 = aStr(203)
            Team3 = aStr(218)
            CellNumber = 218
            BoardNumber = 101
            TeamNumber(1) = TeamFollowing(202)
            TeamNumber(2) = TeamFollowing(203)
            TeamNumber(3) = TeamFollowing(CellNumber)
            CheckMatchDetails()
            View2()
        End If
    End Sub
End Class
