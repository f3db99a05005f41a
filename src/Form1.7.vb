' Handles the main form's menu commands for building a darts player list and preparing a
' tournament from it. Names and their values are entered into the parallel arrays PlayerName and
' so, with s1 raised for each accepted entry. The sorts, listings, deletion and team draw all work
' on positions 1 to s1 and move PlayerName and so together, so each value stays with its name.
' Most edits set UnsavedData to "Unsaved". SeedingStyle "*" and t6String(1) "*" are the markers
' checked before re-seeding or re-picking. Payout settings pass to and from the PayOut dialog
' through a file on disk.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Set to "No" when a new list is started.
    ''' </summary>
    Public assembled As String

#Region "Tools"
    ''' <summary>
    ''' Hands the current payout inputs to the PayOut dialog through C:\darts\Payout.pay and reads
    ''' the chosen pay-down setting back from that file after the dialog closes, so the write, the
    ''' modal ShowDialog and the read must stay in this order.
    ''' </summary>
    Private Sub MenuItemCalculateWinnings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculateWinningsLocalStyle.Click
        With Me
            ' PayTournament keeps the setting as it stood before the dialog, because PayDownTo is
            ' overwritten from the file below.
            PayTournament = PayDownTo ' What would pay down to be?
            CalculateWinnings = "Local" 'This is also a Local Tournament.
            Try
                ' File number 1 is used for both the write and the read. An IOException on opening
                ' shows its message and abandons the command before the dialog opens.
                FileOpen(1, "C:\darts\Payout.pay", OpenMode.Output)
            Catch FileError As System.IO.IOException
                MessageBox.Show(FileError.Message)
                Exit Sub
            End Try
            ' Six values are written one per line in a fixed order: fee, s1, TotalIncrease,
            ' TeamQty, PayDownTo, then the style. Anything reading this file depends on that
            ' order.
            PrintLine(1, EntryFee)
            PrintLine(1, s1)
            PrintLine(1, TotalIncrease)
            PrintLine(1, TeamQty)
            PrintLine(1, PayDownTo)
            PrintLine(1, CalculateWinnings)
            FileClose(1)
            ' ShowDialog is modal, so the file is not reopened until the PayOut window is closed.
            Dim NewPayOut As New PayOut()
            NewPayOut.ShowDialog(Me)
            Try
                ' If the file can't be reopened, PayDownTo keeps its old value and the label is
                ' not refreshed.
                FileOpen(1, "C:\darts\Payout.pay", OpenMode.Input)
            Catch FileError As System.IO.IOException
                MessageBox.Show(FileError.Message)
                Exit Sub
            End Try
            ' Only the first value in the file is read back, into PayDownTo.
            Input(1, PayDownTo)
            FileClose(1)
            ' Any value other than these three leaves LabelPayDownTo unchanged.
            If PayDownTo = "ThreeFour" Then LabelPayDownTo.Text = "Pay Down to 3-4 Places"
            If PayDownTo = "FiveEight" Then LabelPayDownTo.Text = "Pay Down to 5-8 Places"
            If PayDownTo = "NineSixteen" Then LabelPayDownTo.Text = "Pay Down to 9-16 Places"
            View1()
        End With
    End Sub
    Private Sub MenuItemPickMystery_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
    MenuItemPickMystery.Click
        With Me
            PickMysteryOut()
        End With
    End Sub
    ''' <summary>
    ''' Picks a random number for the mystery out, asking first if one already exists.
    ''' Val(MysteryOut) &gt; 0 is the test for an existing pick, so any MysteryOut whose Val is zero
    ''' counts as not picked.
    ''' </summary>
    Sub PickMysteryOut()
        With Me
            If Val(MysteryOut) > 0 Then
                'Ask if over-write
                If MessageBox.Show("A Mystery Out has already been picked" & vbLf & _
                                   "Do you want to Re-pick one?", "Do you want to Re-Pick one?", _
                                    MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, _
                                    MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                Else : Exit Sub
                End If
            End If
            ' Randomize seeds Rnd from the system timer, so each run gives a different sequence.
            Randomize() 'Start the Randomize function
            ' Int() returns the integer part of a number
            t = Int(47 * Rnd() + 4)
            ' t comes from Int(47 * Rnd() + 4). Rnd is below 1, so the result runs from 4 to 50;
            ' for example, Rnd 0.5 gives Int(27.5) = 27. Str adds a leading space for positive
            ' numbers, so this is stored as " 27".
            MysteryOut = Str(t)
            MessageBox.Show("The Mystery Out is " & MysteryOut, "Mystery Out Below 50")
            ' Flags the pick as unsaved and calls SetNextSaveTime, the same pair used after an
            ' entry-fee change.
            UnsavedData = "Unsaved"
            SetNextSaveTime()
        End With
    End Sub
    Private Sub MenuItemViewMystery_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        MenuItemViewMystery.Click
        ' Shows whatever MysteryOut currently holds, even if nothing has been picked.
        MessageBox.Show("The Mystery Out is " & MysteryOut, "Mystery Out Below 50")
    End Sub
    ''' <summary>
    ''' Shows the current fee with the "n" number format and opens the change prompt only on Yes. No
    ''' is the default button.
    ''' </summary>
    Private Sub MenuItemEntryFee_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemEntryFee.Click
        With Me
            Dim Message As String
            Dim Caption As String
            Dim answer As Integer
            Message = "Current Entry Fee is $" & EntryFee.ToString("n") & vbLf & " Do you want to change it?"
            Caption = "Current Entry Fee $" & EntryFee.ToString("n")
            answer = MessageBox.Show(Message, Caption, MessageBoxButtons.YesNo _
                            , MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If answer = DialogResult.No Then
                Exit Sub
            Else
                ChangeEntryFee()
            End If
        End With
    End Sub
    ''' <summary>
    ''' Prompts for a new fee with the current one prefilled. Cancel returns an empty result and
    ''' leaves the fee alone.
    ''' </summary>
    Sub ChangeEntryFee()
        With Me
            Dim message, title, defaultValue As String, myvalue As Object
            message = "Enter New Entry Fee if different" ' Set prompt.
            title = "Entry Fee" ' Set title.
            defaultValue = EntryFee ' Set default value.
            ' Display message, title, and default value.
            myvalue = InputBox(message, title, defaultValue, 328, 150)
            If myvalue = "" Then
                ' User chose Cancel.
            Else
                o1 = myvalue
                ' A zero or non-numeric entry is refused only while the fee is still zero; Val
                ' turns text such as "abc" into 0. Once a fee exists, Val's result is stored as it
                ' comes.
                If EntryFee = 0 And Val(o1) <= 0 Then Exit Sub
                EntryFee = Val(o1)
                UnsavedData = "Unsaved"
                SetNextSaveTime()
            End If
        End With
    End Sub
#End Region
#Region "Entering Players Names"
    ''' <summary>
    ''' Starts a fresh list. It asks before discarding an existing one, resets the counts and the
    ''' team-picked marker, then hands off to AddNames for entry.
    ''' </summary>
    Private Sub MenuItemStartNewList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemStartNewList.Click
        With Me
            assembled = "No"
            ' srtString "y" allows the high-to-low view to run. EnterAverages "Yes" makes the
            ' alphabetical view show values beside names.
            EnterAverages = "Yes" : srtString = "y"
            If s1 > 0 Then
                Dim Answer12 As Integer
                Answer12 = MessageBox.Show("A List has already been started" & vbLf & _
                        "Do you want to Start a new one?" & vbLf & vbLf & _
                        "Maximum Players" & vbLf & _
                        "64 Players = Singles" & vbLf & _
                        "128 Players = 2/Man Teams" & vbLf & _
                        "256 Players = 4/Man Teams", _
                        "Do you want to Start a New One?", _
                        MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, _
                        MessageBoxDefaultButton.Button2)
                Select Case Answer12
                    Case DialogResult.Yes

                    Case DialogResult.No
                        Exit Sub
                End Select
            End If
            ' Initialize the random-number generator.
            Randomize()
            ' t runs from 0 to 9999 and Str adds a leading space, so t = 42 yields
            ' C:\darts\DeleteMe 42.tmp.
            t = Int(10000 * Rnd())
            CheckDetails = "C:\darts\DeleteMe" & Str(t) & ".tmp"
            ' Setting t6String(1) back to "*" marks the teams as not picked, which the team draw
            ' checks before warning about a re-pick.
            s1 = 0 : TeamQty = 0 : t6String(1) = "*"
            ' A multi-column layout with 180-pixel columns is used while names are entered.
            ' AddNames turns it off again when it finishes.
            ListBox1.MultiColumn = True : ListBox1.ColumnWidth = 180
            ListBox1.Items.Clear()
            AddNames()
        End With
    End Sub
    ''' <summary>
    ''' Continues an existing list. It warns if the tournament is already seeded, clears the seeding
    ''' marker and redraws entries 1 to s1. It then calls AddNames, which numbers new entries from
    ''' s1 + 1.
    ''' </summary>
    Private Sub MenuItemAddToList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemAddToList.Click
        With Me
            If SeedingStyle <> "*" Then
                Dim Answer15 As Integer
                Answer15 = MessageBox.Show("This Tournament has already been seeded" & vbLf & _
                        "Are you sure you want to do this?" & vbLf & vbLf & _
                        "Maximum Players" & vbLf & _
                        "64 Players = Singles" & vbLf & _
                        "128 Players = 2/Man Teams" & vbLf & _
                        "256 Players = 4/Man Teams", _
                        "Are You Sure?", _
                        MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                        MessageBoxDefaultButton.Button2)
                Select Case Answer15
                    Case DialogResult.Yes

                    Case DialogResult.No
                        Exit Sub
                End Select
            End If
            SeedingStyle = "*"
            ListBox1.MultiColumn = True : ListBox1.ColumnWidth = 180
            ListBox1.Items.Clear()
            ' Str gives a leading space, so Str(12) is " 12" (3 characters) and the loop appends 4
            ' spaces to reach 7, keeping the names lined up. The Do runs at least once, which
            ' suits every entry number up to 256.
            For t = 1 To s1
                PrintString = Str(t)
                Do
                    PrintString = PrintString & " "
                Loop Until Len(PrintString) = 7
                PrintString = PrintString & PlayerName(t) & " - " & Str(so(t))
                ListBox1.Items.Add(PrintString)
            Next
            AddNames()
        End With
    End Sub
    ''' <summary>
    ''' Prompts for entries in a loop until Cancel or a stop at a size limit. s1 is raised at the
    ''' top of each pass so the new entry lands in slot s1, and each exit path either keeps that
    ''' slot or lowers s1 again. File 3, opened by OpenRandomFile, stays open through the loop and
    ''' is closed before each Exit Do.
    ''' </summary>
    Sub AddNames()
        With Me
            SeedingStyle = "*" : LabelSeedingStyle.Text = SeedingStyle : UnsavedData = "Unsaved"
            OpenRandomFile() 'Open random access file.
            Do
                s1 = s1 + 1
                ' Reached when the loop starts with 256 entries already present, as can happen
                ' from Add To List. The increment is undone before leaving.
                If s1 > 256 Then
                    MessageBox.Show("You've already entered the maximum of 256 names into this Tournament")
                    s1 = s1 - 1
                    FileClose(3)
                    Exit Do
                End If
                Dim message, title, defaultValue As String, myvalue As Object
                message = "Enter New Player's Main List Number or type Player's Name." & vbLf & _
                          "Note: If the name is ""Typed"" in another Input Box will appear requesting the " & _
                          "Players 01 Average." & vbLf & _
                          "          -  Click on Cancel to end naming  -"  ' Set prompt.
                title = "Enter Player's Number or Name" ' Set title.
                defaultValue = s1   ' Set default value.
                ' Display message, title, and default value.
                myvalue = InputBox(message, title, defaultValue, 150, 170)
                ' Cancel ends entry. Board(1) to Board(126) are reset to "*", and the slot
                ' reserved at the top of the pass is released by lowering s1.
                If myvalue = "" Then
                    ' User chose Cancel so home out.
                    For t = 1 To 126 : Board(t) = "*" : Next
                    FileClose(3)
                    s1 = s1 - 1
                    Exit Do
                Else
                    o1 = myvalue
                    ' Val reads leading digits only. "Smith" gives 0 and is treated as a typed
                    ' name, while "12" or "12 Smith" gives 12 and is looked up as list number 12.
                    If Val(o1) <= 0 Then
                        'Means the name was typed in.
                        j = s1
                        PlayerName(j) = o1
                        ' j must be set before this call because EnterThisPlayersAverage writes
                        ' so(j).
                        EnterThisPlayersAverage()
                        srtString = "y"
                    Else
                        srtString = "y"
                        j = s1
                        re = CInt(Val(o1)) 'Take a look and see if the number entered is too high.
                        ' A number above NameCount is rejected. s1 is lowered and Continue Do
                        ' raises it again, so the same slot is offered again.
                        If re > NameCount Then
                            MessageBox.Show("You entered a number too high.", "Highest number is " & Str(NameCount))
                            s1 = s1 - 1
                            Continue Do
                        End If
                        ' Name1, Name2 and ag are read right after NameRecordRead and supply the
                        ' full name and its value for slot j.
                        NameRecordRead()
                        PlayerName(j) = Name1 & " " & Name2 'Put the values dredged up back  into the record
                        so(j) = ag
                    End If
                    ' Names over 19 characters are cut to their first 19, so a 23-character name
                    ' loses its last 4.
                    If Len(PlayerName(j)) > 19 Then
                        MessageBox.Show("This name is longer than 19 Characters." & _
                        vbLf & "It will be trimmed to 19 Characters.")
                        PlayerName(j) = PlayerName(j).Substring(0, 19)
                    End If
                    ' Past 73 entries, the list is rebuilt to show only the most recent 74, slots
                    ' s1 - 73 through s1. With s1 = 80, that is entries 7 to 80.
                    If s1 > 73 Then
                        ListBox1.Items.Clear()
                        For count = s1 - 73 To s1
                            PrintString = Str(count)
                            Do
                                PrintString = PrintString & " "
                            Loop Until Len(PrintString) = 7
                            ListBox1.Items.Add(PrintString & PlayerName(count) & " - " & Str(so(count)))
                        Next
                    Else
                        ' Up to 73 entries, the new line is simply appended. The value shown is
                        ' ag, which both entry paths set just before.
                        PrintString = Str(s1)
                        Do
                            PrintString = PrintString & " "
                        Loop Until Len(PrintString) = 7
                        PrintString = PrintString & PlayerName(s1) & " - " & Str(ag)
                        ListBox1.Items.Add(PrintString)
                    End If
                    ResetBoxes()
                    ' At 64, 128 and 192 entries the user can stop; Yes, the default, keeps
                    ' entering. At 256, entry always stops.
                    If s1 = 64 Then
                        Dim Answer10 As Integer
                        Answer10 = MessageBox.Show("You have entered 64 Players" & vbLf & _
                                "That's the maximum for a Singles Match." & vbLf & _
                                "Do you wish to enter more names?", "Do you wish to enter more names?", _
                                MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                                MessageBoxDefaultButton.Button1)
                        Select Case Answer10
                            Case DialogResult.Yes

                            Case DialogResult.No
                                FileClose(3)
                                Exit Do
                        End Select
                    End If
                    If s1 = 128 Then
                        Dim Answer3 As Integer
                        Answer3 = MessageBox.Show("You have entered 128 Players" & vbLf & _
                                "That's the maximum for a 2/Man Match." & vbLf & _
                                "Do you wish to enter more names?", "Do you wish to enter more names?", _
                                MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                                MessageBoxDefaultButton.Button1)
                        Select Case Answer3
                            Case DialogResult.Yes

                            Case DialogResult.No
                                FileClose(3)
                                Exit Do
                        End Select
                    End If
                    If s1 = 192 Then
                        Dim Answer4 As Integer
                        Answer4 = MessageBox.Show("You have entered 192 Players" & vbLf & _
                                "That's the maximum for a 3/Man Match." & vbLf & _
                                "Do you wish to enter more names?", "Do you wish to enter more names?", _
                                MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                                MessageBoxDefaultButton.Button1)
                        Select Case Answer4
                            Case DialogResult.Yes

                            Case DialogResult.No
                                FileClose(3)
                                Exit Do
                        End Select
                    End If
                    If s1 = 256 Then
                        MessageBox.Show("You have entered 256 Players." & vbLf & _
                                        "That's the maximum for a 4/Man Match." & vbLf & _
                                        "That makes 64 4/Man Teams.", "You've entered 64 4/Man Teams")
                        FileClose(3)
                        Exit Do
                    End If
                End If
            Loop
            ' Switches the list back to a single column once entry is over.
            ListBox1.MultiColumn = False : ListBox1.ColumnWidth = 0
        End With
    End Sub
    ''' <summary>
    ''' Asks for the value stored in so(j) and ag. Cancel, blank, zero, negative or non-numeric
    ''' input all fall back to 40.
    ''' </summary>
    Sub EnterThisPlayersAverage()
        With Me
            Dim message, title, defaultValue As String, myvalue As Object
            message = "Enter this player's 01 Average." & vbLf & vbLf & _
            "If nothing is entered an 01 average of 40 " & _
            "will be assigned because that's what our League " & _
            "gives to new entries with no known average."
            ' Set prompt.
            title = "Enter this player's 01 Average" ' Set title.
            defaultValue = 40   ' Set default value.
            ' Display message, title, and default value.
            myvalue = InputBox(message, title, defaultValue, 150, 170)
            If myvalue = "" Or Val(myvalue) <= 0 Then
                so(j) = 40 : ag = 40
            Else
                o1 = myvalue
                so(j) = Val(o1)
                ag = so(j)
            End If
        End With
    End Sub
    ''' <summary>
    ''' Sorts the list by name, then redisplays it with each entry's position. Values are shown only
    ''' when EnterAverages is "Yes".
    ''' </summary>
    Private Sub MenuItemViewAlphabetical_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemViewAlphabetical.Click
        With Me
            ViewAlphabetical()
            ListBox1.Items.Clear()
            For t = 1 To s1
                PrintString = Str(t)
                Do
                    PrintString = PrintString & " "
                Loop Until Len(PrintString) = 7
                If EnterAverages <> "Yes" Then
                    PrintString = PrintString & PlayerName(t)
                Else
                    PrintString = PrintString & PlayerName(t) & " - " & Str(so(t))
                End If
                ListBox1.Items.Add(PrintString)
            Next
        End With
    End Sub
    ''' <summary>
    ''' Shell sort that puts PlayerName in ascending order over slots 1 to s1, swapping so alongside
    ''' so each value stays with its name. The gap s2 starts at half of s1 and is halved each pass:
    ''' s1 = 10 gives gaps 5, 2 and 1, and then 0 ends the sort.
    ''' </summary>
    Sub ViewAlphabetical()
        With Me
            t = 1 : s2 = s1
Label:
            Do
                s2 = Int(s2 / 2)
                If s2 = 0 Then Exit Do
                s3 = 1 : s4 = s1 - s2
                Do
                    s5 = s3
                    Do
                        s6 = s5 + s2
                        ' Stops moving back once the pair is already in order. Equal names fail
                        ' the < test and are swapped, which leaves the result unchanged.
                        If PlayerName(s5) < PlayerName(s6) Then Exit Do
                        t7String = PlayerName(s5) : s7 = so(s5)
                        PlayerName(s5) = PlayerName(s6) : so(s5) = so(s6)
                        PlayerName(s6) = t7String : so(s6) = s7
                        s5 = s5 - s2 : If s5 < 1 Then Exit Do
                    Loop
                    ' When every start position up to s1 - s2 has been processed, the GoTo returns
                    ' to the outer loop to halve the gap.
                    s3 = s3 + 1 : If s3 > s4 Then GoTo Label
                Loop
                Exit Do
            Loop
            ' HiLo "no" records that the arrays are now in name order.
            HiLo = "no"
        End With
    End Sub
    ''' <summary>
    ''' The high-to-low view is offered only when srtString is "y", which list entry sets.
    ''' </summary>
    Private Sub MenuItemViewHiLoList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemViewHiLoList.Click
        With Me
            If srtString = "y" Then
                SortHiLo() : ViewHiLo()
            Else
                MessageBox.Show("The Player Names were entered Manually" & vbLf & _
                                "with no averages to sort")
            End If
        End With
    End Sub
    ''' <summary>
    ''' Same shell sort as ViewAlphabetical, but keyed on so in descending order and carrying
    ''' PlayerName along. A pair stops moving once the earlier value is larger.
    ''' </summary>
    Sub SortHiLo()
        With Me
            t = 1 : s2 = s1
Label:
            Do
                s2 = Int(s2 / 2)
                If s2 = 0 Then Exit Do
                s3 = 1 : s4 = s1 - s2
                Do
                    s5 = s3
                    Do
                        s6 = s5 + s2
                        If so(s5) > so(s6) Then Exit Do
                        s7 = so(s5) : t7String = PlayerName(s5)
                        so(s5) = so(s6) : PlayerName(s5) = PlayerName(s6)
                        so(s6) = s7 : PlayerName(s6) = t7String
                        s5 = s5 - s2 : If s5 < 1 Then Exit Do
                    Loop
                    s3 = s3 + 1 : If s3 > s4 Then GoTo Label
                Loop
                Exit Do
            Loop
        End With
    End Sub
    ''' <summary>
    ''' Lists slots 1 to s1 in their current order with values and sets HiLo to "yes". SortHiLo must
    ''' run first for the list to read high to low.
    ''' </summary>
    Sub ViewHiLo()
        With Me
            ListBox1.Items.Clear()
            For t = 1 To s1
                PrintString = Str(t)
                Do
                    PrintString = PrintString & " "
                Loop Until Len(PrintString) = 7
                PrintString = PrintString & PlayerName(t) & " - " & Str(so(t))
                ListBox1.Items.Add(PrintString)
            Next
            HiLo = "yes"
        End With
    End Sub
    ''' <summary>
    ''' Removes one entry chosen by its position in the alphabetical listing. ViewAlphabetical
    ''' reorders the arrays before the list is shown, so the number typed matches the stored slot.
    ''' Manual-build team styles are refused, and a seeded tournament needs confirmation.
    ''' </summary>
    Private Sub MenuItemDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemDelete.Click
        With Me
            If maString = "2/Man Manual Build" Or maString = "4/Man Manual Build" Then
                MessageBox.Show("Unable to delete individual names here." & vbLf & _
                "You must edit the team.")
                Exit Sub
            End If
            If SeedingStyle <> "*" Then
                Dim Answer14 As Integer
                Answer14 = MessageBox.Show("This Tournament has already been seeded." & vbLf & _
                        "If you do this you will have to re-pick the teams." & vbLf & _
                        "You could just change a Player Name within an existing team." & vbLf & _
                        "Are you sure you want to do this?", "Are You Sure?", _
                        MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                        MessageBoxDefaultButton.Button2)
                Select Case Answer14
                    Case DialogResult.Yes

                    Case DialogResult.No
                        Exit Sub
                End Select
            End If
            If s1 = 0 Then
                MessageBox.Show("There Isn't a Name name list.")
                Exit Sub
            Else
                ViewAlphabetical()
                ListBox1.Items.Clear()
                For t = 1 To s1
                    PrintString = Str(t)
                    Do
                        PrintString = PrintString & " "
                    Loop Until Len(PrintString) = 7
                    PrintString = PrintString & PlayerName(t) & " - " & Str(so(t))
                    ListBox1.Items.Add(PrintString)
                Next
            End If
Label:
            Dim message, title, defaultValue As String, myvalue As Object
            message = "Enter # in Alphabetical List to Delete" & vbLf & vbLf & _
                      "Note: This will not remove a Player's Name from an existing team." & vbLf & _
                      "You'll need to change a Player Name within a Team or Re-Build the Tournament."
            ' Set prompt.
            title = "Enter Alphabetical List Number" ' Set title.
            defaultValue = 0
            ' Display message, title, and default value.
            myvalue = InputBox(message, title, defaultValue, 150, 170)
            If myvalue = "" Then
                ' User chose Cancel.
                Exit Sub
            End If
            o1 = myvalue
            'Take a look and see if the number entered is to high.
            If Val(o1) <= 0 Then Exit Sub
            bb = CInt(Val(o1))
            ' A number above s1, or No at the confirmation, jumps back to Label to prompt again.
            If bb > s1 Then
                MessageBox.Show("You entered a number too high.", "Highest number is " & Str(s1))
                GoTo Label
            End If
            Dim Answer As Integer
            Answer = MessageBox.Show("We're Deleting " & PlayerName(bb) & vbLf & "Is this correct?", _
               "Is " & PlayerName(bb) & " the correct Name?", MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
               MessageBoxDefaultButton.Button1)
            Select Case Answer
                Case DialogResult.Yes

                Case DialogResult.No
                    GoTo Label
            End Select
            ' Shifts each later slot down by one over the deleted slot. With s1 = 5 and bb = 2,
            ' slots 3 to 5 move to 2 to 4, and the copy from s1 + 1 fills the last slot before s1
            ' is lowered.
            For t = bb To s1
                be = t + 1
                PlayerName(t) = PlayerName(be)
                so(t) = so(be)
            Next
            s1 = s1 - 1
            ' For singles, the team count follows the entry count.
            If maString = "Singles" Then TeamQty = s1
            ListBox1.Items.Clear()
            For t = 1 To s1
                PrintString = Str(t)
                Do
                    PrintString = PrintString & " "
                Loop Until Len(PrintString) = 7
                PrintString = PrintString & PlayerName(t) & " - " & Str(so(t))
                ListBox1.Items.Add(PrintString)
            Next
            HiLo = "yes"
            'Add it to the Label
            SeedingStyle = "*"
            ' With SeedingStyle back at "*", the tournament shows as unseeded after the list
            ' changed.
            LabelSeedingStyle.Text = SeedingStyle
            ResetBoxes()
            UnsavedData = "Unsaved"
        End With
    End Sub
#End Region
#Region " Pick Teams Luck of The Draw "
    ''' <summary>
    ''' Forms two-player teams at random. It checks for entries, an even count and at most 64 teams,
    ''' and confirms any re-seed or re-pick. It then draws pairs from a copy of the list and records
    ''' each team's name and average.
    ''' </summary>
    Private Sub MenuItemPick2ManLuck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemPick2ManLuck.Click
        With Me
            If s1 = 0 Then
                MessageBox.Show("No names have been entered")
                Exit Sub
            End If
            If SeedingStyle <> "*" Then
                Dim Answer11 As Integer
                Answer11 = MessageBox.Show("This Tournament has already been seeded" & vbLf & _
                        "Are you sure you want to do this?" & vbLf & _
                        "This will Re-Start the Tournament.", _
                        "Do you want to Re-Start the Tournament?", _
                        MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                        MessageBoxDefaultButton.Button2)
                Select Case Answer11
                    Case DialogResult.Yes

                    Case DialogResult.No
                        Exit Sub
                End Select
            End If

            ' Int truncates while the plain division keeps the fraction, so an odd count shows up:
            ' s1 = 9 gives Test1 = 4 and Test2 = 4.5, and the draw is refused.
            Test1 = Int(s1 / 2)
            Test2 = s1 / 2
            If Test2 > Test1 Then
                MessageBox.Show("I cannot pick this Tournament" & vbLf & _
                                "The List is not Even.", "There are " & _
                                Bx2Mn.ToString("n") & " Teams")
                Exit Sub
            End If
            ' 130 or more entries would give more than 64 teams.
            If Test1 > 64 Then
                MessageBox.Show("You have exceeded the maximim of 64 Teams allowed.")
                Exit Sub
            End If
            ' Any t6String(1) other than "*" means teams were already drawn.
            If t6String(1) <> "*" Then
                Dim Answer8 As Integer
                Answer8 = MessageBox.Show("These teams have already been picked" & vbLf & _
                        "Do you want to Re-Pick the teams?" & vbLf & _
                        "This will Re-Start the Tournament.", _
                        "Do you want to Re-Start the Tournament?", _
                        MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, _
                        MessageBoxDefaultButton.Button2)
                Select Case Answer8
                    Case DialogResult.Yes

                    Case DialogResult.No
                        Exit Sub
                End Select
            End If
            ' SortHiLo reorders the master list by value before the draw. TeamQty is recomputed
            ' just after, so the label set here still shows the old count and is refreshed after
            ' the draw.
            luString = "1" : SortHiLo() : ma = 2 : maString = "2/Man Luck of the Draw"
            LabelTeamStyle.Text = Str(TeamQty) & "   " & maString & " Teams"
            ' z holds how many entries remain in the draw pool; each team removes two.
            z = s1 : TeamQty = s1 / 2
            Dim Answer7 As Integer
            Answer7 = MessageBox.Show("Will this be a Double Elimination Tournament?", _
                                      "Is this a Double Elimination Tournament?", MessageBoxButtons.YesNo, _
                                      MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If Answer7 = DialogResult.No Then
                dlString = "Single Elimination"
            Else : dlString = "Double Elimination"
            End If
            ClearTextBoxes()
            ' TeamAverage is accumulated with + below, so all 64 slots are zeroed first.
            For count = 1 To 64
                TeamAverage(count) = 0
            Next
            j = 1 : kk = 1
            For t = 1 To TeamQty : t6String(t) = "*" : Next
            Randomize()
            ' ldString and Stpa are working copies, so removing drawn entries leaves PlayerName
            ' and so intact.
            For t = 1 To s1
                ldString(t) = PlayerName(t)
                Stpa(t) = so(t)
            Next
            For t = 1 To CInt(s1 / 2)
                ' Int(z * Rnd() + 1) gives 1 to z; with z = 8 and Rnd 0.3, it gives Int(3.4) = 3.
                hh = Int(z * Rnd() + 1)
                hhString = ldString(hh)
                TeamAverage(t) = TeamAverage(t) + Stpa(hh)
                ' The drawn entry is removed by shifting each later slot left by one, reading one
                ' past z. z is then lowered so that entry can't be drawn again.
                For k = hh To z
                    be = k + 1
                    ldString(k) = ldString(be)
                    Stpa(k) = Stpa(be)
                Next
                z = z - 1
                hh = Int(z * Rnd() + 1)
                vvString = ldString(hh)
                TeamAverage(t) = TeamAverage(t) + Stpa(hh)
                For k = hh To z
                    be = k + 1
                    ldString(k) = ldString(be)
                    Stpa(k) = Stpa(be)
                Next
                z = z - 1
                ' The team name joins both names with "/", and LTrim drops any leading spaces.
                t6String(t) = hhString & "/" & vvString
                t6String(t) = LTrim(t6String(t))
                ' The sum of the two values is halved, so 50 and 40 give 45.
                TeamAverage(t) = TeamAverage(t) / 2
            Next t
            AddTeamNumbers()
            ' Set again because TeamQty now holds the number of teams drawn.
            LabelTeamStyle.Text = Str(TeamQty) & "   " & maString & " Teams"
            SeedingStyle = "*"
            LabelSeedingStyle.Text = SeedingStyle
            LabelEliminationStyle.Text = dlString
            HiLo = "no"
            UnsavedData = "Unsaved"
        End With
    End Sub
#End Region
End Class
