Partial Public Class RemainingPlayers
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents ButtonInstructions As System.Windows.Forms.Button
    Friend WithEvents ButtonExit As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ButtonRemoveTeams As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents LabelTournament As System.Windows.Forms.Label
    Friend WithEvents LabelHasBeenSaved As System.Windows.Forms.Label
    Friend WithEvents LabelRemainingTeamQty As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.ButtonInstructions = New System.Windows.Forms.Button
        Me.ButtonExit = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.ButtonRemoveTeams = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Button6 = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.LabelTournament = New System.Windows.Forms.Label
        Me.LabelHasBeenSaved = New System.Windows.Forms.Label
        Me.LabelRemainingTeamQty = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'ButtonInstructions
        '
        Me.ButtonInstructions.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonInstructions.Location = New System.Drawing.Point(64, 400)
        Me.ButtonInstructions.Name = "ButtonInstructions"
        Me.ButtonInstructions.Size = New System.Drawing.Size(88, 23)
        Me.ButtonInstructions.TabIndex = 0
        Me.ButtonInstructions.Text = "Instructions"
        '
        'ButtonExit
        '
        Me.ButtonExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonExit.Location = New System.Drawing.Point(216, 400)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.TabIndex = 1
        Me.ButtonExit.Text = "Exit"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(40, 96)
        Me.Button1.Name = "Button1"
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Button - 1"
        '
        'ButtonRemoveTeams
        '
        Me.ButtonRemoveTeams.Location = New System.Drawing.Point(40, 128)
        Me.ButtonRemoveTeams.Name = "ButtonRemoveTeams"
        Me.ButtonRemoveTeams.TabIndex = 3
        Me.ButtonRemoveTeams.Text = "Button - 2"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(40, 160)
        Me.Button3.Name = "Button3"
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "Button - 3"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(40, 192)
        Me.Button4.Name = "Button4"
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "Button - 4"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(40, 224)
        Me.Button5.Name = "Button5"
        Me.Button5.TabIndex = 6
        Me.Button5.Text = "Button - 5"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(136, 104)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(176, 16)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Set Tournament Teams to Monitor"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(136, 136)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(368, 16)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Click on the Team to Remove when they lose and are free to play"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(136, 168)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 16)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "View Remaining Teams"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(136, 200)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(128, 16)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "View Remaining Players"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(136, 224)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(376, 32)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "If this Tournament is the 2nd in a series then Save this New Tournament to load i" & _
        "nto OLD"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Lucida Casual", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(72, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(416, 32)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "****   Remaining Players Section   ****"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Lucida Casual", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(72, 296)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(416, 32)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "****   New Tournament Section   ****"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(40, 336)
        Me.Button6.Name = "Button6"
        Me.Button6.TabIndex = 14
        Me.Button6.Text = "Button - 6"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(136, 344)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(328, 16)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "View 2nd Tournament teams with players Available to play"
        '
        'ListBox1
        '
        Me.ListBox1.HorizontalScrollbar = True
        Me.ListBox1.Location = New System.Drawing.Point(560, 8)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(392, 446)
        Me.ListBox1.TabIndex = 16
        '
        'LabelTournament
        '
        Me.LabelTournament.Location = New System.Drawing.Point(40, 56)
        Me.LabelTournament.Name = "LabelTournament"
        Me.LabelTournament.Size = New System.Drawing.Size(496, 23)
        Me.LabelTournament.TabIndex = 17
        Me.LabelTournament.Text = "Tournament"
        '
        'LabelHasBeenSaved
        '
        Me.LabelHasBeenSaved.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelHasBeenSaved.Location = New System.Drawing.Point(24, 256)
        Me.LabelHasBeenSaved.Name = "LabelHasBeenSaved"
        Me.LabelHasBeenSaved.Size = New System.Drawing.Size(100, 32)
        Me.LabelHasBeenSaved.TabIndex = 18
        Me.LabelHasBeenSaved.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelRemainingTeamQty
        '
        Me.LabelRemainingTeamQty.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRemainingTeamQty.Location = New System.Drawing.Point(352, 368)
        Me.LabelRemainingTeamQty.Name = "LabelRemainingTeamQty"
        Me.LabelRemainingTeamQty.Size = New System.Drawing.Size(200, 88)
        Me.LabelRemainingTeamQty.TabIndex = 19
        '
        'RemainingPlayers
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(974, 468)
        Me.ControlBox = False
        Me.Controls.Add(Me.LabelRemainingTeamQty)
        Me.Controls.Add(Me.LabelHasBeenSaved)
        Me.Controls.Add(Me.LabelTournament)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.ButtonRemoveTeams)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ButtonExit)
        Me.Controls.Add(Me.ButtonInstructions)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "RemainingPlayers"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RemainingPlayers"
        Me.ResumeLayout(False)

    End Sub

End Class
