''' <summary>
''' Shows fixed help and about text with a revision label. Clicking the link opens the help web
''' page, and Button1 closes the form.
''' </summary>
Public Class Help

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Help_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ControlChars.Lf breaks the label text into separate lines, and the doubled breaks leave
        ' blank lines between them.
        Label1.Text = "Written by Sam Carter" & ControlChars.Lf & ControlChars.Lf & "For Program help click on the http link." & ControlChars.Lf & ControlChars.Lf

        Label2.Text = "I have tried to write this program as error free as possible." & ControlChars.Lf & "If you detect any errors or see something that you believe" & ControlChars.Lf & "should be changed please contact me and let me know." & ControlChars.Lf & ControlChars.Lf & "I assume no responsibility or liability for errors or loss of data." & ControlChars.Lf & "Please use this program for your personal use and pleasure at your own risk." & ControlChars.Lf & "Thank you - Sam Carter"


        LabelVersion.Text = "This Program was Revised on 2014-7-15"

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        'Assigned to the LinkLabel's LinkClicked event.  
        System.Diagnostics.Process.Start("http://www.tournamenthelp.example/TournamentPrograms/tournhelp.htm")
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Closing the form ends its dialog, if it was shown with ShowDialog.
        Close()
    End Sub
End Class
