''' <summary>The Comments menu and the comments list box beside the bracket.</summary>
Public Class CommentsTests
    <Fact>
    Sub BuildingTeamsKeepsTheShownCommentsAnEmptyInsertChangesNothingAndADeleteIsUnsaved()
        ' Each answer is queued before the click that opens its dialog, because the dialog is
        ' modal and the harness timer answers it from the dialog's own message loop; answers go
        ' out in the order they were queued.
        Dim main = StartForm1()
        WhenAskedForText("Boards 1-3 reserved")
        main.MenuItemAddNewComment.PerformClick()
        WhenAskedForText("Bar closes at 1")
        main.MenuItemAddNewComment.PerformClick()
        Dim players = DirectCast(GetField(main, "PlayerName"), String())
        players(1) = "Ann" : players(2) = "Bob" : players(3) = "Cy" : players(4) = "Di"
        main.s1 = 4
        WhenAsked(DialogResult.No) ' double elimination
        WhenAsked(DialogResult.No) ' sort
        main.MenuItemPick2ManLuck.PerformClick()
        ' Row 0 is the heading "Comments"; the check below expects cmString(1) to hold it too, so
        ' cm counts the heading and is 3 with two comments.
        Dim comments = {"Comments", "Boards 1-3 reserved", "Bar closes at 1"}
        Assert.Equal(comments, main.ListBoxComments.Items.Cast(Of String)())

        WhenAsked(DialogResult.OK)
        main.MenuItemInsertComment.PerformClick()
        WhenAsked(DialogResult.Yes)
        WhenAskedForText("")
        main.ListBoxComments.SelectedIndex = 1

        Assert.Equal(3, main.cm)
        Assert.Equal(comments, DirectCast(GetField(main, "cmString"), String()).Skip(1).Take(3))
        Assert.Equal(comments, main.ListBoxComments.Items.Cast(Of String)())

        ' Deleting a comment from saved data leaves the data unsaved.
        main.UnsavedData = "*"
        WhenAsked(DialogResult.OK)
        main.MenuItemDeleteComment.PerformClick()
        WhenAsked(DialogResult.Yes)
        ' Row 2 is "Bar closes at 1", the comment the check below expects to be gone.
        main.ListBoxComments.SelectedIndex = 2
        Assert.Equal({"Comments", "Boards 1-3 reserved"}, main.ListBoxComments.Items.Cast(Of String)())
        Assert.Equal("Unsaved", main.UnsavedData)
        main.Close()
    End Sub
End Class
