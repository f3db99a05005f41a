' Displays bracket views and prepares entrants for a dart elimination tournament on the main form.
' View4 and ViewFinal each set the View number and move the arrow marker. They then blank and
' refill the round and placement labels for TeamQty and PayDownTo, and copy fixed slices of the
' shared aStr, Board, StartTime and EndTime arrays into the form's 31 text boxes and 15 game rows.
' The random-seed handler wipes those arrays, shuffles entrant numbers, places them into slots
' read from the seed file, then runs the format, timing and save steps and shows View1. The
' convert-to-singles handler resets the same arrays, rebuilds the list from PlayerName, and marks
' the tournament unseeded with "*" so a later random seeding skips its confirmation.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System
Partial Public Class Form1
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Fills the grid with the bottom-quarter games; the TextBox, LabelBoard, LabelTime,
	''' LabelFinish and LabelGame controls are reused by every view, so each one is overwritten
	''' here.
	''' </summary>
	Public Sub View4()
		' This Sub displays information about the bottom 1/4 of Round Robins
		' View4 is Viewing Games 46-60
		
		View = 4
		' Every arrow and placement label is blanked first so nothing set by an earlier view
		' survives; only this view's arrow is then set.
		LabelArrow1.Text = ""
		LabelArrow2.Text = ""
		LabelArrow3.Text = ""
		LabelArrow4.Text = "-->"
		LabelArrowFinals.Text = ""
		LabelArrowGrandFinals.Text = ""
		LabelWinner1.Text = ""
		LabelWinner2.Text = ""
		LabelWinner3.Text = ""
		LabelWinner4.Text = ""
		LabelWinner5.Text = ""
		LabelRound1.Text = ""
		LabelRound2.Text = ""
		LabelRound3.Text = ""
		LabelRound4.Text = ""
		LabelRound5.Text = ""
		LabelWinningSideWinner.Text = ""
		LabelLosingSideWinner.Text = ""
		LabelWinner.Text = ""
		
		LabelElimView.Text = "You're Viewing the Bottom Quarter of the Winning Side or Single Elimination Tournament"
		ClearViewBoxColor()
		
		' Show Losers' Place
		If TeamQty <= 32 Then
			' do nothing
		ElseIf TeamQty <= 64 Then
			' Round and placement labels appear only for 33 to 64 entrants; with 32 or fewer they
			' stay blank here. For example, TeamQty 48 with PayDownTo "NineSixteen" fills
			' LabelWinner3 to LabelWinner5.
			LabelRound1.Text = "Round 1"
			LabelRound2.Text = "Round 2"
			LabelRound3.Text = "Round 3"
			LabelRound4.Text = "Round 4"
			LabelRound5.Text = "Round 5"
			LabelWinner5.Text = "Losers are 3-4 Place"
			' A PayDownTo value other than "FiveEight" or "NineSixteen" leaves LabelWinner3 and
			' LabelWinner4 blank.
			If PayDownTo = "FiveEight" Then LabelWinner4.Text = "Losers are 5-8 Place"
			If PayDownTo = "NineSixteen" Then
				LabelWinner4.Text = "Losers are 5-8 Place"
				LabelWinner3.Text = "Losers are 9-16 Place"
			End If
		End If
		
		' Show Game Information
		' Bottom Quarter Number of Matches - 15
		TextBox1.Text = aStr(49)
		' Text boxes 1-16 take aStr 49-64, 17-24 take 89-96, 25-28 take 109-112, 29-30 take
		' 119-120 and 31 takes 124, so the 31 boxes fall in columns of 16, 8, 4, 2 and 1 slots.
		TextBox2.Text = aStr(50)
		TextBox3.Text = aStr(51)
		TextBox4.Text = aStr(52)
		TextBox5.Text = aStr(53)
		TextBox6.Text = aStr(54)
		TextBox7.Text = aStr(55)
		TextBox8.Text = aStr(56)
		TextBox9.Text = aStr(57)
		TextBox10.Text = aStr(58)
		TextBox11.Text = aStr(59)
		TextBox12.Text = aStr(60)
		TextBox13.Text = aStr(61)
		TextBox14.Text = aStr(62)
		TextBox15.Text = aStr(63)
		TextBox16.Text = aStr(64)
		TextBox17.Text = aStr(89)
		TextBox18.Text = aStr(90)
		TextBox19.Text = aStr(91)
		TextBox20.Text = aStr(92)
		TextBox21.Text = aStr(93)
		TextBox22.Text = aStr(94)
		TextBox23.Text = aStr(95)
		TextBox24.Text = aStr(96)
		TextBox25.Text = aStr(109)
		TextBox26.Text = aStr(110)
		TextBox27.Text = aStr(111)
		TextBox28.Text = aStr(112)
		TextBox29.Text = aStr(119)
		TextBox30.Text = aStr(120)
		TextBox31.Text = aStr(124)
		
		' Board Number
		LabelBoard1.Text = "Bd " & Board(46)
		' Board, StartTime and EndTime are indexed by game number, and the same numbers 46-60 are
		' written to LabelGame below, so a change to one list must be made to all four.
		LabelBoard2.Text = "Bd " & Board(47)
		LabelBoard3.Text = "Bd " & Board(48)
		LabelBoard4.Text = "Bd " & Board(49)
		LabelBoard5.Text = "Bd " & Board(50)
		LabelBoard6.Text = "Bd " & Board(51)
		LabelBoard7.Text = "Bd " & Board(52)
		LabelBoard8.Text = "Bd " & Board(53)
		LabelBoard9.Text = "Bd " & Board(54)
		LabelBoard10.Text = "Bd " & Board(55)
		LabelBoard11.Text = "Bd " & Board(56)
		LabelBoard12.Text = "Bd " & Board(57)
		LabelBoard13.Text = "Bd " & Board(58)
		LabelBoard14.Text = "Bd " & Board(59)
		LabelBoard15.Text = "Bd " & Board(60)
		
		' Show game start times
		LabelTime1.Text = StartTime(46)
		LabelTime2.Text = StartTime(47)
		LabelTime3.Text = StartTime(48)
		LabelTime4.Text = StartTime(49)
		LabelTime5.Text = StartTime(50)
		LabelTime6.Text = StartTime(51)
		LabelTime7.Text = StartTime(52)
		LabelTime8.Text = StartTime(53)
		LabelTime9.Text = StartTime(54)
		LabelTime10.Text = StartTime(55)
		LabelTime11.Text = StartTime(56)
		LabelTime12.Text = StartTime(57)
		LabelTime13.Text = StartTime(58)
		LabelTime14.Text = StartTime(59)
		LabelTime15.Text = StartTime(60)
		
		' Show game finish times
		LabelFinish1.Text = EndTime(46)
		LabelFinish2.Text = EndTime(47)
		LabelFinish3.Text = EndTime(48)
		LabelFinish4.Text = EndTime(49)
		LabelFinish5.Text = EndTime(50)
		LabelFinish6.Text = EndTime(51)
		LabelFinish7.Text = EndTime(52)
		LabelFinish8.Text = EndTime(53)
		LabelFinish9.Text = EndTime(54)
		LabelFinish10.Text = EndTime(55)
		LabelFinish11.Text = EndTime(56)
		LabelFinish12.Text = EndTime(57)
		LabelFinish13.Text = EndTime(58)
		LabelFinish14.Text = EndTime(59)
		LabelFinish15.Text = EndTime(60)
		
		' Show Match Number
		LabelGame1.Text = "46"
		' Game numbers are literal strings that must match the indices used in the lists above.
		LabelGame2.Text = "47"
		LabelGame3.Text = "48"
		LabelGame4.Text = "49"
		LabelGame5.Text = "50"
		LabelGame6.Text = "51"
		LabelGame7.Text = "52"
		LabelGame8.Text = "53"
		LabelGame9.Text = "54"
		LabelGame10.Text = "55"
		LabelGame11.Text = "56"
		LabelGame12.Text = "57"
		LabelGame13.Text = "58"
		LabelGame14.Text = "59"
		LabelGame15.Text = "60"
		
	End Sub
	
	''' <summary>
	''' With four or fewer entrants a message points to the top-quarter view instead of building the
	''' finals view.
	''' </summary>
	Private Sub LabelViewFinal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelViewFinal.Click
		
		If TeamQty <= 4 Then
			MessageBox.Show("Just view the ""View Top Quarter"" screen")
		Else
			ViewFinal()
		End If
		
	End Sub
	
	''' <summary>
	''' Works like View4 but for the finals: View becomes 5 and only LabelArrowFinals shows the
	''' arrow.
	''' </summary>
	Public Sub ViewFinal()
		' This Sub displays information about the finals of Round Robins
		
		View = 5
		LabelArrow1.Text = ""
		LabelArrow2.Text = ""
		LabelArrow3.Text = ""
		LabelArrow4.Text = ""
		LabelArrowFinals.Text = "-->"
		LabelArrowGrandFinals.Text = ""
		LabelWinner1.Text = ""
		LabelWinner2.Text = ""
		LabelWinner3.Text = ""
		LabelWinner4.Text = ""
		LabelWinner5.Text = ""
		LabelRound1.Text = ""
		LabelRound2.Text = ""
		LabelRound3.Text = ""
		LabelRound4.Text = ""
		LabelRound5.Text = ""
		LabelWinningSideWinner.Text = ""
		LabelLosingSideWinner.Text = ""
		LabelWinner.Text = ""
		
		LabelElimView.Text = "You're Viewing the Single Elimination or Winning Side Finals"
		ClearViewBoxColor()
		
		' Show Losers' Place
		If TeamQty <= 8 Then
			' Placement labels shift right as TeamQty grows, each run ending with "Winner". For
			' example, TeamQty 20 with PayDownTo "FiveEight" gives 5-8, 3-4, 2nd and Winner in
			' LabelWinner1 to LabelWinner4.
			LabelWinner1.Text = "Loser is 2nd Place"
			LabelWinner2.Text = "Winner"
		ElseIf TeamQty <= 16 Then
			LabelWinner1.Text = "Losers are 3-4 Place"
			LabelWinner2.Text = "Loser is 2nd Place"
			LabelWinner3.Text = "Winner"
		ElseIf TeamQty <= 32 Then
			LabelRound1.Text = "Round 3"
			LabelRound2.Text = "Round 4"
			LabelRound3.Text = "Round 5"
			If PayDownTo = "FiveEight" Then LabelWinner1.Text = "Losers are 5-8 Place"
			LabelWinner2.Text = "Losers are 3-4 Place"
			LabelWinner3.Text = "Loser is 2nd Place"
			LabelWinner4.Text = "Winner"
		ElseIf TeamQty <= 64 Then
			LabelRound1.Text = "Round 3"
			LabelRound2.Text = "Round 4"
			LabelRound3.Text = "Round 5"
			LabelRound4.Text = "Round 6"
			If PayDownTo = "FiveEight" Then LabelWinner2.Text = "Losers are 5-8 Place"
			If PayDownTo = "NineSixteen" Then
				LabelWinner2.Text = "Losers are 5-8 Place"
				LabelWinner1.Text = "Losers are 9-16 Place"
			End If
			LabelWinner3.Text = "Losers are 3-4 Place"
			LabelWinner4.Text = "Loser is 2nd Place"
			LabelWinner5.Text = "Winner"
		End If
		
		' Show Game Information
		' Finals Number of Matches - 15
		TextBox1.Text = aStr(97)
		' Unlike View4, the 31 text boxes here take one continuous run, aStr 97 to 127.
		TextBox2.Text = aStr(98)
		TextBox3.Text = aStr(99)
		TextBox4.Text = aStr(100)
		TextBox5.Text = aStr(101)
		TextBox6.Text = aStr(102)
		TextBox7.Text = aStr(103)
		TextBox8.Text = aStr(104)
		TextBox9.Text = aStr(105)
		TextBox10.Text = aStr(106)
		TextBox11.Text = aStr(107)
		TextBox12.Text = aStr(108)
		TextBox13.Text = aStr(109)
		TextBox14.Text = aStr(110)
		TextBox15.Text = aStr(111)
		TextBox16.Text = aStr(112)
		TextBox17.Text = aStr(113)
		TextBox18.Text = aStr(114)
		TextBox19.Text = aStr(115)
		TextBox20.Text = aStr(116)
		TextBox21.Text = aStr(117)
		TextBox22.Text = aStr(118)
		TextBox23.Text = aStr(119)
		TextBox24.Text = aStr(120)
		TextBox25.Text = aStr(121)
		TextBox26.Text = aStr(122)
		TextBox27.Text = aStr(123)
		TextBox28.Text = aStr(124)
		TextBox29.Text = aStr(125)
		TextBox30.Text = aStr(126)
		TextBox31.Text = aStr(127)
		
		' Board Number
		LabelBoard1.Text = "Bd " & Board(13)
		' Finals rows are not consecutive games: rows 1-8 take games 13, 14, 28, 29, 43, 44, 58
		' and 59, rows 9-12 take 15, 30, 45 and 60, and rows 13-15 take 61-63. The board, time,
		' finish and game lists must stay in this same order.
		LabelBoard2.Text = "Bd " & Board(14)
		LabelBoard3.Text = "Bd " & Board(28)
		LabelBoard4.Text = "Bd " & Board(29)
		LabelBoard5.Text = "Bd " & Board(43)
		LabelBoard6.Text = "Bd " & Board(44)
		LabelBoard7.Text = "Bd " & Board(58)
		LabelBoard8.Text = "Bd " & Board(59)
		LabelBoard9.Text = "Bd " & Board(15)
		LabelBoard10.Text = "Bd " & Board(30)
		LabelBoard11.Text = "Bd " & Board(45)
		LabelBoard12.Text = "Bd " & Board(60)
		LabelBoard13.Text = "Bd " & Board(61)
		LabelBoard14.Text = "Bd " & Board(62)
		LabelBoard15.Text = "Bd " & Board(63)
		
		' Show Game Start Time
		LabelTime1.Text = StartTime(13)
		LabelTime2.Text = StartTime(14)
		LabelTime3.Text = StartTime(28)
		LabelTime4.Text = StartTime(29)
		LabelTime5.Text = StartTime(43)
		LabelTime6.Text = StartTime(44)
		LabelTime7.Text = StartTime(58)
		LabelTime8.Text = StartTime(59)
		LabelTime9.Text = StartTime(15)
		LabelTime10.Text = StartTime(30)
		LabelTime11.Text = StartTime(45)
		LabelTime12.Text = StartTime(60)
		LabelTime13.Text = StartTime(61)
		LabelTime14.Text = StartTime(62)
		LabelTime15.Text = StartTime(63)
		
		' Show Game Finish Time
		LabelFinish1.Text = EndTime(13)
		LabelFinish2.Text = EndTime(14)
		LabelFinish3.Text = EndTime(28)
		LabelFinish4.Text = EndTime(29)
		LabelFinish5.Text = EndTime(43)
		LabelFinish6.Text = EndTime(44)
		LabelFinish7.Text = EndTime(58)
		LabelFinish8.Text = EndTime(59)
		LabelFinish9.Text = EndTime(15)
		LabelFinish10.Text = EndTime(30)
		LabelFinish11.Text = EndTime(45)
		LabelFinish12.Text = EndTime(60)
		LabelFinish13.Text = EndTime(61)
		LabelFinish14.Text = EndTime(62)
		LabelFinish15.Text = EndTime(63)
		
		' Show Match Number
		LabelGame1.Text = "13"
		LabelGame2.Text = "14"
		LabelGame3.Text = "28"
		LabelGame4.Text = "29"
		LabelGame5.Text = "43"
		LabelGame6.Text = "44"
		LabelGame7.Text = "58"
		LabelGame8.Text = "59"
		LabelGame9.Text = "15"
		LabelGame10.Text = "30"
		LabelGame11.Text = "45"
		LabelGame12.Text = "60"
		LabelGame13.Text = "61"
		LabelGame14.Text = "62"
		LabelGame15.Text = "63"
		
	End Sub
	
	''' <summary>
	''' Shuffles the entrant numbers and places them into bracket slots, then runs the setup chain
	''' that ends in a save and View1.
	''' </summary>
	Private Sub MenuItemRandomSeed_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemRandomSeed.Click
		' This sub gives a random seed to the participants list.
		
		If SeedingStyle <> "*" Then
			' A tournament whose SeedingStyle is not "*" needs confirmation; No is the default
			' button, and choosing it leaves every array untouched.
			If System.Windows.Forms.MessageBox.Show("This Tournament has already been seeded" & Chr(10) & "Are you sure you want to do this?", "Are You Sure?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.No Then Exit Sub
		End If
		
		QuantityOfDartboards()
		
		ChangeEntryFee()
		
		
		' Fewer than two entrants stops here, after QuantityOfDartboards and ChangeEntryFee have
		' run but before any slot is cleared.
		If TeamQty < 2 Then Exit Sub
		' Wipe slots and boards from any earlier seeding before placing entrants.
		For t = 1 To 253
			aStr(t) = ""
		Next 
		For t = 1 To 126
			Board(t) = "*"
		Next 
		' Two entrants skip the seed file and go into slots 1 and 2 in list order; team names get
		' "Team #" plus Str(t), which carries a leading space.
		If TeamQty = 2 Then
			If maString = "Singles" Then
				' Singles
				For t = 1 To 2
					aStr(t) = PlayerName(t)
				Next 
			Else
				' Teams
				For t = 1 To 2
					aStr(t) = "Team #" & Str(t)
					TeamFollowing(t) = t
				Next 
			End If
		Else
			' The first TeamQty entries read from file 1 only move its read position forward,
			' since the shuffle below overwrites seString.
			OpenSeedFile()
			For t = 1 To TeamQty
				FileSystem.Input(1, seString(t))
			Next 
			' Randomize seeds Rnd from the system timer, so each run gives a different order.
			Randomize()
			For t = 1 To TeamQty
				' The pool starts as " 1" to " n"; Str adds a leading space that Val ignores
				' later.
				ldString(t) = Str(t)
			Next 
			z = TeamQty
			t = 1
			Do
				' Draw without replacement: hh is a position from 1 to z in the remaining pool,
				' its number goes to seString(t), and the inner loop shifts later entries left to
				' close the gap. With TeamQty 3 and Rnd 0.5, hh is Int(2.5) = 2, seString(1)
				' becomes " 2" and the pool becomes " 1", " 3".
				hh = Int(z * Rnd() + 1)
				seString(t) = ldString(hh)
				For k = hh To z
					be = k + 1
					ldString(k) = ldString(be)
				Next 
				z = z - 1
				t = t + 1
			Loop While z > 0
			' The next TeamQty entries from file 1 give slot numbers: entrant seString(t) goes
			' into slot Val(ldString(t)), so the file fixes the slot order and the shuffle fixes
			' who fills each slot.
			If maString = "Singles" Then
				' Singles
				For t = 1 To TeamQty
					FileSystem.Input(1, ldString(t))
					aStr(Val(ldString(t))) = PlayerName(Val(seString(t)))
				Next 
			Else
				' Teams
				For t = 1 To TeamQty
					FileSystem.Input(1, ldString(t))
					' Team slots hold plString followed by the shuffled number, and TeamFollowing
					' maps each slot back to that number.
					aStr(Val(ldString(t))) = plString & seString(t)
					TeamFollowing(Val(ldString(t))) = Val(seString(t))
				Next 
			End If
		End If
		' File 1 is closed on both paths, including the two-entrant path that read nothing.
		FileSystem.FileClose(1)
		
		
		
		' The remaining count restarts at the full TeamQty and the data is flagged unsaved before
		' the setup chain runs.
		TeamQtyRemaining = TeamQty
		SeedingStyle = "Random Seeding"
		LabelSeedingStyle.Text = SeedingStyle
		LabelTeamStyle.Text = Str(TeamQty) & "   " & maString & " Teams"
		UnsavedData = "Unsaved"
		
		' These steps run in this order once the slots are filled, ending with SaveTournament and
		' a redraw through View1.
		SelectMatchFormats()
		
		EstimatedTime()
		
		PickMysteryOut()
		
		SaveTournament()
		
		View1()
		
	End Sub
	
	''' <summary>
	''' Rebuilds the tournament as singles from PlayerName, clearing slots, boards and team averages
	''' and asking again for the elimination style.
	''' </summary>
	Private Sub MenuItemConvertToSingles_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemConvertToSingles.Click
		' This sub handles the conversion of a team tournament to a singles Tournament
		
		If SeedingStyle <> "*" Then
			If System.Windows.Forms.MessageBox.Show("This Tournament has been seeded" & Chr(10) & "Are you sure you want to do this?" & Chr(10) & "This will Re-Start the Tournament.", "Do you want to Re-Start the Tournament?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.No Then Exit Sub
		End If
		
		' The 64-name limit is checked before anything is cleared, so refusing here leaves the
		' current tournament intact.
		If s1 > 64 Then
			MessageBox.Show("You have entered " & s1 & " Names." & Chr(10) & "The Maximum number of Names (Teams) for this Singles Tournament is 64")
			Exit Sub
		End If
		
		ClearTextBoxes()
		
		' Ask if this is a Single or Double elimination Tournament
		If MessageBox.Show("Will this be a Double Elimination Tournament?", "Is this a Double Elimination Tournament?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.No Then
			dlString = "Single Elimination"
		Else : dlString = "Double Elimination"
		End If
		
		' TeamAverage is reset for all 64 positions whatever TeamQty is.
		For count = 1 To 64
			TeamAverage(count) = 0
		Next 
		For t = 1 To 253
			aStr(t) = ""
		Next 
		For t = 1 To 126
			Board(t) = "*"
		Next 
		maString = "Singles"
		ma = 1
		' Alpha sorts the New singles names
		SortHiLo()
		' TeamQty takes s1 only after the sort, and PlayerName 1 to TeamQty then fills slots 1 to
		' TeamQty in that order.
		TeamQty = s1
		
		' Load the new names into aStr()
		For t = 1 To TeamQty
			aStr(t) = PlayerName(t)
		Next 
		
		' Load the new names into t6String()
		For t = 1 To TeamQty
			' Pads Str(t) to 7 characters and trims its leading space, so every name starts in the
			' same column: t = 5 gives " 5     " and then "5     Name", and t = 12 gives "12
			' Name". The loop body always runs at least once, and for t up to 64 Str(t) is at most
			' 3 characters, so the length reaches exactly 7.
			PrintString = Str(t)
			Do 
				PrintString = PrintString & " "
			Loop Until Len(PrintString) = 7
			t6String(t) = PrintString & PlayerName(t)
			t6String(t) = LTrim(t6String(t))
		Next 
		
		LabelTeamStyle.Text = Str(TeamQty) & "   " & maString & " Teams"
		
		' SeedingStyle "*" marks the tournament unseeded, so the random-seed handler will not ask
		' for confirmation.
		SeedingStyle = "*"
		LabelSeedingStyle.Text = SeedingStyle
		
		EstimatedTime()
		
		' Re-Display the Seeding Order (Team Number and Name) to the Screen
		ListBox1.Items.Clear()
		For t = 1 To TeamQty
			ListBox1.Items.Add(t6String(t))
		Next 
		
		LabelEliminationStyle.Text = dlString
		UnsavedData = "Unsaved"
		
	End Sub
	
End Class
