' Handles several main-form tasks for a dart tournament: printing one block of the loser's playoff
' bracket, switching between single and double elimination, saving the whole tournament to a text
' file, listing free boards, and building 3-man teams either by random draw or by manual entry.
' Everything works through shared form-level fields: s1 counts players in PlayerName and so,
' TeamQty counts teams in t6String and TeamAverage, and UnsavedData holds "*" once a save is done.
' Printing and saving use file channel 1. Manual entry works with file channel 3 and closes it on
' every way out. Most actions that change data set UnsavedData to "Unsaved" so that
' SaveCurrentTournament will write again.
Option Strict Off
Option Explicit On 
Imports System.Math
Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes one block of the loser's playoff bracket to file channel 1, which the caller must
    ''' already have open. Each piece of text is placed by growing a one-space string until its
    ''' length reaches the target column, then appending the text. For example, the header starts
    ''' after 52 characters. Every loop starts at length 1 and stops at its target, so each one
    ''' ends.
    ''' </summary>
    Sub Losers16OrLessFinal()
        PrintLine(1, " ")
        PrintLine(1, " ")
        PrintLine(1, " ")
        PrintString = " "
        Do Until Len(PrintString) = 52
            PrintString = PrintString + " "
        Loop
        PrintString = PrintString + "LOSER'S PLAYOFF ROUNDS"
        PrintLine(1, PrintString)
        PrintLine(1, " ") 'line 12
        PrintString = " " ' line 13
        ' Three spacer lines of 88 spaces each, followed by an empty line.
        Do Until Len(PrintString) = 88
            PrintString = PrintString + " "
        Loop
        PrintLine(1, PrintString)
        PrintString = " " ' line 14
        Do Until Len(PrintString) = 88
            PrintString = PrintString + " "
        Loop
        PrintLine(1, PrintString)
        PrintString = " " ' line 14
        Do Until Len(PrintString) = 88
            PrintString = PrintString + " "
        Loop
        PrintLine(1, PrintString)
        PrintLine(1, "") 'line 15
        PrintString = " " ' line 16
        ' Entries sit after 84 characters, so they line up with the "(" placed after 83 characters
        ' lower down.
        Do Until Len(PrintString) = 84
            PrintString = PrintString + " "
        Loop
        PrintString = PrintString + aStr(233) 'twn
        PrintLine(1, PrintString)
        PrintString = " " ' line 17
        Do Until Len(PrintString) = 84
            PrintString = PrintString + " "
        Loop
        PrintString = PrintString + cStrg + " (FROM ABOVE)"
        PrintLine(1, PrintString)
        '*****************************************************************************
        prStr = aStr(240) ' lose
        ' Pads the text to at least 19 characters so the "(" after it lines up. Longer text gets
        ' no padding and pushes the "(" to the right.
        Do While Len(prStr) < 19
            prStr = prStr + " "
        Loop
        PrintString = " " ' line 16
        Do Until Len(PrintString) = 64
            PrintString = PrintString + " "
        Loop
        PrintString = PrintString + prStr + "("
        PrintLine(1, PrintString)
        PrintString = " " ' line 17
        Do Until Len(PrintString) = 64
            PrintString = PrintString + " "
        Loop
        PrintString = PrintString + cStrg
        PrintLine(1, PrintString)
        '****************************************************************************
        PrintString = " " ' line 16
        Do Until Len(PrintString) = 83
            PrintString = PrintString + " "
        Loop
        PrintString = PrintString + "(" + aStr(232)
        PrintLine(1, PrintString)
        PrintString = " " ' line 17
        Do Until Len(PrintString) = 84
            PrintString = PrintString + " "
        Loop
        PrintString = PrintString + cStrg + " <<<"
        PrintLine(1, PrintString)

    End Sub
    Private Sub MenuItemChangeStyle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemChangeStyle.Click
        StyleChange()
    End Sub

    Private Sub LabelEliminationStyle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelEliminationStyle.Click
        StyleChange()
    End Sub
    ''' <summary>
    ''' Switches dlString between the two elimination styles, then updates the label, the time
    ''' estimate and the save state. A value other than the two styles, blank or "*" is kept as it
    ''' is and only shown.
    ''' </summary>
    Sub StyleChange()
        If dlString = "Single Elimination" Then
            dlString = "Double Elimination"
        ElseIf dlString = "Double Elimination" Then
            dlString = "Single Elimination"
        End If
        '********************************************************** just in case 
        If dlString = "" Or dlString = "*" Then
            dlString = "Single Elimination"
        End If
        LabelEliminationStyle.Text = dlString
        EstimatedTime() 'changed 2-1-15
        UnsavedData = "Unsaved" ' test 3-21-13
        SetNextSaveTime() '2-20-15
    End Sub

    Private Sub MenuItemTournamentLength_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemTournamentLength.Click
        Dim TournamentLengthForm As New TournamentLength
        TournamentLengthForm.ShowDialog(Me)
    End Sub

    Private Sub MenuItemCurrentFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemCurrentFile.Click
        MessageBox.Show(MainTournamentFile)
    End Sub
    ''' <summary>
    ''' Writes every tournament field to MainTournamentFile as one value per line. It returns
    ''' without writing if there is no file, if the name is still the default, if nothing changed
    ''' since the last save, or if the time of day is still before TimeCheck.
    ''' </summary>
    Sub SaveCurrentTournament()
        If MainTournamentFile = "*" Or MainTournamentFile = "" Then
            Exit Sub
            '*****************************************************************************
        ElseIf LabelTournamentName.Text = "Tournament Name" Then
            MessageBox.Show("Enter a Name for this tournament" & Chr(10) & _
            "by clicking Edit/Change Tournament Name.", "Name this Tournament")
            Exit Sub
            '***********************************************************************************
        ElseIf UnsavedData = "*" Then ' already been saved
            Exit Sub
        End If
        If TimeOfDay < TimeCheck Then ' used to be dateandtime.now tested 2-12-12
            Exit Sub
        End If
        ' Output mode replaces the whole file. Only an IOException is caught here; it is shown and
        ' nothing is written.
        Try
            FileOpen(1, MainTournamentFile, OpenMode.Output, OpenAccess.Default, OpenShare.Default)
        Catch ex As IOException
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
        ' Any loader must read the lines in exactly this order. The counts cm, s1 and TeamQty come
        ' near the top, so the variable-length sections written later can be sized before they are
        ' read.
        PrintLine(1, TournamentDate)
        PrintLine(1, cm)
        PrintLine(1, s1)
        PrintLine(1, ma)
        PrintLine(1, maString)
        PrintLine(1, TeamQty)
        PrintLine(1, dlString)
        PrintLine(1, luString)
        ' aStr always takes 253 lines, whatever the tournament size.
        For t = 1 To 253
            PrintLine(1, aStr(t))
        Next t '    *********************
        ' Writes each player as a pair of lines: the name, then its so value.
        If s1 > 0 Then
            For t = 1 To s1
                PrintLine(1, PlayerName(t))
                PrintLine(1, so(t))
            Next t
        End If
        If TeamQty > 0 Then
            For t = 1 To TeamQty
                PrintLine(1, t6String(t))
                PrintLine(1, TeamAverage(t))
            Next t
        End If
        ' StartTime, EndTime, Board, TopWins, BottomWins, Started and StartCheck each take a fixed
        ' 126 lines. TeamFollowing takes 253.
        For t = 1 To 126
            PrintLine(1, StartTime(t))
        Next t
        For t = 1 To 126
            PrintLine(1, EndTime(t))
        Next t
        For t = 1 To 126
            PrintLine(1, Board(t))
        Next t
        For t = 1 To 253
            PrintLine(1, TeamFollowing(t))
        Next t
        For t = 1 To 126
            PrintLine(1, TopWins(t))
        Next t
        ' *******************************************************************************
        For t = 1 To 126
            PrintLine(1, BottomWins(t))
        Next t
        ' **********************************
        For t = 1 To 126
            PrintLine(1, Started(t))
        Next t
        ' **********************************
        For t = 1 To 126
            PrintLine(1, StartCheck(t))
        Next t
        PrintLine(1, MysteryOut)
        PrintLine(1, EntryFee)
        PrintLine(1, SeedingStyle)
        PrintLine(1, TournamentName)
        If cm > 0 Then
            For t = 1 To cm
                PrintLine(1, cmString(t))
            Next t
        End If
        PrintLine(1, TotalIncrease)
        PrintLine(1, srtString)
        PrintLine(1, QtyOfBds)
        'more re start
        PrintLine(1, GameFormat)
        PrintLine(1, MatchFormat)
        PrintLine(1, OneMatch)
        PrintLine(1, PayDownTo)
        PrintLine(1, CheckDetails)
        PrintLine(1, TeamQtyRemaining)
        FileClose(1)
        ' Runs only after the file is closed. It records the save time, marks the data as saved
        ' with "*", and schedules the next save.
        LastSave = TimeOfDay.ToShortTimeString ' test 3-21-13
        LabelLastSave.Text = "Last Save" & Chr(10) & LastSave
        UnsavedData = "*" ' test 12-10-12
        SetNextSaveTime() '2-20-15
    End Sub

    Private Sub MenuItemHowMany_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemHowMany.Click
        MessageBox.Show("64 Teams Maximum" & Chr(10) & Chr(10) & _
        "Maximum Players:" & Chr(10) & _
        "64 Players = Singles" & Chr(10) & _
        "128 Players = 2/Man Teams" & Chr(10) & _
        "192 Players = 3/Man Teams" & Chr(10) & _
        "256 Players = 4/Man Teams")
    End Sub

    Private Sub MenuItemBoardsAvailable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemBoardsAvailable.Click
        AvailableBoards()
    End Sub
    ''' <summary>
    ''' Lists each board number from 1 to QtyOfBds that no match is using. If the board count is
    ''' still zero, it asks for it first.
    ''' </summary>
    Sub AvailableBoards()
        If QtyOfBds = 0 Then
            QuantityOfDartboards()
        End If
        prStr = "*"
        ListBox1.Items.Clear()
        ListBox1.Items.Add("The Total Qty of Boards available today is" & Str(QtyOfBds))
        ListBox1.Items.Add("")
        ListBox1.Items.Add("These boards are free to use.")
        For count = 1 To QtyOfBds
            For t = 1 To 126
                ' A board counts as busy when any of the 126 match slots uses that board and has
                ' "*" in both TopWins and BottomWins, meaning no winner is recorded yet. For
                ' example, board 3 in slot 10 with both still "*" keeps board 3 off the list.
                If Val(Board(t)) = count Then
                    If TopWins(t) = "*" And BottomWins(t) = "*" Then
                        prStr = "No"
                    End If
                End If
            Next t
            If prStr = "*" Then
                ListBox1.Items.Add("Board " & count)
            End If
            ' The flag must be reset for each board, or one busy board would hide every board
            ' after it.
            prStr = "*"
        Next count
    End Sub
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Dim HelpForm As New Help
        HelpForm.ShowDialog(Me)
    End Sub
    ''' <summary>
    ''' Makes 3-man teams by random draw from the s1 entered players. It works only when the player
    ''' count divides by 3 and is no more than 192, and it asks before replacing an existing seeding
    ''' or existing teams.
    ''' </summary>
    Private Sub MenuItemPick3ManLuck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemPick3ManLuck.Click
        If s1 = 0 Then
            MessageBox.Show("No names have been entered")
            Exit Sub
            '**********************************************************
        ElseIf SeedingStyle <> "*" Then
            If MessageBox.Show("This Tournament has already been seeded" & Chr(10) & _
           "Are you sure you want to do this?" & Chr(10) & _
           "This will Re-Start the Tournament.", _
           "Do you want to Re-Start the Tournament?", MessageBoxButtons.YesNo, _
           MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.No Then
                Exit Sub
            End If
        End If
        '**************************************************************************************
        Test1 = Int(s1 / 3) ' will this be a whole number?
        Test2 = s1 / 3
        If Test2 > Test1 Then
            MessageBox.Show("I cannot pick this Tournament" & Chr(10) & _
           "The List is not Even.", "There are " & Bx3Mn.ToString("n") & " Teams")
            Exit Sub
            '*******************************************************************************
        ElseIf s1 > 192 Then
            MessageBox.Show("You have exceeded the maximim of 64 Teams allowed.")
            Exit Sub
            '*******************************************************************************
        End If
        If t6String(1) <> "*" Then
            If MessageBox.Show("These teams have already been picked" & Chr(10) & _
            "Do you want to Re-Pick the teams?" & Chr(10) & _
            "This will Re-Start the Tournament.", "Do you want to Re-Start the Tournament?", _
            MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = vbYes Then
            Else
                Exit Sub
            End If
        End If
        luString = "1" ' must be a draw
        SortHiLo()
        '*************************************************************************************
        ma = 3
        maString = "3/Man Luck of the Draw"
        ' TeamQty is not recalculated until a few lines below, so this still shows the old count.
        ' The label is set again after the draw.
        LabelTeamStyle.Text = Str(TeamQty) & "   " & maString & " Teams"
        '**********************************************
        z = s1
        ' This is exact, because the divisibility check has already passed.
        TeamQty = CInt(s1 / 3)
        If MessageBox.Show("Will this be a Double Elimination Tournament?", _
         "Is this a Double Elimination Tournament?", MessageBoxButtons.YesNo, _
         MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.No Then
            dlString = "Single Elimination"
        Else
            dlString = "Double Elimination"
        End If
        ClearTextBoxes()
        For count = 1 To 64
            TeamAverage(count) = 0
        Next count
        j = 1
        kk = 1
        For t = 1 To TeamQty
            t6String(t) = "*" ' first record needs to have * in it
        Next t
        Randomize()
        ' Works on copies, so removing drawn players does not touch PlayerName or so.
        For t = 1 To s1
            ldString(t) = PlayerName(t) ' build a list that can be picked from
            Stpa(t) = so(t)
        Next t
        For t = 1 To CInt(s1 / 3)
            ' Rnd returns a value from 0 up to but not including 1, so hh runs from 1 to z, the
            ' number of players still undrawn.
            hh = Int((z * Rnd()) + 1)
            hhString = ldString(hh)
            TeamAverage(t) = TeamAverage(t) + Stpa(hh)
            ' Removes the drawn player by moving every later entry down one place. For example,
            ' with z = 6 and hh = 2, entries 3 to 6 move to 2 to 5, and z drops to 5 so the copy
            ' left at the end is no longer drawn.
            For k = hh To z
                be = k + 1 '                       backwards if it goes to zero
                ldString(k) = ldString(be)
                Stpa(k) = Stpa(be)
            Next k
            z = z - 1
            hh = Int((z * Rnd()) + 1)
            vvString = ldString(hh)
            TeamAverage(t) = TeamAverage(t) + Stpa(hh)
            For k = hh To z
                be = k + 1 '                       backwards if it goes to zero
                ldString(k) = ldString(be)
                Stpa(k) = Stpa(be)
            Next k
            z = z - 1
            hv = Int((z * Rnd()) + 1)
            hvString = ldString(hv)
            TeamAverage(t) = TeamAverage(t) + Stpa(hv)
            For k = hv To z
                be = k + 1 '                       backwards if it goes to zero
                ldString(k) = ldString(be)
                Stpa(k) = Stpa(be)
            Next k
            z = z - 1
            ' Divides the sum of the three drawn players' so values by 3 to give the team's mean.
            TeamAverage(t) = TeamAverage(t) / 3 ' added 2-3-15
            ' The team string is the three names joined by "/". AddTeamNumbers then puts a team
            ' number in front of each.
            t6String(t) = hhString & "/" & vvString & "/" & hvString
        Next t
        AddTeamNumbers() ' must do this so that a team number is in front of team
        LabelTeamStyle.Text = Str(TeamQty) & "   " & maString & " Teams"
        SeedingStyle = "*"
        LabelSeedingStyle.Text = SeedingStyle
        LabelEliminationStyle.Text = dlString
        HiLo = "no"
        EstimatedTime() 'changed 2-1-15
        UnsavedData = "Unsaved" ' test 3-21-13
    End Sub

    ''' <summary>
    ''' Starts a new manual 3-man list. It asks first if players already exist, and asks whether
    ''' averages will be entered. It then clears the counts, labels and team averages and hands off
    ''' to Enter3ManManual.
    ''' </summary>
    Private Sub MenuItemStartNew3Man_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemStartNew3Man.Click
        If s1 > 0 Then
            If MessageBox.Show("A List has already been started" & Chr(10) & _
    "Do you want to Start a new one?", "Do you want to Start a New One?", MessageBoxButtons.YesNo, _
    MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) <> vbYes Then
                Exit Sub
            End If
        End If
        ' *****
        If MessageBox.Show("Do you wish to enter Player Averages into this Tournament?", "Do you want to enter Player Averages?", _
        MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = DialogResult.No Then
            EnterAverages = "No"
            srtString = "n"
        Else
            EnterAverages = "Yes"
        End If
        ' Clears the counts so that manual entry numbers players and teams from 1.
        s1 = 0
        TeamQty = 0
        t6String(1) = "*"
        maString = "3/Man Manual Build"
        ma = 3
        assembled = "Yes"
        ListBox1.Items.Clear()
        SeedingStyle = "*"
        LabelSeedingStyle.Text = SeedingStyle
        For count = 1 To 64
            TeamAverage(count) = 0
        Next count
        Randomize()
        ' t runs from 0 to 9999. Str puts a leading space before a non-negative number, so the
        ' path comes out like "C:\darts\DeleteMe 1234.tmp".
        t = Int(10000 * Rnd())
        CheckDetails = "C:\darts\DeleteMe" & Str(t) & ".tmp"
        Enter3ManManual()
    End Sub
    ''' <summary>
    ''' Asks for players three at a time, one team per pass, and keeps going until the user declines
    ''' another team or cancels. s1 and TeamQty go up as entries are made and are rolled back when
    ''' an entry is refused or cancelled, so the counts always match the completed players and
    ''' teams.
    ''' </summary>
    Sub Enter3ManManual()
        Dim s2 As String
        Dim s55 As String
        Dim s6 As String
        Dim ReturnString As Object
        OpenRandomFile()
Index:
        For count = 1 To 3
NextPlayer:
            ' TeamQty goes up once per team, on the first player only. Every rollback below takes
            ' it back down only in the cases where it was raised.
            If count = 1 Then
                TeamQty = TeamQty + 1
            End If
            '******************************
            s1 = s1 + 1
            so(s1) = 0
            ' Above 192 players, the increment just made is undone, file channel 3 is closed, and
            ' entry stops without passing through Finish.
            If s1 > 192 Then
                MessageBox.Show("You've already entered the maximum of 192 names into this 3/Man Tournament")
                s1 = s1 - 1
                If count = 1 Then
                    TeamQty = TeamQty - 1
                End If
                FileClose(3)
                Exit Sub
            End If
            '*******************************************************************************
            If count = 1 Then
                s2 = "Enter New Player's Main List Number or type Player's Name to add into Team # " & Str(TeamQty)
            End If
            ' j still holds the index of the team's first player here, so the prompt shows that
            ' name.
            If count = 2 Then
                s2 = "Enter New Player's Main List Number or type Player's Name to add into Team # " & _
                Str(TeamQty) & Chr(10) & Chr(10) & _
                PlayerName(j) & "/"
            End If
            If count = 3 Then
                s2 = "Enter New Player's Main List Number or type Player's Name to add into Team # " & _
                Str(TeamQty) & Chr(10) & Chr(10) & _
                PrintString
            End If
            If count = 1 Then
                s55 = "Enter 1st Player's Number or Name"
            End If
            If count = 2 Then
                s55 = "Enter 2nd Player's Number or Name"
            End If
            If count = 3 Then
                s55 = "Enter 3rd Player's Number or Name"
            End If
            ' The player count goes into the input box as its default text.
            s6 = s1 ' out file number displayed in message box
            ReturnString = InputBox(s2, s55, s6, 150, 170)
            ' A blank result ends entry and throws away the unfinished team. For example,
            ' cancelling at the second player takes 2 off s1, because both that player and the
            ' first one had already been counted, and takes 1 off TeamQty.
            If ReturnString = "" Then 'CANCEL pressed so go back
                FileClose(3)
                s1 = s1 - count
                TeamQty = TeamQty - 1
                GoTo Finish ' and do math below, start find files
            End If
            o1 = CStr(ReturnString) ' no zero returned
            ' Typed text has a Val of 0, so it is taken as a name rather than a list number. It
            ' gets an so value of 40 unless an average is then entered.
            If Val(o1) <= 0 Then ' then initials were entered
                j = s1 ' initials so make the for j = 1 to s1 not so pretty but effective
                PlayerName(j) = o1
                so(j) = 40
                If EnterAverages = "Yes" Then
                    srtString = "y" ' asking if srtstring is high so alpha population list
                    EnterThisPlayersAverage()
                Else
                    srtString = "n"
                End If
            Else
                j = s1
                re = Val(o1)
                ' A number above NameCount is refused and the same player slot is asked for again.
                ' The counts are undone first so that NextPlayer can raise them again.
                If re > NameCount Then
                    MessageBox.Show("You entered a number too high.", "Highest number is " & Str(NameCount))
                    s1 = s1 - 1
                    If count = 1 Then
                        TeamQty = TeamQty - 1
                    End If
                    GoTo NextPlayer
                End If
                ' The name is built from Name1 and Name2, which NameRecordRead fills. The average
                ' comes from ag only when averages are being entered.
                NameRecordRead()
                PlayerName(j) = Name1 & " " & Name2
                If EnterAverages = "Yes" Then
                    so(j) = ag
                Else
                    so(j) = 0

                End If
            End If
            '*********************
            If count = 1 Then
                PrintString = PlayerName(j)
                TeamAverage(TeamQty) = so(j)
            End If
            If count = 2 Then
                PrintString = PrintString & "/" & PlayerName(j)
                TeamAverage(TeamQty) = TeamAverage(TeamQty) + so(j)
            End If
            ' The third player completes the team. The summed so values become a mean of three, or
            ' 0 when averages are not being used.
            If count = 3 Then
                PrintString = PrintString & "/" & PlayerName(j)
                If EnterAverages = "Yes" Then
                    TeamAverage(TeamQty) = (TeamAverage(TeamQty) + so(j)) / 3 'added 2-6-15
                Else
                    TeamAverage(TeamQty) = 0
                End If
                t6String(TeamQty) = PrintString
                ' Puts the team number in front of the names. For example, Str(5) is " 5", which
                ' is padded to 7 characters and then left-trimmed, giving "5" followed by five
                ' spaces and then the names.
                PrintString = Str(TeamQty)
                Do Until Len(PrintString) = 7
                    PrintString = PrintString & " "
                Loop
                t6String(TeamQty) = PrintString & t6String(TeamQty)
                t6String(TeamQty) = LTrim(t6String(TeamQty))
            End If
            ' ********************************************************************************************
            ResetBoxes()
        Next count ' go back and pick up another
        If EnterAverages = "Yes" Then
            PrintString = t6String(TeamQty) & "  " & _
            String.Format("{0:n2}", TeamAverage(TeamQty))
        Else
            PrintString = t6String(TeamQty)
        End If
        ListBox1.Items.Add(PrintString)
        If MessageBox.Show("You've completed this team." & Chr(10) & _
        "Do you want to enter another team?", "Do you want to enter another team?", _
                MessageBoxButtons.YesNo, MessageBoxIcon.Question) = vbYes Then
            ' Jumping back to Index starts the For loop again at the first player of the next
            ' team.
            GoTo Index
        End If
        '*****************************************************************************
Finish:
        AddTeamNumbers() ' must do this so that a team number is in front of team
        FileClose(3)
        ResetBoxes() 'testing 2-36-13
        LabelTeamStyle.Text = Str(TeamQty) & "   " & maString & " Teams"
        UnsavedData = "Unsaved" ' test 3-21-13
    End Sub

    ''' <summary>
    ''' Adds more teams to an existing list. Enter3ManManual carries on from the current s1 and
    ''' TeamQty.
    ''' </summary>
    Private Sub MenuItemAddTo3Man_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemAddTo3Man.Click
        If TeamQty = 0 Then
            MessageBox.Show("There is no Team List Started.  Start a new List.")
        Else
            Enter3ManManual()

        End If
    End Sub
    ''' <summary>
    ''' Each match label turns red while the mouse is over it and goes back to white when the mouse
    ''' leaves.
    ''' </summary>
    Private Sub LabelMatch1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch1.MouseEnter
        LabelMatch1.BackColor = Color.Red
    End Sub
    Private Sub LabelMatch1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch1.MouseLeave
        LabelMatch1.BackColor = Color.White
    End Sub
    Private Sub LabelMatch2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch2.MouseEnter
        LabelMatch2.BackColor = Color.Red
    End Sub
    Private Sub LabelMatch2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch2.MouseLeave
        LabelMatch2.BackColor = Color.White
    End Sub
    Private Sub LabelMatch3_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch3.MouseEnter
        LabelMatch3.BackColor = Color.Red
    End Sub
    Private Sub LabelMatch3_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch3.MouseLeave
        LabelMatch3.BackColor = Color.White
    End Sub
    Private Sub LabelMatch4_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch4.MouseEnter
        LabelMatch4.BackColor = Color.Red
    End Sub
    Private Sub LabelMatch4_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch4.MouseLeave
        LabelMatch4.BackColor = Color.White
    End Sub
    Private Sub LabelMatch5_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch5.MouseEnter
        LabelMatch5.BackColor = Color.Red
    End Sub
End Class
