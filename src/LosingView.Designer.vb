Partial Class LosingView
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabelMatch25 As System.Windows.Forms.Label
    Friend WithEvents LabelFinish26 As System.Windows.Forms.Label
    Friend WithEvents LabelTime26 As System.Windows.Forms.Label
    Friend WithEvents LabelBoard26 As System.Windows.Forms.Label
    Friend WithEvents LabelMatch26 As System.Windows.Forms.Label
    Friend WithEvents LabelFinish27 As System.Windows.Forms.Label
    Friend WithEvents LabelTime27 As System.Windows.Forms.Label
    Friend WithEvents LabelMatch27 As System.Windows.Forms.Label
    Friend WithEvents LabelFinish28 As System.Windows.Forms.Label
    Friend WithEvents LabelTime28 As System.Windows.Forms.Label
    Friend WithEvents LabelBoard28 As System.Windows.Forms.Label
    Friend WithEvents LabelMatch28 As System.Windows.Forms.Label
    Friend WithEvents LabelFinish29 As System.Windows.Forms.Label
    Friend WithEvents LabelTime29 As System.Windows.Forms.Label
    Friend WithEvents LabelBoard29 As System.Windows.Forms.Label
    Friend WithEvents LabelMatch29 As System.Windows.Forms.Label
    Friend WithEvents LabelFinish30 As System.Windows.Forms.Label
    Friend WithEvents LabelTime30 As System.Windows.Forms.Label
    Friend WithEvents LabelBoard30 As System.Windows.Forms.Label
    Friend WithEvents LabelMatch30 As System.Windows.Forms.Label
    Friend WithEvents LabelFinish16 As System.Windows.Forms.Label
    Friend WithEvents LabelTime16 As System.Windows.Forms.Label
    Friend WithEvents LabelBoard16 As System.Windows.Forms.Label
    Friend WithEvents LabelMatch16 As System.Windows.Forms.Label
    Friend WithEvents LabelFinish31 As System.Windows.Forms.Label
    Friend WithEvents LabelTime31 As System.Windows.Forms.Label
    Friend WithEvents LabelBoard31 As System.Windows.Forms.Label
    Friend WithEvents LabelMatch31 As System.Windows.Forms.Label
    Friend WithEvents LabelFinish17 As System.Windows.Forms.Label
    Friend WithEvents LabelTime17 As System.Windows.Forms.Label
    Friend WithEvents LabelBoard17 As System.Windows.Forms.Label
    Friend WithEvents LabelMatch17 As System.Windows.Forms.Label
    Friend WithEvents LabelTime18 As System.Windows.Forms.Label
    Friend WithEvents LabelBoard18 As System.Windows.Forms.Label
    Friend WithEvents LabelMatch18 As System.Windows.Forms.Label
    Friend WithEvents LabelFinish19 As System.Windows.Forms.Label
    Friend WithEvents LabelTime19 As System.Windows.Forms.Label
    Friend WithEvents LabelBoard19 As System.Windows.Forms.Label
    Friend WithEvents LabelMatch19 As System.Windows.Forms.Label
    Friend WithEvents LabelFinish20 As System.Windows.Forms.Label
    Friend WithEvents LabelTime20 As System.Windows.Forms.Label
    Friend WithEvents LabelBoard20 As System.Windows.Forms.Label
    Friend WithEvents LabelMatch20 As System.Windows.Forms.Label
    Friend WithEvents LabelFinish21 As System.Windows.Forms.Label
    Friend WithEvents LabelTime21 As System.Windows.Forms.Label
    Friend WithEvents LabelBoard21 As System.Windows.Forms.Label
    Friend WithEvents LabelMatch21 As System.Windows.Forms.Label
    Friend WithEvents LabelFinish22 As System.Windows.Forms.Label
    Friend WithEvents LabelTime22 As System.Windows.Forms.Label
    Friend WithEvents LabelBoard22 As System.Windows.Forms.Label
    Friend WithEvents LabelMatch22 As System.Windows.Forms.Label
    Friend WithEvents LabelFinish23 As System.Windows.Forms.Label

End Class
