' Switches the bracket display to the double-elimination grand-finals view. The one method sets
' the view code, blanks every round, arrow and game label and all 31 text boxes, then refills only
' what this view uses: TextBox29 and TextBox30 take aStr entries at slots picked by the TeamQty
' range, with those slots kept in x and y, and TextBox31 takes aStr(253). Board, start and finish
' times for game 126 go into the fifteenth row of game labels. Because everything is blanked
' first, no text from an earlier view survives into this one.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region " Viewing All (Eim) Winner's Bracket's  Code"
    Public Sub ViewGrandFinals()

        ' View is set to 6 first, so the shared View field marks the grand-finals layout before
        ' any control text changes.
        View = 6

        LabelArrow1.Text = ""
        LabelArrow2.Text = ""
        LabelArrow3.Text = ""
        LabelArrow4.Text = ""
        LabelArrowFinals.Text = ""
        ' Only the grand-finals arrow and the fourth round heading stay filled; the other arrow
        ' and round labels are blanked.
        LabelArrowGrandFinals.Text = "-->"


        LabelWinner1.Text = ""
        LabelWinner2.Text = ""
        LabelWinner3.Text = ""
        LabelWinner4.Text = "Grand Playoff"
        LabelWinner5.Text = ""

        LabelRound1.Text = ""
        LabelRound2.Text = ""
        LabelRound3.Text = ""
        LabelRound4.Text = "Final"
        LabelRound5.Text = ""

        LabelWinningSideWinner.Text = "Winning Side Winner"
        LabelLosingSideWinner.Text = "Losing Side Winner"
        LabelWinner.Text = "Tournament Winner"
        LabelElimView.Text = "You're Viewing the Double Elimination Grand Finals"

        ClearViewBoxColor()

        ' All 31 boxes are cleared here, even the three refilled below, so a TeamQty that matches
        ' no branch leaves TextBox29 and TextBox30 empty.
        TextBox1.Text = ""
        TextBox2.Text = ""

        TextBox3.Text = ""
        TextBox4.Text = ""


        TextBox5.Text = ""

        TextBox6.Text = ""

        TextBox7.Text = ""
        TextBox8.Text = ""
        TextBox9.Text = ""
        TextBox10.Text = ""


        TextBox11.Text = ""
        TextBox12.Text = ""
        TextBox13.Text = ""
        TextBox14.Text = ""
        TextBox15.Text = ""

        TextBox16.Text = ""
        TextBox17.Text = ""
        TextBox18.Text = ""


        TextBox19.Text = ""
        TextBox20.Text = ""
        TextBox21.Text = ""
        TextBox22.Text = ""


        TextBox23.Text = ""
        TextBox24.Text = ""


        TextBox25.Text = ""
        TextBox26.Text = ""

        TextBox27.Text = ""

        TextBox28.Text = ""

        TextBox29.Text = ""
        TextBox30.Text = ""

        TextBox31.Text = ""

        LabelBoard1.Text = ""
        LabelBoard2.Text = ""
        LabelBoard3.Text = ""
        LabelBoard4.Text = ""
        LabelBoard5.Text = ""
        LabelBoard6.Text = ""
        LabelBoard7.Text = ""
        LabelBoard8.Text = ""
        LabelBoard9.Text = ""
        LabelBoard10.Text = ""
        LabelBoard11.Text = ""
        LabelBoard12.Text = ""
        LabelBoard13.Text = ""
        LabelBoard14.Text = ""
        LabelBoard15.Text = ""

        LabelTime1.Text = ""
        LabelTime2.Text = ""
        LabelTime3.Text = ""
        LabelTime4.Text = ""
        LabelTime5.Text = ""
        LabelTime6.Text = ""
        LabelTime7.Text = ""
        LabelTime8.Text = ""
        LabelTime9.Text = ""
        LabelTime10.Text = ""
        LabelTime11.Text = ""
        LabelTime12.Text = ""
        LabelTime13.Text = ""
        LabelTime14.Text = ""
        LabelTime15.Text = ""

        LabelFinish1.Text = ""
        LabelFinish2.Text = ""
        LabelFinish3.Text = ""
        LabelFinish4.Text = ""
        LabelFinish5.Text = ""
        LabelFinish6.Text = ""
        LabelFinish7.Text = ""
        LabelFinish8.Text = ""
        LabelFinish9.Text = ""
        LabelFinish10.Text = ""
        LabelFinish11.Text = ""
        LabelFinish12.Text = ""
        LabelFinish13.Text = ""
        LabelFinish14.Text = ""
        LabelFinish15.Text = ""

        LabelGame1.Text = ""
        LabelGame2.Text = ""
        LabelGame3.Text = ""
        LabelGame4.Text = ""
        LabelGame5.Text = ""
        LabelGame6.Text = ""
        LabelGame7.Text = ""
        LabelGame8.Text = ""
        LabelGame9.Text = ""
        LabelGame10.Text = ""
        LabelGame11.Text = ""
        LabelGame12.Text = ""
        LabelGame13.Text = ""
        LabelGame14.Text = ""
        LabelGame15.Text = ""

        ' The first match wins, so the order of the tests matters. This branch also takes a
        ' TeamQty of zero or less. TeamQty 5 and 7 both read slots 113 and 208, and 6 and 8 both
        ' read 113 and 224.
        If TeamQty <= 4 Then
            TextBox29.Text = aStr(97)


            ' x and y are set to the same indices just read, so they hold which aStr slots fill
            ' TextBox29 and TextBox30.
            x = 97
            TextBox30.Text = aStr(192)
            y = 192

        ElseIf TeamQty = 5 Then
            TextBox29.Text = aStr(113)


            x = 113
            TextBox30.Text = aStr(208)
            y = 208

        ElseIf TeamQty = 6 Then
            TextBox29.Text = aStr(113)


            x = 113
            TextBox30.Text = aStr(224)
            y = 224


        ElseIf TeamQty = 7 Then
            TextBox29.Text = aStr(113)


            x = 113
            TextBox30.Text = aStr(208)
            y = 208

        ElseIf TeamQty = 8 Then
            TextBox29.Text = aStr(113)


            x = 113
            TextBox30.Text = aStr(224)
            y = 224

        ElseIf TeamQty = 9 Then
            TextBox29.Text = aStr(121)


            x = 121
            TextBox30.Text = aStr(245)
            y = 245

        ElseIf TeamQty <= 16 Then
            TextBox29.Text = aStr(121)


            x = 121
            TextBox30.Text = aStr(240)
            y = 240

        ElseIf TeamQty <= 32 Then
            TextBox29.Text = aStr(125)


            x = 125
            TextBox30.Text = aStr(248)
            y = 248

        ElseIf TeamQty <= 64 Then
            TextBox29.Text = aStr(127)


            x = 127
            TextBox30.Text = aStr(252)
            y = 252


        End If

        ' TextBox31 reads slot 253 whatever the team count, unlike the two boxes above.
        TextBox31.Text = aStr(253)

        ' Index 126 is also the text shown in LabelGame15, so the board, start and finish labels
        ' in row 15 describe that game.
        LabelBoard15.Text = "Bd " & Board(126)
        LabelTime15.Text = StartTime(126)
        LabelFinish15.Text = EndTime(126)
        LabelGame15.Text = "126"


    End Sub

#End Region

End Class
