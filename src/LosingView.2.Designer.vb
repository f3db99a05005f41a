Partial Class LosingView
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabelTime23 As System.Windows.Forms.Label

    Friend WithEvents LabelBoard23 As System.Windows.Forms.Label

    Friend WithEvents LabelMatch23 As System.Windows.Forms.Label

    Friend WithEvents LabelFinish32 As System.Windows.Forms.Label

    Friend WithEvents LabelTime32 As System.Windows.Forms.Label

    Friend WithEvents LabelBoard32 As System.Windows.Forms.Label

    Friend WithEvents LabelMatch32 As System.Windows.Forms.Label

    Friend WithEvents LabelFinish33 As System.Windows.Forms.Label

    Friend WithEvents LabelTime33 As System.Windows.Forms.Label

    Friend WithEvents LabelBoard33 As System.Windows.Forms.Label

    Friend WithEvents LabelMatch33 As System.Windows.Forms.Label

    Friend WithEvents LabelFinish34 As System.Windows.Forms.Label

    Friend WithEvents LabelTime34 As System.Windows.Forms.Label

    Friend WithEvents LabelBoard34 As System.Windows.Forms.Label

    Friend WithEvents LabelMatch34 As System.Windows.Forms.Label

    Friend WithEvents LabelFinish35 As System.Windows.Forms.Label

    Friend WithEvents LabelTime35 As System.Windows.Forms.Label

    Friend WithEvents LabelBoard35 As System.Windows.Forms.Label

    Friend WithEvents LabelMatch35 As System.Windows.Forms.Label

    Friend WithEvents LabelFinish36 As System.Windows.Forms.Label

    Friend WithEvents LabelTime36 As System.Windows.Forms.Label

    Friend WithEvents LabelBoard36 As System.Windows.Forms.Label

    Friend WithEvents LabelMatch36 As System.Windows.Forms.Label

    Friend WithEvents LabelFinish37 As System.Windows.Forms.Label

    Friend WithEvents LabelTime37 As System.Windows.Forms.Label

    Friend WithEvents LabelBoard37 As System.Windows.Forms.Label

    Friend WithEvents LabelMatch37 As System.Windows.Forms.Label

    Friend WithEvents LabelFinish38 As System.Windows.Forms.Label

    Friend WithEvents LabelTime38 As System.Windows.Forms.Label

    Friend WithEvents LabelBoard38 As System.Windows.Forms.Label

    Friend WithEvents LabelMatch38 As System.Windows.Forms.Label

    Friend WithEvents LabelFinish39 As System.Windows.Forms.Label

    Friend WithEvents LabelTime39 As System.Windows.Forms.Label

    Friend WithEvents LabelBoard39 As System.Windows.Forms.Label

    Friend WithEvents LabelMatch39 As System.Windows.Forms.Label

    Friend WithEvents LabelFinish41 As System.Windows.Forms.Label

    Friend WithEvents LabelTime41 As System.Windows.Forms.Label

    Friend WithEvents LabelBoard41 As System.Windows.Forms.Label

    Friend WithEvents LabelMatch41 As System.Windows.Forms.Label

    Friend WithEvents LabelFinish40 As System.Windows.Forms.Label

    Friend WithEvents LabelTime40 As System.Windows.Forms.Label

    Friend WithEvents LabelBoard40 As System.Windows.Forms.Label

    Friend WithEvents LabelMatch40 As System.Windows.Forms.Label

    Friend WithEvents LabelFinish42 As System.Windows.Forms.Label

    Friend WithEvents LabelTime42 As System.Windows.Forms.Label

    Friend WithEvents LabelBoard42 As System.Windows.Forms.Label

    Friend WithEvents LabelMatch42 As System.Windows.Forms.Label

    Friend WithEvents LabelFinish45 As System.Windows.Forms.Label

    Friend WithEvents LabelTime45 As System.Windows.Forms.Label

    Friend WithEvents LabelBoard45 As System.Windows.Forms.Label

    Friend WithEvents LabelMatch45 As System.Windows.Forms.Label

    Friend WithEvents LabelFinish44 As System.Windows.Forms.Label

    Friend WithEvents LabelTime44 As System.Windows.Forms.Label

    Friend WithEvents LabelBoard44 As System.Windows.Forms.Label
End Class
