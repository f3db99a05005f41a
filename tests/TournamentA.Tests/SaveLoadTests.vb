''' <summary>File > Save Existing Tournament and File > Load Existing Tournament.</summary>
Public Class SaveLoadTests
    <Fact>
    Sub ASaveCancelledInTheFileDialogLeavesTheDataUnsaved()
        Dim main = StartForm1()
        Dim players = DirectCast(GetField(main, "PlayerName"), String())
        players(1) = "Ann" : players(2) = "Bob"
        main.s1 = 2
        WhenAskedForText("Bar closes at 1")
        main.MenuItemAddNewComment.PerformClick()
        Dim lastSave = main.LabelLastSave.Text

        WhenShown("MessageBoxForm", Sub(f) f.DialogResult = DialogResult.Yes)
        WhenShown("DialogForm", Sub(dialog) DirectCast(dialog.CancelButton, Button).PerformClick())
        main.MenuItemSave.PerformClick()

        Assert.Equal("Unsaved", main.UnsavedData)
        Assert.Equal(lastSave, main.LabelLastSave.Text)
        Dim asked = ""
        WhenShown("MessageBoxForm", Sub(f)
                                        asked = f.Text
                                        f.DialogResult = DialogResult.Yes
                                    End Sub)
        main.MenuItemExitProgram.PerformClick()
        Assert.Equal("Do you still want to exit?", asked)
    End Sub
End Class
