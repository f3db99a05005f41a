Partial Public Class LosingView
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'Label13
        '
        Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label13.ForeColor = System.Drawing.Color.Black
        Label13.Location = New System.Drawing.Point(848, 536)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(100, 16)
        Label13.TabIndex = 243
        Label13.Text = "Label13"
        Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Label14.BackColor = System.Drawing.Color.Yellow
        Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label14.ForeColor = System.Drawing.Color.Black
        Label14.Location = New System.Drawing.Point(848, 568)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(100, 16)
        Label14.TabIndex = 244
        Label14.Text = "Label14"
        Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Label29.BackColor = System.Drawing.Color.Yellow
        Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label29.ForeColor = System.Drawing.Color.Black
        Label29.Location = New System.Drawing.Point(736, 552)
        Label29.Name = "Label29"
        Label29.Size = New System.Drawing.Size(100, 16)
        Label29.TabIndex = 245
        Label29.Text = "Label29"
        Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Label30.BackColor = System.Drawing.Color.Yellow
        Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label30.ForeColor = System.Drawing.Color.Black
        Label30.Location = New System.Drawing.Point(736, 600)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(100, 16)
        Label30.TabIndex = 246
        Label30.Text = "Label30"
        Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label15.ForeColor = System.Drawing.Color.Black
        Label15.Location = New System.Drawing.Point(848, 624)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(100, 16)
        Label15.TabIndex = 247
        Label15.Text = "Label15"
        Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label16.ForeColor = System.Drawing.Color.Black
        Label16.Location = New System.Drawing.Point(848, 656)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(100, 16)
        Label16.TabIndex = 248
        Label16.Text = "Label16"
        Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label32.ForeColor = System.Drawing.Color.Black
        Label32.Location = New System.Drawing.Point(736, 688)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(100, 16)
        Label32.TabIndex = 254
        Label32.Text = "Label32"
        Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label31.ForeColor = System.Drawing.Color.Black
        Label31.Location = New System.Drawing.Point(736, 640)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(100, 16)
        Label31.TabIndex = 253
        Label31.Text = "Label31"
        Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelFinish31
        '
        LabelFinish31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelFinish31.Location = New System.Drawing.Point(800, 672)
        LabelFinish31.Name = "LabelFinish31"
        LabelFinish31.Size = New System.Drawing.Size(48, 16)
        LabelFinish31.TabIndex = 252
        LabelFinish31.Text = "Finish"
        LabelFinish31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime31
        '
        LabelTime31.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelTime31.Location = New System.Drawing.Point(800, 656)
        LabelTime31.Name = "LabelTime31"
        LabelTime31.Size = New System.Drawing.Size(48, 16)
        LabelTime31.TabIndex = 251
        LabelTime31.Text = "Start"
        LabelTime31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoard31
        '
        LabelBoard31.Location = New System.Drawing.Point(752, 672)
        LabelBoard31.Name = "LabelBoard31"
        LabelBoard31.Size = New System.Drawing.Size(40, 16)
        LabelBoard31.TabIndex = 250
        LabelBoard31.Text = "Bd"
        LabelBoard31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMatch31
        '
        LabelMatch31.BackColor = System.Drawing.Color.White
        LabelMatch31.Location = New System.Drawing.Point(760, 656)
        LabelMatch31.Name = "LabelMatch31"
        LabelMatch31.Size = New System.Drawing.Size(40, 16)
        LabelMatch31.TabIndex = 249
        LabelMatch31.Text = "Details"
        LabelMatch31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFinish17
        '
        LabelFinish17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelFinish17.Location = New System.Drawing.Point(960, 144)
        LabelFinish17.Name = "LabelFinish17"
        LabelFinish17.Size = New System.Drawing.Size(56, 16)
        LabelFinish17.TabIndex = 258
        LabelFinish17.Text = "Finish"
        LabelFinish17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime17
        '
        LabelTime17.Location = New System.Drawing.Point(952, 128)
        LabelTime17.Name = "LabelTime17"
        LabelTime17.Size = New System.Drawing.Size(72, 16)
        LabelTime17.TabIndex = 257
        LabelTime17.Text = "Start"
        LabelTime17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoard17
        '
        LabelBoard17.Location = New System.Drawing.Point(960, 112)
        LabelBoard17.Name = "LabelBoard17"
        LabelBoard17.Size = New System.Drawing.Size(56, 16)
        LabelBoard17.TabIndex = 256
        LabelBoard17.Text = "Bd"
        LabelBoard17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMatch17
        '
        LabelMatch17.BackColor = System.Drawing.Color.White
        LabelMatch17.Location = New System.Drawing.Point(952, 96)
        LabelMatch17.Name = "LabelMatch17"
        LabelMatch17.Size = New System.Drawing.Size(40, 16)
        LabelMatch17.TabIndex = 255
        LabelMatch17.Text = "Details"
        LabelMatch17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFinish18
        '
        LabelFinish18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelFinish18.Location = New System.Drawing.Point(960, 232)
        LabelFinish18.Name = "LabelFinish18"
        LabelFinish18.Size = New System.Drawing.Size(56, 16)
        LabelFinish18.TabIndex = 262
        LabelFinish18.Text = "Finish"
        LabelFinish18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime18
        '
        LabelTime18.Location = New System.Drawing.Point(952, 216)
        LabelTime18.Name = "LabelTime18"
        LabelTime18.Size = New System.Drawing.Size(72, 16)
        LabelTime18.TabIndex = 261
        LabelTime18.Text = "Start"
        LabelTime18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoard18
        '
        LabelBoard18.Location = New System.Drawing.Point(960, 200)
        LabelBoard18.Name = "LabelBoard18"
        LabelBoard18.Size = New System.Drawing.Size(56, 16)
        LabelBoard18.TabIndex = 260
        LabelBoard18.Text = "Bd"
        LabelBoard18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMatch18
        '
        LabelMatch18.BackColor = System.Drawing.Color.White
        LabelMatch18.Location = New System.Drawing.Point(952, 184)
        LabelMatch18.Name = "LabelMatch18"
        LabelMatch18.Size = New System.Drawing.Size(40, 16)
        LabelMatch18.TabIndex = 259
        LabelMatch18.Text = "Details"
        LabelMatch18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFinish19
        '
        LabelFinish19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelFinish19.Location = New System.Drawing.Point(960, 320)
        LabelFinish19.Name = "LabelFinish19"
        LabelFinish19.Size = New System.Drawing.Size(56, 16)
        LabelFinish19.TabIndex = 266
        LabelFinish19.Text = "Finish"
        LabelFinish19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime19
        '
        LabelTime19.Location = New System.Drawing.Point(952, 304)
        LabelTime19.Name = "LabelTime19"
        LabelTime19.Size = New System.Drawing.Size(72, 16)
        LabelTime19.TabIndex = 265
        LabelTime19.Text = "Start"
        LabelTime19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoard19
        '
        LabelBoard19.Location = New System.Drawing.Point(960, 288)
        LabelBoard19.Name = "LabelBoard19"
        LabelBoard19.Size = New System.Drawing.Size(56, 16)
        LabelBoard19.TabIndex = 264
        LabelBoard19.Text = "Bd"
        LabelBoard19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMatch19
        '
        LabelMatch19.BackColor = System.Drawing.Color.White
        LabelMatch19.Location = New System.Drawing.Point(952, 272)
        LabelMatch19.Name = "LabelMatch19"
        LabelMatch19.Size = New System.Drawing.Size(40, 16)
        LabelMatch19.TabIndex = 263
        LabelMatch19.Text = "Details"
        LabelMatch19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFinish20
        '
        LabelFinish20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelFinish20.Location = New System.Drawing.Point(960, 408)
        LabelFinish20.Name = "LabelFinish20"
        LabelFinish20.Size = New System.Drawing.Size(56, 16)
        LabelFinish20.TabIndex = 270
        LabelFinish20.Text = "Finish"
        LabelFinish20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime20
        '
        LabelTime20.Location = New System.Drawing.Point(952, 392)
        LabelTime20.Name = "LabelTime20"
        LabelTime20.Size = New System.Drawing.Size(72, 16)
        LabelTime20.TabIndex = 269
        LabelTime20.Text = "Start"
        LabelTime20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoard20
        '
        LabelBoard20.Location = New System.Drawing.Point(960, 376)
        LabelBoard20.Name = "LabelBoard20"
        LabelBoard20.Size = New System.Drawing.Size(56, 16)
        LabelBoard20.TabIndex = 268
        LabelBoard20.Text = "Bd"
        LabelBoard20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMatch20
        '
        LabelMatch20.BackColor = System.Drawing.Color.White
        LabelMatch20.Location = New System.Drawing.Point(952, 360)
        LabelMatch20.Name = "LabelMatch20"
        LabelMatch20.Size = New System.Drawing.Size(40, 16)
        LabelMatch20.TabIndex = 267
        LabelMatch20.Text = "Details"
        LabelMatch20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFinish21
        '
        LabelFinish21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelFinish21.Location = New System.Drawing.Point(960, 496)
        LabelFinish21.Name = "LabelFinish21"
        LabelFinish21.Size = New System.Drawing.Size(56, 16)
        LabelFinish21.TabIndex = 274
        LabelFinish21.Text = "Finish"
        LabelFinish21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime21
        '
        LabelTime21.Location = New System.Drawing.Point(952, 480)
        LabelTime21.Name = "LabelTime21"
        LabelTime21.Size = New System.Drawing.Size(72, 16)
        LabelTime21.TabIndex = 273
        LabelTime21.Text = "Start"
        LabelTime21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoard21
        '
        LabelBoard21.Location = New System.Drawing.Point(960, 464)
        LabelBoard21.Name = "LabelBoard21"
        LabelBoard21.Size = New System.Drawing.Size(56, 16)
        LabelBoard21.TabIndex = 272
        LabelBoard21.Text = "Bd"
        LabelBoard21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMatch21
        '
        LabelMatch21.BackColor = System.Drawing.Color.White
        LabelMatch21.Location = New System.Drawing.Point(952, 448)
        LabelMatch21.Name = "LabelMatch21"
        LabelMatch21.Size = New System.Drawing.Size(40, 16)
        LabelMatch21.TabIndex = 271
        LabelMatch21.Text = "Details"
        LabelMatch21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFinish22
        '
        LabelFinish22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelFinish22.Location = New System.Drawing.Point(960, 584)
        LabelFinish22.Name = "LabelFinish22"
        LabelFinish22.Size = New System.Drawing.Size(56, 16)
        LabelFinish22.TabIndex = 278
        LabelFinish22.Text = "Finish"
        LabelFinish22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime22
        '
        LabelTime22.Location = New System.Drawing.Point(952, 568)
        LabelTime22.Name = "LabelTime22"
        LabelTime22.Size = New System.Drawing.Size(72, 16)
        LabelTime22.TabIndex = 277
        LabelTime22.Text = "Start"
        LabelTime22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoard22
        '
        LabelBoard22.Location = New System.Drawing.Point(960, 552)
        LabelBoard22.Name = "LabelBoard22"
        LabelBoard22.Size = New System.Drawing.Size(56, 16)
        LabelBoard22.TabIndex = 276
        LabelBoard22.Text = "Bd"
        LabelBoard22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMatch22
        '
        LabelMatch22.BackColor = System.Drawing.Color.White
        LabelMatch22.Location = New System.Drawing.Point(952, 536)
        LabelMatch22.Name = "LabelMatch22"
        LabelMatch22.Size = New System.Drawing.Size(40, 16)
        LabelMatch22.TabIndex = 275
        LabelMatch22.Text = "Details"
        LabelMatch22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFinish23
        '
        LabelFinish23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelFinish23.Location = New System.Drawing.Point(960, 672)
        LabelFinish23.Name = "LabelFinish23"
        LabelFinish23.Size = New System.Drawing.Size(56, 16)
        LabelFinish23.TabIndex = 282
        LabelFinish23.Text = "Finish"
        LabelFinish23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime23
        '
        LabelTime23.Location = New System.Drawing.Point(952, 656)
        LabelTime23.Name = "LabelTime23"
        LabelTime23.Size = New System.Drawing.Size(72, 16)
        LabelTime23.TabIndex = 281
        LabelTime23.Text = "Start"
        LabelTime23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoard23
        '
        LabelBoard23.Location = New System.Drawing.Point(960, 640)
        LabelBoard23.Name = "LabelBoard23"
        LabelBoard23.Size = New System.Drawing.Size(56, 16)
        LabelBoard23.TabIndex = 280
        LabelBoard23.Text = "Bd"
        LabelBoard23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMatch23
        '
        LabelMatch23.BackColor = System.Drawing.Color.White
        LabelMatch23.Location = New System.Drawing.Point(952, 624)
        LabelMatch23.Name = "LabelMatch23"
        LabelMatch23.Size = New System.Drawing.Size(40, 16)
        LabelMatch23.TabIndex = 279
        LabelMatch23.Text = "Details"
        LabelMatch23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label33.ForeColor = System.Drawing.Color.Black
        Label33.Location = New System.Drawing.Point(632, 48)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(100, 16)
        Label33.TabIndex = 283
        Label33.Text = "Label33"
        Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label34.ForeColor = System.Drawing.Color.Black
        Label34.Location = New System.Drawing.Point(632, 136)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(100, 16)
        Label34.TabIndex = 284
        Label34.Text = "Label34"
        Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label35.ForeColor = System.Drawing.Color.Black
        Label35.Location = New System.Drawing.Point(632, 224)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(100, 16)
        Label35.TabIndex = 285
        Label35.Text = "Label35"
        Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label36.ForeColor = System.Drawing.Color.Black
        Label36.Location = New System.Drawing.Point(632, 312)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(100, 16)
        Label36.TabIndex = 286
        Label36.Text = "Label36"
        Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Label37.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label37.ForeColor = System.Drawing.Color.Black
        Label37.Location = New System.Drawing.Point(632, 400)
        Label37.Name = "Label37"
        Label37.Size = New System.Drawing.Size(100, 16)
        Label37.TabIndex = 287
        Label37.Text = "Label37"
        Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label38.ForeColor = System.Drawing.Color.Black
        Label38.Location = New System.Drawing.Point(632, 488)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(100, 16)
        Label38.TabIndex = 288
        Label38.Text = "Label38"
        Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label39.ForeColor = System.Drawing.Color.Black
        Label39.Location = New System.Drawing.Point(632, 576)
        Label39.Name = "Label39"
        Label39.Size = New System.Drawing.Size(100, 16)
        Label39.TabIndex = 289
        Label39.Text = "Label39"
        Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label40
        '
        Label40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label40.ForeColor = System.Drawing.Color.Black
        Label40.Location = New System.Drawing.Point(632, 664)
        Label40.Name = "Label40"
        Label40.Size = New System.Drawing.Size(100, 16)
        Label40.TabIndex = 290
        Label40.Text = "Label40"
        Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelFinish32
        '
        LabelFinish32.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelFinish32.Location = New System.Drawing.Point(688, 96)
        LabelFinish32.Name = "LabelFinish32"
        LabelFinish32.Size = New System.Drawing.Size(48, 16)
        LabelFinish32.TabIndex = 294
        LabelFinish32.Text = "Finish"
        LabelFinish32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime32
        '
        LabelTime32.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelTime32.Location = New System.Drawing.Point(688, 80)
        LabelTime32.Name = "LabelTime32"
        LabelTime32.Size = New System.Drawing.Size(48, 16)
        LabelTime32.TabIndex = 293
        LabelTime32.Text = "Start"
        LabelTime32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoard32
        '
        LabelBoard32.Location = New System.Drawing.Point(640, 96)
        LabelBoard32.Name = "LabelBoard32"
        LabelBoard32.Size = New System.Drawing.Size(40, 16)
        LabelBoard32.TabIndex = 292
        LabelBoard32.Text = "Bd"
        LabelBoard32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMatch32
        '
        LabelMatch32.BackColor = System.Drawing.Color.White
        LabelMatch32.Location = New System.Drawing.Point(648, 80)
        LabelMatch32.Name = "LabelMatch32"
        LabelMatch32.Size = New System.Drawing.Size(40, 16)
        LabelMatch32.TabIndex = 291
        LabelMatch32.Text = "Details"
        LabelMatch32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFinish33
        '
        LabelFinish33.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelFinish33.Location = New System.Drawing.Point(688, 272)
        LabelFinish33.Name = "LabelFinish33"
        LabelFinish33.Size = New System.Drawing.Size(48, 16)
        LabelFinish33.TabIndex = 298
        LabelFinish33.Text = "Finish"
        LabelFinish33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime33
        '
        LabelTime33.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelTime33.Location = New System.Drawing.Point(688, 256)
        LabelTime33.Name = "LabelTime33"
        LabelTime33.Size = New System.Drawing.Size(48, 16)
        LabelTime33.TabIndex = 297
        LabelTime33.Text = "Start"
        LabelTime33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoard33
        '
        LabelBoard33.Location = New System.Drawing.Point(640, 272)
        LabelBoard33.Name = "LabelBoard33"
        LabelBoard33.Size = New System.Drawing.Size(40, 16)
        LabelBoard33.TabIndex = 296
        LabelBoard33.Text = "Bd"
        LabelBoard33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMatch33
        '
        LabelMatch33.BackColor = System.Drawing.Color.White
        LabelMatch33.Location = New System.Drawing.Point(648, 256)
        LabelMatch33.Name = "LabelMatch33"
        LabelMatch33.Size = New System.Drawing.Size(40, 16)
        LabelMatch33.TabIndex = 295
        LabelMatch33.Text = "Details"
        LabelMatch33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFinish34
        '
        LabelFinish34.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelFinish34.Location = New System.Drawing.Point(688, 448)
        LabelFinish34.Name = "LabelFinish34"
        LabelFinish34.Size = New System.Drawing.Size(48, 16)
        LabelFinish34.TabIndex = 302
        LabelFinish34.Text = "Finish"
        LabelFinish34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime34
        '
        LabelTime34.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelTime34.Location = New System.Drawing.Point(688, 432)
        LabelTime34.Name = "LabelTime34"
        LabelTime34.Size = New System.Drawing.Size(48, 16)
        LabelTime34.TabIndex = 301
        LabelTime34.Text = "Start"
        LabelTime34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoard34
        '
        LabelBoard34.Location = New System.Drawing.Point(640, 448)
        LabelBoard34.Name = "LabelBoard34"
        LabelBoard34.Size = New System.Drawing.Size(40, 16)
        LabelBoard34.TabIndex = 300
        LabelBoard34.Text = "Bd"
        LabelBoard34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMatch34
        '
        LabelMatch34.BackColor = System.Drawing.Color.White
        LabelMatch34.Location = New System.Drawing.Point(648, 432)
        LabelMatch34.Name = "LabelMatch34"
        LabelMatch34.Size = New System.Drawing.Size(40, 16)
        LabelMatch34.TabIndex = 299
        LabelMatch34.Text = "Details"
        LabelMatch34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFinish35
        '
        LabelFinish35.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelFinish35.Location = New System.Drawing.Point(688, 624)
        LabelFinish35.Name = "LabelFinish35"
        LabelFinish35.Size = New System.Drawing.Size(48, 16)
        LabelFinish35.TabIndex = 306
        LabelFinish35.Text = "Finish"
        LabelFinish35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime35
        '
        LabelTime35.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelTime35.Location = New System.Drawing.Point(688, 608)
        LabelTime35.Name = "LabelTime35"
        LabelTime35.Size = New System.Drawing.Size(48, 16)
        LabelTime35.TabIndex = 305
        LabelTime35.Text = "Start"
        LabelTime35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoard35
        '
        LabelBoard35.Location = New System.Drawing.Point(640, 624)
        LabelBoard35.Name = "LabelBoard35"
        LabelBoard35.Size = New System.Drawing.Size(40, 16)
        LabelBoard35.TabIndex = 304
        LabelBoard35.Text = "Bd"
        LabelBoard35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMatch35
        '
        LabelMatch35.BackColor = System.Drawing.Color.White
        LabelMatch35.Location = New System.Drawing.Point(648, 608)
        LabelMatch35.Name = "LabelMatch35"
        LabelMatch35.Size = New System.Drawing.Size(40, 16)
        LabelMatch35.TabIndex = 303
        LabelMatch35.Text = "Details"
        LabelMatch35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Label41.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label41.ForeColor = System.Drawing.Color.Black
        Label41.Location = New System.Drawing.Point(520, 96)
        Label41.Name = "Label41"
        Label41.Size = New System.Drawing.Size(100, 16)
        Label41.TabIndex = 307
        Label41.Text = "Label41"
        Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label42.ForeColor = System.Drawing.Color.Black
        Label42.Location = New System.Drawing.Point(520, 160)
        Label42.Name = "Label42"
        Label42.Size = New System.Drawing.Size(100, 16)
        Label42.TabIndex = 308
        Label42.Text = "Label42"
        Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Label43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label43.ForeColor = System.Drawing.Color.Black
        Label43.Location = New System.Drawing.Point(520, 272)
        Label43.Name = "Label43"
        Label43.Size = New System.Drawing.Size(100, 16)
        Label43.TabIndex = 309
        Label43.Text = "Label43"
        Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label44
        '
        Label44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label44.ForeColor = System.Drawing.Color.Black
        Label44.Location = New System.Drawing.Point(520, 344)
        Label44.Name = "Label44"
        Label44.Size = New System.Drawing.Size(100, 16)
        Label44.TabIndex = 310
        Label44.Text = "Label44"
        Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label45
        '
        Label45.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label45.ForeColor = System.Drawing.Color.Black
        Label45.Location = New System.Drawing.Point(520, 448)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(100, 16)
        Label45.TabIndex = 311
        Label45.Text = "Label45"
        Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label46
        '
        Label46.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label46.ForeColor = System.Drawing.Color.Black
        Label46.Location = New System.Drawing.Point(520, 520)
        Label46.Name = "Label46"
        Label46.Size = New System.Drawing.Size(100, 16)
        Label46.TabIndex = 312
        Label46.Text = "Label46"
        Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label47
        '
        Label47.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label47.ForeColor = System.Drawing.Color.Black
        Label47.Location = New System.Drawing.Point(520, 624)
        Label47.Name = "Label47"
        Label47.Size = New System.Drawing.Size(100, 16)
        Label47.TabIndex = 313
        Label47.Text = "Label47"
        Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label48
        '
        Label48.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Label48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label48.ForeColor = System.Drawing.Color.Black
        Label48.Location = New System.Drawing.Point(520, 688)
        Label48.Name = "Label48"
        Label48.Size = New System.Drawing.Size(100, 16)
        Label48.TabIndex = 314
        Label48.Text = "Label48"
        Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label49
        '
        Label49.BackColor = System.Drawing.Color.Yellow
        Label49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label49.ForeColor = System.Drawing.Color.Black
        Label49.Location = New System.Drawing.Point(416, 128)
        Label49.Name = "Label49"
        Label49.Size = New System.Drawing.Size(100, 16)
        Label49.TabIndex = 315
        Label49.Text = "Label49"
        Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelFinish36
        '
        LabelFinish36.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelFinish36.Location = New System.Drawing.Point(584, 136)
        LabelFinish36.Name = "LabelFinish36"
        LabelFinish36.Size = New System.Drawing.Size(48, 16)
        LabelFinish36.TabIndex = 319
        LabelFinish36.Text = "Finish"
        LabelFinish36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime36
        '
        LabelTime36.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelTime36.Location = New System.Drawing.Point(584, 120)
        LabelTime36.Name = "LabelTime36"
        LabelTime36.Size = New System.Drawing.Size(48, 16)
        LabelTime36.TabIndex = 318
        LabelTime36.Text = "Start"
        LabelTime36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoard36
        '
        LabelBoard36.Location = New System.Drawing.Point(536, 136)
        LabelBoard36.Name = "LabelBoard36"
        LabelBoard36.Size = New System.Drawing.Size(40, 16)
        LabelBoard36.TabIndex = 317
        LabelBoard36.Text = "Bd"
        LabelBoard36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMatch36
        '
        LabelMatch36.BackColor = System.Drawing.Color.White
        LabelMatch36.Location = New System.Drawing.Point(544, 120)
        LabelMatch36.Name = "LabelMatch36"
        LabelMatch36.Size = New System.Drawing.Size(40, 16)
        LabelMatch36.TabIndex = 316
        LabelMatch36.Text = "Details"
    End Sub

End Class
