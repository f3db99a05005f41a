''' <summary>
''' A form that estimates how long a darts tournament will take from the team count, the elimination
''' style, the match length and the game format. On load it reads per-game minute estimates from a
''' file and sets defaults. Begin walks the user through input boxes for teams, match format and
''' game format, then calls EstimatedTime. EstimatedTime works out the minutes for one match into
''' OneMatch, and FigureEstimatedTime multiplies that by a round count for the team bracket and
''' shows hours. The elimination and team buttons change one input and recompute from the values
''' already stored on the form.
''' </summary>
Public Class TournamentLength

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Declare Public Variables
    Public dlString As String 'Used for Tournament Style (Single Elimination, or Double Elimination)
    ''' <summary>
    ''' Game format text, either a listed choice or whatever the user typed; EstimatedTime matches
    ''' it against known names.
    ''' </summary>
    Public GameFormat As String
    ''' <summary>
    ''' One of the three "Best n out of m" texts set by SelectMatchFormats; EstimatedTime compares
    ''' against these exact strings.
    ''' </summary>
    Public MatchFormat As String
    Public NameTest1 As String
    ''' <summary>
    ''' Raw text of the last team count entered; it is only parsed with Val.
    ''' </summary>
    Public o1 As String
    ''' <summary>
    ''' Holds a number as text: first the match minutes times rounds, then that value in hours
    ''' formatted to one decimal.
    ''' </summary>
    Public TimeToPlay As String
    Public time301 As Integer 'Read from file C:\Darts\EstimateLength.est (minutes to play 301 game)
    Public time401 As Integer 'Read from file C:\Darts\EstimateLength.est (minutes to play 401 game)
    Public time501 As Integer 'Read from file C:\Darts\EstimateLength.est (minutes to play 501 game)
    Public time601 As Integer 'Read from file C:\Darts\EstimateLength.est (minutes to play 601 game)
    Public time701 As Integer 'Read from file C:\Darts\EstimateLength.est (minutes to play 701 game)
    Public time801 As Integer 'Read from file C:\Darts\EstimateLength.est (minutes to play 801 game)
    Public timeCricket As Integer 'Read from file C:\Darts\EstimateLength.est (minutes to play Cricket game)
    Public timeCricketTo12 As Integer 'Read from file C:\Darts\EstimateLength.est (minutes to play Cricket TO 12 game)
    ''' <summary>
    ''' Match format choice 1 to 3; it also decides which game format list Begin shows and is the
    ''' default in the next prompt.
    ''' </summary>
    Public count As Integer
    ''' <summary>
    ''' Last game format number entered. It is the default in the next game prompt, so typing "701"
    ''' makes 701 the next default.
    ''' </summary>
    Public tt As Integer
    ''' <summary>
    ''' Team count, kept between 1 and 64 by TeamQuantity.
    ''' </summary>
    Public TeamQty As Integer
    ''' <summary>
    ''' Estimated minutes for one match, set by EstimatedTime before each call to
    ''' FigureEstimatedTime.
    ''' </summary>
    Public OneMatch As Double

    'Form load code add any functional code here.
    Private Sub TournamentLength_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only IOException and its subclasses are caught by the Catch that reuses this variable.
        Dim ex As System.IO.IOException
        Try
            FileOpen(1, "C:\darts\EstimateLength.est", OpenMode.Input)
        Catch ex
            MessageBox.Show(ex.Message)
            ' Leaving here skips all the setup below, so the labels, dlString and the starting
            ' defaults stay unset; StyleChange later treats an unset dlString as empty.
            Exit Sub
        End Try
        ' The eight values are read in a fixed order, so the file must list the 301, 401, 501,
        ' 601, 701, 801, Cricket and Cricket to 12 minutes in that sequence.
        Input(1, time301)
        Input(1, time401)
        Input(1, time501)
        Input(1, time601)
        Input(1, time701)
        Input(1, time801)
        Input(1, timeCricket)
        Input(1, timeCricketTo12)
        ' Closing releases file number 1 for any later FileOpen that uses it.
        FileClose(1)
        LabelInfoRequest.Text = "We need to know some information." & Chr(10) & "Press Begin to proceed."
        ' Starts as Single Elimination; the elimination button toggles it.
        dlString = "Single Elimination"
        LabelEliminationStyle.Text = dlString
        LabelTournamentDescription.Text = "Tournament Description:" & Chr(10) & "Straight games of 301, 401, 501, 601, 701, 801" & Chr(10) _
        & "Straight games of Cricket, Cricket to 12" & Chr(10) _
        & "Mixed games of 501/Cricket/Choice or 501/Cricket to 12/Choice" & Chr(10) _
        & "Mixed games of 601/Cricket/Choice or 601/Cricket to 12/Choice" & Chr(10) _
        & "Mixed games of 701/Cricket/Choice or 701/Cricket to 12/Choice" & Chr(10) _
        & "Mixed games of 801/Cricket/Choice or 801/Cricket to 12/Choice" & Chr(10) & Chr(10) _
        & "Note: For a Best 2 out of 3 tournament you can use any game" & Chr(10) _
        & "format but for a Best 3 out of 5 or Best 4 out of 7 Tournament" & Chr(10) _
        & "use a Single Game format such as 501 or Cricket thruout the" & Chr(10) _
        & "Tournament to keep it simple."
        ' These are the default values offered in the first team, match format and game format
        ' prompts.
        TeamQty = 1
        count = 1
        tt = 1

    End Sub
    Private Sub ButtonBegin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBegin.Click
        ' The prompts run in order because the match format chosen sets count, and count picks
        ' which game format list follows.
        TeamQuantity()
        SelectMatchFormats()
        ' Best 2 out of 3 offers the mixed "/Choice" formats; longer matches offer single-game
        ' formats, as the description text advises.
        If count = 1 Then
            SelectGameFormats()
        End If
        If count = 2 Or count = 3 Then
            SelectGameFormatsMore()
        End If
        ' This runs even if a prompt was cancelled, using whatever values are still stored.
        EstimatedTime()
    End Sub
    Sub TeamQuantity()
        Dim o3, o4 As String
        Dim o2 As Object
        ' The loop repeats until a valid count leaves through Exit Do; a bad entry jumps to Line1
        ' at the loop end and asks again.
        Do Until False
            o3 = "Enter " & dlString & " quantity of teams to check"
            o4 = "How many " & dlString & " Teams are there?"
            ' The current TeamQty is shown as the default, and the box is placed at screen
            ' position 150, 170.
            o2 = InputBox(o3, o4, TeamQty, 150, 170)
            ' Cancel or an empty entry returns here without changing TeamQty and without updating
            ' the label.
            If o2 = "" Then Exit Sub
            o1 = o2
            ' Val yields 0 for non-numeric text, so "abc" is reported as fewer than 1 team.
            If Val(o1) <= 0 Then MessageBox.Show("You've entered Less than 1 Team.") : GoTo Line1
            ' A fractional entry is rounded when stored in the Integer, so "3.7" passes the check
            ' and becomes 4 teams.
            If CInt(Val(o1)) <= 64 Then TeamQty = Val(o1) : Exit Do
            MessageBox.Show("You've entered more than the Maximum of 64 Teams.")
Line1:  Loop
        ' Str puts a leading space before positive numbers, so the label reads " 8 Teams".
        LabelTeams.Text = Str(TeamQty) & " Teams"
    End Sub
    Sub SelectMatchFormats()
        Do Until False
            Dim o3, o4 As String
            Dim o2 As Object
            o4 = "Select Number for Match Format" & Chr(10) & Chr(10) _
                & "1 = Best 2 out of 3" & Chr(10) _
                & "2 = Best 3 out of 5" & Chr(10) _
                & "3 = Best 4 out of 7"
            o3 = "Select Number for Match Format"
            ' The list of formats is the prompt text, and the current count is the default answer.
            o2 = InputBox(o4, o3, count, 150, 170)
            ' On cancel, count and MatchFormat keep their earlier values; on the very first Begin
            ' MatchFormat is still unset, and EstimatedTime then shows "Unknown".
            If o2 = "" Then Exit Sub
            If CInt(Val(o2)) < 1 Then MessageBox.Show("You've entered less than 1.") : GoTo Line2
            ' Values 1, 2 and 3 map to matches of at most 3, 5 and 7 games in the code below.
            If CInt(Val(o2)) <= 3 Then count = Val(o2) : Exit Do
            MessageBox.Show("You've entered more than 3.")
Line2:  Loop
        If count = 1 Then
            MatchFormat = "Best 2 out of 3"
        End If
        If count = 2 Then
            MatchFormat = "Best 3 out of 5"
        End If
        If count = 3 Then
            MatchFormat = "Best 4 out of 7"
        End If
    End Sub
    ''' <summary>
    ''' Offers the four mixed 501/601 formats for three-game matches; any other entry is kept as the
    ''' user's own format text.
    ''' </summary>
    Sub SelectGameFormats()
        Dim g1, o2, o4 As String
        o4 = "Select Number for Game Format or type in Your Own Game Format" & Chr(10) _
                & "   1 = 501/Cricket/Choice" & Chr(10) _
                & "   2 = 501/Cricket to 12/Choice" & Chr(10) _
                & "   3 = 601/Cricket/Choice" & Chr(10) _
                & "   4 = 601/Cricket to 12/Choice"
        g1 = "Enter Number for Game Format or Enter Your Own"
        o2 = InputBox(o4, g1, tt, 150, 170)
        If o2 = "" Then Exit Sub
        ' Val reads leading digits, so "3 extra" selects item 3, while a typed
        ' "701/Cricket/Choice" gives 701 and falls through to the free-text branch.
        tt = Val(o2)
        If tt = 1 Then
            GameFormat = "501/Cricket/Choice"
        ElseIf tt = 2 Then
            GameFormat = "501/Cricket to 12/Choice"
        ElseIf tt = 3 Then
            GameFormat = "601/Cricket/Choice"
        ElseIf tt = 4 Then
            GameFormat = "601/Cricket to 12/Choice"
        Else : GameFormat = o2
        End If
    End Sub
    ''' <summary>
    ''' Offers single-game formats for five- and seven-game matches and follows the same
    ''' numbered-or-free-text rule as SelectGameFormats.
    ''' </summary>
    Sub SelectGameFormatsMore()
        Dim g1, o2, o4 As String
        o4 = "Select Number for Game Format or type in Your Own Game Format" & Chr(10) _
                & "   1 = 501" & Chr(10) _
                & "   2 = 601" & Chr(10) _
                & "   3 = Cricket" & Chr(10) _
                & "   4 = Cricket to 12"
        g1 = "Enter Number for Game Format or enter your own"
        o2 = InputBox(o4, g1, tt, 150, 170)
        If o2 = "" Then Exit Sub
        ' A typed "801" gives tt = 801, which matches no number, so GameFormat becomes the text
        ' "801" and EstimatedTime still finds its time.
        tt = Val(o2)
        If tt = 1 Then
            GameFormat = "501"
        ElseIf tt = 2 Then
            GameFormat = "601"
        ElseIf tt = 3 Then
            GameFormat = "Cricket"
        ElseIf tt = 4 Then
            GameFormat = "Cricket to 12"
        Else : GameFormat = o2
        End If
    End Sub
    ''' <summary>
    ''' Picks the per-game minutes for the stored GameFormat and multiplies by the most games the
    ''' match format allows: 3, 5 or 7.
    ''' </summary>
    Sub EstimatedTime()
        ' Both labels are cleared first, so a team count with no round bracket in
        ' FigureEstimatedTime, such as 1, shows no time.
        LabelEstimated.Text = ""
        LabelEstimatedTime.Text = ""
        ' The String.Compare checks on NameTest1 ignore case, so typed text like "cricket to 12"
        ' matches.
        NameTest1 = GameFormat
        If String.Compare(NameTest1, "301", True) = 0 And MatchFormat = "Best 2 out of 3" Then
            ' Example: with time301 = 12, a Best 2 out of 3 match is estimated at 12 * 3 = 36
            ' minutes.
            OneMatch = time301 * 3
            FigureEstimatedTime()
        ElseIf GameFormat = "301" And MatchFormat = "Best 3 out of 5" Then
            OneMatch = time301 * 5
            FigureEstimatedTime()
        ElseIf GameFormat = "301" And MatchFormat = "Best 4 out of 7" Then
            OneMatch = time301 * 7
            FigureEstimatedTime()
        ElseIf GameFormat = "401" And MatchFormat = "Best 2 out of 3" Then
            OneMatch = time401 * 3
            FigureEstimatedTime()
        ElseIf GameFormat = "401" And MatchFormat = "Best 3 out of 5" Then
            OneMatch = time401 * 5
            FigureEstimatedTime()
        ElseIf GameFormat = "401" And MatchFormat = "Best 4 out of 7" Then
            OneMatch = time401 * 7
            FigureEstimatedTime()
        ElseIf GameFormat = "501" And MatchFormat = "Best 2 out of 3" Then
            OneMatch = time501 * 3
            FigureEstimatedTime()
        ElseIf GameFormat = "501" And MatchFormat = "Best 3 out of 5" Then
            ' Example: with time501 = 15, a Best 3 out of 5 match is 15 * 5 = 75 minutes.
            OneMatch = time501 * 5
            FigureEstimatedTime()
        ElseIf GameFormat = "501" And MatchFormat = "Best 4 out of 7" Then
            OneMatch = time501 * 7
            FigureEstimatedTime()
        ElseIf GameFormat = "601" And MatchFormat = "Best 2 out of 3" Then
            OneMatch = time601 * 3
            FigureEstimatedTime()
        ElseIf GameFormat = "601" And MatchFormat = "Best 3 out of 5" Then
            OneMatch = time601 * 5
            FigureEstimatedTime()
        ElseIf GameFormat = "601" And MatchFormat = "Best 4 out of 7" Then
            OneMatch = time601 * 7
            FigureEstimatedTime()
        ElseIf GameFormat = "701" And MatchFormat = "Best 2 out of 3" Then
            OneMatch = time701 * 3
            FigureEstimatedTime()
        ElseIf GameFormat = "701" And MatchFormat = "Best 3 out of 5" Then
            OneMatch = time701 * 5
            FigureEstimatedTime()
        ElseIf GameFormat = "701" And MatchFormat = "Best 4 out of 7" Then
            OneMatch = time701 * 7
            FigureEstimatedTime()
        ElseIf GameFormat = "801" And MatchFormat = "Best 2 out of 3" Then
            OneMatch = time801 * 3
            FigureEstimatedTime()
        ElseIf GameFormat = "801" And MatchFormat = "Best 3 out of 5" Then
            OneMatch = time801 * 5
            FigureEstimatedTime()
        ElseIf GameFormat = "801" And MatchFormat = "Best 4 out of 7" Then
            OneMatch = time801 * 7
            FigureEstimatedTime()
        ElseIf String.Compare(NameTest1, "Cricket", True) = 0 And MatchFormat = "Best 2 out of 3" Then
            OneMatch = timeCricket * 3
            FigureEstimatedTime()
        ElseIf String.Compare(NameTest1, "Cricket", True) = 0 And MatchFormat = "Best 3 out of 5" Then
            OneMatch = timeCricket * 5
            FigureEstimatedTime()
        ElseIf String.Compare(NameTest1, "Cricket", True) = 0 And MatchFormat = "Best 4 out of 7" Then
            OneMatch = timeCricket * 7
            FigureEstimatedTime()
        ElseIf String.Compare(NameTest1, "Cricket to 12", True) = 0 And MatchFormat = "Best 2 out of 3" Then
            OneMatch = timeCricketTo12 * 3
            FigureEstimatedTime()
        ElseIf String.Compare(NameTest1, "Cricket to 12", True) = 0 And MatchFormat = "Best 3 out of 5" Then
            OneMatch = timeCricketTo12 * 5
            FigureEstimatedTime()
        ElseIf String.Compare(NameTest1, "Cricket to 12", True) = 0 And MatchFormat = "Best 4 out of 7" Then
            OneMatch = timeCricketTo12 * 7
            FigureEstimatedTime()
        ElseIf String.Compare(NameTest1, "501/Cricket/Choice", True) = 0 And MatchFormat = "Best 2 out of 3" Then
            ' Mixed match: the X01 game, a Cricket game and a third game timed as the X01 again;
            ' with time501 = 15 and timeCricket = 20 this is 50 minutes.
            OneMatch = time501 + timeCricket + time501
            FigureEstimatedTime()
        ElseIf String.Compare(NameTest1, "501/Cricket to 12/Choice", True) = 0 And MatchFormat = "Best 2 out of 3" Then
            ' In the "to 12" mixes, the third game is timed as another Cricket to 12, not as the
            ' X01 game.
            OneMatch = time501 + timeCricketTo12 + timeCricketTo12
            FigureEstimatedTime()
        ElseIf String.Compare(NameTest1, "601/Cricket/Choice", True) = 0 And MatchFormat = "Best 2 out of 3" Then
            OneMatch = time601 + timeCricket + time601
            FigureEstimatedTime()
        ElseIf String.Compare(NameTest1, "601/Cricket to 12/Choice", True) = 0 And MatchFormat = "Best 2 out of 3" Then
            OneMatch = time601 + timeCricketTo12 + timeCricketTo12
            FigureEstimatedTime()
        ElseIf String.Compare(NameTest1, "701/Cricket/Choice", True) = 0 And MatchFormat = "Best 2 out of 3" Then
            OneMatch = time701 + timeCricket + time701
            FigureEstimatedTime()
        ElseIf String.Compare(NameTest1, "701/Cricket to 12/Choice", True) = 0 And MatchFormat = "Best 2 out of 3" Then
            OneMatch = time701 + timeCricketTo12 + timeCricketTo12
            FigureEstimatedTime()
        ElseIf String.Compare(NameTest1, "801/Cricket/Choice", True) = 0 And MatchFormat = "Best 2 out of 3" Then
            OneMatch = time801 + timeCricket + time801
            FigureEstimatedTime()
        ElseIf String.Compare(NameTest1, "801/Cricket to 12/Choice", True) = 0 And MatchFormat = "Best 2 out of 3" Then
            OneMatch = time801 + timeCricketTo12 + timeCricketTo12
            FigureEstimatedTime()
        Else : LabelEstimated.Text = "Estimated time to play" & Chr(10) & "this " & MatchFormat & Chr(10) & GameFormat & Chr(10) & "Tournament is"
            ' Unrecognised formats reach here, including free text and any unset MatchFormat.
            LabelEstimatedTime.Text = "Unknown"
        End If
    End Sub
    ''' <summary>
    ''' Turns OneMatch into a total by multiplying by the number of rounds for the team bracket,
    ''' doubled for Double Elimination, and shows it in hours.
    ''' </summary>
    Sub FigureEstimatedTime()
        LabelEstimated.Text = "Estimated time to play" & Chr(10) & "this " & MatchFormat & Chr(10) & GameFormat & Chr(10) & "Tournament is"
        ' Two teams need one match in either style, so dlString is not checked.
        If TeamQty = 2 Then
            ' Storing the Double in the String and converting back with CType means the format
            ' step always gets a number.
            TimeToPlay = OneMatch
            ' "{0:n1}" gives one decimal place with culture group separators; for example, 300
            ' minutes becomes "5.0".
            TimeToPlay = (String.Format("{0:n1}", CType(TimeToPlay, Double) / 60))
            LabelEstimatedTime.Text = "1 Round:" & Chr(10) & TimeToPlay & " Hours"
        ElseIf TeamQty = 3 And dlString = "Single Elimination" Then
            TimeToPlay = OneMatch * 2
            TimeToPlay = (String.Format("{0:n1}", CType(TimeToPlay, Double) / 60))
            LabelEstimatedTime.Text = "2 Rounds:" & Chr(10) & TimeToPlay & " Hours"
        ElseIf TeamQty = 3 And dlString = "Double Elimination" Then
            TimeToPlay = OneMatch * 4
            TimeToPlay = (String.Format("{0:n1}", CType(TimeToPlay, Double) / 60))
            LabelEstimatedTime.Text = "4 Rounds:" & Chr(10) & TimeToPlay & " Hours"

        ElseIf TeamQty = 4 And dlString = "Single Elimination" Then
            TimeToPlay = OneMatch * 2
            TimeToPlay = (String.Format("{0:n1}", CType(TimeToPlay, Double) / 60))
            LabelEstimatedTime.Text = "2 Rounds:" & Chr(10) & TimeToPlay & " Hours"

        ElseIf TeamQty = 4 And TeamQty And dlString = "Double Elimination" Then
            TimeToPlay = OneMatch * 4
            TimeToPlay = (String.Format("{0:n1}", CType(TimeToPlay, Double) / 60))
            LabelEstimatedTime.Text = "4 Rounds:" & Chr(10) & TimeToPlay & " Hours"

        ElseIf TeamQty >= 5 And TeamQty <= 8 And dlString = "Single Elimination" Then
            TimeToPlay = OneMatch * 3
            TimeToPlay = (String.Format("{0:n1}", CType(TimeToPlay, Double) / 60))
            LabelEstimatedTime.Text = "3 Rounds:" & Chr(10) & TimeToPlay & " Hours"
        ElseIf TeamQty >= 5 And TeamQty <= 8 And dlString = "Double Elimination" Then
            TimeToPlay = OneMatch * 6
            TimeToPlay = (String.Format("{0:n1}", CType(TimeToPlay, Double) / 60))
            LabelEstimatedTime.Text = "6 Rounds:" & Chr(10) & TimeToPlay & " Hours"
        ElseIf TeamQty >= 9 And TeamQty <= 16 And dlString = "Single Elimination" Then
            ' Example: 10 teams, Single Elimination, 75-minute matches gives 75 * 4 = 300 minutes,
            ' shown as "4 Rounds: 5.0 Hours".
            TimeToPlay = OneMatch * 4
            TimeToPlay = (String.Format("{0:n1}", CType(TimeToPlay, Double) / 60))
            LabelEstimatedTime.Text = "4 Rounds:" & Chr(10) & TimeToPlay & " Hours"
        ElseIf TeamQty >= 9 And TeamQty <= 16 And dlString = "Double Elimination" Then
            ' Double Elimination doubles the round count of the matching single bracket, here 4 to
            ' 8.
            TimeToPlay = OneMatch * 8
            TimeToPlay = (String.Format("{0:n1}", CType(TimeToPlay, Double) / 60))
            LabelEstimatedTime.Text = "8 Rounds:" & Chr(10) & TimeToPlay & " Hours"
        ElseIf TeamQty >= 17 And TeamQty <= 32 And dlString = "Single Elimination" Then
            TimeToPlay = OneMatch * 5
            TimeToPlay = (String.Format("{0:n1}", CType(TimeToPlay, Double) / 60))
            LabelEstimatedTime.Text = "5 Rounds:" & Chr(10) & TimeToPlay & " Hours"
        ElseIf TeamQty >= 17 And TeamQty <= 32 And dlString = "Double Elimination" Then
            TimeToPlay = OneMatch * 10
            TimeToPlay = (String.Format("{0:n1}", CType(TimeToPlay, Double) / 60))
            LabelEstimatedTime.Text = "10 Rounds:" & Chr(10) & TimeToPlay & " Hours"
        ElseIf TeamQty >= 32 And TeamQty <= 64 And dlString = "Single Elimination" Then
            TimeToPlay = OneMatch * 6
            TimeToPlay = (String.Format("{0:n1}", CType(TimeToPlay, Double) / 60))
            LabelEstimatedTime.Text = "6 Rounds:" & Chr(10) & TimeToPlay & " Hours"
        ElseIf TeamQty >= 32 And TeamQty <= 64 And dlString = "Double Elimination" Then
            TimeToPlay = OneMatch * 12
            TimeToPlay = (String.Format("{0:n1}", CType(TimeToPlay, Double) / 60))
            LabelEstimatedTime.Text = "12 Rounds:" & Chr(10) & TimeToPlay & " Hours"
        Else
        End If
    End Sub
    Private Sub ButtonElimination_Click(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles ButtonElimination.Click
        StyleChange()
    End Sub
    ''' <summary>
    ''' Toggles between the two styles, then refreshes the estimate using the formats already
    ''' stored.
    ''' </summary>
    Sub StyleChange()
        If dlString = "Single Elimination" Then
            dlString = "Double Elimination"
        ElseIf dlString = "Double Elimination" Then
            dlString = "Single Elimination"
        End If
        ' An empty or unset dlString, or "*", is reset to Single Elimination, so the label always
        ' ends with a known style.
        If dlString = "" Or dlString = "*" Then
            dlString = "Single Elimination"
        End If
        LabelEliminationStyle.Text = dlString
        ' The recount uses the current TeamQty, MatchFormat and GameFormat without asking for them
        ' again.
        EstimatedTime()
    End Sub
    ''' <summary>
    ''' Asks only for the team count and recomputes; the match and game formats from the last Begin
    ''' are kept.
    ''' </summary>
    Private Sub ButtonTeamQty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTeamQty.Click
        TeamQuantity()
        EstimatedTime()
    End Sub
End Class
