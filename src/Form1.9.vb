' Loads a seeding layout for the current team count from a seed file, with one file for each
' count. OpenSeedFile checks TeamQty, sets the shared label prefix and opens the matching file as
' file number 1. LoadSeedFile must run after it, because it reads from that same file number and
' then closes it. The file holds two blocks of TeamQty entries each. The first block gives team
' labels and the second gives the slot each label goes to, so the end result is the shared aStr
' array filled by slot.
Imports System.Data.OleDb

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only opens the seed file and does not read it. The file stays open as number 1 until
    ''' LoadSeedFile reads and closes it.
    ''' </summary>
    Public Sub OpenSeedFile()
        ' A count below three is refused before any file is opened, so file number 1 is not opened
        ' and plString keeps whatever value it had before.
        If TeamQty < 3 Then
            MessageBox.Show("You've entered too few teams")
            Exit Sub
        End If

        ' This prefix is joined to every label read in LoadSeedFile. For example, a label read as
        ' 7 becomes "Team # 7".
        plString = "Team # "

        ' Each count from 3 to 64 selects a file whose name carries that count, so 12 teams opens
        ' Seed12Teams.sed. A count above 64 matches no branch, and no file is opened.
        If TeamQty = 3 Then
            FileOpen(1, "C:\darts\Seed3Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 4 Then
            FileOpen(1, "C:\darts\Seed4Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 5 Then
            FileOpen(1, "C:\darts\Seed5Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 6 Then
            FileOpen(1, "C:\darts\Seed6Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 7 Then
            FileOpen(1, "C:\darts\Seed7Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 8 Then
            FileOpen(1, "C:\darts\Seed8Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 9 Then
            FileOpen(1, "C:\darts\Seed9Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 10 Then
            FileOpen(1, "C:\darts\Seed10Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 11 Then
            FileOpen(1, "C:\darts\Seed11Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 12 Then
            FileOpen(1, "C:\darts\Seed12Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 13 Then
            FileOpen(1, "C:\darts\Seed13Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 14 Then
            FileOpen(1, "C:\darts\Seed14Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 15 Then
            FileOpen(1, "C:\darts\Seed15Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 16 Then
            FileOpen(1, "C:\darts\Seed16Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 17 Then
            FileOpen(1, "C:\darts\Seed17Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 18 Then
            FileOpen(1, "C:\darts\Seed18Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 19 Then
            FileOpen(1, "C:\darts\Seed19Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 20 Then
            FileOpen(1, "C:\darts\Seed20Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 21 Then
            FileOpen(1, "C:\darts\Seed21Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 22 Then
            FileOpen(1, "C:\darts\Seed22Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 23 Then
            FileOpen(1, "C:\darts\Seed23Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 24 Then
            FileOpen(1, "C:\darts\Seed24Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 25 Then
            FileOpen(1, "C:\darts\Seed25Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 26 Then
            FileOpen(1, "C:\darts\Seed26Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 27 Then
            FileOpen(1, "C:\darts\Seed27Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 28 Then
            FileOpen(1, "C:\darts\Seed28Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 29 Then
            FileOpen(1, "C:\darts\Seed29Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 30 Then
            FileOpen(1, "C:\darts\Seed30Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 31 Then
            FileOpen(1, "C:\darts\Seed31Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 32 Then
            FileOpen(1, "C:\darts\Seed32Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 33 Then
            FileOpen(1, "C:\darts\Seed33Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 34 Then
            FileOpen(1, "C:\darts\Seed34Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 35 Then
            FileOpen(1, "C:\darts\Seed35Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 36 Then
            FileOpen(1, "C:\darts\Seed36Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 37 Then
            FileOpen(1, "C:\darts\Seed37Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 38 Then
            FileOpen(1, "C:\darts\Seed38Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 39 Then
            FileOpen(1, "C:\darts\Seed39Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 40 Then
            FileOpen(1, "C:\darts\Seed40Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 41 Then
            FileOpen(1, "C:\darts\Seed41Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 42 Then
            FileOpen(1, "C:\darts\Seed42Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 43 Then
            FileOpen(1, "C:\darts\Seed43Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 44 Then
            FileOpen(1, "C:\darts\Seed44Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 45 Then
            FileOpen(1, "C:\darts\Seed45Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 46 Then
            FileOpen(1, "C:\darts\Seed46Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 47 Then
            FileOpen(1, "C:\darts\Seed47Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 48 Then
            FileOpen(1, "C:\darts\Seed48Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 49 Then
            FileOpen(1, "C:\darts\Seed49Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 50 Then
            FileOpen(1, "C:\darts\Seed50Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 51 Then
            FileOpen(1, "C:\darts\Seed51Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 52 Then
            FileOpen(1, "C:\darts\Seed52Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 53 Then
            FileOpen(1, "C:\darts\Seed53Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 54 Then
            FileOpen(1, "C:\darts\Seed54Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 55 Then
            FileOpen(1, "C:\darts\Seed55Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 56 Then
            FileOpen(1, "C:\darts\Seed56Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 57 Then
            FileOpen(1, "C:\darts\Seed57Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 58 Then
            FileOpen(1, "C:\darts\Seed58Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 59 Then
            FileOpen(1, "C:\darts\Seed59Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 60 Then
            FileOpen(1, "C:\darts\Seed60Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 61 Then
            FileOpen(1, "C:\darts\Seed61Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 62 Then
            FileOpen(1, "C:\darts\Seed62Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 63 Then
            FileOpen(1, "C:\darts\Seed63Teams.sed", OpenMode.Input)
        ElseIf TeamQty = 64 Then
            FileOpen(1, "C:\darts\Seed64Teams.sed", OpenMode.Input)
        End If

    End Sub

    ''' <summary>
    ''' Needs the file left open as number 1 by OpenSeedFile. seString, ldString and aStr must
    ''' accept index TeamQty, and aStr must also accept every slot number read from the file.
    ''' </summary>
    Public Sub LoadSeedFile()

        ' First block: one label per team in file order, stored in seString by seed number t and
        ' prefixed with plString.
        For t = 1 To TeamQty
            Input(1, seString(t))
            seString(t) = plString & seString(t)
        Next

        ' Second block: the t-th value gives the slot in aStr for seed t's label. If the third
        ' value here is "5", aStr(5) receives seString(3). Val takes the leading number of the
        ' text and returns 0 when there is none, so a non-numeric entry writes to aStr(0). If two
        ' entries name the same slot, the later seed's label is the one kept there.
        For t = 1 To TeamQty
            Input(1, ldString(t))
            aStr(CInt(Val(ldString(t)))) = seString(t)
        Next

        ' Releases file number 1 so that a later OpenSeedFile can open a seed file under the same
        ' number.
        FileClose(1)

    End Sub

    ''' <summary>
    ''' Clicking this label runs View1 and does nothing else.
    ''' </summary>
    Private Sub LabelView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles LabelView1.Click

        View1()

    End Sub
End Class
