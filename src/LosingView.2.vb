Partial Public Class LosingView
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        '
        'LabelMatch36
        '
        LabelMatch36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFinish37
        '
        LabelFinish37.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelFinish37.Location = New System.Drawing.Point(584, 312)
        LabelFinish37.Name = "LabelFinish37"
        LabelFinish37.Size = New System.Drawing.Size(48, 16)
        LabelFinish37.TabIndex = 323
        LabelFinish37.Text = "Finish"
        LabelFinish37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime37
        '
        LabelTime37.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelTime37.Location = New System.Drawing.Point(584, 296)
        LabelTime37.Name = "LabelTime37"
        LabelTime37.Size = New System.Drawing.Size(48, 16)
        LabelTime37.TabIndex = 322
        LabelTime37.Text = "Start"
        LabelTime37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoard37
        '
        LabelBoard37.Location = New System.Drawing.Point(536, 312)
        LabelBoard37.Name = "LabelBoard37"
        LabelBoard37.Size = New System.Drawing.Size(40, 16)
        LabelBoard37.TabIndex = 321
        LabelBoard37.Text = "Bd"
        LabelBoard37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMatch37
        '
        LabelMatch37.BackColor = System.Drawing.Color.White
        LabelMatch37.Location = New System.Drawing.Point(544, 296)
        LabelMatch37.Name = "LabelMatch37"
        LabelMatch37.Size = New System.Drawing.Size(40, 16)
        LabelMatch37.TabIndex = 320
        LabelMatch37.Text = "Details"
        LabelMatch37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFinish38
        '
        LabelFinish38.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelFinish38.Location = New System.Drawing.Point(584, 488)
        LabelFinish38.Name = "LabelFinish38"
        LabelFinish38.Size = New System.Drawing.Size(48, 16)
        LabelFinish38.TabIndex = 327
        LabelFinish38.Text = "Finish"
        LabelFinish38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime38
        '
        LabelTime38.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelTime38.Location = New System.Drawing.Point(584, 472)
        LabelTime38.Name = "LabelTime38"
        LabelTime38.Size = New System.Drawing.Size(48, 16)
        LabelTime38.TabIndex = 326
        LabelTime38.Text = "Start"
        LabelTime38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoard38
        '
        LabelBoard38.Location = New System.Drawing.Point(536, 488)
        LabelBoard38.Name = "LabelBoard38"
        LabelBoard38.Size = New System.Drawing.Size(40, 16)
        LabelBoard38.TabIndex = 325
        LabelBoard38.Text = "Bd"
        LabelBoard38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMatch38
        '
        LabelMatch38.BackColor = System.Drawing.Color.White
        LabelMatch38.Location = New System.Drawing.Point(544, 472)
        LabelMatch38.Name = "LabelMatch38"
        LabelMatch38.Size = New System.Drawing.Size(40, 16)
        LabelMatch38.TabIndex = 324
        LabelMatch38.Text = "Details"
        LabelMatch38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFinish39
        '
        LabelFinish39.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelFinish39.Location = New System.Drawing.Point(584, 664)
        LabelFinish39.Name = "LabelFinish39"
        LabelFinish39.Size = New System.Drawing.Size(48, 16)
        LabelFinish39.TabIndex = 331
        LabelFinish39.Text = "Finish"
        LabelFinish39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime39
        '
        LabelTime39.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelTime39.Location = New System.Drawing.Point(584, 648)
        LabelTime39.Name = "LabelTime39"
        LabelTime39.Size = New System.Drawing.Size(48, 16)
        LabelTime39.TabIndex = 330
        LabelTime39.Text = "Start"
        LabelTime39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoard39
        '
        LabelBoard39.Location = New System.Drawing.Point(536, 664)
        LabelBoard39.Name = "LabelBoard39"
        LabelBoard39.Size = New System.Drawing.Size(40, 16)
        LabelBoard39.TabIndex = 329
        LabelBoard39.Text = "Bd"
        LabelBoard39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMatch39
        '
        LabelMatch39.BackColor = System.Drawing.Color.White
        LabelMatch39.Location = New System.Drawing.Point(544, 648)
        LabelMatch39.Name = "LabelMatch39"
        LabelMatch39.Size = New System.Drawing.Size(40, 16)
        LabelMatch39.TabIndex = 328
        LabelMatch39.Text = "Details"
        LabelMatch39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Label50.BackColor = System.Drawing.Color.Yellow
        Label50.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label50.ForeColor = System.Drawing.Color.Black
        Label50.Location = New System.Drawing.Point(416, 304)
        Label50.Name = "Label50"
        Label50.Size = New System.Drawing.Size(100, 16)
        Label50.TabIndex = 332
        Label50.Text = "Label50"
        Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label51
        '
        Label51.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Label51.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label51.ForeColor = System.Drawing.Color.Black
        Label51.Location = New System.Drawing.Point(416, 480)
        Label51.Name = "Label51"
        Label51.Size = New System.Drawing.Size(100, 16)
        Label51.TabIndex = 333
        Label51.Text = "Label51"
        Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label52
        '
        Label52.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Label52.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label52.ForeColor = System.Drawing.Color.Black
        Label52.Location = New System.Drawing.Point(416, 656)
        Label52.Name = "Label52"
        Label52.Size = New System.Drawing.Size(100, 16)
        Label52.TabIndex = 334
        Label52.Text = "Label52"
        Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label54
        '
        Label54.BackColor = System.Drawing.Color.Yellow
        Label54.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label54.ForeColor = System.Drawing.Color.Black
        Label54.Location = New System.Drawing.Point(312, 208)
        Label54.Name = "Label54"
        Label54.Size = New System.Drawing.Size(100, 16)
        Label54.TabIndex = 343
        Label54.Text = "Label54"
        Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label53
        '
        Label53.BackColor = System.Drawing.Color.Yellow
        Label53.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label53.ForeColor = System.Drawing.Color.Black
        Label53.Location = New System.Drawing.Point(312, 72)
        Label53.Name = "Label53"
        Label53.Size = New System.Drawing.Size(100, 16)
        Label53.TabIndex = 344
        Label53.Text = "Label53"
        Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label56
        '
        Label56.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Label56.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label56.ForeColor = System.Drawing.Color.Black
        Label56.Location = New System.Drawing.Point(312, 568)
        Label56.Name = "Label56"
        Label56.Size = New System.Drawing.Size(100, 16)
        Label56.TabIndex = 345
        Label56.Text = "Label56"
        Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label55
        '
        Label55.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Label55.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label55.ForeColor = System.Drawing.Color.Black
        Label55.Location = New System.Drawing.Point(312, 432)
        Label55.Name = "Label55"
        Label55.Size = New System.Drawing.Size(100, 16)
        Label55.TabIndex = 346
        Label55.Text = "Label55"
        Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label57
        '
        Label57.BackColor = System.Drawing.Color.LightSteelBlue
        Label57.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label57.ForeColor = System.Drawing.Color.Black
        Label57.Location = New System.Drawing.Point(208, 144)
        Label57.Name = "Label57"
        Label57.Size = New System.Drawing.Size(100, 16)
        Label57.TabIndex = 355
        Label57.Text = "Label57"
        Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label58
        '
        Label58.BackColor = System.Drawing.Color.LightSteelBlue
        Label58.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label58.ForeColor = System.Drawing.Color.Black
        Label58.Location = New System.Drawing.Point(208, 504)
        Label58.Name = "Label58"
        Label58.Size = New System.Drawing.Size(100, 16)
        Label58.TabIndex = 356
        Label58.Text = "Label58"
        Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label60
        '
        Label60.BackColor = System.Drawing.Color.White
        Label60.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label60.ForeColor = System.Drawing.Color.Black
        Label60.Location = New System.Drawing.Point(112, 296)
        Label60.Name = "Label60"
        Label60.Size = New System.Drawing.Size(100, 16)
        Label60.TabIndex = 361
        Label60.Text = "Label60"
        Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label59
        '
        Label59.BackColor = System.Drawing.Color.White
        Label59.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label59.ForeColor = System.Drawing.Color.Black
        Label59.Location = New System.Drawing.Point(112, 80)
        Label59.Name = "Label59"
        Label59.Size = New System.Drawing.Size(100, 16)
        Label59.TabIndex = 362
        Label59.Text = "Label59"
        Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label61
        '
        Label61.BackColor = System.Drawing.Color.White
        Label61.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label61.ForeColor = System.Drawing.Color.Black
        Label61.Location = New System.Drawing.Point(8, 200)
        Label61.Name = "Label61"
        Label61.Size = New System.Drawing.Size(100, 16)
        Label61.TabIndex = 363
        Label61.Text = "Label61"
        Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelFinish41
        '
        LabelFinish41.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelFinish41.Location = New System.Drawing.Point(432, 592)
        LabelFinish41.Name = "LabelFinish41"
        LabelFinish41.Size = New System.Drawing.Size(56, 16)
        LabelFinish41.TabIndex = 371
        LabelFinish41.Text = "Finish"
        LabelFinish41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime41
        '
        LabelTime41.Location = New System.Drawing.Point(424, 576)
        LabelTime41.Name = "LabelTime41"
        LabelTime41.Size = New System.Drawing.Size(72, 16)
        LabelTime41.TabIndex = 370
        LabelTime41.Text = "Start"
        LabelTime41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoard41
        '
        LabelBoard41.Location = New System.Drawing.Point(440, 560)
        LabelBoard41.Name = "LabelBoard41"
        LabelBoard41.Size = New System.Drawing.Size(40, 16)
        LabelBoard41.TabIndex = 369
        LabelBoard41.Text = "Bd"
        LabelBoard41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMatch41
        '
        LabelMatch41.BackColor = System.Drawing.Color.White
        LabelMatch41.Location = New System.Drawing.Point(456, 544)
        LabelMatch41.Name = "LabelMatch41"
        LabelMatch41.Size = New System.Drawing.Size(40, 16)
        LabelMatch41.TabIndex = 368
        LabelMatch41.Text = "Details"
        LabelMatch41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFinish40
        '
        LabelFinish40.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelFinish40.Location = New System.Drawing.Point(432, 232)
        LabelFinish40.Name = "LabelFinish40"
        LabelFinish40.Size = New System.Drawing.Size(56, 16)
        LabelFinish40.TabIndex = 375
        LabelFinish40.Text = "Finish"
        LabelFinish40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime40
        '
        LabelTime40.Location = New System.Drawing.Point(424, 216)
        LabelTime40.Name = "LabelTime40"
        LabelTime40.Size = New System.Drawing.Size(72, 16)
        LabelTime40.TabIndex = 374
        LabelTime40.Text = "Start"
        LabelTime40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoard40
        '
        LabelBoard40.Location = New System.Drawing.Point(440, 200)
        LabelBoard40.Name = "LabelBoard40"
        LabelBoard40.Size = New System.Drawing.Size(40, 16)
        LabelBoard40.TabIndex = 373
        LabelBoard40.Text = "Bd"
        LabelBoard40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMatch40
        '
        LabelMatch40.BackColor = System.Drawing.Color.White
        LabelMatch40.Location = New System.Drawing.Point(456, 184)
        LabelMatch40.Name = "LabelMatch40"
        LabelMatch40.Size = New System.Drawing.Size(40, 16)
        LabelMatch40.TabIndex = 372
        LabelMatch40.Text = "Details"
        LabelMatch40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFinish42
        '
        LabelFinish42.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelFinish42.Location = New System.Drawing.Point(328, 160)
        LabelFinish42.Name = "LabelFinish42"
        LabelFinish42.Size = New System.Drawing.Size(56, 16)
        LabelFinish42.TabIndex = 379
        LabelFinish42.Text = "Finish"
        LabelFinish42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime42
        '
        LabelTime42.Location = New System.Drawing.Point(320, 144)
        LabelTime42.Name = "LabelTime42"
        LabelTime42.Size = New System.Drawing.Size(72, 16)
        LabelTime42.TabIndex = 378
        LabelTime42.Text = "Start"
        LabelTime42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoard42
        '
        LabelBoard42.Location = New System.Drawing.Point(336, 128)
        LabelBoard42.Name = "LabelBoard42"
        LabelBoard42.Size = New System.Drawing.Size(40, 16)
        LabelBoard42.TabIndex = 377
        LabelBoard42.Text = "Bd"
        LabelBoard42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMatch42
        '
        LabelMatch42.BackColor = System.Drawing.Color.White
        LabelMatch42.Location = New System.Drawing.Point(352, 112)
        LabelMatch42.Name = "LabelMatch42"
        LabelMatch42.Size = New System.Drawing.Size(40, 16)
        LabelMatch42.TabIndex = 376
        LabelMatch42.Text = "Details"
        LabelMatch42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFinish45
        '
        LabelFinish45.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelFinish45.Location = New System.Drawing.Point(128, 208)
        LabelFinish45.Name = "LabelFinish45"
        LabelFinish45.Size = New System.Drawing.Size(56, 16)
        LabelFinish45.TabIndex = 383
        LabelFinish45.Text = "Finish"
        LabelFinish45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime45
        '
        LabelTime45.Location = New System.Drawing.Point(120, 192)
        LabelTime45.Name = "LabelTime45"
        LabelTime45.Size = New System.Drawing.Size(72, 16)
        LabelTime45.TabIndex = 382
        LabelTime45.Text = "Start"
        LabelTime45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoard45
        '
        LabelBoard45.Location = New System.Drawing.Point(136, 176)
        LabelBoard45.Name = "LabelBoard45"
        LabelBoard45.Size = New System.Drawing.Size(40, 16)
        LabelBoard45.TabIndex = 381
        LabelBoard45.Text = "Bd"
        LabelBoard45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMatch45
        '
        LabelMatch45.BackColor = System.Drawing.Color.White
        LabelMatch45.Location = New System.Drawing.Point(152, 160)
        LabelMatch45.Name = "LabelMatch45"
        LabelMatch45.Size = New System.Drawing.Size(40, 16)
        LabelMatch45.TabIndex = 380
        LabelMatch45.Text = "Details"
        LabelMatch45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFinish44
        '
        LabelFinish44.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelFinish44.Location = New System.Drawing.Point(240, 328)
        LabelFinish44.Name = "LabelFinish44"
        LabelFinish44.Size = New System.Drawing.Size(56, 16)
        LabelFinish44.TabIndex = 387
        LabelFinish44.Text = "Finish"
        LabelFinish44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime44
        '
        LabelTime44.Location = New System.Drawing.Point(232, 312)
        LabelTime44.Name = "LabelTime44"
        LabelTime44.Size = New System.Drawing.Size(72, 16)
        LabelTime44.TabIndex = 386
        LabelTime44.Text = "Start"
        LabelTime44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoard44
        '
        LabelBoard44.Location = New System.Drawing.Point(248, 296)
        LabelBoard44.Name = "LabelBoard44"
        LabelBoard44.Size = New System.Drawing.Size(40, 16)
        LabelBoard44.TabIndex = 385
        LabelBoard44.Text = "Bd"
        LabelBoard44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMatch44
        '
        LabelMatch44.BackColor = System.Drawing.Color.White
        LabelMatch44.Location = New System.Drawing.Point(264, 280)
        LabelMatch44.Name = "LabelMatch44"
        LabelMatch44.Size = New System.Drawing.Size(40, 16)
        LabelMatch44.TabIndex = 384
        LabelMatch44.Text = "Details"
        LabelMatch44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFinish43
        '
        LabelFinish43.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelFinish43.Location = New System.Drawing.Point(328, 520)
        LabelFinish43.Name = "LabelFinish43"
        LabelFinish43.Size = New System.Drawing.Size(56, 16)
        LabelFinish43.TabIndex = 391
        LabelFinish43.Text = "Finish"
        LabelFinish43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime43
        '
        LabelTime43.Location = New System.Drawing.Point(320, 504)
        LabelTime43.Name = "LabelTime43"
        LabelTime43.Size = New System.Drawing.Size(72, 16)
        LabelTime43.TabIndex = 390
        LabelTime43.Text = "Start"
        LabelTime43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoard43
        '
        LabelBoard43.Location = New System.Drawing.Point(336, 488)
        LabelBoard43.Name = "LabelBoard43"
        LabelBoard43.Size = New System.Drawing.Size(40, 16)
        LabelBoard43.TabIndex = 389
        LabelBoard43.Text = "Bd"
        LabelBoard43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMatch43
        '
        LabelMatch43.BackColor = System.Drawing.Color.White
        LabelMatch43.Location = New System.Drawing.Point(352, 472)
        LabelMatch43.Name = "LabelMatch43"
        LabelMatch43.Size = New System.Drawing.Size(40, 16)
        LabelMatch43.TabIndex = 388
        LabelMatch43.Text = "Details"
        LabelMatch43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Button1.BackColor = System.Drawing.Color.White
        Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Button1.Location = New System.Drawing.Point(16, 24)
        Button1.Name = "Button1"
        Button1.Size = New System.Drawing.Size(168, 32)
        Button1.TabIndex = 392
        Button1.Text = "Return to Winning Side"
        '
        'LabelArrow2
        '
        LabelArrow2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelArrow2.Location = New System.Drawing.Point(352, 8)
        LabelArrow2.Name = "LabelArrow2"
        LabelArrow2.Size = New System.Drawing.Size(24, 24)
        LabelArrow2.TabIndex = 396
        LabelArrow2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelArrow1
        '
        LabelArrow1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelArrow1.Location = New System.Drawing.Point(216, 8)
        LabelArrow1.Name = "LabelArrow1"
        LabelArrow1.Size = New System.Drawing.Size(24, 24)
        LabelArrow1.TabIndex = 395
        LabelArrow1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelView2
        '
        LabelView2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        LabelView2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        LabelView2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelView2.Location = New System.Drawing.Point(376, 8)
        LabelView2.Name = "LabelView2"
        LabelView2.Size = New System.Drawing.Size(128, 24)
        LabelView2.TabIndex = 394
        LabelView2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelView1
        '
        LabelView1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        LabelView1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        LabelView1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelView1.Location = New System.Drawing.Point(240, 8)
        LabelView1.Name = "LabelView1"
        LabelView1.Size = New System.Drawing.Size(104, 24)
        LabelView1.TabIndex = 393
        LabelView1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62
        '
        Label62.BackColor = System.Drawing.Color.Yellow
        Label62.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label62.ForeColor = System.Drawing.Color.Black
        Label62.Location = New System.Drawing.Point(112, 600)
        Label62.Name = "Label62"
        Label62.Size = New System.Drawing.Size(100, 16)
        Label62.TabIndex = 397
        Label62.Text = "Label62"
        Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label63
        '
        Label63.BackColor = System.Drawing.Color.Yellow
        Label63.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label63.ForeColor = System.Drawing.Color.Black
        Label63.Location = New System.Drawing.Point(112, 680)
        Label63.Name = "Label63"
        Label63.Size = New System.Drawing.Size(100, 16)
        Label63.TabIndex = 398
        Label63.Text = "Label63"
        Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label64
        '
        Label64.BackColor = System.Drawing.Color.Yellow
        Label64.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label64.ForeColor = System.Drawing.Color.Black
        Label64.Location = New System.Drawing.Point(8, 640)
        Label64.Name = "Label64"
        Label64.Size = New System.Drawing.Size(100, 16)
        Label64.TabIndex = 399
        Label64.Text = "Label64"
        Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label65
        '
        Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label65.ForeColor = System.Drawing.Color.Blue
        Label65.Location = New System.Drawing.Point(8, 576)
        Label65.Name = "Label65"
        Label65.Size = New System.Drawing.Size(232, 16)
        Label65.TabIndex = 400
        Label65.Text = "| - - -  Losing Side Final Match  - - - |"
        Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFinish47
        '
        LabelFinish47.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelFinish47.Location = New System.Drawing.Point(168, 648)
        LabelFinish47.Name = "LabelFinish47"
        LabelFinish47.Size = New System.Drawing.Size(72, 16)
        LabelFinish47.TabIndex = 404
        LabelFinish47.Text = "Finish"
        LabelFinish47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime47
        '
        LabelTime47.Location = New System.Drawing.Point(176, 632)
        LabelTime47.Name = "LabelTime47"
        LabelTime47.Size = New System.Drawing.Size(56, 16)
        LabelTime47.TabIndex = 403
        LabelTime47.Text = "Start"
        LabelTime47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoard47
        '
        LabelBoard47.Location = New System.Drawing.Point(128, 648)
        LabelBoard47.Name = "LabelBoard47"
        LabelBoard47.Size = New System.Drawing.Size(40, 16)
        LabelBoard47.TabIndex = 402
        LabelBoard47.Text = "Bd"
        LabelBoard47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMatch47
        '
        LabelMatch47.BackColor = System.Drawing.Color.White
        LabelMatch47.Location = New System.Drawing.Point(136, 632)
        LabelMatch47.Name = "LabelMatch47"
        LabelMatch47.Size = New System.Drawing.Size(40, 16)
        LabelMatch47.TabIndex = 401
        LabelMatch47.Text = "Details"
        LabelMatch47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFinish46
        '
        LabelFinish46.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelFinish46.Location = New System.Drawing.Point(24, 440)
        LabelFinish46.Name = "LabelFinish46"
        LabelFinish46.Size = New System.Drawing.Size(56, 16)
        LabelFinish46.TabIndex = 408
        LabelFinish46.Text = "Finish"
        LabelFinish46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime46
        '
        LabelTime46.Location = New System.Drawing.Point(16, 424)
        LabelTime46.Name = "LabelTime46"
        LabelTime46.Size = New System.Drawing.Size(72, 16)
        LabelTime46.TabIndex = 407
        LabelTime46.Text = "Start"
        LabelTime46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoard46
        '
        LabelBoard46.Location = New System.Drawing.Point(32, 408)
        LabelBoard46.Name = "LabelBoard46"
        LabelBoard46.Size = New System.Drawing.Size(40, 16)
        LabelBoard46.TabIndex = 406
        LabelBoard46.Text = "Bd"
        LabelBoard46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMatch46
        '
        LabelMatch46.BackColor = System.Drawing.Color.White
        LabelMatch46.Location = New System.Drawing.Point(48, 392)
        LabelMatch46.Name = "LabelMatch46"
        LabelMatch46.Size = New System.Drawing.Size(40, 16)
        LabelMatch46.TabIndex = 405
        LabelMatch46.Text = "Details"
        LabelMatch46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelLastMatch
        '
        LabelLastMatch.Location = New System.Drawing.Point(0, 360)
        LabelLastMatch.Name = "LabelLastMatch"
        LabelLastMatch.Size = New System.Drawing.Size(120, 23)
        LabelLastMatch.TabIndex = 409
        LabelLastMatch.Text = "Final between Top View and Bottom View"
        LabelLastMatch.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFinalView
        '
        LabelFinalView.Location = New System.Drawing.Point(0, 224)
        LabelFinalView.Name = "LabelFinalView"
        LabelFinalView.Size = New System.Drawing.Size(120, 16)
        LabelFinalView.TabIndex = 410
        LabelFinalView.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ButtonFreeBoards
        '
        ButtonFreeBoards.Location = New System.Drawing.Point(528, 40)
        ButtonFreeBoards.Name = "ButtonFreeBoards"
        ButtonFreeBoards.TabIndex = 411
        ButtonFreeBoards.Text = "Free Boards"
        '
        'LabelGame16
        '
        LabelGame16.BackColor = System.Drawing.Color.Yellow
        LabelGame16.Location = New System.Drawing.Point(992, 8)
        LabelGame16.Name = "LabelGame16"
        LabelGame16.Size = New System.Drawing.Size(24, 16)
        LabelGame16.TabIndex = 412
        LabelGame16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGame17
        '
        LabelGame17.BackColor = System.Drawing.Color.Yellow
        LabelGame17.Location = New System.Drawing.Point(992, 96)
        LabelGame17.Name = "LabelGame17"
        LabelGame17.Size = New System.Drawing.Size(24, 16)
        LabelGame17.TabIndex = 413
        LabelGame17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGame18
        '
        LabelGame18.BackColor = System.Drawing.Color.Yellow
        LabelGame18.Location = New System.Drawing.Point(992, 184)
        LabelGame18.Name = "LabelGame18"
        LabelGame18.Size = New System.Drawing.Size(24, 16)
        LabelGame18.TabIndex = 414
        LabelGame18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGame19
        '
        LabelGame19.BackColor = System.Drawing.Color.Yellow
        LabelGame19.Location = New System.Drawing.Point(992, 272)
        LabelGame19.Name = "LabelGame19"
        LabelGame19.Size = New System.Drawing.Size(24, 16)
        LabelGame19.TabIndex = 415
        LabelGame19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGame20
        '
        LabelGame20.BackColor = System.Drawing.Color.Yellow
        LabelGame20.Location = New System.Drawing.Point(992, 360)
        LabelGame20.Name = "LabelGame20"
        LabelGame20.Size = New System.Drawing.Size(24, 16)
        LabelGame20.TabIndex = 416
        LabelGame20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGame21
        '
        LabelGame21.BackColor = System.Drawing.Color.Yellow
        LabelGame21.Location = New System.Drawing.Point(992, 448)
        LabelGame21.Name = "LabelGame21"
        LabelGame21.Size = New System.Drawing.Size(24, 16)
        LabelGame21.TabIndex = 417
        LabelGame21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGame22
        '
        LabelGame22.BackColor = System.Drawing.Color.Yellow
        LabelGame22.Location = New System.Drawing.Point(992, 536)
        LabelGame22.Name = "LabelGame22"
        LabelGame22.Size = New System.Drawing.Size(24, 16)
        LabelGame22.TabIndex = 418
        LabelGame22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGame23
        '
        LabelGame23.BackColor = System.Drawing.Color.Yellow
        LabelGame23.Location = New System.Drawing.Point(992, 624)
        LabelGame23.Name = "LabelGame23"
        LabelGame23.Size = New System.Drawing.Size(24, 16)
        LabelGame23.TabIndex = 419
        LabelGame23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGame24
        '
        LabelGame24.BackColor = System.Drawing.Color.Yellow
        LabelGame24.Location = New System.Drawing.Point(736, 40)
        LabelGame24.Name = "LabelGame24"
        LabelGame24.Size = New System.Drawing.Size(24, 16)
        LabelGame24.TabIndex = 420
        LabelGame24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGame25
        '
        LabelGame25.BackColor = System.Drawing.Color.Yellow
        LabelGame25.Location = New System.Drawing.Point(736, 128)
        LabelGame25.Name = "LabelGame25"
        LabelGame25.Size = New System.Drawing.Size(24, 16)
        LabelGame25.TabIndex = 421
        LabelGame25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGame26
        '
        LabelGame26.BackColor = System.Drawing.Color.Yellow
        LabelGame26.Location = New System.Drawing.Point(736, 216)
        LabelGame26.Name = "LabelGame26"
        LabelGame26.Size = New System.Drawing.Size(24, 16)
        LabelGame26.TabIndex = 422
        LabelGame26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGame27
        '
        LabelGame27.BackColor = System.Drawing.Color.Yellow
        LabelGame27.Location = New System.Drawing.Point(736, 304)
        LabelGame27.Name = "LabelGame27"
        LabelGame27.Size = New System.Drawing.Size(24, 16)
        LabelGame27.TabIndex = 423
        LabelGame27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGame28
        '
        LabelGame28.BackColor = System.Drawing.Color.Yellow
        LabelGame28.Location = New System.Drawing.Point(736, 392)
        LabelGame28.Name = "LabelGame28"
        LabelGame28.Size = New System.Drawing.Size(24, 16)
        LabelGame28.TabIndex = 424
        LabelGame28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGame29
        '
        LabelGame29.BackColor = System.Drawing.Color.Yellow
        LabelGame29.Location = New System.Drawing.Point(736, 480)
        LabelGame29.Name = "LabelGame29"
        LabelGame29.Size = New System.Drawing.Size(24, 16)
        LabelGame29.TabIndex = 425
        LabelGame29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGame30
        '
        LabelGame30.BackColor = System.Drawing.Color.Yellow
        LabelGame30.Location = New System.Drawing.Point(736, 568)
        LabelGame30.Name = "LabelGame30"
        LabelGame30.Size = New System.Drawing.Size(24, 16)
        LabelGame30.TabIndex = 426
        LabelGame30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelGame31
        '
        LabelGame31.BackColor = System.Drawing.Color.Yellow

    End Sub

#End Region

End Class
