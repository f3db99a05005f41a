' Reads tournament settings from a fixed payout file and splits the prize pool among finishing
' places by team count and tournament style, showing the split on the form's labels. Load and the
' Reset button read the same six fields in the same order into shared public fields, then call
' CalculatePayout. CalculatePayout sums entry fees and added money and passes the work to one tier
' by TeamQty. Each tier clears the grid through ResetLabels, fills only the rows it uses, and
' records its tier name in PayDownTo. The 65–128 button replaces the counts before recalculating,
' and Exit writes PayDownTo back to the file.
Option Explicit On
Imports System.Math
Imports VB = Microsoft.VisualBasic

Public Class PayOut

    ''' <summary>
    ''' CalculateWinnings holds the tournament style read from the file and is compared against
    ''' "ADO" and "Local". PayDownTo holds the tier name, which each tier method sets and the Exit
    ''' button writes to the file.
    ''' </summary>
    Public CalculateWinnings, FiveEight, ThreeFour, PayDownTo, TournamentStyle, TtlInc As String
    ''' <summary>
    ''' s1 is the player count and is multiplied by the entry fee. TeamQty alone chooses the payout
    ''' tier in CalculatePayout.
    ''' </summary>
    Public s1, TeamQty As Integer
    ''' <summary>
    ''' Each per-place amount is the pool times a fixed fraction, stored at single precision. A
    ''' row's total multiplies one share by the number of places in that row.
    ''' </summary>
    Public EntryFee, FifthPlace, FirstPlace, FourthPlace, pay, s, SecondPlace, SixthPlace, ThirdPlace As Single
    Public TotalFromPlayers, TotalPayout As Single
    ''' <summary>
    ''' Added money on top of entry fees. It is Double here and is narrowed to Single when added
    ''' into TotalPayout.
    ''' </summary>
    Public TotalIncrease As Double

    ''' <summary>
    ''' InitializeComponent must run before Load, because every handler writes to the form's labels
    ''' and text boxes.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Reads the settings, writes the tier explanations and style caption, then computes the
    ''' payout. If the file cannot be opened, a message is shown and the labels keep their designer
    ''' text.
    ''' </summary>
    Private Sub PayOut_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' File number 1 is used by Load, Reset and Exit, and each closes it before returning.
            ' A missing file or folder raises an IOException subclass, which this Catch handles.
            FileOpen(1, "C:\darts\Payout.pay", OpenMode.Input, OpenAccess.Default, OpenShare.Default)
        Catch ioex As System.IO.IOException
            Dim msg As String = ioex.Message
            MessageBox.Show(msg)
            Exit Sub
        End Try
        Try
            ' Fields must appear in the file in this order. Input converts each comma- or
            ' line-separated value to the target variable's type. If a read fails, Finally still
            ' closes the file and the exception leaves Load.
            Input(1, EntryFee)
            Input(1, s1)
            Input(1, TotalIncrease)
            Input(1, TeamQty)
            Input(1, PayDownTo)
            Input(1, CalculateWinnings)
        Finally
            FileClose(1)
        End Try

        ' Any value other than exactly "ADO", including "Local", takes this branch. The tier
        ' methods test for exactly "Local" instead, so the two checks agree only for those two
        ' strings.
        If CalculateWinnings <> "ADO" Then
            LabelExplanation1.Text = "If there are 16 or fewer teams entered we pay the" & vbLf & "Top 4 teams."
            LabelExplanation2.Text = "If there are 17 - 32 teams entered we pay the" & vbLf & "Top 8 teams."
            PayDownTo = "FiveEight"
            LabelExplanation3.Text = "If there are 33 - 64 teams entered we pay the" & vbLf & "Top 16 teams."
            PayDownTo = "NineSixteen"
            LabelExplanation4.Text = "If there are 65 - 128 teams entered we pay the" & vbLf & "Top 32 teams."
            ' Only the last PayDownTo assignment in each branch survives. It stays in force only
            ' when more than 128 teams leave LargeTournamentPayout65_128 without setting PayDownTo.
            PayDownTo = "SeventeenThirtyTwo"
        Else
10:         LabelExplanation1.Text = "If there are 16 or fewer teams entered we pay the" & vbLf & "Top 4 teams."
            ' ADO style pays one tier fewer than Local in each size band: 4 places up to 32 teams,
            ' 8 for 33–64 and 16 for 65–128.
            PayDownTo = "ThreeFour"
            LabelExplanation2.Text = "If there are 17 - 32 teams entered we pay the" & vbLf & "Top 4 teams."
            PayDownTo = "ThreeFour"
            LabelExplanation3.Text = "If there are 33 - 64 teams entered we pay the" & vbLf & "Top 8 teams."
            PayDownTo = "FiveEight"
            LabelExplanation4.Text = "If there are 65 - 128 teams entered we pay the" & vbLf & "Top 16 teams."
            PayDownTo = "NineSixteen"
        End If

20:     LabelEnterMorePlayersInstructions.Text = "To change the number of teams to between 65 and 128 Enter the Total # of Players and Teams below then click the Button below."


        If CalculateWinnings = "ADO" Then
            LabelTournamentStyle.Text = "These calculations are for an ADO style Tournament" & vbLf & "(See the yellow boxes above)"
        Else
            LabelTournamentStyle.Text = "These calculations are for a Local style Tournament" & vbLf & "(See the yellow boxes above)"
        End If

        ' This line is reached only after every read succeeded, so the calculation uses the file's
        ' values.
        CalculatePayout()
    End Sub
    ''' <summary>
    ''' Shared by Load, Reset and the 65–128 button, it derives the pool from the current fields and
    ''' hands the split to exactly one tier. Example: a fee of 10.00 with 40 players and 50.00 added
    ''' gives 400.00 + 50.00 = 450.00, and 20 teams selects LargeTournamentPayout17_32.
    ''' </summary>
    Public Sub CalculatePayout()

        LabelPlayerCount.Text = s1
        LabelEntryFee.Text = EntryFee.ToString("n")
        TotalFromPlayers = EntryFee * s1
        LabelTotalFromPlayers.Text = TotalFromPlayers.ToString("n")

        LabelAdditional.Text = String.Format("{0:n2}", TotalIncrease)
        ' TotalIncrease is Double, so the sum is Double, and CSng narrows it for the Single pool.
        TotalPayout = CSng(TotalFromPlayers + TotalIncrease)
        LabelTotalPayout.Text = TotalPayout.ToString("n")

        LabelTeamsEntered.Text = TeamQty & " Teams Entered"

        ' Ranges are checked from low to high. Any count below 17, including zero from empty or
        ' bad input, falls to Else. Any count of 65 or more, even above 128, goes to the 65–128
        ' method, which rejects it.
        If TeamQty >= 17 And TeamQty <= 32 Then
            LargeTournamentPayout17_32()
        ElseIf TeamQty >= 33 And TeamQty <= 64 Then
            LargeTournamentPayout33_64()
        ElseIf TeamQty >= 65 Then
            LargeTournamentPayout65_128()
        Else
            ' Up to 16 teams, both styles pay four places: 50%, 25% and 12.5% twice, which sums to
            ' 100%. A 450.00 pool gives 225.00, 112.50 and 56.25 each, for a column total of
            ' 450.00.
            ResetLabels()
            PayDownTo = "ThreeFour"
            FirstPlace = TotalPayout * 0.5
            SecondPlace = TotalPayout * 0.25
            ThirdPlace = TotalPayout * 0.125
            Label1stPlaceStatement.Text = "50% to 1st Place ="
            Label1stPlacePayout.Text = FirstPlace.ToString("n")
            LabelTotalPlace1.Text = FirstPlace.ToString("n")
            Label2ndPlaceStatement.Text = "25% to 2nd Place ="
            Label2ndPlacePayout.Text = SecondPlace.ToString("n")
            LabelTotalPlace2.Text = SecondPlace.ToString("n")
            Label3rdRowStatement.Text = "12.5% Each to 3 - 4 Place ="
            Label3rdRowPayout.Text = ThirdPlace.ToString("n")
            LabelTotalPlace3.Text = (ThirdPlace * 2).ToString("n")
            ' The column total is recomputed from the Single shares, so it can differ slightly
            ' from TotalPayout.
            LabelColumnTotal.Text = ((FirstPlace + SecondPlace + (ThirdPlace * 2)).ToString("n"))
            ' Only the arrow for the chosen tier is set, because ResetLabels cleared the others.
            LabelArrow1.Text = "-->"
        End If
    End Sub
    ''' <summary>
    ''' Non-Local styles pay the same four places as small events. Local pays eight places: 40%,
    ''' 20%, 10% to each of places 3–4 and 5% to each of places 5–8, totalling 100%.
    ''' </summary>
    Public Sub LargeTournamentPayout17_32()
        ResetLabels()
        ' Any style other than exactly "Local" uses the ADO split.
        If CalculateWinnings <> "Local" Then
            PayDownTo = "ThreeFour"
            FirstPlace = TotalPayout * 0.5
            SecondPlace = TotalPayout * 0.25
            ThirdPlace = TotalPayout * 0.125
            Label1stPlaceStatement.Text = "50% to 1st Place ="
            Label1stPlacePayout.Text = FirstPlace.ToString("n")
            LabelTotalPlace1.Text = FirstPlace.ToString("n")
            Label2ndPlaceStatement.Text = "25% to 2nd Place ="
            Label2ndPlacePayout.Text = SecondPlace.ToString("n")
            LabelTotalPlace2.Text = SecondPlace.ToString("n")
            Label3rdRowStatement.Text = "12.5% Each to 3 - 4 Place ="
            Label3rdRowPayout.Text = ThirdPlace.ToString("n")
            LabelTotalPlace3.Text = (ThirdPlace * 2).ToString("n")
            LabelColumnTotal.Text = ((FirstPlace + SecondPlace + (ThirdPlace * 2)).ToString("n"))
        Else
            PayDownTo = "FiveEight"
            FirstPlace = TotalPayout * 0.4
            SecondPlace = TotalPayout * 0.2
            ThirdPlace = TotalPayout * 0.1
            FourthPlace = TotalPayout * 0.05
            Label1stPlaceStatement.Text = "40% to 1st Place ="
            Label1stPlacePayout.Text = FirstPlace.ToString("n")
            LabelTotalPlace1.Text = FirstPlace.ToString("n")
            Label2ndPlaceStatement.Text = "20% to 2nd Place ="
            Label2ndPlacePayout.Text = SecondPlace.ToString("n")
            LabelTotalPlace2.Text = SecondPlace.ToString("n")
            Label3rdRowStatement.Text = "10% Each to 3 - 4 Place ="
            Label3rdRowPayout.Text = ThirdPlace.ToString("n")
            LabelTotalPlace3.Text = (ThirdPlace * 2).ToString("n")
            Label4thRowStatement.Text = "5% Each to 5 - 8 Place ="
            Label4thRowPayout.Text = FourthPlace.ToString("n")
            ' White marks the row as in use. ResetLabels sets it back to Transparent, so rows a
            ' tier leaves out stay hidden.
            Label4thRowPayout.BackColor = Color.White
            LabelTotalPlace4.Text = (FourthPlace * 4).ToString("n")
            LabelEquals4.Text = "="
            LabelTotal4.Text = "Total"
            LabelColumnTotal.Text = ((FirstPlace + SecondPlace + (ThirdPlace * 2) + (FourthPlace * 4)).ToString("n"))
        End If
        ' The arrow is set after either branch, so it marks the team band, not the style.
        LabelArrow2.Text = "-->"
    End Sub
    ''' <summary>
    ''' Opening for Output replaces the file's contents, and only PayDownTo is written, as one line,
    ''' before the form closes. If the open fails, the message is shown and the form stays open.
    ''' </summary>
    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        Try
            FileOpen(1, "C:\darts\Payout.pay", OpenMode.Output, OpenAccess.Default, OpenShare.Default)
        Catch ioex As System.IO.IOException
            Dim msg As String = ioex.Message
            MessageBox.Show(msg)
            Exit Sub
        End Try

        PrintLine(1, PayDownTo)
        FileClose(1)
        Me.Close()
    End Sub

    ''' <summary>
    ''' The ADO split here matches the Local split for 17–32 teams, with eight places. Local pays
    ''' sixteen places: 36%, 17%, 7.5% twice, 4% four times and 2% eight times, summing to 100%.
    ''' Example: a 1,000.00 pool gives 360.00, 170.00, 75.00, 40.00 and 20.00 per place.
    ''' </summary>
    Public Sub LargeTournamentPayout33_64()
        ResetLabels()
        If CalculateWinnings <> "Local" Then
            PayDownTo = "FiveEight"
            FirstPlace = TotalPayout * 0.4
            SecondPlace = TotalPayout * 0.2
            ThirdPlace = TotalPayout * 0.1
            FourthPlace = TotalPayout * 0.05
            Label1stPlaceStatement.Text = "40% to 1st Place ="
            Label1stPlacePayout.Text = FirstPlace.ToString("n")
            LabelTotalPlace1.Text = FirstPlace.ToString("n")
            Label2ndPlaceStatement.Text = "20% to 2nd Place ="
            Label2ndPlacePayout.Text = SecondPlace.ToString("n")
            LabelTotalPlace2.Text = SecondPlace.ToString("n")
            Label3rdRowStatement.Text = "10% Each to 3 - 4 Place ="
            Label3rdRowPayout.Text = ThirdPlace.ToString("n")
            LabelTotalPlace3.Text = (ThirdPlace * 2).ToString("n")
            Label4thRowStatement.Text = "5% Each to 5 - 8 Place ="
            Label4thRowPayout.Text = FourthPlace.ToString("n")
            Label4thRowPayout.BackColor = Color.White
            LabelTotalPlace4.Text = (FourthPlace * 4).ToString("n")
            LabelEquals4.Text = "="
            LabelTotal4.Text = "Total"
            LabelColumnTotal.Text = ((FirstPlace + SecondPlace + (ThirdPlace * 2) + (FourthPlace * 4)).ToString("n"))

        Else
            PayDownTo = "NineSixteen"
            FirstPlace = TotalPayout * 0.36
            SecondPlace = TotalPayout * 0.17
            ThirdPlace = TotalPayout * 0.075
            FourthPlace = TotalPayout * 0.04
            FifthPlace = TotalPayout * 0.02
            Label1stPlaceStatement.Text = "36% to 1st Place ="
            Label1stPlacePayout.Text = FirstPlace.ToString("n")
            LabelTotalPlace1.Text = FirstPlace.ToString("n")
            Label2ndPlaceStatement.Text = "17% to 2nd Place ="
            Label2ndPlacePayout.Text = SecondPlace.ToString("n")
            LabelTotalPlace2.Text = SecondPlace.ToString("n")
            Label3rdRowStatement.Text = "7.5% Each to 3 - 4 Place ="
            Label3rdRowPayout.Text = ThirdPlace.ToString("n")
            LabelTotalPlace3.Text = (ThirdPlace * 2).ToString("n")
            Label4thRowStatement.Text = "4% Each to 5 - 8 Place ="
            Label4thRowPayout.Text = FourthPlace.ToString("n")
            Label4thRowPayout.BackColor = Color.White
            LabelTotalPlace4.Text = (FourthPlace * 4).ToString("n")
            LabelEquals4.Text = "="
            LabelTotal4.Text = "Total"
            Label5thRowStatement.Text = "2% Each to 9 - 16 Place ="
            Label5thRowPayout.Text = FifthPlace.ToString("n")
            Label5thRowPayout.BackColor = Color.White
            LabelTotalPlace5.Text = (FifthPlace * 8).ToString("n")
            LabelEquals5.Text = "="
            LabelTotal5.Text = "Total"
            ' Each row total multiplies one share by its place count: 2, 4 and 8 for rows three to
            ' five.
            LabelColumnTotal.Text = ((FirstPlace + SecondPlace + (ThirdPlace * 2) + (FourthPlace * 4) + (FifthPlace * 8)).ToString("n"))
        End If
        LabelArrow3.Text = "-->"
    End Sub
    Public Sub LargeTournamentPayout65_128()
        ResetLabels()
        ' Above 128 teams nothing is calculated. Every payout label stays blank from ResetLabels,
        ' no arrow is set, and PayDownTo keeps its previous value.
        If TeamQty > 128 Then
            MessageBox.Show("You have entered more than 128 teams.  Please re-enter the teams")
        Else
            If CalculateWinnings = "Local" Then
                PayDownTo = "SeventeenThirtyTwo"
                ' Local pays 32 places: 30%, 15%, 7.5% twice, 3.75% four times, 1.747% eight times
                ' and 0.689% sixteen times. This totals 100%, because the last two rows add
                ' 0.13976 + 0.11024.
                FirstPlace = TotalPayout * 0.3
                SecondPlace = TotalPayout * 0.15
                ThirdPlace = TotalPayout * 0.075
                FourthPlace = TotalPayout * 0.0375
                FifthPlace = TotalPayout * 0.01747
                SixthPlace = TotalPayout * 0.00689
                Label1stPlaceStatement.Text = "30% to 1st Place ="
                Label1stPlacePayout.Text = FirstPlace.ToString("n")
                LabelTotalPlace1.Text = FirstPlace.ToString("n")
                Label2ndPlaceStatement.Text = "15% to 2nd Place ="
                Label2ndPlacePayout.Text = SecondPlace.ToString("n")
                LabelTotalPlace2.Text = SecondPlace.ToString("n")
                Label3rdRowStatement.Text = "7.5% Each to 3 - 4 Place ="
                Label3rdRowPayout.Text = ThirdPlace.ToString("n")
                LabelTotalPlace3.Text = (ThirdPlace * 2).ToString("n")
                Label4thRowStatement.Text = "3.75% Each to 5 - 8 Place ="
                Label4thRowPayout.Text = FourthPlace.ToString("n")
                Label4thRowPayout.BackColor = Color.White
                LabelTotalPlace4.Text = (FourthPlace * 4).ToString("n")
                LabelEquals4.Text = "="
                LabelTotal4.Text = "Total"
                Label5thRowStatement.Text = "1.747% Each to 9 - 16 Place ="
                Label5thRowPayout.Text = FifthPlace.ToString("n")
                Label5thRowPayout.BackColor = Color.White
                LabelTotalPlace5.Text = (FifthPlace * 8).ToString("n")
                LabelEquals5.Text = "="
                LabelTotal5.Text = "Total"
                Label6thRowStatement.Text = "0.689% Each to 17 - 32 Place ="
                Label6thRowPayout.Text = SixthPlace.ToString("n")
                Label6thRowPayout.BackColor = Color.White
                LabelTotalPlace6.Text = (SixthPlace * 16).ToString("n")
                LabelEquals6.Text = "="
                LabelTotal6.Text = "Total"
                LabelColumnTotal.Text = ((FirstPlace + SecondPlace + (ThirdPlace * 2) + (FourthPlace * 4) + (FifthPlace * 8) + (SixthPlace * 16)).ToString("n"))
            Else
                ' Non-Local styles reuse the sixteen-place split from the Local branch of
                ' LargeTournamentPayout33_64.
                PayDownTo = "NineSixteen"
                FirstPlace = TotalPayout * 0.36
                SecondPlace = TotalPayout * 0.17
                ThirdPlace = TotalPayout * 0.075
                FourthPlace = TotalPayout * 0.04
                FifthPlace = TotalPayout * 0.02
                Label1stPlaceStatement.Text = "36% to 1st Place ="
                Label1stPlacePayout.Text = FirstPlace.ToString("n")
                LabelTotalPlace1.Text = FirstPlace.ToString("n")
                Label2ndPlaceStatement.Text = "17% to 2nd Place ="
                Label2ndPlacePayout.Text = SecondPlace.ToString("n")
                LabelTotalPlace2.Text = SecondPlace.ToString("n")
                Label3rdRowStatement.Text = "7.5% Each to 3 - 4 Place ="
                Label3rdRowPayout.Text = ThirdPlace.ToString("n")
                LabelTotalPlace3.Text = (ThirdPlace * 2).ToString("n")
                Label4thRowStatement.Text = "4% Each to 5 - 8 Place ="
                Label4thRowPayout.Text = FourthPlace.ToString("n")
                Label4thRowPayout.BackColor = Color.White
                LabelTotalPlace4.Text = (FourthPlace * 4).ToString("n")
                LabelEquals4.Text = "="
                LabelTotal4.Text = "Total"
                Label5thRowStatement.Text = "2% Each to 9 - 16 Place ="
                Label5thRowPayout.Text = FifthPlace.ToString("n")
                Label5thRowPayout.BackColor = Color.White
                LabelTotalPlace5.Text = (FifthPlace * 8).ToString("n")
                LabelEquals5.Text = "="
                LabelTotal5.Text = "Total"
                LabelColumnTotal.Text = ((FirstPlace + SecondPlace + (ThirdPlace * 2) + (FourthPlace * 4) + (FifthPlace * 8)).ToString("n"))
            End If
            ' This is set inside the Else, so the arrow appears only when the team count was
            ' accepted.
            LabelArrow4.Text = "-->"
        End If
    End Sub
    ''' <summary>
    ''' Val reads the leading number in each box and returns 0 for empty or non-numeric text, and
    ''' the Double is narrowed to Integer. No range check is made here, so CalculatePayout's tiers
    ''' route any count.
    ''' </summary>
    Private Sub Button65_128Teams_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button65_128Teams.Click
        s1 = Val(TextBoxEnterMorePlayers.Text)
        TeamQty = Val(TextBoxEnterMoreTeams.Text)
        ' The tier methods call ResetLabels, which also empties both text boxes, so the entries
        ' disappear once the result is shown.
        CalculatePayout()
    End Sub
    ''' <summary>
    ''' Restores the file's values and discards counts typed into the 65–128 boxes. The explanation
    ''' and style labels are not rewritten, so a changed style in the file affects only the splits.
    ''' </summary>
    Private Sub ButtonReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReset.Click
        Try
            FileOpen(1, "C:\darts\Payout.pay", OpenMode.Input, OpenAccess.Default, OpenShare.Default)
        Catch ioex As System.IO.IOException
            Dim msg As String = ioex.Message
            MessageBox.Show(msg)
            Exit Sub
        End Try

        ' Same read order and Finally as Load, so a failed read propagates out of this handler.
        Try
            Input(1, EntryFee)
            Input(1, s1)
            Input(1, TotalIncrease)
            Input(1, TeamQty)
            Input(1, PayDownTo)
            Input(1, CalculateWinnings)
        Finally
            FileClose(1)
        End Try

        CalculatePayout()
    End Sub
    ''' <summary>
    ''' Blanks every payout row, arrow and entry box, and makes rows 4–6 transparent, so each tier
    ''' method starts from an empty grid. Rows 1–3 get no background change.
    ''' </summary>
    Public Sub ResetLabels()
        Label1stPlaceStatement.Text = ""
        Label1stPlacePayout.Text = ""
        LabelTotalPlace1.Text = ""
        Label2ndPlaceStatement.Text = ""
        Label2ndPlacePayout.Text = ""
        LabelTotalPlace2.Text = ""
        Label3rdRowStatement.Text = ""
        Label3rdRowPayout.Text = ""
        LabelTotalPlace3.Text = ""
        Label4thRowStatement.Text = ""
        Label4thRowPayout.Text = ""
        Label4thRowPayout.BackColor = Color.Transparent
        LabelTotalPlace4.Text = ""
        Label5thRowStatement.Text = ""
        Label5thRowPayout.Text = ""
        Label5thRowPayout.BackColor = Color.Transparent
        LabelTotalPlace5.Text = ""
        Label6thRowStatement.Text = ""
        Label6thRowPayout.Text = ""
        Label6thRowPayout.BackColor = Color.Transparent
        LabelTotalPlace6.Text = ""
        LabelEquals4.Text = ""
        LabelTotal4.Text = ""
        LabelEquals5.Text = ""
        LabelTotal5.Text = ""
        LabelEquals6.Text = ""
        LabelTotal6.Text = ""
        LabelArrow1.Text = ""
        LabelArrow2.Text = ""
        LabelArrow3.Text = ""
        LabelArrow4.Text = ""
        TextBoxEnterMorePlayers.Text = ""
        TextBoxEnterMoreTeams.Text = ""
    End Sub
End Class
