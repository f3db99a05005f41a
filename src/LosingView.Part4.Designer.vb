Partial Public Class LosingView
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'LabelGame31
        '
        LabelGame31.Location = New System.Drawing.Point(736, 656)
        LabelGame31.Name = "LabelGame31"
        LabelGame31.Size = New System.Drawing.Size(24, 16)
        LabelGame31.TabIndex = 427
        LabelGame31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGame32
        '
        LabelGame32.BackColor = System.Drawing.Color.Yellow
        LabelGame32.Location = New System.Drawing.Point(624, 80)
        LabelGame32.Name = "LabelGame32"
        LabelGame32.Size = New System.Drawing.Size(24, 16)
        LabelGame32.TabIndex = 431
        LabelGame32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGame33
        '
        LabelGame33.BackColor = System.Drawing.Color.Yellow
        LabelGame33.Location = New System.Drawing.Point(624, 256)
        LabelGame33.Name = "LabelGame33"
        LabelGame33.Size = New System.Drawing.Size(24, 16)
        LabelGame33.TabIndex = 430
        LabelGame33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGame34
        '
        LabelGame34.BackColor = System.Drawing.Color.Yellow
        LabelGame34.Location = New System.Drawing.Point(624, 432)
        LabelGame34.Name = "LabelGame34"
        LabelGame34.Size = New System.Drawing.Size(24, 16)
        LabelGame34.TabIndex = 429
        LabelGame34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGame35
        '
        LabelGame35.BackColor = System.Drawing.Color.Yellow
        LabelGame35.Location = New System.Drawing.Point(624, 608)
        LabelGame35.Name = "LabelGame35"
        LabelGame35.Size = New System.Drawing.Size(24, 16)
        LabelGame35.TabIndex = 428
        LabelGame35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGame36
        '
        LabelGame36.BackColor = System.Drawing.Color.Yellow
        LabelGame36.Location = New System.Drawing.Point(520, 120)
        LabelGame36.Name = "LabelGame36"
        LabelGame36.Size = New System.Drawing.Size(24, 16)
        LabelGame36.TabIndex = 432
        LabelGame36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGame37
        '
        LabelGame37.BackColor = System.Drawing.Color.Yellow
        LabelGame37.Location = New System.Drawing.Point(520, 296)
        LabelGame37.Name = "LabelGame37"
        LabelGame37.Size = New System.Drawing.Size(24, 16)
        LabelGame37.TabIndex = 433
        LabelGame37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGame38
        '
        LabelGame38.BackColor = System.Drawing.Color.Yellow
        LabelGame38.Location = New System.Drawing.Point(520, 472)
        LabelGame38.Name = "LabelGame38"
        LabelGame38.Size = New System.Drawing.Size(24, 16)
        LabelGame38.TabIndex = 434
        LabelGame38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGame39
        '
        LabelGame39.BackColor = System.Drawing.Color.Yellow
        LabelGame39.Location = New System.Drawing.Point(520, 648)
        LabelGame39.Name = "LabelGame39"
        LabelGame39.Size = New System.Drawing.Size(24, 16)
        LabelGame39.TabIndex = 435
        LabelGame39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGame40
        '
        LabelGame40.BackColor = System.Drawing.Color.Yellow
        LabelGame40.Location = New System.Drawing.Point(432, 184)
        LabelGame40.Name = "LabelGame40"
        LabelGame40.Size = New System.Drawing.Size(24, 16)
        LabelGame40.TabIndex = 441
        LabelGame40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGame41
        '
        LabelGame41.BackColor = System.Drawing.Color.Yellow
        LabelGame41.Location = New System.Drawing.Point(432, 544)
        LabelGame41.Name = "LabelGame41"
        LabelGame41.Size = New System.Drawing.Size(24, 16)
        LabelGame41.TabIndex = 436
        LabelGame41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGame42
        '
        LabelGame42.BackColor = System.Drawing.Color.Yellow
        LabelGame42.Location = New System.Drawing.Point(328, 112)
        LabelGame42.Name = "LabelGame42"
        LabelGame42.Size = New System.Drawing.Size(24, 16)
        LabelGame42.TabIndex = 442
        LabelGame42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGame43
        '
        LabelGame43.BackColor = System.Drawing.Color.Yellow
        LabelGame43.Location = New System.Drawing.Point(328, 472)
        LabelGame43.Name = "LabelGame43"
        LabelGame43.Size = New System.Drawing.Size(24, 16)
        LabelGame43.TabIndex = 438
        LabelGame43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGame44
        '
        LabelGame44.BackColor = System.Drawing.Color.Yellow
        LabelGame44.Location = New System.Drawing.Point(240, 280)
        LabelGame44.Name = "LabelGame44"
        LabelGame44.Size = New System.Drawing.Size(24, 16)
        LabelGame44.TabIndex = 440
        LabelGame44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGame45
        '
        LabelGame45.BackColor = System.Drawing.Color.Yellow
        LabelGame45.Location = New System.Drawing.Point(128, 160)
        LabelGame45.Name = "LabelGame45"
        LabelGame45.Size = New System.Drawing.Size(24, 16)
        LabelGame45.TabIndex = 443
        LabelGame45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGame46
        '
        LabelGame46.BackColor = System.Drawing.Color.Yellow
        LabelGame46.Location = New System.Drawing.Point(24, 392)
        LabelGame46.Name = "LabelGame46"
        LabelGame46.Size = New System.Drawing.Size(24, 16)
        LabelGame46.TabIndex = 439
        LabelGame46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGame47
        '
        LabelGame47.BackColor = System.Drawing.Color.Yellow
        LabelGame47.Location = New System.Drawing.Point(112, 632)
        LabelGame47.Name = "LabelGame47"
        LabelGame47.Size = New System.Drawing.Size(24, 16)
        LabelGame47.TabIndex = 437
        LabelGame47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelYoureViewingTop
        '
        LabelYoureViewingTop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelYoureViewingTop.Location = New System.Drawing.Point(232, 32)
        LabelYoureViewingTop.Name = "LabelYoureViewingTop"
        LabelYoureViewingTop.Size = New System.Drawing.Size(120, 32)
        LabelYoureViewingTop.TabIndex = 461
        LabelYoureViewingTop.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelYoureViewingBottom
        '
        LabelYoureViewingBottom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelYoureViewingBottom.Location = New System.Drawing.Point(376, 32)
        LabelYoureViewingBottom.Name = "LabelYoureViewingBottom"
        LabelYoureViewingBottom.Size = New System.Drawing.Size(128, 32)
        LabelYoureViewingBottom.TabIndex = 462
        LabelYoureViewingBottom.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LosingView
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1024, 712)
        Me.ControlBox = False
        Me.Controls.Add(Me.LabelYoureViewingBottom)
        Me.Controls.Add(Me.LabelYoureViewingTop)
        Me.Controls.Add(Me.LabelGame45)
        Me.Controls.Add(Me.LabelGame42)
        Me.Controls.Add(Me.LabelGame40)
        Me.Controls.Add(Me.LabelGame44)
        Me.Controls.Add(Me.LabelGame46)
        Me.Controls.Add(Me.LabelGame43)
        Me.Controls.Add(Me.LabelGame47)
        Me.Controls.Add(Me.LabelGame41)
        Me.Controls.Add(Me.LabelGame39)
        Me.Controls.Add(Me.LabelGame38)
        Me.Controls.Add(Me.LabelGame37)
        Me.Controls.Add(Me.LabelGame36)
        Me.Controls.Add(Me.LabelGame32)
        Me.Controls.Add(Me.LabelGame33)
        Me.Controls.Add(Me.LabelGame34)
        Me.Controls.Add(Me.LabelGame35)
        Me.Controls.Add(Me.LabelGame31)
        Me.Controls.Add(Me.LabelGame30)
        Me.Controls.Add(Me.LabelGame29)
        Me.Controls.Add(Me.LabelGame28)
        Me.Controls.Add(Me.LabelGame27)
        Me.Controls.Add(Me.LabelGame26)
        Me.Controls.Add(Me.LabelGame25)
        Me.Controls.Add(Me.LabelGame24)
        Me.Controls.Add(Me.LabelGame23)
        Me.Controls.Add(Me.LabelGame22)
        Me.Controls.Add(Me.LabelGame21)
        Me.Controls.Add(Me.LabelGame20)
        Me.Controls.Add(Me.LabelGame19)
        Me.Controls.Add(Me.LabelGame18)
        Me.Controls.Add(Me.LabelGame17)
        Me.Controls.Add(Me.LabelGame16)
        Me.Controls.Add(Me.ButtonFreeBoards)
        Me.Controls.Add(Me.LabelFinalView)
        Me.Controls.Add(Me.LabelLastMatch)
        Me.Controls.Add(Me.LabelMatch46)
        Me.Controls.Add(Me.LabelBoard46)
        Me.Controls.Add(Me.LabelTime46)
        Me.Controls.Add(Me.LabelFinish46)
        Me.Controls.Add(Me.LabelMatch47)
        Me.Controls.Add(Me.LabelBoard47)
        Me.Controls.Add(Me.LabelTime47)
        Me.Controls.Add(Me.LabelFinish47)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.LabelView1)
        Me.Controls.Add(Me.LabelView2)
        Me.Controls.Add(Me.LabelArrow1)
        Me.Controls.Add(Me.LabelArrow2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.LabelMatch43)
        Me.Controls.Add(Me.LabelBoard43)
        Me.Controls.Add(Me.LabelTime43)
        Me.Controls.Add(Me.LabelFinish43)
        Me.Controls.Add(Me.LabelMatch44)
        Me.Controls.Add(Me.LabelBoard44)
        Me.Controls.Add(Me.LabelTime44)
        Me.Controls.Add(Me.LabelFinish44)
        Me.Controls.Add(Me.LabelMatch45)
        Me.Controls.Add(Me.LabelBoard45)
        Me.Controls.Add(Me.LabelTime45)
        Me.Controls.Add(Me.LabelFinish45)
        Me.Controls.Add(Me.LabelMatch42)
        Me.Controls.Add(Me.LabelBoard42)
        Me.Controls.Add(Me.LabelTime42)
        Me.Controls.Add(Me.LabelFinish42)
        Me.Controls.Add(Me.LabelMatch40)
        Me.Controls.Add(Me.LabelBoard40)
        Me.Controls.Add(Me.LabelTime40)
        Me.Controls.Add(Me.LabelFinish40)
        Me.Controls.Add(Me.LabelMatch41)
        Me.Controls.Add(Me.LabelBoard41)
        Me.Controls.Add(Me.LabelTime41)
        Me.Controls.Add(Me.LabelFinish41)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.LabelMatch39)
        Me.Controls.Add(Me.LabelBoard39)
        Me.Controls.Add(Me.LabelTime39)
        Me.Controls.Add(Me.LabelFinish39)
        Me.Controls.Add(Me.LabelMatch38)
        Me.Controls.Add(Me.LabelBoard38)
        Me.Controls.Add(Me.LabelTime38)
        Me.Controls.Add(Me.LabelFinish38)
        Me.Controls.Add(Me.LabelMatch37)
        Me.Controls.Add(Me.LabelBoard37)
        Me.Controls.Add(Me.LabelTime37)
        Me.Controls.Add(Me.LabelFinish37)
        Me.Controls.Add(Me.LabelMatch36)
        Me.Controls.Add(Me.LabelBoard36)
        Me.Controls.Add(Me.LabelTime36)
        Me.Controls.Add(Me.LabelFinish36)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.LabelMatch35)
        Me.Controls.Add(Me.LabelBoard35)
        Me.Controls.Add(Me.LabelTime35)
        Me.Controls.Add(Me.LabelFinish35)
        Me.Controls.Add(Me.LabelMatch34)
        Me.Controls.Add(Me.LabelBoard34)
        Me.Controls.Add(Me.LabelTime34)
        Me.Controls.Add(Me.LabelFinish34)
        Me.Controls.Add(Me.LabelMatch33)
        Me.Controls.Add(Me.LabelBoard33)
        Me.Controls.Add(Me.LabelTime33)
        Me.Controls.Add(Me.LabelFinish33)
        Me.Controls.Add(Me.LabelMatch32)
        Me.Controls.Add(Me.LabelBoard32)
        Me.Controls.Add(Me.LabelTime32)
        Me.Controls.Add(Me.LabelFinish32)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.LabelMatch23)
        Me.Controls.Add(Me.LabelBoard23)
        Me.Controls.Add(Me.LabelTime23)
        Me.Controls.Add(Me.LabelFinish23)
        Me.Controls.Add(Me.LabelMatch22)
        Me.Controls.Add(Me.LabelBoard22)
        Me.Controls.Add(Me.LabelTime22)
        Me.Controls.Add(Me.LabelFinish22)
        Me.Controls.Add(Me.LabelMatch21)
        Me.Controls.Add(Me.LabelBoard21)
        Me.Controls.Add(Me.LabelTime21)
        Me.Controls.Add(Me.LabelFinish21)
        Me.Controls.Add(Me.LabelMatch20)
        Me.Controls.Add(Me.LabelBoard20)
        Me.Controls.Add(Me.LabelTime20)
        Me.Controls.Add(Me.LabelFinish20)
        Me.Controls.Add(Me.LabelMatch19)
        Me.Controls.Add(Me.LabelBoard19)
        Me.Controls.Add(Me.LabelTime19)
        Me.Controls.Add(Me.LabelFinish19)
        Me.Controls.Add(Me.LabelMatch18)
        Me.Controls.Add(Me.LabelBoard18)
        Me.Controls.Add(Me.LabelTime18)
        Me.Controls.Add(Me.LabelFinish18)
        Me.Controls.Add(Me.LabelMatch17)
        Me.Controls.Add(Me.LabelBoard17)
        Me.Controls.Add(Me.LabelTime17)
        Me.Controls.Add(Me.LabelFinish17)
        Me.Controls.Add(Me.LabelMatch31)
        Me.Controls.Add(Me.LabelBoard31)
        Me.Controls.Add(Me.LabelTime31)
        Me.Controls.Add(Me.LabelFinish31)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LabelMatch16)
        Me.Controls.Add(Me.LabelBoard16)
        Me.Controls.Add(Me.LabelTime16)
        Me.Controls.Add(Me.LabelFinish16)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LabelMatch30)
        Me.Controls.Add(Me.LabelBoard30)
        Me.Controls.Add(Me.LabelTime30)
        Me.Controls.Add(Me.LabelFinish30)
        Me.Controls.Add(Me.LabelMatch29)
        Me.Controls.Add(Me.LabelBoard29)
        Me.Controls.Add(Me.LabelTime29)
        Me.Controls.Add(Me.LabelFinish29)
        Me.Controls.Add(Me.LabelMatch28)
        Me.Controls.Add(Me.LabelBoard28)
        Me.Controls.Add(Me.LabelTime28)
        Me.Controls.Add(Me.LabelFinish28)
        Me.Controls.Add(Me.LabelMatch27)
        Me.Controls.Add(Me.LabelBoard27)
        Me.Controls.Add(Me.LabelTime27)
        Me.Controls.Add(Me.LabelFinish27)
        Me.Controls.Add(Me.LabelMatch26)
        Me.Controls.Add(Me.LabelBoard26)
        Me.Controls.Add(Me.LabelTime26)
        Me.Controls.Add(Me.LabelFinish26)
        Me.Controls.Add(Me.LabelMatch25)
        Me.Controls.Add(Me.LabelBoard25)
        Me.Controls.Add(Me.LabelTime25)
        Me.Controls.Add(Me.LabelFinish25)
        Me.Controls.Add(Me.LabelMatch24)
        Me.Controls.Add(Me.LabelBoard24)
        Me.Controls.Add(Me.LabelTime24)
        Me.Controls.Add(Me.LabelFinish24)
        Me.Name = "LosingView"
        Me.Text = "Losing Side"
        Me.ResumeLayout(False)
    End Sub

End Class
