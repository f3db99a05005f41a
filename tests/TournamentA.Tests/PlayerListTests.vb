''' <summary>
''' The jobs of 1-Enter Single Names and of the Edit menu that work on the players list. A line
''' of the list reads Str(number) padded to 7 characters, the name, " - " and Str(average).
''' </summary>
Public Class PlayerListTests
    ''' <summary>Answers the next InputBox with Cancel.</summary>
    Private Shared Sub WhenAskedForTextCancel()
        WhenShown("Form", Sub(f) DirectCast(f.CancelButton, Button).PerformClick())
    End Sub

    ''' <summary>A list of Zed 50, Amy 45 and Mary Lou 60, as typing them with their averages leaves it.</summary>
    Private Shared Function StartWithThreePlayers() As Form1
        Dim main = StartForm1()
        Dim names = CType(GetField(main, "PlayerName"), String())
        Dim averages = CType(GetField(main, "so"), Single())
        names(1) = "Zed" : averages(1) = 50
        names(2) = "Amy" : averages(2) = 45
        names(3) = "Mary Lou" : averages(3) = 60
        main.s1 = 3
        main.srtString = "y"
        main.EnterAverages = "Yes"
        Return main
    End Function

    <Fact>
    Sub StartNewListTakesTypedNamesAndAMainListNumberAndRefusesANumberTooHigh()
        Dim main = StartForm1()
        ' Main Name List > Add a Name, then the placeholder name is replaced and saved as record 1.
        WhenShown("NameAddressData",
            Sub(f)
                Dim nameData = CType(f, NameAddressData)
                ' The placeholder "*" "Xx Company Name Here" is longer than 18 characters.
                WhenAsked(DialogResult.OK)
                nameData.MenuAddAName.PerformClick()
                nameData.TextBoxFirstName.Text = "Ann"
                nameData.TextBoxLastName.Text = "Lee"
                nameData.TextBoxAverage.Text = "62"
                WhenAsked(DialogResult.Yes)
                WhenAsked(DialogResult.OK)
                nameData.MenuSaveName.PerformClick()
                nameData.ButtonExit.PerformClick()
            End Sub)
        main.MenuMainNameList.PerformClick()
        Assert.Equal(1, main.NameCount)

        WhenAskedForText("Zoe Hart")
        WhenAskedForText("55")
        WhenAskedForText("Bob Ray")
        WhenAskedForText("")
        WhenAskedForText("1")
        Dim refusal As New List(Of String)
        WhenAskedForText("2")
        WhenAsked(DialogResult.OK, refusal)
        WhenAskedForTextCancel()
        main.MenuItemStartNewList.PerformClick()

        Assert.Equal({"Highest number is  1"}, refusal)
        Assert.Equal({" 1     Zoe Hart -  55", " 2     Bob Ray -  40", " 3     Ann Lee -  62"},
                     main.ListBox1.Items.Cast(Of String)())
        Assert.Equal(" 3", main.LabelPlayerQuantity.Text)
        main.Close()
    End Sub

    <Fact>
    Sub ChangeAPlayersAverageByAlphabeticalNumberShowsTheListHighToLow()
        Dim main = StartWithThreePlayers()
        ' Alphabetically Amy, Mary Lou, Zed: number 3 is Zed.
        Dim confirmed As New List(Of String)
        WhenAskedForText("3")
        WhenAsked(DialogResult.Yes, confirmed)
        WhenAskedForText("70")
        main.MenuItemChange01Average.PerformClick()

        Assert.Equal({"Is Zed  50  the correct Name?"}, confirmed)
        Assert.Equal({" 1     Zed -  70", " 2     Mary Lou -  60", " 3     Amy -  45"},
                     main.ListBox1.Items.Cast(Of String)())
        main.Close()
    End Sub

    <Fact>
    Sub DeleteANameByAlphabeticalNumberRemovesOnlyThatPlayer()
        Dim main = StartWithThreePlayers()
        ' Alphabetically Amy, Mary Lou, Zed: number 2 is Mary Lou.
        Dim confirmed As New List(Of String)
        WhenAskedForText("2")
        WhenAsked(DialogResult.Yes, confirmed)
        main.MenuItemDelete.PerformClick()

        Assert.Equal({"Is Mary Lou the correct Name?"}, confirmed)
        Assert.Equal({" 1     Amy -  45", " 2     Zed -  50"}, main.ListBox1.Items.Cast(Of String)())
        Assert.Equal(" 2", main.LabelPlayerQuantity.Text)
        Assert.Equal(2, main.s1)
        main.Close()
    End Sub

    <Fact>
    Sub TheAlphabeticalViewShowsAveragesOnlyWhenTheyWereEntered()
        Dim main = StartWithThreePlayers()
        main.MenuItemViewAlphabetical.PerformClick()
        Assert.Equal({" 1     Amy -  45", " 2     Mary Lou -  60", " 3     Zed -  50"}, main.ListBox1.Items.Cast(Of String)())

        main.EnterAverages = "No"
        main.MenuItemViewAlphabetical.PerformClick()
        Assert.Equal({" 1     Amy", " 2     Mary Lou", " 3     Zed"}, main.ListBox1.Items.Cast(Of String)())
        main.Close()
    End Sub
End Class
