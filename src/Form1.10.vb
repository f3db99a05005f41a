' Shows one quarter of the winning-side or single-elimination bracket at a time on a shared set of
' form controls. Each ViewN method records the quarter in View and moves the "-->" marker to it.
' It then clears and rewrites the round headings and placement captions from TeamQty and
' PayDownTo. Finally it loads that quarter's 31 team slots from aStr and its 15 game rows from
' Board, StartTime and EndTime. The LabelViewN click handlers only forward to the matching method,
' so the same controls are reused and every field must be rewritten on each switch.
Option Explicit On
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads quarter 1: aStr slots 1-16, 65-72, 97-100, 113-114 and 121, and games 1-15. Every
    ''' caption is blanked before the TeamQty branch sets only the ones that size needs, so no text
    ''' survives from the previously viewed quarter.
    ''' </summary>
    Public Sub View1()
        ' Stores the current quarter in the form-level View, where other code can tell which ViewN
        ' last filled the shared controls.
        View = 1
        ' Exactly one of the four quarter arrows shows "-->"; the finals and grand-finals arrows
        ' are blanked because this view shows neither.
        LabelArrow1.Text = "-->"
        LabelArrow2.Text = ""
        LabelArrow3.Text = ""
        LabelArrow4.Text = ""
        LabelArrowFinals.Text = ""
        LabelArrowGrandFinals.Text = ""
        LabelWinningSideWinner.Text = ""
        LabelLosingSideWinner.Text = ""
        LabelWinner.Text = ""
        LabelElimView.Text = "You're Viewing the Top Quarter of the Winning Side or Single Elimination Tournament"
        ' Called after the header labels are reset and before any slot is refilled, on every
        ' quarter switch.
        ClearViewBoxColor()
        ' Each LabelWinnerN sits under round column N and names the place its losers take. The
        ' headings start blank, so any column a smaller bracket does not use stays empty.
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
        ' With 3 teams there are two rounds and the quarter holds the whole bracket: the round 1
        ' loser is 3rd, the round 2 loser is 2nd, and column 3 holds the champion.
        If TeamQty = 3 Then
            LabelRound1.Text = "Round 1"
            LabelRound2.Text = "Round 2"
            LabelWinner1.Text = "Loser is 3rd Place"
            LabelWinner2.Text = "Loser is 2nd Place"
            LabelWinner3.Text = "Winner"
        Else
            ' Four teams: both round 1 losers share 3rd-4th and the round 2 loser is 2nd.
            If TeamQty = 4 Then
                LabelRound1.Text = "Round 1"
                LabelRound2.Text = "Round 2"
                LabelWinner1.Text = "Losers are 3-4 Place"
                LabelWinner2.Text = "Loser is 2nd Place"
                LabelWinner3.Text = "Winner"
            Else
                ' Reached for 5-8 teams, a three-round bracket still inside quarter 1. Column 1
                ' gets no caption because round 1 losers receive no placement.
                If TeamQty <= 8 Then
                    LabelRound1.Text = "Round 1"
                    LabelRound2.Text = "Round 2"
                    LabelRound3.Text = "Round 3"
                    LabelWinner2.Text = "Losers are 3-4 Place"
                    LabelWinner3.Text = "Loser is 2nd Place"
                    LabelWinner4.Text = "Winner"
                Else
                    ' Reached for 9-16 teams: four rounds. Column 5 holds the overall winner,
                    ' since a 16-team bracket fits entirely in this quarter.
                    If TeamQty <= 16 Then
                        LabelRound1.Text = "Round 1"
                        LabelRound2.Text = "Round 2"
                        LabelRound3.Text = "Round 3"
                        LabelRound4.Text = "Round 4"
                        ' Round 2 losers are named 5th-8th only when PayDownTo is exactly
                        ' "FiveEight"; any other value leaves LabelWinner2 blank.
                        If PayDownTo = "FiveEight" Then
                            LabelWinner2.Text = "Losers are 5-8 Place"
                        End If
                        LabelWinner3.Text = "Losers are 3-4 Place"
                        LabelWinner4.Text = "Loser is 2nd Place"
                        LabelWinner5.Text = "Winner"
                    Else
                        ' Reached for 17-32 teams: five rounds, and column 5 is captioned "Loser
                        ' is 2nd Place" with no "Winner" caption. The champion is decided outside
                        ' this quarter's layout.
                        If TeamQty <= 32 Then
                            LabelRound1.Text = "Round 1"
                            LabelRound2.Text = "Round 2"
                            LabelRound3.Text = "Round 3"
                            LabelRound4.Text = "Round 4"
                            LabelRound5.Text = "Round 5"
                            If PayDownTo = "FiveEight" Then
                                LabelWinner3.Text = "Losers are 5-8 Place"
                            End If
                            LabelWinner4.Text = "Losers are 3-4 Place"
                            LabelWinner5.Text = "Loser is 2nd Place"
                        Else
                            ' Reached for 33-64 teams. Column 5's loser is 3rd-4th, and PayDownTo
                            ' may also caption columns 4 and 3. For TeamQty above 64 no branch
                            ' matches, so every heading and caption stays blank while the slots
                            ' below are still filled.
                            If TeamQty <= 64 Then
                                LabelRound1.Text = "Round 1"
                                LabelRound2.Text = "Round 2"
                                LabelRound3.Text = "Round 3"
                                LabelRound4.Text = "Round 4"
                                LabelRound5.Text = "Round 5"
                                LabelWinner5.Text = "Losers are 3-4 Place"
                                If PayDownTo = "FiveEight" Then
                                    LabelWinner4.Text = "Losers are 5-8 Place"
                                End If
                                ' "NineSixteen" implies the 5-8 caption as well, so both columns
                                ' are set here rather than relying on the "FiveEight" test above.
                                If PayDownTo = "NineSixteen" Then
                                    LabelWinner4.Text = "Losers are 5-8 Place"
                                    LabelWinner3.Text = "Losers are 9-16 Place"
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
        ' Round 1 slots: quarter q reads aStr(16*(q-1)+1) through aStr(16q). For q=1 that is 1-16,
        ' which fills TextBox1-16.
        TextBox1.Text = aStr(1)
        TextBox2.Text = aStr(2)
        TextBox3.Text = aStr(3)
        TextBox4.Text = aStr(4)
        TextBox5.Text = aStr(5)
        TextBox6.Text = aStr(6)
        TextBox7.Text = aStr(7)
        TextBox8.Text = aStr(8)
        TextBox9.Text = aStr(9)
        TextBox10.Text = aStr(10)
        TextBox11.Text = aStr(11)
        TextBox12.Text = aStr(12)
        TextBox13.Text = aStr(13)
        TextBox14.Text = aStr(14)
        TextBox15.Text = aStr(15)
        TextBox16.Text = aStr(16)
        ' Round 2 slots start at 65, eight per quarter: 64+8*(q-1)+1 onward. For q=1 that gives
        ' 65-72.
        TextBox17.Text = aStr(65)
        TextBox18.Text = aStr(66)
        TextBox19.Text = aStr(67)
        TextBox20.Text = aStr(68)
        TextBox21.Text = aStr(69)
        TextBox22.Text = aStr(70)
        TextBox23.Text = aStr(71)
        TextBox24.Text = aStr(72)
        ' Round 3 slots start at 97, four per quarter (96+4*(q-1)+1 onward); round 4 slots start
        ' at 113 with two per quarter.
        TextBox25.Text = aStr(97)
        TextBox26.Text = aStr(98)
        TextBox27.Text = aStr(99)
        TextBox28.Text = aStr(100)
        TextBox29.Text = aStr(113)
        TextBox30.Text = aStr(114)
        ' The single round 5 slot is aStr(120+q), so quarter 1 shows 121 as its quarter winner.
        TextBox31.Text = aStr(121)
        ' Game rows 1-15 of quarter q map to game numbers 15*(q-1)+1 through 15q: eight round 1
        ' games, four round 2, two round 3 and one round 4. The & operator gives just "Bd " when
        ' an element holds Nothing.
        LabelBoard1.Text = "Bd " & Board(1)
        LabelBoard2.Text = "Bd " & Board(2)
        LabelBoard3.Text = "Bd " & Board(3)
        LabelBoard4.Text = "Bd " & Board(4)
        LabelBoard5.Text = "Bd " & Board(5)
        LabelBoard6.Text = "Bd " & Board(6)
        LabelBoard7.Text = "Bd " & Board(7)
        LabelBoard8.Text = "Bd " & Board(8)
        LabelBoard9.Text = "Bd " & Board(9)
        LabelBoard10.Text = "Bd " & Board(10)
        LabelBoard11.Text = "Bd " & Board(11)
        LabelBoard12.Text = "Bd " & Board(12)
        LabelBoard13.Text = "Bd " & Board(13)
        LabelBoard14.Text = "Bd " & Board(14)
        LabelBoard15.Text = "Bd " & Board(15)
        ' Start times are copied into the labels as stored, using the same game indexes as Board.
        LabelTime1.Text = StartTime(1)
        LabelTime2.Text = StartTime(2)
        LabelTime3.Text = StartTime(3)
        LabelTime4.Text = StartTime(4)
        LabelTime5.Text = StartTime(5)
        LabelTime6.Text = StartTime(6)
        LabelTime7.Text = StartTime(7)
        LabelTime8.Text = StartTime(8)
        LabelTime9.Text = StartTime(9)
        LabelTime10.Text = StartTime(10)
        LabelTime11.Text = StartTime(11)
        LabelTime12.Text = StartTime(12)
        LabelTime13.Text = StartTime(13)
        LabelTime14.Text = StartTime(14)
        LabelTime15.Text = StartTime(15)
        ' End times use the same game indexes as StartTime, so each row's start, finish and board
        ' refer to one game.
        LabelFinish1.Text = EndTime(1)
        LabelFinish2.Text = EndTime(2)
        LabelFinish3.Text = EndTime(3)
        LabelFinish4.Text = EndTime(4)
        LabelFinish5.Text = EndTime(5)
        LabelFinish6.Text = EndTime(6)
        LabelFinish7.Text = EndTime(7)
        LabelFinish8.Text = EndTime(8)
        LabelFinish9.Text = EndTime(9)
        LabelFinish10.Text = EndTime(10)
        LabelFinish11.Text = EndTime(11)
        LabelFinish12.Text = EndTime(12)
        LabelFinish13.Text = EndTime(13)
        LabelFinish14.Text = EndTime(14)
        LabelFinish15.Text = EndTime(15)
        ' The game numbers are fixed text that matches the Board/StartTime/EndTime indexes above;
        ' they must change with any remapping of those indexes.
        LabelGame1.Text = "1"
        LabelGame2.Text = "2"
        LabelGame3.Text = "3"
        LabelGame4.Text = "4"
        LabelGame5.Text = "5"
        LabelGame6.Text = "6"
        LabelGame7.Text = "7"
        LabelGame8.Text = "8"
        LabelGame9.Text = "9"
        LabelGame10.Text = "10"
        LabelGame11.Text = "11"
        LabelGame12.Text = "12"
        LabelGame13.Text = "13"
        LabelGame14.Text = "14"
        LabelGame15.Text = "15"
    End Sub

    ''' <summary>
    ''' A click on the second-quarter label rebuilds the shared controls through View2.
    ''' </summary>
    Private Sub LabelView2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelView2.Click
        View2()
    End Sub
    ''' <summary>
    ''' Loads quarter 2: aStr 17-32, 73-80, 101-104, 115-116 and 122, and games 16-30. The indexes
    ''' follow the same per-quarter formulas as View1 with q=2.
    ''' </summary>
    Public Sub View2()
        View = 2
        LabelArrow1.Text = ""
        LabelArrow2.Text = "-->"
        LabelArrow3.Text = ""
        LabelArrow4.Text = ""
        LabelArrowFinals.Text = ""
        LabelArrowGrandFinals.Text = ""
        LabelWinningSideWinner.Text = ""
        LabelLosingSideWinner.Text = ""
        LabelWinner.Text = ""
        LabelElimView.Text = "You're Viewing the 2nd Quarter of the Winning Side or Single Elimination Tournament"
        ClearViewBoxColor()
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
        ' Sixteen or fewer teams fit in quarter 1, so this branch is empty. Headings and captions
        ' stay blank from the clears above, but the slots and game rows are still filled.
        If TeamQty <= 16 Then

        Else
            ' For 17-32 teams the captions match View1's 17-32 case, since both quarters feed the
            ' same later rounds.
            If TeamQty <= 32 Then
                LabelRound1.Text = "Round 1"
                LabelRound2.Text = "Round 2"
                LabelRound3.Text = "Round 3"
                LabelRound4.Text = "Round 4"
                LabelRound5.Text = "Round 5"
                ' As in View1, only "FiveEight" adds the 5-8 caption in this size range.
                If PayDownTo = "FiveEight" Then
                    LabelWinner3.Text = "Losers are 5-8 Place"
                End If
                LabelWinner4.Text = "Losers are 3-4 Place"
                LabelWinner5.Text = "Loser is 2nd Place"
            Else
                ' For 33-64 teams the captions match View1's 33-64 branch exactly. Any change to
                ' placements must be made in both methods.
                If TeamQty <= 64 Then
                    LabelRound1.Text = "Round 1"
                    LabelRound2.Text = "Round 2"
                    LabelRound3.Text = "Round 3"
                    LabelRound4.Text = "Round 4"
                    LabelRound5.Text = "Round 5"
                    LabelWinner5.Text = "Losers are 3-4 Place"
                    If PayDownTo = "FiveEight" Then
                        LabelWinner4.Text = "Losers are 5-8 Place"
                    End If
                    If PayDownTo = "NineSixteen" Then
                        LabelWinner4.Text = "Losers are 5-8 Place"
                        LabelWinner3.Text = "Losers are 9-16 Place"
                    End If
                End If
            End If
        End If
        ' q=2 gives aStr(17) through aStr(32), since 16*(2-1)+1 = 17.
        TextBox1.Text = aStr(17)
        TextBox2.Text = aStr(18)
        TextBox3.Text = aStr(19)
        TextBox4.Text = aStr(20)
        TextBox5.Text = aStr(21)
        TextBox6.Text = aStr(22)
        TextBox7.Text = aStr(23)
        TextBox8.Text = aStr(24)
        TextBox9.Text = aStr(25)
        TextBox10.Text = aStr(26)
        TextBox11.Text = aStr(27)
        TextBox12.Text = aStr(28)
        TextBox13.Text = aStr(29)
        TextBox14.Text = aStr(30)
        TextBox15.Text = aStr(31)
        TextBox16.Text = aStr(32)
        ' q=2 gives 64+8+1 = 73 through 80 for round 2.
        TextBox17.Text = aStr(73)
        TextBox18.Text = aStr(74)
        TextBox19.Text = aStr(75)
        TextBox20.Text = aStr(76)
        TextBox21.Text = aStr(77)
        TextBox22.Text = aStr(78)
        TextBox23.Text = aStr(79)
        TextBox24.Text = aStr(80)
        ' Round 3 uses 96+4+1 = 101 to 104; round 4 uses 112+2+1 = 115 to 116.
        TextBox25.Text = aStr(101)
        TextBox26.Text = aStr(102)
        TextBox27.Text = aStr(103)
        TextBox28.Text = aStr(104)
        TextBox29.Text = aStr(115)
        TextBox30.Text = aStr(116)
        ' The quarter winner slot is 120+2 = 122.
        TextBox31.Text = aStr(122)
        ' Games 16-30: 15*(2-1)+1 = 16 through 15*2 = 30.
        LabelBoard1.Text = "Bd " & Board(16)
        LabelBoard2.Text = "Bd " & Board(17)
        LabelBoard3.Text = "Bd " & Board(18)
        LabelBoard4.Text = "Bd " & Board(19)
        LabelBoard5.Text = "Bd " & Board(20)
        LabelBoard6.Text = "Bd " & Board(21)
        LabelBoard7.Text = "Bd " & Board(22)
        LabelBoard8.Text = "Bd " & Board(23)
        LabelBoard9.Text = "Bd " & Board(24)
        LabelBoard10.Text = "Bd " & Board(25)
        LabelBoard11.Text = "Bd " & Board(26)
        LabelBoard12.Text = "Bd " & Board(27)
        LabelBoard13.Text = "Bd " & Board(28)
        LabelBoard14.Text = "Bd " & Board(29)
        LabelBoard15.Text = "Bd " & Board(30)
        ' Start times use the same game indexes, 16-30.
        LabelTime1.Text = StartTime(16)
        LabelTime2.Text = StartTime(17)
        LabelTime3.Text = StartTime(18)
        LabelTime4.Text = StartTime(19)
        LabelTime5.Text = StartTime(20)
        LabelTime6.Text = StartTime(21)
        LabelTime7.Text = StartTime(22)
        LabelTime8.Text = StartTime(23)
        LabelTime9.Text = StartTime(24)
        LabelTime10.Text = StartTime(25)
        LabelTime11.Text = StartTime(26)
        LabelTime12.Text = StartTime(27)
        LabelTime13.Text = StartTime(28)
        LabelTime14.Text = StartTime(29)
        LabelTime15.Text = StartTime(30)
        ' Finish times use the same game indexes, 16-30.
        LabelFinish1.Text = EndTime(16)
        LabelFinish2.Text = EndTime(17)
        LabelFinish3.Text = EndTime(18)
        LabelFinish4.Text = EndTime(19)
        LabelFinish5.Text = EndTime(20)
        LabelFinish6.Text = EndTime(21)
        LabelFinish7.Text = EndTime(22)
        LabelFinish8.Text = EndTime(23)
        LabelFinish9.Text = EndTime(24)
        LabelFinish10.Text = EndTime(25)
        LabelFinish11.Text = EndTime(26)
        LabelFinish12.Text = EndTime(27)
        LabelFinish13.Text = EndTime(28)
        LabelFinish14.Text = EndTime(29)
        LabelFinish15.Text = EndTime(30)
        ' The game labels show the absolute game numbers 16-30, not row positions, so they match
        ' the indexes above.
        LabelGame1.Text = "16"
        LabelGame2.Text = "17"
        LabelGame3.Text = "18"
        LabelGame4.Text = "19"
        LabelGame5.Text = "20"
        LabelGame6.Text = "21"
        LabelGame7.Text = "22"
        LabelGame8.Text = "23"
        LabelGame9.Text = "24"
        LabelGame10.Text = "25"
        LabelGame11.Text = "26"
        LabelGame12.Text = "27"
        LabelGame13.Text = "28"
        LabelGame14.Text = "29"
        LabelGame15.Text = "30"
    End Sub

    ''' <summary>
    ''' A click on the third-quarter label rebuilds the shared controls through View3.
    ''' </summary>
    Private Sub LabelView3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelView3.Click
        View3()
    End Sub
    ''' <summary>
    ''' Loads quarter 3: aStr 33-48, 81-88, 105-108, 117-118 and 123, and games 31-45. The caption
    ''' labels are blanked in a different order than in View1 and View2, but the result is the same,
    ''' since each is set to empty.
    ''' </summary>
    Public Sub View3()
        View = 3
        LabelArrow1.Text = ""
        LabelArrow2.Text = ""
        LabelArrow3.Text = "-->"
        LabelArrow4.Text = ""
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
        ' Set after the arrow and heading resets, as in the other views.
        LabelElimView.Text = "You're Viewing the 3rd Quarter of the Winning Side or Single Elimination Tournament"
        ClearViewBoxColor()
        ' Only brackets of 33-64 teams use the third quarter, so anything up to 32 takes the empty
        ' branch and leaves headings and captions blank.
        If TeamQty <= 32 Then

        Else
            ' The captions repeat the 33-64 branch of View1 and View2 and must stay consistent
            ' with them.
            If TeamQty <= 64 Then
                LabelRound1.Text = "Round 1"
                LabelRound2.Text = "Round 2"
                LabelRound3.Text = "Round 3"
                LabelRound4.Text = "Round 4"
                LabelRound5.Text = "Round 5"
                LabelWinner5.Text = "Losers are 3-4 Place"
                If PayDownTo = "FiveEight" Then
                    LabelWinner4.Text = "Losers are 5-8 Place"
                End If
                ' "NineSixteen" sets both the 5-8 and 9-16 captions, the same as in the other
                ' views.
                If PayDownTo = "NineSixteen" Then
                    LabelWinner4.Text = "Losers are 5-8 Place"
                    LabelWinner3.Text = "Losers are 9-16 Place"
                End If
            End If
        End If
        ' q=3 gives 16*2+1 = 33 through 48 for round 1.
        TextBox1.Text = aStr(33)
        TextBox2.Text = aStr(34)
        TextBox3.Text = aStr(35)
        TextBox4.Text = aStr(36)
        TextBox5.Text = aStr(37)
        TextBox6.Text = aStr(38)
        TextBox7.Text = aStr(39)
        TextBox8.Text = aStr(40)
        TextBox9.Text = aStr(41)
        TextBox10.Text = aStr(42)
        TextBox11.Text = aStr(43)
        TextBox12.Text = aStr(44)
        TextBox13.Text = aStr(45)
        TextBox14.Text = aStr(46)
        TextBox15.Text = aStr(47)
        TextBox16.Text = aStr(48)
        ' Round 2 for q=3: 64+16+1 = 81 through 88.
        TextBox17.Text = aStr(81)
        TextBox18.Text = aStr(82)
        TextBox19.Text = aStr(83)
        TextBox20.Text = aStr(84)
        TextBox21.Text = aStr(85)
        TextBox22.Text = aStr(86)
        TextBox23.Text = aStr(87)
        TextBox24.Text = aStr(88)
        ' Round 3: 96+8+1 = 105 to 108; round 4: 112+4+1 = 117 to 118.
        TextBox25.Text = aStr(105)
        TextBox26.Text = aStr(106)
        TextBox27.Text = aStr(107)
        TextBox28.Text = aStr(108)
        TextBox29.Text = aStr(117)
        TextBox30.Text = aStr(118)
        ' The quarter winner slot is 120+3 = 123.
        TextBox31.Text = aStr(123)
        ' Games 31-45: 15*(3-1)+1 = 31 through 15*3 = 45.
        LabelBoard1.Text = "Bd " & Board(31)
        LabelBoard2.Text = "Bd " & Board(32)
        LabelBoard3.Text = "Bd " & Board(33)
        LabelBoard4.Text = "Bd " & Board(34)
        LabelBoard5.Text = "Bd " & Board(35)
        LabelBoard6.Text = "Bd " & Board(36)
        LabelBoard7.Text = "Bd " & Board(37)
        LabelBoard8.Text = "Bd " & Board(38)
        LabelBoard9.Text = "Bd " & Board(39)
        LabelBoard10.Text = "Bd " & Board(40)
        LabelBoard11.Text = "Bd " & Board(41)
        LabelBoard12.Text = "Bd " & Board(42)
        LabelBoard13.Text = "Bd " & Board(43)
        LabelBoard14.Text = "Bd " & Board(44)
        LabelBoard15.Text = "Bd " & Board(45)
        ' Start times use the same game indexes, 31-45.
        LabelTime1.Text = StartTime(31)
        LabelTime2.Text = StartTime(32)
        LabelTime3.Text = StartTime(33)
        LabelTime4.Text = StartTime(34)
        LabelTime5.Text = StartTime(35)
        LabelTime6.Text = StartTime(36)
        LabelTime7.Text = StartTime(37)
        LabelTime8.Text = StartTime(38)
        LabelTime9.Text = StartTime(39)
        LabelTime10.Text = StartTime(40)
        LabelTime11.Text = StartTime(41)
        LabelTime12.Text = StartTime(42)
        LabelTime13.Text = StartTime(43)
        LabelTime14.Text = StartTime(44)
        LabelTime15.Text = StartTime(45)
        ' Finish times use the same game indexes, 31-45.
        LabelFinish1.Text = EndTime(31)
        LabelFinish2.Text = EndTime(32)
        LabelFinish3.Text = EndTime(33)
        LabelFinish4.Text = EndTime(34)
        LabelFinish5.Text = EndTime(35)
        LabelFinish6.Text = EndTime(36)
        LabelFinish7.Text = EndTime(37)
        LabelFinish8.Text = EndTime(38)
        LabelFinish9.Text = EndTime(39)
        LabelFinish10.Text = EndTime(40)
        LabelFinish11.Text = EndTime(41)
        LabelFinish12.Text = EndTime(42)
        LabelFinish13.Text = EndTime(43)
        LabelFinish14.Text = EndTime(44)
        LabelFinish15.Text = EndTime(45)
        ' The displayed game numbers 31-45 match the indexes used for boards and times.
        LabelGame1.Text = "31"
        LabelGame2.Text = "32"
        LabelGame3.Text = "33"
        LabelGame4.Text = "34"
        LabelGame5.Text = "35"
        LabelGame6.Text = "36"
        LabelGame7.Text = "37"
        LabelGame8.Text = "38"
        LabelGame9.Text = "39"
        LabelGame10.Text = "40"
        LabelGame11.Text = "41"
        LabelGame12.Text = "42"
        LabelGame13.Text = "43"
        LabelGame14.Text = "44"
        LabelGame15.Text = "45"
    End Sub

    ''' <summary>
    ''' Forwards the click to View4 without arguments, in the same way as the handlers for
    ''' LabelView2 and LabelView3.
    ''' </summary>
    Private Sub LabelView4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelView4.Click
        View4()
    End Sub
End Class
