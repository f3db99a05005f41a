' Click handlers for match labels 4 to 7 on the winning side of the bracket. Each one works the
' same way. It first asks for confirmation when SeedingStyle is "*". It then hands off to
' ImMissingNames if either of its two entrant text boxes is empty. Otherwise it fills the shared
' form fields Team1 to Team3, CellNumber, BoardNumber, TeamNumber and LosingSideCellNumber from
' the aStr and TeamFollowing arrays for the page that View selects, and sets ReturnTo to
' "WinningSide". Last, it calls CheckMatchDetails and then the redraw routine for that page (View1
' to View4 or ViewFinal).
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    ' Declaration of Global Variables 
    ' I like to declare all variables together for ease of editing
    ''' <summary>
    ''' Handles the fourth match slot on whichever bracket page View selects. On view n from 1 to 4
    ''' the entrants sit in cells 7+16(n-1) and 8+16(n-1), the winner cell is 68+8(n-1) and
    ''' BoardNumber is 4+15(n-1). For n=3 that gives 39, 40, 84 and 34. View 5 is the final page,
    ''' and its cells and board numbers follow no such step.
    ''' </summary>
    Private Sub LabelMatch4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch4.Click
        ' SeedingStyle "*" triggers the unseeded warning. The dialog's default button is No
        ' (Button2), so pressing Enter cancels, and only a Yes answer lets the handler go on.
        If SeedingStyle = "*" Then
            If MessageBox.Show("This Tournament has not been seeded" & vbLf & "Are you sure you want to do this?", _
                                "Are You Sure?", _
                                MessageBoxButtons.YesNo, _
                                MessageBoxIcon.Question, _
                                MessageBoxDefaultButton.Button2) = DialogResult.No _
                                     Then Exit Sub
        End If
        ' The name check reads TextBox7 and TextBox8 whatever View is. If either is blank,
        ' ImMissingNames runs and none of the shared fields below are touched.
        If TextBox7.Text = "" Or TextBox8.Text = "" Then
            ImMissingNames()
        Else
            ' ReturnTo is set before View is tested. So it changes even when View is outside 1 to
            ' 5 and no branch below runs.
            ReturnTo = "WinningSide"
            If View = 1 Then
                Team1 = aStr(7)
                Team2 = aStr(8)
                Team3 = aStr(68) 'Winning Team
                CellNumber = 68
                BoardNumber = 4
                TeamNumber(1) = TeamFollowing(7)
                TeamNumber(2) = TeamFollowing(8)
                ' TeamNumber(3) is looked up through CellNumber, so CellNumber has to be assigned
                ' first, as it is two lines above.
                TeamNumber(3) = TeamFollowing(CellNumber)
                ' The TeamQty tests run top to bottom and the first match wins. Counts not listed,
                ' such as 9, 10, 15 to 20, 23, 24 or anything above 32, fall through to the
                ' TextBox5/TextBox6 test. Examples: TeamQty 7 and 11 both give 161, 12 or 13 gives
                ' 166, 30 gives 131, and 10 gives 162 when either box is empty and 131 otherwise.
                If TeamQty = 5 Then
                    LosingSideCellNumber = 129
                ElseIf TeamQty = 6 Then
                    LosingSideCellNumber = 163
                ElseIf TeamQty = 7 Then
                    LosingSideCellNumber = 161
                ElseIf TeamQty = 8 Then
                    LosingSideCellNumber = 131
                ElseIf TeamQty = 11 Then
                    LosingSideCellNumber = 161
                ElseIf TeamQty = 12 Or TeamQty = 13 Then
                    LosingSideCellNumber = 166
                ElseIf TeamQty = 14 Then
                    LosingSideCellNumber = 165
                ElseIf TeamQty = 21 Or TeamQty = 22 Then
                    LosingSideCellNumber = 162
                ElseIf TeamQty >= 25 And TeamQty <= 28 Then
                    LosingSideCellNumber = 162
                ElseIf TeamQty >= 29 And TeamQty <= 32 Then
                    LosingSideCellNumber = 131
                ElseIf TextBox5.Text = "" Or TextBox6.Text = "" Then
                    LosingSideCellNumber = 162
                Else
                    LosingSideCellNumber = 131
                End If
                ' Every shared field is assigned before CheckMatchDetails is called, and the page
                ' is redrawn with View1 only after that call returns.
                CheckMatchDetails()
                View1()
            ElseIf View = 2 Then
                Team1 = aStr(23)
                Team2 = aStr(24)
                Team3 = aStr(76) 'Winning Team
                CellNumber = 76
                BoardNumber = 19
                TeamNumber(1) = TeamFollowing(23)
                TeamNumber(2) = TeamFollowing(24)
                TeamNumber(3) = TeamFollowing(CellNumber)
                ' Here the text-box test comes first and the TeamQty test after it. For TeamQty 32
                ' the later assignment overwrites the first, so the result is 139 whether or not
                ' TextBox5 or TextBox6 is empty.
                If TextBox5.Text = "" Or TextBox6.Text = "" Then
                    LosingSideCellNumber = 170
                Else
                    LosingSideCellNumber = 139
                End If
                If TeamQty = 32 Then
                    LosingSideCellNumber = 139
                End If
                CheckMatchDetails()
                View2()
            ElseIf View = 3 Then
                Team1 = aStr(39)
                Team2 = aStr(40)
                Team3 = aStr(84) 'Winning Team
                CellNumber = 84
                BoardNumber = 34
                TeamNumber(1) = TeamFollowing(39)
                TeamNumber(2) = TeamFollowing(40)
                TeamNumber(3) = TeamFollowing(CellNumber)
                ' Views 3 and 4 of this slot have no TeamQty cases. Only the TextBox5/TextBox6
                ' test chooses, between 178 and 147 here and between 186 and 155 on view 4.
                If TextBox5.Text = "" Or TextBox6.Text = "" Then
                    LosingSideCellNumber = 178
                Else
                    LosingSideCellNumber = 147
                End If
                CheckMatchDetails()
                View3()
            ElseIf View = 4 Then
                Team1 = aStr(55)
                Team2 = aStr(56)
                Team3 = aStr(92) 'Winning Team
                CellNumber = 92
                BoardNumber = 49
                TeamNumber(1) = TeamFollowing(55)
                TeamNumber(2) = TeamFollowing(56)
                TeamNumber(3) = TeamFollowing(CellNumber)
                If TextBox5.Text = "" Or TextBox6.Text = "" Then
                    LosingSideCellNumber = 186
                Else
                    LosingSideCellNumber = 155
                End If
                CheckMatchDetails()
                View4()
            ElseIf View = 5 Then ' FINAL
                Team1 = aStr(103)
                Team2 = aStr(104)
                Team3 = aStr(116) 'Winning Team
                CellNumber = 116
                BoardNumber = 29
                TeamNumber(1) = TeamFollowing(103)
                TeamNumber(2) = TeamFollowing(104)
                TeamNumber(3) = TeamFollowing(CellNumber)
                ' 215 is the starting value and stays for TeamQty up to 16 or above 64. 17 to 32
                ' gives 213 and 33 to 64 gives 209. The two ranges do not overlap, so at most one
                ' override applies.
                LosingSideCellNumber = 215
                If TeamQty >= 17 And TeamQty <= 32 Then
                    LosingSideCellNumber = 213
                End If
                If TeamQty >= 33 And TeamQty <= 64 Then
                    LosingSideCellNumber = 209
                End If
                ' Will there be an Unreveal on this Match
                If TeamQty <= 32 And PayDownTo = "FiveEight" Then
                    ShowPayout = "Yes"
                End If
                If TeamQty <= 64 And PayDownTo = "NineSixteen" Then
                    ShowPayout = "Yes"
                End If
                CheckMatchDetails()
                ViewFinal()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same flow as LabelMatch4_Click, for the fifth match slot. The entrant cells are 9/10, 25/26,
    ''' 41/42 and 57/58, the winner cells are 69, 77, 85 and 93, and BoardNumber is 5, 20, 35 and 50
    ''' on views 1 to 4. The final page uses cells 105, 106 and 117 with BoardNumber 43.
    ''' </summary>
    Private Sub LabelMatch5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch5.Click
        If SeedingStyle = "*" Then
            If MessageBox.Show("This Tournament has not been seeded" & vbLf & "Are you sure you want to do this?", _
                                "Are You Sure?", _
                                MessageBoxButtons.YesNo, _
                                MessageBoxIcon.Question, _
                                MessageBoxDefaultButton.Button2) = DialogResult.No _
                                     Then Exit Sub
        End If
        ' The guard reads TextBox9 and TextBox10, the pair after the fourth slot's TextBox7 and
        ' TextBox8, and again ignores View.
        If TextBox9.Text = "" Or TextBox10.Text = "" Then
            ImMissingNames()
        Else
            ReturnTo = "WinningSide"
            If View = 1 Then
                Team1 = aStr(9)
                Team2 = aStr(10)
                Team3 = aStr(69) 'Winning Team
                CellNumber = 69
                BoardNumber = 5
                TeamNumber(1) = TeamFollowing(9)
                TeamNumber(2) = TeamFollowing(10)
                TeamNumber(3) = TeamFollowing(CellNumber)
                ' First match wins: TeamQty 12 gives 160, 13 or 14 gives 162, and 31 or 32 gives
                ' 132. Any other count is decided by TextBox11 and TextBox12, where a blank box
                ' selects 164 and otherwise 132.
                If TeamQty = 12 Then
                    LosingSideCellNumber = 160
                ElseIf TeamQty = 13 Or TeamQty = 14 Then
                    LosingSideCellNumber = 162
                ElseIf TeamQty = 31 Or TeamQty = 32 Then
                    LosingSideCellNumber = 132
                ElseIf TextBox11.Text = "" Or TextBox12.Text = "" Then
                    LosingSideCellNumber = 164
                Else
                    LosingSideCellNumber = 132
                End If
                CheckMatchDetails()
                View1()
            ElseIf View = 2 Then
                Team1 = aStr(25)
                Team2 = aStr(26)
                Team3 = aStr(77) 'Winning Team
                CellNumber = 77
                BoardNumber = 20
                TeamNumber(1) = TeamFollowing(25)
                TeamNumber(2) = TeamFollowing(26)
                TeamNumber(3) = TeamFollowing(CellNumber)
                ' Ranges are checked in order. 22 to 24 gives 172, 25 to 27 gives 170, 28 gives
                ' 140, and 29 gives 172 even though 28 and 30 to 32 both give 140. A count such as
                ' 20 drops to the TextBox11/TextBox12 test and gets 172 or 140.
                If TeamQty >= 22 And TeamQty <= 24 Then
                    LosingSideCellNumber = 172
                ElseIf TeamQty >= 25 And TeamQty <= 27 Then
                    LosingSideCellNumber = 170
                ElseIf TeamQty = 28 Then
                    LosingSideCellNumber = 140
                ElseIf TeamQty = 29 Then
                    LosingSideCellNumber = 172
                ElseIf TeamQty >= 30 And TeamQty <= 32 Then
                    LosingSideCellNumber = 140
                ElseIf TextBox11.Text = "" Or TextBox12.Text = "" Then
                    LosingSideCellNumber = 172
                Else
                    LosingSideCellNumber = 140
                End If
                CheckMatchDetails()
                View2()
            ElseIf View = 3 Then
                Team1 = aStr(41)
                Team2 = aStr(42)
                Team3 = aStr(85) 'Winning Team
                CellNumber = 85
                BoardNumber = 35
                TeamNumber(1) = TeamFollowing(41)
                TeamNumber(2) = TeamFollowing(42)
                TeamNumber(3) = TeamFollowing(CellNumber)
                ' Only the text boxes decide on this page: a blank TextBox11 or TextBox12 gives
                ' 180, otherwise 148. View 4 follows the same pattern with 188 and 156.
                If TextBox11.Text = "" Or TextBox12.Text = "" Then
                    LosingSideCellNumber = 180
                Else
                    LosingSideCellNumber = 148
                End If
                CheckMatchDetails()
                View3()
            ElseIf View = 4 Then
                Team1 = aStr(57)
                Team2 = aStr(58)
                Team3 = aStr(93) 'Winning Team
                CellNumber = 93
                BoardNumber = 50
                TeamNumber(1) = TeamFollowing(57)
                TeamNumber(2) = TeamFollowing(58)
                TeamNumber(3) = TeamFollowing(CellNumber)
                If TextBox11.Text = "" Or TextBox12.Text = "" Then
                    LosingSideCellNumber = 188
                Else
                    LosingSideCellNumber = 156
                End If
                CheckMatchDetails()
                View4()
            ElseIf View = 5 Then ' FINAL
                Team1 = aStr(105)
                Team2 = aStr(106)
                Team3 = aStr(117) 'Winning Team
                CellNumber = 117
                BoardNumber = 43
                TeamNumber(1) = TeamFollowing(105)
                TeamNumber(2) = TeamFollowing(106)
                TeamNumber(3) = TeamFollowing(CellNumber)
                ' Every TeamQty outside 33 to 64 keeps 217, including counts up to 32. Only 33 to
                ' 64 moves it to 223.
                LosingSideCellNumber = 217
                If TeamQty >= 33 And TeamQty <= 64 Then
                    LosingSideCellNumber = 223
                End If
                ' Will there be an Unreveal on this Match
                If TeamQty <= 32 And PayDownTo = "FiveEight" Then
                    ShowPayout = "Yes"
                End If
                If TeamQty <= 64 And PayDownTo = "NineSixteen" Then
                    ShowPayout = "Yes"
                End If
                CheckMatchDetails()
                ViewFinal()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Sixth match slot, with the same flow. The entrant cells are 11/12, 27/28, 43/44 and 59/60,
    ''' the winner cells are 70, 78, 86 and 94, and BoardNumber is 6, 21, 36 and 51. The final page
    ''' uses cells 107, 108 and 118 with BoardNumber 44.
    ''' </summary>
    Private Sub LabelMatch6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch6.Click
        If SeedingStyle = "*" Then
            If MessageBox.Show("This Tournament has not been seeded" & vbLf & "Are you sure you want to do this?", _
                                "Are You Sure?", _
                                MessageBoxButtons.YesNo, _
                                MessageBoxIcon.Question, _
                                MessageBoxDefaultButton.Button2) = DialogResult.No _
                                     Then Exit Sub
        End If
        If TextBox11.Text = "" Or TextBox12.Text = "" Then
            ImMissingNames()
        Else
            ReturnTo = "WinningSide"
            If View = 1 Then
                Team1 = aStr(11)
                Team2 = aStr(12)
                Team3 = aStr(70) 'Winning Team
                CellNumber = 70
                BoardNumber = 6
                TeamNumber(1) = TeamFollowing(11)
                TeamNumber(2) = TeamFollowing(12)
                TeamNumber(3) = TeamFollowing(CellNumber)
                ' Counts 24 to 26 and 29 to 30 give 164, 27 to 28 give 132, and 31 to 32 give 133.
                ' Any other count is decided by TextBox14 and TextBox15, with a blank box giving
                ' 164 and otherwise 133.
                If TeamQty >= 24 And TeamQty <= 26 Then
                    LosingSideCellNumber = 164
                ElseIf TeamQty = 27 Or TeamQty = 28 Then
                    LosingSideCellNumber = 132
                ElseIf TeamQty >= 29 And TeamQty <= 30 Then
                    LosingSideCellNumber = 164
                ElseIf TeamQty = 31 Or TeamQty = 32 Then
                    LosingSideCellNumber = 133
                ElseIf TextBox14.Text = "" Or TextBox15.Text = "" Then
                    LosingSideCellNumber = 164
                Else
                    LosingSideCellNumber = 133
                End If
                CheckMatchDetails()
                View1()
            ElseIf View = 2 Then
                Team1 = aStr(27)
                Team2 = aStr(28)
                Team3 = aStr(78) 'Winning Team
                CellNumber = 78
                BoardNumber = 21
                TeamNumber(1) = TeamFollowing(27)
                TeamNumber(2) = TeamFollowing(28)
                TeamNumber(3) = TeamFollowing(CellNumber)
                ' Views 2 and 4 of this slot use a fixed losing-side cell, 141 and 157. Neither
                ' TeamQty nor any text box affects them.
                LosingSideCellNumber = 141
                CheckMatchDetails()
                View2()
            ElseIf View = 3 Then
                Team1 = aStr(43)
                Team2 = aStr(44)
                Team3 = aStr(86) 'Winning Team
                CellNumber = 86
                BoardNumber = 36
                TeamNumber(1) = TeamFollowing(43)
                TeamNumber(2) = TeamFollowing(44)
                TeamNumber(3) = TeamFollowing(CellNumber)
                ' 27 to 30 gives 180 and 33 to 64 gives 149, without looking at the text boxes.
                ' Counts 31 and 32, those below 27 and those above 64 fall through to the
                ' TextBox14/TextBox15 test, which gives 180 or 149.
                If TeamQty >= 27 And TeamQty <= 30 Then
                    LosingSideCellNumber = 180
                ElseIf TeamQty >= 33 And TeamQty <= 64 Then
                    LosingSideCellNumber = 149
                ElseIf TextBox14.Text = "" Or TextBox15.Text = "" Then
                    LosingSideCellNumber = 180
                Else
                    LosingSideCellNumber = 149
                End If
                CheckMatchDetails()
                View3()
            ElseIf View = 4 Then
                Team1 = aStr(59)
                Team2 = aStr(60)
                Team3 = aStr(94) 'Winning Team
                CellNumber = 94
                BoardNumber = 51
                TeamNumber(1) = TeamFollowing(59)
                TeamNumber(2) = TeamFollowing(60)
                TeamNumber(3) = TeamFollowing(CellNumber)
                LosingSideCellNumber = 157
                CheckMatchDetails()
                View4()
            ElseIf View = 5 Then ' FINAL
                Team1 = aStr(107)
                Team2 = aStr(108)
                Team3 = aStr(118) 'Winning Team
                CellNumber = 118
                BoardNumber = 44
                TeamNumber(1) = TeamFollowing(107)
                TeamNumber(2) = TeamFollowing(108)
                TeamNumber(3) = TeamFollowing(CellNumber)
                ' 219 by default and 221 for 33 to 64 teams. The seventh slot's final uses the
                ' same two cells with the roles swapped.
                LosingSideCellNumber = 219
                If TeamQty >= 33 And TeamQty <= 64 Then
                    LosingSideCellNumber = 221
                End If
                ' Will there be an Unreveal on this Match
                If TeamQty <= 32 And PayDownTo = "FiveEight" Then
                    ShowPayout = "Yes"
                End If
                If TeamQty <= 64 And PayDownTo = "NineSixteen" Then
                    ShowPayout = "Yes"
                End If
                CheckMatchDetails()
                ViewFinal()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Seventh match slot, with the same flow and a guard on TextBox13 and TextBox14. The entrant
    ''' cells are 13/14, 29/30, 45/46 and 61/62, the winner cells are 71, 79, 87 and 95, and
    ''' BoardNumber is 7, 22, 37 and 52. The final page uses cells 109, 110 and 119 with BoardNumber
    ''' 58.
    ''' </summary>
    Private Sub LabelMatch7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch7.Click
        If SeedingStyle = "*" Then
            If MessageBox.Show("This Tournament has not been seeded" & vbLf & "Are you sure you want to do this?", _
                                "Are You Sure?", _
                                MessageBoxButtons.YesNo, _
                                MessageBoxIcon.Question, _
                                MessageBoxDefaultButton.Button2) = DialogResult.No _
                                     Then Exit Sub
        End If
        If TextBox13.Text = "" Or TextBox14.Text = "" Then
            ImMissingNames()
        Else
            ReturnTo = "WinningSide"
            If View = 1 Then
                Team1 = aStr(13)
                Team2 = aStr(14)
                Team3 = aStr(71) 'Winning Team
                CellNumber = 71
                BoardNumber = 7
                TeamNumber(1) = TeamFollowing(13)
                TeamNumber(2) = TeamFollowing(14)
                TeamNumber(3) = TeamFollowing(CellNumber)
                ' 134 unless TeamQty is 27 or 28, which gives 133. No text box is consulted for
                ' this slot on any page.
                LosingSideCellNumber = 134
                If TeamQty = 27 Or TeamQty = 28 Then
                    LosingSideCellNumber = 133
                End If
                CheckMatchDetails()
                View1()
            ElseIf View = 2 Then
                Team1 = aStr(29)
                Team2 = aStr(30)
                Team3 = aStr(79) 'Winning Team
                CellNumber = 79
                BoardNumber = 22
                TeamNumber(1) = TeamFollowing(29)
                TeamNumber(2) = TeamFollowing(30)
                TeamNumber(3) = TeamFollowing(CellNumber)
                ' 25 to 27 gives 172 and 28 gives 141. Every other count, including 29 to 32 and
                ' anything below 25, gets 142.
                If TeamQty >= 25 And TeamQty <= 27 Then
                    LosingSideCellNumber = 172
                ElseIf TeamQty = 28 Then
                    LosingSideCellNumber = 141
                Else
                    LosingSideCellNumber = 142
                End If
                CheckMatchDetails()
                View2()
            ElseIf View = 3 Then
                Team1 = aStr(45)
                Team2 = aStr(46)
                Team3 = aStr(87) 'Winning Team
                CellNumber = 87
                BoardNumber = 37
                TeamNumber(1) = TeamFollowing(45)
                TeamNumber(2) = TeamFollowing(46)
                TeamNumber(3) = TeamFollowing(CellNumber)
                ' Views 3 and 4 of this slot use fixed cells 150 and 158, whatever the team count.
                LosingSideCellNumber = 150
                CheckMatchDetails()
                View3()
            ElseIf View = 4 Then
                Team1 = aStr(61)
                Team2 = aStr(62)
                Team3 = aStr(95) 'Winning Team
                CellNumber = 95
                BoardNumber = 52
                TeamNumber(1) = TeamFollowing(61)
                TeamNumber(2) = TeamFollowing(62)
                TeamNumber(3) = TeamFollowing(CellNumber)
                LosingSideCellNumber = 158
                CheckMatchDetails()
                View4()
            ElseIf View = 5 Then ' FINAL
                Team1 = aStr(109)
                Team2 = aStr(110)
                Team3 = aStr(119) 'Winning Team
                CellNumber = 119
                BoardNumber = 58
                TeamNumber(1) = TeamFollowing(109)
                TeamNumber(2) = TeamFollowing(110)
                TeamNumber(3) = TeamFollowing(CellNumber)
                ' 221 for any count outside 33 to 64, and 219 inside that range. The ShowPayout
                ' rules that follow match those of the other slots' finals.
                LosingSideCellNumber = 221
                If TeamQty >= 33 And TeamQty <= 64 Then
                    LosingSideCellNumber = 219
                End If
                ' Will there be an Unreveal on this Match
                If TeamQty <= 32 And PayDownTo = "FiveEight" Then
                    ShowPayout = "Yes"
                End If
                If TeamQty <= 64 And PayDownTo = "NineSixteen" Then
                    ShowPayout = "Yes"
                End If
                CheckMatchDetails()
                ViewFinal()
            End If
        End If
    End Sub

End Class
