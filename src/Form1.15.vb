Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '========================================================================================================================================
    '      Click a name in a cell, name goes to next round
    '========================================================================================================================================
    Private Sub LabelMatch8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch8.Click
        ' An unseeded tournament is marked with "*". The prompt defaults to No, so pressing Enter
        ' by accident cancels the advance.
        If SeedingStyle = "*" Then
            Dim Response As Integer = MessageBox.Show("This Tournament has not been seeded" & vbLf & "Are you sure you want to do this?", "Are You Sure?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If Response = DialogResult.No Then
                Exit Sub
            End If
        End If

        ' Both entrant boxes for this match must hold a name. If either is empty, control goes to
        ' ImMissingNames and no match field is assigned.
        If TextBox15.Text = "" Or TextBox16.Text = "" Then
            ImMissingNames()
            Exit Sub
        End If
        ' This is set on every click that gets past the checks. That includes a View value outside
        ' 1 to 5, which changes nothing else.
        ReturnTo = "WinningSide"

        ' Match 8 ------------------------------------------------
        If View = 1 Then
            ' Team1 and Team2 are the two entrant cells. Team3 and CellNumber are the winner's
            ' destination cell, so its current name is read as well.
            Team1 = aStr(15)
            Team2 = aStr(16)
            Team3 = aStr(72)
            CellNumber = 72
            BoardNumber = 8
            ' TeamFollowing is indexed by the same cell numbers as aStr, so a change to one index
            ' must be made in both.
            TeamNumber(1) = TeamFollowing(15)
            TeamNumber(2) = TeamFollowing(16)
            TeamNumber(3) = TeamFollowing(CellNumber)
            '-----------------------------------------------  'Logic for the Losing Side
            If TeamQty = 10 Then
                LosingSideCellNumber = 161  '  Feed to Match 10
            Else
                If TeamQty = 11 Then
                    LosingSideCellNumber = 163  '  Feed to Match 12
                Else
                    If TeamQty = 12 Then
                        LosingSideCellNumber = 162  '  Feed to Match 11
                    Else
                        If TeamQty = 13 Then
                            LosingSideCellNumber = 164  '  Feed to Match 13
                        Else
                            If TeamQty = 19 Or TeamQty = 20 Then
                                LosingSideCellNumber = 164  '  Feed to Match 13
                            Else
                                If TeamQty >= 21 And TeamQty <= 28 Then
                                    LosingSideCellNumber = 166  '  Feed to Match 17
                                Else
                                    If TeamQty >= 29 And TeamQty <= 32 Then
                                        LosingSideCellNumber = 135  '  Feed to Match 21
                                    Else
                                        ' For unlisted counts, an empty TextBox13 or TextBox14
                                        ' sends the loser to cell 166 instead of 135.
                                        If TextBox13.Text = "" Or TextBox14.Text = "" Then '  We have a Team Name that needs to go to the end of the tournament
                                            LosingSideCellNumber = 166    '  Feed to Match 17
                                        Else
                                            LosingSideCellNumber = 135  '  Feed to Match 21
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            ' Every match field, including the losing-side cell, is assigned before
            ' CheckMatchDetails runs and before the view is redrawn.
            Call CheckMatchDetails()
            View1()
            ' Match 24 -----------------------------------------------------------------
        ElseIf View = 2 Then
            Team1 = aStr(31)
            Team2 = aStr(32)
            Team3 = aStr(80)
            CellNumber = 80
            BoardNumber = 23
            TeamNumber(1) = TeamFollowing(31)
            TeamNumber(2) = TeamFollowing(32)
            TeamNumber(3) = TeamFollowing(CellNumber)
            '-----------------------------------------------  'Logic for the Losing Side
            If TeamQty = 18 Then
                LosingSideCellNumber = 161  '  Feed to Match 10
            Else
                If TeamQty = 19 Or TeamQty = 20 Then
                    LosingSideCellNumber = 172  '  Feed to Match 9
                Else
                    If TeamQty >= 21 And TeamQty <= 28 Then
                        LosingSideCellNumber = 174  '  Feed to Match 11
                    Else
                        If TeamQty >= 29 And TeamQty <= 32 Then
                            LosingSideCellNumber = 143  '  Feed to Match 17
                        Else
                            If TextBox13.Text = "" Or TextBox14.Text = "" Then '  We have a Team Name that needs to go to the end of the tournament
                                LosingSideCellNumber = 174 '  Feed to Match 11
                            Else
                                LosingSideCellNumber = 143  '  Feed to Match 17
                            End If
                        End If
                    End If
                End If
            End If
            Call CheckMatchDetails()
            View2()
            ' Match 40 ----------------------------------------------------------------------------
        ElseIf View = 3 Then
            Team1 = aStr(47)
            Team2 = aStr(48)
            Team3 = aStr(88)
            CellNumber = 88
            BoardNumber = 38
            TeamNumber(1) = TeamFollowing(47)
            TeamNumber(2) = TeamFollowing(48)
            TeamNumber(3) = TeamFollowing(CellNumber)
            '-----------------------------------------------  'Logic for the Losing Side
            If TextBox13.Text = "" Or TextBox14.Text = "" Then '  We have a Team Name that needs to go to the end of the tournament
                LosingSideCellNumber = 182  '  Feed to Match 11
            Else
                LosingSideCellNumber = 151  '  Feed to Match 17
            End If
            Call CheckMatchDetails()
            View3()
            'Match 56 ----------------------------------------------------------------------------
        ElseIf View = 4 Then
            Team1 = aStr(63)
            Team2 = aStr(64)
            Team3 = aStr(96)
            CellNumber = 96
            BoardNumber = 53
            TeamNumber(1) = TeamFollowing(63)
            TeamNumber(2) = TeamFollowing(64)
            TeamNumber(3) = TeamFollowing(CellNumber)
            '-----------------------------------------------  'Logic for the Losing Side
            If TextBox13.Text = "" Or TextBox14.Text = "" Then '  We have a Team Name that needs to go to the end of the tournament
                LosingSideCellNumber = 190  '  Feed to Match 11
            Else
                LosingSideCellNumber = 159  '  Feed to Match 17
            End If
            Call CheckMatchDetails()
            View4()
            ' -----------------------------------------------------------------------------------------
        ElseIf View = 5 Then  '  Final
            Team1 = aStr(111)
            Team2 = aStr(112)
            Team3 = aStr(120)
            CellNumber = 120
            BoardNumber = 59
            TeamNumber(1) = TeamFollowing(111)
            TeamNumber(2) = TeamFollowing(112)
            TeamNumber(3) = TeamFollowing(CellNumber)
            '-----------------------------------------------  'Logic for the Losing Side
            LosingSideCellNumber = 223  '  Feed to Match 11   :47  223
            If TeamQty >= 33 And TeamQty <= 64 Then
                LosingSideCellNumber = 217  '  Feed to 216    :47  217
            End If
            ' These tests only ever set ShowPayout to "Yes" and never clear it, so a "Yes" left by
            ' an earlier click stays. For example, 24 entrants with "FiveEight" shows the payout,
            ' but 40 entrants with "FiveEight" does not from this match.
            If TeamQty <= 32 And PayDownTo = "FiveEight" Then
                ShowPayout = "Yes"
            End If
            ' With "NineSixteen" the cutoff is 64 entrants, so 40 entrants shows the payout.
            If TeamQty <= 64 And PayDownTo = "NineSixteen" Then
                ShowPayout = "Yes"
            End If
            Call CheckMatchDetails()
            ViewFinal()
        End If
        Exit Sub

    End Sub

    Private Sub LabelMatch9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch9.Click
        If SeedingStyle = "*" Then
            Dim Response As Integer = MessageBox.Show("This Tournament has not been seeded" & vbLf & "Are you sure you want to do this?", "Are You Sure?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If Response = DialogResult.No Then
                Exit Sub
            End If
        End If

        If TextBox17.Text = "" Or TextBox18.Text = "" Then
            ImMissingNames()
            Exit Sub
        End If
        ReturnTo = "WinningSide"

        ' MATCH 9 -------------------------------------------------------------------------------------------------------------------------
        If View = 1 Then
            Team1 = aStr(65)
            Team2 = aStr(66)
            Team3 = aStr(97)
            CellNumber = 97
            BoardNumber = 9
            TeamNumber(1) = TeamFollowing(65)
            TeamNumber(2) = TeamFollowing(66)
            TeamNumber(3) = TeamFollowing(CellNumber)
            '-----------------------------------------------  'Logic for the Losing Side
            If TeamQty = 4 Or TeamQty = 12 Then
                LosingSideCellNumber = 161  '  Feed to Match 10
            Else
                If TeamQty = 5 Then
                    LosingSideCellNumber = 128  '  Feed to Match 21
                Else
                    If TeamQty = 6 Then
                        LosingSideCellNumber = 162  '  Feed to Match 11
                    Else
                        If TeamQty = 7 Then
                            LosingSideCellNumber = 130  '  Feed to Match 13
                        Else
                            If TeamQty = 8 Then
                                LosingSideCellNumber = 163  '  Feed to Match 12
                            Else
                                If TeamQty = 9 Or TeamQty = 11 Then
                                    LosingSideCellNumber = 162  '  Feed to Match 11
                                Else
                                    If TeamQty = 10 Then
                                        LosingSideCellNumber = 193  '  Feed to Match 16
                                    Else
                                        If TeamQty = 13 Then
                                            LosingSideCellNumber = 165  '  Feed to Match 15
                                        Else
                                            If TeamQty = 14 Then
                                                LosingSideCellNumber = 164  '  Feed to Match 13
                                            Else
                                                If TeamQty = 15 Or TeamQty = 16 Then
                                                    LosingSideCellNumber = 167  '  Feed to Match 18
                                                Else
                                                    If TeamQty = 18 Then
                                                        LosingSideCellNumber = 175  '  Feed to Match 20
                                                    Else
                                                        ' A count of 18 is caught just above, so only 17, 19
                                                        ' and 20 reach cell 199.
                                                        If TeamQty = 17 Or TeamQty = 19 Or TeamQty = 20 Then
                                                            LosingSideCellNumber = 199  '  Feed to 29
                                                        Else
                                                            If TeamQty >= 21 And TeamQty <= 32 Then
                                                                LosingSideCellNumber = 175  '  Feed to Match 20
                                                            Else
                                                                ' Exactly 33 entrants go to 207, and 34 to 64 go to
                                                                ' 191.
                                                                If TeamQty = 33 Then
                                                                    LosingSideCellNumber = 207  '  Feed to 32
                                                                Else
                                                                    If TeamQty >= 34 And TeamQty <= 64 Then
                                                                        LosingSideCellNumber = 191  '  Feed to 32
                                                                    Else
                                                                        If TextBox1.Text = "" Or TextBox2.Text = "" Then '  We have a Team Name that needs to go to the end of the tournament
                                                                            LosingSideCellNumber = 192    '  Feed to Match 29
                                                                        Else
                                                                            LosingSideCellNumber = 161      '  Feed to Match 10
                                                                        End If
                                                                    End If
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            ' "<> No" accepts every pay-down value except "No". Up to 8 entrants therefore shows
            ' the payout for "FiveEight", "NineSixteen" or anything else. For example, 12 entrants
            ' with "NineSixteen" leaves ShowPayout as it was, while 12 with "FiveEight" sets it.
            If TeamQty <= 8 And PayDownTo <> "No" Then
                ShowPayout = "Yes"
            End If
            If TeamQty <= 16 And PayDownTo = "FiveEight" Then
                ShowPayout = "Yes"
            End If
            Call CheckMatchDetails()
            View1()
            ' MATCH 25 ---------------------------------------------------------------------
        ElseIf View = 2 Then
            Team1 = aStr(73)
            Team2 = aStr(74)
            Team3 = aStr(101)
            CellNumber = 101
            BoardNumber = 24
            TeamNumber(1) = TeamFollowing(73)
            TeamNumber(2) = TeamFollowing(74)
            TeamNumber(3) = TeamFollowing(CellNumber)
            '-----------------------------------------------  'Logic for the Losing Side
            If TeamQty = 19 Or TeamQty = 20 Then
                LosingSideCellNumber = 195  '  Feed to Match 25
            Else
                If TeamQty >= 21 And TeamQty <= 32 Then
                    LosingSideCellNumber = 167  '  Feed to Match 18
                Else
                    If TeamQty >= 33 And TeamQty <= 39 Then
                        LosingSideCellNumber = 203  '  Feed to 30
                    Else
                        If TeamQty >= 40 And TeamQty <= 64 Then
                            LosingSideCellNumber = 183  '  Feed to 28
                        Else
                            If TextBox1.Text = "" Or TextBox2.Text = "" Then '  We have a Team Name that needs to go to the end of the tournament
                                LosingSideCellNumber = 196 '  Feed to Match 25
                            Else
                                LosingSideCellNumber = 169  '  Feed to Match 10
                            End If
                        End If
                    End If
                End If
            End If
            Call CheckMatchDetails()
            View2()
            ' MATCH 41 -------------------------------------------------------------------------------
        ElseIf View = 3 Then
            Team1 = aStr(81)
            Team2 = aStr(82)
            Team3 = aStr(105)
            CellNumber = 105
            BoardNumber = 39
            TeamNumber(1) = TeamFollowing(81)
            TeamNumber(2) = TeamFollowing(82)
            TeamNumber(3) = TeamFollowing(CellNumber)
            '-----------------------------------------------  'Logic for the Losing Side
            If TeamQty = 33 Or TeamQty = 34 Then
                LosingSideCellNumber = 199  '  Feed to Match 29
            Else
                If TeamQty >= 35 And TeamQty <= 64 Then
                    LosingSideCellNumber = 175  '  Feed to Match 20
                Else
                    If TextBox1.Text = "" Or TextBox2.Text = "" Then '  We have a Team Name that needs to go to the end of the tournament
                        LosingSideCellNumber = 200    '  Feed to Match 30
                    Else
                        LosingSideCellNumber = 177    '  Feed to Match 23
                    End If
                End If
            End If
            Call CheckMatchDetails()
            View3()
            ' MATCH 57 ----------------------------------------------------------------------------------
        ElseIf View = 4 Then
            Team1 = aStr(89)
            Team2 = aStr(90)
            Team3 = aStr(109)
            CellNumber = 109
            BoardNumber = 54
            TeamNumber(1) = TeamFollowing(89)
            TeamNumber(2) = TeamFollowing(90)
            TeamNumber(3) = TeamFollowing(CellNumber)
            '-----------------------------------------------  'Logic for the Losing Side
            If TeamQty >= 33 And TeamQty <= 36 Then
                LosingSideCellNumber = 195  '  Feed to Match 25
            Else
                If TeamQty >= 37 And TeamQty <= 64 Then
                    LosingSideCellNumber = 167  '  Feed to Match 18
                Else
                    If TextBox1.Text = "" Or TextBox2.Text = "" Then '  We have a Team Name that needs to go to the end of the tournament
                        LosingSideCellNumber = 204    '  Feed to Match 30
                    Else
                        LosingSideCellNumber = 185    '  Feed to Match 22
                    End If
                End If
            End If
            Call CheckMatchDetails()
            View4()
            ' Final ---------------------------------------------------------------------------------------------------
        ElseIf View = 5 Then  '  Final
            Team1 = aStr(113)
            Team2 = aStr(114)
            Team3 = aStr(121)
            CellNumber = 121
            BoardNumber = 15
            TeamNumber(1) = TeamFollowing(113)
            TeamNumber(2) = TeamFollowing(114)
            TeamNumber(3) = TeamFollowing(CellNumber)
            '-----------------------------------------------  'Logic for the Losing Side
            If TeamQty >= 33 And TeamQty <= 64 Then
                LosingSideCellNumber = 238  '  Feed to Match 29
            Else
                LosingSideCellNumber = 232  '  Feed to Match 29
            End If
            If TeamQty = 9 Then LosingSideCellNumber = 241
            ' Taken together: up to 32 entrants shows the payout for any pay-down but "No". From
            ' 33 to 64 it shows only for "FiveEight" or "NineSixteen", and above 64 these lines
            ' never set it.
            If TeamQty <= 32 And PayDownTo <> "No" Then
                ShowPayout = "Yes"
            End If
            If TeamQty <= 64 And PayDownTo = "FiveEight" Then
                ShowPayout = "Yes"
            End If
            If TeamQty <= 64 And PayDownTo = "NineSixteen" Then
                ShowPayout = "Yes"
            End If
            Call CheckMatchDetails()
            ViewFinal()
        End If
        Exit Sub

    End Sub

    Private Sub LabelMatch10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch10.Click
        If SeedingStyle = "*" Then
            Dim Response As Integer = MessageBox.Show("This Tournament has not been seeded" & vbLf & "Are you sure you want to do this?", "Are You Sure?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If Response = DialogResult.No Then
                Exit Sub
            End If
        End If

        If TextBox19.Text = "" Or TextBox20.Text = "" Then
            ImMissingNames()
            Exit Sub
        End If
        ReturnTo = "WinningSide"

        ' Match 10 ---------------------------------------------------------------------------------------------
        If View = 1 Then
            Team1 = aStr(67)
            Team2 = aStr(68)
            Team3 = aStr(98)
            CellNumber = 98
            BoardNumber = 10
            TeamNumber(1) = TeamFollowing(67)
            TeamNumber(2) = TeamFollowing(68)
            TeamNumber(3) = TeamFollowing(CellNumber)
            '-----------------------------------------------  'Logic for the Losing Side
            If TeamQty = 5 Or TeamQty = 6 Or TeamQty = 8 Or TeamQty = 9 Then
                LosingSideCellNumber = 161  '  Feed to Match 9
            Else
                If TeamQty = 7 Then
                    LosingSideCellNumber = 131  '  Feed to Match 14
                Else
                    If TeamQty = 10 Then
                        LosingSideCellNumber = 160  '  Feed to Match 16
                    Else
                        If TeamQty = 11 Then
                            LosingSideCellNumber = 194  '  Feed to Match 13
                        Else
                            If TeamQty = 12 Or TeamQty = 13 Or TeamQty = 14 Then
                                LosingSideCellNumber = 163  '  Feed to Match 12
                            Else
                                If TeamQty = 15 Or TeamQty = 16 Then
                                    LosingSideCellNumber = 165  '  Feed to Match 15
                                Else
                                    If TeamQty = 19 Or TeamQty = 20 Then
                                        LosingSideCellNumber = 173  '  Feed to Match 16
                                    Else
                                        If TeamQty = 21 Then
                                            LosingSideCellNumber = 198  '  Feed to Match 28
                                        Else
                                            If TeamQty >= 22 And TeamQty <= 32 Then
                                                LosingSideCellNumber = 173  '  Feed to Match 20
                                            Else
                                                ' Above 32 entrants, 33 to 41 go to 206 and 42 to 65
                                                ' go to 189.
                                                If TeamQty >= 33 And TeamQty <= 41 Then
                                                    LosingSideCellNumber = 206  '  Feed to 32
                                                Else
                                                    ' This range runs to 65, so 65 entrants take cell
                                                    ' 189 instead of the name test.
                                                    If TeamQty >= 42 And TeamQty <= 65 Then
                                                        LosingSideCellNumber = 189  '  Feed to 31
                                                    Else
                                                        If TextBox7.Text = "" Or TextBox8.Text = "" Then '  We have a Team Name that needs to go to the end of the tournament
                                                            LosingSideCellNumber = 193   '  Feed to Match 18
                                                        Else
                                                            LosingSideCellNumber = 163  '  Feed to Match 12
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            ' This uses the same payout rule as Match 9 on this screen: up to 8 entrants for any
            ' pay-down but "No", and up to 16 only for "FiveEight".
            If TeamQty <= 8 And PayDownTo <> "No" Then
                ShowPayout = "Yes"
            End If
            If TeamQty <= 16 And PayDownTo = "FiveEight" Then
                ShowPayout = "Yes"
            End If
            Call CheckMatchDetails()
            View1()
            ' Match 26 --------------------------------------------------------------------------------------
        ElseIf View = 2 Then
            Team1 = aStr(75)
            Team2 = aStr(76)
            Team3 = aStr(102)
            CellNumber = 102
            BoardNumber = 25
            TeamNumber(1) = TeamFollowing(75)
            TeamNumber(2) = TeamFollowing(76)
            TeamNumber(3) = TeamFollowing(CellNumber)
            '-----------------------------------------------  'Logic for the Losing Side
            If TeamQty = 19 Or TeamQty = 20 Then
                LosingSideCellNumber = 165  '  Feed to Match 15
            Else
                If TeamQty = 21 Or TeamQty = 22 Then
                    LosingSideCellNumber = 194  '  Feed to Match 13
                Else
                    If TeamQty >= 23 And TeamQty <= 32 Then
                        LosingSideCellNumber = 165  '  Feed to Match 15
                    Else
                        If TeamQty >= 33 And TeamQty <= 47 Then
                            LosingSideCellNumber = 202  '  Feed to 31
                        Else
                            If TeamQty >= 48 And TeamQty <= 64 Then
                                LosingSideCellNumber = 181  '  Feed to Match 27
                            Else
                                ' For Match 26, counts below 19 or above 64 use this
                                ' TextBox7/TextBox8 test.
                                If TextBox7.Text = "" Or TextBox8.Text = "" Then '  We have a Team Name that needs to go to the end of the tournament
                                    LosingSideCellNumber = 197   '  Feed to Match 26
                                Else
                                    LosingSideCellNumber = 171  '  Feed to Match 19
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            Call CheckMatchDetails()
            View2()
            ' MATCH 42 -------------------------------------------------------------------------------------
        ElseIf View = 3 Then
            Team1 = aStr(83)
            Team2 = aStr(84)
            Team3 = aStr(106)
            CellNumber = 106
            BoardNumber = 40
            TeamNumber(1) = TeamFollowing(83)
            TeamNumber(2) = TeamFollowing(84)
            TeamNumber(3) = TeamFollowing(CellNumber)
            '-----------------------------------------------  'Logic for the Losing Side
            If TeamQty >= 33 And TeamQty <= 42 Then
                LosingSideCellNumber = 198  '  Feed to Match 28
            Else
                If TeamQty >= 43 And TeamQty <= 64 Then
                    LosingSideCellNumber = 173  '  Feed to Match 20
                Else
                    If TextBox7.Text = "" Or TextBox8.Text = "" Then '  We have a Team Name that needs to go to the end of the tournament
                        LosingSideCellNumber = 201    '  Feed to Match 31
                    Else
                        LosingSideCellNumber = 179    '  Feed to Match 24
                    End If
                End If
            End If
            Call CheckMatchDetails()
            View3()
            ' MATCH 58 ---------------------------------------------------------------------------------------------
        ElseIf View = 4 Then
            Team1 = aStr(91)
            Team2 = aStr(92)
            Team3 = aStr(110)
            CellNumber = 110
            BoardNumber = 55
            TeamNumber(1) = TeamFollowing(91)
            TeamNumber(2) = TeamFollowing(92)
            TeamNumber(3) = TeamFollowing(CellNumber)
            '-----------------------------------------------  'Logic for the Losing Side
            ' Outside 33 to 64 entrants, the TextBox7/TextBox8 test decides: an empty box gives
            ' 205, otherwise 187, except that 24 to 31 entrants with an empty box take 187.
            If TeamQty >= 24 And TeamQty <= 31 And (TextBox7.Text = "" Or TextBox8.Text = "") Then  '  We have a Team Name that needs to go to the end of the tournament
                LosingSideCellNumber = 187    '  Feed to Match 19
            ElseIf TeamQty >= 33 And TeamQty <= 44 Then
                LosingSideCellNumber = 194  '  Feed to Match 13
            Else
                If TeamQty >= 45 And TeamQty <= 64 Then
                    LosingSideCellNumber = 165  '  Feed to Match 15
                Else
                    If TextBox7.Text = "" Or TextBox8.Text = "" Then '  We have a Team Name that needs to go to the end of the tournament
                        LosingSideCellNumber = 205    '  Feed to Match 32
                    Else
                        LosingSideCellNumber = 187    '  Feed to Match 19
                    End If
                End If
            End If
            Call CheckMatchDetails()
            View4()
            ' Final ------------------------------------------------------------------------------------------------------
        ElseIf View = 5 Then  '  Final
            Team1 = aStr(115)
            Team2 = aStr(116)
            Team3 = aStr(122)
            CellNumber = 122
            BoardNumber = 30
            TeamNumber(1) = TeamFollowing(115)
            TeamNumber(2) = TeamFollowing(116)
            TeamNumber(3) = TeamFollowing(CellNumber)
            '-----------------------------------------------  'Logic for the Losing Side
            LosingSideCellNumber = 234  '  Feed to Match 29
            If TeamQty >= 33 And TeamQty <= 64 Then
                LosingSideCellNumber = 236  '  Feed to Match 31 from Final Screen
            End If
            ' The payout tests match the Match 9 final: up to 32 entrants for any pay-down but
            ' "No", and up to 64 for "FiveEight" or "NineSixteen".
            If TeamQty <= 32 And PayDownTo <> "No" Then
                ShowPayout = "Yes"
            End If
            If TeamQty <= 64 And PayDownTo = "FiveEight" Then
                ShowPayout = "Yes"
            End If
            If TeamQty <= 64 And PayDownTo = "NineSixteen" Then
                ShowPayout = "Yes"
            End If
            Call CheckMatchDetails()
            ViewFinal()
        End If
        Exit Sub

    End Sub

End Class
