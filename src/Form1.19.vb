' Menu and button handlers on the main form that print the team list, pass remaining-player data
' to and from a dialog through a text file, adjust the pot increase, check match timing and build
' 2-man and 4-man team lists by hand. They share form-level state such as TeamQty, s1, t6String,
' the tournament name and date, and per-match arrays indexed 1 to 126. File number 1 is opened,
' written and closed before control passes on, to PrintRoutine or to the RemainingPlayers dialog.
' The manual-build handlers reset the list counters and then call an entry routine that reads
' player records through file number 3.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' Only delegates, so PrintTeamList can also be called from elsewhere without a menu event.
    ''' </summary>
    Private Sub MenuItemTeamList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemTeamList.Click
        PrintTeamList()
    End Sub
    ''' <summary>
    ''' Builds the print file as a header (name, date, blank line) plus one line per team, then sets
    ''' the font and margins that PrintRoutine uses. Because the Catch names a variable declared as
    ''' IOException, only IOException is caught; on that error the user sees the message and nothing
    ''' is printed.
    ''' </summary>
    Sub PrintTeamList()
        'Take the Team List numbers and put them in a file to print at the correct place
        Dim a As System.IO.IOException

        Try
            FileOpen(1, "C:\darts\PrintPlayers.tmt", OpenMode.Output)
        Catch a

            MessageBox.Show(a.Message)
            Exit Sub
        End Try
        PrintLine(1, TournamentName)
        PrintLine(1, TournamentDate)
        PrintLine(1, "")
        ' With TeamQty at 0 the loop does not run and the file holds only the three header lines.
        For t = 1 To TeamQty
            PrintLine(1, t6String(t))
        Next t
        ' FileClose takes a list of file numbers; this one-element array closes only file 1, so
        ' any other open file stays open.
        Dim MyCheckFile(0) As Integer
        MyCheckFile(0) = 1
        FileClose(MyCheckFile)

        'Set new Printfont
        objPrintFont = New Font("lucida Casual", 10, FontStyle.Bold)

        'setup margins
        LeftMargin = 20
        ' Margins and lines per page are form-level fields, set here because PrintRoutine is
        ' called with no arguments.
        TopMargin = 20
        BottomMargin = 0
        LinesPerPage = 54
        'call print routine
        PrintRoutine()

    End Sub
    ''' <summary>
    ''' Writes the state in a fixed order: name, date, s1, ma, TeamQty, the team strings,
    ''' TournamentSet, tr, tr remaining strings, TeamQtyRemaining. It then shows the dialog modally
    ''' and reads back from the start of the same file only TournamentSet, tr and the tr strings.
    ''' </summary>
    Private Sub MenuItemRemainingPlayers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemRemainingPlayers.Click
        Dim MyDialogBox3 As RemainingPlayers
        Dim a As System.IO.IOException
        Try
            FileOpen(1, "C:\darts\RemainingPlayers.tmt", OpenMode.Output)
        Catch a
            MessageBox.Show(a.Message)
            Exit Sub
        End Try
        'Write to file.
        PrintLine(1, TournamentName)
        PrintLine(1, TournamentDate)
        PrintLine(1, s1)
        PrintLine(1, ma)
        PrintLine(1, TeamQty)
        If TeamQty > 0 Then
            For t = 1 To TeamQty
                PrintLine(1, t6String(t))
            Next t
        End If
        PrintLine(1, TournamentSet)
        PrintLine(1, tr)
        ' tr is written before the strings so that a reader knows how many entries follow.
        For t = 1 To tr
            PrintLine(1, rmnString(t))
        Next t
        PrintLine(1, TeamQtyRemaining)
        'Close file
        Dim MyCheckFile(0) As Integer
        MyCheckFile(0) = 1
        ' The file must be closed before the dialog opens so that the dialog can use the same
        ' path.
        FileClose(MyCheckFile)

        'Load updated data

        MyDialogBox3 = New RemainingPlayers()
        'Shows MyDialogBox as a modal dialog and determines its owner.
        MyDialogBox3.ShowDialog(Me)


        'Read file

        Try
            ' If reopening fails, TournamentSet, tr and rmnString keep their values from before
            ' the dialog.
            FileOpen(1, "C:\darts\RemainingPlayers.tmt", OpenMode.Input)
        Catch a
            MessageBox.Show(a.Message)
            Exit Sub
        End Try


        'Read from file.
        Try
            ' The Finally closes file 1 even when Input throws, for example when the file has
            ' fewer entries than tr says; the exception still propagates.
            Input(1, TournamentSet)
            Input(1, tr)
            ' tr is read first, so the loop bound is the count stored in the file, not the value
            ' written earlier.
            For t = 1 To tr
                Input(1, rmnString(t))
            Next t
        Finally
            'Close file
            FileClose(MyCheckFile)
        End Try

    End Sub

    ''' <summary>
    ''' Asks whether to change TotalIncrease, with No as the default. On Yes it prompts for a change
    ''' pre-filled with 0 and adds it, so a negative entry subtracts: 20.00 with -5 entered gives
    ''' 15.00.
    ''' </summary>
    Private Sub MenuItemAddToPot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemAddToPot.Click
        Dim MyReply As MsgBoxResult
        ' MessageBox returns a DialogResult stored in a MsgBoxResult; the test below still works
        ' because the two enums share the numeric values for Yes and No.
        MyReply = MessageBox.Show("The current amount to be added to the pot is $" + String.Format("{0:n2}", TotalIncrease) + vbLf + "Do you want to change this?", "Do you want to change the $" + String.Format("{0:n2}", TotalIncrease), _
                     MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                     MessageBoxDefaultButton.Button2)
        If MyReply = Windows.Forms.DialogResult.No Then
            Exit Sub
        Else
            Dim p1 As String
            'Zero is put in "p1" then displayed with the InputBox
            p1 = "0"
            Dim Prompt2 As String = "Enter the amount to be added to or (-)subtracted from the current $" + String.Format("{0:n2}", TotalIncrease) + " additional amount"
            Dim Title2 As String = "Add to or Subtract from the Pot"

            Dim Response2 As Object = InputBox(Prompt2, Title2, p1, 328, 150)

            ' Cancel and an emptied box both return "", and either way TotalIncrease stays
            ' unchanged.
            If Response2 = "" Then    ' User chose Cancel.
                Exit Sub
            Else
                ' User chose OK.
                o1 = Response2
                ' Val takes the leading numeric part, so "12.5abc" adds 12.5 and "abc" adds 0.
                ' Either way the data is still marked unsaved.
                TotalIncrease = TotalIncrease + Val(o1)
                UnsavedData = "Unsaved"
                SetNextSaveTime()
                Exit Sub
            End If

        End If
    End Sub

    ''' <summary>
    ''' The confirmation is shown only after every slot has been checked and every prompt answered.
    ''' </summary>
    Private Sub ButtonCheckMatch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCheckMatch.Click
        CheckMatches()
        MessageBox.Show("I've Finished Checking.", "I'm Finished.")
    End Sub
    ''' <summary>
    ''' Saves first, then walks all 126 match slots against the current time of day. Slots with
    ''' EndTime "*" or any win already entered are skipped. It then warns about overtime where
    ''' RunningOver is not "yes" and about unconfirmed starts where Started is "No". A Yes answer
    ''' records the acknowledgement, so later checks stay silent for that slot.
    ''' </summary>
    Sub CheckMatches()
        'Save Current Tournament
        SaveCurrentTournament()
        'Compare the time now with the stop time.
        Dim a As Date
        ' EndTime and StartCheck hold either "*" or time text. The comparisons below convert that
        ' text to a Date under late binding, which is why each "*" test must come before its
        ' comparison: converting "*" would throw.
        a = TimeOfDay
        'if stop time has passed then produce message
        For t = 1 To 126
            'If match has ended then skip to next match.
            If EndTime(t) = "*" Then GoTo t1
            'If there is a score in either box then skip to next match.
            If Val(TopWins(t)) > 0 Or Val(BottomWins(t)) > 0 Then GoTo t1 'skip matches with score entered already.

            '*******Check Finished*******
            '------------------------------------------------------------------------

            'If Time Now > Match EndTime Then Running Overtime Message
            If a > EndTime(t) Then
                ' Once acknowledged, an overtime slot is never prompted again.
                If RunningOver(t) <> "yes" Then
                    ' Slots 1 to 63 are the winning side, and the matching view is shown first:
                    ' 1-15 View1, 16-30 View2, 31-45 View3, 46-60 View4, 61-63 ViewFinal. Slots 64
                    ' to 126 are the losing side and change no view.
                    If t < 64 Then
                        If t >= 1 And t <= 15 Then View1()
                        If t >= 16 And t <= 30 Then View2()
                        If t >= 31 And t <= 45 Then View3()
                        If t >= 46 And t <= 60 Then View4()
                        If t >= 61 And t <= 63 Then ViewFinal()
                        Dim Response7
                        Response7 = MessageBox.Show("The Match on Board " + Board(t) + " is running over." + vbLf + vbLf + _
                            "Winning Side of Tournament" + vbLf + _
                            "         Top Quarter" + vbLf + _
                            "Screen Location =" + Str(t) + vbLf + vbLf + _
                            "Do you acknowledge that it is running over?" + vbLf + vbLf + _
                            "If you answer YES I will not remind you again.", "Assigned Time = " + StartTime(t), MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
                        ' A No leaves RunningOver unchanged, so the same warning appears on the
                        ' next check.
                        If Response7 = DialogResult.Yes Then
                            RunningOver(t) = "yes"
                        Else
                        End If
                    Else 'losing side of tournament
                        Dim Response7 = MessageBox.Show("The Match on Board " + Board(t) + " is running over." + vbLf + vbLf + _
                            "Losing Side of Tournament" + vbLf + _
                            "Screen Location =" + Str(t) + vbLf + vbLf + _
                            "Do you acknowledge that it is running over?" + vbLf + vbLf + _
                            "If you answer YES I will not remind you again.", "Assigned Time = " + StartTime(t), MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
                        If Response7 = DialogResult.Yes Then
                            RunningOver(t) = "yes"
                        Else
                        End If
                    End If

                End If
            End If

            'Check to see if it has started.
            '----------------------------------------------------------------------------------
            'Compare the time now with the Start Check time.
            'if check time has passed then produce message
            'If Check shows Match has not started Then Producue Message Box.
            If StartCheck(t) = "*" Then GoTo t1
            ' A slot whose StartCheck is "*" skips the start check but has already had its
            ' overtime check above.
            If a > StartCheck(t) Then
                ' Only the exact text "No" triggers the prompt; "Yes", an empty string or any
                ' other value stays silent.
                If Started(t) = "No" Then
                    'then produce a message box
                    If t < 64 Then
                        If t >= 1 And t <= 15 Then
                            View1()
                            ' The start prompts default to No (Button2), unlike the overtime
                            ' prompts, which default to Yes.
                            Dim Response6 = MessageBox.Show("Check to see that the Match on Board " + Board(t) + " has actually started" + vbLf + _
                                "then Click YES here or put a Check in the Details Box." + vbLf + vbLf + _
                                "Winning Side of Tournament" + vbLf + _
                                "         Top Quarter" + vbLf + _
                                "Screen Location =" + Str(t) + vbLf + vbLf + _
                                "Do you acknowledge that it has started?" + vbLf + vbLf + _
                                "If you answer YES I will not remind you again.", "Assigned Time = " + StartTime(t), MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                            If Response6 = DialogResult.Yes Then
                                Started(t) = "Yes"
                            Else
                            End If
                        End If

                        If t >= 16 And t <= 30 Then
                            View2()
                            Dim Response6 = MessageBox.Show("Check to see that the Match on Board " + Board(t) + " has actually started" + vbLf + _
                                "then Click YES here or put a Check in the Details Box." + vbLf + vbLf + _
                                "Winning Side of Tournament" + vbLf + _
                                "         Top Quarter" + vbLf + _
                                "Screen Location =" + Str(t) + vbLf + vbLf + _
                                "Do you acknowledge that it has started?" + vbLf + vbLf + _
                                "If you answer YES I will not remind you again.", "Assigned Time = " + StartTime(t), MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                            If Response6 = DialogResult.Yes Then
                                Started(t) = "Yes"
                            Else
                            End If
                        End If
                        If t >= 31 And t <= 45 Then View3()
                        If t >= 31 And t <= 45 Then
                            Dim Response6 = MessageBox.Show("Check to see that the Match on Board " + Board(t) + " has actually started" + vbLf + _
                                "then Click YES here or put a Check in the Details Box." + vbLf + vbLf + _
                                "Winning Side of Tournament" + vbLf + _
                                "         Top Quarter" + vbLf + _
                                "Screen Location =" + Str(t) + vbLf + vbLf + _
                                "Do you acknowledge that it has started?" + vbLf + vbLf + _
                                "If you answer YES I will not remind you again.", "Assigned Time = " + StartTime(t), MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                            If Response6 = DialogResult.Yes Then
                                Started(t) = "Yes"
                            Else
                            End If
                        End If
                        If t >= 46 And t <= 60 Then View4()
                        If t >= 46 And t <= 60 Then
                            Dim Response6 = MessageBox.Show("Check to see that the Match on Board " + Board(t) + " has actually started" + vbLf + _
                                "then Click YES here or put a Check in the Details Box." + vbLf + vbLf + _
                                "Winning Side of Tournament" + vbLf + _
                                "         Top Quarter" + vbLf + _
                                "Screen Location =" + Str(t) + vbLf + vbLf + _
                                "Do you acknowledge that it has started?" + vbLf + vbLf + _
                                "If you answer YES I will not remind you again.", "Assigned Time = " + StartTime(t), MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                            If Response6 = DialogResult.Yes Then
                                Started(t) = "Yes"
                            Else
                            End If
                        End If
                        If t >= 61 And t <= 63 Then ViewFinal()
                        If t >= 61 And t <= 63 Then
                            Dim Response6 = MessageBox.Show("Check to see that the Match on Board " + Board(t) + " has actually started" + vbLf + _
                                "then Click YES here or put a Check in the Details Box." + vbLf + vbLf + _
                                "Winning Side of Tournament" + vbLf + _
                                "         Top Quarter" + vbLf + _
                                "Screen Location =" + Str(t) + vbLf + vbLf + _
                                "Do you acknowledge that it has started?" + vbLf + vbLf + _
                                "If you answer YES I will not remind you again.", "Assigned Time = " + StartTime(t), MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                            If Response6 = DialogResult.Yes Then
                                Started(t) = "Yes"
                            Else
                            End If
                        End If

                    Else 'People on losing side of tournament.
                        ' Losing-side slots switch no view before asking.
                        Dim Response6 = MessageBox.Show("Check to see that the Match on Board " + Board(t) + " has actually started" + vbLf + _
                            "then Click YES here or put a Check in the Details Box." + vbLf + vbLf + _
                            "Losing Side of Tournament" + vbLf + _
                            "Screen Location =" + Str(t) + vbLf + vbLf + _
                            "Do you acknowledge that it has started?" + vbLf + vbLf + _
                            "If you answer YES I will not remind you again.", "Assigned Time = " + StartTime(t), MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
                        If Response6 = DialogResult.Yes Then
                            Started(t) = "Yes"
                        Else
                        End If
                    End If
                End If
            End If
' The label sits at the end of the loop body, so each GoTo t1 moves on to the next slot.
t1:
        Next t

    End Sub

    ''' <summary>
    ''' After confirming when a list exists (default No), asks whether averages will be entered and
    ''' resets the list state for 2-man teams. It then clears the list box and team averages, picks
    ''' a temporary file name and starts manual entry.
    ''' </summary>
    Private Sub MenuItemStartNew2Man_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemStartNew2Man.Click
        Dim MyReply As MsgBoxResult
        If s1 > 0 Then

            MyReply = MessageBox.Show("A List has already been started" + vbLf + _
                     "Do you want to Start a new one?", "Do you want to Start a New One?", _
                     MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, _
                     MessageBoxDefaultButton.Button2)

            If MyReply = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If
        MyReply = MessageBox.Show("Do you wish to enter Player Averages into this Tournament?", "Do you want to enter Player Averages?", _
                     MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, _
                     MessageBoxDefaultButton.Button2)
        If MyReply = Windows.Forms.DialogResult.No Then
            EnterAverages = "No"
            ' srtString is set here only for No; with Yes, Enter2ManManual sets it per player.
            srtString = "n"
        Else
            EnterAverages = "Yes"
        End If
        'Else the list counter is first set to zero
        s1 = 0
        bb = 0 'bb = buffer count
        TeamQty = 0
        ' Only the first slot is reset; later slots keep their old text until a new team
        ' overwrites them.
        t6String(1) = "*"
        maString = "2/Man Manual Build"
        ma = 2
        assembled = "Yes"
        'Set the listbox1 to blank
        ListBox1.Items.Clear()
        'set the seedingtype label to "*"
        SeedingStyle = "*"
        LabelSeedingStyle.Text = SeedingStyle

        'Set the team averages to zero
        For count = 1 To 64
            ' Only team slots 1 to 64 are cleared.
            TeamAverage(count) = 0
        Next count
        'Set up the "CheckDetails" file
        Randomize()
        ' Rnd is in [0,1), so t runs from 0 to 9999. Str adds a leading space for non-negative
        ' numbers, so t = 42 gives "C:\darts\DeleteMe 42.tmp".
        t = Int(10000 * Rnd())
        CheckDetails = "C:\darts\DeleteMe" + Str(t) + ".tmp"
        'Then the Enter2ManManual routine
        Enter2ManManual()
    End Sub
    ''' <summary>
    ''' Opens the player file, then for each team prompts twice for a main-list number or a typed
    ''' name. A number loads that record; text becomes the name. Both names are joined into a
    ''' numbered team line and added to the list box, and the user is asked whether to add another
    ''' team. Every exit reaches L3, which numbers the teams and closes file 3.
    ''' </summary>
    Sub Enter2ManManual()
        Dim Prompt2 As String
        Dim Title2 As String
        Dim p1 As String
        'Open the Random File
        OpenRandomFile()

'Then put the boxes in a loop and input the names.
L1:     For count = 1 To 2
L2:
            ' j and TeamQty advance only for a team's first player; s1 advances for every player.
            If count = 1 Then
                j = j + 1
                TeamQty = TeamQty + 1
            End If
            ' s1 counts players across all teams and is offered as the default entry, so for a
            ' third team's first player the box shows 6 after five players.
            s1 = s1 + 1
            ' There is a hard cap of 256 names. The half-built team is undone before leaving, so s1
            ' stays at the last player of a complete team.
            If s1 > 256 Then
                MessageBox.Show("You've already entered the maximum of 256 names into this Tournament")
                s1 = s1 - count
                TeamQty = TeamQty - 1
                FileClose(3)
                Exit Sub
            End If
            If count = 1 Then
                'First time through prompt
                Prompt2 = "Enter New Player's Main List Number or type Player's Name to add into Team # " + Str(TeamQty)
            End If
            If count = 2 Then
                'Second time through prompt
                Prompt2 = "Enter New Player's Main List Number or type Player's Name to add into Team # " + Str(TeamQty) + vbLf + vbLf + PlayerName(j) + "/"
            End If
            If count = 1 Then
                'First time through title
                Title2 = "Enter 1st Player's Number or Name"
            Else
                'Second time through title
                Title2 = "Enter 2nd Player's Number or Name"
            End If
            'The value of S1 is put in "p1" then displayed with the InputBox
            p1 = s1
            Dim Response2 As Object = InputBox(Prompt2, Title2, p1, 150, 170)
            ' Cancel on either player undoes the whole partial team (s1 back by count, TeamQty
            ' back by one) and skips the list-box add to finish at L3.
            If Response2 = "" Then    ' User chose Cancel.
                FileClose(3)
                s1 = s1 - count
                TeamQty = TeamQty - 1
                GoTo L3
            Else
                ' User chose OK.
                o1 = Response2
            End If
            ' Anything whose leading part is not a positive number is a name: "Smith", "0" and
            ' "-3" are stored as text, while "12abc" counts as number 12.
            If Val(o1) <= 0 Then
                j = s1
                PlayerName(j) = o1
                If EnterAverages = "Yes" Then
                    srtString = "y"
                    EnterThisPlayersAverage()
                Else
                    srtString = "n"
                End If
            Else
                j = s1
                re = Val(o1)
                ' On a number above NameCount, s1 is undone (and TeamQty too for a first player),
                ' and L2 retries the same player. L2 adds those back, so for count 2 with s1 at 6
                ' the retry uses 6 again.
                If re > NameCount Then
                    MessageBox.Show("You entered a number too high.", "Highest number is " + Str(NameCount))
                    s1 = s1 - 1
                    If count = 1 Then
                        TeamQty = TeamQty - 1
                    End If
                    GoTo L2
                End If
                ' With re holding the chosen number, the name and the average are taken from
                ' Name1, Name2 and ag after this call.
                NameRecordRead()
                PlayerName(j) = Name1 + " " + Name2
                If EnterAverages = "Yes" Then
                    so(j) = ag
                Else
                    so(j) = 0
                End If
            End If
            If count = 1 Then
                PrintString = PlayerName(j)
                TeamAverage(TeamQty) = so(j)
            End If
            If count = 2 Then
                PrintString = PrintString + "/" + PlayerName(j)
                If EnterAverages = "Yes" Then
                    ' The team average is the mean of the two players: 20 and 24 give 22.
                    TeamAverage(TeamQty) = (TeamAverage(TeamQty) + so(j)) / 2
                Else
                    TeamAverage(TeamQty) = 0
                End If

                t6String(TeamQty) = PrintString
                ' Str(3) is " 3", padded with spaces to 7 characters and put in front of the
                ' names; LTrim then drops the sign space. Team 3 gives "3     A/B" and team 12
                ' gives "12    A/B", so names start at the same column.
                PrintString = Str(TeamQty)
                Do
                    PrintString = PrintString + " "
                Loop Until Len(PrintString) = 7
                t6String(TeamQty) = PrintString + t6String(TeamQty)
                t6String(TeamQty) = LTrim(t6String(TeamQty))
            End If
            ResetBoxes()
        Next count
        If EnterAverages = "Yes" Then
            ' With averages on, the list-box line adds the team average to two decimals, e.g. "
            ' 22.00".
            PrintString = t6String(TeamQty) + "  " + String.Format("{0:n2}", TeamAverage(TeamQty))
        Else
            PrintString = t6String(TeamQty)
        End If
        ListBox1.Items.Add(PrintString)

        Dim Response9 As DialogResult
        Response9 = MessageBox.Show("You've completed this team." + vbLf + _
                "Do you want to enter another team?", "Do you want to enter another team?", _
                  MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                  MessageBoxDefaultButton.Button1)
        If Response9 = DialogResult.Yes Then
            ' GoTo L1 restarts the For loop at count 1 for the next team; answering No (or
            ' pressing Enter on the Yes default for another team) decides this.
            GoTo L1
        End If
L3:
        ' Reached both after the last team and after a Cancel.
        AddTeamNumbers()
        FileClose(3)
        ResetBoxes()
        LabelTeamStyle.Text = Str(TeamQty) + "   " + maString + " Teams"
        UnsavedData = "Unsaved"
    End Sub

    ''' <summary>
    ''' Adding continues from the current s1 and TeamQty and keeps the averages choice made when the
    ''' list was started.
    ''' </summary>
    Private Sub MenuItemAddto2Man_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemAddto2Man.Click
        If TeamQty = 0 Then
            MessageBox.Show("There is no Team List Started.  Start a new List.")
        Else
            'Else we add to an already existing list.
            Enter2ManManual()
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the 2-man start, except that ma is 4, bb is not reset and entry goes to
    ''' Enter4ManManual.
    ''' </summary>
    Private Sub MenuItemStartNew4Man_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemStartNew4Man.Click
        Dim MyReply As MsgBoxResult
        If s1 > 0 Then

            MyReply = MessageBox.Show("A List has already been started" + vbLf + _
                     "Do you want to Start a new one?", "Do you want to Start a New One?", _
                     MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, _
                     MessageBoxDefaultButton.Button2)

            If MyReply = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If
        MyReply = MessageBox.Show("Do you wish to enter Player Averages into this Tournament?", "Do you want to enter Player Averages?", _
                     MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, _
                     MessageBoxDefaultButton.Button2)
        If MyReply = Windows.Forms.DialogResult.No Then
            EnterAverages = "No"
            srtString = "n"
        Else
            EnterAverages = "Yes"
        End If
        'Else the list counter is first set to zero
        s1 = 0
        TeamQty = 0
        t6String(1) = "*"
        maString = "4/Man Manual Build"
        ma = 4
        assembled = "Yes"
        'Set the listbox1 to blank
        ListBox1.Items.Clear()
        'set the seedingtype label to "*"
        SeedingStyle = "*"
        LabelSeedingStyle.Text = SeedingStyle

        'Set the team averages to zero
        For count = 1 To 64
            TeamAverage(count) = 0
        Next count
        'Set up the "CheckDetails" file
        Randomize()
        t = Int(10000 * Rnd())
        ' Same random temporary-file naming as the 2-man start, e.g. t = 7 gives
        ' "C:\darts\DeleteMe 7.tmp".
        CheckDetails = "C:\darts\DeleteMe" + Str(t) + ".tmp"
        'Then the Enter4ManManual routine
        Enter4ManManual()
    End Sub
End Class
