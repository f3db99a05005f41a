' Tracks which teams are still playing in a tournament, and works out which teams of a following
' tournament can start because none of their players is still playing. On load it reads a
' tournament header, the full team list and the remaining-team list from a fixed file. The
' remaining teams live in rmnString(1..tr): WhatsLeft shows them, a list selection removes them,
' and they are written back on exit or to Remain.rmn for the next tournament. The Pull routines
' split each team string (six leading characters, then names separated by "/") into prString
' according to the team size ma, and SortNames then sorts and displays them. Button6 rebuilds that
' player list, reads the other tournament's teams, and the Check routines test each player through
' CheckForMatch, replacing busy teams with "*" before TheseCanPlay lists them; nearly all state is
' in shared public fields, so call order matters.
Imports System.IO
Imports VB = Microsoft.VisualBasic


Partial Public Class RemainingPlayers
    ''' <summary>
    ''' Shared 1-based loop counter used by nearly every method, so a routine called from inside a
    ''' loop over t must not loop over t itself.
    ''' </summary>
    Public t As Integer
    Public k As Integer
    ''' <summary>
    ''' s2 through s6 hold the gap and cursor positions of SortNames; they are used as prString
    ''' indices and only ever hold whole numbers.
    ''' </summary>
    Public s2 As Single
    Public s3 As Single
    Public s4 As Single
    Public s5 As Single
    Public s6 As Single
    Public so(256) As Single
    Public ck As Integer
    ''' <summary>
    ''' Character position while scanning for "/"; it is used as a 0-based index into Substring.
    ''' </summary>
    Public u As Integer
    Public be As Integer
    ''' <summary>
    ''' Holds the 1-based team number picked for removal, but Pull3ManNames and Pull4ManNames also
    ''' overwrite it with the length of the last name.
    ''' </summary>
    Public bb As Integer
    ''' <summary>
    ''' Set to "RemoveTeam" to arm the list selection handler, and cleared once a removal starts.
    ''' </summary>
    Public NumberInList As String
    ''' <summary>
    ''' Full team list as loaded, slots 1..TeamQty; Button1 copies it into rmnString.
    ''' </summary>
    Public t6String(64) As String
    Public aStr(256) As String
    Public tw As Integer
    Public ww As Integer
    Public TournamentName As String
    Public TournamentDate As String
    Public TournamentSet As String
    Public TeamQty As Integer
    Public s1 As Integer
    ''' <summary>
    ''' Team size of this tournament (1 to 4), which chooses the name-extraction routine.
    ''' </summary>
    Public ma As Integer
    Public tr As Integer
    ''' <summary>
    ''' Teams still playing, slots 1..tr; removal shifts later entries down so the list stays
    ''' packed.
    ''' </summary>
    Public rmnString(65) As String
    Public TeamQtyRemaining As Integer
    ''' <summary>
    ''' Player names of the remaining teams, slots 1..xx, put in order by SortNames.
    ''' </summary>
    Public prString(256) As String
    Public plString(256) As String
    ''' <summary>
    ''' Teams of the other tournament, slots 1..tw; a team with any still-playing player is replaced
    ''' by "*".
    ''' </summary>
    Public bsyString(65) As String
    ''' <summary>
    ''' "no" when the last checked player was found in prString, otherwise "ok".
    ''' </summary>
    Public joString As String
    Public tString As String
    ''' <summary>
    ''' Number of filled prString slots, and the upper bound of the CheckForMatch scan.
    ''' </summary>
    Public xx As Integer
    ''' <summary>
    ''' Button1 stores the points value here, but SortNames overwrites it with the player count,
    ''' which ViewSortedNames uses.
    ''' </summary>
    Public s9 As Integer
    Public t7String As String
    Public Name1Length As Integer
    Public Name2Length As Integer
    Public Name3Length As Integer
    Public Name4Length As Integer
    Public o1 As String
    Public mn As Integer
    Public Count As String
    Public maString As String
    Public ckString As String
    Public mnString As String
    Public dlString As String
    Public trnString As String
    Public luString As String

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub RemainingPlayers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' If the file cannot be opened, the form stays empty with TeamQty at 0, so Button1
            ' refuses to work.
            FileOpen(1, "C:\darts\RemainingPlayers.tmt", OpenMode.Input)
        Catch ex As System.IO.IOException
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
        ' Reads must follow the file layout exactly: name, date, s1, ma, TeamQty, the teams,
        ' TournamentSet, tr, the remaining teams, then TeamQtyRemaining; Finally frees file number
        ' 1 even if a read fails.
        Try
            Input(1, TournamentName)
            Input(1, TournamentDate)
            Input(1, s1)
            Input(1, ma)
            Input(1, TeamQty)
            If TeamQty > 0 Then
                For t = 1 To TeamQty
                    Input(1, t6String(t))
                Next t
            End If
            Input(1, TournamentSet)
            Input(1, tr)
            For t = 1 To tr
                Input(1, rmnString(t))
            Next t
            Input(1, TeamQtyRemaining)
        Finally
            FileClose(1)
        End Try
        LabelRemainingTeamQty.Text = "If you're viewing the 1st Tournament there should be" & Str(TeamQtyRemaining) & " teams remaining in the 1st Tournament. If you're viewing the 2nd Tournament then disregard this message."
        ' A list already set up in an earlier session is shown at once.
        If TournamentSet = "yes" Then
            WhatsLeft()
        End If
    End Sub

    Private Sub ButtonInstructions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonInstructions.Click
        Dim JoinInstructionScreen As New RemainingInstructions
        JoinInstructionScreen.ShowDialog(Me)

    End Sub

    ''' <summary>
    ''' Saves only TournamentSet, tr and the remaining teams; OpenMode.Output replaces whatever the
    ''' file held before.
    ''' </summary>
    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        Try
            FileOpen(1, "C:\darts\RemainingPlayers.tmt", OpenMode.Output)
        Catch ex As System.IO.IOException
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
        PrintLine(1, TournamentSet)
        PrintLine(1, tr)
        For t = 1 To tr
            PrintLine(1, rmnString(t))
        Next t
        FileClose(1)
        ' The form closes only after a successful write; a failed open keeps it open.
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'load tournament players
        If TeamQty = 0 Then
            MessageBox.Show("You must load or build a Tournament before doing this.")
            Return
        End If
        If TournamentSet = "yes" Then
            ' Answering No keeps the current, possibly shortened, list and just redisplays it.
            If MessageBox.Show("This Tournament has already been set." & Chr(10) & "and possibly has had Teams Removed." & Chr(10) & "Are sure you want to re-start the team list?", "Do you want to Re-Start the Team List?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.No Then
                WhatsLeft()
                Exit Sub
            End If
        End If
        LabelTournament.Text = TournamentName & "  " & TournamentDate
        s9 = s1 'save the number of points a win is worth.
        ' Restarting resets the remaining count to the full team count and copies every loaded
        ' team back in.
        tr = TeamQty  'will give me the number of teams to insert
        mnString = maString
        trnString = TournamentDate & " " & TournamentName
        For t = 1 To TeamQty
            rmnString(t) = t6String(t)
        Next t
        TournamentSet = "yes"
        WhatsLeft()

    End Sub
    ''' <summary>
    ''' The two header lines put team t at list index t+1; the selection handler depends on that
    ''' offset.
    ''' </summary>
    Public Sub WhatsLeft()
        'insert the remaining teams into listbox
        ListBox1.Items.Clear()
        ListBox1.Items.Add("Qty            Team # and Name")
        ListBox1.Items.Add("")
        For t = 1 To tr
            ' Str gives a leading space for positive numbers, which LTrim removes; spaces are then
            ' added until the text is 7 characters, so 12 becomes "12" plus five spaces.
            Count = Str(t)
            Count = LTrim(Count)
            Do
                Count = Count & " "
            Loop Until Len(Count) = 7
            ListBox1.Items.Add(Count & rmnString(t))
        Next t
        ListBox1.Items.Add("")
        ListBox1.Items.Add("These players are still playing in this Tournament")
    End Sub

    ''' <summary>
    ''' The team list is redisplayed first, so the index offset matches when the user then clicks a
    ''' team.
    ''' </summary>
    Private Sub ButtonRemoveTeams_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRemoveTeams.Click
        'this is where teams are deleted when they are eliminated in the tournament
        WhatsLeft()
        NumberInList = "RemoveTeam"
    End Sub

    Public Sub RemoveTeamsMore()
        ' Answering No leaves the list and tr unchanged.
        If MessageBox.Show("We're Deleting Team #" & rmnString(bb) & Chr(10) & "Is this correct?", "Is " & rmnString(bb) & " the correct Team?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
        Else
            Exit Sub
        End If

        ' Each slot from bb on takes the next one; with tr=4 and bb=2, slots 2, 3 and 4 take 3, 4
        ' and 5, then tr becomes 3.
        For k = bb To tr
            be = k + 1
            rmnString(k) = rmnString(be)
        Next k
        tr = tr - 1
        ' After a removal the player list is rebuilt and shown sorted, which replaces the team
        ' list on screen.
        If ma = 1 Then
            PullSinglesNames()
        End If
        If ma = 2 Then
            Pull2ManNames()
        End If
        If ma = 3 Then
            Pull3ManNames()
        End If
        If ma = 4 Then
            Pull4ManNames()
        End If
    End Sub

    Public Sub PullSinglesNames()
        'this sub routine pulls the player names out of the singles teams
        xx = 0
        For t = 1 To tr
            xx = xx + 1
            prString(xx) = rmnString(t)
            ' Drops the first six characters: an 11-character entry gives Name1Length 5 and keeps
            ' the last 5 characters.
            Name1Length = prString(xx).Length - 6
            prString(xx) = rmnString(t).Substring(rmnString(t).Length - Name1Length)
        Next t
        SortNames()
    End Sub
    Public Sub Pull2ManNames()
        'this takes both players out of the 2 man teams
        xx = 0
        For t = 1 To tr
            xx = xx + 1
            ' Stops with u at the 0-based position of the first "/", so Substring(0, u) is the
            ' text before it.
            For u = 1 To Len(rmnString(t))
                If rmnString(t).Substring(u, 1) = "/" Then
                    Exit For
                Else
                End If
            Next u
            prString(xx) = rmnString(t).Substring(0, u)
            Name1Length = prString(xx).Length - 6
            prString(xx) = prString(xx).Substring(prString(xx).Length - Name1Length)
            xx = xx + 1
            ' The second name is what follows the six leading characters, the first name and the
            ' "/": for "3     Ann/Bob" (13 characters) Name1Length is 3, so Name2Length = 13 - 10
            ' = 3, giving "Bob".
            Name2Length = rmnString(t).Length - (Name1Length + 7)
            prString(xx) = rmnString(t).Substring(rmnString(t).Length - Name2Length)
        Next t
        SortNames()
    End Sub

    Public Sub Pull4ManNames()
        'this takes all four players out of the 4 man teams
        xx = 0
        For t = 1 To tr
            xx = xx + 1
            prString(xx) = ""
            For u = 1 To Len(rmnString(t))
                If rmnString(t).Substring(u, 1) = "/" Then
                    Exit For
                Else
                End If
            Next u
            prString(xx) = rmnString(t).Substring(0, u)
            Name1Length = prString(xx).Length - 6
            prString(xx) = prString(xx).Substring(prString(xx).Length - Name1Length)

            ' Name2Length here is the 0-based start of the second name, just after the first "/".
            Name2Length = Name1Length + 7
            xx = xx + 1
            prString(xx) = ""
            ' Copies characters until the next "/"; for "3     Ann/Bob/Cy/Dee" this starts at 10
            ' and collects "Bob".
            For u = Name2Length To Len(rmnString(t))
                If rmnString(t).Substring(u, 1) = "/" Then
                    GoTo SkipAdd2
                End If
                prString(xx) = prString(xx) & rmnString(t).Substring(u, 1)
            Next u
SkipAdd2:
            ' *******
            Name3Length = Name2Length + Len(prString(xx)) + 1
            xx = xx + 1
            prString(xx) = ""
            For u = Name3Length To Len(rmnString(t))
                If rmnString(t).Substring(u, 1) = "/" Then
                    GoTo SkipAdd3
                End If
                prString(xx) = prString(xx) & rmnString(t).Substring(u, 1)
            Next u
SkipAdd3:
            ' Start of the fourth name: in the example 14 + 2 + 1 = 17, so bb = 20 - 17 = 3 and
            ' the tail "Dee" is taken.
            Name4Length = Name3Length + Len(prString(xx)) + 1
            bb = Len(rmnString(t)) - Name4Length
            xx = xx + 1
            prString(xx) = ""

            prString(xx) = rmnString(t).Substring(rmnString(t).Length - bb)
        Next t
        SortNames()
    End Sub
    ''' <summary>
    ''' Shell sort over prString(1..xx): the gap halves each pass, and each pass is an insertion
    ''' sort on elements that gap apart.
    ''' </summary>
    Public Sub SortNames()
        s9 = xx 'this copies the number of players to s9 for future use
        s2 = s9
StartBubble:
        ' With 5 players the gaps are 2 and then 1; the next halving gives 0, which ends the sort
        ' and shows the result.
        s2 = Int(s2 / 2)
        If s2 = 0 Then
            ViewSortedNames()
            Exit Sub
        End If
        s3 = 1
        s4 = s9 - s2
        Do
            s5 = s3
            Do
                s6 = s5 + s2
                ' Pairs already in ascending order stop the inner walk; equal names are swapped,
                ' which leaves their order unchanged.
                If prString(s5) < prString(s6) Then
                    Exit Do
                End If
                t7String = prString(s5)
                prString(s5) = prString(s6)
                prString(s6) = t7String
                ' Steps back by one gap so the moved name keeps sinking until it meets a smaller
                ' one or passes slot 1.
                s5 = s5 - s2
                If s5 < 1 Then
                    Exit Do
                End If
            Loop
            s3 = s3 + 1
            If s3 > s4 Then
                GoTo StartBubble
            End If
        Loop
    End Sub
    ''' <summary>
    ''' Shows the sorted players numbered 1..s9 with the same 7-character padding and no header
    ''' lines.
    ''' </summary>
    Public Sub ViewSortedNames()
        ListBox1.Items.Clear()
        For t = 1 To s9
            Count = Str(t)
            Count = LTrim(Count)
            Do
                Count = Count & " "
            Loop Until Len(Count) = 7
            ListBox1.Items.Add(Count & prString(t))
        Next t
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        WhatsLeft()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ButtonPress4()
    End Sub
    ''' <summary>
    ''' A team size outside 1 to 4 leaves prString and xx as they were.
    ''' </summary>
    Public Sub ButtonPress4()
        If ma = 1 Then
            PullSinglesNames()
        ElseIf ma = 2 Then
            Pull2ManNames()
        ElseIf ma = 3 Then
            Pull3ManNames()
        ElseIf ma = 4 Then
            Pull4ManNames()
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        'write remaining teams to file
        'please stop and be sure this tourmanent is set up already
        If tr = 0 Then
            MessageBox.Show("There are no Teams loaded to Save." & Chr(10) & "Press Button #1 then come back here.")
            Exit Sub
        End If
        If MessageBox.Show("Stop now and be sure that this Tournament you're Saving" & Chr(10) & "is the 2nd (Newest) Tournament." & Chr(10) & "This is the Tournament that the Freed Up players will be joining.", "Stop and Think", MessageBoxButtons.OKCancel, MessageBoxIcon.Stop, MessageBoxDefaultButton.Button2) = DialogResult.Cancel Then
            Exit Sub
        End If

        Try
            ' Layout written here, team size, count, then teams, is the layout Button6 reads back.
            FileOpen(1, "C:\darts\Remain.rmn", OpenMode.Output)
        Catch ex As System.IO.IOException
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
        PrintLine(1, ma)
        PrintLine(1, tr)
        For t = 1 To tr
            PrintLine(1, rmnString(t))
        Next t
        FileClose(1)
        ListBox1.Items.Add("")
        LabelHasBeenSaved.Text = "This List has been saved"
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        'this button is used to figure out how many teams should playing in the 2nd Tournament.
        'Teams that were playing in the 1st Tournament (that are still playing) will be sorted out.
        If TournamentSet <> "yes" Then
            MessageBox.Show("You must perform Button #1 operation before doing this.")
            Return
        End If
        ' Must run before the Check routines, because CheckForMatch scans prString(1..xx).
        ButtonPress4() ' pulls out the players still playing
        'load the new tournament from file
        Try
            FileOpen(1, "C:\darts\Remain.rmn", OpenMode.Input)
        Catch ex As System.IO.IOException
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
        ' The team size read from this file, not ma, chooses which Check routine splits the new
        ' teams.
        Input(1, mn)
        Input(1, tw)
        For t = 1 To tw
            Input(1, bsyString(t))
        Next t
        FileClose(1)
        If mn = 1 Then
            CheckSinglesActive()
        ElseIf mn = 2 Then
            Check2ManActive()
        ElseIf mn = 3 Then
            Check3ManActive()
        ElseIf mn = 4 Then
            Check4ManActive()
        End If
    End Sub
    Public Sub CheckSinglesActive()
        'this checks singles in new tournament that are free to play
        'the new teams that should be removed are placed in plString then we call CheckForMatch
        ww = 0
        For t = 1 To tw
            ww = ww + 1
            plString(ww) = ""
            plString(ww) = bsyString(t)
            ' Singles entries are split like PullSinglesNames, by dropping the first six
            ' characters.
            Name1Length = plString(ww).Length - 6
            plString(ww) = bsyString(t).Substring(bsyString(t).Length - Name1Length)
            CheckForMatch()
            If joString = "no" Then
                bsyString(t) = "*"
            End If
        Next t
        TheseCanPlay()
    End Sub
    Public Sub Check2ManActive()
        ww = 0
        For t = 1 To tw
            ww = ww + 1
            plString(ww) = ""
            For u = 1 To Len(bsyString(t))
                If bsyString(t).Substring(u, 1) = "/" Then
                    Exit For
                Else
                End If
            Next u
            plString(ww) = bsyString(t).Substring(0, u)
            Name1Length = plString(ww).Length - 6
            plString(ww) = plString(ww).Substring(plString(ww).Length - Name1Length)
            CheckForMatch()
            ' If the first player is busy, the second is not checked and joString stays "no", so
            ' the team is marked.
            If joString = "no" Then
                ww = ww + 1
            Else
                ww = ww + 1
                plString(ww) = ""
                Name2Length = bsyString(t).Length - (Name1Length + 7)
                plString(ww) = bsyString(t).Substring(bsyString(t).Length - Name2Length)
                CheckForMatch()
            End If
            If joString = "no" Then
                bsyString(t) = "*"
            End If
        Next t
        TheseCanPlay()
    End Sub
    Public Sub Check4ManActive()
        'checks for 4foursome players already playing in Tournament 1

        ListBox1.Items.Clear()
        ww = 0
        For t = 1 To tw
            ww = ww + 1
            plString(ww) = ""
            For u = 1 To Len(bsyString(t))
                If bsyString(t).Substring(u, 1) = "/" Then
                    Exit For
                Else
                End If
            Next u
            plString(ww) = bsyString(t).Substring(0, u)
            Name1Length = plString(ww).Length - 6
            plString(ww) = plString(ww).Substring(plString(ww).Length - Name1Length)
            CheckForMatch()
            ' Any busy player stops the checks for that team; ww is advanced by the number of
            ' players not checked, so every team uses four plString slots.
            If joString = "no" Then
                ww = ww + 3
            Else
                Name2Length = Name1Length + 7
                ww = ww + 1
                plString(ww) = ""
                For u = Name2Length To Len(bsyString(t))
                    If bsyString(t).Substring(u, 1) = "/" Then
                        Exit For
                    End If
                    plString(ww) = plString(ww) & bsyString(t).Substring(u, 1)
                Next u
                CheckForMatch()
                If joString = "no" Then
                    ww = ww + 2
                Else
                    '*******
                    Name3Length = Name2Length + Len(plString(ww)) + 1
                    ww = ww + 1
                    plString(ww) = ""
                    For u = Name3Length To Len(bsyString(t))
                        If bsyString(t).Substring(u, 1) = "/" Then
                            Exit For
                        End If
                        plString(ww) = plString(ww) & bsyString(t).Substring(u, 1)
                    Next u
                    CheckForMatch()
                    If joString = "no" Then
                        ww = ww + 1
                    Else
                        Name4Length = Name3Length + Len(plString(ww)) + 1
                        bb = Len(bsyString(t)) - Name4Length
                        ww = ww + 1
                        plString(ww) = ""

                        plString(ww) = bsyString(t).Substring(bsyString(t).Length - bb)
                        CheckForMatch()
                    End If
                End If
            End If
            ' joString here comes from the last check made for this team, which is "no" exactly
            ' when a busy player was found.
            If joString = "no" Then
                bsyString(t) = "*"
            End If
        Next t
        TheseCanPlay()
    End Sub
    ''' <summary>
    ''' Plain linear search of the still-playing players, using exact string equality with
    ''' plString(ww).
    ''' </summary>
    Public Sub CheckForMatch()
        'the player of the new tournament team is placed into plstring
        'if that player appears in the list of players still playing, the team can't play yet
        For ck = 1 To xx
            If plString(ww) = prString(ck) Then
                joString = "no"
                Exit Sub
            End If
        Next ck
        joString = "ok"
    End Sub
    ''' <summary>
    ''' Lists every team of the other tournament; busy teams appear only as "*".
    ''' </summary>
    Public Sub TheseCanPlay()
        'teams in tournament 2 whose players are not still playing in tournament 1
        ListBox1.Items.Clear()
        ListBox1.Items.Add("")
        ListBox1.Items.Add("      These Teams Can Play in the 2nd Tournament")
        ListBox1.Items.Add("")
        For t = 1 To tw
            ListBox1.Items.Add(bsyString(t))
        Next t
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        If NumberInList = "RemoveTeam" Then
            ' Index 2 is the first team after the two header lines, so it gives bb = 1; clicks on
            ' headers or footer lines are ignored and the handler stays armed.
            bb = ListBox1.SelectedIndex - 1
            If bb < 1 Or bb > tr Then
                Exit Sub
            End If
            ' Cleared before removal so the list refresh caused by the removal cannot start
            ' another one.
            NumberInList = ""
            RemoveTeamsMore()
        End If

    End Sub

    Public Sub Pull3ManNames()
        'this takes all three players out of the 3 man teams
        If ma = 2 Then
            Pull2ManNames()
            Exit Sub
        End If
        xx = 0
        For t = 1 To tr
            xx = xx + 1
            prString(xx) = ""
            For u = 1 To Len(rmnString(t))
                If rmnString(t).Substring(u, 1) = "/" Then
                    Exit For
                Else
                End If
            Next u
            prString(xx) = rmnString(t).Substring(0, u)
            Name1Length = prString(xx).Length - 6
            prString(xx) = prString(xx).Substring(prString(xx).Length - Name1Length)
            Name2Length = Name1Length + 7
            xx = xx + 1
            prString(xx) = ""
            For u = Name2Length To Len(rmnString(t))
                If rmnString(t).Substring(u, 1) = "/" Then
                    Exit For
                End If
                prString(xx) = prString(xx) & rmnString(t).Substring(u, 1)
            Next u
            ' Whatever follows the second "/" is taken whole as the third name, bb characters
            ' long.
            Name3Length = Name2Length + Len(prString(xx)) + 1
            bb = Len(rmnString(t)) - Name3Length
            xx = xx + 1
            prString(xx) = ""
            prString(xx) = rmnString(t).Substring(rmnString(t).Length - bb)
        Next t

        SortNames()

    End Sub
    ''' <summary>
    ''' Same splitting as Pull3ManNames, with each player tested by CheckForMatch before the next
    ''' one is extracted.
    ''' </summary>
    Public Sub Check3ManActive()
        'this checks 3 man teams in new tournament that are free to play
        'the new teams that should be removed are placed in plString then we call CheckForMatch
        ListBox1.Items.Clear()
        ww = 0
        For t = 1 To tw
            ww = ww + 1
            plString(ww) = ""
            For u = 1 To Len(bsyString(t))
                If bsyString(t).Substring(u, 1) = "/" Then
                    Exit For
                Else
                End If
            Next u
            plString(ww) = bsyString(t).Substring(0, u)
            Name1Length = plString(ww).Length - 6
            plString(ww) = plString(ww).Substring(plString(ww).Length - Name1Length)
            CheckForMatch()
            If joString = "no" Then
                ' A busy first player skips the remaining checks for this team; joString stays
                ' "no" so the team is marked with "*".
                ww = ww + 3
            Else
                Name2Length = Name1Length + 7
                ww = ww + 1
                plString(ww) = ""
                For u = Name2Length To Len(bsyString(t))
                    If bsyString(t).Substring(u, 1) = "/" Then
                        Exit For
                    End If
                    plString(ww) = plString(ww) & bsyString(t).Substring(u, 1)
                Next u
                CheckForMatch()
                If joString = "no" Then
                    ww = ww + 2
                Else
                    Name3Length = Name2Length + Len(plString(ww)) + 1
                    bb = Len(bsyString(t)) - Name3Length
                    ww = ww + 1
                    plString(ww) = ""
                    plString(ww) = bsyString(t).Substring(bsyString(t).Length - bb)
                    CheckForMatch()
                End If
            End If
            If joString = "no" Then
                bsyString(t) = "*"
            End If
        Next t
        TheseCanPlay()
    End Sub


End Class
