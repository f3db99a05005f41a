' Handles hover colouring for the match, view and elimination-style labels and two buttons, and
' runs the menu commands that edit the tournament date, the match and game formats, the dartboard
' count, player 01 averages, team numbers and the comment list. The comment commands work in two
' steps: a menu click stores a mode word in NumberInList, then the next click in ListBoxComments
' turns the selected row into the one-based slot t and calls ChangeComments, DeleteComment or
' InsertComment. Each comment edit rebuilds the list box from cmString(1..cm), marks the data
' unsaved and calls SetNextSaveTime. Format selection chains from the match format prompt into one
' of two game format prompts.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form
    REM =================================  LABEL Events
    Private Sub LabelMatch5_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles LabelMatch5.MouseLeave
        ' Each LabelMatch label turns red while the pointer is over it and back to white when it
        ' leaves.
        LabelMatch5.BackColor = Color.White
    End Sub
    Private Sub LabelMatch6_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles LabelMatch6.MouseEnter
        LabelMatch6.BackColor = Color.Red
    End Sub
    Private Sub LabelMatch6_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles LabelMatch6.MouseLeave
        LabelMatch6.BackColor = Color.White
    End Sub
    Private Sub LabelMatch7_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles LabelMatch7.MouseEnter
        LabelMatch7.BackColor = Color.Red
    End Sub
    Private Sub LabelMatch7_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles LabelMatch7.MouseLeave
        LabelMatch7.BackColor = Color.White
    End Sub
    Private Sub LabelMatch8_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles LabelMatch8.MouseEnter
        LabelMatch8.BackColor = Color.Red
    End Sub
    Private Sub LabelMatch8_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles LabelMatch8.MouseLeave
        LabelMatch8.BackColor = Color.White
    End Sub
    Private Sub LabelMatch9_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles LabelMatch9.MouseEnter
        LabelMatch9.BackColor = Color.Red
    End Sub
    Private Sub LabelMatch9_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles LabelMatch9.MouseLeave
        LabelMatch9.BackColor = Color.White
    End Sub
    Private Sub LabelMatch10_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles LabelMatch10.MouseEnter
        LabelMatch10.BackColor = Color.Red
    End Sub
    Private Sub LabelMatch10_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles LabelMatch10.MouseLeave
        LabelMatch10.BackColor = Color.White
    End Sub
    Private Sub LabelMatch11_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles LabelMatch11.MouseEnter
        LabelMatch11.BackColor = Color.Red
    End Sub
    Private Sub LabelMatch11_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles LabelMatch11.MouseLeave
        LabelMatch11.BackColor = Color.White
    End Sub
    Private Sub LabelMatch12_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles LabelMatch12.MouseEnter
        LabelMatch12.BackColor = Color.Red
    End Sub
    Private Sub LabelMatch12_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles LabelMatch12.MouseLeave
        LabelMatch12.BackColor = Color.White
    End Sub
    Private Sub LabelMatch13_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles LabelMatch13.MouseEnter
        LabelMatch13.BackColor = Color.Red
    End Sub
    Private Sub LabelMatch13_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles LabelMatch13.MouseLeave
        LabelMatch13.BackColor = Color.White
    End Sub
    Private Sub LabelMatch14_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles LabelMatch14.MouseEnter
        LabelMatch14.BackColor = Color.Red
    End Sub
    Private Sub LabelMatch14_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles LabelMatch14.MouseLeave
        LabelMatch14.BackColor = Color.White
    End Sub
    Private Sub LabelMatch15_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles LabelMatch15.MouseEnter
        LabelMatch15.BackColor = Color.Red
    End Sub
    Private Sub LabelMatch15_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles LabelMatch15.MouseLeave
        LabelMatch15.BackColor = Color.White
    End Sub
    ''' <summary>
    ''' View labels are highlighted yellow on hover, but leaving calls ClearViewBoxColor instead of
    ''' setting white, so the label of the current View gets its turquoise mark back.
    ''' </summary>
    Private Sub LabelView1_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles LabelView1.MouseEnter
        LabelView1.BackColor = Color.Yellow
    End Sub
    Private Sub LabelView1_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles LabelView1.MouseLeave
        ClearViewBoxColor()
    End Sub
    Private Sub LabelView2_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles LabelView2.MouseEnter
        LabelView2.BackColor = Color.Yellow
    End Sub
    Private Sub LabelView2_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles LabelView2.MouseLeave
        ClearViewBoxColor()
    End Sub
    Private Sub LabelView3_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles LabelView3.MouseEnter
        LabelView3.BackColor = Color.Yellow
    End Sub
    Private Sub LabelView3_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles LabelView3.MouseLeave
        ClearViewBoxColor()
    End Sub
    Private Sub LabelView4_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles LabelView4.MouseEnter
        LabelView4.BackColor = Color.Yellow
    End Sub
    Private Sub LabelView4_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles LabelView4.MouseLeave
        ClearViewBoxColor()
    End Sub
    Private Sub LabelViewFinal_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles LabelViewFinal.MouseEnter
        LabelViewFinal.BackColor = Color.Yellow
    End Sub
    Private Sub LabelViewFinal_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles LabelViewFinal.MouseLeave
        ClearViewBoxColor()
    End Sub
    Private Sub LabelViewGrandFinals_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles LabelViewGrandFinals.MouseEnter
        LabelViewGrandFinals.BackColor = Color.Yellow
    End Sub
    Private Sub LabelViewGrandFinals_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles LabelViewGrandFinals.MouseLeave
        ClearViewBoxColor()
    End Sub
    ''' <summary>
    ''' Resets all six view labels to white, then marks only the one whose number matches View (1 to
    ''' 4, 5 for final, 6 for grand finals) in turquoise; any other View value leaves every label
    ''' white.
    ''' </summary>
    Public Sub ClearViewBoxColor()
        LabelView1.BackColor = Color.White
        LabelView2.BackColor = Color.White
        LabelView3.BackColor = Color.White
        LabelView4.BackColor = Color.White
        LabelViewFinal.BackColor = Color.White
        LabelViewGrandFinals.BackColor = Color.White
        If View = 1 Then LabelView1.BackColor = Color.Turquoise
        If View = 2 Then LabelView2.BackColor = Color.Turquoise
        If View = 3 Then LabelView3.BackColor = Color.Turquoise
        If View = 4 Then LabelView4.BackColor = Color.Turquoise
        If View = 5 Then LabelViewFinal.BackColor = Color.Turquoise
        If View = 6 Then LabelViewGrandFinals.BackColor = Color.Turquoise
    End Sub
    Private Sub LabelEliminationStyle_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles LabelEliminationStyle.MouseEnter
        LabelEliminationStyle.BackColor = Color.Yellow
    End Sub
    Private Sub LabelEliminationStyle_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles LabelEliminationStyle.MouseLeave
        LabelEliminationStyle.BackColor = Color.White
    End Sub
    ''' <summary>
    ''' The current TournamentDate is offered as the default text; an empty answer, which is also
    ''' what Cancel returns, keeps the old date and label unchanged.
    ''' </summary>
    Private Sub MenuItemChangeTheDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemChangeTheDate.Click
        Dim s, t As String
        s = "Enter New Tournament Date"
        t = TournamentDate
        Dim answer As Object
        answer = InputBox("Enter New Tournament Date", s, t, 150, 170)
        If answer = "" Then
        Else
            TournamentDate = answer
            LabelDate.Text = TournamentDate
        End If
    End Sub
    ''' <summary>
    ''' Val reads the leading number of the answer, so "2" picks best 3 out of 5; a value outside 1
    ''' to 3, or text with no leading digits (Val gives 0), leaves MatchFormat unchanged and asks
    ''' for no game format.
    ''' </summary>
    Public Sub SelectMatchFormats()
        Dim s, t As String
        s = "Select Number for Match Format" & vbLf & vbLf & "1 = Best 2 out of 3" & vbLf & "2 = Best 3 out of 5" & vbLf & "3 = Best 4 out of 7"
        t = "1"
        Dim answer As Object
        answer = InputBox(s, "Select Number for Match Format", t, 150, 170)
        If answer = "" Then
        Else
            count = Val(answer)
            If count = 1 Then MatchFormat = "Best 2 out of 3"
            If count = 2 Then MatchFormat = "Best 3 out of 5"
            If count = 3 Then MatchFormat = "Best 4 out of 7"
            ' A best-of-three match gets the combined three-leg game formats, while longer matches
            ' get the single-game list from SelectGameFormatsMore.
            If count = 1 Then SelectGameFormats()
            If count = 2 Or count = 3 Then SelectGameFormatsMore()
        End If
    End Sub
    Public Sub SelectGameFormats()
        Dim s, t As String
        s = "Select Number for Game Format or type in Your Own Game Format" & vbLf & "   1 = 501/Cricket/Choice" & vbLf & "   2 = 501/Cricket to 12/Choice" & vbLf & "   3 = 601/Cricket/Choice" & vbLf & "   4 = 601/Cricket to 12/Choice"
        t = "1"
        Dim answer As Object
        answer = InputBox(s, "Enter Number for Game Format or Enter Your Own", t, 150, 170)
        If answer = "" Then
        Else
            ' Only exact values 1 to 4 choose a preset; anything else, such as typed text whose
            ' Val is 0, is stored verbatim as a custom GameFormat. Because Val reads leading
            ' digits, "3 legs" still selects preset 3.
            count = Val(answer)
            If count = 1 Then
                GameFormat = "501/Cricket/Choice"
            ElseIf count = 2 Then
                GameFormat = "501/Cricket to 12/Choice"
            ElseIf count = 3 Then
                GameFormat = "601/Cricket/Choice"
            ElseIf count = 4 Then
                GameFormat = "601/Cricket to 12/Choice"
            Else
                GameFormat = answer
            End If
        End If
    End Sub
    Public Sub SelectGameFormatsMore()
        Dim s, t As String
        s = "Select Number for Game Format or type in Your Own Game Format" & vbLf & "   1 = 501" & vbLf & "   2 = 601" & vbLf & "   3 = Cricket" & vbLf & "   4 = Cricket to 12"
        t = "1"
        Dim answer As Object
        answer = InputBox(s, "Enter Number for Game Format or enter your own", t, 150, 170)
        If answer = "" Then
        Else
            ' Same mapping rule as SelectGameFormats, but with single-game presets; any answer
            ' whose Val is not 1 to 4 becomes the custom format text.
            count = Val(answer)
            If count = 1 Then
                GameFormat = "501"
            ElseIf count = 2 Then
                GameFormat = "601"
            ElseIf count = 3 Then
                GameFormat = "Cricket"
            ElseIf count = 4 Then
                GameFormat = "Cricket to 12"
            Else
                GameFormat = answer
            End If
        End If
    End Sub
    Private Sub ListBoxComments_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxComments.SelectedIndexChanged
        ' SelectedIndex is zero-based while cmString is used from index 1, so adding 1 makes t the
        ' comment's slot, e.g. the third row gives t = 3. The shared t is the only way the slot
        ' reaches the called method.
        If NumberInList = "ChangeComment" Then
            t = ListBoxComments.SelectedIndex
            t = t + 1
            ChangeComments()
        End If
        If NumberInList = "DeleteComment" Then
            t = ListBoxComments.SelectedIndex
            t = t + 1
            DeleteComment()
        End If
        If NumberInList = "InsertComment" Then
            t = ListBoxComments.SelectedIndex
            t = t + 1
            InsertComment()
        End If
    End Sub
    ''' <summary>
    ''' Growing cm and the array first means the new comment goes into the next free slot; the
    ''' number cm is offered as the default text in the box.
    ''' </summary>
    Private Sub MenuItemAddNewComment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemAddNewComment.Click
        cm = cm + 1
        ReDim Preserve cmString(cm)
        Dim answer As Object
        Dim s As String
        s = "Enter New Comment"
        answer = InputBox("Enter New Comment", s, cm, 300, 140)
        ' An empty answer rolls cm back, so the count stays as before, although the array keeps
        ' its extra slot.
        If answer = "" Then
            cm = cm - 1
            Exit Sub
        Else
            o1 = answer
            cmString(cm) = o1
        End If
        ListBoxComments.Items.Add(cmString(cm))
        UnsavedData = "Unsaved"
        SetNextSaveTime()
    End Sub
    Private Sub MenuItemChangeComment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemChangeComment.Click
        MessageBox.Show("Click on the comment that you wish to change")
        ' Sets the mode only; the edit happens when the user next clicks a row, through
        ' ListBoxComments_SelectedIndexChanged.
        NumberInList = "ChangeComment"
    End Sub
    ''' <summary>
    ''' Relies on t holding the clicked slot, set by the selection handler just before the call.
    ''' </summary>
    Public Sub ChangeComments()
        Dim s As String
        s = "Enter Changed Comment"
        Dim answer As Object
        answer = InputBox("Enter Changed Comment", s, cmString(t), 300, 140)
        If answer = "" Then
            Exit Sub
        Else
            o1 = answer
            ' The new text must be stored before the rebuild below, because that loop reuses t as
            ' its counter and overwrites the slot number.
            cmString(t) = o1
        End If
        ListBoxComments.Items.Clear()
        For t = 1 To cm Step 1
            ListBoxComments.Items.Add(cmString(t))
        Next t
        UnsavedData = "Unsaved"
        SetNextSaveTime()
    End Sub
    Private Sub MenuItemDeleteComment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemDeleteComment.Click
        MessageBox.Show("Click on the Comment to delete")
        NumberInList = "DeleteComment"
    End Sub
    Public Sub DeleteComment()
        ' Answering No changes nothing and leaves the delete mode set, so the next click in the
        ' list picks another comment to delete.
        If MessageBox.Show("You have selected" & vbLf & vbLf & cmString(t) & vbLf & vbLf & "Is this Correct?", "Is this the correct one?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.No Then
        Else

            bb = t
            ' Setting the upper bound to cm + 1 makes cmString(cm + 1) readable, so the last pass
            ' of the shift loop copies an empty slot into position cm without going out of range.
            ReDim Preserve cmString(cm + 1)
            ' Each later comment moves down one place over the deleted one. Example: cm = 4,
            ' deleting slot 2 copies 3 into 2, 4 into 3 and the empty slot 5 into 4, then cm
            ' becomes 3.
            For t = bb To cm Step 1
                be = t + 1
                cmString(t) = cmString(be)
            Next t
            cm = cm - 1
            ListBoxComments.Items.Clear()
            For t = 1 To cm Step 1
                ListBoxComments.Items.Add(cmString(t))
            Next t
            UnsavedData = "Unsaved"
            SetNextSaveTime()
            ' Afterwards the list falls back to change mode, so a further click edits a comment
            ' instead of deleting another one.
            NumberInList = "ChangeComment"
        End If
    End Sub
    Private Sub MenuItemInsertComment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemInsertComment.Click
        MessageBox.Show("Click on the Comment location to insert")
        NumberInList = "InsertComment"
    End Sub
    Public Sub InsertComment()
        Dim answer As Object
        Dim s, t1 As String

        ' As with delete, No leaves the insert mode set so the user can click a different row.
        If MessageBox.Show("You have selected" & vbLf & vbLf & cmString(t) & vbLf & vbLf & "Is this Correct?", "Is this the correct one?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.No Then
        Else

            bb = t
            ' The new comment is asked for first, so an empty answer leaves the comments as they were.
            t1 = "This will be Comment #" & Str(bb) & vbLf & vbLf & "Please Enter New Comment"
            s = "Enter New Comment"
            answer = InputBox(t1, s, bb, 300, 140)
            If answer = "" Then
                Exit Sub
            Else
                o1 = answer
            End If
            ' The array grows by one, then comments from the old last slot down to bb move up one
            ' place, working backwards so none are overwritten. Example: cm = 3, inserting at 2
            ' makes cm = 4, copies 3 into 4 and 2 into 3, then writes the new text into 2.
            cm = cm + 1
            ReDim Preserve cmString(cm)
            bd = cm - 1
            For t = bd To bb Step -1
                be = t + 1
                cmString(be) = cmString(t)
            Next t
            cmString(bb) = o1
            ListBoxComments.Items.Clear()
            For t = 1 To cm Step 1
                ListBoxComments.Items.Add(cmString(t))
            Next t
            UnsavedData = "Unsaved"
            SetNextSaveTime()
            NumberInList = "ChangeComment"
        End If
    End Sub
    ''' <summary>
    ''' EstimatedTime runs after the prompts even when they were cancelled and the formats stayed
    ''' the same.
    ''' </summary>
    Private Sub MenuItemChangeGameMatchFormat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemChangeGameMatchFormat.Click
        SelectMatchFormats()
        EstimatedTime()
    End Sub
    Private Sub MenuItemQtyOfDartboards_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemQtyOfDartboards.Click
        QuantityOfDartboards()
    End Sub
    ''' <summary>
    ''' The default answer is 1; an empty answer, zero, a negative number or text with no leading
    ''' digits leaves QtyOfBds unchanged.
    ''' </summary>
    Public Sub QuantityOfDartboards()
        Dim s, t1 As String
        s = "Enter the actual number of dartboards available to use in this Tournament today."
        t1 = 1
        Dim answer As Object
        answer = InputBox(s, "How many boards can I use today?", t1, 150, 170)
        If answer = "" Then
        Else
            If Val(answer) <= 0 Then Exit Sub
            o1 = answer
            QtyOfBds = Val(o1)
        End If
    End Sub
    Private Sub MenuItemEstimate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemEstimate.Click
        'SHOW ESTIMATED TOURNAMENT TIME
        ' FIND OUT TOURNAMENT LENGTH BY GAME MATCH FORMAT
        Try
            ' Output mode replaces any earlier contents of the file; only an IOException is caught
            ' here, and it aborts before the dialog is shown.
            FileOpen(1, "C:\darts\EstimateLength.est", OpenMode.Output)
        Catch ex As IOException
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try

        ' The eight time values are written one per line in this fixed order, 301 through 801,
        ' then cricket and cricket to 12.
        PrintLine(1, time301)
        PrintLine(1, time401)
        PrintLine(1, time501)
        PrintLine(1, time601)
        PrintLine(1, time701)
        PrintLine(1, time801)
        PrintLine(1, timeCricket)
        PrintLine(1, timeCricketTo12)
        ' The file is closed before the dialog opens, so all lines are written and file number 1
        ' is free again by then.
        FileClose(1)
        Dim apop As TournamentLength = New TournamentLength()
        apop.ShowDialog(Me)
    End Sub
#Region "Mouse Over"

    Private Sub ButtonCheckMatch_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCheckMatch.MouseEnter
        ' Both buttons show aqua under the pointer and go back to transparent when it leaves.
        ButtonCheckMatch.BackColor = Color.Aqua
    End Sub

    Private Sub ButtonCheckMatch_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonCheckMatch.MouseLeave
        ButtonCheckMatch.BackColor = Color.Transparent
    End Sub

    Private Sub ButtonWinLose_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonWinLose.MouseEnter
        ButtonWinLose.BackColor = Color.Aqua
    End Sub

    Private Sub ButtonWinLose_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonWinLose.MouseLeave
        ButtonWinLose.BackColor = Color.Transparent
    End Sub
    ''' <summary>
    ''' Schedules a save only when none is pending: while NextSave reads "No Changes", the time is
    ''' set fifteen minutes ahead, e.g. a call at 2:50 PM gives 3:05 PM. Later calls keep the first
    ''' scheduled time rather than pushing it back.
    ''' </summary>
    Public Sub SetNextSaveTime()

        If NextSave = "No Changes" Then
            Dim saveTime As DateTime
            ' TimeOfDay carries only the time, so a save scheduled after 11:45 PM shows as an
            ' early-morning time once the 15 minutes are added.
            saveTime = TimeOfDay
            saveTime = saveTime.AddMinutes(15)
            TimeCheck = saveTime.ToShortTimeString
            NextSave = saveTime.ToShortTimeString
        End If
        ' If UnsavedData is "*", the pending save is cleared again; the comment editors set
        ' "Unsaved" before calling, so their schedule stands.
        If UnsavedData = "*" Then NextSave = "No Changes"
        LabelNextSave.Text = "Next Save" & vbLf & NextSave


    End Sub

#End Region
    Private Sub MenuItemChange01Average_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemChange01Average.Click
        ' s1 is used as the number of players; with none, the command stops here.
        If s1 = 0 Then
            MessageBox.Show("There Isn't a Name name list.")
        Else
            ViewAlphabetical()
            ListBox1.Items.Clear()
            ' Str gives a leading space for positive numbers, so " 3" is padded with spaces to
            ' seven characters to line the names up, then the name and its 01 average from so(t)
            ' follow.
            For t = 1 To s1 Step 1
                PrintString = Str(t)
                Do
                    PrintString = PrintString & " "
                Loop While Len(PrintString) <> 7
                PrintString = PrintString & PlayerName(t) & " - " & Str(so(t))
                ListBox1.Items.Add(PrintString)
            Next t
            Dim answer As Object
            Dim s, t1, u As String
            ' Keeps asking until a valid number is confirmed; an empty answer, zero or a negative
            ' number leaves without changes, and a number above s1 or a No answer asks again.
            Do
                s = "Enter # in Alphabetical List to Change"
                u = "Enter Alphabetical List Number"
                t1 = "Enter List Number"
                answer = InputBox(s, u, t1, 150, 170)
                If answer = "" Then Exit Sub
                o1 = answer
                If Val(o1) <= 0 Then Exit Sub
                bb = Val(o1)
                If bb > s1 Then
                    MessageBox.Show("You entered a number too high.", "Highest number is " & Str(s1))
                ElseIf MessageBox.Show("We're Changing " & PlayerName(bb) & " " & Str(so(bb)) & vbLf & "Is this correct?", "Is " & PlayerName(bb) & " " & Str(so(bb)) & "  the correct Name?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) <> DialogResult.No Then
                    Exit Do
                End If
            Loop
            ' bb holds the confirmed index when the loop ends; EnterNew01Average reads it, then
            ' the list is sorted and shown again by average.
            EnterNew01Average()
            SortHiLo()
            ViewHiLo()
        End If
    End Sub
    ''' <summary>
    ''' Works on the player at index bb, which the caller must set first; the current average is the
    ''' default text.
    ''' </summary>
    Public Sub EnterNew01Average()
        Dim s, t1 As String
        s = "Enter " & PlayerName(bb) & "'s New 01 Average"
        t1 = so(bb)
        Dim answer As Object
        answer = InputBox(s, "Enter New 01 Average", t1, 150, 170)
        ' An empty, zero or negative answer keeps the old average.
        If answer = "" Or Val(answer) <= 0 Then
        Else
            o1 = answer
            so(bb) = Val(o1)
        End If
    End Sub
    ''' <summary>
    ''' Numbering is only considered for more than one team and when EnterAverages is not "No";
    ''' ViewTeams is shown in every case.
    ''' </summary>
    Public Sub AddTeamNumbers(Optional numbered As Boolean = False)
        If TeamQty > 1 Then
            If EnterAverages <> "No" Then
                If MessageBox.Show("You've completed the Team List." & vbLf & "Do you want to sort the teams by Team Average?", "Do you want to Sort the Teams?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
                    srtString = "y"
                Else
                    srtString = "n"
                End If
                If srtString = "y" Then SortTeamHiLo()
                ' Teams that already carry a number (a manual list, or any list after a delete)
                ' are numbered again only after a sort, their old 6-character number stripped first.
                numbered = numbered Or assembled = "Yes"
                If Not numbered Or srtString = "y" Then
                    ' Str(3) is " 3", padded to seven characters and prepended, then LTrim removes
                    ' the leading space, leaving a six-character prefix such as "3     " or "12
                    ' ". That width is why a renumber strips exactly six characters first.
                    For t = 1 To TeamQty Step 1
                        If numbered Then t6String(t) = t6String(t).Substring(6)
                        PrintString = Str(t)
                        Do
                            PrintString = PrintString & " "
                        Loop While Len(PrintString) <> 7
                        t6String(t) = PrintString & t6String(t)
                        t6String(t) = LTrim(t6String(t))
                    Next t
                End If
            End If
        End If
        ViewTeams()
    End Sub
    ''' <summary>
    ''' Shows the current team list as it stands, with no numbering or sorting step.
    ''' </summary>
    Private Sub MenuItemViewExistingTeams_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemViewExistingTeams.Click
        ViewTeams()
    End Sub
    Private Sub MenuItemExitProgram_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemExitProgram.Click
        ProgramExit()
    End Sub


End Class
