''' <summary>
''' A form that loads one match's state from fixed files under C:\darts, lets the user record legs
''' won, the board and whether play started, then saves that state back or prints a match sheet.
''' Load reads Details.det, then CheckDetails.det for the tournament and the current screen slot,
''' then CheckFreeBoards.frb for all slots, and ends by listing free boards. Edits to the wins boxes
''' pick the advancing team, store "*" for no result and set UnsavedData to "Unsaved". Exit writes
''' state to CheckDetails.det. Print writes PrintDetails.det, which PrintRoutine and the PrintPage
''' handler send to the printer, sharing objStreamToPrint and objPrintFont.
''' </summary>
Public Class CheckMatchDetails
    Public AlreadyEntered As String
    Public BoardIn As String
    Public BoardOut As String
    Public WinLoseSide As String
    Public maString As String 'Doubles or singles
    Public ShowPayout As String
    Public PayDownTo As String
    Public FiveEight As String
    Public ThreeFour As String
    Public prStr As String
    Public GameFormat As String
    Public MatchFormat As String
    Public PastBoards(64) As String
    ''' <summary>
    ''' t6String is indexed by team number and filled for 1 to TeamQty on load, so TeamQty must not
    ''' exceed 64.
    ''' </summary>
    Public t6String(64) As String
    ''' <summary>
    ''' These arrays are indexed by BoardNumber, the screen slot; loops start at 1, so slot 0 is not
    ''' used. Only Board, TopWins and BottomWins are filled for every slot; the rest are filled only
    ''' at BoardNumber.
    ''' </summary>
    Public Board(126) As String
    Public StartTime(126) As String
    Public EndTime(126) As String
    Public CheckDetails As String
    Public Started(126) As String
    Public StartCheck(126) As String
    Public TournamentName As String
    Public TournamentDate As String
    Public Team1 As String
    Public Team2 As String
    Public Team3 As String
    Public Team4 As String
    Public LosingSideView As String
    Public ReturnTo As String
    ''' <summary>
    ''' A wins value of "*" means no result recorded; empty and "0" entries are stored as "*".
    ''' </summary>
    Public TopWins(126) As String
    Public BottomWins(126) As String
    Public UnsavedData As String
    Public PrintString As String 'used for matchup on form and dispatch results
    ''' <summary>
    ''' TeamNumber(1) and TeamNumber(2) are the two sides, TeamNumber(3) is the side that advances;
    ''' all three index t6String.
    ''' </summary>
    Public TeamNumber(4) As Integer 'match #-
    Public TeamQty As Integer
    Public TeamFollowingNumber As Integer
    Public TeamQtyRemaining As Integer
    Public OneMatch As Integer
    Public View As Integer
    Public CellNumber As Integer
    Public BoardNumber As Integer
    Public c As Integer
    Public count As Integer
    Public QtyOfBds As Integer
    Public t As Integer
    Public strFileName As String
    ''' <summary>
    ''' Open only while PrintRoutine runs Print, so PrintPage can read it across pages.
    ''' </summary>
    Private objStreamToPrint As System.IO.StreamReader
    ''' <summary>
    ''' Set by ButtonPrint_Click and replaced inside PrintPage as lines are drawn, so each page
    ''' starts in the font left by the previous one.
    ''' </summary>
    Private objPrintFont As Font
    ''' <summary>
    ''' Set by ButtonPrint_Click before PrintRoutine; PrintPage positions text from these instead of
    ''' the page margins.
    ''' </summary>
    Public TopMargin As Integer
    Public LeftMargin As Integer
    Public BottomMargin As Integer
    Public LinesPerPage As Integer


    Private Sub CheckMatchDetails_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Only the first value of Details.det is read; if any open fails, a message is shown and
        ' the form stays partly filled.
        Try
            FileOpen(1, "C:\darts\Details.det", OpenMode.Input) 'Match details
        Catch exp As System.IO.IOException
            MessageBox.Show(exp.Message)
            Exit Sub
        End Try
        Input(1, CheckDetails)
        FileClose(1)

        ' Input reads values in sequence, so this order must match the file exactly; one missing
        ' field shifts every later value.
        Try
            FileOpen(1, "C:\darts\CheckDetails.det", OpenMode.Input) 'Saved details
        Catch exp As System.IO.IOException
            MessageBox.Show(exp.Message)
            Exit Sub
        End Try
        Input(1, TournamentName)
        Input(1, TournamentDate)
        Input(1, TeamQty)
        For t = 1 To TeamQty
            Input(1, t6String(t))
        Next
        Input(1, TeamNumber(1))
        Input(1, TeamNumber(2))
        Input(1, TeamNumber(3))
        Input(1, Team1)
        Input(1, Team2)
        Input(1, Team3)
        Input(1, Team4)
        Input(1, CellNumber)
        ' BoardNumber is read before the values stored at its slot, so it must be within 0 to 126.
        Input(1, BoardNumber)
        Input(1, Board(BoardNumber))
        Input(1, maString)
        Input(1, StartTime(BoardNumber))
        Input(1, EndTime(BoardNumber))
        Input(1, Started(BoardNumber))
        Input(1, StartCheck(BoardNumber))
        Input(1, TopWins(BoardNumber))
        Input(1, BottomWins(BoardNumber))
        Input(1, ReturnTo)
        Input(1, TeamFollowingNumber)
        Input(1, UnsavedData)
        Input(1, QtyOfBds)
        Input(1, GameFormat)
        Input(1, MatchFormat)
        Input(1, OneMatch)
        Input(1, WinLoseSide)
        Input(1, View)
        Input(1, LosingSideView)
        Input(1, PayDownTo)
        Input(1, ShowPayout)
        Input(1, TeamQtyRemaining)
        FileClose(1)

        LabelTeam1.Text = team1
        LabelTeam2.Text = Team2
        LabelTeam3.Text = Team3
        ' Singles skips the team detail labels and the Advances label.
        If maString = "Singles" Then GoTo 10
        Label4.Text = t6String(TeamNumber(1))
        Label5.Text = t6String(TeamNumber(2))
        Label6.Text = t6String(TeamNumber(3))
        ' An empty Label6 means no winner yet, so "Advances" stays hidden.
        If Label6.Text = "" Then
        Else
            LabelAdvances.Text = "Advances"
        End If
10:     TextBoxBoard.Text = Board(BoardNumber)
        Label1.Text = "Games (Legs) won for ->  " & Team1
        Label2.Text = "Games (Legs) won for ->  " & Team2
        TextBoxWins1.Text = TopWins(BoardNumber)
        TextBoxWins2.Text = BottomWins(BoardNumber)
        ' Both "*" means no result yet; AlreadyEntered then lets a click handler decrement
        ' TeamQtyRemaining once.
        If TextBoxWins1.Text = "*" And TextBoxWins2.Text = "*" Then
            AlreadyEntered = "No"
        Else : AlreadyEntered = "Yes"
        End If
        ' Checking the box fires CheckBox1_CheckedChanged, which also writes Started and marks the
        ' data unsaved.
        If Started(BoardNumber) = "Yes" Then CheckBox1.Checked = True
        LabelTime.Text = StartTime(BoardNumber)
        LabelEnd.Text = EndTime(BoardNumber)

        Try
            FileOpen(1, "C:\darts\CheckFreeBoards.frb", OpenMode.Input) 'Open FreeBoards file
        Catch exp As System.IO.IOException
            MessageBox.Show(exp.Message)
            Exit Sub
        End Try
        ' Replaces Board, TopWins and BottomWins for all slots, including the current one read
        ' above, and QtyOfBds.
        For t = 1 To 126
            Input(1, Board(t))
            Input(1, TopWins(t))
            Input(1, BottomWins(t))
        Next t
        Input(1, QtyOfBds)
        FileClose(1)

        ' BoardIn keeps the board as loaded; Exit and Print restamp times when BoardOut, set when
        ' the board text changes, differs from it.
        BoardIn = Board(BoardNumber)
        ' Str gives a leading space for positive numbers, so slot 5 shows "( Screen Location  5
        ' )".
        LabelScreenLocation.Text = "( Screen Location " & Str(BoardNumber) & " )"
        If ShowPayout = "Yes" Then LabelPayRound.Text = "This Round Pays" & vbLf & "$ $ $"
        ' Must run after the free-boards read, since it scans every slot up to QtyOfBds boards.
        AvailableBoards()
    End Sub
    Private Sub TextBoxWins1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxWins1.TextChanged
        ' Val reads the leading number, so "*" and "" count as 0; "2" against "*" makes Team1
        ' advance. Equal values change nothing and keep the previous Team3.
        If Val(TextBoxWins1.Text) > Val(TextBoxWins2.Text) Then
            LabelTeam3.Text = team1
            team3 = team1
            ' With ReturnTo "WinningSide", the losing side and its number are kept in Team4 and
            ' TeamFollowingNumber.
            If ReturnTo = "WinningSide" Then
                Team4 = Team2
                TeamFollowingNumber = TeamNumber(2)
            End If
            ' Copying the winner's number makes Label6 and the saved TeamNumber(3) refer to the
            ' advancing team.
            TeamNumber(3) = TeamNumber(1)

            LabelAdvances.Text = "Advances"
            If maString <> "Singles" Then Label6.Text = t6String(TeamNumber(3))
        End If
        If Val(TextBoxWins2.Text) > Val(TextBoxWins1.Text) Then
            LabelTeam3.Text = team2
            team3 = Team2
            If ReturnTo = "WinningSide" Then
                Team4 = team1
                TeamFollowingNumber = TeamNumber(1)
            End If
            TeamNumber(3) = TeamNumber(2)
            LabelAdvances.Text = "Advances"
            If maString <> "Singles" Then Label6.Text = t6String(TeamNumber(3))
        End If
        ' Only the top side's value is stored here; the bottom side is stored by
        ' TextBoxWins2_TextChanged.
        TopWins(BoardNumber) = (TextBoxWins1.Text)
        If TopWins(BoardNumber) = "" Then TopWins(BoardNumber) = "*"
        If TopWins(BoardNumber) = "0" Then TopWins(BoardNumber) = "*"
        UnsavedData = "Unsaved"
    End Sub
    ''' <summary>
    ''' Uses the same winner logic as TextBoxWins1_TextChanged, but stores the bottom side's wins.
    ''' </summary>
    Private Sub TextBoxWins2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxWins2.TextChanged
        If Val(TextBoxWins1.Text) > Val(TextBoxWins2.Text) Then
            LabelTeam3.Text = team1
            team3 = team1
            If ReturnTo = "WinningSide" Then Team4 = Team2
            If ReturnTo = "WinningSide" Then
                Team4 = Team2
                TeamFollowingNumber = TeamNumber(2)
            End If
            TeamNumber(3) = TeamNumber(1)
            LabelAdvances.Text = "Advances"
            If maString <> "Singles" Then Label6.Text = t6String(TeamNumber(3))
        End If
        If Val(TextBoxWins2.Text) > Val(TextBoxWins1.Text) Then
            LabelTeam3.Text = team2
            team3 = Team2
            If ReturnTo = "WinningSide" Then Team4 = team1
            If ReturnTo = "WinningSide" Then
                Team4 = team1
                TeamFollowingNumber = TeamNumber(1)
            End If
            TeamNumber(3) = TeamNumber(2)
            LabelAdvances.Text = "Advances"
            If maString <> "Singles" Then Label6.Text = t6String(TeamNumber(3))
        End If
        BottomWins(BoardNumber) = (TextBoxWins2.Text)
        If BottomWins(BoardNumber) = "" Then BottomWins(BoardNumber) = "*"
        If BottomWins(BoardNumber) = "0" Then BottomWins(BoardNumber) = "*"
        UnsavedData = "Unsaved"
    End Sub
    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        ' Output mode empties the file on open; if the open fails, nothing is saved and the form
        ' stays open.
        Try
            FileOpen(1, "C:\darts\CheckDetails.det", OpenMode.Output) 'Match details and Controls
        Catch exp As System.IO.IOException
            MessageBox.Show(exp.Message)
            Exit Sub
        End Try
        ' A changed board gets new start, end and check times, and Started is reset before saving.
        If BoardIn = BoardOut Then GoTo Print
        SetStartTime()
Print:
        ShowPayout = "No"
        ' Val("*") is 0, so with "*" on both sides Team4 is saved as "*".
        If Val(TopWins(BoardNumber)) < 1 And Val(BottomWins(BoardNumber)) < 1 Then
            Team4 = "*"
        End If
        ' PrintLine writes one value per line; this order is what the next reader of the file
        ' depends on.
        PrintLine(1, TeamNumber(1))
        PrintLine(1, TeamNumber(2))
        PrintLine(1, TeamNumber(3))
        PrintLine(1, Team1)
        PrintLine(1, Team2)
        PrintLine(1, Team3)
        PrintLine(1, Team4)
        PrintLine(1, CellNumber)
        PrintLine(1, BoardNumber)
        PrintLine(1, Board(BoardNumber))
        PrintLine(1, StartTime(BoardNumber))
        PrintLine(1, EndTime(BoardNumber))
        PrintLine(1, Started(BoardNumber))
        PrintLine(1, StartCheck(BoardNumber))
        PrintLine(1, TopWins(BoardNumber))
        PrintLine(1, BottomWins(BoardNumber))
        PrintLine(1, ReturnTo)
        PrintLine(1, TeamFollowingNumber)
        PrintLine(1, UnsavedData)
        PrintLine(1, ShowPayout)
        PrintLine(1, TeamQtyRemaining)
        FileClose(1)
        Me.Close()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        SetStartTime()
    End Sub

    Public Sub SetStartTime()
        Dim strt As DateTime
        ' Only the short time text is kept, so the date part of the DateTime is not used.
        strt = TimeOfDay
        LabelTime.Text = strt.ToShortTimeString()
        StartTime(BoardNumber) = strt.ToShortTimeString
        Dim strtEnd As DateTime
        ' With a start of 7:05 PM and OneMatch 30, the end is 7:35 PM; the check time is always
        ' start plus 10 minutes.
        strtEnd = strt.AddMinutes(OneMatch)
        LabelEnd.Text = strtEnd.ToShortTimeString
        EndTime(BoardNumber) = strtEnd.ToShortTimeString
        Dim strtREnd As DateTime
        strtREnd = strt.AddMinutes(10)
        StartCheck(BoardNumber) = strtREnd.ToShortTimeString
        ' Unchecking fires CheckBox1_CheckedChanged when the box was checked, which writes "No"
        ' again.
        Started(BoardNumber) = "No"
        CheckBox1.Checked = False
        UnsavedData = "Unsaved"
    End Sub

    Private Sub ButtonPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrint.Click
        ' A changed board is restamped before writing, so the sheet shows the new assignment time.
        If BoardIn = BoardOut Then GoTo Print
        SetStartTime()
Print:
        Try
            FileOpen(1, "C:\darts\PrintDetails.det", OpenMode.Output) 'Saved details
        Catch exp As System.IO.IOException
            MessageBox.Show(exp.Message)
            Exit Sub
        End Try
        PrintString = TournamentName
        PrintLine(1, PrintString)
        PrintLine(1, "")
        PrintString = TournamentDate
        PrintLine(1, PrintString)
        PrintLine(1, team1)
        PrintLine(1, t6String(TeamNumber(1)))
        PrintLine(1, "")
        PrintLine(1, team2)
        PrintLine(1, t6String(TeamNumber(2)))
        PrintLine(1, "")
        PrintString = "Games played in each of these Matches are " & (GameFormat)
        PrintLine(1, PrintString)
        PrintString = "The Format for each of these Matches is " & (MatchFormat)
        ' Spaces are added up to 73 characters, so both payout notes start in the same column.
        If ShowPayout = "Yes" Then
            Do
                PrintString = PrintString & " "
            Loop Until Len(PrintString) = 73
            PrintString = PrintString & "(The Loser of this Round)"
        End If
        PrintLine(1, PrintString)
        PrintString = "ADO Rules 23 through 25 apply to the beginning of each game."
        If ShowPayout = "Yes" Then
            Do
                PrintString = PrintString & " "
            Loop Until Len(PrintString) = 73
            PrintString = PrintString & "(Gets Paid $ $ $)"
        End If
        PrintLine(1, PrintString)
        PrintString = "The winner of the cork also chooses the Choice Game if applicable."
        PrintLine(1, PrintString)
        PrintString = "Current ADO Rules apply to all Games and Formats in this Tournament"
        PrintLine(1, PrintString)
        PrintLine(1, "")
        PrintString = "Board Number - " & Board(BoardNumber)
        PrintString = PrintString & "                              Match Assigned at " & StartTime(BoardNumber)
        PrintLine(1, PrintString)
        PrintLine(1, "")
        PrintString = "Games (Legs) Won for " & (team1)
        PrintString = PrintString & " _____________"
        PrintLine(1, PrintString)
        PrintString = ""
        PrintLine(1, PrintString)
        PrintString = "Games (Legs) Won for " & (Team2)
        PrintString = PrintString & " _____________"
        PrintLine(1, PrintString)
        ' Blank lines push the footer line down the page.
        For t = 1 To 8
            PrintLine(1, "")
        Next t
        ' For example, "(Winning Side     View  2     Screen Location  5)"; the losing side prints
        ' its LosingSideView text instead of a number.
        PrintString = "(" & WinLoseSide
        If WinLoseSide = "Winning Side" Then
            PrintString = PrintString & "     View " & Str(View)
        Else : PrintString = PrintString & "     " & LosingSideView & " View"
        End If
        PrintString = PrintString & "     Screen Location " & Str(BoardNumber) & ")"
        PrintLine(1, PrintString)
        FileClose(1)
        ' Resetting the font here makes each print job start with the large title font.
        objPrintFont = New Font("Lucida Casual", 18, FontStyle.Bold)
        LeftMargin = 20
        TopMargin = 20
        BottomMargin = 0
        LinesPerPage = 74
        PrintRoutine()
    End Sub

    Public Sub PrintRoutine()
        ' A new document is made for each print, so the PrintPage handler is attached only to this
        ' job.
        Dim objPrintDocument As New Printing.PrintDocument
        strFileName = "C:\darts\PrintDetails.det"
        objPrintDocument.DocumentName = "Match Details"
        PrintDialog1.AllowPrintToFile = False
        PrintDialog1.AllowSelection = False
        PrintDialog1.AllowSomePages = False
        PrintDialog1.Document = objPrintDocument
        ' If the dialog is cancelled, PrintDetails.det stays written but nothing is printed.
        If PrintDialog1.ShowDialog = DialogResult.OK Then
            ' The reader stays open while Print raises PrintPage for each page and is closed only
            ' after Print returns or fails.
            objStreamToPrint = New System.IO.StreamReader(strFileName)
            AddHandler objPrintDocument.PrintPage, AddressOf objPrintDocument_PrintPage
            objPrintDocument.PrinterSettings = PrintDialog1.PrinterSettings
            Try
                objPrintDocument.Print()
            Finally
                objStreamToPrint.Close()
                objStreamToPrint = Nothing
            End Try
        End If
    End Sub

    Public Sub objPrintDocument_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        Dim intCount As Integer
        Dim sngLinesPerPage As Single = 0
        Dim sngYPosition As Single
        Dim sngXPosition As Single
        Dim strNextLine As String
        Dim sngYPosition_a As Single = 0
        Dim intMarginBottom As Single
        intCount = 0

        sngXPosition = e.MarginBounds.Left
        sngYPosition = e.MarginBounds.Top
        intMarginBottom = e.MarginBounds.Bottom

        ' Text positions come from the fields set by ButtonPrint_Click, 20 by 20 for the match
        ' sheet.
        sngXPosition = LeftMargin
        sngYPosition = TopMargin
        intMarginBottom = BottomMargin

        sngLinesPerPage = e.MarginBounds.Height / objPrintFont.GetHeight(e.Graphics)
        ' The page holds LinesPerPage lines, 74 from ButtonPrint_Click.
        sngLinesPerPage = LinesPerPage
        strNextLine = objStreamToPrint.ReadLine
        Do While intCount < sngLinesPerPage And Not strNextLine Is Nothing
            ' Line n is drawn at TopMargin plus n times the height of the font in effect now, so
            ' spacing follows the current font, not the fonts of earlier lines.
            sngYPosition_a = sngYPosition + ( _
       intCount * objPrintFont.GetHeight(e.Graphics))
            e.Graphics.DrawString(strNextLine, objPrintFont, _
                  Brushes.Black, sngXPosition, sngYPosition_a, _
                  New StringFormat)
            intCount += 1

            ' Font changes take effect after a line is drawn and count from the top of each page,
            ' so a second page repeats the same switches.
            If intCount = 1 Then
                objPrintFont = New Font("Times New Roman", 10, FontStyle.Bold)
            End If
            If intCount = 3 Then
                objPrintFont = New Font("Times New Roman", 14, FontStyle.Bold)
            End If
            If intCount = 17 Then
                objPrintFont = New Font("Courier New", 14, FontStyle.Bold)
            End If
            If intCount = 20 Then
                objPrintFont = New Font("Arial", 10)
            End If
            ' No line is read once the page is full, so the next page begins with a fresh
            ' ReadLine.
            If intCount < sngLinesPerPage Then
                strNextLine = objStreamToPrint.ReadLine
            End If

        Loop
        ' Another PrintPage call follows while a line is still held in strNextLine.
        If strNextLine <> Nothing Then
            e.HasMorePages = True
        Else : e.HasMorePages = False
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Started follows the box, so a cleared box saves "No".
        If CheckBox1.Checked = True Then Started(BoardNumber) = "Yes"
        If CheckBox1.Checked = False Then Started(BoardNumber) = "No"
        UnsavedData = "Unsaved"
    End Sub
    Private Sub TextBoxBoard_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxBoard.TextChanged
        ' BoardOut follows each edit so Exit and Print can tell whether the board changed from
        ' BoardIn.
        Board(BoardNumber) = TextBoxBoard.Text
        BoardOut = Board(BoardNumber)
        UnsavedData = "Unsaved"
    End Sub
    ''' <summary>
    ''' Board numbers 1 to QtyOfBds are listed unless a slot with that board has "*" on both sides.
    ''' With QtyOfBds 4 and slot 7 on board "2" with no result, boards 1, 3 and 4 are listed.
    ''' Non-numeric board text gives Val 0 and matches no board.
    ''' </summary>
    Public Sub AvailableBoards()
        prStr = "*"
        ListBox1.Items.Clear()
        ListBox1.Items.Add("Free Boards")

        For count = 1 To QtyOfBds
            For t = 1 To 126
                If Val(Board(t)) = count Then
                    If TopWins(t) = "*" And BottomWins(t) = "*" Then
                        prStr = "No"
                    End If
                End If
            Next t
            If prStr = "*" Then
                ListBox1.Items.Add("Board " & count)
            End If
            ' Reset so each board number is tested on its own.
            prStr = "*"
        Next count
    End Sub
    'MouseEnter and Leave Routines Changes Text box color
    Private Sub TextBoxWins1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxWins1.MouseEnter
        TextBoxWins1.BackColor = Color.Yellow
    End Sub
    Private Sub TextBoxWins1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxWins1.MouseLeave
        TextBoxWins1.BackColor = Color.White
    End Sub
    Private Sub TextBoxWins2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxWins2.MouseEnter
        TextBoxWins2.BackColor = Color.Yellow
    End Sub
    Private Sub TextBoxWins2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxWins2.MouseLeave
        TextBoxWins2.BackColor = Color.White
    End Sub
    Private Sub TextBoxWins1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxWins1.Click
        'Handles a label click instead of just typing in the number
        If MatchFormat = "Best 2 out of 3" Then TextBoxWins1.Text = "2"
        If MatchFormat = "Best 3 out of 5" Then TextBoxWins1.Text = "3"
        If MatchFormat = "Best 4 out of 7" Then TextBoxWins1.Text = "4"
        TextBoxWins2.Text = "*"
        ' Only the first click after load decrements the count, even if the other side is clicked
        ' later.
        If AlreadyEntered = "No" Then
            TeamQtyRemaining = TeamQtyRemaining - 1
            AlreadyEntered = "Yes"
        End If
    End Sub
    ''' <summary>
    ''' Uses the same logic as TextBoxWins1_Click, with the bottom side as winner.
    ''' </summary>
    Private Sub TextBoxWins2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxWins2.Click
        'Handles a label click instead of just typing in the number
        If MatchFormat = "Best 2 out of 3" Then TextBoxWins2.Text = "2"
        If MatchFormat = "Best 3 out of 5" Then TextBoxWins2.Text = "3"
        If MatchFormat = "Best 4 out of 7" Then TextBoxWins2.Text = "4"
        TextBoxWins1.Text = "*"
        If AlreadyEntered = "No" Then
            TeamQtyRemaining = TeamQtyRemaining - 1
            AlreadyEntered = "Yes"
        End If
    End Sub
    Private Sub TextBoxBoard_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxBoard.MouseEnter
        ' Highlights the board box on hover, the same way as the wins boxes.
        TextBoxBoard.BackColor = Color.Yellow
    End Sub
    Private Sub TextBoxBoard_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxBoard.MouseLeave
        TextBoxBoard.BackColor = Color.White
    End Sub
End Class
