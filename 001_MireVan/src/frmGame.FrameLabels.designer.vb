Partial Class frmGame
    Inherits System.Windows.Forms.Form

    Friend WithEvents lbl6x1 As System.Windows.Forms.Label
    Friend WithEvents lbl4x1 As System.Windows.Forms.Label
    Friend WithEvents lbl10x1 As System.Windows.Forms.Label
    Friend WithEvents lbl8x1 As System.Windows.Forms.Label
    Friend WithEvents lbl7x1 As System.Windows.Forms.Label
    Friend WithEvents lbl9x1 As System.Windows.Forms.Label
    Friend WithEvents txtF1PC As System.Windows.Forms.TextBox
    Friend WithEvents txtF2PC As System.Windows.Forms.TextBox
    Friend WithEvents txtF3PC As System.Windows.Forms.TextBox
    Friend WithEvents txtF4PC As System.Windows.Forms.TextBox
    Friend WithEvents txtF5PC As System.Windows.Forms.TextBox
    Friend WithEvents txtF6PC As System.Windows.Forms.TextBox
    Friend WithEvents txtF7PC As System.Windows.Forms.TextBox
    Friend WithEvents txtF8PC As System.Windows.Forms.TextBox
    Friend WithEvents txtF9PC As System.Windows.Forms.TextBox
    Friend WithEvents txtF10PC As System.Windows.Forms.TextBox
    Friend WithEvents txtGameID As System.Windows.Forms.TextBox
    Friend WithEvents txtEventID As System.Windows.Forms.TextBox
    Friend WithEvents pnlPerc As System.Windows.Forms.Panel
    Friend WithEvents lbl1Perc As System.Windows.Forms.Label
    Friend WithEvents lbl2Perc As System.Windows.Forms.Label
    Friend WithEvents lbl3Perc As System.Windows.Forms.Label
    Friend WithEvents lbl4Perc As System.Windows.Forms.Label
    Friend WithEvents lbl5Perc As System.Windows.Forms.Label
    Friend WithEvents lbl6Perc As System.Windows.Forms.Label
    Friend WithEvents lbl7Perc As System.Windows.Forms.Label
    Friend WithEvents lbl8Perc As System.Windows.Forms.Label
    Friend WithEvents lbl9Perc As System.Windows.Forms.Label
    Friend WithEvents lbl10Perc As System.Windows.Forms.Label
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents pnlF10 As System.Windows.Forms.Panel
    Friend WithEvents pnlF9 As System.Windows.Forms.Panel
    Friend WithEvents pnlF8 As System.Windows.Forms.Panel
    Friend WithEvents pnlF7 As System.Windows.Forms.Panel
    Friend WithEvents pnlF6 As System.Windows.Forms.Panel
    Friend WithEvents pnlF5 As System.Windows.Forms.Panel
    Friend WithEvents pnlF4 As System.Windows.Forms.Panel
    Friend WithEvents pnlF3 As System.Windows.Forms.Panel
    Friend WithEvents pnlF2 As System.Windows.Forms.Panel
    Friend WithEvents pnlF1 As System.Windows.Forms.Panel

End Class
