Imports System.IO.File ' Add File I/O namespace.
Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Fixed string widths give every record of this structure the same length when it is written
    ''' as a fixed-size record.
    ''' </summary>
    Public Structure NamesAddressesStructure
        <VBFixedString(15)> Public FirstName As String
        <VBFixedString(25)> Public LastName As String
        <VBFixedString(27)> Public Address As String
        <VBFixedString(27)> Public AddressContinued As String
        <VBFixedString(20)> Public City As String
        <VBFixedString(2)> Public State As String
        <VBFixedString(10)> Public ZipCode As String
        <VBFixedString(26)> Public Phone As String
        <VBFixedString(16)> Public WorkPhone As String
        <VBFixedString(16)> Public CellPhone As String
        <VBFixedString(30)> Public Email As String
        <VBFixedString(7)> Public Average As String
    End Structure

    ''' <summary>
    ''' Passes the payout settings to the PayOut dialog through Payout.pay, then takes the chosen
    ''' payout depth back from the same file.
    ''' </summary>
    Private Sub CalculateWinningsADOStyle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculateWinningsADOStyle.Click

        ' Keeps the payout depth as it stood before the dialog runs.
        PayTournament = PayDownTo

        CalculateWinnings = "ADO"

        Dim exp As IOException
        Try
            FileOpen(1, "C:\darts\Payout.pay", OpenMode.Output)
        Catch exp
            MessageBox.Show(exp.Message)

            Exit Sub
        End Try

        ' Whatever reads Payout.pay must take these six lines in this order.
        PrintLine(1, EntryFee)
        PrintLine(1, s1)
        PrintLine(1, TotalIncrease)


        PrintLine(1, TeamQty)

        PrintLine(1, PayDownTo)

        PrintLine(1, CalculateWinnings)

        ' File number 1 must be closed before the dialog opens, because the file is reopened under
        ' the same number afterwards.
        FileClose(1)

        Dim Frm As New PayOut

        Frm.ShowDialog(Me)
        ' Try to open the specified text file for input.
        Dim exp1 As IOException
        Try
            FileOpen(1, "C:\darts\Payout.pay", OpenMode.Input)
        Catch exp1
            ' If the file can't be opened, display a
            ' message box with the error message, and exit the
            ' procedure.
            MessageBox.Show(exp1.Message)
            Exit Sub
        End Try
        ' Read data from the file.

        Input(1, PayDownTo)


        ' Only the first field of the file is read back, and it goes into PayDownTo.
        FileClose(1)


        ' If PayDownTo matches none of these three values, the label keeps its previous text.
        If PayDownTo = "ThreeFour" Then LabelPayDownTo.Text = "Pay Down to 3-4 Places"
        If PayDownTo = "FiveEight" Then LabelPayDownTo.Text = "Pay Down to 5-8 Places"
        If PayDownTo = "NineSixteen" Then LabelPayDownTo.Text = "Pay Down to 9-16 Places"


        View1()

    End Sub

    ''' <summary>
    ''' Blank input and Cancel both leave the tournament name unchanged.
    ''' </summary>
    Private Sub MenuItemChangeTournamentName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemChangeTournamentName.Click


        Dim textOptional, textTitle, textDefault As String
        Dim xPos As Integer
        Dim yPos As Integer
        textOptional = "Enter the Name for this Tournament."

        textTitle = "Enter Tournament Name"

        textDefault = TournamentName

        ' Define the x-coordinate of the InputBox.
        xPos = 150

        ' Define the y-coordinate of the InputBox.
        yPos = 170

        ' Declare a variable to fill with the InputBox
        ' return value.
        Dim stringx As Object

        ' Display InputBox; return entered String.
        stringx = InputBox(textOptional, textTitle, textDefault, xPos, yPos)


        ' Check to see whether the Cancel button was
        ' clicked; in this case, InputBox returns a 
        ' zero-length string.
        If stringx = "" Then
            ' The user clicked the Cancel button.
            Exit Sub
        Else

            TournamentName = stringx


            LabelTournamentName.Text = TournamentName

        End If

    End Sub

    ''' <summary>
    ''' The value "No" marks a tournament with no payout.
    ''' </summary>
    Private Sub MenuItemNonPaying_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemNonPaying.Click
        PayDownTo = "No"
        LabelPayDownTo.Text = "No Payout in this Tournament"
        View1()
    End Sub


    Private Sub MenuDeleteTeam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuDeleteTeam.Click
        Dim textOptional, textTitle, textDefault As String
        Dim xPos As Integer
        Dim yPos As Integer


        ' A first team name of "*" means the team list is empty.
        If TeamQty < 1 Or t6String(1) = "*" Then MessageBox.Show("No teams have been entered") : Exit Sub

        ' A seeding style of "*" means the brackets are not seeded yet, so no warning is needed.
        ' The warning defaults to No.
        If SeedingStyle <> "*" Then
            If MessageBox.Show("This Tournament has" & " " & "already been seeded." & ControlChars.Lf & "If you do this you will have to" & " " & "re-seed the Brackets." & ControlChars.Lf & "You could just change a Player Name" & " " & "within an existing team." & ControlChars.Lf & "Are you sure you want to do this?", "Are You Sure?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.No Then

                Exit Sub

            End If

        End If


        ViewTeams()


GetNumber:

        textOptional = "Enter # of team to Delete" & ControlChars.Lf & ControlChars.Lf & "Note: This will not remove the Player's Name from the Players List." & ControlChars.Lf & "You'll need to delete the Player's Names individually from the Players List."

        textTitle = "Enter Team Number"
        textDefault = CStr(0)

        ' Define the x-coordinate of the InputBox.
        xPos = 150

        ' Define the y-coordinate of the InputBox.
        yPos = 170

        ' Declare a variable to fill with the InputBox
        ' return value.
        Dim stringx As Object


        ' Display InputBox; return entered String.
        stringx = InputBox(textOptional, textTitle, textDefault, xPos, yPos)


        ' Check to see whether the Cancel button was
        ' clicked; in this case, InputBox returns a 
        ' zero-length string.
        If stringx = "" Then
            ' The user clicked the Cancel button.
            Exit Sub
        Else

            o1 = stringx


            ' Val returns 0 for text that is not numeric, so that input quits without a message. A
            ' fractional entry is rounded when it is stored in bb.
            If Val(o1) <= 0 Then Exit Sub

            bb = Val(o1)


            ' A number that is too high brings the prompt back instead of quitting.
            If bb > TeamQty Then MessageBox.Show("You entered a number too high.", "Highest number is " & Str(TeamQty)) : GoTo GetNumber


            If MessageBox.Show("We're Deleting " & t6String(bb) & ControlChars.Lf & "Is this correct?", "Is " & t6String(bb) & " the correct Team?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = DialogResult.No Then GoTo GetNumber

            ' Shifts every later team down one slot. This reads index TeamQty + 1, so the arrays
            ' must reach that far. For example, with 5 teams and team 2 deleted, slots 3 to 6 move
            ' into slots 2 to 5, and the count becomes 4.
            For t = bb To TeamQty
                be = t + 1
                t6String(t) = t6String(be)
                TeamAverage(t) = TeamAverage(be)
            Next

            TeamQty = TeamQty - 1

            ListBox1.Items.Clear()

            ' This is Substring(6), so every name must be at least 6 characters long or it throws.
            For t = 1 To TeamQty
                '   Now each team's old number is replaced by its place in the list
                t6String(t) = LTrim(Str(t)).PadRight(6) & t6String(t).Substring(t6String(t).Length - (Len(t6String(t)) - 6))
            Next

            AddTeamNumbers(True)


            ViewTeams()


            ' Changing the team list invalidates any seeding, so the brackets are marked unseeded
            ' again.
            SeedingStyle = "*"
            LabelSeedingStyle.Text = SeedingStyle

            ResetBoxes()

            UnsavedData = "Unsaved"   ' If we're here we have changed something 

        End If


    End Sub


End Class
