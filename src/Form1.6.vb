' Keeps one darts tournament's state in form-level variables and arrays, shows it on the form, and
' saves it to or loads it from a .trn text file. SaveTournament writes the file one value per line
' and LoadTournament reads it back in the same order, so the two must change together. The counts
' cm, s1 and TeamQty are written near the top and decide how many variable-length lines follow
' later. DeleteTournament resets every field to defaults and runs at startup, before each load and
' when a tournament is closed. UnsavedData equal to "*" means the state is saved; any other value
' makes load, exit and close prompt first.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once at startup. The name count is read from namcount.dat first, and an exception stops
    ''' the rest of the load if that file is missing. DeleteTournament then fills every array with
    ''' defaults before the form is used.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadNameCount()
        DeleteTournament()
        For t = 1 To 253
            TeamFollowing(t) = 0
        Next t
    End Sub

    ''' <summary>
    ''' Calls reset, load and both saves in this order. The load and the first save each show their
    ''' own Yes/No prompt, so any of those steps can be declined.
    ''' </summary>
    Public Sub ImportantSubRoutines()
        DeleteTournament()
        LoadTournament()
        SaveTournament()
        SaveCurrentTournament()
    End Sub
    Public Sub OpenRandomFile()
        Try
            ' File number 3 stays open in random mode with 221-byte records, and NameRecordRead
            ' reads through that number. Only IOException is caught, so other open failures
            ' propagate to the caller.
            FileOpen(3, "c:\darts\NameData.dat", OpenMode.Random, , , 221)
        Catch ex1 As System.IO.IOException
            MessageBox.Show(ex1.Message)
        End Try
    End Sub
    Public Sub NameRecordRead()
        ' Reads record number re into the NamesAddresses structure. Its fixed-length fields come
        ' back padded with trailing spaces, which is why every field is RTrim'd before use.
        FileGet(3, NamesAddresses, re)
        Name1 = RTrim(NamesAddresses.FirstName)
        Name2 = RTrim(NamesAddresses.LastName)
        Adrs = RTrim(NamesAddresses.Address)
        AdrsCont = RTrim(NamesAddresses.AddressContinued)
        City = RTrim(NamesAddresses.City)
        State = RTrim(NamesAddresses.State)
        Zip = RTrim(NamesAddresses.ZipCode)
        Ph = RTrim(NamesAddresses.Phone)
        WorkPhone = RTrim(NamesAddresses.WorkPhone)
        CellPhone = RTrim(NamesAddresses.CellPhone)
        Email = RTrim(NamesAddresses.Email)
        Avg = RTrim(NamesAddresses.Average)
        ' CSng throws if the trimmed Average text is empty or not numeric.
        ag = CSng(Avg)
    End Sub

    Public Sub LoadNameCount()
        ' namcount.dat holds two sequential items, the file name and then the count. File number 1
        ' is closed at once so other routines can reuse that number.
        FileOpen(1, "C:\darts\namcount.dat", OpenMode.Input)
        Input(1, NameCountFileName)
        Input(1, NameCount)
        FileClose(1)
    End Sub

    ''' <summary>
    ''' Shows the player count s1 and how many 2-, 3- and 4-player teams it would make. Str puts a
    ''' leading space before non-negative numbers.
    ''' </summary>
    Public Sub ResetBoxes()
        LabelPlayerQuantity.Text = Str(s1)
        Bx2Mn = CSng(s1 * 0.5)
        Label2ManQuantity.Text = Bx2Mn.ToString("n")
        ' Example: s1 = 20 gives 6.6667, which the "n" format shows as "6.67"; the next line turns
        ' that into "6.66". s1 = 10 gives "3.33", which is left as it is.
        Bx3Mn = CSng(s1 / 3)
        ggs = Bx3Mn.ToString("n")
        If (ggs.Substring(ggs.Length - 2) = "67") Then ggs = ggs.Replace("67", "66")
        Label3ManQuantity.Text = ggs
        Bx4Mn = CSng(s1 * 0.25)
        Label4ManQuantity.Text = Bx4Mn.ToString("n")
    End Sub

    Private Sub MenuItemLoadExisting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemLoadExisting.Click
        LoadTournament()
    End Sub

    ''' <summary>
    ''' Loads a saved .trn file into the form state after confirmation. The load is refused while
    ''' there is unsaved data.
    ''' </summary>
    Public Sub LoadTournament()
        Dim BtnResult As DialogResult
        BtnResult = MessageBox.Show("Are you sure you want to Load in a new Tournament?", _
                                    "Are you sure?", _
                                    MessageBoxButtons.YesNo, _
                                    MessageBoxIcon.Exclamation, _
                                    MessageBoxDefaultButton.Button2)
        ' The default button is No, so pressing Enter cancels the load.
        If BtnResult <> DialogResult.Yes Then Exit Sub

        ' With unsaved data the user is sent to SaveTournament and the load stops. The user must
        ' choose Load again after saving.
        If UnsavedData <> "*" Then
            MessageBox.Show("There is unsaved Tournament Data. Please save this before you load in new.", _
                            "There is unsaved TOURNAMENT Data")
            SaveTournament()
            Exit Sub
        End If

        Dim fi As System.IO.StreamReader

        ' The reset happens before the file dialog, so cancelling the dialog still leaves an empty
        ' tournament. The display code below then shows the defaults and marks them as saved.
        DeleteTournament()
        ListBoxComments.Items.Clear()

        With OpenFileDialog1
            .Filter = "Main Tournament files (*.trn)|*.trn"
            .FilterIndex = 1
            .InitialDirectory = "C:\darts"
            .Title = "Load Tournament"
        End With

        If (OpenFileDialog1.ShowDialog = DialogResult.OK) Then
            MainTournamentFile = OpenFileDialog1.FileName
            ' Each ReadLine here matches one WriteLine in SaveTournament, in the same position. An
            ' extra or missing line shifts every later value, and CInt or CSng then throws on text
            ' it cannot parse.
            fi = New System.IO.StreamReader(MainTournamentFile)
            TournamentDate = fi.ReadLine
            ' cm, s1 and TeamQty must be read before the blocks whose lengths they set. Example:
            ' s1 = 12 means 24 lines later in the file, a name and a score for each player.
            cm = CInt(fi.ReadLine)
            s1 = CInt(fi.ReadLine)
            ma = CInt(fi.ReadLine)
            maString = fi.ReadLine
            TeamQty = CInt(fi.ReadLine)
            dlString = fi.ReadLine
            luString = fi.ReadLine
            ' This block always has 253 lines, whatever the player count.
            For t = 1 To 253
                aStr(t) = fi.ReadLine
            Next t
            ' Each player takes two lines, the name and then its score read as a Single.
            If s1 > 0 Then
                For t = 1 To s1
                    PlayerName(t) = fi.ReadLine
                    so(t) = CSng(fi.ReadLine)
                Next t
            End If
            If TeamQty > 0 Then
                For t = 1 To TeamQty
                    t6String(t) = fi.ReadLine
                    TeamAverage(t) = CSng(fi.ReadLine)
                Next t
            End If

            ' The per-match blocks that follow each have a fixed 126 lines, except TeamFollowing,
            ' which has 253.
            For t = 1 To 126
                StartTime(t) = fi.ReadLine
            Next t
            For t = 1 To 126
                EndTime(t) = fi.ReadLine
            Next t
            For t = 1 To 126
                Board(t) = fi.ReadLine
            Next t
            For t = 1 To 253
                TeamFollowing(t) = CInt(fi.ReadLine)
            Next t
            For t = 1 To 126
                TopWins(t) = fi.ReadLine
            Next t
            For t = 1 To 126
                BottomWins(t) = fi.ReadLine
            Next t
            For t = 1 To 126
                Started(t) = fi.ReadLine
            Next t
            For t = 1 To 126
                StartCheck(t) = fi.ReadLine
            Next t
            MysteryOut = fi.ReadLine
            EntryFee = CSng(fi.ReadLine)
            SeedingStyle = fi.ReadLine
            LabelSeedingStyle.Text = SeedingStyle
            TournamentName = fi.ReadLine
            LabelTournamentName.Text = TournamentName
            If cm > 0 Then
                ' ReDim sizes cmString to hold indexes 0 to cm, so comments sit in 1 to cm. The
                ' comment list was cleared earlier, so it holds only the file's comments.
                ReDim cmString(cm)
                For t = 1 To cm
                    cmString(t) = fi.ReadLine
                    ListBoxComments.Items.Add(cmString(t))
                Next t
            End If
            TotalIncrease = CSng(fi.ReadLine)
            srtString = fi.ReadLine
            QtyOfBds = CInt(fi.ReadLine)
            GameFormat = fi.ReadLine
            MatchFormat = fi.ReadLine
            OneMatch = CInt(fi.ReadLine)
            PayDownTo = fi.ReadLine
            CheckDetails = fi.ReadLine
            TeamQtyRemaining = CInt(fi.ReadLine)
            fi.Close()
            fi = Nothing
        End If

        ' These labels are set even when the dialog was cancelled, so they then show the values
        ' left by DeleteTournament.
        LabelDate.Text = TournamentDate
        LabelEliminationStyle.Text = dlString
        LabelTeamStyle.Text = Str(TeamQty) & "   " & maString & " Teams"

        ResetBoxes()
        View1()
        ViewTeams()
        EstimatedTime()

        Dim myDateTime1 As DateTime
        ' TimeOfDay returns only the time part, and only that time is shown as the last save.
        myDateTime1 = TimeOfDay
        LastSave = myDateTime1.ToShortTimeString
        LabelLastSave.Text = "Last Save" & vbLf & LastSave

        ' A freshly loaded or reset tournament counts as saved until other code changes
        ' UnsavedData.
        UnsavedData = "*"
        SetNextSaveTime()
        ' The later checks override the first. "ThreeFour", "FiveEight" and "NineSixteen" get
        ' their own text, "Yes" leaves the label unchanged, and every other value shows no payout.
        If PayDownTo <> "Yes" Then LabelPayDownTo.Text = "No Payout on this Tournament"
        If PayDownTo = "ThreeFour" Then LabelPayDownTo.Text = "Pay Down to 3-4 Places"
        If PayDownTo = "FiveEight" Then LabelPayDownTo.Text = "Pay Down to 5-8 Places"
        If PayDownTo = "NineSixteen" Then LabelPayDownTo.Text = "Pay Down to 9-16 Places"
    End Sub

    ''' <summary>
    ''' Blanks the visible board, time and finish fields and sets the per-match arrays back to "*".
    ''' It also sets Started to "*" and shows the current TournamentName.
    ''' </summary>
    Public Sub ClearTextBoxes()
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox5.Text = ""
        TextBox6.Text = ""
        TextBox7.Text = ""
        TextBox8.Text = ""
        TextBox9.Text = ""
        TextBox10.Text = ""
        TextBox11.Text = ""
        TextBox12.Text = ""
        TextBox13.Text = ""
        TextBox14.Text = ""
        TextBox15.Text = ""
        TextBox16.Text = ""
        TextBox17.Text = ""
        TextBox18.Text = ""
        TextBox19.Text = ""
        TextBox20.Text = ""
        TextBox21.Text = ""
        TextBox22.Text = ""
        TextBox23.Text = ""
        TextBox24.Text = ""
        TextBox25.Text = ""
        TextBox26.Text = ""
        TextBox27.Text = ""
        TextBox28.Text = ""
        TextBox29.Text = ""
        TextBox30.Text = ""
        TextBox31.Text = ""

        LabelBoard1.Text = ""
        LabelBoard2.Text = ""
        LabelBoard3.Text = ""
        LabelBoard4.Text = ""
        LabelBoard5.Text = ""
        LabelBoard6.Text = ""
        LabelBoard7.Text = ""
        LabelBoard8.Text = ""
        LabelBoard9.Text = ""
        LabelBoard10.Text = ""
        LabelBoard11.Text = ""
        LabelBoard12.Text = ""
        LabelBoard13.Text = ""
        LabelBoard14.Text = ""
        LabelBoard15.Text = ""

        LabelTime1.Text = ""
        LabelTime2.Text = ""
        LabelTime3.Text = ""
        LabelTime4.Text = ""
        LabelTime5.Text = ""
        LabelTime6.Text = ""
        LabelTime7.Text = ""
        LabelTime8.Text = ""
        LabelTime9.Text = ""
        LabelTime10.Text = ""
        LabelTime11.Text = ""
        LabelTime12.Text = ""
        LabelTime13.Text = ""
        LabelTime14.Text = ""
        LabelTime15.Text = ""
        LabelFinish1.Text = ""
        LabelFinish2.Text = ""
        LabelFinish3.Text = ""
        LabelFinish4.Text = ""
        LabelFinish5.Text = ""
        LabelFinish6.Text = ""
        LabelFinish7.Text = ""
        LabelFinish8.Text = ""
        LabelFinish9.Text = ""
        LabelFinish10.Text = ""
        LabelFinish11.Text = ""
        LabelFinish12.Text = ""
        LabelFinish13.Text = ""
        LabelFinish14.Text = ""
        LabelFinish15.Text = ""

        ' Only the first 64 team strings are reset, matching the 1 to 64 range DeleteTournament
        ' uses.
        For t = 1 To 64
            t6String(t) = "*"
        Next

        For t = 1 To 126
            StartTime(t) = "*"
        Next

        For t = 1 To 126
            EndTime(t) = "*"
        Next
        For t = 1 To 126
            Board(t) = "*"
        Next
        For t = 1 To 253
            TeamFollowing(t) = 0
        Next
        For t = 1 To 126
            TopWins(t) = "*"
        Next
        For t = 1 To 126
            BottomWins(t) = "*"
        Next
        For t = 1 To 126
            Started(t) = "*"
        Next
        For t = 1 To 126
            StartCheck(t) = "*"
        Next
        LabelTournamentName.Text = TournamentName
        LabelTeamStyle.Text = "Team Style"
        LabelSeedingStyle.Text = "Seeding Style"
        ListBox1.Items.Clear()
        UnsavedData = "*"
    End Sub


    ''' <summary>
    ''' The dialog is modal, so the name count is re-read only after it closes. That keeps the count
    ''' in step with any changes made while the dialog was open.
    ''' </summary>
    Private Sub MenuMainNameList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuMainNameList.Click
        Dim frmNameData As New NameAddressData()
        frmNameData.ShowDialog(Me)
        LoadNameCount()
    End Sub

    Private Sub MenuCloseProgram_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuCloseProgram.Click
        ProgramExit()
    End Sub


    ''' <summary>
    ''' Closes the form unless there is unsaved data and the user answers No. In that case
    ''' SaveTournament runs and the form stays open, so the user must choose exit again after
    ''' saving.
    ''' </summary>
    Public Sub ProgramExit()
        Dim BtnResult As DialogResult

        If UnsavedData <> "*" Then
            BtnResult = MessageBox.Show("There is unsaved data." & vbLf & "Do you wish to exit anyway?", _
                            "Do you still want to exit?", _
                            MessageBoxButtons.YesNo, _
                            MessageBoxIcon.Question, _
                            MessageBoxDefaultButton.Button2)

            If BtnResult = DialogResult.No Then
                SaveTournament()
                Exit Sub
            End If
        End If
        Me.Close()
    End Sub

    Private Sub MenuItemSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemSave.Click
        SaveTournament()
    End Sub

    ''' <summary>
    ''' Writes every tournament field to a user-chosen .trn file, one value per line, in the order
    ''' LoadTournament expects.
    ''' </summary>
    Public Sub SaveTournament()
        Dim fi As System.IO.StreamWriter
        Dim BtnResult As DialogResult
        BtnResult = MessageBox.Show("Do you wish to Save this Tournament?", _
                                    "Are you sure?", _
                                    MessageBoxButtons.YesNo, _
                                    MessageBoxIcon.Exclamation, _
                                    MessageBoxDefaultButton.Button2)
        If BtnResult <> DialogResult.Yes Then Exit Sub
        ' A tournament with no players cannot be saved, even though the load side accepts s1 = 0.
        If s1 = 0 Then
            MessageBox.Show("You must Enter the Player Names before Saving this Tournament")
            Exit Sub
        End If

        ' Only the label is filled in here. The value written to the file is TournamentDate.
        If LabelDate.Text = "" Then LabelDate.Text = "Tournament Date"
        With SaveFileDialog1
            .AddExtension = True
            .DefaultExt = "trn"
            ' The dialog suggests the current file name. After DeleteTournament that is the backup
            ' path C:\darts\TournamentBackup.trn.
            .FileName = MainTournamentFile
            .Filter = "Main Tournament files (*.trn)|*.trn"
            .FilterIndex = 1
            .InitialDirectory = "C:\darts\"
            .OverwritePrompt = True
            .Title = "Save Tournament"
        End With

        If (SaveFileDialog1.ShowDialog = DialogResult.OK) Then
            MainTournamentFile = SaveFileDialog1.FileName
            ' False means an existing file is overwritten rather than appended to. The dialog has
            ' already asked about overwriting.
            fi = New System.IO.StreamWriter(MainTournamentFile, False)
            fi.WriteLine(TournamentDate)
            fi.WriteLine(cm)
            fi.WriteLine(s1)
            fi.WriteLine(ma)
            fi.WriteLine(maString)
            fi.WriteLine(TeamQty)
            fi.WriteLine(dlString)
            fi.WriteLine(luString)
            For t = 1 To 253
                fi.WriteLine(aStr(t))
            Next t
            ' The player and team blocks are written only for counts above zero, so their lengths
            ' follow s1 and TeamQty exactly.
            If s1 > 0 Then
                For t = 1 To s1
                    fi.WriteLine(PlayerName(t))
                    fi.WriteLine(so(t))
                Next t
            End If
            If TeamQty > 0 Then
                For t = 1 To TeamQty
                    fi.WriteLine(t6String(t))
                    fi.WriteLine(TeamAverage(t))
                Next t
            End If
            For t = 1 To 126
                fi.WriteLine(StartTime(t))
            Next t
            For t = 1 To 126
                fi.WriteLine(EndTime(t))
            Next t
            For t = 1 To 126
                fi.WriteLine(Board(t))
            Next t
            For t = 1 To 253
                fi.WriteLine(TeamFollowing(t))
            Next t
            For t = 1 To 126
                fi.WriteLine(TopWins(t))
            Next t
            For t = 1 To 126
                fi.WriteLine(BottomWins(t))
            Next t
            For t = 1 To 126
                fi.WriteLine(Started(t))
            Next t
            For t = 1 To 126
                fi.WriteLine(StartCheck(t))
            Next t
            fi.WriteLine(MysteryOut)
            fi.WriteLine(EntryFee)
            fi.WriteLine(SeedingStyle)
            fi.WriteLine(TournamentName)
            ' Exactly cm comment lines are written, and the loader uses the cm value at the top of
            ' the file to read them back.
            If cm > 0 Then
                For t = 1 To cm
                    fi.WriteLine(cmString(t))
                Next t
            End If
            fi.WriteLine(TotalIncrease)
            fi.WriteLine(srtString)
            fi.WriteLine(QtyOfBds)
            fi.WriteLine(GameFormat)
            fi.WriteLine(MatchFormat)
            fi.WriteLine(OneMatch)
            fi.WriteLine(PayDownTo)
            fi.WriteLine(CheckDetails)
            fi.WriteLine(TeamQtyRemaining)
            fi.Close()
            fi = Nothing
            ' Only a written file counts as saved; a cancelled save dialog changes nothing.
            UnsavedData = "*"
            Dim myDateTime1 As DateTime
            myDateTime1 = TimeOfDay
            LastSave = myDateTime1.ToShortTimeString
            LabelLastSave.Text = "Last Save" & vbLf & LastSave
            ' The save time and the next scheduled save are updated only after a file was actually
            ' written.
            SetNextSaveTime()
        End If
    End Sub

    ''' <summary>
    ''' Clears the tournament after confirmation. In the second prompt Yes means "save first": it
    ''' stops without saving or clearing, so the user must save from the menu and then close again.
    ''' No goes on to clear.
    ''' </summary>
    Private Sub MenuItemDeleteTournament_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemDeleteTournament.Click
        Dim BtnResult As DialogResult
        BtnResult = MessageBox.Show("Are you sure you want to Close this Tournament?", _
                                    "Are you sure?", _
                                    MessageBoxButtons.YesNo, _
                                    MessageBoxIcon.Exclamation, _
                                    MessageBoxDefaultButton.Button2)
        If BtnResult <> DialogResult.Yes Then Exit Sub

        If UnsavedData <> "*" Then
            BtnResult = MessageBox.Show("STOP - There is unsaved Tournament Data." & vbLf & "Do you wish to save this before you close this Tournament?", _
                                        "ATTENTION - There is unsaved TOURNAMENT Data", _
                                         MessageBoxButtons.YesNo, _
                                         MessageBoxIcon.Question, _
                                         MessageBoxDefaultButton.Button1)
            If BtnResult = DialogResult.Yes Then Exit Sub
        End If
        DeleteTournament()
    End Sub

    ''' <summary>
    ''' Puts every tournament field back to its default and clears the display. The reset tournament
    ''' counts as saved.
    ''' </summary>
    Public Sub DeleteTournament()
        ' The backup path becomes the default name offered by the next save dialog.
        MainTournamentFile = "C:\darts\TournamentBackup.trn"
        ListBox1.Items.Clear()
        ListBoxComments.Items.Clear()
        TournamentName = "Tournament Name"
        ' A fresh tournament has one comment slot, filled with "Comments" further down, so a save
        ' always writes at least one comment line.
        cm = 1
        ReDim cmString(cm)
        ' s1 = 0 blocks saving until players are entered. The ResetBoxes call below then shows
        ' zero in all the count labels.
        s1 = 0
        ma = 0
        maString = "*"
        TeamQty = 0
        dlString = "Single Elimination"
        luString = "*"
        SeedingStyle = "*"
        srtString = "n"
        Team1 = "*"
        Team2 = "*"
        Team3 = "*"
        Team4 = "*"
        For t = 1 To 253
            aStr(t) = "*"
        Next
        For t = 1 To 126
            StartTime(t) = "*"
        Next
        For t = 1 To 126
            EndTime(t) = "*"
        Next
        For t = 1 To 126
            Board(t) = "*"
        Next
        For t = 1 To 253
            TeamFollowing(t) = 0
        Next
        For t = 1 To 126
            TopWins(t) = "*"
            BottomWins(t) = "*"
        Next
        ' The ClearTextBoxes call below sets Started back to "*", so after a reset Started holds
        ' "*", not "No".
        For t = 1 To 126
            Started(t) = "No"
        Next
        For t = 1 To 126
            StartCheck(t) = "*"
        Next
        For t = 1 To 62
            MoveToLose(t) = "*"
        Next
        For t = 1 To 64
            t6String(t) = "*"
        Next
        For t = 1 To 64
            rmnString(t) = "*"
        Next
        For t = 1 To 64
            TeamAverage(t) = 0.0F
        Next
        For t = 1 To 62
            MoveToLose(t) = "*"
        Next
        TournamentSet = "*"
        EntryFee = 5
        TotalIncrease = 0.0F
        QtyOfBds = 0
        MysteryOut = 0
        ' ResetBoxes needs s1 already zeroed. ClearTextBoxes needs TournamentName already reset,
        ' because it copies that name to its label.
        ResetBoxes()
        ClearTextBoxes()
        ' The date is set after ClearTextBoxes so the reset date label keeps today's date, and
        ' TournamentDate copies that label text.
        theDate = Date.Now
        LabelDate.Text = theDate.ToShortDateString
        TimeCheck = "12:01 AM"
        TournamentDate = LabelDate.Text
        CheckDetails = "DeleteMe"
        LabelEliminationStyle.Text = dlString
        ElimView = "WinningSide"
        ReturnTo = "WinningSide"
        cmString(1) = "Comments"
        ListBoxComments.Items.Add(cmString(1))
        GameFormat = "501/Cricket/Choice"
        MatchFormat = "Best 2 out of 3"
        NumberInList = "ChangeComment"
        ' These are the default values for a new tournament's formats, views and payout settings.
        OneMatch = 35
        For t = 1 To 126
            RunningOver(t) = "no"
        Next t
        LosingSideView = "Top"
        WinLoseSide = "Winning Side"
        TeamQtyRemaining = 0
        PayDownTo = "No"
        LabelPayDownTo.Text = "No Payout in this Tournament"
        ShowPayout = "No"
        ' The per-game time values are reset to their default numbers along with everything else.
        time301 = 8
        time401 = 10
        time501 = 13
        time601 = 18
        time701 = 23
        time801 = 26
        timeCricket = 13
        timeCricketTo12 = 23
        UnsavedData = "*"
    End Sub

End Class
