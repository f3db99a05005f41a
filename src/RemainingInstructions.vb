''' <summary>
''' Form that, on loading, fills a label with fixed steps for running two tournament programs side
''' by side, so players knocked out of the earlier tournament are freed to play in the later one.
''' </summary>
Public Class RemainingInstructions

    Public Sub New()
        ' The base form must be constructed before InitializeComponent creates the controls,
        ' including the label the Load handler writes to.
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub RemainingInstructions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Chr(10) breaks lines and doubling it leaves a blank line between steps; the item numbers
        ' cited must match the Remaining Players section's numbering.
        LabelInstructions.Text = "Start 2 separate Tournament Programs running at the same time." + Chr(10) + Chr(10) + _
        "Build the earlier (1st) Tournament then open a 2nd Tournament Program and" + Chr(10) + _
        "build the later (2nd) Tournament" + Chr(10) + Chr(10) + _
        "From the 1st Tournament, after it has been completely set up, go to the" + Chr(10) + _
        "Remaining Players section and perform item #1 to set the Tournament to" + Chr(10) + _
        "monitor. Do Item #4 and view the remaining players." + Chr(10) + Chr(10) + _
        "From the 2nd Tournament, after it has been completely set up, go to the" + Chr(10) + _
        "Remaining Players Section and do item #1 then do item #5 to save this 2nd" + Chr(10) + _
        "Tournament to load into the 1st Tournament Remaining Players Section" + Chr(10) + Chr(10) + _
        "Go back to the 1st Tournament and do item #6 to see which players are free" + Chr(10) + _
        "to play." + Chr(10) + Chr(10) + _
        "Stay with this 1st Tournament to monitor the available teams." + Chr(10) + Chr(10) + _
        "As teams lose in this 1st Tournament perform item #2 to remove these" + Chr(10) + _
        "players from the 1st Tournament. They are now free to play in the 2nd Tournament."
    End Sub
End Class
