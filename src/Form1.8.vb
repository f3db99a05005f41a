' Builds teams from the entered players, lists them, and places teams into bracket slots for fixed
' seeding. It has three team builders: a random four-player draw, a two-player pairing taken from
' both ends of the list after SortHiLo, and a four-player pairing taken from the quarters of that
' list. Each builder writes team strings to t6String, updates TeamQty and TeamAverage, and resets
' SeedingStyle to "*". ViewTeams and SortTeamHiLo read those arrays afterwards. Fixed seeding
' needs TeamQty to be set first; it fills aStr and TeamFollowing, then calls the later tournament
' steps in a fixed order.
Option Strict Off
Option Explicit On
Partial Public Class Form1
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Puts s1 players into teams of four by random draw without replacement. Each team's
    ''' TeamAverage is the mean of its members' so values.
    ''' </summary>
    Private Sub MenuItemPick4ManLuck_Click(sender As Object, e As EventArgs) Handles MenuItemPick4ManLuck.Click
        ' s1 holds the player count, and zero leaves nothing to draw from.
        If s1 = 0 Then
            MessageBox.Show("No names have been entered")
            Exit Sub
        End If
        ' SeedingStyle "*" means not yet seeded; any other value asks for confirmation, and No
        ' leaves all state unchanged.
        If SeedingStyle <> "*" Then
            Dim retString As DialogResult = MessageBox.Show("This Tournament has already been seeded" & vbLf & "Are you sure you want to do this?" & vbLf & "This will Re-Start the Tournament.", _
                "Do you want to Re-Start the Tournament?", MessageBoxButtons.YesNo, _
                    MessageBoxIcon.Question, _
                    MessageBoxDefaultButton.Button2)
            If retString = System.Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If
        ' Checks that s1 divides by four by comparing the truncated and exact quotients: s1=10
        ' gives Test1 2 and Test2 2.5, so the pick stops; s1=12 gives 3 and 3, so it goes on.
        Test1 = Int(s1 / 4)
        Test2 = s1 / 4
        If Test2 > Test1 Then
            MessageBox.Show("I cannot pick this Tournament" & vbLf & _
            "The List is not Even.", "There are " & _
            Bx4Mn.ToString("n") & " Teams")
            Exit Sub
        End If
        ' The 64-team cap matches the 64 TeamAverage slots cleared below.
        If Test1 > 64 Then
            MessageBox.Show("You have exceeded the maximim of 64 Teams allowed.")
            Exit Sub
        End If
        ' t6String(1) still holding "*" means no teams have been built yet.
        If t6String(1) <> "*" Then
            Dim retString As DialogResult = MessageBox.Show("These teams have already been picked" & vbLf & "Do you want to Re-Pick the teams?" & vbLf & "This will Re-Start the Tournament.", _
                "Do you want to Re-Start the Tournament?", MessageBoxButtons.YesNo, _
                    MessageBoxIcon.Warning, _
                    MessageBoxDefaultButton.Button2)
            If retString <> System.Windows.Forms.DialogResult.Yes Then
                Exit Sub
            End If
        End If
        ' luString "1" is the value ViewTeams checks to show these teams as luck of the draw, with
        ' averages.
        luString = "1"
        SortHiLo()
        ma = 4
        maString = "4/Man Luck of the Draw"
        ' TeamQty still holds the previous count here; the label is written again after the draw,
        ' with the new count.
        LabelTeamStyle.Text = Str(TeamQty) & _
                              "   " & maString & " Teams"
        ' z counts the players not yet drawn and drops by one after each pick.
        z = s1
        TeamQty = CInt(s1 / 4)
        Dim retVal As DialogResult = MessageBox.Show("Will this be a Double Elimination Tournament?", _
            "Is this a Double Elimination Tournament?", MessageBoxButtons.YesNo, _
                MessageBoxIcon.Question, _
                MessageBoxDefaultButton.Button2)
        If retVal = System.Windows.Forms.DialogResult.No Then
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
        ' Marks every new team slot as unbuilt before it is filled.
        For t = 1 To TeamQty
            t6String(t) = "*"
        Next t
        ' Randomize seeds Rnd from the system timer, so each run draws differently.
        Randomize()
        ' ldString and Stpa are working copies that the draw uses up, so PlayerName and so stay
        ' intact.
        For t = 1 To s1
            ldString(t) = PlayerName(t)
            Stpa(t) = so(t)
        Next t
        For t = 1 To CInt(s1 / 4)
            ' Rnd is in [0,1), so Int(z*Rnd()+1) falls in 1..z: with z=8 and Rnd 0.99,
            ' Int(8.92)=8.
            hh = Int((z * Rnd()) + 1)
            hhString = ldString(hh)
            TeamAverage(t) = TeamAverage(t) + Stpa(hh)
            ' Closes the gap left by the drawn player by shifting later entries down one. It reads
            ' index z+1, so both arrays need a slot past the last remaining player: with z=8 and
            ' hh=3, slots 4..9 move to 3..8.
            For k = hh To z
                be = k + 1
                ldString(k) = ldString(be)
                Stpa(k) = Stpa(be)
            Next k
            z = z - 1
            hh = Int((z * Rnd()) + 1)
            vvString = ldString(hh)
            TeamAverage(t) = TeamAverage(t) + Stpa(hh)
            For k = hh To z
                be = k + 1
                ldString(k) = ldString(be)
                Stpa(k) = Stpa(be)
            Next k
            z = z - 1
            hv = Int((z * Rnd()) + 1)
            hvString = ldString(hv)
            TeamAverage(t) = TeamAverage(t) + Stpa(hv)
            For k = hv To z
                be = k + 1
                ldString(k) = ldString(be)
                Stpa(k) = Stpa(be)
            Next k
            z = z - 1
            hv = Int((z * Rnd()) + 1)
            vhString = ldString(hv)
            TeamAverage(t) = TeamAverage(t) + Stpa(hv)
            For k = hv To z
                be = k + 1
                ldString(k) = ldString(be)
                Stpa(k) = Stpa(be)
            Next k
            z = z - 1
            t6String(t) = hhString & "/" & vvString & "/" & hvString & "/" & vhString
            ' The sum of four so values becomes their mean, e.g. 20+18+16+14 gives 17.
            TeamAverage(t) = TeamAverage(t) / 4
        Next t
        AddTeamNumbers()
        LabelTeamStyle.Text = Str(TeamQty) & _
                              "   " & maString & " Teams"
        ' Teams have changed, so SeedingStyle returns to "*" and any bracket must be seeded again.
        SeedingStyle = "*"
        LabelSeedingStyle.Text = SeedingStyle
        LabelEliminationStyle.Text = dlString
        HiLo = "no"
        UnsavedData = "Unsaved"
    End Sub
    ''' <summary>
    ''' Pairs players two at a time, taking from both ends of PlayerName as it stands after
    ''' SortHiLo. It needs an even player count and sorted averages.
    ''' </summary>
    Private Sub MenuItemMatch2ManHiLo_Click(sender As Object, e As EventArgs) Handles MenuItemMatch2ManHiLo.Click
        If s1 = 0 Then
            MessageBox.Show("No names have been entered")
            Exit Sub
        End If
        ' srtString "y" means averages were loaded; without them SortHiLo has nothing to order by.
        If srtString <> "y" Then
            MessageBox.Show("The Player Names were entered Manually" & vbLf & _
                "with no averages to sort")
            Exit Sub
        End If
        If SeedingStyle <> "*" Then
            Dim retString As DialogResult = MessageBox.Show("This Tournament has already been seeded" & vbLf & "Are you sure you want to do this?" & vbLf & "This will Re-Start the Tournament.", _
              "Do you want to Re-Start the Tournament?", MessageBoxButtons.YesNo, _
                  MessageBoxIcon.Question, _
                  MessageBoxDefaultButton.Button2)
            If retString = System.Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If
        ' Even-count test: s1=7 gives 3 against 3.5, so it stops.
        Test1 = Int(s1 / 2)
        Test2 = s1 / 2
        If Test2 > Test1 Then
            MessageBox.Show("I cannot pick this Tournament" & vbLf & _
            "The List is not Even.", "There are " & _
            Bx2Mn.ToString("n") & " Teams")
            Exit Sub
        End If
        If Test1 > 64 Then
            MessageBox.Show("You have exceeded the maximim of 64 Teams allowed.")
            Exit Sub
        End If
        Dim retVal As DialogResult = MessageBox.Show("Will this be a Double Elimination Tournament?", _
            "Is this a Double Elimination Tournament?", MessageBoxButtons.YesNo, _
                MessageBoxIcon.Question, _
                MessageBoxDefaultButton.Button2)
        If retVal = System.Windows.Forms.DialogResult.No Then
            dlString = "Single Elimination"
        Else
            dlString = "Double Elimination"
        End If
        ClearTextBoxes()
        For count = 1 To 64
            TeamAverage(count) = 0
        Next count
        ' luString "*" makes ViewTeams list these teams without averages.
        luString = "*"
        ma = 2
        maString = "2/Man Hi/Lo"
        LabelTeamStyle.Text = Str(TeamQty) & _
                              "   " & maString & " Teams"
        ' h walks down from the top of the list and k walks up from the bottom, so with s1=6 the
        ' pairs are (1,6), (2,5), (3,4).
        h = 1
        k = s1
        SortHiLo()
        For tt = 1 To Int(s1 / 2)
            ' When the loop ends, TeamQty holds the last tt, which is s1/2.
            TeamQty = tt
            t2String = PlayerName(h)
            ' Only the first player's so value is copied, and TeamAverage is not summed here, so
            ' these teams keep the zero averages set above.
            Stpa(h) = so(h)
            t3String = PlayerName(k)
            ' Str gives a positive number a leading space. The padding brings the text to seven
            ' characters, and LTrim then removes that space: tt=3 gives " 3", then " 3     ", and
            ' the final string is "3     A/B".
            PrintString = Str(tt)
            ' Do…Loop Until tests after the body, so at least one space is added. Str(tt) is at
            ' most three characters for tt up to 64, so the length of seven is always reached.
            Do
                PrintString = PrintString & " "
            Loop Until Len(PrintString) = 7
            t6String(tt) = PrintString & t2String & "/" & t3String
            t6String(tt) = LTrim(t6String(tt))
            h = h + 1
            k = k - 1
        Next tt
        ListBox1.Items.Clear()
        For t = 1 To TeamQty
            ListBox1.Items.Add(t6String(t))
        Next t
        ListBox1.Items.Add("")
        ListBox1.Items.Add("This is truly a match made in heaven")
        LabelTeamStyle.Text = Str(TeamQty) & _
                              "   " & maString & " Teams"
        SeedingStyle = "*"
        LabelSeedingStyle.Text = SeedingStyle
        LabelEliminationStyle.Text = dlString
        HiLo = "yes"
        UnsavedData = "Unsaved"
    End Sub
    ''' <summary>
    ''' Builds four-player teams from the four quarters of PlayerName after SortHiLo. It needs a
    ''' player count divisible by four and sorted averages.
    ''' </summary>
    Private Sub MenuItemMatch4ManHiLo_Click(sender As Object, e As EventArgs) Handles MenuItemMatch4ManHiLo.Click
        If s1 = 0 Then
            MessageBox.Show("No names have been entered")
            Exit Sub
        End If
        If srtString <> "y" Then
            MessageBox.Show("The Player Names were entered Manually" & vbLf & _
                "with no averages to sort")
            Exit Sub
        End If
        If SeedingStyle <> "*" Then
            Dim retString As DialogResult = MessageBox.Show("This Tournament has already been seeded" & vbLf & "Are you sure you want to do this?" & vbLf & "This will Re-Start the Tournament.", _
              "Do you want to Re-Start the Tournament?", MessageBoxButtons.YesNo, _
                  MessageBoxIcon.Question, _
                  MessageBoxDefaultButton.Button2)
            If retString = System.Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If
        Test1 = Int(s1 / 4)
        Test2 = s1 / 4
        If Test2 > Test1 Then
            MessageBox.Show("I cannot pick this Tournament" & vbLf & _
            "The List is not Even.", "There are " & _
            Bx4Mn.ToString("n") & " Teams")
            Exit Sub
        End If
        If Test1 > 64 Then
            MessageBox.Show("You have exceeded the maximim of 64 Teams allowed.")
            Exit Sub
        End If
        Dim retVal As DialogResult = MessageBox.Show("Will this be a Double Elimination Tournament?", _
            "Is this a Double Elimination Tournament?", MessageBoxButtons.YesNo, _
                MessageBoxIcon.Question, _
                MessageBoxDefaultButton.Button2)
        If retVal = System.Windows.Forms.DialogResult.No Then
            dlString = "Single Elimination"
        Else
            dlString = "Double Elimination"
        End If
        ClearTextBoxes()
        For count = 1 To 64
            TeamAverage(count) = 0
        Next count
        luString = "*"
        ma = 4
        maString = "4/Man Hi/Lo"
        LabelTeamStyle.Text = Str(TeamQty) & _
                              "   " & maString & " Teams"
        h = 1
        k = s1
        SortHiLo()
        ' With s1=8 and q=4, team 1 gets players 1, 4, 5 and 8, and team 2 gets players 2, 3, 6
        ' and 7.
        For tt = 1 To Int(s1 / 4)
            ' q is half the field; it is exact because s1 is divisible by four.
            q = s1 / 2
            TeamQty = tt
            t2String = PlayerName(tt)
            ' On each pass k equals s1-tt+1, so k-q works out to q-tt+1. This walks the second
            ' quarter backward while q+tt walks the third quarter forward.
            t3String = PlayerName(k - q)
            t4String = PlayerName(q + tt)
            t5String = PlayerName(k)
            PrintString = Str(tt)
            Do
                PrintString = PrintString & " "
            Loop Until Len(PrintString) = 7
            t6String(tt) = PrintString & t2String & "/" & t3String & "/" & t4String & "/" & t5String
            t6String(tt) = LTrim(t6String(tt))
            h = 1 + tt
            k = s1 - tt
        Next tt
        ListBox1.Items.Clear()
        For t = 1 To TeamQty
            ListBox1.Items.Add(t6String(t))
        Next t
        ListBox1.Items.Add("")
        ListBox1.Items.Add("This is truly a match made in heaven")
        LabelTeamStyle.Text = Str(TeamQty) & _
                              "   " & maString & " Teams"
        SeedingStyle = "*"
        LabelSeedingStyle.Text = SeedingStyle
        LabelEliminationStyle.Text = dlString
        HiLo = "yes"
        UnsavedData = "Unsaved"
    End Sub
    ''' <summary>
    ''' Shell sort of teams into descending TeamAverage order. Each swap moves the matching t6String
    ''' entry too, so names stay with their average.
    ''' </summary>
    Public Sub SortTeamHiLo()
        s2 = TeamQty
        Do
            ' The gap halves each round until it reaches zero: TeamQty 5 gives gaps 2 and 1, and
            ' TeamQty 1 ends at once.
            s2 = Int(s2 / 2)
            If s2 = 0 Then Exit Do
            s3 = 1
            ' Stopping s3 at TeamQty minus the gap keeps s6 within the team range.
            s4 = TeamQty - s2
            Do
                s5 = s3
                Do
                    s6 = s5 + s2
                    ' Stops when the pair is already in descending order. Equal averages fail the
                    ' strict test and are swapped.
                    If TeamAverage(s5) > TeamAverage(s6) Then Exit Do
                    s7 = TeamAverage(s5)
                    t7String = t6String(s5)
                    TeamAverage(s5) = TeamAverage(s6)
                    t6String(s5) = t6String(s6)
                    TeamAverage(s6) = s7
                    t6String(s6) = t7String
                    ' Steps back by the gap to carry the moved entry further up its chain, as in
                    ' insertion sort.
                    s5 = s5 - s2
                    If s5 < 1 Then Exit Do
                Loop
                s3 = s3 + 1
            Loop Until s3 > s4
        Loop
    End Sub
    ''' <summary>
    ''' Fills ListBox1 with the current teams. A heading and averages are added only for manual and
    ''' luck-of-the-draw teams, and averages only when srtString is "y".
    ''' </summary>
    Public Sub ViewTeams()
        If s1 = 0 Then
            MessageBox.Show("No names have been entered")
            Exit Sub
        End If
        ' Or evaluates both sides, so t6String(1) is read even when TeamQty is below 1.
        If TeamQty < 1 Or t6String(1) = "*" Then
            MessageBox.Show("No teams have been entered")
            Exit Sub
        End If
        ListBox1.Items.Clear()
        If maString = "2/Man Manual Build" Or maString = "3/Man Manual Build" Or maString = "4/Man Manual Build" Then
            If srtString = "y" Then
                ListBox1.Items.Add("Manually Built Teams with their Team 01 Average")
            Else
                ListBox1.Items.Add("Manually Built Teams")
            End If
            ListBox1.Items.Add("")
            For t = 1 To TeamQty
                If srtString = "y" Then
                    ' The {0:n2} format shows the average to two decimals, e.g. 17.4 becomes
                    ' "17.40".
                    ListBox1.Items.Add(t6String(t) & "  " & String.Format("{0:n2}", TeamAverage(t)))
                Else
                    ListBox1.Items.Add(t6String(t))
                End If
            Next t
        Else
            If luString = "1" Then
                If srtString = "y" Then
                    ListBox1.Items.Add("Luck of the Draw Teams with their Team 01 Average")
                Else
                    ListBox1.Items.Add("Luck of the Draw Teams")
                End If
                ListBox1.Items.Add("")
                For t = 1 To TeamQty
                    If srtString = "y" Then
                        ListBox1.Items.Add(t6String(t) & "  " & String.Format("{0:n2}", TeamAverage(t)))
                    Else
                        ListBox1.Items.Add(t6String(t))
                    End If
                Next t
            Else
                ' The Hi/Lo builders already put team numbers in each string, so this list has no
                ' heading.
                For t = 1 To TeamQty
                    ListBox1.Items.Add(t6String(t))
                Next t
            End If
        End If
    End Sub
    ''' <summary>
    ''' Places teams or players into bracket slots from a seed list, then runs the later tournament
    ''' setup steps.
    ''' </summary>
    Private Sub MenuItemFixedSeed_Click(sender As Object, e As EventArgs) Handles MenuItemFixedSeed.Click
        If SeedingStyle <> "*" Then
            Dim retVal As DialogResult = MessageBox.Show("This Tournament has already been seeded" & vbLf & "Are you sure you want to do this?", _
            "Are You Sure?", MessageBoxButtons.YesNo, _
                MessageBoxIcon.Question, _
                MessageBoxDefaultButton.Button2)
            If retVal = System.Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
        End If
        ' These prompts run before the count check, so fewer than two teams stops before any slot
        ' or board is cleared.
        QuantityOfDartboards()
        ChangeEntryFee()
        If TeamQty < 2 Then Exit Sub
        ' Clears all bracket slots and marks every board free before the entrants are placed.
        For t = 1 To 253
            aStr(t) = ""
        Next t
        For t = 1 To 126
            Board(t) = "*"
        Next t
        ' Two entrants go straight into slots 1 and 2 with no seed file.
        If TeamQty = 2 Then
            If maString = "Singles" Then
                For t = 1 To 2
                    aStr(t) = PlayerName(t)
                Next t
            Else
                For t = 1 To 2
                    ' Str leaves a leading space, giving "Team # 1".
                    aStr(t) = "Team #" & Str(t)
                    TeamFollowing(t) = t
                Next t
            End If
        Else
            ' File number 1 is read in sequence: the first TeamQty values go to seString, then the
            ' next TeamQty values go to ldString. The Input calls must keep this order to match
            ' the file.
            OpenSeedFile()
            For t = 1 To TeamQty
                Input(1, seString(t))
            Next t
            If maString = "Singles" Then
                ' SortHiLo and ViewHiLo run between the two reads, before names are looked up by
                ' seed number.
                SortHiLo()
                ViewHiLo()
                For t = 1 To TeamQty
                    Input(1, ldString(t))
                    ' Each ldString value is a slot and each seString value is a player index:
                    ' seString(1)="1" with ldString(1)="5" puts PlayerName(1) in slot 5.
                    aStr(Val(ldString(t))) = PlayerName(Val(seString(t)))
                Next t
            Else
                For t = 1 To TeamQty
                    Input(1, ldString(t))
                    aStr(Val(ldString(t))) = plString & seString(t)
                    ' TeamFollowing maps each slot back to its team number.
                    TeamFollowing(Val(ldString(t))) = Val(seString(t))
                Next t
            End If
        End If
        FileClose(1)
        ' No team has been eliminated yet, so the remaining count starts at the full field.
        TeamQtyRemaining = TeamQty
        SeedingStyle = "Fixed Seeding"
        LabelSeedingStyle.Text = SeedingStyle
        LabelTeamStyle.Text = Str(TeamQty) & _
                              "   " & maString & " Teams"
        UnsavedData = "Unsaved"
        ' These steps run only after the slots, seeding style and labels above are set.
        SelectMatchFormats()
        PickMysteryOut()
        EstimatedTime()
        SaveTournament()
        View1()
    End Sub
End Class
