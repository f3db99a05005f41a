' Handles clicks on the match labels of this form. Each click checks that the two name labels
' beside it are filled, then loads two competing teams, the cell that takes the result and a board
' number from the shared bracket arrays aStr and TeamFollowing, with the cell set chosen by View.
' CheckMatchDetails writes the match state to CheckDetails.det and the board table to
' CheckFreeBoards.frb, shows the CheckMatchDetails dialog modally, reads the edited values back
' and stores the third team in its bracket cell. The handler then redraws through View1 or View2.
' The result cell of one match is an input cell of a later one, so a later match reads what an
' earlier check stored.
Option Strict Off
Option Explicit On
Partial Public Class LosingView
	Inherits System.Windows.Forms.Form



    ' Details that are checked
    ' CheckDetails.det
    ' TournamentName
    ' TournamentDate
    ' TeamQty
    ' t6String(t)
    ' TeamNumber(1)
    ' TeamNumber(2)
    ' TeamNumber(3)
    ' Team1
    ' Team2
    ' Team3
    ' Team4
    ' CellNumber
    ' BoardNumber
    ' Board(BoardNumber)
    ' maString
    ' StartTime(BoardNumber)
    ' EndTime(BoardNumber)
    ' Started(BoardNumber)
    ' StartCheck(BoardNumber)
    ' TopWins(BoardNumber)
    ' BottomWins(BoardNumber)
    ' ReturnTo
    ' TeamFollowingNumber
    ' UnsavedData
    ' QtyOfBds
    ' GameFormat
    ' MatchFormat
    ' OneMatch
    ' WinLoseSide
    ' View
    ' LosingSideView
    ' PayDownTo
    ' ShowPayout
    ' TeamQtyRemaining

    ' CheckFreeBoards.frb
    ' Board(t)
    ' TopWins(t)
    ' BottomWins(t)
    ' QtyOfBds


	Private Sub LabelMatch19_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelMatch34.Click
		' An empty name label stops the click before any shared state or file is changed.
		If Label37.Text = "" Or Label38.Text = "" Then
			ImMissingNames()
			Exit Sub
		End If
		' ReturnTo is written into CheckDetails.det by CheckMatchDetails and read back afterwards,
		' so it must be set before that call.
		ReturnTo = "LosingSide"
		' In View 1 this label covers cells 196 and 197, whose result goes to cell 212 on board
		' 98. If View is neither 1 nor 2, only ReturnTo changes.
		If View = 1 Then
            Team1 = aStr(196)
            Team2 = aStr(197)
            Team3 = aStr(212)
			' CellNumber must match the index used for Team3, because CheckMatchDetails writes the
			' returned Team3 back into aStr(CellNumber).
			CellNumber = 212
			BoardNumber = 98
            TeamNumber(1) = TeamFollowing(196)
            TeamNumber(2) = TeamFollowing(197)
			' TeamNumber(3) comes from the same cell as Team3, so the name and its TeamFollowing
			' entry stay paired when both are stored back.
			TeamNumber(3) = TeamFollowing(CellNumber)
			' The check runs before the redraw so that View1 shows the values CheckMatchDetails
			' stored back.
			CheckMatchDetails()
			View1()
		End If
		' In View 2 the same label covers cells 204 and 205, with the result in cell 220 on board
		' 102.
		If View = 2 Then
			Team1 = aStr(204)
			Team2 = aStr(205)
			Team3 = aStr(220)
			CellNumber = 220
			BoardNumber = 102
            TeamNumber(1) = TeamFollowing(204)
            TeamNumber(2) = TeamFollowing(205)
			TeamNumber(3) = TeamFollowing(CellNumber)
			CheckMatchDetails()
			View2()
		End If
	End Sub
	
	''' <summary>
	''' Same steps as above for Label39 and Label40: View 1 uses cells 198 and 199 into 214 on board
	''' 99, and View 2 uses cells 206 and 207 into 222 on board 103.
	''' </summary>
	Private Sub LabelMatch20_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelMatch35.Click
		If Label39.Text = "" Or Label40.Text = "" Then
			ImMissingNames()
			Exit Sub
		End If
		ReturnTo = "LosingSide"
		If View = 1 Then
            Team1 = aStr(198)
            Team2 = aStr(199)
            Team3 = aStr(214)
			CellNumber = 214
			BoardNumber = 99
            TeamNumber(1) = TeamFollowing(198)
            TeamNumber(2) = TeamFollowing(199)
			TeamNumber(3) = TeamFollowing(CellNumber)
			CheckMatchDetails()
			View1()
		End If
		If View = 2 Then
			Team1 = aStr(206)
			Team2 = aStr(207)
			Team3 = aStr(222)
			CellNumber = 222
			BoardNumber = 103
            TeamNumber(1) = TeamFollowing(206)
            TeamNumber(2) = TeamFollowing(207)
			TeamNumber(3) = TeamFollowing(CellNumber)
			CheckMatchDetails()
			View2()
		End If
	End Sub
	
	''' <summary>
	''' View 1 uses cells 208 and 209 into 224 on board 104, and View 2 uses cells 216 and 217 into
	''' 228 on board 108.
	''' </summary>
	Private Sub LabelMatch21_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelMatch36.Click
		If Label41.Text = "" Or Label42.Text = "" Then
			ImMissingNames()
			Exit Sub
		End If
		ReturnTo = "LosingSide"
		If View = 1 Then
            Team1 = aStr(208)
            Team2 = aStr(209)
            Team3 = aStr(224)
			CellNumber = 224
			BoardNumber = 104
            TeamNumber(1) = TeamFollowing(208)
            TeamNumber(2) = TeamFollowing(209)
			TeamNumber(3) = TeamFollowing(CellNumber)
			CheckMatchDetails()
			View1()
		End If
		If View = 2 Then
			Team1 = aStr(216)
			Team2 = aStr(217)
			Team3 = aStr(228)
			CellNumber = 228
			BoardNumber = 108
            TeamNumber(1) = TeamFollowing(216)
            TeamNumber(2) = TeamFollowing(217)
			TeamNumber(3) = TeamFollowing(CellNumber)
			CheckMatchDetails()
			View2()
		End If
	End Sub
	
	''' <summary>
	''' View 1 uses cells 210 and 211 into 225 on board 105, and View 2 uses cells 218 and 219 into
	''' 229 on board 109.
	''' </summary>
	Private Sub LabelMatch22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelMatch37.Click
		If Label43.Text = "" Or Label44.Text = "" Then
			ImMissingNames()
			Exit Sub
		End If
		ReturnTo = "LosingSide"
		If View = 1 Then
            Team1 = aStr(210)
            Team2 = aStr(211)
            Team3 = aStr(225)
			CellNumber = 225
			BoardNumber = 105
            TeamNumber(1) = TeamFollowing(210)
            TeamNumber(2) = TeamFollowing(211)
			TeamNumber(3) = TeamFollowing(CellNumber)
			CheckMatchDetails()
			View1()
		End If
		If View = 2 Then
			Team1 = aStr(218)
			Team2 = aStr(219)
			Team3 = aStr(229)
			CellNumber = 229
			BoardNumber = 109
            TeamNumber(1) = TeamFollowing(218)
            TeamNumber(2) = TeamFollowing(219)
			TeamNumber(3) = TeamFollowing(CellNumber)
			CheckMatchDetails()
			View2()
		End If
	End Sub
	
	''' <summary>
	''' In View 1, cell 212 read here is the result cell of the LabelMatch34 handler, and in View 2,
	''' cell 220 is its result cell. This match therefore takes what that earlier check stored.
	''' </summary>
	Private Sub LabelMatch23_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelMatch38.Click
		If Label45.Text = "" Or Label46.Text = "" Then
			ImMissingNames()
			Exit Sub
		End If
		ReturnTo = "LosingSide"
		If View = 1 Then
            Team1 = aStr(212)
            Team2 = aStr(213)
            Team3 = aStr(226)
			CellNumber = 226
			BoardNumber = 106
            TeamNumber(1) = TeamFollowing(212)
            TeamNumber(2) = TeamFollowing(213)
			TeamNumber(3) = TeamFollowing(CellNumber)
			CheckMatchDetails()
			View1()
		End If
		If View = 2 Then
			Team1 = aStr(220)
			Team2 = aStr(221)
			Team3 = aStr(230)
			CellNumber = 230
			BoardNumber = 110
            TeamNumber(1) = TeamFollowing(220)
            TeamNumber(2) = TeamFollowing(221)
			TeamNumber(3) = TeamFollowing(CellNumber)
			CheckMatchDetails()
			View2()
		End If
	End Sub
	
	''' <summary>
	''' View 1 pairs cells 214 and 215 into 227 on board 107, and cell 214 is the result of the
	''' LabelMatch35 handler. View 2 pairs cells 222 and 223 into 231 on board 111.
	''' </summary>
	Private Sub LabelMatch24_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelMatch39.Click
		If Label47.Text = "" Or Label48.Text = "" Then
			ImMissingNames()
			Exit Sub
		End If
		ReturnTo = "LosingSide"
		If View = 1 Then
            Team1 = aStr(214)
            Team2 = aStr(215)
            Team3 = aStr(227)
			CellNumber = 227
			BoardNumber = 107
            TeamNumber(1) = TeamFollowing(214)
            TeamNumber(2) = TeamFollowing(215)
			TeamNumber(3) = TeamFollowing(CellNumber)
			CheckMatchDetails()
			View1()
		End If
		If View = 2 Then
			Team1 = aStr(222)
			Team2 = aStr(223)
			Team3 = aStr(231)
			CellNumber = 231
			BoardNumber = 111
            TeamNumber(1) = TeamFollowing(222)
            TeamNumber(2) = TeamFollowing(223)
			TeamNumber(3) = TeamFollowing(CellNumber)
			CheckMatchDetails()
			View2()
		End If
	End Sub
	
	''' <summary>
	''' View 1 takes the results in cells 224 and 225 into 233 on board 112. View 2 takes cells 228
	''' and 229 into 237 on board 114.
	''' </summary>
	Private Sub LabelMatch25_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelMatch40.Click
		If Label49.Text = "" Or Label50.Text = "" Then
			ImMissingNames()
			Exit Sub
		End If
		ReturnTo = "LosingSide"
		If View = 1 Then
            Team1 = aStr(224)
            Team2 = aStr(225)
            Team3 = aStr(233)
			CellNumber = 233
			BoardNumber = 112
            TeamNumber(1) = TeamFollowing(224)
            TeamNumber(2) = TeamFollowing(225)
			TeamNumber(3) = TeamFollowing(CellNumber)
			CheckMatchDetails()
			View1()
		End If
		If View = 2 Then
			Team1 = aStr(228)
			Team2 = aStr(229)
			Team3 = aStr(237)
			CellNumber = 237
			BoardNumber = 114
            TeamNumber(1) = TeamFollowing(228)
            TeamNumber(2) = TeamFollowing(229)
			TeamNumber(3) = TeamFollowing(CellNumber)
			CheckMatchDetails()
			View2()
		End If
	End Sub
	
	''' <summary>
	''' View 1 uses cells 226 and 227 into 235 on board 113, and View 2 uses cells 230 and 231 into
	''' 239 on board 115.
	''' </summary>
	Private Sub LabelMatch26_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelMatch41.Click
		If Label51.Text = "" Or Label52.Text = "" Then
			ImMissingNames()
			Exit Sub
		End If
		ReturnTo = "LosingSide"
		If View = 1 Then
            Team1 = aStr(226)
            Team2 = aStr(227)
            Team3 = aStr(235)
			CellNumber = 235
			BoardNumber = 113
            TeamNumber(1) = TeamFollowing(226)
            TeamNumber(2) = TeamFollowing(227)
			TeamNumber(3) = TeamFollowing(CellNumber)
			CheckMatchDetails()
			View1()
		End If
		If View = 2 Then
			Team1 = aStr(230)
			Team2 = aStr(231)
			Team3 = aStr(239)
			CellNumber = 239
			BoardNumber = 115
            TeamNumber(1) = TeamFollowing(230)
            TeamNumber(2) = TeamFollowing(231)
			TeamNumber(3) = TeamFollowing(CellNumber)
			CheckMatchDetails()
			View2()
		End If
	End Sub
	
	''' <summary>
	''' View 1 uses cells 232 and 233 into 240 on board 116, and View 2 uses cells 236 and 237 into
	''' 242 on board 118.
	''' </summary>
	Private Sub LabelMatch27_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelMatch42.Click
		If Label53.Text = "" Or Label54.Text = "" Then
			ImMissingNames()
			Exit Sub
		End If
		ReturnTo = "LosingSide"
		If View = 1 Then
            Team1 = aStr(232)
            Team2 = aStr(233)
            Team3 = aStr(240)
			CellNumber = 240
			BoardNumber = 116
            TeamNumber(1) = TeamFollowing(232)
            TeamNumber(2) = TeamFollowing(233)
			TeamNumber(3) = TeamFollowing(CellNumber)
			CheckMatchDetails()
			View1()
		End If
		If View = 2 Then
			Team1 = aStr(236)
			Team2 = aStr(237)
			Team3 = aStr(242)
			CellNumber = 242
			BoardNumber = 118
            TeamNumber(1) = TeamFollowing(236)
            TeamNumber(2) = TeamFollowing(237)
			TeamNumber(3) = TeamFollowing(CellNumber)
			CheckMatchDetails()
			View2()
		End If
	End Sub
	
	''' <summary>
	''' View 1 uses cells 234 and 235 into 241 on board 117, and View 2 uses cells 238 and 239 into
	''' 243 on board 119.
	''' </summary>
	Private Sub LabelMatch28_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelMatch43.Click
		If Label55.Text = "" Or Label56.Text = "" Then
			ImMissingNames()
			Exit Sub
		End If
		ReturnTo = "LosingSide"
		If View = 1 Then
            Team1 = aStr(234)
            Team2 = aStr(235)
            Team3 = aStr(241)
			CellNumber = 241
			BoardNumber = 117
            TeamNumber(1) = TeamFollowing(234)
            TeamNumber(2) = TeamFollowing(235)
			TeamNumber(3) = TeamFollowing(CellNumber)
			CheckMatchDetails()
			View1()
		End If
		If View = 2 Then
			Team1 = aStr(238)
			Team2 = aStr(239)
			Team3 = aStr(243)
			CellNumber = 243
			BoardNumber = 119
            TeamNumber(1) = TeamFollowing(238)
            TeamNumber(2) = TeamFollowing(239)
			TeamNumber(3) = TeamFollowing(CellNumber)
			CheckMatchDetails()
			View2()
		End If
	End Sub
	
	''' <summary>
	''' View 1 uses cells 240 and 241 into 245 on board 120, and View 2 uses cells 242 and 243 into
	''' 247 on board 121.
	''' </summary>
	Private Sub LabelMatch29_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelMatch44.Click
		If Label57.Text = "" Or Label58.Text = "" Then
			ImMissingNames()
			Exit Sub
		End If
		ReturnTo = "LosingSide"
		If View = 1 Then
            Team1 = aStr(240)
            Team2 = aStr(241)
            Team3 = aStr(245)
			CellNumber = 245
			BoardNumber = 120
            TeamNumber(1) = TeamFollowing(240)
            TeamNumber(2) = TeamFollowing(241)
			TeamNumber(3) = TeamFollowing(CellNumber)
			CheckMatchDetails()
			View1()
		End If
		If View = 2 Then
			Team1 = aStr(242)
			Team2 = aStr(243)
			Team3 = aStr(247)
			CellNumber = 247
			BoardNumber = 121
            TeamNumber(1) = TeamFollowing(242)
            TeamNumber(2) = TeamFollowing(243)
			TeamNumber(3) = TeamFollowing(CellNumber)
			CheckMatchDetails()
			View2()
		End If
	End Sub
	
	''' <summary>
	''' View 1 uses cells 244 and 245 into 248 on board 122, and View 2 uses cells 246 and 247 into
	''' 249 on board 123.
	''' </summary>
	Private Sub LabelMatch30_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelMatch45.Click
		If Label59.Text = "" Or Label60.Text = "" Then
			ImMissingNames()
			Exit Sub
		End If
		ReturnTo = "LosingSide"
		If View = 1 Then
            Team1 = aStr(244)
            Team2 = aStr(245)
            Team3 = aStr(248)
			CellNumber = 248
			BoardNumber = 122
            TeamNumber(1) = TeamFollowing(244)
            TeamNumber(2) = TeamFollowing(245)
			TeamNumber(3) = TeamFollowing(CellNumber)
			CheckMatchDetails()
			View1()
		End If
		If View = 2 Then
			Team1 = aStr(246)
			Team2 = aStr(247)
			Team3 = aStr(249)
			CellNumber = 249
			BoardNumber = 123
            TeamNumber(1) = TeamFollowing(246)
            TeamNumber(2) = TeamFollowing(247)
			TeamNumber(3) = TeamFollowing(CellNumber)
			CheckMatchDetails()
			View2()
		End If
	End Sub
	
	''' <summary>
	''' Both View branches load cells 250, 251 and 252 on board 125, so the match details are the
	''' same in either View. Only the redraw differs.
	''' </summary>
	Private Sub LabelMatch31_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelMatch47.Click
		If Label62.Text = "" Or Label63.Text = "" Then
			ImMissingNames()
			Exit Sub
		End If
		ReturnTo = "LosingSide"
		If View = 1 Then
            Team1 = aStr(250)
            Team2 = aStr(251)
            Team3 = aStr(252)
			CellNumber = 252
			BoardNumber = 125
            TeamNumber(1) = TeamFollowing(250)
            TeamNumber(2) = TeamFollowing(251)
			TeamNumber(3) = TeamFollowing(CellNumber)
			CheckMatchDetails()
			View1()
		End If
		If View = 2 Then
            Team1 = aStr(250)
            Team2 = aStr(251)
            Team3 = aStr(252)
			CellNumber = 252
			BoardNumber = 125
            TeamNumber(1) = TeamFollowing(250)
            TeamNumber(2) = TeamFollowing(251)
			TeamNumber(3) = TeamFollowing(CellNumber)
			CheckMatchDetails()
			View2()
		End If
	End Sub
	
	''' <summary>
	''' Used by each match handler when a name label is empty. Showing the message box is its only
	''' effect.
	''' </summary>
	Public Sub ImMissingNames()
		System.Windows.Forms.MessageBox.Show("I'm missing names in boxes", "Missing Names")
	End Sub
    ''' <summary>
    ''' Exchanges the current match with the CheckMatchDetails dialog through files. It writes the
    ''' state out, shows the dialog modally and reads the edited fields back into the shared
    ''' variables.
    ''' </summary>
    Public Sub CheckMatchDetails()
        Dim frmCheckMatchDetails As CheckMatchDetails

        ' An IOException when opening any of the files shows its message and returns, so every
        ' step after that point is skipped.
        Try
            FileOpen(1, "C:\darts\Details.det", OpenMode.Output)
        Catch ex As System.IO.IOException
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try

        PrintLine(1, CheckDetails)
        ' Every file uses file number 1, so each file must be closed before the next FileOpen.
        FileClose(1)

        Try
            FileOpen(1, "C:\darts\CheckDetails.det", OpenMode.Output)
        Catch ex As System.IO.IOException
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try

        ' The order of these PrintLine calls fixes the line layout of CheckDetails.det, and the
        ' list at the top of the class records the same order.
        PrintLine(1, TournamentName)
        PrintLine(1, TournamentDate)
        PrintLine(1, TeamQty)
        ' TeamQty is written just before its t6String entries so that a reader knows how many
        ' lines follow. With TeamQty 0 the loop writes none.
        For t = 1 To TeamQty
            PrintLine(1, t6String(t))
        Next t
        PrintLine(1, TeamNumber(1))
        PrintLine(1, TeamNumber(2))
        PrintLine(1, TeamNumber(3))
        PrintLine(1, Team1)
        PrintLine(1, Team2)
        PrintLine(1, Team3)
        PrintLine(1, Team4)
        PrintLine(1, CellNumber)

        PrintLine(1, BoardNumber)
        ' The per-board values are indexed by BoardNumber, so it must hold a valid board index
        ' before the call. The handlers set values from 98 to 125.
        PrintLine(1, Board(BoardNumber))
        PrintLine(1, maString)
        PrintLine(1, StartTime(BoardNumber))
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

        Try
            FileOpen(1, "C:\darts\CheckFreeBoards.frb", OpenMode.Output)
        Catch ex As System.IO.IOException
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try

        ' All 126 boards are written as Board, TopWins and BottomWins triples, which gives 378
        ' lines, followed by QtyOfBds. The loop bound does not depend on QtyOfBds.
        For t = 1 To 126
            PrintLine(1, Board(t))
            PrintLine(1, TopWins(t))
            PrintLine(1, BottomWins(t))
        Next t

        PrintLine(1, QtyOfBds)
        FileClose(1)

        ' ShowDialog blocks until the dialog closes, so the read below sees whatever
        ' CheckDetails.det holds at that moment.
        frmCheckMatchDetails = New CheckMatchDetails
        frmCheckMatchDetails.ShowDialog(Me)

        Try
            FileOpen(1, "C:\darts\CheckDetails.det", OpenMode.Input)
        Catch ex As System.IO.IOException
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try

        ' The read expects twenty values that start with the three team numbers, not the
        ' tournament name written first above. The file must follow this order when the dialog
        ' closes.
        Input(1, TeamNumber(1))
        Input(1, TeamNumber(2))
        Input(1, TeamNumber(3))
        Input(1, Team1)
        Input(1, Team2)
        Input(1, Team3)
        Input(1, Team4)
        Input(1, CellNumber)
        ' BoardNumber is read before the per-board values, so those values land in the board named
        ' in the file.
        Input(1, BoardNumber)
        Input(1, Board(BoardNumber))
        Input(1, StartTime(BoardNumber))
        Input(1, EndTime(BoardNumber))
        Input(1, Started(BoardNumber))
        Input(1, StartCheck(BoardNumber))
        Input(1, TopWins(BoardNumber))
        Input(1, BottomWins(BoardNumber))
        Input(1, ReturnTo)
        Input(1, TeamFollowingNumber)
        Input(1, UnsavedData)
        Input(1, ShowPayout)
        ' Storing Team3 and TeamNumber(3) at the re-read CellNumber puts the match result into the
        ' bracket cell that a later match reads as an input.
        aStr(CellNumber) = Team3
        TeamFollowing(CellNumber) = TeamNumber(3)
        FileClose(1)

    End Sub
	
	
	''' <summary>
	''' Sets the side to Top and redraws through View1. The View variable itself is not changed
	''' here.
	''' </summary>
	Private Sub LabelView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelView1.Click
		LosingSideView = "Top"
		View1()
		
	End Sub

End Class
