''' <summary>File > Save Existing Tournament and File > Load Existing Tournament.</summary>
Public Class SaveLoadTests
    ''' <summary>
    ''' Cancelling the file dialog must leave the tournament marked unsaved, so leaving the program
    ''' still warns.
    ''' </summary>
    <Fact>
    Sub ASaveCancelledInTheFileDialogLeavesTheDataUnsaved()
        Dim main = StartForm1()
        Dim players = DirectCast(GetField(main, "PlayerName"), String())
        players(1) = "Ann" : players(2) = "Bob"
        main.s1 = 2
        WhenAskedForText("Bar closes at 1")
        main.MenuItemAddNewComment.PerformClick()
        ' Read after the comment is added, so the check below compares against the label as it was
        ' just before the save attempt.
        Dim lastSave = main.LabelLastSave.Text

        ' Yes answers the question before saving; cancelling the DialogForm that opens next stands
        ' for cancelling the save dialog.
        WhenAsked(DialogResult.Yes)
        WhenShown("DialogForm", Sub(dialog) DirectCast(dialog.CancelButton, Button).PerformClick())
        main.MenuItemSave.PerformClick()

        Assert.Equal("Unsaved", main.UnsavedData)
        Assert.Equal(lastSave, main.LabelLastSave.Text)
        ' asked collects the text of each question, so the check shows that leaving asked exactly
        ' one question, the warning.
        Dim asked As New List(Of String)
        WhenAsked(DialogResult.Yes, asked)
        main.MenuItemExitProgram.PerformClick()
        Assert.Equal({"Do you still want to exit?"}, asked)
    End Sub

    ''' <summary>
    ''' A round trip through a file: a second Form1 must rebuild the name, comments, teams, bracket,
    ''' board and match score from what the first one saved.
    ''' </summary>
    <Fact>
    Sub ASavedTournamentComesBackWhenLoadedIntoANewWindow()
        Dim main = StartForm1()
        Dim saved = Path.Combine(Environment.CurrentDirectory, "C:", "darts", "Friday.trn")
        main.TournamentName = "Friday Singles"
        main.LabelTournamentName.Text = "Friday Singles"
        main.s1 = 4
        main.TeamQty = 4
        main.maString = "Singles"
        main.SeedingStyle = "Fixed Seeding"
        main.dlString = "Double Elimination"
        main.QtyOfBds = 4
        Dim players = DirectCast(GetField(main, "PlayerName"), String())
        Dim teams = DirectCast(GetField(main, "t6String"), String())
        Dim cells = DirectCast(GetField(main, "aStr"), String())
        Dim following = DirectCast(GetField(main, "TeamFollowing"), Integer())
        Dim names() As String = {"Dee", "Bob", "Cy", "Ann"}
        ' Entry t becomes team line "t     name" (number, five spaces, name), e.g. "1     Dee",
        ' sits in bracket cell t, and TeamFollowing(t) = t.
        For t = 1 To 4
            players(t) = names(t - 1)
            teams(t) = t & "     " & names(t - 1)
            cells(t) = names(t - 1)
            following(t) = t
        Next
        main.View1()
        ' Match 1 on board 3: Dee beats Bob 2-1 and moves on to cell 65.
        WhenMatchDetailsShown("3", "2", "1")
        main.LabelMatch1_Click(main, EventArgs.Empty)
        WhenAskedForText("Bring your own darts")
        main.MenuItemAddNewComment.PerformClick()
        WhenAsked(DialogResult.Yes)
        WhenAskedForFile(main.SaveFileDialog1, saved)
        main.MenuItemSave.PerformClick()
        ' Closing the first window before loading means everything checked below must come from
        ' the file.
        main.Close()

        Dim loaded As New Form1()
        loaded.Show()
        ' Lets pending window messages run before the menu is used.
        Application.DoEvents()
        WhenAsked(DialogResult.Yes)
        WhenAskedForFile(loaded.OpenFileDialog1, saved)
        loaded.MenuItemLoadExisting.PerformClick()

        Assert.Equal("Friday Singles", loaded.LabelTournamentName.Text)
        ' The comment list keeps its "Comments" header line ahead of the saved comment.
        Assert.Equal({"Comments", "Bring your own darts"}, loaded.ListBoxComments.Items.Cast(Of String)())
        ' Loading lists the teams; View Alphabetical lists the player names.
        Assert.Equal({"1     Dee", "2     Bob", "3     Cy", "4     Ann"}, loaded.ListBox1.Items.Cast(Of String)())
        loaded.MenuItemViewAlphabetical.PerformClick()
        ' The alphabetical view pads the number to two places, so " 1     Ann".
        Assert.Equal({" 1     Ann", " 2     Bob", " 3     Cy", " 4     Dee"}, loaded.ListBox1.Items.Cast(Of String)())
        ' TextBox1 to TextBox4 show cells 1 to 4 in entry order, and TextBox17 shows cell 65,
        ' which holds the match 1 winner.
        Assert.Equal({"Dee", "Bob", "Cy", "Ann", "Dee"},
                     {loaded.TextBox1.Text, loaded.TextBox2.Text, loaded.TextBox3.Text, loaded.TextBox4.Text, loaded.TextBox17.Text})
        Assert.Equal("Bd 3", loaded.LabelBoard1.Text)

        ' Match 1 opened again shows the games each side won.
        Dim wins = ""
        ' Reads both games-won boxes when match 1 is opened, so 2 for Dee and 1 for Bob give
        ' "2-1".
        WhenShown("CheckMatchDetails",
            Sub(f)
                Dim details = DirectCast(f, CheckMatchDetails)
                wins = details.TextBoxWins1.Text & "-" & details.TextBoxWins2.Text
                details.ButtonExit.PerformClick()
            End Sub)
        loaded.LabelMatch1_Click(loaded, EventArgs.Empty)
        Assert.Equal("2-1", wins)
        loaded.Close()
    End Sub
End Class
