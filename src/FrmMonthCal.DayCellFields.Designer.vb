Partial Class FrmMonthCal
    Inherits System.Windows.Forms.Form

    Friend WithEvents LblBack As System.Windows.Forms.Label
    Friend WithEvents LblDay42 As System.Windows.Forms.Label
    Friend WithEvents LblDay41 As System.Windows.Forms.Label
    Friend WithEvents LblDay40 As System.Windows.Forms.Label
    Friend WithEvents LblDay39 As System.Windows.Forms.Label
    Friend WithEvents LblDay38 As System.Windows.Forms.Label
    Friend WithEvents LblDay37 As System.Windows.Forms.Label
    Friend WithEvents LblDay36 As System.Windows.Forms.Label
    Friend WithEvents LblDay35 As System.Windows.Forms.Label
    Friend WithEvents LblDay34 As System.Windows.Forms.Label
    Friend WithEvents LblDay33 As System.Windows.Forms.Label
    Friend WithEvents LblDay32 As System.Windows.Forms.Label
    Friend WithEvents LblDay31 As System.Windows.Forms.Label
    Friend WithEvents LblDay30 As System.Windows.Forms.Label
    Friend WithEvents LblDay29 As System.Windows.Forms.Label
    Friend WithEvents LblDay28 As System.Windows.Forms.Label
    Friend WithEvents LblDay27 As System.Windows.Forms.Label
    Friend WithEvents LblDay26 As System.Windows.Forms.Label
    Friend WithEvents LblDay25 As System.Windows.Forms.Label
    Friend WithEvents LblDay24 As System.Windows.Forms.Label
    Friend WithEvents LblDay23 As System.Windows.Forms.Label
    Friend WithEvents LblDay22 As System.Windows.Forms.Label
    Friend WithEvents LblDay21 As System.Windows.Forms.Label
    Friend WithEvents LblDay20 As System.Windows.Forms.Label
    Friend WithEvents LblDay19 As System.Windows.Forms.Label
    Friend WithEvents LblDay18 As System.Windows.Forms.Label
    Friend WithEvents LblDay17 As System.Windows.Forms.Label
    Friend WithEvents LblDay16 As System.Windows.Forms.Label
    Friend WithEvents LblDay15 As System.Windows.Forms.Label
    Friend WithEvents LblDay14 As System.Windows.Forms.Label
    Friend WithEvents LblDay13 As System.Windows.Forms.Label
    Friend WithEvents LblDay12 As System.Windows.Forms.Label
    Friend WithEvents LblDay11 As System.Windows.Forms.Label
    Friend WithEvents LblDay10 As System.Windows.Forms.Label
    Friend WithEvents LblDay9 As System.Windows.Forms.Label
    Friend WithEvents LblDay8 As System.Windows.Forms.Label
    Friend WithEvents LblDay7 As System.Windows.Forms.Label
    Friend WithEvents LblDay6 As System.Windows.Forms.Label

End Class
