' Partial form logic for the losing-side view: it highlights match, view and button controls while
' the mouse is over them, loads one match from label 46 and writes a board snapshot file for the
' free-boards dialog. Clicking label 46 first checks that Label61 has text. It then copies fixed
' slots from the shared arrays aStr and TeamFollowing into the shared fields Team1 to Team3,
' CellNumber, BoardNumber and TeamNumber, and only then calls CheckMatchDetails and View1, which
' take no arguments. The free-boards button writes Board, TopWins and BottomWins for boards 1 to
' 126, plus QtyOfBds, to a fixed file. It closes that file before it opens FreeBoards as a modal
' dialog. The shared View value decides which of the two view labels shows white and which magenta
' once the mouse leaves either of them.
Partial Public Class LosingView
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Restores the view labels after a hover: the label matching the current View becomes white
    ''' and the other magenta. For example, View = 2 gives LabelView2 white and LabelView1 magenta.
    ''' For any other View value the empty Else leaves both colours as they were, so a label last
    ''' entered keeps its Aqua hover colour.
    ''' </summary>
    Public Sub ClearViewBoxColor()
        If View = 1 Then
            LabelView1.BackColor = Color.White
            LabelView2.BackColor = Color.Magenta
        ElseIf View = 2 Then
            LabelView2.BackColor = Color.White
            LabelView1.BackColor = Color.Magenta
        Else

        End If
    End Sub

    ''' <summary>
    ''' Loads the match behind label 46. An empty Label61 sends control to ImMissingNames instead,
    ''' and nothing below runs. Only the "Bottom" and "Top" values of LosingSideView are tested.
    ''' With any other value, an empty Label61 falls through to the Else and the match is loaded
    ''' anyway.
    ''' </summary>
    Private Sub LabelMatch46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch46.Click
        If LosingSideView = "Bottom" And Label61.Text = "" Then
            ImMissingNames()
        ElseIf LosingSideView = "Top" And Label61.Text = "" Then
            ImMissingNames()
        Else


            ' ReturnTo is set before the View test, so it changes even when View is neither 1 nor
            ' 2 and no match is loaded.
            ReturnTo = "LosingSide"
            ' The View = 1 and View = 2 blocks assign identical values and both call View1. A View
            ' of 0, 3 or more changes only ReturnTo.
            If View = 1 Then
                Team1 = aStr(248)
                Team2 = aStr(249)
                Team3 = aStr(251)
                ' CellNumber holds the slot of the third team, and TeamNumber(3) is read through
                ' it below, so TeamNumber(3) and Team3 both come from slot 251. Slot 250 is
                ' skipped: Team1 and Team2 come from 248 and 249.
                CellNumber = 251
                BoardNumber = 124
                ' TeamNumber(i) is read from TeamFollowing at the same index as Team i is read
                ' from aStr, which keeps the names and the numbers paired slot for slot.
                TeamNumber(1) = TeamFollowing(248)
                TeamNumber(2) = TeamFollowing(249)
                TeamNumber(3) = TeamFollowing(CellNumber)

                ' CheckMatchDetails and View1 take no arguments, so every shared field assigned
                ' above must be set before these calls. Moving the calls above the assignments
                ' would make them see the previous match's values.
                CheckMatchDetails()
                View1()
            End If
            ' Same slots as the View = 1 branch: 248, 249 and 251, with board 124.
            If View = 2 Then
                Team1 = aStr(248)
                Team2 = aStr(249)
                Team3 = aStr(251)
                CellNumber = 251
                BoardNumber = 124
                TeamNumber(1) = TeamFollowing(248)
                TeamNumber(2) = TeamFollowing(249)
                TeamNumber(3) = TeamFollowing(CellNumber)

                CheckMatchDetails()
                View1()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes the current board state to a file and then opens the free-boards dialog. Only an
    ''' IOException from opening the file is caught. It shows the message and returns before
    ''' anything is written and before the dialog opens. Any other exception type is not handled
    ''' here.
    ''' </summary>
    Private Sub ButtonFreeBoards_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFreeBoards.Click
        Dim FreeBoardForm As FreeBoards
        Try
            ' File number 1 is hard-coded, so this open fails if number 1 is already open
            ' elsewhere. OpenMode.Output creates or truncates the file, so each click replaces the
            ' previous snapshot rather than appending to it.
            FileOpen(1, "C:\darts\CheckFreeBoards.frb", OpenMode.Output)

        Catch ex As IO.IOException
            MessageBox.Show(ex.Message)
            Exit Sub
        End Try
        ' t is not declared in this method, so the loop overwrites a shared field and leaves it at
        ' 127. Do...Loop While tests after the body, so the loop runs for t = 1 through 126: 126
        ' groups of three lines in Board, TopWins, BottomWins order, 378 lines in all.
        t = 1
        Do
            PrintLine(1, Board(t))
            PrintLine(1, TopWins(t))
            PrintLine(1, BottomWins(t))
            t = t + 1
        Loop While t <= 126
        PrintLine(1, QtyOfBds)
        ' Closing before the dialog opens flushes the written lines and releases file number 1.
        FileClose(1)
        FreeBoardForm = New FreeBoards
        ' ShowDialog(Me) is modal with this form as owner, so the handler waits here until
        ' FreeBoards closes.
        FreeBoardForm.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Each match label from 16 to 47 gets the same pair of handlers: red on MouseEnter, white on
    ''' MouseLeave. Leave always sets white rather than restoring the earlier colour, so any other
    ''' back colour set on these labels is lost after a hover.
    ''' </summary>
    Private Sub LabelMatch16_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch16.MouseEnter
        LabelMatch16.BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Resets to plain white; the previous colour is not remembered.
    ''' </summary>
    Private Sub LabelMatch16_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch16.MouseLeave
        LabelMatch16.BackColor = Color.White
    End Sub

    Private Sub LabelMatch17_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch17.MouseEnter
        LabelMatch17.BackColor = Color.Red
    End Sub

    Private Sub LabelMatch17_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch17.MouseLeave
        LabelMatch17.BackColor = Color.White
    End Sub

    Private Sub LabelMatch18_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch18.MouseEnter
        LabelMatch18.BackColor = Color.Red
    End Sub

    Private Sub LabelMatch18_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch18.MouseLeave
        LabelMatch18.BackColor = Color.White
    End Sub

    Private Sub LabelMatch19_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch19.MouseEnter
        LabelMatch19.BackColor = Color.Red
    End Sub

    Private Sub LabelMatch19_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch19.MouseLeave
        LabelMatch19.BackColor = Color.White
    End Sub

    Private Sub LabelMatch20_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch20.MouseEnter
        LabelMatch20.BackColor = Color.Red
    End Sub

    Private Sub LabelMatch20_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch20.MouseLeave
        LabelMatch20.BackColor = Color.White
    End Sub

    Private Sub LabelMatch21_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch21.MouseEnter
        LabelMatch21.BackColor = Color.Red
    End Sub

    Private Sub LabelMatch21_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch21.MouseLeave
        LabelMatch21.BackColor = Color.White
    End Sub

    Private Sub LabelMatch22_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch22.MouseEnter
        LabelMatch22.BackColor = Color.Red
    End Sub

    Private Sub LabelMatch22_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch22.MouseLeave
        LabelMatch22.BackColor = Color.White
    End Sub

    Private Sub LabelMatch23_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch23.MouseEnter
        LabelMatch23.BackColor = Color.Red
    End Sub

    Private Sub LabelMatch23_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch23.MouseLeave
        LabelMatch23.BackColor = Color.White
    End Sub

    Private Sub LabelMatch24_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch24.MouseEnter
        LabelMatch24.BackColor = Color.Red
    End Sub

    Private Sub LabelMatch24_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch24.MouseLeave
        LabelMatch24.BackColor = Color.White
    End Sub

    Private Sub LabelMatch25_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch25.MouseEnter
        LabelMatch25.BackColor = Color.Red
    End Sub

    Private Sub LabelMatch25_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch25.MouseLeave
        LabelMatch25.BackColor = Color.White
    End Sub

    Private Sub LabelMatch26_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch26.MouseEnter
        LabelMatch26.BackColor = Color.Red
    End Sub

    Private Sub LabelMatch26_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch26.MouseLeave
        LabelMatch26.BackColor = Color.White
    End Sub

    Private Sub LabelMatch27_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch27.MouseEnter
        LabelMatch27.BackColor = Color.Red
    End Sub

    Private Sub LabelMatch27_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch27.MouseLeave
        LabelMatch27.BackColor = Color.White
    End Sub

    Private Sub LabelMatch28_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch28.MouseEnter
        LabelMatch28.BackColor = Color.Red
    End Sub

    Private Sub LabelMatch28_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch28.MouseLeave
        LabelMatch28.BackColor = Color.White
    End Sub

    Private Sub LabelMatch29_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch29.MouseEnter
        LabelMatch29.BackColor = Color.Red
    End Sub

    Private Sub LabelMatch29_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch29.MouseLeave
        LabelMatch29.BackColor = Color.White
    End Sub

    Private Sub LabelMatch30_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch30.MouseEnter
        LabelMatch30.BackColor = Color.Red
    End Sub

    Private Sub LabelMatch30_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch30.MouseLeave
        LabelMatch30.BackColor = Color.White
    End Sub

    Private Sub LabelMatch31_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch31.MouseEnter
        LabelMatch31.BackColor = Color.Red
    End Sub

    Private Sub LabelMatch31_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch31.MouseLeave
        LabelMatch31.BackColor = Color.White
    End Sub

    Private Sub LabelMatch32_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch32.MouseEnter
        LabelMatch32.BackColor = Color.Red
    End Sub

    Private Sub LabelMatch32_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch32.MouseLeave
        LabelMatch32.BackColor = Color.White
    End Sub

    Private Sub LabelMatch33_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch33.MouseEnter
        LabelMatch33.BackColor = Color.Red
    End Sub

    Private Sub LabelMatch33_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch33.MouseLeave
        LabelMatch33.BackColor = Color.White
    End Sub

    Private Sub LabelMatch34_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch34.MouseEnter
        LabelMatch34.BackColor = Color.Red
    End Sub

    Private Sub LabelMatch34_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch34.MouseLeave
        LabelMatch34.BackColor = Color.White
    End Sub

    Private Sub LabelMatch35_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch35.MouseEnter
        LabelMatch35.BackColor = Color.Red
    End Sub

    Private Sub LabelMatch35_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch35.MouseLeave
        LabelMatch35.BackColor = Color.White
    End Sub

    Private Sub LabelMatch36_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch36.MouseEnter
        LabelMatch36.BackColor = Color.Red
    End Sub

    Private Sub LabelMatch36_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch36.MouseLeave
        LabelMatch36.BackColor = Color.White
    End Sub

    Private Sub LabelMatch37_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch37.MouseEnter
        LabelMatch37.BackColor = Color.Red
    End Sub

    Private Sub LabelMatch37_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch37.MouseLeave
        LabelMatch37.BackColor = Color.White
    End Sub

    Private Sub LabelMatch38_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch38.MouseEnter
        LabelMatch38.BackColor = Color.Red
    End Sub

    Private Sub LabelMatch38_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch38.MouseLeave
        LabelMatch38.BackColor = Color.White
    End Sub

    Private Sub LabelMatch39_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch39.MouseEnter
        LabelMatch39.BackColor = Color.Red
    End Sub

    Private Sub LabelMatch39_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch39.MouseLeave
        LabelMatch39.BackColor = Color.White
    End Sub

    Private Sub LabelMatch40_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch40.MouseEnter
        LabelMatch40.BackColor = Color.Red
    End Sub

    Private Sub LabelMatch40_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch40.MouseLeave
        LabelMatch40.BackColor = Color.White
    End Sub

    Private Sub LabelMatch41_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch41.MouseEnter
        LabelMatch41.BackColor = Color.Red
    End Sub

    Private Sub LabelMatch41_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch41.MouseLeave
        LabelMatch41.BackColor = Color.White
    End Sub

    Private Sub LabelMatch42_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch42.MouseEnter
        LabelMatch42.BackColor = Color.Red
    End Sub

    Private Sub LabelMatch42_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch42.MouseLeave
        LabelMatch42.BackColor = Color.White
    End Sub

    Private Sub LabelMatch43_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch43.MouseEnter
        LabelMatch43.BackColor = Color.Red
    End Sub

    Private Sub LabelMatch43_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch43.MouseLeave
        LabelMatch43.BackColor = Color.White
    End Sub

    Private Sub LabelMatch44_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch44.MouseEnter
        LabelMatch44.BackColor = Color.Red
    End Sub

    Private Sub LabelMatch44_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch44.MouseLeave
        LabelMatch44.BackColor = Color.White
    End Sub

    Private Sub LabelMatch45_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch45.MouseEnter
        LabelMatch45.BackColor = Color.Red
    End Sub

    Private Sub LabelMatch45_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch45.MouseLeave
        LabelMatch45.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Label 46 also has the Click handler above; the hover colour does not affect that handler.
    ''' </summary>
    Private Sub LabelMatch46_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch46.MouseEnter
        LabelMatch46.BackColor = Color.Red
    End Sub

    Private Sub LabelMatch46_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch46.MouseLeave
        LabelMatch46.BackColor = Color.White
    End Sub

    Private Sub LabelMatch47_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch47.MouseEnter
        LabelMatch47.BackColor = Color.Red
    End Sub

    Private Sub LabelMatch47_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelMatch47.MouseLeave
        LabelMatch47.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' The view labels use Aqua on hover instead of red. Their MouseLeave handlers call
    ''' ClearViewBoxColor instead of setting a fixed colour, so the white/magenta pair keeps showing
    ''' which view is current.
    ''' </summary>
    Private Sub LabelView1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelView1.MouseEnter
        LabelView1.BackColor = Color.Aqua
    End Sub

    ''' <summary>
    ''' Both view labels are recoloured here, not only LabelView1, because ClearViewBoxColor sets
    ''' the pair together.
    ''' </summary>
    Private Sub LabelView1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelView1.MouseLeave
        ClearViewBoxColor()
    End Sub

    Private Sub LabelView2_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelView2.MouseEnter
        LabelView2.BackColor = Color.Aqua
    End Sub

    ''' <summary>
    ''' Same reset as for LabelView1; the result depends only on View, not on which label was left.
    ''' </summary>
    Private Sub LabelView2_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelView2.MouseLeave
        ClearViewBoxColor()
    End Sub

    ''' <summary>
    ''' Button1 uses the same Aqua hover colour and goes back to white on leave.
    ''' </summary>
    Private Sub Button1_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.MouseEnter
        Button1.BackColor = Color.Aqua
    End Sub

    Private Sub Button1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Aqua on hover, like the other buttons.
    ''' </summary>
    Private Sub ButtonFreeBoards_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFreeBoards.MouseEnter
        ButtonFreeBoards.BackColor = Color.Aqua
    End Sub

    ''' <summary>
    ''' Unlike Button1, this button returns to Transparent, so at rest it shows whatever lies behind
    ''' it rather than white.
    ''' </summary>
    Private Sub ButtonFreeBoards_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonFreeBoards.MouseLeave
        ButtonFreeBoards.BackColor = Color.Transparent
    End Sub

End Class
