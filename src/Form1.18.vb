' Writes the winners' side of a tournament bracket as fixed-column text to
' C:\darts\PrintPlayers.tmt, then sets the print font, margins and lines per page and calls
' PrintRoutine. Player names come from the aStr slots. Each page shows 16 opening entries and the
' later rounds they feed, and rp, set from TeamQty, is how many pages the GoTo loop prints. With
' two or four pages a playoff round joins the page winners. With "Double Elimination" a grand
' playoff then sets the winners' side champion against the losers' side champion. Every line is
' built in prStr by appending spaces up to a target length, so names and connectors land in fixed
' columns.
Option Strict Off
Option Explicit On 
Imports System.IO
Imports System
Imports System.Drawing
Imports System.Drawing.Printing
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub MenuItemPrintWinningSide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemPrintWinningSide.Click
        ' Only an IOException is caught, which includes a missing C:\darts folder; any other
        ' exception from FileOpen reaches the caller. On failure the message is shown and nothing
        ' is written or printed.
        Dim ex As System.IO.IOException
        Try
            ' File number 1 stays open for every PrintLine below and is closed only after the
            ' notes are written.
            FileOpen(1, "C:\darts\PrintPlayers.tmt", OpenMode.Output)
        Catch ex
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try

        ' cStrg is the 19-dash underline under each name, and dStr is the 6-character joint that
        ' starts a connector into the next round.
        cStrg = "-------------------"
        dStr = ")====="
        ' t counts pages from 1 and also gates the header, which only page 1 gets.
        t = 1

        ' These are the base offsets into aStr for each round on the current page. The opening
        ' round starts at slot 1, the second round at 65, the third at 97, the fourth at 113 and
        ' the page winner at 121.
        r1 = 0
        r2 = 64
        r3 = 96
        r4 = 112
        r5 = 120
        r6 = 124
        r7 = 126

        ' rp is the number of 16-entry pages. Up to 16 teams gives 1 page, up to 32 gives 2, and
        ' up to 64 gives 4. A count of 0 prints all 4.
        If TeamQty = 0 Then
            rp = 4
        ElseIf TeamQty <= 16 Then
            rp = 1
        ElseIf TeamQty <= 32 Then
            rp = 2
        ElseIf TeamQty <= 64 Then
            rp = 4
        End If

NextPrintRd:

300:
        ' Opening-round names start at column 1. Each later round sits 26 columns further right:
        ' the second round at 27, the third at 53 and the fourth at 79. The page winner follows ")
        ' " at column 100.
        prStr = aStr(r1 + 1)
        If t = 1 Then
            ' Each padding loop adds one space per pass and stops at the target length; the loops
            ' after a name that can reach the column stop at or past it. Names are never cut short.
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) = 55
            ' On page 1 the tournament name and date start at column 56, to the right of the
            ' bracket.
            prStr = prStr & TournamentName & "   " & TournamentDate
        End If
        PrintLine(1, prStr)

        prStr = cStrg
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 26
        prStr = prStr & aStr(r2 + 1)
        If t = 1 Then
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) = 55
            ' The team, seeding and elimination styles are shown as the labels' current text, on
            ' the second header line of page 1.
            prStr = prStr & LabelTeamStyle.Text & " - " & LabelSeedingStyle.Text & " - " & LabelEliminationStyle.Text
        End If
        PrintLine(1, prStr)

        ' Padding to 20 puts the joint at columns 21 to 26 and its dashes at 27 to 45, so the
        ' pair's winner, printed at column 27 on the line above, sits on the connector.
        prStr = aStr(r1 + 2)
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 20
        prStr = prStr & dStr & cStrg
        PrintLine(1, prStr)

        prStr = cStrg
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 46
        ' The ")" in column 47 is the vertical bar that links two second-round names to the
        ' third-round slot printed at column 53.
        prStr = prStr & ")"
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 52
        prStr = prStr & aStr(r3 + 1)

        PrintLine(1, prStr)

        prStr = aStr(r1 + 3)
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 46
        prStr = prStr & dStr & cStrg
        PrintLine(1, prStr)

        prStr = cStrg
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 26
        prStr = prStr & aStr(r2 + 2)
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 46
        prStr = prStr & ")"
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 72
        prStr = prStr & ")"
        PrintLine(1, prStr)

        prStr = aStr(r1 + 4)
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 20
        prStr = prStr & dStr & cStrg
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 72
        prStr = prStr & ")"
        PrintLine(1, prStr)

        prStr = cStrg
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 72
        prStr = prStr & ")"
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 78
        ' The fourth-round name begins at column 79, right after the ")" of the bar in column 73.
        prStr = prStr & aStr(r4 + 1)
        PrintLine(1, prStr)

        prStr = aStr(r1 + 5)
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 72
        prStr = prStr & dStr & cStrg
        PrintLine(1, prStr)

        prStr = cStrg
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 26
        prStr = prStr & aStr(r2 + 3)
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 72
        prStr = prStr & ")"
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 97
        prStr = prStr & ")"
        PrintLine(1, prStr)

        prStr = aStr(r1 + 6)
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 20
        prStr = prStr & dStr & cStrg

        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 72
        prStr = prStr & ")"

        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 97
        prStr = prStr & ")"
        PrintLine(1, prStr)

        prStr = cStrg
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 46
        prStr = prStr & ")"
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 52
        prStr = prStr & aStr(r3 + 2)

        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 72
        prStr = prStr & ")"

        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 97
        prStr = prStr & ")"
        PrintLine(1, prStr)

        prStr = aStr(r1 + 7)
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 46
        prStr = prStr & dStr & cStrg

        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 97
        prStr = prStr & ")"
        PrintLine(1, prStr)

        prStr = cStrg
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 26
        prStr = prStr & aStr(r2 + 4)
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 46
        prStr = prStr & ")"

        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 97
        prStr = prStr & ")"
        PrintLine(1, prStr)

        prStr = aStr(r1 + 8)
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 20
        prStr = prStr & dStr & cStrg

        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 97
        prStr = prStr & ")"
        PrintLine(1, prStr)

        prStr = cStrg
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 97
        ' aStr(r5 + 1) is this page's winner. Across four pages it takes slots 121 to 124, which
        ' the playoff round reads directly.
        prStr = prStr & ") " & aStr(r5 + 1)
        PrintLine(1, prStr)

        prStr = aStr(r1 + 9)
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 97
        prStr = prStr & ") " & cStrg
        PrintLine(1, prStr)

        prStr = cStrg
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 26
        prStr = prStr & aStr(r2 + 5)
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 97
        prStr = prStr & ") "

        ' Only a multi-page draw sends the page winner on, so only then is the arrow added.
        If rp > 1 Then
            PrintLine(1, prStr & "To Playoff Round >")
        Else
            PrintLine(1, prStr)
        End If

        prStr = aStr(r1 + 10)
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 20
        prStr = prStr & dStr & cStrg

        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 97
        prStr = prStr & ")"
        PrintLine(1, prStr)

        prStr = cStrg
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 46
        prStr = prStr & ")"
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 52
        prStr = prStr & aStr(r3 + 3)

        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 97
        prStr = prStr & ")"
        PrintLine(1, prStr)

        prStr = aStr(r1 + 11)
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 46
        prStr = prStr & dStr & cStrg

        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 97
        prStr = prStr & ")"
        PrintLine(1, prStr)

        prStr = cStrg
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 26
        prStr = prStr & aStr(r2 + 6)
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 46
        prStr = prStr & ")"

        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 72
        prStr = prStr & ")"

        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 97
        prStr = prStr & ")"
        PrintLine(1, prStr)

        prStr = aStr(r1 + 12)
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 20
        prStr = prStr & dStr & cStrg

        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 72
        prStr = prStr & ")"

        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 97
        prStr = prStr & ")"
        PrintLine(1, prStr)

        prStr = cStrg
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 72
        prStr = prStr & ")"
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 78
        prStr = prStr & aStr(r4 + 2)

        ' Here the loop stops at or past column 97 because the fourth-round name before it can
        ' already reach that column.
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) >= 97
        prStr = prStr & ")"
        PrintLine(1, prStr)

        prStr = aStr(r1 + 13)
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 72
        prStr = prStr & dStr & cStrg
        PrintLine(1, prStr)

        prStr = cStrg
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 26
        prStr = prStr & aStr(r2 + 7)
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 72
        prStr = prStr & ")"
        PrintLine(1, prStr)

        prStr = aStr(r1 + 14)
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 20
        prStr = prStr & dStr & cStrg
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 72
        prStr = prStr & ")"
        PrintLine(1, prStr)

        prStr = cStrg
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 46
        prStr = prStr & ")"
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 52
        prStr = prStr & aStr(r3 + 4)
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 72
        prStr = prStr & ")"
        PrintLine(1, prStr)

        prStr = aStr(r1 + 15)
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 46
        prStr = prStr & dStr & cStrg
        PrintLine(1, prStr)

        prStr = cStrg
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 26
        prStr = prStr & aStr(r2 + 8)
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 46
        prStr = prStr & ")"
        PrintLine(1, prStr)

        prStr = aStr(r1 + 16)
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 20
        prStr = prStr & dStr & cStrg
        PrintLine(1, prStr)

        prStr = cStrg
        PrintLine(1, prStr)


        ' With one page the page winner is the whole winners' side. Single elimination ends here,
        ' and double elimination skips the playoff round and goes straight to the grand playoff.
        If rp = 1 And dlString = "Single Elimination" Then
            GoTo EndPrint
        End If

        If rp = 1 And dlString = "Double Elimination" Then
            GoTo DblElim
        End If

        ' Each offset moves by the number of slots that round uses per page. Page 2 therefore
        ' reads slots 17–32, 73–80, 101–104, 115–116 and 122, and page 4 reads 49–64, 89–96,
        ' 109–112, 119–120 and 124.
        t = t + 1
        r1 = r1 + 16
        r2 = r2 + 8
        r3 = r3 + 4
        r4 = r4 + 2
        r5 = r5 + 1

        If t <= rp Then
            GoTo NextPrintRd
        End If

1160:   'Start the MAIN Final Round
        ' The heading text depends on the elimination style; only its wording and indent differ.
        If dlString = "Double Elimination" Then
            prStr = " "
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) = 27
            prStr = prStr & "Winners Side Playoff Round"

            PrintLine(1, prStr)
        Else
            prStr = " "
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) = 28
            prStr = prStr & "Playoff Round"

            PrintLine(1, prStr)
        End If

1170:   PrintLine(1, "")
        PrintLine(1, "")

        prStr = " "
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 14
        ' The page winners from slots 121 and 122 meet first. Their match result, slot 125, is
        ' printed at column 41, off the bar in column 35.
        prStr = prStr & aStr(121)

        PrintLine(1, prStr)

        prStr = " "
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 14
        prStr = prStr & cStrg

        PrintLine(1, prStr)

        prStr = " "
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 33
        prStr = prStr & ")"

        PrintLine(1, prStr)

        prStr = " "
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 33
        prStr = prStr & ")"
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 39
        prStr = prStr & aStr(125)

        PrintLine(1, prStr)

        prStr = " "
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 33
        prStr = prStr & dStr & cStrg

        PrintLine(1, prStr)

        prStr = " "
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 33
        prStr = prStr & ")"
        ' With four pages, a second bar at column 60 is started here. It runs down to meet the
        ' pairing of 123 and 124, so two pages leave it out.
        If rp <> 2 Then
            prStr = prStr & "                         )"
        End If

        PrintLine(1, prStr)

        prStr = " "
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 14
        prStr = prStr & aStr(122)
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) >= 33
        prStr = prStr & ")"
        If rp <> 2 Then
            prStr = prStr & "                         )"
        End If

        PrintLine(1, prStr)

        prStr = " "
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 14
        prStr = prStr & cStrg

        ' The underline below slot 122 is printed here only for two pages. For four pages the same
        ' prStr is extended with the column-60 bar and printed below, so the line still appears
        ' just once.
        If rp = 2 Then
            PrintLine(1, prStr)
        End If

        ' Two pages end the playoff at slot 125. Single elimination stops there, and double
        ' elimination moves on to the grand playoff.
        If rp = 2 And dlString = "Single Elimination" Then GoTo EndPrint
        If rp = 2 And dlString = "Double Elimination" Then GoTo DblElim

        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 59
        prStr = prStr & ")"

        PrintLine(1, prStr)

        prStr = " "
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 59
        prStr = prStr & ")"

        PrintLine(1, prStr)

        ' prStr is not reset, so this line repeats the ")" at column 60 and adds slot 127, the
        ' four-page playoff winner, at column 67.
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 65
        prStr = prStr & aStr(127)

        PrintLine(1, prStr)

        prStr = " "
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 59
        prStr = prStr & dStr & cStrg

        PrintLine(1, prStr)

        prStr = " "
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 59
        prStr = prStr & ")"

        PrintLine(1, prStr)

        prStr = " "
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 14
        ' The lower half mirrors the upper: slots 123 and 124 meet, and their result, slot 126, is
        ' printed at column 41.
        prStr = prStr & aStr(123)
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 59
        prStr = prStr & ")"

        PrintLine(1, prStr)

        prStr = " "
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 14
        prStr = prStr & cStrg

        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 59
        prStr = prStr & ")"

        PrintLine(1, prStr)

        prStr = " "
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 33
        prStr = prStr & ")                         )"

        PrintLine(1, prStr)

        prStr = " "
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 33
        prStr = prStr & ")"
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 39
        prStr = prStr & aStr(126)
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 59
        prStr = prStr & ")"

        PrintLine(1, prStr)

        prStr = " "
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 33
        prStr = prStr & dStr & cStrg

        PrintLine(1, prStr)

        prStr = " "
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 33
        prStr = prStr & ")"

        PrintLine(1, prStr)

        prStr = " "
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 14
        prStr = prStr & aStr(124)
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) >= 33
        prStr = prStr & ")"

        PrintLine(1, prStr)

        prStr = " "
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 14
        prStr = prStr & cStrg

        PrintLine(1, prStr)

        ' After the four-page playoff, single elimination is done. Any other value goes on to the
        ' grand playoff.
        If dlString = "Single Elimination" Then
            GoTo EndPrint
        End If
DblElim:
40:
        ' x is the slot holding the winners' side champion for this draw size, and y is the
        ' losers' side champion, at 2 * x - 2 but for 5 and 7 teams (208) and 9 teams (245). For
        ' example, up to 16 teams gives x = 121 and y = 240, and up to 64 gives x = 127 and y = 252.
        ' A count of 0 prints the full four pages, so it takes the slots of 64.
        If TeamQty = 0 Then
            x = 127
            y = 252
        ElseIf TeamQty <= 4 Then
            x = 97
            y = 192
        ElseIf TeamQty <= 8 Then
            x = 113
            y = 224
            If TeamQty = 5 Or TeamQty = 7 Then y = 208
        ElseIf TeamQty <= 16 Then
            x = 121
            y = 240
            If TeamQty = 9 Then y = 245
        ElseIf TeamQty <= 32 Then
            x = 125
            y = 248
        ElseIf TeamQty <= 64 Then
            x = 127
            y = 252
        Else
        End If

10:
        PrintLine(1, "")
        PrintLine(1, "")
        PrintLine(1, "")

        prStr = " "
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 6
        ' The grand playoff pairs aStr(x) with aStr(y), and its result is always read from slot
        ' 253 whatever the draw size.
        prStr = prStr & "GRAND PLAYOFF ROUND BETWEEN WINNING SIDE AND LOSING SIDE"
        PrintLine(1, prStr)

        PrintLine(1, "")

        prStr = " "
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 14
        prStr = prStr & aStr(x)
        PrintLine(1, prStr)

        prStr = " "
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 10
        prStr = prStr & "<<<<" & cStrg

        PrintLine(1, prStr)

        prStr = " "
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 11
        prStr = prStr & "From WINNERS Playoff  )"

        PrintLine(1, prStr)

        prStr = " "
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 33
        ' Slot 253 is printed at column 40, on the joint that starts at column 34.
        prStr = prStr & ")     " & aStr(253)

        PrintLine(1, prStr)

        prStr = " "
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 33
        prStr = prStr & dStr & cStrg

        PrintLine(1, prStr)

        prStr = " "
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 33
        prStr = prStr & ")"

        PrintLine(1, prStr)

        prStr = " "
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 14
        prStr = prStr & aStr(y)
        Do
            ' The loop stops at or past column 33 because the losers' side name can reach that
            ' column.
            prStr = prStr & " "
        Loop Until Len(prStr) >= 33
        prStr = prStr & ")"

        PrintLine(1, prStr)

        prStr = " "
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 10
        prStr = prStr & "<<<<" & cStrg

        PrintLine(1, prStr)

        prStr = " "
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 11
        prStr = prStr & "From LOSERS Playoff"

        PrintLine(1, prStr)
EndPrint:
1470:
        ' Every path ends here: one-page single elimination, the playoff round, and the grand
        ' playoff.
        PrintLine(1, "")
        PrintLine(1, "")
        PrintLine(1, "")

        ' t is reused as the index over the note lines cmString(1) to cmString(cm). A cm of 0 adds
        ' none.
        For t = 1 To cm
            PrintLine(1, cmString(t))
        Next t

        ' The file is closed before the print settings are made and PrintRoutine is called.
        FileClose(1)

        'Set up for actual print out to printer
        objPrintFont = New Font("Courier New", 7, FontStyle.Bold)
        LeftMargin = 20
        TopMargin = 20
        BottomMargin = 0
        ' At 64 lines per page, a 16-entry bracket page of about 33 lines is not split by a page
        ' break.
        LinesPerPage = 64
        PrintRoutine()

    End Sub
End Class
