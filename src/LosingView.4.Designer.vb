Partial Class LosingView
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelFinish24 = New System.Windows.Forms.Label
        Me.LabelTime24 = New System.Windows.Forms.Label
        Me.LabelBoard24 = New System.Windows.Forms.Label
        Me.LabelMatch24 = New System.Windows.Forms.Label
        Me.LabelFinish25 = New System.Windows.Forms.Label
        Me.LabelTime25 = New System.Windows.Forms.Label
        Me.LabelBoard25 = New System.Windows.Forms.Label
        Me.LabelMatch25 = New System.Windows.Forms.Label
        Me.LabelFinish26 = New System.Windows.Forms.Label
        Me.LabelTime26 = New System.Windows.Forms.Label
        Me.LabelBoard26 = New System.Windows.Forms.Label
        Me.LabelMatch26 = New System.Windows.Forms.Label
        Me.LabelFinish27 = New System.Windows.Forms.Label
        Me.LabelTime27 = New System.Windows.Forms.Label
        Me.LabelBoard27 = New System.Windows.Forms.Label
        Me.LabelMatch27 = New System.Windows.Forms.Label
        Me.LabelFinish28 = New System.Windows.Forms.Label
        Me.LabelTime28 = New System.Windows.Forms.Label
        Me.LabelBoard28 = New System.Windows.Forms.Label
        Me.LabelMatch28 = New System.Windows.Forms.Label
        Me.LabelFinish29 = New System.Windows.Forms.Label
        Me.LabelTime29 = New System.Windows.Forms.Label
        Me.LabelBoard29 = New System.Windows.Forms.Label
        Me.LabelMatch29 = New System.Windows.Forms.Label
        Me.LabelFinish30 = New System.Windows.Forms.Label
        Me.LabelTime30 = New System.Windows.Forms.Label
        Me.LabelBoard30 = New System.Windows.Forms.Label
        Me.LabelMatch30 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.LabelFinish16 = New System.Windows.Forms.Label
        Me.LabelTime16 = New System.Windows.Forms.Label
        Me.LabelBoard16 = New System.Windows.Forms.Label
        Me.LabelMatch16 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.LabelFinish31 = New System.Windows.Forms.Label
        Me.LabelTime31 = New System.Windows.Forms.Label
        Me.LabelBoard31 = New System.Windows.Forms.Label
        Me.LabelMatch31 = New System.Windows.Forms.Label
        Me.LabelFinish17 = New System.Windows.Forms.Label
        Me.LabelTime17 = New System.Windows.Forms.Label
        Me.LabelBoard17 = New System.Windows.Forms.Label
        Me.LabelMatch17 = New System.Windows.Forms.Label
        Me.LabelFinish18 = New System.Windows.Forms.Label
        Me.LabelTime18 = New System.Windows.Forms.Label
        Me.LabelBoard18 = New System.Windows.Forms.Label
        Me.LabelMatch18 = New System.Windows.Forms.Label
        Me.LabelFinish19 = New System.Windows.Forms.Label
        Me.LabelTime19 = New System.Windows.Forms.Label
        Me.LabelBoard19 = New System.Windows.Forms.Label
        Me.LabelMatch19 = New System.Windows.Forms.Label
        Me.LabelFinish20 = New System.Windows.Forms.Label
        Me.LabelTime20 = New System.Windows.Forms.Label
        Me.LabelBoard20 = New System.Windows.Forms.Label
        Me.LabelMatch20 = New System.Windows.Forms.Label
        Me.LabelFinish21 = New System.Windows.Forms.Label
        Me.LabelTime21 = New System.Windows.Forms.Label
        Me.LabelBoard21 = New System.Windows.Forms.Label
        Me.LabelMatch21 = New System.Windows.Forms.Label
        Me.LabelFinish22 = New System.Windows.Forms.Label
        Me.LabelTime22 = New System.Windows.Forms.Label
        Me.LabelBoard22 = New System.Windows.Forms.Label
        Me.LabelMatch22 = New System.Windows.Forms.Label
        Me.LabelFinish23 = New System.Windows.Forms.Label
        Me.LabelTime23 = New System.Windows.Forms.Label
        Me.LabelBoard23 = New System.Windows.Forms.Label
        Me.LabelMatch23 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.LabelFinish32 = New System.Windows.Forms.Label
        Me.LabelTime32 = New System.Windows.Forms.Label
        Me.LabelBoard32 = New System.Windows.Forms.Label
        Me.LabelMatch32 = New System.Windows.Forms.Label
        Me.LabelFinish33 = New System.Windows.Forms.Label
        Me.LabelTime33 = New System.Windows.Forms.Label
        Me.LabelBoard33 = New System.Windows.Forms.Label
        Me.LabelMatch33 = New System.Windows.Forms.Label
        Me.LabelFinish34 = New System.Windows.Forms.Label
        Me.LabelTime34 = New System.Windows.Forms.Label
        Me.LabelBoard34 = New System.Windows.Forms.Label
        Me.LabelMatch34 = New System.Windows.Forms.Label
        Me.LabelFinish35 = New System.Windows.Forms.Label
        Me.LabelTime35 = New System.Windows.Forms.Label
        Me.LabelBoard35 = New System.Windows.Forms.Label
        Me.LabelMatch35 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.LabelFinish36 = New System.Windows.Forms.Label
        Me.LabelTime36 = New System.Windows.Forms.Label
        Me.LabelBoard36 = New System.Windows.Forms.Label
        Me.LabelMatch36 = New System.Windows.Forms.Label
        Me.LabelFinish37 = New System.Windows.Forms.Label
        Me.LabelTime37 = New System.Windows.Forms.Label
        Me.LabelBoard37 = New System.Windows.Forms.Label
        Me.LabelMatch37 = New System.Windows.Forms.Label
        Me.LabelFinish38 = New System.Windows.Forms.Label
        Me.LabelTime38 = New System.Windows.Forms.Label
        Me.LabelBoard38 = New System.Windows.Forms.Label
        Me.LabelMatch38 = New System.Windows.Forms.Label
        Me.LabelFinish39 = New System.Windows.Forms.Label
        Me.LabelTime39 = New System.Windows.Forms.Label
        Me.LabelBoard39 = New System.Windows.Forms.Label
        Me.LabelMatch39 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.LabelFinish41 = New System.Windows.Forms.Label
        Me.LabelTime41 = New System.Windows.Forms.Label
        Me.LabelBoard41 = New System.Windows.Forms.Label
        Me.LabelMatch41 = New System.Windows.Forms.Label
        Me.LabelFinish40 = New System.Windows.Forms.Label
        Me.LabelTime40 = New System.Windows.Forms.Label
        Me.LabelBoard40 = New System.Windows.Forms.Label
        Me.LabelMatch40 = New System.Windows.Forms.Label
        Me.LabelFinish42 = New System.Windows.Forms.Label
        Me.LabelTime42 = New System.Windows.Forms.Label
        Me.LabelBoard42 = New System.Windows.Forms.Label
        Me.LabelMatch42 = New System.Windows.Forms.Label
        Me.LabelFinish45 = New System.Windows.Forms.Label
        Me.LabelTime45 = New System.Windows.Forms.Label
        Me.LabelBoard45 = New System.Windows.Forms.Label
        Me.LabelMatch45 = New System.Windows.Forms.Label
        Me.LabelFinish44 = New System.Windows.Forms.Label
        Me.LabelTime44 = New System.Windows.Forms.Label
        Me.LabelBoard44 = New System.Windows.Forms.Label
        Me.LabelMatch44 = New System.Windows.Forms.Label
        Me.LabelFinish43 = New System.Windows.Forms.Label
        Me.LabelTime43 = New System.Windows.Forms.Label
        Me.LabelBoard43 = New System.Windows.Forms.Label
        Me.LabelMatch43 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.LabelArrow2 = New System.Windows.Forms.Label
        Me.LabelArrow1 = New System.Windows.Forms.Label
        Me.LabelView2 = New System.Windows.Forms.Label
        Me.LabelView1 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.LabelFinish47 = New System.Windows.Forms.Label
        Me.LabelTime47 = New System.Windows.Forms.Label
        Me.LabelBoard47 = New System.Windows.Forms.Label
        Me.LabelMatch47 = New System.Windows.Forms.Label
        Me.LabelFinish46 = New System.Windows.Forms.Label
        Me.LabelTime46 = New System.Windows.Forms.Label
        Me.LabelBoard46 = New System.Windows.Forms.Label
        Me.LabelMatch46 = New System.Windows.Forms.Label
        Me.LabelLastMatch = New System.Windows.Forms.Label
        Me.LabelFinalView = New System.Windows.Forms.Label
        Me.ButtonFreeBoards = New System.Windows.Forms.Button
        Me.LabelGame16 = New System.Windows.Forms.Label
        Me.LabelGame17 = New System.Windows.Forms.Label
        Me.LabelGame18 = New System.Windows.Forms.Label
        Me.LabelGame19 = New System.Windows.Forms.Label
        Me.LabelGame20 = New System.Windows.Forms.Label
        Me.LabelGame21 = New System.Windows.Forms.Label
        Me.LabelGame22 = New System.Windows.Forms.Label
        Me.LabelGame23 = New System.Windows.Forms.Label
        Me.LabelGame24 = New System.Windows.Forms.Label
        Me.LabelGame25 = New System.Windows.Forms.Label
        Me.LabelGame26 = New System.Windows.Forms.Label
        Me.LabelGame27 = New System.Windows.Forms.Label
        Me.LabelGame28 = New System.Windows.Forms.Label
        Me.LabelGame29 = New System.Windows.Forms.Label
        Me.LabelGame30 = New System.Windows.Forms.Label
        Me.LabelGame31 = New System.Windows.Forms.Label
        Me.LabelGame35 = New System.Windows.Forms.Label
        Me.LabelGame34 = New System.Windows.Forms.Label
        Me.LabelGame33 = New System.Windows.Forms.Label
        Me.LabelGame32 = New System.Windows.Forms.Label
        Me.LabelGame36 = New System.Windows.Forms.Label
        Me.LabelGame37 = New System.Windows.Forms.Label
        Me.LabelGame38 = New System.Windows.Forms.Label
        Me.LabelGame39 = New System.Windows.Forms.Label
        Me.LabelGame41 = New System.Windows.Forms.Label
        Me.LabelGame47 = New System.Windows.Forms.Label
        Me.LabelGame43 = New System.Windows.Forms.Label
        Me.LabelGame46 = New System.Windows.Forms.Label
        Me.LabelGame44 = New System.Windows.Forms.Label
        Me.LabelGame40 = New System.Windows.Forms.Label
        Me.LabelGame42 = New System.Windows.Forms.Label
        Me.LabelGame45 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.LabelYoureViewingTop = New System.Windows.Forms.Label
        Me.LabelYoureViewingBottom = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'LabelFinish24
        '
        Me.LabelFinish24.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFinish24.Location = New System.Drawing.Point(800, 56)
        Me.LabelFinish24.Name = "LabelFinish24"
        Me.LabelFinish24.Size = New System.Drawing.Size(48, 16)
        Me.LabelFinish24.TabIndex = 176
        Me.LabelFinish24.Text = "Finish"
        Me.LabelFinish24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime24
        '
        Me.LabelTime24.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTime24.Location = New System.Drawing.Point(800, 40)
        Me.LabelTime24.Name = "LabelTime24"
        Me.LabelTime24.Size = New System.Drawing.Size(48, 16)
        Me.LabelTime24.TabIndex = 175
        Me.LabelTime24.Text = "Start"
        Me.LabelTime24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoard24
        '
        Me.LabelBoard24.Location = New System.Drawing.Point(752, 56)
        Me.LabelBoard24.Name = "LabelBoard24"
        Me.LabelBoard24.Size = New System.Drawing.Size(40, 16)
        Me.LabelBoard24.TabIndex = 174
        Me.LabelBoard24.Text = "Bd"
        Me.LabelBoard24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMatch24
        '
        Me.LabelMatch24.BackColor = System.Drawing.Color.White
        Me.LabelMatch24.Location = New System.Drawing.Point(760, 40)
        Me.LabelMatch24.Name = "LabelMatch24"
        Me.LabelMatch24.Size = New System.Drawing.Size(40, 16)
        Me.LabelMatch24.TabIndex = 173
        Me.LabelMatch24.Text = "Details"
        Me.LabelMatch24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFinish25
        '
        Me.LabelFinish25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFinish25.Location = New System.Drawing.Point(800, 144)
        Me.LabelFinish25.Name = "LabelFinish25"
        Me.LabelFinish25.Size = New System.Drawing.Size(48, 16)
        Me.LabelFinish25.TabIndex = 180
        Me.LabelFinish25.Text = "Finish"
        Me.LabelFinish25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime25
        '
        Me.LabelTime25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTime25.Location = New System.Drawing.Point(800, 128)
        Me.LabelTime25.Name = "LabelTime25"
        Me.LabelTime25.Size = New System.Drawing.Size(48, 16)
        Me.LabelTime25.TabIndex = 179
        Me.LabelTime25.Text = "Start"
        Me.LabelTime25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoard25
        '
        Me.LabelBoard25.Location = New System.Drawing.Point(752, 144)
        Me.LabelBoard25.Name = "LabelBoard25"
        Me.LabelBoard25.Size = New System.Drawing.Size(40, 16)
        Me.LabelBoard25.TabIndex = 178
        Me.LabelBoard25.Text = "Bd"
        Me.LabelBoard25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMatch25
        '
        Me.LabelMatch25.BackColor = System.Drawing.Color.White
        Me.LabelMatch25.Location = New System.Drawing.Point(760, 128)
        Me.LabelMatch25.Name = "LabelMatch25"
        Me.LabelMatch25.Size = New System.Drawing.Size(40, 16)
        Me.LabelMatch25.TabIndex = 177
        Me.LabelMatch25.Text = "Details"
        Me.LabelMatch25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFinish26
        '
        Me.LabelFinish26.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFinish26.Location = New System.Drawing.Point(800, 232)
        Me.LabelFinish26.Name = "LabelFinish26"
        Me.LabelFinish26.Size = New System.Drawing.Size(48, 16)
        Me.LabelFinish26.TabIndex = 184
        Me.LabelFinish26.Text = "Finish"
        Me.LabelFinish26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime26
        '
        Me.LabelTime26.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTime26.Location = New System.Drawing.Point(800, 216)
        Me.LabelTime26.Name = "LabelTime26"
        Me.LabelTime26.Size = New System.Drawing.Size(48, 16)
        Me.LabelTime26.TabIndex = 183
        Me.LabelTime26.Text = "Start"
        Me.LabelTime26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoard26
        '
        Me.LabelBoard26.Location = New System.Drawing.Point(752, 232)
        Me.LabelBoard26.Name = "LabelBoard26"
        Me.LabelBoard26.Size = New System.Drawing.Size(40, 16)
        Me.LabelBoard26.TabIndex = 182
        Me.LabelBoard26.Text = "Bd"
        Me.LabelBoard26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMatch26
        '
        Me.LabelMatch26.BackColor = System.Drawing.Color.White
        Me.LabelMatch26.Location = New System.Drawing.Point(760, 216)
        Me.LabelMatch26.Name = "LabelMatch26"
        Me.LabelMatch26.Size = New System.Drawing.Size(40, 16)
        Me.LabelMatch26.TabIndex = 181
        Me.LabelMatch26.Text = "Details"
        Me.LabelMatch26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFinish27
        '
        Me.LabelFinish27.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFinish27.Location = New System.Drawing.Point(800, 320)
        Me.LabelFinish27.Name = "LabelFinish27"
        Me.LabelFinish27.Size = New System.Drawing.Size(48, 16)
        Me.LabelFinish27.TabIndex = 188
        Me.LabelFinish27.Text = "Finish"
        Me.LabelFinish27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime27
        '
        Me.LabelTime27.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTime27.Location = New System.Drawing.Point(800, 304)
        Me.LabelTime27.Name = "LabelTime27"
        Me.LabelTime27.Size = New System.Drawing.Size(48, 16)
        Me.LabelTime27.TabIndex = 187
        Me.LabelTime27.Text = "Start"
        Me.LabelTime27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoard27
        '
        Me.LabelBoard27.Location = New System.Drawing.Point(744, 320)
        Me.LabelBoard27.Name = "LabelBoard27"
        Me.LabelBoard27.Size = New System.Drawing.Size(48, 16)
        Me.LabelBoard27.TabIndex = 186
        Me.LabelBoard27.Text = "Bd"
        Me.LabelBoard27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMatch27
        '
        Me.LabelMatch27.BackColor = System.Drawing.Color.White
        Me.LabelMatch27.Location = New System.Drawing.Point(760, 304)
        Me.LabelMatch27.Name = "LabelMatch27"
        Me.LabelMatch27.Size = New System.Drawing.Size(40, 16)
        Me.LabelMatch27.TabIndex = 185
        Me.LabelMatch27.Text = "Details"
        Me.LabelMatch27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFinish28
        '
        Me.LabelFinish28.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFinish28.Location = New System.Drawing.Point(800, 408)
        Me.LabelFinish28.Name = "LabelFinish28"
        Me.LabelFinish28.Size = New System.Drawing.Size(48, 16)
        Me.LabelFinish28.TabIndex = 192
        Me.LabelFinish28.Text = "Finish"
        Me.LabelFinish28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime28
        '
        Me.LabelTime28.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTime28.Location = New System.Drawing.Point(800, 392)
        Me.LabelTime28.Name = "LabelTime28"
        Me.LabelTime28.Size = New System.Drawing.Size(48, 16)
        Me.LabelTime28.TabIndex = 191
        Me.LabelTime28.Text = "Start"
        Me.LabelTime28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoard28
        '
        Me.LabelBoard28.Location = New System.Drawing.Point(752, 408)
        Me.LabelBoard28.Name = "LabelBoard28"
        Me.LabelBoard28.Size = New System.Drawing.Size(40, 16)
        Me.LabelBoard28.TabIndex = 190
        Me.LabelBoard28.Text = "Bd"
        Me.LabelBoard28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMatch28
        '
        Me.LabelMatch28.BackColor = System.Drawing.Color.White
        Me.LabelMatch28.Location = New System.Drawing.Point(760, 392)
        Me.LabelMatch28.Name = "LabelMatch28"
        Me.LabelMatch28.Size = New System.Drawing.Size(40, 16)
        Me.LabelMatch28.TabIndex = 189
        Me.LabelMatch28.Text = "Details"
        Me.LabelMatch28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFinish29
        '
        Me.LabelFinish29.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFinish29.Location = New System.Drawing.Point(800, 496)
        Me.LabelFinish29.Name = "LabelFinish29"
        Me.LabelFinish29.Size = New System.Drawing.Size(48, 16)
        Me.LabelFinish29.TabIndex = 196
        Me.LabelFinish29.Text = "Finish"
        Me.LabelFinish29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime29
        '
        Me.LabelTime29.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTime29.Location = New System.Drawing.Point(800, 480)
        Me.LabelTime29.Name = "LabelTime29"
        Me.LabelTime29.Size = New System.Drawing.Size(48, 16)
        Me.LabelTime29.TabIndex = 195
        Me.LabelTime29.Text = "Start"
        Me.LabelTime29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoard29
        '
        Me.LabelBoard29.Location = New System.Drawing.Point(752, 496)
        Me.LabelBoard29.Name = "LabelBoard29"
        Me.LabelBoard29.Size = New System.Drawing.Size(40, 16)
        Me.LabelBoard29.TabIndex = 194
        Me.LabelBoard29.Text = "Bd"
        Me.LabelBoard29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMatch29
        '
        Me.LabelMatch29.BackColor = System.Drawing.Color.White
        Me.LabelMatch29.Location = New System.Drawing.Point(760, 480)
        Me.LabelMatch29.Name = "LabelMatch29"
        Me.LabelMatch29.Size = New System.Drawing.Size(40, 16)
        Me.LabelMatch29.TabIndex = 193
        Me.LabelMatch29.Text = "Details"
        Me.LabelMatch29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelFinish30
        '
        Me.LabelFinish30.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFinish30.Location = New System.Drawing.Point(800, 584)
        Me.LabelFinish30.Name = "LabelFinish30"
        Me.LabelFinish30.Size = New System.Drawing.Size(48, 16)
        Me.LabelFinish30.TabIndex = 214
        Me.LabelFinish30.Text = "Finish"
        Me.LabelFinish30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime30
        '
        Me.LabelTime30.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTime30.Location = New System.Drawing.Point(800, 568)
        Me.LabelTime30.Name = "LabelTime30"
        Me.LabelTime30.Size = New System.Drawing.Size(48, 16)
        Me.LabelTime30.TabIndex = 213
        Me.LabelTime30.Text = "Start"
        Me.LabelTime30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoard30
        '
        Me.LabelBoard30.Location = New System.Drawing.Point(752, 584)
        Me.LabelBoard30.Name = "LabelBoard30"
        Me.LabelBoard30.Size = New System.Drawing.Size(40, 16)
        Me.LabelBoard30.TabIndex = 212
        Me.LabelBoard30.Text = "Bd"
        Me.LabelBoard30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMatch30
        '
        Me.LabelMatch30.BackColor = System.Drawing.Color.White
        Me.LabelMatch30.Location = New System.Drawing.Point(760, 568)
        Me.LabelMatch30.Name = "LabelMatch30"
        Me.LabelMatch30.Size = New System.Drawing.Size(40, 16)
        Me.LabelMatch30.TabIndex = 211
        Me.LabelMatch30.Text = "Details"
        Me.LabelMatch30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Yellow
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(848, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 16)
        Me.Label1.TabIndex = 215
        Me.Label1.Text = "Label1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Yellow
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(848, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 16)
        Me.Label2.TabIndex = 216
        Me.Label2.Text = "Label2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Yellow
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(736, 24)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(100, 16)
        Me.Label17.TabIndex = 217
        Me.Label17.Text = "Label17"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Yellow
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(736, 72)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(100, 16)
        Me.Label18.TabIndex = 218
        Me.Label18.Text = "Label18"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelFinish16
        '
        Me.LabelFinish16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFinish16.Location = New System.Drawing.Point(960, 56)
        Me.LabelFinish16.Name = "LabelFinish16"
        Me.LabelFinish16.Size = New System.Drawing.Size(56, 16)
        Me.LabelFinish16.TabIndex = 222
        Me.LabelFinish16.Text = "Finish"
        Me.LabelFinish16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelTime16
        '
        Me.LabelTime16.Location = New System.Drawing.Point(952, 40)
        Me.LabelTime16.Name = "LabelTime16"
        Me.LabelTime16.Size = New System.Drawing.Size(72, 16)
        Me.LabelTime16.TabIndex = 221
        Me.LabelTime16.Text = "Start"
        Me.LabelTime16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelBoard16
        '
        Me.LabelBoard16.Location = New System.Drawing.Point(960, 24)
        Me.LabelBoard16.Name = "LabelBoard16"
        Me.LabelBoard16.Size = New System.Drawing.Size(56, 16)
        Me.LabelBoard16.TabIndex = 220
        Me.LabelBoard16.Text = "Bd"
        Me.LabelBoard16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelMatch16
        '
        Me.LabelMatch16.BackColor = System.Drawing.Color.White
        Me.LabelMatch16.Location = New System.Drawing.Point(952, 8)
        Me.LabelMatch16.Name = "LabelMatch16"
        Me.LabelMatch16.Size = New System.Drawing.Size(40, 16)
        Me.LabelMatch16.TabIndex = 219
        Me.LabelMatch16.Text = "Details"
        Me.LabelMatch16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(848, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 16)
        Me.Label3.TabIndex = 223
        Me.Label3.Text = "Label3"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(848, 128)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 16)
        Me.Label4.TabIndex = 224
        Me.Label4.Text = "Label4"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(736, 112)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(100, 16)
        Me.Label19.TabIndex = 225
        Me.Label19.Text = "Label19"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(736, 160)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(100, 16)
        Me.Label20.TabIndex = 226
        Me.Label20.Text = "Label20"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Yellow
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(848, 184)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 16)
        Me.Label5.TabIndex = 227
        Me.Label5.Text = "Label5"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Yellow
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(736, 200)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(100, 16)
        Me.Label21.TabIndex = 228
        Me.Label21.Text = "Label21"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Yellow
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(848, 216)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 16)
        Me.Label6.TabIndex = 229
        Me.Label6.Text = "Label6"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Yellow
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(736, 248)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(100, 16)
        Me.Label22.TabIndex = 230
        Me.Label22.Text = "Label22"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(848, 272)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 16)
        Me.Label7.TabIndex = 231
        Me.Label7.Text = "Label7"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(736, 288)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(100, 16)
        Me.Label23.TabIndex = 232
        Me.Label23.Text = "Label23"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(848, 304)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 16)
        Me.Label8.TabIndex = 233
        Me.Label8.Text = "Label8"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(736, 336)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(100, 16)
        Me.Label24.TabIndex = 234
        Me.Label24.Text = "Label24"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Yellow
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(848, 360)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 16)
        Me.Label9.TabIndex = 235
        Me.Label9.Text = "Label9"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Yellow
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(848, 392)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 16)
        Me.Label10.TabIndex = 236
        Me.Label10.Text = "Label10"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Yellow
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(736, 376)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(100, 16)
        Me.Label25.TabIndex = 237
        Me.Label25.Text = "Label25"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Yellow
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(736, 424)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(100, 16)
        Me.Label26.TabIndex = 238
        Me.Label26.Text = "Label26"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(848, 448)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 16)
        Me.Label11.TabIndex = 239
        Me.Label11.Text = "Label11"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(848, 480)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 16)
        Me.Label12.TabIndex = 240
        Me.Label12.Text = "Label12"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(736, 464)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(100, 16)
        Me.Label27.TabIndex = 241
        Me.Label27.Text = "Label27"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(736, 512)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(100, 16)
        Me.Label28.TabIndex = 242
        Me.Label28.Text = "Label28"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Yellow
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
End Class
