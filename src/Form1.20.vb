Partial Public Class Form1
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Adds whole teams of four, one InputBox per player. count is the position (1-4) in the
  ''' current team and s1 is the running number of names entered across all teams.
  ''' </summary>
  Public Sub Enter4ManManual()

    OpenRandomFile()
StartTeam:
    count = 1

getStarted:
    If count = 1 Then
      TeamQty = TeamQty + 1
    End If

    '************************************************************************

    '******* This is the different InputBox messages.

    s1 = s1 + 1
    so(s1) = 0
    ' s1 is checked after it is stepped up, so when the entry is refused the whole unfinished
    ' team, including the slot just reserved, is taken back.
    If s1 > 256 Then
      MessageBox.Show("You've already entered the maximum of 256 names into this Tournament")
      s1 = s1 - count
      TeamQty = TeamQty - 1
      GoTo StartAgain
    End If

    Dim Message As String
    Dim Title As String
    Dim DefaultValue As String
    Dim MyValue As Object
    Dim e() As Integer

    If count = 1 Then Message = "Enter New Player's Main List Number or type Player's Name to add into Team # " & Str(TeamQty)
    If count = 2 Then Message = "Enter New Player's Main List Number or type Player's Name to add into Team # " & Str(TeamQty) & vbLf & vbLf & PlayerName(j) & "/"
    If count = 3 Then Message = "Enter New Player's Main List Number or type Player's Name to add into Team # " & Str(TeamQty) & vbLf & vbLf & PrintString
    If count = 4 Then Message = "Enter New Player's Main List Number or type Player's Name to add into Team # " & Str(TeamQty) & vbLf & vbLf & PrintString

    If count = 1 Then Title = "Enter 1st Player's Number or Name"
    If count = 2 Then Title = "Enter 2nd Player's Number or Name"
    If count = 3 Then Title = "Enter 3rd Player's Number or Name"
    If count = 4 Then Title = "Enter 4th Player's Number or Name"

    ' The default offered is the running name count s1.
    DefaultValue = CStr(s1)

    '************************************************************************

    '******* This displays the dialoque boxes.  X and Y coordinates may be added.  If no
    '******* X and Y coordinates are added, then Visual Basic (VB) puts dialog box in Screen center

    MyValue = InputBox(Message, Title, DefaultValue, 150, 170)

    '************************************************************************

    '********** This if statement checks to see if CANCEL is pressed at dialogue box

    If MyValue = "" Then
      ReDim e(0)
      e(0) = 3
      FileClose(e)
      ' InputBox gives "" both on Cancel and on OK with an empty box. The whole unfinished team
      ' is taken back. Example: cancelling at the 3rd prompt removes the two names entered plus
      ' the slot just reserved (count = 3).
      s1 = s1 - count
      TeamQty = TeamQty - 1
      GoTo StartAgain
    End If

    '************************************************************************

    '********** Takes "MyValue" which is a number or a name and names it "o1"******
    '********** This if-then-else captures either the number or the name

    o1 = MyValue

    '************************************************************************

    '******** If "o1" is not a number above 0, it is the player's name
    If Val(o1) <= 0 Then
      ' Reached when Val gives 0 or less. Example: "Ann" gives 0 and becomes a name, but "12
      ' Ann" reads as list number 12 and takes the other branch.
      j = s1
      PlayerName(j) = o1
      If EnterAverages = "Yes" Then
        srtString = "y"
        EnterThisPlayersAverage()
      Else
        srtString = "n"
      End If

    Else
      '*********** Takes "o1" and if it is a number/string, yet it changes it to a Double(d)
      '*********** and rounds the value after the decimal, making it an Integer (i).
      '*********** So, #5.2 is just #5

      j = s1
      re = Val(o1)
      If re > NameCount Then
        MessageBox.Show(("You entered a number too high."), ("Highest number is " & Str(NameCount)))
        s1 = s1 - 1
        ' Only on the first player is the team number taken back, because getStarted adds it
        ' again only when count = 1.
        If count = 1 Then TeamQty = TeamQty - 1
        GoTo getStarted
      Else

        '************************************************************************

        '******* In this part:
        '******* * if "o1" is a number, finds the correct player name based on the number.
        '******* * The NameRecordRead puts the number in Name1 and name in Name2.
        '******* * We take those and name the full name PlayerName(j).
        '******* * We take Average code (ag) from NameRecordRead and name it so(j)
        '*******    ...... (*Note if not calculating averages, the average is = 0 )
        '************************************************************************

        NameRecordRead() ' goes to the part of the program that gets the correct name record from Random or Indexed file
        PlayerName(j) = Name1 + " " + Name2
        so(j) = ag
      End If
    End If

    '************************************************************************

    '*******  * This adds all the strings together to set up this team's data
    '*******    in the table (t6String) that will hold all the team's data.
    '*******  * All we really need to form this record in the table are the
    '*******    average and the player's full name.
    '************************************************************************

    '*******  ******* On first player
    If count = 1 Then
      PrintString = PlayerName(j)
      ' Assigning rather than adding clears whatever average a previous team left at this index.
      TeamAverage(TeamQty) = so(j)
    End If

    '*******  ******* On second player
    If count = 2 Then
      PrintString = PrintString + "/" + PlayerName(j)
      TeamAverage(TeamQty) = TeamAverage(TeamQty) + so(j)
      ' This partial string is replaced once the fourth player is entered.
      t6String(TeamQty) = PrintString
    End If

    '*******  ******* On third player
    If count = 3 Then
      PrintString = PrintString + "/" + PlayerName(j)
      TeamAverage(TeamQty) = TeamAverage(TeamQty) + so(j)
    End If

    '*******  ******* On fourth player
    If count = 4 Then
      PrintString = PrintString + "/" + PlayerName(j)
      If EnterAverages = "Yes" Then
        ' The four averages are summed, then divided once here. Example: 20 + 22 + 18 + 24 = 84,
        ' and 84 / 4 = 21.
        TeamAverage(TeamQty) = ((TeamAverage(TeamQty) + so(j)) / 4)
      Else
        TeamAverage(TeamQty) = 0
      End If
      t6String(TeamQty) = PrintString

      ' Str puts a leading space before a positive number. Padding to 7 and then the LTrim below
      ' leaves a six-character prefix. Example: " 5" becomes "5     " and " 12" becomes "12
      ' ".
      PrintString = Str(TeamQty)  ' adds the team number to the front

      Do
        PrintString = PrintString + " "
      Loop While Len(PrintString) <> 7
      ' makes a space, so two digits will have the same spacing as one for
      ' two thru five characters

      t6String(TeamQty) = PrintString + t6String(TeamQty)
      ' adds the team number in first positions
      t6String(TeamQty) = LTrim(t6String(TeamQty))

    End If

    '************************************************************************

    ResetBoxes()
    count = count + 1
    If count <= 4 Then GoTo getStarted

    ' At time for entering teams, the average follows the team name
    If EnterAverages = "Yes" Then
      ' n2 gives two decimals. Example: 21 shows as "21.00".
      PrintString = t6String(TeamQty) + "  " + String.Format("{0:n2}", TeamAverage(TeamQty))
    Else
      PrintString = t6String(TeamQty)
    End If
    ListBox1.Items.Add(PrintString)
    ' Ask the user whether to enter another team
    Dim DialogResponse As DialogResult
    DialogResponse = MessageBox.Show("You've completed this team." + vbLf + "Do you want to enter another team?", "Do you want to enter another team?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
    If DialogResponse = DialogResult.Yes Then
      ' This restarts at count = 1 without calling OpenRandomFile again.
      GoTo StartTeam
    End If

StartAgain:
    ' Reached both when the user declines another team and when a prompt is cancelled.
    AddTeamNumbers()

    ReDim e(0)
    e(0) = 3
    FileClose(e)

    ResetBoxes()
    LabelTeamStyle.Text = Str(TeamQty) + "   " + maString + " Teams"
    UnsavedData = "Unsaved"
  End Sub

  Private Sub MenuItemAddTo4Man_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemAddTo4Man.Click
    If TeamQty = 0 Then
      MessageBox.Show("There is no Team List Started.  Start a new List.")
    Else
      Enter4ManManual()
    End If
  End Sub

  Private Sub MenuItemChange2ManName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemChange2ManName.Click
    GetTeamNumberToChange()
  End Sub

  ''' <summary>
  ''' A team number of 0 or less, or a cancelled box, ends the change silently. A number above
  ''' TeamQty asks again.
  ''' </summary>
  Public Sub GetTeamNumberToChange()

    If TeamQty = 0 Then
      MessageBox.Show("No teams have been entered")
      Exit Sub
    End If

    ViewTeams()
StartOver:
    Dim Message As String
    Dim Title As String
    Dim DefaultValue As String
    Dim MyValue As Object

    Message = "Enter Team Number of Player to change" & vbLf & vbLf & "Note: The existing Team Average is set and will not change when you change this player's name."
    Title = "Enter Team Number"
    DefaultValue = CStr(TeamQty)

    MyValue = InputBox(Message, Title, DefaultValue, 150, 170)
    If MyValue = "" Then Exit Sub
    o1 = MyValue
    If Val(o1) <= 0 Then Exit Sub
    ' t must still hold this team number when the Pull...Names routine runs.
    t = Val(o1)
    If t > TeamQty Then
      MessageBox.Show(("You have entered a number too high."))
      GoTo StartOver
    Else
      GetPositionNumberToChange()
    End If

  End Sub

  ''' <summary>
  ''' ma sets the team size (2, 3 or 4) that both the prompt and the limit check use.
  ''' </summary>
  Public Sub GetPositionNumberToChange()
StartOver:
    Dim Message As String
    Dim Title As String
    Dim DefaultValue As String
    Dim MyValue As Object

    If ma = 2 Then Message = "Enter Position Number (1 or 2) of Player to change"
    If ma = 3 Then Message = "Enter Position Number (1,2 or 3) of Player to change"
    If ma = 4 Then Message = "Enter Position Number (1, 2, 3 or 4) of Player to change"
    Message = Message & vbLf & vbLf & "Note: The existing Team Average is set and will not change when you change this player's name."
    Title = "Enter Position Number"
    ' Val("Position #") is 0, so accepting the default ends the change without editing.
    DefaultValue = "Position #"

    MyValue = InputBox(Message, Title, DefaultValue, 150, 170)
    If MyValue = "" Then Exit Sub
    o1 = MyValue
    If Val(o1) <= 0 Then Exit Sub
    ChangePosition = Val(o1)
    ' And binds tighter than Or, so each team size is paired with its own limit.
    If ma = 2 And ChangePosition > 2 Or ma = 3 And ChangePosition > 3 Or ma = 4 And ChangePosition > 4 Then
      MessageBox.Show(("You have entered a number too high."))
      GoTo StartOver
    Else
      EnterNewName()
    End If
  End Sub

  Public Sub EnterNewName()
    Dim Message As String
    Dim Title As String
    Dim DefaultValue As String
    Dim MyValue As Object

    Message = "Type New Name to go into that slot" & vbLf & vbLf & "Note: The existing Team Average is set and will not change when you change this player's name."
    Title = "Type New Name"
    DefaultValue = "New Name"

    MyValue = InputBox(Message, Title, DefaultValue, 150, 170)
    If MyValue = "" Then Exit Sub
    o1 = MyValue
    NewName = o1
    If ma = 2 Then Pull2ManNames()
    If ma = 3 Then Pull3ManNames()
    If ma = 4 Then Pull4ManNames()
  End Sub

  ''' <summary>
  ''' Rebuilds team t with the name at ChangePosition replaced. The names must not contain "/",
  ''' since every "/" is taken as a separator.
  ''' </summary>
  Public Sub Pull2ManNames()

    xx = 0

    xx = xx + 1
    ' The search starts at 1 because index 0 is the first digit of the team number.
    For u = 1 To Len(t6String(t))
      If t6String(t).Substring(u, 1) = "/" Then
        Exit For
      End If
    Next
    prString(xx) = t6String(t).Substring(0, u)
    ' Example: in "12    Ann/Bob" the "/" is at index 9, so Substring(0, 9) is "12    Ann". 9 -
    ' 6 gives a name length of 3, which yields "Ann".
    Name1Length = prString(xx).Length - 6
    prString(xx) = prString(xx).Substring(prString(xx).Length - Name1Length)

    xx = xx + 1
    ' The 7 is the six-character prefix plus one "/". Example: 13 - (3 + 7) = 3, which yields
    ' "Bob".
    Name2Length = t6String(t).Length - (Name1Length + 7)
    prString(xx) = t6String(t).Substring(t6String(t).Length - Name2Length)

    PrintString = Str(t)  ' adds the team number to the front
    Do
      PrintString = PrintString + " "
    Loop While Len(PrintString) <> 7
    ' makes a space, so two digits will have the same spacing as one for
    ' two thru five characters
    PrintString = LTrim(PrintString)
    If ChangePosition = 1 Then t6String(t) = PrintString + NewName + "/" + prString(2)
    If ChangePosition = 2 Then t6String(t) = PrintString + prString(1) + "/" + NewName
    ViewTeams()
    UnsavedData = "Unsaved"
  End Sub

  Public Sub Pull3ManNames()

    xx = 0
    xx = xx + 1

    prString(xx) = ""
    For u = 1 To Len(t6String(t))
      If t6String(t).Substring(u, 1) = "/" Then
        Exit For
      End If
    Next
    prString(xx) = t6String(t).Substring(0, u)
    Name1Length = prString(xx).Length - 6
    prString(xx) = prString(xx).Substring(prString(xx).Length - Name1Length)
    ' This is the index where the second name starts. Example: in "3     Ann/Bob/Cy" that is 3 +
    ' 7 = 10.
    Name2Length = Name1Length + 7

    xx = xx + 1
    prString(xx) = ""
    For u = Name2Length To Len(t6String(t))
      If t6String(t).Substring(u, 1) = "/" Then
        Exit For
      End If
      prString(xx) = prString(xx) + t6String(t).Substring(u, 1)
    Next
    ' This is the start of the third name. Example: 10 + 3 + 1 = 14.
    Name3Length = Name2Length + Len(prString(xx)) + 1
    ' This is the length of the last name. Example: 16 - 14 = 2, which yields "Cy".
    bb = Len(t6String(t)) - Name3Length

    xx = xx + 1
    prString(xx) = ""
    prString(xx) = t6String(t).Substring(t6String(t).Length - bb)

    PrintString = Str(t)  ' adds the team number to the front
    Do
      PrintString = PrintString + " "
    Loop While Len(PrintString) <> 7
    ' makes a space, so two digits will have the same spacing as one for
    ' two thru five characters
    PrintString = LTrim(PrintString)
    If ChangePosition = 1 Then t6String(t) = PrintString + NewName + "/" + prString(2) + "/" + prString(3)
    If ChangePosition = 2 Then t6String(t) = PrintString + prString(1) + "/" + NewName + "/" + prString(3)
    If ChangePosition = 3 Then t6String(t) = PrintString + prString(1) + "/" + prString(2) + "/" + NewName
    ViewTeams()
    UnsavedData = "Unsaved"
  End Sub

  ''' <summary>
  ''' This works like Pull3ManNames, with one more name walked before the last one is cut from the
  ''' end.
  ''' </summary>
  Public Sub Pull4ManNames()

    xx = 0
    xx = xx + 1
    prString(xx) = ""
    For u = 1 To Len(t6String(t))
      If t6String(t).Substring(u, 1) = "/" Then
        Exit For
      End If
    Next
    prString(xx) = t6String(t).Substring(0, u)
    Name1Length = prString(xx).Length - 6
    prString(xx) = prString(xx).Substring(prString(xx).Length - Name1Length)
    Name2Length = Name1Length + 7
    xx = xx + 1
    prString(xx) = ""
    For u = Name2Length To Len(t6String(t))
      If t6String(t).Substring(u, 1) = "/" Then
        Exit For
      End If
      prString(xx) = prString(xx) + t6String(t).Substring(u, 1)
    Next
    Name3Length = Name2Length + Len(prString(xx)) + 1
    xx = xx + 1
    prString(xx) = ""
    For u = Name3Length To Len(t6String(t))
      If t6String(t).Substring(u, 1) = "/" Then
        Exit For
      End If
      prString(xx) = prString(xx) + t6String(t).Substring(u, 1)
    Next
    Name4Length = Name3Length + Len(prString(xx)) + 1
    bb = Len(t6String(t)) - Name4Length

    xx = xx + 1
    prString(xx) = ""
    prString(xx) = t6String(t).Substring(t6String(t).Length - bb)

    PrintString = Str(t)  ' adds the team number to the front
    Do
      PrintString = PrintString + " "
    Loop While Len(PrintString) <> 7
    ' makes a space, so two digits will have the same spacing as one for
    ' two thru five characters
    PrintString = LTrim(PrintString)
    If ChangePosition = 1 Then t6String(t) = PrintString + NewName + "/" + prString(2) + "/" + prString(3) + "/" + prString(4)
    If ChangePosition = 2 Then t6String(t) = PrintString + prString(1) + "/" + NewName + "/" + prString(3) + "/" + prString(4)
    If ChangePosition = 3 Then t6String(t) = PrintString + prString(1) + "/" + prString(2) + "/" + NewName + "/" + prString(4)
    If ChangePosition = 4 Then t6String(t) = PrintString + prString(1) + "/" + prString(2) + "/" + prString(3) + "/" + NewName
    ViewTeams()
    UnsavedData = "Unsaved"
  End Sub

  Private Sub ButtonWinLose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWinLose.Click
    GoToTheLosingSide()
  End Sub

  ''' <summary>
  ''' This writes the tournament state to C:\darts\LosingSide.los, shows the losing-side screen,
  ''' then reads the file back and redraws the winning-side view.
  ''' </summary>
  Public Sub GoToTheLosingSide()

    Dim n1 As LosingView
    ' Only IOException and its subclasses are caught. Other exceptions from FileOpen propagate.
    Dim e As System.IO.IOException

    Try
      ' Output mode replaces any existing file at this path.
      FileOpen(1, "C:\darts\LosingSide.los", OpenMode.Output, OpenAccess.Default, OpenShare.Default)

    Catch e
      MessageBox.Show(e.Message)
      Exit Sub
    End Try

    PrintLine(1, TournamentName)
    PrintLine(1, TournamentDate)

    PrintLine(1, TeamQty)

    '-------------------------

    For t = 1 To TeamQty
      ' Input reads comma-delimited fields, so a name containing a comma is split into extra
      ' fields on the way back, shifting every later value.
      PrintLine(1, t6String(t))

    Next
    '-------------------------

    For t = 128 To 253
      PrintLine(1, aStr(t))
    Next

    '-------------------------

    For t = 1 To 126
      PrintLine(1, Board(t))
    Next
    '-------------------------

    For t = 64 To 126
      PrintLine(1, StartTime(t))
    Next
    '-------------------------

    For t = 64 To 126
      PrintLine(1, EndTime(t))
    Next
    '-------------------------

    For t = 64 To 126
      PrintLine(1, Started(t))
    Next
    '-------------------------

    For t = 64 To 126
      PrintLine(1, StartCheck(t))
    Next
    '-------------------------

    For t = 1 To 126
      PrintLine(1, TopWins(t))
    Next
    '-------------------------

    For t = 1 To 126
      PrintLine(1, BottomWins(t))
    Next
    '-------------------------

    For t = 128 To 253
      PrintLine(1, TeamFollowing(t))
    Next
    '-------------------------

    PrintLine(1, UnsavedData)

    PrintLine(1, QtyOfBds)
    PrintLine(1, GameFormat)
    PrintLine(1, MatchFormat)
    PrintLine(1, OneMatch)
    PrintLine(1, LosingSideView)
    PrintLine(1, PayDownTo)
    PrintLine(1, ShowPayout)

    ' Channel 1 must be closed before it is reopened below.
    Dim e1(0) As Integer
    e1(0) = 1
    FileClose(e1)

    n1 = New LosingView()
    ' ShowDialog blocks, so the file is read back only after the losing-side screen closes.
    n1.ShowDialog(Me)

    Try
      FileOpen(1, "C:\darts\LosingSide.los", OpenMode.Input, OpenAccess.Default, OpenShare.Default)

    Catch e
      MessageBox.Show(e.Message)
      Exit Sub
    End Try

    ' The read starts at TeamQty, not at the name and date written first. The file present after
    ' the dialog closes must begin with it, and the reads must match its lines in order, field
    ' for field.
    Try
      Input(1, TeamQty)

      '-------------------------

      For t = 1 To TeamQty
        Input(1, t6String(t))

      Next
      '-------------------------

      For t = 128 To 253
        Input(1, aStr(t))
      Next
      '-------------------------

      For t = 64 To 126
        Input(1, Board(t))
      Next
      '-------------------------

      For t = 64 To 126
        Input(1, StartTime(t))
      Next
      '-------------------------

      For t = 64 To 126
        Input(1, EndTime(t))
      Next
      '-------------------------

      For t = 64 To 126
        Input(1, Started(t))
      Next
      '-------------------------

      For t = 64 To 126
        Input(1, StartCheck(t))
      Next
      '-------------------------

      For t = 64 To 126
        Input(1, TopWins(t))
      Next
      '-------------------------

      For t = 64 To 126
        Input(1, BottomWins(t))
      Next
      '-------------------------

      For t = 128 To 253
        Input(1, TeamFollowing(t))
      Next
      '-------------------------

      Input(1, UnsavedData)

      Input(1, QtyOfBds)
      Input(1, LosingSideView)
      Input(1, ShowPayout)

    Finally
      Dim e2(0) As Integer
      e2(0) = 1
      FileClose(e2)
    End Try

    ' After a failed reopen the method exits before this point, leaving the state as it was
    ' before the dialog and the view not redrawn.
    WinLoseSide = "Winning Side"
    AvailableBoards()

    ' A View value outside 1-6 redraws nothing.
    If View = 1 Then
      View1()
    End If
    If View = 2 Then
      View2()
    End If
    If View = 3 Then
      View3()
    End If
    If View = 4 Then
      View4()
    End If
    If View = 5 Then
      ViewFinal()
    End If
    If View = 6 Then
      ViewGrandFinals()
    End If
  End Sub

  Private Sub LabelViewGrandFinals_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LabelViewGrandFinals.Click
    ViewGrandFinals()
  End Sub

End Class
