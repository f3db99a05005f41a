' Fills a fixed grid of labels on this form with one half of a bracket: View1 shows the top half
' and View2 the bottom half, reading the arrays aStr, Board, StartTime and EndTime by game number.
' Each routine sets the class-level View field and swaps the header captions and the colours of
' the two switch labels. Each then writes the same set of labels, so calling either one fully
' replaces what the other showed. Clicking LabelView2 stores "Bottom" in LosingSideView before
' calling View2. Games 124 and 125, and aStr 250 to 252, appear in both halves.
Partial Public Class LosingView
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws the top half by taking the first half of each block of game numbers: 64–71 of 64–79,
    ''' 80–87 of 80–95, 96–99 of 96–103, and so on down to the single games 120 and 122. View2 takes
    ''' the second halves, so the two routines must be edited together, keeping the same label
    ''' order.
    ''' </summary>
    Sub View1()
        'View 1 is the view for the upper bracket of losers' winnings
        View = 1
        LabelFinalView.Text = "Final for Top Half"
        LabelArrow1.Text = "-->"
        LabelArrow2.Text = ""
        LabelView1.Text = "Top Half View"
        LabelView2.Text = "View Bottom Half"
        ' vbLf breaks the caption onto a second line inside the label.
        LabelYoureViewingTop.Text = "You're Viewing the" & vbLf & "Top Half"
        ' The bottom caption is cleared because View2 fills it; without this, both captions would
        ' show after switching back from the bottom half.
        LabelYoureViewingBottom.Text = ""
        ' ClearViewBoxColor runs before the two BackColor assignments, so those assignments are
        ' the final colours of these two labels whatever it changes.
        ClearViewBoxColor()
        ' White marks the label of the half on screen and Magenta the other one; View2 swaps the
        ' two colours.
        LabelView1.BackColor = Color.White
        LabelView2.BackColor = Color.Magenta
        'This section lists every game (i.e. every game in View 1)
        Label1.Text = aStr(128)
        ' aStr entries come in pairs at twice the game number: game 64 maps to aStr(128) and
        ' aStr(129), shown in Label1 and Label2, so Label1 to Label16 cover games 64 to 71.
        Label2.Text = aStr(129)
        Label3.Text = aStr(130)
        Label4.Text = aStr(131)
        Label5.Text = aStr(132)
        Label6.Text = aStr(133)
        Label7.Text = aStr(134)
        Label8.Text = aStr(135)
        Label9.Text = aStr(136)
        Label10.Text = aStr(137)
        Label11.Text = aStr(138)
        Label12.Text = aStr(139)
        Label13.Text = aStr(140)
        Label14.Text = aStr(141)
        Label15.Text = aStr(142)
        Label16.Text = aStr(143)
        ' Label17 jumps to aStr(160), which is 2 × 80, skipping the pairs for games 72–79 that
        ' View2 shows.
        Label17.Text = aStr(160)
        Label18.Text = aStr(161)
        Label19.Text = aStr(162)
        Label20.Text = aStr(163)
        Label21.Text = aStr(164)
        Label22.Text = aStr(165)
        Label23.Text = aStr(166)
        Label24.Text = aStr(167)
        Label25.Text = aStr(168)
        Label26.Text = aStr(169)
        Label27.Text = aStr(170)
        Label28.Text = aStr(171)
        Label29.Text = aStr(172)
        Label30.Text = aStr(173)
        Label31.Text = aStr(174)
        Label32.Text = aStr(175)
        ' Blocks now halve in size: games 96–99 give aStr 192–199 here, and games 104–107 give
        ' aStr 208–215 from Label41.
        Label33.Text = aStr(192)
        Label34.Text = aStr(193)
        Label35.Text = aStr(194)
        Label36.Text = aStr(195)
        Label37.Text = aStr(196)
        Label38.Text = aStr(197)
        Label39.Text = aStr(198)
        Label40.Text = aStr(199)
        Label41.Text = aStr(208)
        Label42.Text = aStr(209)
        Label43.Text = aStr(210)
        Label44.Text = aStr(211)
        Label45.Text = aStr(212)
        Label46.Text = aStr(213)
        Label47.Text = aStr(214)
        Label48.Text = aStr(215)
        ' Games 112–113 and 116–117 give four entries each (224–227 and 232–235); the pairs in
        ' between, 228–231 and 236–239, belong to View2.
        Label49.Text = aStr(224)
        Label50.Text = aStr(225)
        Label51.Text = aStr(226)
        Label52.Text = aStr(227)
        Label53.Text = aStr(232)
        Label54.Text = aStr(233)
        Label55.Text = aStr(234)
        Label56.Text = aStr(235)
        ' Games 120 and 122 give one pair each, 240–241 and 244–245.
        Label57.Text = aStr(240)
        Label58.Text = aStr(241)
        Label59.Text = aStr(244)
        Label60.Text = aStr(245)
        ' Only aStr(248), the first entry of game 124's pair, appears in the top half; View2 puts
        ' aStr(249) in this same label.
        Label61.Text = aStr(248)
        ' Both views write aStr(250) to aStr(252) identically: 250 and 251 form game 125's pair,
        ' and 252 is 2 × 126, which has no game label here.
        Label62.Text = aStr(250)
        Label63.Text = aStr(251)
        Label64.Text = aStr(252)
        'This section gives all the boards
        LabelBoard16.Text = "Bd " & Board(64)
        ' Board, time, finish and game-number labels with the same suffix must read the same game,
        ' for example LabelBoard24, LabelTime24, LabelFinish24 and LabelGame24 all use game 80.
        ' The & operator turns a Nothing entry into an empty string, leaving just "Bd ".
        LabelBoard17.Text = "Bd " & Board(65)
        LabelBoard18.Text = "Bd " & Board(66)
        LabelBoard19.Text = "Bd " & Board(67)
        LabelBoard20.Text = "Bd " & Board(68)
        LabelBoard21.Text = "Bd " & Board(69)
        LabelBoard22.Text = "Bd " & Board(70)
        LabelBoard23.Text = "Bd " & Board(71)
        LabelBoard24.Text = "Bd " & Board(80)
        LabelBoard25.Text = "Bd " & Board(81)
        LabelBoard26.Text = "Bd " & Board(82)
        LabelBoard27.Text = "Bd " & Board(83)
        LabelBoard28.Text = "Bd " & Board(84)
        LabelBoard29.Text = "Bd " & Board(85)
        LabelBoard30.Text = "Bd " & Board(86)
        LabelBoard31.Text = "Bd " & Board(87)
        LabelBoard32.Text = "Bd " & Board(96)
        LabelBoard33.Text = "Bd " & Board(97)
        LabelBoard34.Text = "Bd " & Board(98)
        LabelBoard35.Text = "Bd " & Board(99)
        LabelBoard36.Text = "Bd " & Board(104)
        LabelBoard37.Text = "Bd " & Board(105)
        LabelBoard38.Text = "Bd " & Board(106)
        LabelBoard39.Text = "Bd " & Board(107)
        LabelBoard40.Text = "Bd " & Board(112)
        LabelBoard41.Text = "Bd " & Board(113)
        LabelBoard42.Text = "Bd " & Board(116)
        LabelBoard43.Text = "Bd " & Board(117)
        LabelBoard44.Text = "Bd " & Board(120)
        ' Games 120 and 122 take one slot each; View2 puts 121 and 123 in the same two labels.
        LabelBoard45.Text = "Bd " & Board(122)
        ' Boards 124 and 125 are also read by View2, so LabelBoard46 and LabelBoard47 look the
        ' same in both halves.
        LabelBoard46.Text = "Bd " & Board(124)
        LabelBoard47.Text = "Bd " & Board(125)
        'This section lists the start times of the above games
        LabelTime16.Text = StartTime(64)
        ' The time lists use the same game-number sequence as the board lines above; if one index
        ' drifts, a game's board would sit beside another game's start time.
        LabelTime17.Text = StartTime(65)
        LabelTime18.Text = StartTime(66)
        LabelTime19.Text = StartTime(67)
        LabelTime20.Text = StartTime(68)
        LabelTime21.Text = StartTime(69)
        LabelTime22.Text = StartTime(70)
        LabelTime23.Text = StartTime(71)
        LabelTime24.Text = StartTime(80)
        LabelTime25.Text = StartTime(81)
        LabelTime26.Text = StartTime(82)
        LabelTime27.Text = StartTime(83)
        LabelTime28.Text = StartTime(84)
        LabelTime29.Text = StartTime(85)
        LabelTime30.Text = StartTime(86)
        LabelTime31.Text = StartTime(87)
        LabelTime32.Text = StartTime(96)
        LabelTime33.Text = StartTime(97)
        LabelTime34.Text = StartTime(98)
        LabelTime35.Text = StartTime(99)
        LabelTime36.Text = StartTime(104)
        LabelTime37.Text = StartTime(105)
        LabelTime38.Text = StartTime(106)
        LabelTime39.Text = StartTime(107)
        LabelTime40.Text = StartTime(112)
        LabelTime41.Text = StartTime(113)
        LabelTime42.Text = StartTime(116)
        LabelTime43.Text = StartTime(117)
        LabelTime44.Text = StartTime(120)
        LabelTime45.Text = StartTime(122)
        LabelTime46.Text = StartTime(124)
        LabelTime47.Text = StartTime(125)
        'This section lists the end time for the game the winner moves to
        LabelFinish16.Text = EndTime(64)
        ' Finish labels repeat the same index list a third time, so a change to one list must be
        ' copied to all four.
        LabelFinish17.Text = EndTime(65)
        LabelFinish18.Text = EndTime(66)
        LabelFinish19.Text = EndTime(67)
        LabelFinish20.Text = EndTime(68)
        LabelFinish21.Text = EndTime(69)
        LabelFinish22.Text = EndTime(70)
        LabelFinish23.Text = EndTime(71)
        LabelFinish24.Text = EndTime(80)
        LabelFinish25.Text = EndTime(81)
        LabelFinish26.Text = EndTime(82)
        LabelFinish27.Text = EndTime(83)
        LabelFinish28.Text = EndTime(84)
        LabelFinish29.Text = EndTime(85)
        LabelFinish30.Text = EndTime(86)
        LabelFinish31.Text = EndTime(87)
        LabelFinish32.Text = EndTime(96)
        LabelFinish33.Text = EndTime(97)
        LabelFinish34.Text = EndTime(98)
        LabelFinish35.Text = EndTime(99)
        LabelFinish36.Text = EndTime(104)
        LabelFinish37.Text = EndTime(105)
        LabelFinish38.Text = EndTime(106)
        LabelFinish39.Text = EndTime(107)
        LabelFinish40.Text = EndTime(112)
        LabelFinish41.Text = EndTime(113)
        LabelFinish42.Text = EndTime(116)
        LabelFinish43.Text = EndTime(117)
        LabelFinish44.Text = EndTime(120)
        LabelFinish45.Text = EndTime(122)
        LabelFinish46.Text = EndTime(124)
        LabelFinish47.Text = EndTime(125)
        'This section gives the game numbers for every game
        LabelGame16.Text = "64"
        ' Game numbers are literal strings, not derived from the indices above, so moving a slot
        ' to another game also means editing its text here.
        LabelGame17.Text = "65"
        LabelGame18.Text = "66"
        LabelGame19.Text = "67"
        LabelGame20.Text = "68"
        LabelGame21.Text = "69"
        LabelGame22.Text = "70"
        LabelGame23.Text = "71"
        LabelGame24.Text = "80"
        LabelGame25.Text = "81"
        LabelGame26.Text = "82"
        LabelGame27.Text = "83"
        LabelGame28.Text = "84"
        LabelGame29.Text = "85"
        LabelGame30.Text = "86"
        LabelGame31.Text = "87"
        LabelGame32.Text = "96"
        LabelGame33.Text = "97"
        LabelGame34.Text = "98"
        LabelGame35.Text = "99"
        LabelGame36.Text = "104"
        LabelGame37.Text = "105"
        LabelGame38.Text = "106"
        LabelGame39.Text = "107"
        LabelGame40.Text = "112"
        LabelGame41.Text = "113"
        LabelGame42.Text = "116"
        LabelGame43.Text = "117"
        LabelGame44.Text = "120"
        LabelGame45.Text = "122"
        LabelGame46.Text = "124"
        LabelGame47.Text = "125"
    End Sub

    ''' <summary>
    ''' LosingSideView is set before View2 runs, so it already reads "Bottom" while the labels are
    ''' being filled.
    ''' </summary>
    Private Sub LabelView2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelView2.Click
        LosingSideView = "Bottom" 'Set to bottom view
        View2()
    End Sub

    ''' <summary>
    ''' Draws the bottom half from the second half of every block View1 uses (72–79, 88–95, 100–103,
    ''' 108–111, 114–115, 118–119, 121, 123), plus games 124 and 125, which the two views share.
    ''' </summary>
    Sub View2()
        'View 2 is the view for the lower bracket of the losers' winnings
        View = 2
        LabelFinalView.Text = "Final for Bottom Half"
        LabelArrow1.Text = ""
        LabelArrow2.Text = "-->"
        LabelView1.Text = "View Top Half"
        LabelView2.Text = "Bottom Half View"
        ' Clears the top caption that View1 fills, so only one "You're Viewing" caption stays
        ' visible.
        LabelYoureViewingTop.Text = ""
        LabelYoureViewingBottom.Text = "You're Viewing the" & vbLf & "Bottom Half"
        ' As in View1, the two BackColor assignments must follow ClearViewBoxColor so that they
        ' decide the final colours.
        ClearViewBoxColor()
        LabelView1.BackColor = Color.Magenta
        LabelView2.BackColor = Color.White
        'This section lists every game (i.e. every game in View 2)
        Label1.Text = aStr(144)
        ' The pairing rule still holds: game 72 starts at aStr(144), just past the 128–143 range
        ' that View1 uses.
        Label2.Text = aStr(145)
        Label3.Text = aStr(146)
        Label4.Text = aStr(147)
        Label5.Text = aStr(148)
        Label6.Text = aStr(149)
        Label7.Text = aStr(150)
        Label8.Text = aStr(151)
        Label9.Text = aStr(152)
        Label10.Text = aStr(153)
        Label11.Text = aStr(154)
        Label12.Text = aStr(155)
        Label13.Text = aStr(156)
        Label14.Text = aStr(157)
        Label15.Text = aStr(158)
        Label16.Text = aStr(159)
        ' Label17 jumps to aStr(176), which is 2 × 88 and the first entry of game 88.
        Label17.Text = aStr(176)
        Label18.Text = aStr(177)
        Label19.Text = aStr(178)
        Label20.Text = aStr(179)
        Label21.Text = aStr(180)
        Label22.Text = aStr(181)
        Label23.Text = aStr(182)
        Label24.Text = aStr(183)
        Label25.Text = aStr(184)
        Label26.Text = aStr(185)
        Label27.Text = aStr(186)
        Label28.Text = aStr(187)
        Label29.Text = aStr(188)
        Label30.Text = aStr(189)
        Label31.Text = aStr(190)
        Label32.Text = aStr(191)
        Label33.Text = aStr(200)
        Label34.Text = aStr(201)
        Label35.Text = aStr(202)
        Label36.Text = aStr(203)
        Label37.Text = aStr(204)
        Label38.Text = aStr(205)
        Label39.Text = aStr(206)
        Label40.Text = aStr(207)
        ' Games 108–111 give aStr 216–223, the second half of the 208–223 block.
        Label41.Text = aStr(216)
        Label42.Text = aStr(217)
        Label43.Text = aStr(218)
        Label44.Text = aStr(219)
        Label45.Text = aStr(220)
        Label46.Text = aStr(221)
        Label47.Text = aStr(222)
        Label48.Text = aStr(223)
        Label49.Text = aStr(228)
        Label50.Text = aStr(229)
        Label51.Text = aStr(230)
        Label52.Text = aStr(231)
        Label53.Text = aStr(236)
        Label54.Text = aStr(237)
        Label55.Text = aStr(238)
        Label56.Text = aStr(239)
        Label57.Text = aStr(242)
        Label58.Text = aStr(243)
        Label59.Text = aStr(246)
        Label60.Text = aStr(247)
        ' aStr(249), the second entry of game 124's pair, fills the label where View1 shows
        ' aStr(248).
        Label61.Text = aStr(249)
        ' Label62 to Label64 get the same aStr entries as in View1.
        Label62.Text = aStr(250)
        Label63.Text = aStr(251)
        Label64.Text = aStr(252)
        'This section gives all the boards
        LabelBoard16.Text = "Bd " & Board(72)
        ' Board labels read the bottom-half game numbers, which must match the LabelGame texts set
        ' at the end of this routine.
        LabelBoard17.Text = "Bd " & Board(73)
        LabelBoard18.Text = "Bd " & Board(74)
        LabelBoard19.Text = "Bd " & Board(75)
        LabelBoard20.Text = "Bd " & Board(76)
        LabelBoard21.Text = "Bd " & Board(77)
        LabelBoard22.Text = "Bd " & Board(78)
        LabelBoard23.Text = "Bd " & Board(79)
        LabelBoard24.Text = "Bd " & Board(88)
        LabelBoard25.Text = "Bd " & Board(89)
        LabelBoard26.Text = "Bd " & Board(90)
        LabelBoard27.Text = "Bd " & Board(91)
        LabelBoard28.Text = "Bd " & Board(92)
        LabelBoard29.Text = "Bd " & Board(93)
        LabelBoard30.Text = "Bd " & Board(94)
        LabelBoard31.Text = "Bd " & Board(95)
        LabelBoard32.Text = "Bd " & Board(100)
        LabelBoard33.Text = "Bd " & Board(101)
        LabelBoard34.Text = "Bd " & Board(102)
        LabelBoard35.Text = "Bd " & Board(103)
        LabelBoard36.Text = "Bd " & Board(108)
        LabelBoard37.Text = "Bd " & Board(109)
        LabelBoard38.Text = "Bd " & Board(110)
        LabelBoard39.Text = "Bd " & Board(111)
        LabelBoard40.Text = "Bd " & Board(114)
        LabelBoard41.Text = "Bd " & Board(115)
        LabelBoard42.Text = "Bd " & Board(118)
        LabelBoard43.Text = "Bd " & Board(119)
        ' Game 121 here takes the slot View1 gives to 120, and game 123 takes the slot of 122.
        LabelBoard44.Text = "Bd " & Board(121)
        LabelBoard45.Text = "Bd " & Board(123)
        ' Boards 124 and 125 repeat View1's values because both halves end in these two games.
        LabelBoard46.Text = "Bd " & Board(124)
        LabelBoard47.Text = "Bd " & Board(125)
        'This section lists the start times of the above games
        LabelTime16.Text = StartTime(72)
        ' Start times follow the same bottom-half index list as the board labels above.
        LabelTime17.Text = StartTime(73)
        LabelTime18.Text = StartTime(74)
        LabelTime19.Text = StartTime(75)
        LabelTime20.Text = StartTime(76)
        LabelTime21.Text = StartTime(77)
        LabelTime22.Text = StartTime(78)
        LabelTime23.Text = StartTime(79)
        LabelTime24.Text = StartTime(88)
        LabelTime25.Text = StartTime(89)
        LabelTime26.Text = StartTime(90)
        LabelTime27.Text = StartTime(91)
        LabelTime28.Text = StartTime(92)
        LabelTime29.Text = StartTime(93)
        LabelTime30.Text = StartTime(94)
        LabelTime31.Text = StartTime(95)
        LabelTime32.Text = StartTime(100)
        LabelTime33.Text = StartTime(101)
        LabelTime34.Text = StartTime(102)
        LabelTime35.Text = StartTime(103)
        LabelTime36.Text = StartTime(108)
        LabelTime37.Text = StartTime(109)
        LabelTime38.Text = StartTime(110)
        LabelTime39.Text = StartTime(111)
        LabelTime40.Text = StartTime(114)
        LabelTime41.Text = StartTime(115)
        LabelTime42.Text = StartTime(118)
        LabelTime43.Text = StartTime(119)
        LabelTime44.Text = StartTime(121)
        LabelTime45.Text = StartTime(123)
        LabelTime46.Text = StartTime(124)
        LabelTime47.Text = StartTime(125)
        'This section lists the end time for the game the winner moves to
        LabelFinish16.Text = EndTime(72)
        ' Finish labels use the same index list once more; any change to it must be made in all
        ' four lists.
        LabelFinish17.Text = EndTime(73)
        LabelFinish18.Text = EndTime(74)
        LabelFinish19.Text = EndTime(75)
        LabelFinish20.Text = EndTime(76)
        LabelFinish21.Text = EndTime(77)
        LabelFinish22.Text = EndTime(78)
        LabelFinish23.Text = EndTime(79)
        LabelFinish24.Text = EndTime(88)
        LabelFinish25.Text = EndTime(89)
        LabelFinish26.Text = EndTime(90)
        LabelFinish27.Text = EndTime(91)
        LabelFinish28.Text = EndTime(92)
        LabelFinish29.Text = EndTime(93)
        LabelFinish30.Text = EndTime(94)
        LabelFinish31.Text = EndTime(95)
        LabelFinish32.Text = EndTime(100)
        LabelFinish33.Text = EndTime(101)
        LabelFinish34.Text = EndTime(102)
        LabelFinish35.Text = EndTime(103)
        LabelFinish36.Text = EndTime(108)
        LabelFinish37.Text = EndTime(109)
        LabelFinish38.Text = EndTime(110)
        LabelFinish39.Text = EndTime(111)
        LabelFinish40.Text = EndTime(114)
        LabelFinish41.Text = EndTime(115)
        LabelFinish42.Text = EndTime(118)
        LabelFinish43.Text = EndTime(119)
        LabelFinish44.Text = EndTime(121)
        LabelFinish45.Text = EndTime(123)
        LabelFinish46.Text = EndTime(124)
        LabelFinish47.Text = EndTime(125)
        'This section gives the game numbers for every game
        LabelGame16.Text = "72"
        ' These literal game numbers must match the indices used for the board, time and finish
        ' labels with the same suffix.
        LabelGame17.Text = "73"
        LabelGame18.Text = "74"
        LabelGame19.Text = "75"
        LabelGame20.Text = "76"
        LabelGame21.Text = "77"
        LabelGame22.Text = "78"
        LabelGame23.Text = "79"
        LabelGame24.Text = "88"
        LabelGame25.Text = "89"
        LabelGame26.Text = "90"
        LabelGame27.Text = "91"
        LabelGame28.Text = "92"
        LabelGame29.Text = "93"
        LabelGame30.Text = "94"
        LabelGame31.Text = "95"
        LabelGame32.Text = "100"
        LabelGame33.Text = "101"
        LabelGame34.Text = "102"
        LabelGame35.Text = "103"
        LabelGame36.Text = "108"
        LabelGame37.Text = "109"
        LabelGame38.Text = "110"
        LabelGame39.Text = "111"
        LabelGame40.Text = "114"
        LabelGame41.Text = "115"
        LabelGame42.Text = "118"
        LabelGame43.Text = "119"
        LabelGame44.Text = "121"
        LabelGame45.Text = "123"
        ' 124 and 125 repeat View1's numbers, so LabelGame46 and LabelGame47 do not change when
        ' switching halves.
        LabelGame46.Text = "124"
        LabelGame47.Text = "125"
    End Sub

End Class
