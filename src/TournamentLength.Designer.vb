Partial Class TournamentLength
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
    Friend WithEvents LabelInfoRequest As System.Windows.Forms.Label
    Friend WithEvents LabelEliminationStyle As System.Windows.Forms.Label
    Friend WithEvents LabelEstimated As System.Windows.Forms.Label
    Friend WithEvents LabelEstimatedTime As System.Windows.Forms.Label
    Friend WithEvents ButtonElimination As System.Windows.Forms.Button
    Friend WithEvents LabelTeams As System.Windows.Forms.Label
    Friend WithEvents ButtonBegin As System.Windows.Forms.Button
    Friend WithEvents ButtonTeamQty As System.Windows.Forms.Button
    Friend WithEvents LabelTournamentDescription As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.LabelInfoRequest = New System.Windows.Forms.Label
        Me.ButtonBegin = New System.Windows.Forms.Button
        Me.ButtonElimination = New System.Windows.Forms.Button
        Me.LabelEliminationStyle = New System.Windows.Forms.Label
        Me.LabelEstimated = New System.Windows.Forms.Label
        Me.LabelEstimatedTime = New System.Windows.Forms.Label
        Me.LabelTeams = New System.Windows.Forms.Label
        Me.ButtonTeamQty = New System.Windows.Forms.Button
        Me.LabelTournamentDescription = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'LabelInfoRequest
        '
        Me.LabelInfoRequest.Location = New System.Drawing.Point(80, 8)
        Me.LabelInfoRequest.Name = "LabelInfoRequest"
        Me.LabelInfoRequest.Size = New System.Drawing.Size(200, 32)
        Me.LabelInfoRequest.TabIndex = 0
        Me.LabelInfoRequest.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonBegin
        '
        Me.ButtonBegin.Location = New System.Drawing.Point(144, 56)
        Me.ButtonBegin.Name = "ButtonBegin"
        Me.ButtonBegin.TabIndex = 1
        Me.ButtonBegin.Text = "Begin"
        '
        'ButtonElimination
        '
        Me.ButtonElimination.Location = New System.Drawing.Point(224, 88)
        Me.ButtonElimination.Name = "ButtonElimination"
        Me.ButtonElimination.TabIndex = 2
        Me.ButtonElimination.Text = "Elimination"
        '
        'LabelEliminationStyle
        '
        Me.LabelEliminationStyle.Location = New System.Drawing.Point(208, 120)
        Me.LabelEliminationStyle.Name = "LabelEliminationStyle"
        Me.LabelEliminationStyle.Size = New System.Drawing.Size(104, 23)
        Me.LabelEliminationStyle.TabIndex = 3
        Me.LabelEliminationStyle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEstimated
        '
        Me.LabelEstimated.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEstimated.Location = New System.Drawing.Point(104, 152)
        Me.LabelEstimated.Name = "LabelEstimated"
        Me.LabelEstimated.Size = New System.Drawing.Size(144, 56)
        Me.LabelEstimated.TabIndex = 4
        Me.LabelEstimated.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LabelEstimatedTime
        '
        Me.LabelEstimatedTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEstimatedTime.Location = New System.Drawing.Point(104, 208)
        Me.LabelEstimatedTime.Name = "LabelEstimatedTime"
        Me.LabelEstimatedTime.Size = New System.Drawing.Size(144, 40)
        Me.LabelEstimatedTime.TabIndex = 5
        Me.LabelEstimatedTime.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LabelTeams
        '
        Me.LabelTeams.Location = New System.Drawing.Point(56, 120)
        Me.LabelTeams.Name = "LabelTeams"
        Me.LabelTeams.Size = New System.Drawing.Size(96, 23)
        Me.LabelTeams.TabIndex = 6
        Me.LabelTeams.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonTeamQty
        '
        Me.ButtonTeamQty.Location = New System.Drawing.Point(64, 88)
        Me.ButtonTeamQty.Name = "ButtonTeamQty"
        Me.ButtonTeamQty.TabIndex = 9
        Me.ButtonTeamQty.Text = "Team Qty"
        '
        'LabelTournamentDescription
        '
        Me.LabelTournamentDescription.Location = New System.Drawing.Point(16, 264)
        Me.LabelTournamentDescription.Name = "LabelTournamentDescription"
        Me.LabelTournamentDescription.Size = New System.Drawing.Size(344, 160)
        Me.LabelTournamentDescription.TabIndex = 10
        '
        'TournamentLength
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(374, 428)
        Me.Controls.Add(Me.LabelTournamentDescription)
        Me.Controls.Add(Me.ButtonTeamQty)
        Me.Controls.Add(Me.LabelTeams)
        Me.Controls.Add(Me.LabelEstimatedTime)
        Me.Controls.Add(Me.LabelEstimated)
        Me.Controls.Add(Me.LabelEliminationStyle)
        Me.Controls.Add(Me.ButtonElimination)
        Me.Controls.Add(Me.ButtonBegin)
        Me.Controls.Add(Me.LabelInfoRequest)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TournamentLength"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Estimate Tournament Length"
        Me.ResumeLayout(False)

    End Sub

End Class
