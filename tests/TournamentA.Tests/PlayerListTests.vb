''' <summary>The players list: its entry, its views and its edits.</summary>
Public Class PlayerListTests
    <Fact>
    Sub TheAlphabeticalViewShowsAveragesOnlyWhenTheyWereEntered()
        Dim main = StartForm1()
        Dim players = DirectCast(GetField(main, "PlayerName"), String())
        Dim averages = DirectCast(GetField(main, "so"), Single())
        players(1) = "Mike Stone" : averages(1) = 51
        players(2) = "Anna Price" : averages(2) = 58.5
        main.s1 = 2
        main.EnterAverages = "Yes"
        main.MenuItemViewAlphabetical.PerformClick()
        Assert.Equal({" 1     Anna Price -  58.5", " 2     Mike Stone -  51"}, main.ListBox1.Items.Cast(Of String)())

        main.EnterAverages = "No"
        main.MenuItemViewAlphabetical.PerformClick()
        Assert.Equal({" 1     Anna Price", " 2     Mike Stone"}, main.ListBox1.Items.Cast(Of String)())
        main.Close()
    End Sub
End Class
