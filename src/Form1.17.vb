' Two bracket match labels and two print menu items are handled here. A match click confirms an
' unseeded tournament and requires both name boxes. It then fills shared form fields from aStr and
' TeamFollowing with the two entrant cells and the winner cell, plus the board number, losing-side
' cell and payout flag chosen by View and TeamQty, before CheckMatchDetails and the view redraw
' run. The print items write a heading and numbered player rows to PrintPlayers.tmt, set the
' shared font and layout fields, and call PrintRoutine, which streams that file through
' objPrintDocument_PrintPage; the file must be closed and those fields set first.
Imports System.IO
Imports System.Drawing
Imports System.Drawing.Printing


Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Handles the match whose winner cell is 114, 116, 118, 120 or 126 depending on View. Views 1
    ''' to 4 use board numbers 15 apart (14, 29, 44, 59) and view 5 uses 62. Any other View value
    ''' sets only ReturnTo once the checks pass.
    ''' </summary>
    Private Sub LabelMatch14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch14.Click
        If SeedingStyle = "*" Then
            ' Button2 (No) is the default, so pressing Enter on an unseeded tournament cancels the
            ' click.
            If MessageBox.Show("This Tournament has not been seeded" & Chr(10) & "Are you sure you want to do this?", "Are You Sure?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then Exit Sub
        End If
        ' Both boxes must hold text; a blank in either one stops here with a message, before
        ' ReturnTo or any match field is touched.
        If TextBox27.Text = "" Or TextBox28.Text = "" Then
            ImMissingNames()
            Exit Sub
        End If

        ReturnTo = "WinningSide"
        ' Team1 and Team2 are the two cells feeding this match and Team3 the winner cell;
        ' TeamNumber mirrors them with the TeamFollowing entries at the same indices.
        If View = 1 Then
            Team1 = aStr(99)
            Team2 = aStr(100)
            Team3 = aStr(114)
            CellNumber = 114
            BoardNumber = 14
            TeamNumber(1) = TeamFollowing(99)
            TeamNumber(2) = TeamFollowing(100)
            TeamNumber(3) = TeamFollowing(CellNumber)
            ' This is the default losing-side cell, and the TeamQty checks below override it, with
            ' later lines winning. For example, 9 teams give 232, 10 to 12 and 17 to 32 give 209,
            ' 40 gives 213, and 13 to 16 keep 211.
            LosingSideCellNumber = "211"
            If TeamQty = 9 Then LosingSideCellNumber = "232"

            If TeamQty = 10 Or TeamQty = 11 Or TeamQty = 12 Then LosingSideCellNumber = "209"
            If TeamQty >= 17 And TeamQty <= 32 Then LosingSideCellNumber = "209"
            If TeamQty >= 33 And TeamQty <= 64 Then LosingSideCellNumber = "213"

            ' ShowPayout is only ever set to Yes here, never cleared, so an earlier value stands
            ' when no rule matches. With 24 teams it turns on for FiveEight or NineSixteen; with
            ' 40 teams only NineSixteen qualifies.
            If TeamQty <= 16 And PayDownTo <> "No" Then ShowPayout = "Yes"
            If TeamQty <= 32 And PayDownTo = "FiveEight" Then ShowPayout = "Yes"
            If TeamQty <= 64 And PayDownTo = "NineSixteen" Then ShowPayout = "Yes"
            ' CheckMatchDetails runs only after every shared field above is filled, and before the
            ' view is redrawn.
            CheckMatchDetails()
            View1()
        ElseIf View = 2 Then
            Team1 = aStr(103)
            Team2 = aStr(104)
            Team3 = aStr(116)
            CellNumber = 116
            BoardNumber = 29
            TeamNumber(1) = TeamFollowing(103)
            TeamNumber(2) = TeamFollowing(104)
            TeamNumber(3) = TeamFollowing(CellNumber)
            ' Against view 1, cells 209 and 213 swap for larger fields: 17 to 32 teams give 213
            ' here, 33 to 64 give 209, and any other count keeps 215.
            LosingSideCellNumber = "215"

            If TeamQty >= 17 And TeamQty <= 32 Then
                LosingSideCellNumber = "213"
            ElseIf TeamQty >= 33 And TeamQty <= 64 Then
                LosingSideCellNumber = "209"
            Else
            End If

            If TeamQty <= 16 And PayDownTo <> "No" Then ShowPayout = "Yes"
            If TeamQty <= 32 And PayDownTo = "FiveEight" Then ShowPayout = "Yes"
            If TeamQty <= 64 And PayDownTo = "NineSixteen" Then ShowPayout = "Yes"
            CheckMatchDetails()
            View2()
        ElseIf View = 3 Then
            Team1 = aStr(107)
            Team2 = aStr(108)
            Team3 = aStr(118)
            CellNumber = 118
            BoardNumber = 44
            TeamNumber(1) = TeamFollowing(107)
            TeamNumber(2) = TeamFollowing(108)
            TeamNumber(3) = TeamFollowing(CellNumber)
            LosingSideCellNumber = "219"
            If TeamQty >= 33 And TeamQty <= 64 Then LosingSideCellNumber = "221"

            If TeamQty <= 16 And PayDownTo <> "No" Then ShowPayout = "Yes"
            If TeamQty <= 32 And PayDownTo = "FiveEight" Then ShowPayout = "Yes"
            If TeamQty <= 64 And PayDownTo = "NineSixteen" Then ShowPayout = "Yes"
            CheckMatchDetails()
            View3()
        ElseIf View = 4 Then
            Team1 = aStr(111)
            Team2 = aStr(112)
            Team3 = aStr(120)
            CellNumber = 120
            BoardNumber = 59
            TeamNumber(1) = TeamFollowing(111)
            TeamNumber(2) = TeamFollowing(112)
            TeamNumber(3) = TeamFollowing(CellNumber)
            ' Only fields of 33 to 64 teams change this default, here to 217.
            LosingSideCellNumber = "223"
            If TeamQty >= 33 And TeamQty <= 64 Then LosingSideCellNumber = "217"

            If TeamQty <= 16 And PayDownTo <> "No" Then ShowPayout = "Yes"
            If TeamQty <= 32 And PayDownTo = "FiveEight" Then ShowPayout = "Yes"
            If TeamQty <= 64 And PayDownTo = "NineSixteen" Then ShowPayout = "Yes"
            CheckMatchDetails()
            View4()
        ElseIf View = 5 Then
            Team1 = aStr(123)
            Team2 = aStr(124)
            Team3 = aStr(126)
            CellNumber = 126
            BoardNumber = 62
            TeamNumber(1) = TeamFollowing(123)
            TeamNumber(2) = TeamFollowing(124)
            TeamNumber(3) = TeamFollowing(CellNumber)
            LosingSideCellNumber = "246"

            ' This side's final shows the payout whenever PayDownTo is anything but No, for up to
            ' 64 teams.
            If TeamQty <= 64 And PayDownTo <> "No" Then ShowPayout = "Yes"
            CheckMatchDetails()
            ViewFinal()
        End If
    End Sub

    ''' <summary>
    ''' Follows the same flow as the match-14 handler, fed by TextBox29 and TextBox30, and also
    ''' handles View 6, which leads to the grand final.
    ''' </summary>
    Private Sub LabelMatch15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch15.Click
        If SeedingStyle = "*" Then
            If MessageBox.Show("This Tournament has not been seeded" & Chr(10) & "Are you sure you want to do this?", "Are You Sure?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then Exit Sub
        End If
        If TextBox29.Text = "" Or TextBox30.Text = "" Then
            ImMissingNames()
            Exit Sub
        End If
        ReturnTo = "WinningSide"
        If View = 1 Then
            Team1 = aStr(113)
            Team2 = aStr(114)
            Team3 = aStr(121)
            CellNumber = 121
            BoardNumber = 15
            TeamNumber(1) = TeamFollowing(113)
            TeamNumber(2) = TeamFollowing(114)
            TeamNumber(3) = TeamFollowing(CellNumber)
            ' 9 teams give 241 and 33 to 64 give 238. Every other count ends at 232, since the 19
            ' to 32 branch sets the same value as the default.
            LosingSideCellNumber = "232"
            If TeamQty = 9 Then LosingSideCellNumber = "241"
            If TeamQty >= 19 And TeamQty <= 32 Then
                LosingSideCellNumber = "232"
            ElseIf TeamQty >= 33 And TeamQty <= 64 Then
                LosingSideCellNumber = "238"
            End If
            ' The payout turns on for any PayDownTo other than No up to 32 teams, and for
            ' FiveEight or NineSixteen up to 64; for example, 50 teams with FiveEight shows it.
            If TeamQty <= 32 And PayDownTo <> "No" Then ShowPayout = "Yes"
            If TeamQty <= 64 And PayDownTo = "FiveEight" Then ShowPayout = "Yes"
            If TeamQty <= 64 And PayDownTo = "NineSixteen" Then ShowPayout = "Yes"
            CheckMatchDetails()
            View1()
        ElseIf View = 2 Then
            Team1 = aStr(115)
            Team2 = aStr(116)
            Team3 = aStr(122)
            CellNumber = 122
            BoardNumber = 30
            TeamNumber(1) = TeamFollowing(115)
            TeamNumber(2) = TeamFollowing(116)
            TeamNumber(3) = TeamFollowing(CellNumber)
            LosingSideCellNumber = "234"
            If TeamQty >= 19 And TeamQty <= 32 Then
                LosingSideCellNumber = "234"
            ElseIf TeamQty >= 33 And TeamQty <= 64 Then
                LosingSideCellNumber = "236"
            End If
            If TeamQty <= 32 And PayDownTo <> "No" Then ShowPayout = "Yes"
            If TeamQty <= 64 And PayDownTo = "FiveEight" Then ShowPayout = "Yes"
            If TeamQty <= 64 And PayDownTo = "NineSixteen" Then ShowPayout = "Yes"
            CheckMatchDetails()
            View2()
        ElseIf View = 3 Then
            Team1 = aStr(117)
            Team2 = aStr(118)
            Team3 = aStr(123)
            CellNumber = 123
            BoardNumber = 45
            TeamNumber(1) = TeamFollowing(117)
            TeamNumber(2) = TeamFollowing(118)
            TeamNumber(3) = TeamFollowing(CellNumber)
            LosingSideCellNumber = "236"
            If TeamQty >= 33 And TeamQty <= 64 Then LosingSideCellNumber = "234"
            ' Views 3 and 4 have no up-to-32 rule, so only FiveEight or NineSixteen turn the
            ' payout on here.
            If TeamQty <= 64 And PayDownTo = "FiveEight" Then ShowPayout = "Yes"
            If TeamQty <= 64 And PayDownTo = "NineSixteen" Then ShowPayout = "Yes"
            CheckMatchDetails()
            View3()
        ElseIf View = 4 Then
            Team1 = aStr(119)
            Team2 = aStr(120)
            Team3 = aStr(124)
            CellNumber = 124
            BoardNumber = 60
            TeamNumber(1) = TeamFollowing(119)
            TeamNumber(2) = TeamFollowing(120)
            TeamNumber(3) = TeamFollowing(CellNumber)
            LosingSideCellNumber = "238"
            If TeamQty >= 33 And TeamQty <= 64 Then LosingSideCellNumber = "232"
            If TeamQty <= 64 And PayDownTo = "FiveEight" Then ShowPayout = "Yes"
            If TeamQty <= 64 And PayDownTo = "NineSixteen" Then ShowPayout = "Yes"
            CheckMatchDetails()
            View4()
        ElseIf View = 5 Then
            Team1 = aStr(125)
            Team2 = aStr(126)
            Team3 = aStr(127)
            CellNumber = 127
            BoardNumber = 63
            TeamNumber(1) = TeamFollowing(125)
            TeamNumber(2) = TeamFollowing(126)
            TeamNumber(3) = TeamFollowing(CellNumber)
            ' Defaults to 250; 19 to 32 teams give 244 instead.
            LosingSideCellNumber = "250"
            If TeamQty >= 19 And TeamQty <= 32 Then
                LosingSideCellNumber = "244"
            Else
            End If
            If TeamQty <= 64 And PayDownTo <> "No" Then ShowPayout = "Yes"
            CheckMatchDetails()
            ViewFinal()
        ElseIf View = 6 Then
            ' The two entrants are read from aStr and TeamFollowing at whatever indices x and y
            ' currently hold, rather than at fixed cells.
            Team1 = aStr(x)
            Team2 = aStr(y)
            Team3 = aStr(253)
            CellNumber = 253
            BoardNumber = 126
            TeamNumber(1) = TeamFollowing(x)
            TeamNumber(2) = TeamFollowing(y)
            TeamNumber(3) = TeamFollowing(CellNumber)
            LosingSideCellNumber = "0"
            CheckMatchDetails()
            ViewGrandFinals()
        End If
    End Sub
    ''' <summary>
    ''' Both match handlers use this to report an empty name box; it only shows the message, so each
    ''' caller exits on its own afterwards.
    ''' </summary>
    Public Sub ImMissingNames()
        MessageBox.Show("I'm missing names in boxes", "Missing Names")
        Exit Sub
    End Sub

    Private Sub MenuItemPrintAlphabeticalList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemPrintAlphabeticalList.Click
        ViewAlphabetical()
        Try
            ' File number 1 is opened for output, replacing any earlier list. An IOException, such
            ' as a missing C:\darts folder, is reported and nothing is printed.
            FileOpen(1, "C:\darts\PrintPlayers.tmt", OpenMode.Output)
        Catch iox As IOException
            MessageBox.Show(iox.Message)
            Exit Sub
        End Try

        ' The name, date and a blank line head the file, so page one carries three lines before
        ' the first player.
        PrintLine(1, TournamentName)
        PrintLine(1, TournamentDate)
        PrintLine(1, "")
        For t = 1 To s1
            ' Str puts a leading space before a non-negative number, and the loop pads it to seven
            ' characters so names start in one column. For example, t = 5 gives " 5" plus five
            ' spaces, and t = 12 gives " 12" plus four.
            PrintString = Str(t)
            Do
                PrintString = PrintString & " "
            Loop Until Len(PrintString) = 7
            ' Each row ends with " - " and the Str of so(t), which also starts with a space for
            ' non-negative values.
            PrintString = PrintString & PlayerName(t) & " - " & Str(so(t))
            PrintLine(1, PrintString)
        Next
        Dim filer(0) As Integer
        filer(0) = 1
        ' FileClose takes its file numbers as an array, so this closes file 1 and flushes the list
        ' before PrintRoutine opens the same path for reading.
        FileClose(filer)
        ' objPrintFont, the margins and LinesPerPage are form fields that
        ' objPrintDocument_PrintPage reads later, so they must be set before PrintRoutine.
        objPrintFont = New Font("Lucida Casual", 10, FontStyle.Bold)
        'Set Margin Properties
        LeftMargin = 20
        TopMargin = 20
        BottomMargin = 0
        LinesPerPage = 54
        PrintRoutine()


    End Sub
    ''' <summary>
    ''' Builds a fresh PrintDocument on each call and lets the user pick a printer, with page
    ''' ranges, selection and print-to-file turned off. The list file is printed only when the
    ''' dialog returns OK.
    ''' </summary>
    Public Sub PrintRoutine()
        Dim objPrintDocument As PrintDocument
        objPrintDocument = New PrintDocument()
        ' This is the same path both print menu handlers write to.
        strFileName = "C:\darts\PrintPlayers.tmt"
        objPrintDocument.DocumentName = "Player Names"

        PrintDialog1.AllowPrintToFile = False
        PrintDialog1.AllowSelection = False
        PrintDialog1.AllowSomePages = False
        PrintDialog1.Document = objPrintDocument

        Dim result As DialogResult = PrintDialog1.ShowDialog()

        'If Dialog is not canceled then print document
        If (result = DialogResult.OK) Then
            'Open the file to be printed
            objStreamToPrint = New StreamReader(strFileName)
            ' The page handler is attached only to this new document, and it reads from
            ' objStreamToPrint, which is opened just above.
            AddHandler objPrintDocument.PrintPage, AddressOf objPrintDocument_PrintPage
            objPrintDocument.PrinterSettings = PrintDialog1.PrinterSettings
            'Output the file
            Try
                ' Print raises PrintPage once per page and returns after the last one. The Finally
                ' therefore closes the reader after every page is drawn, and also if printing
                ' throws.
                objPrintDocument.Print()
            Finally
                'Close the file
                objStreamToPrint.Close()
                objStreamToPrint = Nothing
            End Try
        End If
        ' dStr is cleared whether or not the user printed.
        dStr = ""

    End Sub

    ''' <summary>
    ''' Draws up to LinesPerPage lines from objStreamToPrint per call. The reader keeps its position
    ''' between pages, and the handler asks for another page while unread text remains.
    ''' </summary>
    Public Sub objPrintDocument_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim intCount As Integer
        Dim sngHorizontalPosition As Single
        Dim sngVerticalPosition As Single
        'Set the number of line per page
        Dim sngLinesPerPage As Single = 0
        'Bottom of the printable area
        Dim sngMediaBottom As Single
        'Position of line to be printed
        Dim sngVerticalLinePosition As Single = 0

        'Value to be printed
        Dim strCurrLine As String
        intCount = 0

        'Determine the system defined margins
        sngHorizontalPosition = e.MarginBounds.Left
        sngVerticalPosition = e.MarginBounds.Top
        sngMediaBottom = e.MarginBounds.Bottom
        'Overlay user specified margins
        sngHorizontalPosition = LeftMargin
        ' With the line above, this replaces the printer's margin bounds with the form's
        ' LeftMargin and TopMargin, both 20 from the menu handlers.
        sngVerticalPosition = TopMargin
        sngMediaBottom = BottomMargin

        sngLinesPerPage = e.MarginBounds.Height / objPrintFont.GetHeight(e.Graphics)
        ' The height-based count is overwritten, so each page holds LinesPerPage lines (54)
        ' whatever the paper or font, unless the file runs out first.
        sngLinesPerPage = LinesPerPage
        'Read contents of file to be printed
        strCurrLine = objStreamToPrint.ReadLine()
        While intCount < sngLinesPerPage And strCurrLine IsNot Nothing
            ' Each line sits one font height below the previous one, measured on this page's
            ' Graphics.
            sngVerticalLinePosition = sngVerticalPosition + (intCount * objPrintFont.GetHeight(e.Graphics))

            e.Graphics.DrawString(strCurrLine, objPrintFont, Brushes.Black, sngHorizontalPosition, sngVerticalLinePosition, New StringFormat())
            intCount += 1
            'Read the next line only if there are more
            'lines to be printed for the current page
            If intCount < sngLinesPerPage Then
                ' Reading only while the page still has room leaves the next page's first line
                ' unread in the stream, so no line is lost at a page break.
                strCurrLine = objStreamToPrint.ReadLine()
            End If
        End While
        'Check for more pages to be printed
        If objStreamToPrint.Peek() >= 0 Then
            ' Peek returns -1 at end of file. For example, 3 heading lines plus 60 players make 63
            ' lines, printed as 54 on page one and 9 on page two.
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If

    End Sub

    ''' <summary>
    ''' Writes the same list as the alphabetical item, but SortHiLo and ViewHiLo run first, so rows
    ''' are numbered in the order PlayerName and so hold after them.
    ''' </summary>
    Private Sub MenuItemPrintHiLo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemPrintHiLo.Click
        SortHiLo()
        ViewHiLo()
        Try
            FileOpen(1, "C:\darts\PrintPlayers.tmt", OpenMode.Output)
        Catch iox As IOException
            MessageBox.Show(iox.Message)
            Exit Sub
        End Try

        PrintLine(1, TournamentName)
        PrintLine(1, TournamentDate)
        PrintLine(1, "")
        For t = 1 To s1
            PrintString = Str(t)
            Do
                PrintString = PrintString & " "
            Loop Until Len(PrintString) = 7
            PrintString = PrintString & PlayerName(t) & " - " & Str(so(t))
            PrintLine(1, PrintString)
        Next
        Dim filer(0) As Integer
        filer(0) = 1
        FileClose(filer)
        objPrintFont = New Font("lucida Casual", 10, FontStyle.Bold)
        'Set Margin Properties
        LeftMargin = 20
        TopMargin = 20
        BottomMargin = 0
        LinesPerPage = 54
        PrintRoutine()

    End Sub
End Class
