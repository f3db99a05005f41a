Partial Class PayOut
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelPlayers = New System.Windows.Forms.Label
        Me.Label1stPlaceStatement = New System.Windows.Forms.Label
        Me.Label1stPlacePayout = New System.Windows.Forms.Label
        Me.Label2ndPlaceStatement = New System.Windows.Forms.Label
        Me.Label2ndPlacePayout = New System.Windows.Forms.Label
        Me.Label3rdRowStatement = New System.Windows.Forms.Label
        Me.Label3rdRowPayout = New System.Windows.Forms.Label
        Me.Label4thRowPayout = New System.Windows.Forms.Label
        Me.Label4thRowStatement = New System.Windows.Forms.Label
        Me.Label5thRowStatement = New System.Windows.Forms.Label
        Me.Label6thRowStatement = New System.Windows.Forms.Label
        Me.Label5thRowPayout = New System.Windows.Forms.Label
        Me.Label6thRowPayout = New System.Windows.Forms.Label
        Me.LabelTotalFromPlayers = New System.Windows.Forms.Label
        Me.LabelTotalPayout = New System.Windows.Forms.Label
        Me.LabelTeamsEntered = New System.Windows.Forms.Label
        Me.ButtonExit = New System.Windows.Forms.Button
        Me.LabelEquals = New System.Windows.Forms.Label
        Me.LabelAdded = New System.Windows.Forms.Label
        Me.LabelTotal = New System.Windows.Forms.Label
        Me.LabelPlayerCount = New System.Windows.Forms.Label
        Me.LabelEntryFee = New System.Windows.Forms.Label
        Me.LabelAdditional = New System.Windows.Forms.Label
        Me.LabelExplanation1 = New System.Windows.Forms.Label
        Me.Button65_128Teams = New System.Windows.Forms.Button
        Me.TextBoxEnterMorePlayers = New System.Windows.Forms.TextBox
        Me.TextBoxEnterMoreTeams = New System.Windows.Forms.TextBox
        Me.LabelEnterMorePlayersInstructions = New System.Windows.Forms.Label
        Me.LabelEnterMoreTeams = New System.Windows.Forms.Label
        Me.ButtonReset = New System.Windows.Forms.Button
        Me.LabelEquals1 = New System.Windows.Forms.Label
        Me.LabelEquals2 = New System.Windows.Forms.Label
        Me.LabelEquals3 = New System.Windows.Forms.Label
        Me.LabelEquals4 = New System.Windows.Forms.Label
        Me.LabelEquals5 = New System.Windows.Forms.Label
        Me.LabelEquals6 = New System.Windows.Forms.Label
        Me.LabelTotalPlace1 = New System.Windows.Forms.Label
        Me.LabelTotalPlace2 = New System.Windows.Forms.Label
        Me.LabelTotalPlace3 = New System.Windows.Forms.Label
        Me.LabelTotalPlace4 = New System.Windows.Forms.Label
        Me.LabelTotalPlace5 = New System.Windows.Forms.Label
        Me.LabelTotalPlace6 = New System.Windows.Forms.Label
        Me.LabelTotal1 = New System.Windows.Forms.Label
        Me.LabelTotal2 = New System.Windows.Forms.Label
        Me.LabelTotal3 = New System.Windows.Forms.Label
        Me.LabelTotal4 = New System.Windows.Forms.Label
        Me.LabelTotal5 = New System.Windows.Forms.Label
        Me.LabelTotal6 = New System.Windows.Forms.Label
        Me.LabelColumnTotal = New System.Windows.Forms.Label
        Me.LabelEquals7 = New System.Windows.Forms.Label
        Me.LabelColumnTotalText = New System.Windows.Forms.Label
        Me.LabelWinnings = New System.Windows.Forms.Label
        Me.LabelResetTournament = New System.Windows.Forms.Label
        Me.LabelEnterMorePlayers = New System.Windows.Forms.Label
        Me.LabelExplanation2 = New System.Windows.Forms.Label
        Me.LabelExplanation3 = New System.Windows.Forms.Label
        Me.LabelExplanation4 = New System.Windows.Forms.Label
        Me.LabelArrow1 = New System.Windows.Forms.Label
        Me.LabelArrow2 = New System.Windows.Forms.Label
        Me.LabelArrow3 = New System.Windows.Forms.Label
        Me.LabelArrow4 = New System.Windows.Forms.Label
        Me.LabelMoney = New System.Windows.Forms.Label
        Me.LabelTournamentStyle = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'LabelPlayers
        '
        Me.LabelPlayers.Location = New System.Drawing.Point(312, 16)
        Me.LabelPlayers.Name = "LabelPlayers"
        Me.LabelPlayers.Size = New System.Drawing.Size(64, 23)
        Me.LabelPlayers.TabIndex = 3
        Me.LabelPlayers.Text = "Players @"
        Me.LabelPlayers.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1stPlaceStatement
        '
        Me.Label1stPlaceStatement.Location = New System.Drawing.Point(16, 88)
        Me.Label1stPlaceStatement.Name = "Label1stPlaceStatement"
        Me.Label1stPlaceStatement.Size = New System.Drawing.Size(160, 23)
        Me.Label1stPlaceStatement.TabIndex = 6
        Me.Label1stPlaceStatement.Text = "1st Place Statement"
        Me.Label1stPlaceStatement.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1stPlacePayout
        '
        Me.Label1stPlacePayout.BackColor = System.Drawing.Color.White
        Me.Label1stPlacePayout.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1stPlacePayout.Location = New System.Drawing.Point(184, 88)
        Me.Label1stPlacePayout.Name = "Label1stPlacePayout"
        Me.Label1stPlacePayout.Size = New System.Drawing.Size(56, 23)
        Me.Label1stPlacePayout.TabIndex = 7
        Me.Label1stPlacePayout.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2ndPlaceStatement
        '
        Me.Label2ndPlaceStatement.Location = New System.Drawing.Point(16, 120)
        Me.Label2ndPlaceStatement.Name = "Label2ndPlaceStatement"
        Me.Label2ndPlaceStatement.Size = New System.Drawing.Size(160, 23)
        Me.Label2ndPlaceStatement.TabIndex = 8
        Me.Label2ndPlaceStatement.Text = "2nd Place Statement"
        Me.Label2ndPlaceStatement.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2ndPlacePayout
        '
        Me.Label2ndPlacePayout.BackColor = System.Drawing.Color.White
        Me.Label2ndPlacePayout.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2ndPlacePayout.Location = New System.Drawing.Point(184, 120)
        Me.Label2ndPlacePayout.Name = "Label2ndPlacePayout"
        Me.Label2ndPlacePayout.Size = New System.Drawing.Size(56, 23)
        Me.Label2ndPlacePayout.TabIndex = 9
        Me.Label2ndPlacePayout.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3rdRowStatement
        '
        Me.Label3rdRowStatement.Location = New System.Drawing.Point(16, 152)
        Me.Label3rdRowStatement.Name = "Label3rdRowStatement"
        Me.Label3rdRowStatement.Size = New System.Drawing.Size(160, 23)
        Me.Label3rdRowStatement.TabIndex = 10
        Me.Label3rdRowStatement.Text = "3rd Row Statement 3 - 4"
        Me.Label3rdRowStatement.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3rdRowPayout
        '
        Me.Label3rdRowPayout.BackColor = System.Drawing.Color.White
        Me.Label3rdRowPayout.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3rdRowPayout.Location = New System.Drawing.Point(184, 152)
        Me.Label3rdRowPayout.Name = "Label3rdRowPayout"
        Me.Label3rdRowPayout.Size = New System.Drawing.Size(56, 23)
        Me.Label3rdRowPayout.TabIndex = 11
        Me.Label3rdRowPayout.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4thRowPayout
        '
        Me.Label4thRowPayout.BackColor = System.Drawing.Color.White
        Me.Label4thRowPayout.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4thRowPayout.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4thRowPayout.Location = New System.Drawing.Point(184, 184)
        Me.Label4thRowPayout.Name = "Label4thRowPayout"
        Me.Label4thRowPayout.Size = New System.Drawing.Size(56, 23)
        Me.Label4thRowPayout.TabIndex = 12
        Me.Label4thRowPayout.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4thRowStatement
        '
        Me.Label4thRowStatement.Location = New System.Drawing.Point(8, 184)
        Me.Label4thRowStatement.Name = "Label4thRowStatement"
        Me.Label4thRowStatement.Size = New System.Drawing.Size(168, 23)
        Me.Label4thRowStatement.TabIndex = 13
        Me.Label4thRowStatement.Text = "4th Row Statement 5 - 8"
        Me.Label4thRowStatement.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5thRowStatement
        '
        Me.Label5thRowStatement.Location = New System.Drawing.Point(8, 216)
        Me.Label5thRowStatement.Name = "Label5thRowStatement"
        Me.Label5thRowStatement.Size = New System.Drawing.Size(168, 23)
        Me.Label5thRowStatement.TabIndex = 14
        Me.Label5thRowStatement.Text = "5th Row Statement 9 - 16"
        Me.Label5thRowStatement.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6thRowStatement
        '
        Me.Label6thRowStatement.Location = New System.Drawing.Point(8, 248)
        Me.Label6thRowStatement.Name = "Label6thRowStatement"
        Me.Label6thRowStatement.Size = New System.Drawing.Size(168, 23)
        Me.Label6thRowStatement.TabIndex = 15
        Me.Label6thRowStatement.Text = "6th Row Statement 17 - 32"
        Me.Label6thRowStatement.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5thRowPayout
        '
        Me.Label5thRowPayout.BackColor = System.Drawing.Color.White
        Me.Label5thRowPayout.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5thRowPayout.Location = New System.Drawing.Point(184, 216)
        Me.Label5thRowPayout.Name = "Label5thRowPayout"
        Me.Label5thRowPayout.Size = New System.Drawing.Size(56, 23)
        Me.Label5thRowPayout.TabIndex = 18
        Me.Label5thRowPayout.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6thRowPayout
        '
        Me.Label6thRowPayout.BackColor = System.Drawing.Color.White
        Me.Label6thRowPayout.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6thRowPayout.Location = New System.Drawing.Point(184, 248)
        Me.Label6thRowPayout.Name = "Label6thRowPayout"
        Me.Label6thRowPayout.Size = New System.Drawing.Size(56, 23)
        Me.Label6thRowPayout.TabIndex = 19
        Me.Label6thRowPayout.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelTotalFromPlayers
        '
        Me.LabelTotalFromPlayers.Location = New System.Drawing.Point(440, 16)
        Me.LabelTotalFromPlayers.Name = "LabelTotalFromPlayers"
        Me.LabelTotalFromPlayers.Size = New System.Drawing.Size(64, 23)
        Me.LabelTotalFromPlayers.TabIndex = 22
        Me.LabelTotalFromPlayers.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelTotalPayout
        '
        Me.LabelTotalPayout.Location = New System.Drawing.Point(432, 56)
        Me.LabelTotalPayout.Name = "LabelTotalPayout"
        Me.LabelTotalPayout.Size = New System.Drawing.Size(72, 23)
        Me.LabelTotalPayout.TabIndex = 23
        Me.LabelTotalPayout.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelTeamsEntered
        '
        Me.LabelTeamsEntered.BackColor = System.Drawing.Color.Gold
        Me.LabelTeamsEntered.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelTeamsEntered.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTeamsEntered.Location = New System.Drawing.Point(408, 88)
        Me.LabelTeamsEntered.Name = "LabelTeamsEntered"
        Me.LabelTeamsEntered.Size = New System.Drawing.Size(200, 32)
        Me.LabelTeamsEntered.TabIndex = 24
        Me.LabelTeamsEntered.Text = "Teams Entered"
        Me.LabelTeamsEntered.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonExit
        '
        Me.ButtonExit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ButtonExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonExit.Location = New System.Drawing.Point(488, 440)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.Size = New System.Drawing.Size(72, 23)
        Me.ButtonExit.TabIndex = 39
        Me.ButtonExit.Text = "Exit"
        '
        'LabelEquals
        '
        Me.LabelEquals.Location = New System.Drawing.Point(424, 16)
        Me.LabelEquals.Name = "LabelEquals"
        Me.LabelEquals.Size = New System.Drawing.Size(16, 23)
        Me.LabelEquals.TabIndex = 26
        Me.LabelEquals.Text = "="
        Me.LabelEquals.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelAdded
        '
        Me.LabelAdded.Location = New System.Drawing.Point(512, 40)
        Me.LabelAdded.Name = "LabelAdded"
        Me.LabelAdded.Size = New System.Drawing.Size(56, 16)
        Me.LabelAdded.TabIndex = 27
        Me.LabelAdded.Text = "Additional"
        Me.LabelAdded.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelTotal
        '
        Me.LabelTotal.Location = New System.Drawing.Point(512, 56)
        Me.LabelTotal.Name = "LabelTotal"
        Me.LabelTotal.Size = New System.Drawing.Size(80, 23)
        Me.LabelTotal.TabIndex = 28
        Me.LabelTotal.Text = "Total Payout"
        Me.LabelTotal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelPlayerCount
        '
        Me.LabelPlayerCount.Location = New System.Drawing.Point(272, 16)
        Me.LabelPlayerCount.Name = "LabelPlayerCount"
        Me.LabelPlayerCount.Size = New System.Drawing.Size(40, 23)
        Me.LabelPlayerCount.TabIndex = 29
        Me.LabelPlayerCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEntryFee
        '
        Me.LabelEntryFee.Location = New System.Drawing.Point(376, 16)
        Me.LabelEntryFee.Name = "LabelEntryFee"
        Me.LabelEntryFee.Size = New System.Drawing.Size(48, 23)
        Me.LabelEntryFee.TabIndex = 31
        Me.LabelEntryFee.Text = "Fee"
        Me.LabelEntryFee.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelAdditional
        '
        Me.LabelAdditional.Location = New System.Drawing.Point(432, 40)
        Me.LabelAdditional.Name = "LabelAdditional"
        Me.LabelAdditional.Size = New System.Drawing.Size(72, 16)
        Me.LabelAdditional.TabIndex = 32
        Me.LabelAdditional.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelExplanation1
        '
        Me.LabelExplanation1.BackColor = System.Drawing.Color.Yellow
        Me.LabelExplanation1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelExplanation1.Location = New System.Drawing.Point(456, 136)
        Me.LabelExplanation1.Name = "LabelExplanation1"
        Me.LabelExplanation1.Size = New System.Drawing.Size(152, 48)
        Me.LabelExplanation1.TabIndex = 33
        Me.LabelExplanation1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button65_128Teams
        '
        Me.Button65_128Teams.Location = New System.Drawing.Point(16, 432)
        Me.Button65_128Teams.Name = "Button65_128Teams"
        Me.Button65_128Teams.Size = New System.Drawing.Size(144, 23)
        Me.Button65_128Teams.TabIndex = 37
        Me.Button65_128Teams.Text = "Click for 65 to 128 Teams"
        '
        'TextBoxEnterMorePlayers
        '
        Me.TextBoxEnterMorePlayers.Location = New System.Drawing.Point(72, 368)
        Me.TextBoxEnterMorePlayers.Name = "TextBoxEnterMorePlayers"
        Me.TextBoxEnterMorePlayers.Size = New System.Drawing.Size(72, 20)
        Me.TextBoxEnterMorePlayers.TabIndex = 35
        Me.TextBoxEnterMorePlayers.Text = "Total Players"
        '
        'TextBoxEnterMoreTeams
        '
        Me.TextBoxEnterMoreTeams.Location = New System.Drawing.Point(72, 400)
        Me.TextBoxEnterMoreTeams.Name = "TextBoxEnterMoreTeams"
        Me.TextBoxEnterMoreTeams.Size = New System.Drawing.Size(72, 20)
        Me.TextBoxEnterMoreTeams.TabIndex = 36
        Me.TextBoxEnterMoreTeams.Text = "Total Teams"
        '
        'LabelEnterMorePlayersInstructions
        '
        Me.LabelEnterMorePlayersInstructions.Location = New System.Drawing.Point(8, 320)
        Me.LabelEnterMorePlayersInstructions.Name = "LabelEnterMorePlayersInstructions"
        Me.LabelEnterMorePlayersInstructions.Size = New System.Drawing.Size(224, 40)
        Me.LabelEnterMorePlayersInstructions.TabIndex = 37
        Me.LabelEnterMorePlayersInstructions.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'LabelEnterMoreTeams
        '
        Me.LabelEnterMoreTeams.Location = New System.Drawing.Point(16, 400)
        Me.LabelEnterMoreTeams.Name = "LabelEnterMoreTeams"
        Me.LabelEnterMoreTeams.Size = New System.Drawing.Size(40, 24)
        Me.LabelEnterMoreTeams.TabIndex = 38
        Me.LabelEnterMoreTeams.Text = "Teams"
        Me.LabelEnterMoreTeams.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonReset
        '
        Me.ButtonReset.Location = New System.Drawing.Point(264, 464)
        Me.ButtonReset.Name = "ButtonReset"
        Me.ButtonReset.Size = New System.Drawing.Size(160, 23)
        Me.ButtonReset.TabIndex = 38
        Me.ButtonReset.Text = "Reset to Current Tournament"
        '
        'LabelEquals1
        '
        Me.LabelEquals1.Location = New System.Drawing.Point(240, 88)
        Me.LabelEquals1.Name = "LabelEquals1"
        Me.LabelEquals1.Size = New System.Drawing.Size(16, 23)
        Me.LabelEquals1.TabIndex = 40
        Me.LabelEquals1.Text = "="
        Me.LabelEquals1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEquals2
        '
        Me.LabelEquals2.Location = New System.Drawing.Point(240, 120)
        Me.LabelEquals2.Name = "LabelEquals2"
        Me.LabelEquals2.Size = New System.Drawing.Size(16, 23)
        Me.LabelEquals2.TabIndex = 41
        Me.LabelEquals2.Text = "="
        Me.LabelEquals2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEquals3
        '
        Me.LabelEquals3.Location = New System.Drawing.Point(240, 152)
        Me.LabelEquals3.Name = "LabelEquals3"
        Me.LabelEquals3.Size = New System.Drawing.Size(16, 23)
        Me.LabelEquals3.TabIndex = 42
        Me.LabelEquals3.Text = "="
        Me.LabelEquals3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEquals4
        '
        Me.LabelEquals4.Location = New System.Drawing.Point(240, 184)
        Me.LabelEquals4.Name = "LabelEquals4"
        Me.LabelEquals4.Size = New System.Drawing.Size(16, 23)
        Me.LabelEquals4.TabIndex = 43
        Me.LabelEquals4.Text = "="
        Me.LabelEquals4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEquals5
        '
        Me.LabelEquals5.Location = New System.Drawing.Point(240, 216)
        Me.LabelEquals5.Name = "LabelEquals5"
        Me.LabelEquals5.Size = New System.Drawing.Size(16, 23)
        Me.LabelEquals5.TabIndex = 44
        Me.LabelEquals5.Text = "="
        Me.LabelEquals5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelEquals6
        '
        Me.LabelEquals6.Location = New System.Drawing.Point(240, 248)
        Me.LabelEquals6.Name = "LabelEquals6"
        Me.LabelEquals6.Size = New System.Drawing.Size(16, 23)
        Me.LabelEquals6.TabIndex = 45
        Me.LabelEquals6.Text = "="
        Me.LabelEquals6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTotalPlace1
        '
        Me.LabelTotalPlace1.Location = New System.Drawing.Point(264, 88)
        Me.LabelTotalPlace1.Name = "LabelTotalPlace1"
        Me.LabelTotalPlace1.Size = New System.Drawing.Size(72, 23)
        Me.LabelTotalPlace1.TabIndex = 46
        Me.LabelTotalPlace1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelTotalPlace2
        '
        Me.LabelTotalPlace2.Location = New System.Drawing.Point(264, 120)
        Me.LabelTotalPlace2.Name = "LabelTotalPlace2"
        Me.LabelTotalPlace2.Size = New System.Drawing.Size(72, 23)
        Me.LabelTotalPlace2.TabIndex = 47
        Me.LabelTotalPlace2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelTotalPlace3
        '
        Me.LabelTotalPlace3.Location = New System.Drawing.Point(264, 152)
        Me.LabelTotalPlace3.Name = "LabelTotalPlace3"
        Me.LabelTotalPlace3.Size = New System.Drawing.Size(72, 23)
        Me.LabelTotalPlace3.TabIndex = 48
        Me.LabelTotalPlace3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelTotalPlace4
        '
        Me.LabelTotalPlace4.Location = New System.Drawing.Point(264, 184)
        Me.LabelTotalPlace4.Name = "LabelTotalPlace4"
        Me.LabelTotalPlace4.Size = New System.Drawing.Size(72, 23)
        Me.LabelTotalPlace4.TabIndex = 49
        Me.LabelTotalPlace4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelTotalPlace5
        '
        Me.LabelTotalPlace5.Location = New System.Drawing.Point(264, 216)
        Me.LabelTotalPlace5.Name = "LabelTotalPlace5"
        Me.LabelTotalPlace5.Size = New System.Drawing.Size(72, 23)
        Me.LabelTotalPlace5.TabIndex = 50
        Me.LabelTotalPlace5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelTotalPlace6
        '
        Me.LabelTotalPlace6.Location = New System.Drawing.Point(264, 248)
        Me.LabelTotalPlace6.Name = "LabelTotalPlace6"
        Me.LabelTotalPlace6.Size = New System.Drawing.Size(72, 23)
        Me.LabelTotalPlace6.TabIndex = 51
        Me.LabelTotalPlace6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelTotal1
        '
        Me.LabelTotal1.Location = New System.Drawing.Point(344, 88)
        Me.LabelTotal1.Name = "LabelTotal1"
        Me.LabelTotal1.Size = New System.Drawing.Size(32, 23)
        Me.LabelTotal1.TabIndex = 52
        Me.LabelTotal1.Text = "Total"
        Me.LabelTotal1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelTotal2
        '
        Me.LabelTotal2.Location = New System.Drawing.Point(344, 120)
        Me.LabelTotal2.Name = "LabelTotal2"
        Me.LabelTotal2.Size = New System.Drawing.Size(32, 23)
        Me.LabelTotal2.TabIndex = 53
        Me.LabelTotal2.Text = "Total"
        Me.LabelTotal2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelTotal3
        '
        Me.LabelTotal3.Location = New System.Drawing.Point(344, 152)
        Me.LabelTotal3.Name = "LabelTotal3"
        Me.LabelTotal3.Size = New System.Drawing.Size(32, 23)
        Me.LabelTotal3.TabIndex = 54
        Me.LabelTotal3.Text = "Total"
        Me.LabelTotal3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelTotal4
        '
        Me.LabelTotal4.Location = New System.Drawing.Point(344, 184)
        Me.LabelTotal4.Name = "LabelTotal4"
        Me.LabelTotal4.Size = New System.Drawing.Size(32, 23)
        Me.LabelTotal4.TabIndex = 55
        Me.LabelTotal4.Text = "Total"
        Me.LabelTotal4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelTotal5
        '
        Me.LabelTotal5.Location = New System.Drawing.Point(344, 216)
        Me.LabelTotal5.Name = "LabelTotal5"
        Me.LabelTotal5.Size = New System.Drawing.Size(32, 23)
        Me.LabelTotal5.TabIndex = 56
        Me.LabelTotal5.Text = "Total"
        Me.LabelTotal5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelTotal6
        '
        Me.LabelTotal6.Location = New System.Drawing.Point(344, 248)
        Me.LabelTotal6.Name = "LabelTotal6"
        Me.LabelTotal6.Size = New System.Drawing.Size(32, 23)
        Me.LabelTotal6.TabIndex = 57
        Me.LabelTotal6.Text = "Total"
        Me.LabelTotal6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelColumnTotal
        '
        Me.LabelColumnTotal.Location = New System.Drawing.Point(264, 280)
        Me.LabelColumnTotal.Name = "LabelColumnTotal"
        Me.LabelColumnTotal.Size = New System.Drawing.Size(72, 23)
        Me.LabelColumnTotal.TabIndex = 58
        Me.LabelColumnTotal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelEquals7
        '
        Me.LabelEquals7.Location = New System.Drawing.Point(240, 280)
        Me.LabelEquals7.Name = "LabelEquals7"
        Me.LabelEquals7.Size = New System.Drawing.Size(16, 23)
        Me.LabelEquals7.TabIndex = 59
        Me.LabelEquals7.Text = "="
        Me.LabelEquals7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelColumnTotalText
        '
        Me.LabelColumnTotalText.Location = New System.Drawing.Point(168, 280)
        Me.LabelColumnTotalText.Name = "LabelColumnTotalText"
        Me.LabelColumnTotalText.Size = New System.Drawing.Size(72, 23)
        Me.LabelColumnTotalText.TabIndex = 60
        Me.LabelColumnTotalText.Text = "Column Total"
        Me.LabelColumnTotalText.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelWinnings
        '
        Me.LabelWinnings.Location = New System.Drawing.Point(176, 64)
        Me.LabelWinnings.Name = "LabelWinnings"
        Me.LabelWinnings.Size = New System.Drawing.Size(64, 16)
        Me.LabelWinnings.TabIndex = 61
        Me.LabelWinnings.Text = "Winnings"
        Me.LabelWinnings.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelResetTournament
        '
        Me.LabelResetTournament.Location = New System.Drawing.Point(256, 424)
        Me.LabelResetTournament.Name = "LabelResetTournament"
        Me.LabelResetTournament.Size = New System.Drawing.Size(176, 32)
        Me.LabelResetTournament.TabIndex = 62
        Me.LabelResetTournament.Text = "Click below to reset the payout to currently loaded Tournament"
        Me.LabelResetTournament.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'LabelEnterMorePlayers
        '
        Me.LabelEnterMorePlayers.Location = New System.Drawing.Point(16, 368)
        Me.LabelEnterMorePlayers.Name = "LabelEnterMorePlayers"
        Me.LabelEnterMorePlayers.Size = New System.Drawing.Size(48, 23)
        Me.LabelEnterMorePlayers.TabIndex = 63
        Me.LabelEnterMorePlayers.Text = "Players"
        Me.LabelEnterMorePlayers.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelExplanation2
        '
        Me.LabelExplanation2.BackColor = System.Drawing.Color.Yellow
        Me.LabelExplanation2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelExplanation2.Location = New System.Drawing.Point(456, 184)
        Me.LabelExplanation2.Name = "LabelExplanation2"
        Me.LabelExplanation2.Size = New System.Drawing.Size(152, 48)
        Me.LabelExplanation2.TabIndex = 64
        Me.LabelExplanation2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelExplanation3
        '
        Me.LabelExplanation3.BackColor = System.Drawing.Color.Yellow
        Me.LabelExplanation3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelExplanation3.Location = New System.Drawing.Point(456, 232)
        Me.LabelExplanation3.Name = "LabelExplanation3"
        Me.LabelExplanation3.Size = New System.Drawing.Size(152, 48)
        Me.LabelExplanation3.TabIndex = 65
        Me.LabelExplanation3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelExplanation4
        '
        Me.LabelExplanation4.BackColor = System.Drawing.Color.Yellow
        Me.LabelExplanation4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LabelExplanation4.Location = New System.Drawing.Point(456, 280)
        Me.LabelExplanation4.Name = "LabelExplanation4"
        Me.LabelExplanation4.Size = New System.Drawing.Size(152, 48)
        Me.LabelExplanation4.TabIndex = 66
        Me.LabelExplanation4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelArrow1
        '
        Me.LabelArrow1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelArrow1.Location = New System.Drawing.Point(400, 144)
        Me.LabelArrow1.Name = "LabelArrow1"
        Me.LabelArrow1.Size = New System.Drawing.Size(48, 23)
        Me.LabelArrow1.TabIndex = 67
        Me.LabelArrow1.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'LabelArrow2
        '
        Me.LabelArrow2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelArrow2.Location = New System.Drawing.Point(400, 192)
        Me.LabelArrow2.Name = "LabelArrow2"
        Me.LabelArrow2.Size = New System.Drawing.Size(48, 23)
        Me.LabelArrow2.TabIndex = 68
        Me.LabelArrow2.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'LabelArrow3
        '
        Me.LabelArrow3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelArrow3.Location = New System.Drawing.Point(400, 240)
        Me.LabelArrow3.Name = "LabelArrow3"
        Me.LabelArrow3.Size = New System.Drawing.Size(48, 23)
        Me.LabelArrow3.TabIndex = 69
        Me.LabelArrow3.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'LabelArrow4
        '
        Me.LabelArrow4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelArrow4.Location = New System.Drawing.Point(400, 288)
        Me.LabelArrow4.Name = "LabelArrow4"
        Me.LabelArrow4.Size = New System.Drawing.Size(48, 23)
        Me.LabelArrow4.TabIndex = 70
        Me.LabelArrow4.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'LabelMoney
        '
        Me.LabelMoney.Font = New System.Drawing.Font("Lucida Casual", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMoney.Location = New System.Drawing.Point(16, 8)
        Me.LabelMoney.Name = "LabelMoney"
        Me.LabelMoney.Size = New System.Drawing.Size(160, 48)
        Me.LabelMoney.TabIndex = 71
        Me.LabelMoney.Text = "$ Money"
        Me.LabelMoney.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTournamentStyle
        '
        Me.LabelTournamentStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTournamentStyle.Location = New System.Drawing.Point(248, 336)
        Me.LabelTournamentStyle.Name = "LabelTournamentStyle"
        Me.LabelTournamentStyle.Size = New System.Drawing.Size(360, 80)
        Me.LabelTournamentStyle.TabIndex = 72
        Me.LabelTournamentStyle.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PayOut
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(624, 500)
        Me.ControlBox = False
        Me.Controls.Add(Me.LabelTournamentStyle)
        Me.Controls.Add(Me.LabelMoney)
        Me.Controls.Add(Me.LabelArrow4)
        Me.Controls.Add(Me.LabelArrow3)
        Me.Controls.Add(Me.LabelArrow2)
        Me.Controls.Add(Me.LabelArrow1)
        Me.Controls.Add(Me.LabelExplanation4)
        Me.Controls.Add(Me.LabelExplanation3)
        Me.Controls.Add(Me.LabelExplanation2)
        Me.Controls.Add(Me.LabelEnterMorePlayers)
        Me.Controls.Add(Me.LabelResetTournament)
        Me.Controls.Add(Me.LabelWinnings)
        Me.Controls.Add(Me.LabelColumnTotalText)
        Me.Controls.Add(Me.LabelEquals7)
        Me.Controls.Add(Me.LabelColumnTotal)
        Me.Controls.Add(Me.LabelTotal6)
        Me.Controls.Add(Me.LabelTotal5)
        Me.Controls.Add(Me.LabelTotal4)
        Me.Controls.Add(Me.LabelTotal3)
        Me.Controls.Add(Me.LabelTotal2)
        Me.Controls.Add(Me.LabelTotal1)
        Me.Controls.Add(Me.LabelTotalPlace6)
        Me.Controls.Add(Me.LabelTotalPlace5)
        Me.Controls.Add(Me.LabelTotalPlace4)
        Me.Controls.Add(Me.LabelTotalPlace3)
        Me.Controls.Add(Me.LabelTotalPlace2)
        Me.Controls.Add(Me.LabelTotalPlace1)
        Me.Controls.Add(Me.LabelEquals6)
        Me.Controls.Add(Me.LabelEquals5)
        Me.Controls.Add(Me.LabelEquals4)
        Me.Controls.Add(Me.LabelEquals3)
        Me.Controls.Add(Me.LabelEquals2)
        Me.Controls.Add(Me.LabelEquals1)
        Me.Controls.Add(Me.ButtonReset)
        Me.Controls.Add(Me.LabelEnterMoreTeams)
        Me.Controls.Add(Me.LabelEnterMorePlayersInstructions)
        Me.Controls.Add(Me.TextBoxEnterMoreTeams)
        Me.Controls.Add(Me.TextBoxEnterMorePlayers)
        Me.Controls.Add(Me.Button65_128Teams)
        Me.Controls.Add(Me.LabelExplanation1)
        Me.Controls.Add(Me.LabelAdditional)
        Me.Controls.Add(Me.LabelEntryFee)
        Me.Controls.Add(Me.LabelPlayerCount)
        Me.Controls.Add(Me.LabelTotal)
        Me.Controls.Add(Me.LabelAdded)
        Me.Controls.Add(Me.LabelEquals)
        Me.Controls.Add(Me.ButtonExit)
        Me.Controls.Add(Me.LabelTeamsEntered)
        Me.Controls.Add(Me.LabelTotalPayout)
        Me.Controls.Add(Me.LabelTotalFromPlayers)
        Me.Controls.Add(Me.Label6thRowPayout)
        Me.Controls.Add(Me.Label5thRowPayout)
        Me.Controls.Add(Me.Label6thRowStatement)
        Me.Controls.Add(Me.Label5thRowStatement)
        Me.Controls.Add(Me.Label4thRowStatement)
        Me.Controls.Add(Me.Label4thRowPayout)
        Me.Controls.Add(Me.Label3rdRowPayout)
        Me.Controls.Add(Me.Label3rdRowStatement)
        Me.Controls.Add(Me.Label2ndPlacePayout)
        Me.Controls.Add(Me.Label2ndPlaceStatement)
        Me.Controls.Add(Me.Label1stPlacePayout)
        Me.Controls.Add(Me.Label1stPlaceStatement)
        Me.Controls.Add(Me.LabelPlayers)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PayOut"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "PayOut"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelPlayers As System.Windows.Forms.Label
    Friend WithEvents Label1stPlaceStatement As System.Windows.Forms.Label
    Friend WithEvents Label2ndPlaceStatement As System.Windows.Forms.Label
    Friend WithEvents Label1stPlacePayout As System.Windows.Forms.Label
    Friend WithEvents Label2ndPlacePayout As System.Windows.Forms.Label
    Friend WithEvents LabelTotalFromPlayers As System.Windows.Forms.Label
    Friend WithEvents LabelTotalPayout As System.Windows.Forms.Label
    Friend WithEvents LabelTeamsEntered As System.Windows.Forms.Label
    Friend WithEvents ButtonExit As System.Windows.Forms.Button
    Friend WithEvents LabelEquals As System.Windows.Forms.Label
    Friend WithEvents LabelAdded As System.Windows.Forms.Label
    Friend WithEvents LabelTotal As System.Windows.Forms.Label
    Friend WithEvents LabelPlayerCount As System.Windows.Forms.Label
    Friend WithEvents LabelEntryFee As System.Windows.Forms.Label
    Friend WithEvents LabelAdditional As System.Windows.Forms.Label
    Friend WithEvents Label3rdRowStatement As System.Windows.Forms.Label
    Friend WithEvents Label3rdRowPayout As System.Windows.Forms.Label
    Friend WithEvents Label4thRowPayout As System.Windows.Forms.Label
    Friend WithEvents Label4thRowStatement As System.Windows.Forms.Label
    Friend WithEvents Label5thRowStatement As System.Windows.Forms.Label
    Friend WithEvents Label5thRowPayout As System.Windows.Forms.Label
    Friend WithEvents Label6thRowStatement As System.Windows.Forms.Label
    Friend WithEvents Label6thRowPayout As System.Windows.Forms.Label
    Friend WithEvents Button65_128Teams As System.Windows.Forms.Button
    Friend WithEvents TextBoxEnterMorePlayers As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxEnterMoreTeams As System.Windows.Forms.TextBox
    Friend WithEvents LabelEnterMoreTeams As System.Windows.Forms.Label
    Friend WithEvents ButtonReset As System.Windows.Forms.Button
    Friend WithEvents LabelEquals1 As System.Windows.Forms.Label
    Friend WithEvents LabelEquals2 As System.Windows.Forms.Label
    Friend WithEvents LabelEquals3 As System.Windows.Forms.Label
    Friend WithEvents LabelEquals4 As System.Windows.Forms.Label
    Friend WithEvents LabelEquals5 As System.Windows.Forms.Label
    Friend WithEvents LabelEquals6 As System.Windows.Forms.Label
    Friend WithEvents LabelTotalPlace1 As System.Windows.Forms.Label
    Friend WithEvents LabelTotalPlace2 As System.Windows.Forms.Label
    Friend WithEvents LabelTotalPlace3 As System.Windows.Forms.Label
    Friend WithEvents LabelTotalPlace4 As System.Windows.Forms.Label
    Friend WithEvents LabelTotalPlace5 As System.Windows.Forms.Label
    Friend WithEvents LabelTotalPlace6 As System.Windows.Forms.Label
    Friend WithEvents LabelTotal1 As System.Windows.Forms.Label
    Friend WithEvents LabelTotal2 As System.Windows.Forms.Label
    Friend WithEvents LabelTotal3 As System.Windows.Forms.Label
    Friend WithEvents LabelTotal4 As System.Windows.Forms.Label
    Friend WithEvents LabelTotal5 As System.Windows.Forms.Label
    Friend WithEvents LabelTotal6 As System.Windows.Forms.Label
    Friend WithEvents LabelColumnTotal As System.Windows.Forms.Label
    Friend WithEvents LabelEquals7 As System.Windows.Forms.Label
    Friend WithEvents LabelColumnTotalText As System.Windows.Forms.Label
    Friend WithEvents LabelWinnings As System.Windows.Forms.Label
    Friend WithEvents LabelResetTournament As System.Windows.Forms.Label
    Friend WithEvents LabelEnterMorePlayersInstructions As System.Windows.Forms.Label
    Friend WithEvents LabelEnterMorePlayers As System.Windows.Forms.Label
    Friend WithEvents LabelExplanation1 As System.Windows.Forms.Label
    Friend WithEvents LabelExplanation3 As System.Windows.Forms.Label
    Friend WithEvents LabelExplanation4 As System.Windows.Forms.Label
    Friend WithEvents LabelExplanation2 As System.Windows.Forms.Label
    Friend WithEvents LabelArrow1 As System.Windows.Forms.Label
    Friend WithEvents LabelArrow2 As System.Windows.Forms.Label
    Friend WithEvents LabelArrow3 As System.Windows.Forms.Label
    Friend WithEvents LabelArrow4 As System.Windows.Forms.Label
    Friend WithEvents LabelMoney As System.Windows.Forms.Label
    Friend WithEvents LabelTournamentStyle As System.Windows.Forms.Label
End Class
