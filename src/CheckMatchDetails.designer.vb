<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CheckMatchDetails
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ButtonExit As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxWins1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxWins2 As System.Windows.Forms.TextBox
    Friend WithEvents LabelTeam1 As System.Windows.Forms.Label
    Friend WithEvents LabelTeam2 As System.Windows.Forms.Label
    Friend WithEvents LabelTeam3 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxBoard As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LabelAdvances As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents LabelTime As System.Windows.Forms.Label
    Friend WithEvents ButtonPrint As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ButtonExit = New System.Windows.Forms.Button
        Me.TextBoxWins1 = New System.Windows.Forms.TextBox
        Me.TextBoxWins2 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.LabelTeam1 = New System.Windows.Forms.Label
        Me.LabelTeam2 = New System.Windows.Forms.Label
        Me.LabelTeam3 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBoxBoard = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.LabelAdvances = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.LabelTime = New System.Windows.Forms.Label
        Me.ButtonPrint = New System.Windows.Forms.Button
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.LabelEnd = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.LabelScreenLocation = New System.Windows.Forms.Label
        Me.LabelPayRound = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'ButtonExit
        '
        Me.ButtonExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonExit.Location = New System.Drawing.Point(416, 280)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.Size = New System.Drawing.Size(72, 23)
        Me.ButtonExit.TabIndex = 3
        Me.ButtonExit.Text = "EXIT"
        '
        'TextBoxWins1
        '
        Me.TextBoxWins1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWins1.Location = New System.Drawing.Point(312, 240)
        Me.TextBoxWins1.Name = "TextBoxWins1"
        Me.TextBoxWins1.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxWins1.TabIndex = 4
        Me.TextBoxWins1.TabStop = False
        Me.TextBoxWins1.Text = ""
        Me.TextBoxWins1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxWins2
        '
        Me.TextBoxWins2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWins2.Location = New System.Drawing.Point(312, 280)
        Me.TextBoxWins2.Name = "TextBoxWins2"
        Me.TextBoxWins2.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxWins2.TabIndex = 5
        Me.TextBoxWins2.TabStop = False
        Me.TextBoxWins2.Text = ""
        Me.TextBoxWins2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 240)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(296, 23)
        Me.Label1.TabIndex = 104
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 280)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(296, 23)
        Me.Label2.TabIndex = 105
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelTeam1
        '
        Me.LabelTeam1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTeam1.Location = New System.Drawing.Point(24, 24)
        Me.LabelTeam1.Name = "LabelTeam1"
        Me.LabelTeam1.Size = New System.Drawing.Size(320, 16)
        Me.LabelTeam1.TabIndex = 101
        Me.LabelTeam1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelTeam2
        '
        Me.LabelTeam2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTeam2.Location = New System.Drawing.Point(24, 160)
        Me.LabelTeam2.Name = "LabelTeam2"
        Me.LabelTeam2.Size = New System.Drawing.Size(320, 16)
        Me.LabelTeam2.TabIndex = 102
        Me.LabelTeam2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelTeam3
        '
        Me.LabelTeam3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTeam3.Location = New System.Drawing.Point(16, 88)
        Me.LabelTeam3.Name = "LabelTeam3"
        Me.LabelTeam3.Size = New System.Drawing.Size(448, 16)
        Me.LabelTeam3.TabIndex = 103
        Me.LabelTeam3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 320)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(256, 40)
        Me.Label3.TabIndex = 106
        Me.Label3.Text = "This Match Played on Board Number >>>"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxBoard
        '
        Me.TextBoxBoard.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBoard.Location = New System.Drawing.Point(272, 328)
        Me.TextBoxBoard.Name = "TextBoxBoard"
        Me.TextBoxBoard.Size = New System.Drawing.Size(40, 20)
        Me.TextBoxBoard.TabIndex = 1
        Me.TextBoxBoard.Text = ""
        Me.TextBoxBoard.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(528, 23)
        Me.Label4.TabIndex = 107
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 184)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(528, 23)
        Me.Label5.TabIndex = 108
        '
        'LabelAdvances
        '
        Me.LabelAdvances.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAdvances.Location = New System.Drawing.Point(360, 144)
        Me.LabelAdvances.Name = "LabelAdvances"
        Me.LabelAdvances.TabIndex = 109
        Me.LabelAdvances.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(16, 112)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(528, 23)
        Me.Label6.TabIndex = 110
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(384, 360)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(136, 23)
        Me.Button1.TabIndex = 6
        Me.Button1.TabStop = False
        Me.Button1.Text = "Set Match Start  Time"
        '
        'LabelTime
        '
        Me.LabelTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTime.Location = New System.Drawing.Point(376, 392)
        Me.LabelTime.Name = "LabelTime"
        Me.LabelTime.Size = New System.Drawing.Size(160, 24)
        Me.LabelTime.TabIndex = 112
        Me.LabelTime.Text = "Begin"
        Me.LabelTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonPrint
        '
        Me.ButtonPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPrint.Location = New System.Drawing.Point(416, 312)
        Me.ButtonPrint.Name = "ButtonPrint"
        Me.ButtonPrint.TabIndex = 2
        Me.ButtonPrint.Text = "Print"
        '
        'LabelEnd
        '
        Me.LabelEnd.Location = New System.Drawing.Point(408, 424)
        Me.LabelEnd.Name = "LabelEnd"
        Me.LabelEnd.Size = New System.Drawing.Size(96, 24)
        Me.LabelEnd.TabIndex = 114
        Me.LabelEnd.Text = "End"
        Me.LabelEnd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(248, 424)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(160, 23)
        Me.Label7.TabIndex = 115
        Me.Label7.Text = "This Match should end about"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBox1
        '
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(24, 384)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(232, 24)
        Me.CheckBox1.TabIndex = 116
        Me.CheckBox1.TabStop = False
        Me.CheckBox1.Text = "<<< The Match has actually started"
        '
        'ListBox1
        '
        Me.ListBox1.Location = New System.Drawing.Point(552, 8)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(104, 433)
        Me.ListBox1.TabIndex = 118
        '
        'LabelScreenLocation
        '
        Me.LabelScreenLocation.Location = New System.Drawing.Point(24, 424)
        Me.LabelScreenLocation.Name = "LabelScreenLocation"
        Me.LabelScreenLocation.Size = New System.Drawing.Size(128, 23)
        Me.LabelScreenLocation.TabIndex = 119
        Me.LabelScreenLocation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelPayRound
        '
        Me.LabelPayRound.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPayRound.ForeColor = System.Drawing.Color.Red
        Me.LabelPayRound.Location = New System.Drawing.Point(368, 224)
        Me.LabelPayRound.Name = "LabelPayRound"
        Me.LabelPayRound.Size = New System.Drawing.Size(168, 48)
        Me.LabelPayRound.TabIndex = 120
        Me.LabelPayRound.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckMatchDetails
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(662, 452)
        Me.ControlBox = False
        Me.Controls.Add(Me.LabelPayRound)
        Me.Controls.Add(Me.LabelScreenLocation)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.LabelEnd)
        Me.Controls.Add(Me.ButtonPrint)
        Me.Controls.Add(Me.LabelTime)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.LabelAdvances)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBoxBoard)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LabelTeam3)
        Me.Controls.Add(Me.LabelTeam2)
        Me.Controls.Add(Me.LabelTeam1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBoxWins2)
        Me.Controls.Add(Me.TextBoxWins1)
        Me.Controls.Add(Me.ButtonExit)
        Me.ForeColor = System.Drawing.Color.Black
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Location = New System.Drawing.Point(1000, 1000)
        Me.Name = "CheckMatchDetails"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Check Match Details "
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents LabelEnd As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents LabelScreenLocation As System.Windows.Forms.Label
    Friend WithEvents LabelPayRound As System.Windows.Forms.Label
End Class
