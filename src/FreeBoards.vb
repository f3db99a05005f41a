' Lists which boards are free to use. The load handler reads a saved table of 126 board slots plus
' the day's board count from a fixed file path. It then checks each board number against that
' table, and prStr carries the busy-or-free result from one board's scan to its list entry.
Imports System.IO
Public Class FreeBoards

    Public t, count, QtyOfBds As Integer
    Public Board(126), BottomWins(126), TopWins(126), prStr As String

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub FreeBoards_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim exp As IOException
        ' If the file can't be opened, the error is shown and the list stays empty.
        Try
            FileOpen(1, "C:\darts\CheckFreeBoards.frb", OpenMode.Input)
        Catch exp
            MessageBox.Show(exp.Message)

            Exit Sub
        End Try
        ' Slots are read in file order, three values each. Index 0 of each array is never used.
        For t = 1 To 126
            Input(1, Board(t))
            Input(1, TopWins(t))
            Input(1, BottomWins(t))
        Next

        ' The board count comes after all 126 slot records.
        Input(1, QtyOfBds)
        FileClose(1)

        prStr = "*"

        ListBox1.Items.Clear()
        ListBox1.Items.Add("The Total Qty of Boards available today is" & Str(QtyOfBds))
        ListBox1.Items.Add("")
        ListBox1.Items.Add("These boards are free to use.")
        For count = 1 To QtyOfBds
            For t = 1 To 126
                ' Val gives 0 for blank or non-numeric text, so such slots never match a board
                ' number of 1 or more.
                If Val(Board(t)) = count Then
                    ' For example, if slot 5 holds board "3" with both wins "*", then board 3 is
                    ' marked busy and left off the list.
                    If TopWins(t) = "*" And BottomWins(t) = "*" Then
                        prStr = "No"

                    End If
                End If
            Next
            If prStr = "*" Then ListBox1.Items.Add("Board " & count)
            ' Reset so that each board starts out as free.
            prStr = "*"
        Next

    End Sub
End Class
