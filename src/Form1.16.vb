' Handles clicks on three match labels, mapping each click to bracket cells according to the
' current View (1 to 4, or 5, which leads to ViewFinal). Each handler may first ask for
' confirmation when SeedingStyle is "*", and it stops early unless both of its match's name boxes
' are filled. Next it fills shared form state: ReturnTo, Team1 to Team3 from aStr, TeamNumber(1 to
' 3) from TeamFollowing, CellNumber and BoardNumber. Then it chooses LosingSideCellNumber from
' TeamQty, sometimes from whether other text boxes are empty, and may set ShowPayout. All of this
' is assigned before CheckMatchDetails runs, and the matching View routine is always called last.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Match 11 needs names in both TextBox21 and TextBox22. A View outside 1 to 5 matches no
    ''' branch, so only ReturnTo changes.
    ''' </summary>
    Private Sub LabelMatch11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch11.Click
        ' The prompt defaults to No (Button2), so pressing Enter abandons the click; only Yes lets
        ' it continue.
        If SeedingStyle = "*" Then
            Select Case MessageBox.Show("This Tournament has not been seeded" & vbLf & "Are you sure you want to do this?", "Are You Sure?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                Case Windows.Forms.DialogResult.No
                    Exit Sub
            End Select
        End If

        ' Or evaluates both sides, and a blank in either box stops the handler before ReturnTo or
        ' any team field is assigned.
        If TextBox21.Text = "" Or TextBox22.Text = "" Then
            ImMissingNames()
            Exit Sub
        End If
        ReturnTo = "WinningSide"
        ' Each View branch ends in Exit Sub or the end of the method, so at most one branch runs
        ' per click.
        If View = 1 Then
            Team1 = aStr(69)
            Team2 = aStr(70)
            ' Team3 and TeamNumber(3) are both read through the same cell that is stored in
            ' CellNumber, so changing that cell means changing all three lines together.
            Team3 = aStr(99)
            CellNumber = 99
            BoardNumber = 11
            TeamNumber(1) = TeamFollowing(69)
            TeamNumber(2) = TeamFollowing(70)
            TeamNumber(3) = TeamFollowing(CellNumber)
            ' The checks run top to bottom and the first hit jumps to label a, so their order
            ' decides any overlap. Counts with no rule here, such as 17, 18, below 9 or above 64,
            ' fall to the text box test. For example, TeamQty 17 with TextBox11 empty gives 194,
            ' and with both boxes filled it gives 165.
            If TeamQty = 10 Or TeamQty = 13 Or TeamQty = 14 Then LosingSideCellNumber = 167 : GoTo a
            If TeamQty = 11 Then LosingSideCellNumber = 160 : GoTo a
            If TeamQty = 12 Then LosingSideCellNumber = 165 : GoTo a
            If TeamQty = 9 Or TeamQty = 15 Or TeamQty = 16 Then LosingSideCellNumber = 163 : GoTo a
            If TeamQty >= 19 And TeamQty <= 23 Then LosingSideCellNumber = 197 : GoTo a
            If TeamQty >= 24 And TeamQty <= 32 Then LosingSideCellNumber = 171 : GoTo a
            If TeamQty >= 33 And TeamQty <= 45 Then LosingSideCellNumber = 205 : GoTo a
            If TeamQty >= 46 And TeamQty <= 64 Then LosingSideCellNumber = 187 : GoTo a
            If TextBox11.Text = "" Or TextBox12.Text = "" Then LosingSideCellNumber = 194 : GoTo a
            LosingSideCellNumber = 165
' In these handlers ShowPayout is only ever set to "Yes" and never cleared, so a value left by an
' earlier click stays in place for CheckMatchDetails.
a:          If TeamQty <= 16 And PayDownTo = "FiveEight" Then ShowPayout = "Yes"
            ' Runs after every shared field for this match is set and before the view routine
            ' redraws.
            CheckMatchDetails()
            View1()
            Exit Sub
        End If
        If View = 2 Then
            Team1 = aStr(77)
            Team2 = aStr(78)
            Team3 = aStr(103)
            CellNumber = 103
            BoardNumber = 26
            TeamNumber(1) = TeamFollowing(77)
            TeamNumber(2) = TeamFollowing(78)
            TeamNumber(3) = TeamFollowing(CellNumber)
            If TeamQty = 19 Or TeamQty = 20 Then LosingSideCellNumber = 193 : GoTo b
            If TeamQty >= 21 And TeamQty <= 32 Then LosingSideCellNumber = 163 : GoTo b
            If TeamQty >= 33 And TeamQty <= 43 Then LosingSideCellNumber = 201 : GoTo b
            ' This check must stay ahead of the 44 to 64 range. TeamQty 47 stops here with 201,
            ' but below that range it would get 179.
            If TeamQty = 47 Then LosingSideCellNumber = 201 : GoTo b
            If TeamQty >= 44 And TeamQty <= 64 Then LosingSideCellNumber = 179 : GoTo b
            ' Reached only for counts outside 19 to 64. Whether TextBox9 or TextBox10 is empty
            ' then chooses between 198 and 173.
            If TextBox9.Text = "" Or TextBox10.Text = "" Then LosingSideCellNumber = 198 : GoTo b
            LosingSideCellNumber = 173
b:          CheckMatchDetails()
            View2()
            Exit Sub
        End If
        If View = 3 Then
            Team1 = aStr(85)
            Team2 = aStr(86)
            Team3 = aStr(107)
            CellNumber = 107
            BoardNumber = 41
            TeamNumber(1) = TeamFollowing(85)
            TeamNumber(2) = TeamFollowing(86)
            TeamNumber(3) = TeamFollowing(CellNumber)
            ' For 33 to 64 teams the count alone decides: 46 gives 197 and 47 gives 171. Any other
            ' count depends on TextBox11 and TextBox12.
            If TeamQty >= 33 And TeamQty <= 46 Then LosingSideCellNumber = 197 : GoTo c
            If TeamQty >= 47 And TeamQty <= 64 Then LosingSideCellNumber = 171 : GoTo c
            If TextBox11.Text = "" Or TextBox12.Text = "" Then LosingSideCellNumber = 202 : GoTo c
            LosingSideCellNumber = 181
c:          CheckMatchDetails()
            View3()
            Exit Sub
        End If
        If View = 4 Then
            Team1 = aStr(93)
            Team2 = aStr(94)
            Team3 = aStr(111)
            CellNumber = 111
            BoardNumber = 56
            TeamNumber(1) = TeamFollowing(93)
            TeamNumber(2) = TeamFollowing(94)
            TeamNumber(3) = TeamFollowing(CellNumber)
            ' 33 to 40 teams give 193 and 41 to 64 give 163. Every other count is settled by
            ' TextBox9 and TextBox10, giving 206 or 189.
            If TeamQty >= 33 And TeamQty <= 40 Then LosingSideCellNumber = 193 : GoTo d
            If TeamQty >= 41 And TeamQty <= 64 Then LosingSideCellNumber = 163 : GoTo d
            If TextBox9.Text = "" Or TextBox10.Text = "" Then LosingSideCellNumber = 206 : GoTo d
            LosingSideCellNumber = 189
d:          CheckMatchDetails()
            View4()
            Exit Sub
        End If
        If View = 5 Then
            Team1 = aStr(117)
            Team2 = aStr(118)
            Team3 = aStr(123)
            CellNumber = 123
            BoardNumber = 45
            TeamNumber(1) = TeamFollowing(117)
            TeamNumber(2) = TeamFollowing(118)
            TeamNumber(3) = TeamFollowing(CellNumber)
            ' Starts from a default that the next line may override. TeamQty 40 ends at 234, while
            ' TeamQty 20 or 70 keeps 236.
            LosingSideCellNumber = 236
            If TeamQty >= 33 And TeamQty <= 64 Then LosingSideCellNumber = 234
            ' Either pay-down setting turns ShowPayout on for any count up to 64. Any other
            ' PayDownTo value leaves it as it was.
            If TeamQty <= 64 And PayDownTo = "FiveEight" Then ShowPayout = "Yes"
            If TeamQty <= 64 And PayDownTo = "NineSixteen" Then ShowPayout = "Yes"
            CheckMatchDetails()
            ViewFinal()
        End If
    End Sub
    ''' <summary>
    ''' Follows the same flow as match 11, with TextBox23 and TextBox24 as the required names and
    ''' its own cells, board numbers and TeamQty tables.
    ''' </summary>
    Private Sub LabelMatch12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch12.Click
        If SeedingStyle = "*" Then
            Select Case MessageBox.Show("This Tournament has not been seeded" & vbLf & "Are you sure you want to do this?", "Are You Sure?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                Case Windows.Forms.DialogResult.No
                    Exit Sub
            End Select
        End If

        If TextBox23.Text = "" Or TextBox24.Text = "" Then
            ImMissingNames()
            Exit Sub
        End If
        ReturnTo = "WinningSide"
        If View = 1 Then
            Team1 = aStr(71)
            Team2 = aStr(72)
            Team3 = aStr(100)
            CellNumber = 100
            BoardNumber = 12
            TeamNumber(1) = TeamFollowing(71)
            TeamNumber(2) = TeamFollowing(72)
            TeamNumber(3) = TeamFollowing(CellNumber)
            ' TeamQty 13 to 16 all get 161 across two lines. Counts of 17 and 18 have no rule here
            ' and go on to the TextBox15/TextBox16 test.
            If TeamQty = 9 Then LosingSideCellNumber = 209 : GoTo a
            If TeamQty = 10 Then LosingSideCellNumber = 194 : GoTo a
            If TeamQty = 11 Or TeamQty = 12 Then LosingSideCellNumber = 167 : GoTo a
            If TeamQty = 13 Or TeamQty = 14 Then LosingSideCellNumber = 161 : GoTo a
            If TeamQty = 15 Or TeamQty = 16 Then LosingSideCellNumber = 161 : GoTo a
            If TeamQty = 19 Then LosingSideCellNumber = 196 : GoTo a
            If TeamQty >= 20 And TeamQty <= 32 Then LosingSideCellNumber = 169 : GoTo a
            If TeamQty >= 33 And TeamQty <= 37 Then LosingSideCellNumber = 204 : GoTo a
            If TeamQty >= 38 And TeamQty <= 64 Then LosingSideCellNumber = 185 : GoTo a
            If TextBox15.Text = "" Or TextBox16.Text = "" Then LosingSideCellNumber = 195 : GoTo a
            LosingSideCellNumber = 167
a:          If TeamQty <= 16 And PayDownTo = "FiveEight" Then ShowPayout = "Yes"
            CheckMatchDetails()
            View1()
            Exit Sub
        End If
        If View = 2 Then
            Team1 = aStr(79)
            Team2 = aStr(80)
            Team3 = aStr(104)
            CellNumber = 104
            BoardNumber = 27
            TeamNumber(1) = TeamFollowing(79)
            TeamNumber(2) = TeamFollowing(80)
            TeamNumber(3) = TeamFollowing(CellNumber)
            ' TeamQty 17 and 19 to 32 give 161, while 18 alone gives 174. A count outside 17 to 64
            ' depends on TextBox15 and TextBox16.
            If TeamQty = 17 Then LosingSideCellNumber = 161 : GoTo b
            If TeamQty = 18 Then LosingSideCellNumber = 174 : GoTo b
            If TeamQty >= 19 And TeamQty <= 32 Then LosingSideCellNumber = 161 : GoTo b
            If TeamQty >= 33 And TeamQty <= 35 Then LosingSideCellNumber = 200 : GoTo b
            If TeamQty >= 36 And TeamQty <= 64 Then LosingSideCellNumber = 177 : GoTo b
            If TextBox15.Text = "" Or TextBox16.Text = "" Then LosingSideCellNumber = 199 : GoTo b
            LosingSideCellNumber = 175
b:          CheckMatchDetails()
            View2()
            Exit Sub
        End If
        If View = 3 Then
            Team1 = aStr(87)
            Team2 = aStr(88)
            Team3 = aStr(108)
            CellNumber = 108
            BoardNumber = 42
            TeamNumber(1) = TeamFollowing(87)
            TeamNumber(2) = TeamFollowing(88)
            TeamNumber(3) = TeamFollowing(CellNumber)
            ' For 33 to 64 teams the count decides: 38 gives 196 and 39 gives 169. Other counts
            ' give 203 or 183, depending on the text boxes.
            If TeamQty >= 33 And TeamQty <= 38 Then LosingSideCellNumber = 196 : GoTo c
            If TeamQty >= 39 And TeamQty <= 64 Then LosingSideCellNumber = 169 : GoTo c
            If TextBox15.Text = "" Or TextBox16.Text = "" Then LosingSideCellNumber = 203 : GoTo c
            LosingSideCellNumber = 183
c:          CheckMatchDetails()
            View3()
            Exit Sub
        End If
        If View = 4 Then
            Team1 = aStr(95)
            Team2 = aStr(96)
            Team3 = aStr(112)
            CellNumber = 112
            BoardNumber = 57
            TeamNumber(1) = TeamFollowing(95)
            TeamNumber(2) = TeamFollowing(96)
            TeamNumber(3) = TeamFollowing(CellNumber)
            ' Here the text box test comes first, and the range check after label d overrides it.
            ' TeamQty 40 ends at 161 whatever TextBox15 and TextBox16 hold, while TeamQty 20 keeps
            ' 207 or 191.
            If TextBox15.Text = "" Or TextBox16.Text = "" Then LosingSideCellNumber = 207 : GoTo d
            LosingSideCellNumber = 191
d:          If TeamQty >= 33 And TeamQty <= 64 Then LosingSideCellNumber = 161
            CheckMatchDetails()
            View4()
            Exit Sub
        End If
        If View = 5 Then
            Team1 = aStr(119)
            Team2 = aStr(120)
            Team3 = aStr(124)
            CellNumber = 124
            BoardNumber = 60
            TeamNumber(1) = TeamFollowing(119)
            TeamNumber(2) = TeamFollowing(120)
            TeamNumber(3) = TeamFollowing(CellNumber)
            ' TeamQty 33 to 64 gives 232, and any other count keeps 238. Payout display follows
            ' the same rule as match 11's final view.
            LosingSideCellNumber = 238
            If TeamQty >= 33 And TeamQty <= 64 Then LosingSideCellNumber = 232
            If TeamQty <= 64 And PayDownTo = "FiveEight" Then ShowPayout = "Yes"
            If TeamQty <= 64 And PayDownTo = "NineSixteen" Then ShowPayout = "Yes"
            CheckMatchDetails()
            ViewFinal()
        End If
    End Sub
    ''' <summary>
    ''' Match 13 requires TextBox25 and TextBox26. Unlike matches 11 and 12, every view starts from
    ''' a default LosingSideCellNumber and never consults other text boxes, and its payout test also
    ''' covers PayDownTo values other than the two named ones.
    ''' </summary>
    Private Sub LabelMatch13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch13.Click
        If SeedingStyle = "*" Then
            Select Case MessageBox.Show("This Tournament has not been seeded" & vbLf & "Are you sure you want to do this?", "Are You Sure?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                Case Windows.Forms.DialogResult.No
                    Exit Sub
            End Select
        End If

        If TextBox25.Text = "" Or TextBox26.Text = "" Then
            ImMissingNames()
            Exit Sub
        End If
        ReturnTo = "WinningSide"
        If View = 1 Then
            Team1 = aStr(97)
            Team2 = aStr(98)
            Team3 = aStr(113)
            CellNumber = 113
            BoardNumber = 13
            TeamNumber(1) = TeamFollowing(97)
            TeamNumber(2) = TeamFollowing(98)
            TeamNumber(3) = TeamFollowing(CellNumber)
            ' This default is kept for counts with no rule, such as 13 to 16 or above 64. For
            ' example, TeamQty 7 gives 163, TeamQty 9 gives 225 and TeamQty 20 gives 211.
            LosingSideCellNumber = 209
            If TeamQty = 5 Then LosingSideCellNumber = 193 : GoTo a
            If TeamQty = 6 Or TeamQty = 8 Then LosingSideCellNumber = 209 : GoTo a
            If TeamQty = 7 Then LosingSideCellNumber = 163 : GoTo a
            If TeamQty = 9 Then LosingSideCellNumber = 225 : GoTo a
            If TeamQty >= 10 And TeamQty <= 12 Then LosingSideCellNumber = 211 : GoTo a
            If TeamQty >= 17 And TeamQty <= 32 Then LosingSideCellNumber = 211 : GoTo a
            If TeamQty >= 33 And TeamQty <= 64 Then LosingSideCellNumber = 215
' Any PayDownTo other than "No" shows the payout for up to 16 teams, "FiveEight" extends this to
' 32 and "NineSixteen" to 64. For example, TeamQty 24 with "FiveEight" sets "Yes", while TeamQty
' 40 with "FiveEight" leaves ShowPayout unchanged.
a:          If TeamQty <= 8 And PayDownTo <> "No" Then ShowPayout = "Yes"
            If TeamQty <= 16 And PayDownTo <> "No" Then ShowPayout = "Yes"
            If TeamQty <= 32 And PayDownTo = "FiveEight" Then ShowPayout = "Yes"
            If TeamQty <= 64 And PayDownTo = "NineSixteen" Then ShowPayout = "Yes"
            CheckMatchDetails()
            View1()
            Exit Sub
        End If
        If View = 2 Then
            Team1 = aStr(101)
            Team2 = aStr(102)
            Team3 = aStr(115)
            CellNumber = 115
            BoardNumber = 28
            TeamNumber(1) = TeamFollowing(101)
            TeamNumber(2) = TeamFollowing(102)
            TeamNumber(3) = TeamFollowing(CellNumber)
            ' 213 covers counts up to 16 or above 64. TeamQty 17 to 32 gives 215 and 33 to 64
            ' gives 211.
            LosingSideCellNumber = 213
            If TeamQty >= 17 And TeamQty <= 32 Then LosingSideCellNumber = 215 : GoTo b
            If TeamQty >= 33 And TeamQty <= 64 Then LosingSideCellNumber = 211 : GoTo b
            GoTo b
b:          If TeamQty <= 16 And PayDownTo <> "No" Then ShowPayout = "Yes"
            If TeamQty <= 32 And PayDownTo = "FiveEight" Then ShowPayout = "Yes"
            If TeamQty <= 64 And PayDownTo = "NineSixteen" Then ShowPayout = "Yes"
            CheckMatchDetails()
            View2()
            Exit Sub
        End If
        If View = 3 Then
            Team1 = aStr(105)
            Team2 = aStr(106)
            Team3 = aStr(117)
            CellNumber = 117
            BoardNumber = 43
            TeamNumber(1) = TeamFollowing(105)
            TeamNumber(2) = TeamFollowing(106)
            TeamNumber(3) = TeamFollowing(CellNumber)
            ' The count alone decides here: 33 to 64 teams give 223 and any other count gives 217.
            ' The payout rules match the view 2 branch.
            LosingSideCellNumber = 217
            If TeamQty >= 33 And TeamQty <= 64 Then LosingSideCellNumber = 223
            If TeamQty <= 16 And PayDownTo <> "No" Then ShowPayout = "Yes"
            If TeamQty <= 32 And PayDownTo = "FiveEight" Then ShowPayout = "Yes"
            If TeamQty <= 64 And PayDownTo = "NineSixteen" Then ShowPayout = "Yes"
            CheckMatchDetails()
            View3()
            Exit Sub
        End If
        If View = 4 Then
            Team1 = aStr(109)
            Team2 = aStr(110)
            Team3 = aStr(119)
            CellNumber = 119
            BoardNumber = 58
            TeamNumber(1) = TeamFollowing(109)
            TeamNumber(2) = TeamFollowing(110)
            TeamNumber(3) = TeamFollowing(CellNumber)
            ' 33 to 64 teams give 219 and any other count gives 221, with the same payout rules as
            ' views 2 and 3.
            LosingSideCellNumber = 221
            If TeamQty >= 33 And TeamQty <= 64 Then LosingSideCellNumber = 219
            If TeamQty <= 16 And PayDownTo <> "No" Then ShowPayout = "Yes"
            If TeamQty <= 32 And PayDownTo = "FiveEight" Then ShowPayout = "Yes"
            If TeamQty <= 64 And PayDownTo = "NineSixteen" Then ShowPayout = "Yes"
            CheckMatchDetails()
            View4()
            Exit Sub
        End If
        If View = 5 Then
            Team1 = aStr(121)
            Team2 = aStr(122)
            Team3 = aStr(125)
            CellNumber = 125
            BoardNumber = 61
            TeamNumber(1) = TeamFollowing(121)
            TeamNumber(2) = TeamFollowing(122)
            TeamNumber(3) = TeamFollowing(CellNumber)
            ' The final view uses 244 for every count. Any PayDownTo other than "No" turns on
            ' ShowPayout for up to 64 teams.
            LosingSideCellNumber = 244
            If TeamQty <= 64 And PayDownTo <> "No" Then ShowPayout = "Yes"
            CheckMatchDetails()
            ViewFinal()
            Exit Sub
        End If
    End Sub
End Class
