' Estimates how long a tournament will take and shows the result in two labels on the form.
' EstimatedTime turns the game format and match format into OneMatch by multiplying or adding
' per-game times, then hands off to FigureEstimatedTime. That method picks a round count from
' TeamQty and the elimination type in dlString, multiplies OneMatch by it, divides by 60 and
' writes the figure as hours. The two methods share form fields instead of parameters, so
' GameFormat, MatchFormat, the per-game times, TeamQty and dlString must hold their values before
' EstimatedTime is called.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' Each branch below sets OneMatch and calls FigureEstimatedTime, which rewrites both labels.
    ''' Only a combination that matches no branch falls through to the "Unknown" text at the end.
    ''' </summary>
    Public Sub EstimatedTime()

        'Clear labels
        LabelEstimated.Text = ""
        ' Clearing here matters when FigureEstimatedTime matches no team count, because it then
        ' leaves LabelEstimatedTime untouched and the label stays empty instead of showing an
        ' older estimate.
        LabelEstimatedTime.Text = ""

        'Test game and match formats to find which time to use
        NameTest1 = GameFormat
        ' A series is timed at its longest possible length, so "Best 2 out of 3" multiplies the
        ' single-game time by 3. For example, if time301 were 15, OneMatch would be 45. This first
        ' test ignores case through String.Compare.
        If String.Compare(NameTest1, "301", True) = 0 And MatchFormat = "Best 2 out of 3" Then
            OneMatch = time301 * 3
            FigureEstimatedTime()
            Return
        End If
        ' These numeric formats are matched with plain equality, so any match format other than
        ' the three exact strings drops through to "Unknown".
        If GameFormat = "301" And MatchFormat = "Best 3 out of 5" Then
            OneMatch = time301 * 5
            FigureEstimatedTime()
            Return
        End If
        If GameFormat = "301" And MatchFormat = "Best 4 out of 7" Then
            OneMatch = time301 * 7
            FigureEstimatedTime()
            Return
        End If
        If GameFormat = "401" And MatchFormat = "Best 2 out of 3" Then
            OneMatch = time401 * 3
            FigureEstimatedTime()
            Return
        End If
        If GameFormat = "401" And MatchFormat = "Best 3 out of 5" Then
            OneMatch = time401 * 5
            FigureEstimatedTime()
            Return
        End If
        If GameFormat = "401" And MatchFormat = "Best 4 out of 7" Then
            OneMatch = time401 * 7
            FigureEstimatedTime()
            Return
        End If
        If GameFormat = "501" And MatchFormat = "Best 2 out of 3" Then
            OneMatch = time501 * 3
            FigureEstimatedTime()
            Return
        End If
        If GameFormat = "501" And MatchFormat = "Best 3 out of 5" Then
            OneMatch = time501 * 5
            FigureEstimatedTime()
            Return
        End If
        If GameFormat = "501" And MatchFormat = "Best 4 out of 7" Then
            OneMatch = time501 * 7
            FigureEstimatedTime()
            Return
        End If
        If GameFormat = "601" And MatchFormat = "Best 2 out of 3" Then
            OneMatch = time601 * 3
            FigureEstimatedTime()
            Return
        End If
        If GameFormat = "601" And MatchFormat = "Best 3 out of 5" Then
            OneMatch = time601 * 5
            FigureEstimatedTime()
            Return
        End If
        If GameFormat = "601" And MatchFormat = "Best 4 out of 7" Then
            OneMatch = time601 * 7
            FigureEstimatedTime()
            Return
        End If
        If GameFormat = "701" And MatchFormat = "Best 2 out of 3" Then
            OneMatch = time701 * 3
            FigureEstimatedTime()
            Return
        End If
        If GameFormat = "701" And MatchFormat = "Best 3 out of 5" Then
            OneMatch = time701 * 5
            FigureEstimatedTime()
            Return
        End If
        If GameFormat = "701" And MatchFormat = "Best 4 out of 7" Then
            OneMatch = time701 * 7
            FigureEstimatedTime()
            Return
        End If
        If GameFormat = "801" And MatchFormat = "Best 2 out of 3" Then
            OneMatch = time801 * 3
            FigureEstimatedTime()
            Return
        End If
        If GameFormat = "801" And MatchFormat = "Best 3 out of 5" Then
            OneMatch = time801 * 5
            FigureEstimatedTime()
            Return
        End If
        If GameFormat = "801" And MatchFormat = "Best 4 out of 7" Then
            OneMatch = time801 * 7
            FigureEstimatedTime()
            Return
        End If
        ' Cricket names go through String.Compare with ignoreCase True, so "cricket" or "CRICKET"
        ' in GameFormat still matches.
        If String.Compare(NameTest1, "Cricket", True) = 0 And MatchFormat = "Best 2 out of 3" Then
            OneMatch = timeCricket * 3
            FigureEstimatedTime()
            Return
        End If
        If String.Compare(NameTest1, "Cricket", True) = 0 And MatchFormat = "Best 3 out of 5" Then
            OneMatch = timeCricket * 5
            FigureEstimatedTime()
            Return
        End If
        If String.Compare(NameTest1, "Cricket", True) = 0 And MatchFormat = "Best 4 out of 7" Then
            OneMatch = timeCricket * 7
            FigureEstimatedTime()
            Return
        End If
        ' "Cricket to 12" is a separate string from "Cricket", and an exact comparison cannot
        ' match both, so the order of these two groups does not affect the result.
        If String.Compare(NameTest1, "Cricket to 12", True) = 0 And MatchFormat = "Best 2 out of 3" Then
            OneMatch = timeCricketTo12 * 3
            FigureEstimatedTime()
            Return
        End If
        If String.Compare(NameTest1, "Cricket to 12", True) = 0 And MatchFormat = "Best 3 out of 5" Then
            OneMatch = timeCricketTo12 * 5
            FigureEstimatedTime()
            Return
        End If
        If String.Compare(NameTest1, "Cricket to 12", True) = 0 And MatchFormat = "Best 4 out of 7" Then
            OneMatch = timeCricketTo12 * 7
            FigureEstimatedTime()
            Return
        End If
        ' Mixed formats are timed as the sum of three separate games rather than one time
        ' multiplied. For example, with time501 = 20 and timeCricket = 15, OneMatch is 20 + 15 +
        ' 20 = 55. Only "Best 2 out of 3" is handled for these formats, and any other match format
        ' reaches "Unknown".
        If String.Compare(NameTest1, "501/Cricket/Choice", True) = 0 And MatchFormat = "Best 2 out of 3" Then
            OneMatch = time501 + timeCricket + time501
            FigureEstimatedTime()
            Return
        End If
        If String.Compare(NameTest1, "501/Cricket to 12/Choice", True) = 0 And MatchFormat = "Best 2 out of 3" Then
            OneMatch = time501 + timeCricketTo12 + timeCricketTo12
            FigureEstimatedTime()
            Return
        End If
        If String.Compare(NameTest1, "601/Cricket/Choice", True) = 0 And MatchFormat = "Best 2 out of 3" Then
            OneMatch = time601 + timeCricket + time601
            FigureEstimatedTime()
            Return
        End If
        If String.Compare(NameTest1, "601/Cricket to 12/Choice", True) = 0 And MatchFormat = "Best 2 out of 3" Then
            OneMatch = time601 + timeCricketTo12 + timeCricketTo12
            FigureEstimatedTime()
            Return
        End If
        If String.Compare(NameTest1, "701/Cricket/Choice", True) = 0 And MatchFormat = "Best 2 out of 3" Then
            OneMatch = time701 + timeCricket + time701
            FigureEstimatedTime()
            Return
        End If
        If String.Compare(NameTest1, "701/Cricket to 12/Choice", True) = 0 And MatchFormat = "Best 2 out of 3" Then
            OneMatch = time701 + timeCricketTo12 + timeCricketTo12
            FigureEstimatedTime()
            Return
        End If
        If String.Compare(NameTest1, "801/Cricket/Choice", True) = 0 And MatchFormat = "Best 2 out of 3" Then
            OneMatch = time801 + timeCricket + time801
            FigureEstimatedTime()
            Return
        End If
        If String.Compare(NameTest1, "801/Cricket to 12/Choice", True) = 0 And MatchFormat = "Best 2 out of 3" Then
            OneMatch = time801 + timeCricketTo12 + time801
            FigureEstimatedTime()
            Return
        End If
        ' This is the fallback for unmatched combinations. It builds the same heading that
        ' FigureEstimatedTime writes, but no time is computed.
        LabelEstimated.Text = "Estimated time to play" + vbLf + "this " + MatchFormat + vbLf + GameFormat + vbLf + "Tournament is"
        LabelEstimatedTime.Text = "Unknown"
        Return

    End Sub

    ''' <summary>
    ''' OneMatch must already hold the match time, which EstimatedTime sets. Tests run in order and
    ''' stop at the first match, so the earlier range wins where two ranges overlap.
    ''' </summary>
    Public Sub FigureEstimatedTime()

        ' The heading is written before the team count is checked, so it still appears when no
        ' round count applies.
        LabelEstimated.Text = "Estimated time to play" + vbLf + "this " + MatchFormat + vbLf + GameFormat + vbLf + "Tournament is"

        ' With two teams there is a single match whatever dlString holds, so the elimination type
        ' is not checked here.
        If TeamQty = 2 Then
            ' "{0:n1}" gives one decimal place with group separators. For example, OneMatch = 45
            ' becomes 45 / 60 = "0.8".
            TimeToPlay = String.Format("{0:n1}", CDbl(OneMatch) / 60)
            LabelEstimatedTime.Text = "1 Round:" + vbLf + TimeToPlay + " Hours"
            Return
        End If

        If TeamQty = 3 And dlString = "Single Elimination" Then
            ' TimeToPlay is reused: it first holds the total for all rounds, then the formatted
            ' hours text.
            TimeToPlay = OneMatch * 2
            ' For example, OneMatch = 45 over 2 rounds gives 90, and 90 / 60 shows "1.5 Hours".
            TimeToPlay = String.Format("{0:n1}", CDbl(TimeToPlay) / 60)
            LabelEstimatedTime.Text = "2 Rounds:" + vbLf + TimeToPlay + " Hours"
            Return
        End If

        ' A double-elimination branch always uses twice the rounds of the single-elimination
        ' branch for the same team range.
        If TeamQty = 3 And dlString = "Double Elimination" Then
            TimeToPlay = OneMatch * 4
            TimeToPlay = String.Format("{0:n1}", CDbl(TimeToPlay) / 60)
            LabelEstimatedTime.Text = "4 Rounds:" + vbLf + TimeToPlay + " Hours"
            Return
        End If

        If TeamQty = 4 And dlString = "Single Elimination" Then
            TimeToPlay = OneMatch * 2
            TimeToPlay = String.Format("{0:n1}", CDbl(TimeToPlay) / 60)
            LabelEstimatedTime.Text = "2 Rounds:" + vbLf + TimeToPlay + " Hours"
            Return
        End If

        If TeamQty = 4 And dlString = "Double Elimination" Then
            TimeToPlay = OneMatch * 4
            TimeToPlay = String.Format("{0:n1}", CDbl(TimeToPlay) / 60)
            LabelEstimatedTime.Text = "4 Rounds:" + vbLf + TimeToPlay + " Hours"
            Return
        End If

        ' Single-elimination rounds here are the smallest power-of-two count that covers the
        ' teams: 5 to 8 teams give 3, 9 to 16 give 4, 17 to 32 give 5, and 33 to 64 give 6.
        If TeamQty >= 5 And TeamQty <= 8 And dlString = "Single Elimination" Then
            TimeToPlay = OneMatch * 3
            TimeToPlay = String.Format("{0:n1}", CDbl(TimeToPlay) / 60)
            LabelEstimatedTime.Text = "3 Rounds:" + vbLf + TimeToPlay + " Hours"
            Return
        End If

        If TeamQty >= 5 And TeamQty <= 8 And dlString = "Double Elimination" Then
            TimeToPlay = OneMatch * 6
            TimeToPlay = String.Format("{0:n1}", CDbl(TimeToPlay) / 60)
            LabelEstimatedTime.Text = "6 Rounds:" + vbLf + TimeToPlay + " Hours"
            Return
        End If

        If TeamQty >= 9 And TeamQty <= 16 And dlString = "Single Elimination" Then
            TimeToPlay = OneMatch * 4
            TimeToPlay = String.Format("{0:n1}", CDbl(TimeToPlay) / 60)
            LabelEstimatedTime.Text = "4 Rounds:" + vbLf + TimeToPlay + " Hours"
            Return
        End If

        If TeamQty >= 9 And TeamQty <= 16 And dlString = "Double Elimination" Then
            TimeToPlay = OneMatch * 8
            TimeToPlay = String.Format("{0:n1}", CDbl(TimeToPlay) / 60)
            LabelEstimatedTime.Text = "8 Rounds:" + vbLf + TimeToPlay + " Hours"
            Return
        End If

        ' A TeamQty of 32 satisfies this range and also the next one. Because this test comes
        ' first, 32 teams get 5 rounds.
        If TeamQty >= 17 And TeamQty <= 32 And dlString = "Single Elimination" Then
            TimeToPlay = OneMatch * 5
            TimeToPlay = String.Format("{0:n1}", CDbl(TimeToPlay) / 60)
            LabelEstimatedTime.Text = "5 Rounds:" + vbLf + TimeToPlay + " Hours"
            Return
        End If

        If TeamQty >= 17 And TeamQty <= 32 And dlString = "Double Elimination" Then
            TimeToPlay = OneMatch * 10
            TimeToPlay = String.Format("{0:n1}", CDbl(TimeToPlay) / 60)
            LabelEstimatedTime.Text = "10 Rounds:" + vbLf + TimeToPlay + " Hours"
            Return
        End If

        ' Any TeamQty below 2 or above 64, or any dlString other than the two exact strings,
        ' matches no branch. In that case the method returns with only the heading set.
        If TeamQty >= 32 And TeamQty <= 64 And dlString = "Single Elimination" Then
            TimeToPlay = OneMatch * 6
            TimeToPlay = String.Format("{0:n1}", CDbl(TimeToPlay) / 60)
            LabelEstimatedTime.Text = "6 Rounds:" + vbLf + TimeToPlay + " Hours"
            Return
        End If

        ' For example, 40 teams in double elimination with OneMatch = 45 gives 45 × 12 = 540
        ' minutes, which shows as "9.0 Hours".
        If TeamQty >= 32 And TeamQty <= 64 And dlString = "Double Elimination" Then
            TimeToPlay = OneMatch * 12
            TimeToPlay = String.Format("{0:n1}", CDbl(TimeToPlay) / 60)
            LabelEstimatedTime.Text = "12 Rounds:" + vbLf + TimeToPlay + " Hours"
            Return
        End If

    End Sub

End Class
