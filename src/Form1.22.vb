' Writes the loser's side of an elimination bracket as fixed-width text lines to the file opened
' as number 1. It then sets a font, margins and page length and calls PrintRoutine. Every name
' comes from the shared aStr array at computed or fixed indices. Each row is laid out by padding
' the shared strings prStr and PrintString with spaces to exact character counts, so position in
' the line is the only thing that lines the bracket up. TeamQty decides how many bracket blocks
' are drawn. After the blocks come the loser's playoff rounds and the losing side final, except
' with a single block, where Losers16OrLessFinal is called and that part is skipped.
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic.ControlChars
Imports System.IO


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Produces the whole report in one pass. Its effects are the text written to the output file,
    ''' the print settings assigned at the end and the call to PrintRoutine.
    ''' </summary>
    Private Sub MenuItemPrintLosingSide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemPrintLosingSide.Click
        ' Only an IOException is caught here, and that includes a missing directory. The handler
        ' shows the message and leaves before any row is written or printed; any other exception
        ' from FileOpen goes up to the caller.
        Dim Ex As IOException
        Try
            ' OpenMode.Output creates the file or truncates an existing one, so each run writes a
            ' fresh report. File number 1 stays open for every PrintLine below until FileClose at
            ' label 100, so it must not already be in use when this handler runs.
            FileOpen(1, "C:\darts\PrintPlayers.tmt", OpenMode.Output)
        Catch Ex
            MessageBox.Show(Ex.Message)
            Exit Sub
        End Try
        'Draw box

        cStrg = "-------------------"
        dStr = ")====="
        ' r1 to r6 are base indices into aStr, and each name is read as aStr(base + k). On the
        ' first block r1 yields aStr(128) to aStr(135), r2 aStr(160) to aStr(167), r3 aStr(192) to
        ' aStr(195), r4 aStr(208) to aStr(211), r5 aStr(224) and aStr(225), and r6 aStr(233).
        r1 = 127
        r2 = 159
        r3 = 191
        r4 = 207
        r5 = 223
        r6 = 232
        ' rp is the number of bracket blocks the loop draws. For TeamQty 20 the second test
        ' matches and rp is 2; TeamQty 0 gives 4, the same as 33 to 64, and a negative value falls
        ' into the first ElseIf and gives 1. A TeamQty above 64 matches no branch, so rp keeps
        ' whatever value it already had.
        If TeamQty = 0 Then
            rp = 4
        ElseIf TeamQty <= 16 Then
            rp = 1
        ElseIf TeamQty <= 32 Then
            rp = 2
        ElseIf TeamQty <= 64 Then
            rp = 4

        End If
1715:
        ' prStr starts one character long, so the loop stops at exactly 21 spaces and the title
        ' begins in column 22.
        prStr = " "
        ' Each padding loop appends a space before it tests. The loops after a name stop once the
        ' length reaches the target; the others stop only at the exact target.
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 21
        ' The tournament name and date are appended as they stand, so the title line lengthens
        ' with them and is never cut to a width.
        prStr = prStr & "Loser's Side of Elimination Tournament - " & TournamentName & "   " & TournamentDate
        PrintLine(1, prStr)
        PrintLine(1, " ")

        ' Each pass draws one block from the current r1 to r6 window and then moves the window on.
        ' With rp 4 the blocks together read aStr(128) to aStr(159) through r1, aStr(160) to
        ' aStr(191) through r2, aStr(192) to aStr(207) through r3, aStr(208) to aStr(223) through
        ' r4, aStr(224) to aStr(231) through r5, and aStr(233), aStr(235), aStr(237) and aStr(239)
        ' through r6.
        For t = 1 To rp
            ' Only the first block is preceded by the three 48-space lines; later blocks start
            ' with just the single blank line below.
            If t > 1 Then
            Else
                prStr = " "
                Do
                    prStr = prStr & " "
                Loop Until Len(prStr) = 48
                PrintLine(1, prStr)
                prStr = " "
                Do
                    prStr = prStr & " "
                Loop Until Len(prStr) = 48
                PrintLine(1, prStr)
                prStr = " "
                Do
                    prStr = prStr & " "
                Loop Until Len(prStr) = 48
                PrintLine(1, prStr)

            End If
1780:
            ' Within a block each index source has a fixed start column: r1 names at column 104,
            ' r2 at 84, r3 at 64, r4 at 44, r5 at 24 and r6 at 4, twenty columns apart. Here 103
            ' spaces put aStr(r1 + 1) in column 104.
            PrintLine(1, " ")
            prStr = " "
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) = 103

            prStr = prStr & aStr(r1 + 1)
            PrintLine(1, prStr)
            'Slash1
            prStr = " "
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) = 103

            ' cStrg is 19 dashes that underline the name on the row above, starting in the same
            ' column, here 104.
            prStr = prStr & cStrg & " <<<"
            PrintLine(1, prStr)
            prStr = " "
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) = 83
            ' The ">=" loop ends for a name of any length. The "(" lands in column 103 for names
            ' of up to 18 characters, since 83 + 18 = 101 and one space makes 102. A 19-character
            ' name reaches 102 and still gets one space, which puts the "(" in column 104.
            prStr = prStr & aStr(r2 + 1)
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) >= 102
            prStr = prStr & "("


            PrintLine(1, prStr)

            'Slash2
            prStr = " "
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) = 83
            prStr = prStr & cStrg

            PrintLine(1, prStr)
            prStr = aStr(r3 + 1)
            ' A 19-character name gets one space, which moves its "(" one column right.
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) >= 19
            prStr = prStr & "("
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) = 39

            ' The row is built in two parts. prStr holds everything from column 64 onward, and
            ' PrintString supplies 63 leading spaces. That places aStr(r3 + 1) at column 64, the
            ' second "(" at 103 and aStr(r1 + 2) at 104, because 63 + 39 = 102.
            PrintString = " "
            Do
                PrintString = PrintString & " "
            Loop Until Len(PrintString) = 63
            PrintString = PrintString & prStr & "(" & aStr(r1 + 2)


            PrintLine(1, PrintString)
            'slash3
            prStr = cStrg
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) = 40
            PrintString = " "
            Do
                PrintString = PrintString & " "
            Loop Until Len(PrintString) = 63
            PrintString = PrintString & prStr & cStrg & " <<<"
            PrintLine(1, PrintString)
            ' The "(" characters are the vertical connectors of the bracket. On this row they fall
            ' at columns 63 and 83, just left of aStr(r2 + 2) at 84.
            prStr = "("
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) = 20
            PrintString = " "
            Do
                PrintString = PrintString & " "
            Loop Until Len(PrintString) = 62
            PrintString = PrintString & prStr & "(" & aStr(r2 + 2)
            PrintLine(1, PrintString)
            'slash4
            prStr = "("
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) = 21
            PrintString = " "
            Do
                PrintString = PrintString & " "
            Loop Until Len(PrintString) = 62
            PrintString = PrintString & prStr & cStrg & " <<<"
            PrintLine(1, PrintString)

            ' aStr(r4 + 1) starts at column 44 after 43 spaces. Its "(" falls at 63 for short
            ' names, and the 60-character pad brings aStr(r1 + 3) to column 104.
            prStr = aStr(r4 + 1)
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) >= 19
            prStr = prStr & "("
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) = 60
            PrintString = " "
            Do
                PrintString = PrintString & " "
            Loop Until Len(PrintString) = 43
            PrintString = PrintString & prStr & aStr(r1 + 3)

            PrintLine(1, PrintString)
            prStr = cStrg
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) = 60
            PrintString = " "
            Do
                PrintString = PrintString & " "
            Loop Until Len(PrintString) = 43
            PrintString = PrintString & prStr & cStrg & " <<<"

            PrintLine(1, PrintString)
            ' The literal is "(", 19 spaces and "(", 21 characters in all, so its two connectors
            ' sit 20 columns apart. After 42 spaces they land at 43 and 63, and padding to 41 puts
            ' aStr(r2 + 3) at 84.
            prStr = "(                   ("
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) = 41
            prStr = prStr & aStr(r2 + 3)
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) >= 60
            PrintString = " "
            Do
                PrintString = PrintString & " "
            Loop Until Len(PrintString) = 42
            PrintString = PrintString & prStr & "("
            PrintLine(1, PrintString)
            prStr = "(                   ("
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) = 41
            ' Starting from an empty string still ends at exactly 42 spaces, because the loop only
            ' stops on that length. The row therefore lines up with the one above.
            PrintString = ""
            Do
                PrintString = PrintString & " "
            Loop Until Len(PrintString) = 42
            PrintString = PrintString & prStr & cStrg
            PrintLine(1, PrintString)
            ' aStr(r5 + 1) starts at column 24, with connectors at 43 and 63 and aStr(r3 + 2) at
            ' 64. With an 18-character r3 name, 40 + 18 = 58 pads to 59, so the trailing pair of
            ' connectors falls at 83 and 103 and aStr(r1 + 4) at 104.
            prStr = aStr(r5 + 1)
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) >= 19
            prStr = prStr & "("
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) = 39
            prStr = prStr & "(" & aStr(r3 + 2)
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) >= 59
            prStr = prStr & "(                   ("
            PrintString = " "
            Do
                PrintString = PrintString & " "
            Loop Until Len(PrintString) = 23
            PrintString = PrintString & prStr & aStr(r1 + 4)
            PrintLine(1, PrintString)
            ' Underlines at columns 24, 64 and 104 come from cStrg padded to 40, then to 80,
            ' behind 23 leading spaces.
            prStr = cStrg
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) = 40
            prStr = prStr & cStrg
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) = 80

            PrintString = " "
            Do
                PrintString = PrintString & " "
            Loop Until Len(PrintString) = 23
            PrintString = PrintString & prStr & cStrg & " <<<"

            PrintLine(1, PrintString)
            prStr = "(                   ("
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) = 60
            PrintString = " "
            Do
                PrintString = PrintString & " "
            Loop Until Len(PrintString) = 22
            PrintString = PrintString & prStr & "(" & aStr(r2 + 4)
            PrintLine(1, PrintString)
            prStr = "(                   ("
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) = 61
            PrintString = " "
            Do
                PrintString = PrintString & " "
            Loop Until Len(PrintString) = 22
            PrintString = PrintString & prStr & cStrg & " <<<"
            PrintLine(1, PrintString)
            ' Connectors at columns 23 and 43 are followed by aStr(r4 + 2) at 44. Padding the
            ' whole piece to 81 after 22 spaces puts aStr(r1 + 5) at 104.
            prStr = "(                   (" & aStr(r4 + 2)
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) = 81
            PrintString = " "
            Do
                PrintString = PrintString & " "
            Loop Until Len(PrintString) = 22
            PrintString = PrintString & prStr & aStr(r1 + 5)
            PrintLine(1, PrintString)
            ' A connector at column 23 sits next to the underline of aStr(r4 + 2) at column 44,
            ' followed by " <<<". Padding to 81 then places the second underline at 104.
            prStr = "("
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) = 21
            prStr = prStr & cStrg & " <<<"

            Do
                prStr = prStr & " "
            Loop Until Len(prStr) = 81

            PrintString = " "
            Do
                PrintString = PrintString & " "
            Loop Until Len(PrintString) = 22
            PrintString = PrintString & prStr & cStrg & " <<<"
            PrintLine(1, PrintString)

            ' aStr(r2 + 5) starts at column 84, which is 22 spaces plus 61 characters. Its "("
            ' closes at 103 for short names.
            prStr = "("
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) = 61
            prStr = prStr & aStr(r2 + 5)
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) >= 80
            PrintString = " "
            Do
                PrintString = PrintString & " "
            Loop Until Len(PrintString) = 22
            PrintString = PrintString & prStr & "("
            PrintLine(1, PrintString)
            prStr = "("
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) = 61
            PrintString = " "
            Do
                PrintString = PrintString & " "
            Loop Until Len(PrintString) = 22
            PrintString = PrintString & prStr & cStrg
            PrintLine(1, PrintString)
            ' This is the deepest row of the block: aStr(r6 + 1) starts at column 4. A connector
            ' follows at 23, aStr(r3 + 3) sits at 64, and if aStr(r3 + 3) is 15 characters or
            ' shorter the final connector pair falls at 83 and 103, with aStr(r1 + 6) at 104.
            prStr = aStr(r6 + 1)
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) >= 19
            prStr = prStr & "("
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) = 60
            prStr = prStr & aStr(r3 + 3)
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) >= 79
            PrintString = " "
            Do
                PrintString = PrintString & " "
            Loop Until Len(PrintString) = 3
            PrintString = PrintString & prStr & "(                   (" & aStr(r1 + 6)
            PrintLine(1, PrintString)

            ' Underlines fall at columns 4, 64 and 104, since 3 + 60 = 63 and 3 + 100 = 103,
            ' followed by a last " <<<".
            prStr = cStrg
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) = 60
            prStr = prStr & cStrg
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) = 100
            PrintString = " "
            Do
                PrintString = PrintString & " "
            Loop Until Len(PrintString) = 3
            PrintString = PrintString & prStr & cStrg & " <<<"

            PrintLine(1, PrintString)
            prStr = "("
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) = 40
            ' "<<<-- To Playoff Round" is 22 characters, the same as the 22 spaces in the other
            ' branch. The label therefore shifts nothing on the row, and it appears only when the
            ' playoff section will follow.
            If rp > 1 Then
                PrintString = "<<<-- To Playoff Round"
            Else
                PrintString = " "
                Do
                    PrintString = PrintString & " "
                Loop Until Len(PrintString) = 22
            End If

            PrintString = PrintString & prStr & "(                   (" & aStr(r2 + 6)
            PrintLine(1, PrintString)
            prStr = "("
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) = 40
            prStr = prStr & "("
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) = 61
            PrintString = " "
            Do
                PrintString = PrintString & " "
            Loop Until Len(PrintString) = 22
            PrintString = PrintString & prStr & cStrg & " <<<"
            PrintLine(1, PrintString)
            prStr = "("
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) = 21
            ' aStr(r4 + 3) is placed at column 44. The ">=" pad puts its "(" at 63 for short
            ' names, and padding to 81 brings aStr(r1 + 7) to 104.
            prStr = prStr & aStr(r4 + 3)
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) >= 40
            prStr = prStr & "("
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) = 81
            PrintString = " "
            Do
                PrintString = PrintString & " "
            Loop Until Len(PrintString) = 22
            PrintString = PrintString & prStr & aStr(r1 + 7)
            PrintLine(1, PrintString)
            prStr = "("
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) = 21
            prStr = prStr & cStrg
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) = 81
            PrintString = " "
            Do
                PrintString = PrintString & " "
            Loop Until Len(PrintString) = 22
            PrintString = PrintString & prStr & cStrg & " <<<"
            PrintLine(1, PrintString)
            ' Three connectors sit at columns 23, 43 and 63, and aStr(r2 + 7) starts at 84.
            prStr = "(                   (                   ("
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) = 61
            prStr = prStr & aStr(r2 + 7)
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) >= 80
            PrintString = " "
            Do
                PrintString = PrintString & " "
            Loop Until Len(PrintString) = 22
            PrintString = PrintString & prStr & "("
            PrintLine(1, PrintString)
            prStr = "(                   (                   ("
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) = 61
            PrintString = " "
            Do
                PrintString = PrintString & " "
            Loop Until Len(PrintString) = 22
            PrintString = PrintString & prStr & cStrg
            PrintLine(1, PrintString)
            ' A connector at column 23 is followed directly by aStr(r5 + 2) at 24. Because its pad
            ' uses ">=", a longer name moves every later field on this row to the right.
            prStr = "(" & aStr(r5 + 2)
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) >= 20
            prStr = prStr & "("
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) = 40
            prStr = prStr & "(" & aStr(r3 + 4)

            Do
                prStr = prStr & " "
            Loop Until Len(prStr) >= 60
            prStr = prStr & "(                   (" & aStr(r1 + 8)
            PrintString = " "
            Do
                PrintString = PrintString & " "
            Loop Until Len(PrintString) = 22
            PrintString = PrintString & prStr
            PrintLine(1, PrintString)
            ' Underlines fall at columns 24, 64 and 104; this row uses 23 leading spaces instead
            ' of 22 because it has no connector in column 23.
            prStr = cStrg
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) = 40
            prStr = prStr & cStrg
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) = 80
            PrintString = " "
            Do
                PrintString = PrintString & " "
            Loop Until Len(PrintString) = 23
            PrintString = PrintString & prStr & cStrg & " <<<"
            PrintLine(1, PrintString)
            prStr = "("
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) = 40
            PrintString = " "
            Do
                PrintString = PrintString & " "
            Loop Until Len(PrintString) = 42
            ' aStr(r2 + 8) starts at column 84 after 42 spaces, a 40-character connector piece and
            ' a "(".
            PrintString = PrintString & prStr & "(" & aStr(r2 + 8)
            PrintLine(1, PrintString)
            prStr = "("
            Do
                prStr = prStr & " "
            Loop Until Len(prStr) = 41
            PrintString = " "
            Do
                PrintString = PrintString & " "
            Loop Until Len(PrintString) = 42
            PrintString = PrintString & prStr & cStrg & " <<<"
            PrintLine(1, PrintString)
            PrintString = " "
            Do
                PrintString = PrintString & " "
            Loop Until Len(PrintString) = 42
            ' aStr(r4 + 4) is the last name of the block, at column 44. The underline after it
            ' with " <<<" closes the block.
            PrintString = PrintString & "(" & aStr(r4 + 4)
            PrintLine(1, PrintString)
            PrintString = " "
            Do
                PrintString = PrintString & " "
            Loop Until Len(PrintString) = 43
            PrintString = PrintString & cStrg & " <<<"
            PrintLine(1, PrintString)

            ' With a single block the loser's side ends here. Losers16OrLessFinal runs, and the
            ' jump to label 100 skips the index advance and the playoff section but still closes
            ' the file and prints.
            If rp = 1 Then
                Losers16OrLessFinal()
                GoTo 100
            End If
            ' An extra blank line follows the second and fourth blocks.
            If t = 2 Or t = 4 Then
                PrintLine(1, " ")
            End If

            ' Each block reads eight entries through r1 and r2, four through r3 and r4, and two
            ' through r5, so those bases step by the same amounts. r6 reads one entry per block
            ' but also steps by 2.
            r1 = r1 + 8
            r2 = r2 + 8
            r3 = r3 + 4
            r4 = r4 + 4
            r5 = r5 + 2
            r6 = r6 + 2

        Next
2630:
        ' Reached only after every block is drawn, so only when rp is 2 or 4. The playoff rows
        ' read fixed indices aStr(232) to aStr(249) plus aStr(251) whatever rp is, and use columns
        ' one to the right of the blocks' columns: 85, 65, 45 and 25.
        PrintLine(1, " ")
        PrintLine(1, " ")
        PrintLine(1, " ")
        PrintString = " "
        Do
            PrintString = PrintString & " "
        Loop Until Len(PrintString) = 52
        PrintString = PrintString & "LOSER'S PLAYOFF ROUNDS"
        PrintLine(1, PrintString)
        PrintLine(1, " ")


        PrintString = " "
        Do
            PrintString = PrintString & " "
        Loop Until Len(PrintString) = 47
        PrintLine(1, PrintString)
        PrintString = " "
        Do
            PrintString = PrintString & " "
        Loop Until Len(PrintString) = 47
        PrintLine(1, PrintString)
        PrintString = " "
        Do
            PrintString = PrintString & " "
        Loop Until Len(PrintString) = 47
        PrintLine(1, PrintString)
        PrintLine(1, "")
        PrintString = " "
        Do
            PrintString = PrintString & " "
        Loop Until Len(PrintString) = 84
        ' aStr(233), aStr(235), aStr(237) and aStr(239) are tagged (FROM ABOVE) at column 85.
        ' These are the same entries the blocks printed through r6 + 1 when rp is 4.
        PrintString = PrintString & aStr(233)
        PrintLine(1, PrintString)
        PrintString = " "
        Do
            PrintString = PrintString & " "
        Loop Until Len(PrintString) = 84
        PrintString = PrintString & cStrg & " (FROM ABOVE)"
        PrintLine(1, PrintString)
        ' aStr(240) starts at column 65, and its "(" falls at 84 for names up to 18 characters.
        prStr = aStr(240)
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) >= 19
        PrintString = " "
        Do
            PrintString = PrintString & " "
        Loop Until Len(PrintString) = 64
        PrintString = PrintString & prStr & "("
        PrintLine(1, PrintString)
        PrintString = " "
        Do
            PrintString = PrintString & " "
        Loop Until Len(PrintString) = 64
        PrintString = PrintString & cStrg
        PrintLine(1, PrintString)
        PrintString = " "
        Do
            PrintString = PrintString & " "
        Loop Until Len(PrintString) = 63
        ' Connectors at columns 64 and 84 are followed by aStr(232) at 85.
        PrintString = PrintString & "(                   (" & aStr(232)
        PrintLine(1, PrintString)
        prStr = "("
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 21
        PrintString = " "
        Do
            PrintString = PrintString & " "
        Loop Until Len(PrintString) = 63
        PrintString = PrintString & prStr & cStrg & " <<<"
        PrintLine(1, PrintString)
        PrintString = " "
        Do
            PrintString = PrintString & " "
        Loop Until Len(PrintString) = 44
        ' aStr(245) starts at column 45. The ">=" pad puts the connector at 64 or further right
        ' for a long name.
        PrintString = PrintString & aStr(245)
        Do
            PrintString = PrintString & " "
        Loop Until Len(PrintString) >= 63
        PrintString = PrintString & "("
        PrintLine(1, PrintString)
        PrintString = " "
        Do
            PrintString = PrintString & " "
        Loop Until Len(PrintString) = 44
        PrintString = PrintString & cStrg
        PrintLine(1, PrintString)
        prStr = "(                   ("
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 41
        prStr = prStr & aStr(235)
        PrintString = " "
        Do
            PrintString = PrintString & " "
        Loop Until Len(PrintString) = 43
        PrintString = PrintString & prStr
        PrintLine(1, PrintString)
        prStr = "(                   ("
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 41
        PrintString = " "
        Do
            PrintString = PrintString & " "
        Loop Until Len(PrintString) = 43
        PrintString = PrintString & prStr & cStrg & " (FROM ABOVE)"
        PrintLine(1, PrintString)
        ' aStr(248) starts at column 25 with a "(" at 44. aStr(241) follows at 65, and a closing
        ' "(" at 84 for short names.
        prStr = aStr(248)
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) >= 19
        prStr = prStr & "("
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 39
        prStr = prStr & "(" & aStr(241)
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) >= 59
        PrintString = " "
        Do
            PrintString = PrintString & " "
        Loop Until Len(PrintString) = 24
        PrintString = PrintString & prStr & "("
        PrintLine(1, PrintString)
        prStr = cStrg
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 40
        prStr = prStr & cStrg
        PrintString = " "
        Do
            PrintString = PrintString & " "
        Loop Until Len(PrintString) = 24
        PrintString = PrintString & prStr
        PrintLine(1, PrintString)
        prStr = "(                   ("
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 60
        PrintString = " "
        Do
            PrintString = PrintString & " "
        Loop Until Len(PrintString) = 23
        PrintString = PrintString & prStr & "(" & aStr(234)
        PrintLine(1, PrintString)
        prStr = "(                   ("
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 61
        PrintString = " "
        Do
            PrintString = PrintString & " "
        Loop Until Len(PrintString) = 23
        PrintString = PrintString & prStr & cStrg & " <<<"
        PrintLine(1, PrintString)
        PrintString = " "
        Do
            PrintString = PrintString & " "
        Loop Until Len(PrintString) = 23
        PrintString = PrintString & "(                   (" & aStr(244)
        PrintLine(1, PrintString)
        prStr = "("
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 21
        PrintString = " "
        Do
            PrintString = PrintString & " "
        Loop Until Len(PrintString) = 23
        PrintString = PrintString & prStr & cStrg & " <<<"
        PrintLine(1, PrintString)
        prStr = "("
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 61
        prStr = prStr & aStr(237)
        PrintString = " "
        Do
            PrintString = PrintString & " "
        Loop Until Len(PrintString) = 23
        PrintString = PrintString & prStr
        PrintLine(1, PrintString)
        prStr = "("
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 61
        PrintString = " "
        Do
            PrintString = PrintString & " "
        Loop Until Len(PrintString) = 23
        PrintString = PrintString & prStr & cStrg & " (FROM ABOVE)"
        PrintLine(1, PrintString)
        ' aStr(251) goes to column 4, with its "(" at 24 lining up with the connectors of the rows
        ' around it. aStr(242) follows at 65.
        prStr = aStr(251)
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 20

        prStr = prStr & "("
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 61
        prStr = prStr & aStr(242)
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) >= 80
        PrintString = " "
        Do
            PrintString = PrintString & " "
        Loop Until Len(PrintString) = 3
        PrintString = PrintString & prStr & "("
        PrintLine(1, PrintString)
        ' "<<<" plus 19 dashes is 22 characters. Padding to 64 puts the second cStrg at column 65,
        ' the same column as the underline of aStr(240) earlier.
        prStr = "<<<" & cStrg
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 64
        PrintString = prStr & cStrg
        PrintLine(1, PrintString)
        prStr = "("
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 40
        ' The 20-character label is padded to 23, matching the 23 leading spaces of the
        ' neighbouring rows.
        PrintString = "TO LOSING SIDE FINAL"
        Do
            PrintString = PrintString & " "
        Loop Until Len(PrintString) = 23
        PrintString = PrintString & prStr & "(                   (" & aStr(236)
        PrintLine(1, PrintString)
        prStr = "("
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 40
        prStr = prStr & "("
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 61
        PrintString = " "
        Do
            PrintString = PrintString & " "
        Loop Until Len(PrintString) = 23
        PrintString = PrintString & prStr & cStrg & " <<<"
        PrintLine(1, PrintString)
        prStr = "("
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 21
        prStr = prStr & aStr(247)
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) >= 40
        prStr = prStr & "("
        PrintString = " "
        Do
            PrintString = PrintString & " "
        Loop Until Len(PrintString) = 23
        PrintString = PrintString & prStr
        PrintLine(1, PrintString)
        prStr = "("
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 21
        PrintString = " "
        Do
            PrintString = PrintString & " "
        Loop Until Len(PrintString) = 23
        PrintString = PrintString & prStr & cStrg
        PrintLine(1, PrintString)
        prStr = "("
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 20
        prStr = prStr & "(                   ("
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 61
        prStr = prStr & aStr(239)
        PrintString = " "
        Do
            PrintString = PrintString & " "
        Loop Until Len(PrintString) = 23
        PrintString = PrintString & prStr
        PrintLine(1, PrintString)
        prStr = "("
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 20
        prStr = prStr & "(                   ("
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 61
        PrintString = " "
        Do
            PrintString = PrintString & " "
        Loop Until Len(PrintString) = 23
        PrintString = PrintString & prStr & cStrg & " (FROM ABOVE)"
        PrintLine(1, PrintString)
        ' A connector at column 24 is followed by aStr(249) at 25. aStr(243) comes after at 65.
        prStr = "(" & aStr(249)
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) >= 20
        prStr = prStr & "("
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 40
        prStr = prStr & "(" & aStr(243)
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) >= 60
        PrintString = " "
        Do
            PrintString = PrintString & " "
        Loop Until Len(PrintString) = 23

        PrintString = PrintString & prStr & "("
        PrintLine(1, PrintString)
        prStr = cStrg
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 40
        PrintString = " "
        Do
            PrintString = PrintString & " "
        Loop Until Len(PrintString) = 24
        PrintString = PrintString & prStr & cStrg
        PrintLine(1, PrintString)
        prStr = "("
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 40
        PrintString = " "
        Do
            PrintString = PrintString & " "
        Loop Until Len(PrintString) = 43
        PrintString = PrintString & prStr & "(" & aStr(238)
        PrintLine(1, PrintString)
        prStr = "("
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) = 41
        PrintString = " "
        Do
            PrintString = PrintString & " "
        Loop Until Len(PrintString) = 43
        PrintString = PrintString & prStr & cStrg & " <<<"
        PrintLine(1, PrintString)
        PrintString = " "
        Do
            PrintString = PrintString & " "
        Loop Until Len(PrintString) = 43
        PrintString = PrintString & "(" & aStr(246)
        PrintLine(1, PrintString)
        PrintString = " "
        Do
            PrintString = PrintString & " "
        Loop Until Len(PrintString) = 44
        PrintString = PrintString & cStrg & " <<<"
        PrintLine(1, PrintString)
        PrintLine(1, " ")
        PrintLine(1, " ")
        PrintLine(1, " ")
        PrintString = " "
        Do
            PrintString = PrintString & " "
        Loop Until Len(PrintString) = 52
        ' The final round places aStr(251) again, this time at column 85 tagged (FROM ABOVE). It
        ' faces aStr(252) at 65, and aStr(250) sits at 85 below.
        PrintString = PrintString & "LOSING SIDE FINAL PLAYOFF ROUND"
        PrintLine(1, PrintString)
        PrintLine(1, " ")
        PrintString = " "
        Do
            PrintString = PrintString & " "
        Loop Until Len(PrintString) = 88
        PrintLine(1, PrintString)
        PrintString = " "
        Do
            PrintString = PrintString & " "
        Loop Until Len(PrintString) = 88
        PrintLine(1, PrintString)
        PrintString = " "
        Do
            PrintString = PrintString & " "
        Loop Until Len(PrintString) = 88
        PrintLine(1, PrintString)
        PrintLine(1, "")
        PrintString = " "
        Do
            PrintString = PrintString & " "
        Loop Until Len(PrintString) = 84
        PrintString = PrintString & aStr(251)
        PrintLine(1, PrintString)
        PrintString = " "
        Do
            PrintString = PrintString & " "
        Loop Until Len(PrintString) = 84
        PrintString = PrintString & cStrg & " (FROM ABOVE)"
        PrintLine(1, PrintString)

        prStr = aStr(252)
        Do
            prStr = prStr & " "
        Loop Until Len(prStr) >= 19
        PrintString = " "
        Do
            PrintString = PrintString & " "
        Loop Until Len(PrintString) = 64

        PrintString = PrintString & prStr & "("
        PrintLine(1, PrintString)
        PrintString = " "
        Do
            PrintString = PrintString & " "
        Loop Until Len(PrintString) = 64
        PrintString = PrintString & cStrg
        PrintLine(1, PrintString)
        PrintString = " "
        Do
            PrintString = PrintString & " "
        Loop Until Len(PrintString) = 83
        ' 83 spaces put the connector at column 84 and aStr(250) at 85, directly under aStr(251)
        ' and its underline.
        PrintString = PrintString & "(" & aStr(250)
        PrintLine(1, PrintString)
        PrintString = " "
        Do
            PrintString = PrintString & " "
        Loop Until Len(PrintString) = 84
        PrintString = PrintString & cStrg & " <<<"
        PrintLine(1, PrintString)

100:
        ' Closing file number 1 writes out everything printed to it and frees the number before
        ' the print settings are set and PrintRoutine is called.
        FileClose(1)
        ' Courier New is a fixed-width font, so each character takes one column and the space
        ' padding lines the bracket up on the page.
        objPrintFont = New Font("Courier New", 7, FontStyle.Bold)
        ' Margins of 20 at the left and top, none at the bottom, and 75 lines per page are
        ' assigned here, just before PrintRoutine is called.
        LeftMargin = 20
        TopMargin = 20
        BottomMargin = 0
        LinesPerPage = 75
        PrintRoutine()

    End Sub
End Class
