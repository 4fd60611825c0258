Partial Class frmGame
    Inherits System.Windows.Forms.Form

#Region " Vom Windows Form Designer generierter Code "

	Friend WithEvents lbl2x9 As System.Windows.Forms.Label
	Friend WithEvents lbl5x9 As System.Windows.Forms.Label
	Friend WithEvents lbl6x9 As System.Windows.Forms.Label
	Friend WithEvents lbl4x9 As System.Windows.Forms.Label
	Friend WithEvents lbl10x9 As System.Windows.Forms.Label
	Friend WithEvents lbl8x9 As System.Windows.Forms.Label
	Friend WithEvents lbl7x9 As System.Windows.Forms.Label
	Friend WithEvents lbl9x9 As System.Windows.Forms.Label
	Friend WithEvents lbl1x8 As System.Windows.Forms.Label
	Friend WithEvents lbl3x8 As System.Windows.Forms.Label
	Friend WithEvents lbl2x8 As System.Windows.Forms.Label
	Friend WithEvents lbl5x8 As System.Windows.Forms.Label
	Friend WithEvents lbl6x8 As System.Windows.Forms.Label
	Friend WithEvents lbl4x8 As System.Windows.Forms.Label
	Friend WithEvents lbl10x8 As System.Windows.Forms.Label
	Friend WithEvents lbl8x8 As System.Windows.Forms.Label
	Friend WithEvents lbl7x8 As System.Windows.Forms.Label
	Friend WithEvents lbl9x8 As System.Windows.Forms.Label
	Friend WithEvents lbl1x7 As System.Windows.Forms.Label
	Friend WithEvents lbl3x7 As System.Windows.Forms.Label
	Friend WithEvents lbl2x7 As System.Windows.Forms.Label
	Friend WithEvents lbl5x7 As System.Windows.Forms.Label
	Friend WithEvents lbl6x7 As System.Windows.Forms.Label
	Friend WithEvents lbl4x7 As System.Windows.Forms.Label
	Friend WithEvents lbl10x7 As System.Windows.Forms.Label
	Friend WithEvents lbl8x7 As System.Windows.Forms.Label
	Friend WithEvents lbl7x7 As System.Windows.Forms.Label
	Friend WithEvents lbl9x7 As System.Windows.Forms.Label
	Friend WithEvents lbl1x6 As System.Windows.Forms.Label
	Friend WithEvents lbl3x6 As System.Windows.Forms.Label
	Friend WithEvents lbl2x6 As System.Windows.Forms.Label
	Friend WithEvents lbl5x6 As System.Windows.Forms.Label
	Friend WithEvents lbl6x6 As System.Windows.Forms.Label
	Friend WithEvents lbl4x6 As System.Windows.Forms.Label
	Friend WithEvents lbl10x6 As System.Windows.Forms.Label
	Friend WithEvents lbl8x6 As System.Windows.Forms.Label
	Friend WithEvents lbl7x6 As System.Windows.Forms.Label
	Friend WithEvents lbl9x6 As System.Windows.Forms.Label
	Friend WithEvents lbl1x5 As System.Windows.Forms.Label
	Friend WithEvents lbl3x5 As System.Windows.Forms.Label
	Friend WithEvents lbl2x5 As System.Windows.Forms.Label
	Friend WithEvents lbl5x5 As System.Windows.Forms.Label
	Friend WithEvents lbl6x5 As System.Windows.Forms.Label
	Friend WithEvents lbl4x5 As System.Windows.Forms.Label
	Friend WithEvents lbl10x5 As System.Windows.Forms.Label
	Friend WithEvents lbl8x5 As System.Windows.Forms.Label
	Friend WithEvents lbl7x5 As System.Windows.Forms.Label
	Friend WithEvents lbl9x5 As System.Windows.Forms.Label
	Friend WithEvents lbl1x4 As System.Windows.Forms.Label
	Friend WithEvents lbl3x4 As System.Windows.Forms.Label
	Friend WithEvents lbl2x4 As System.Windows.Forms.Label
	Friend WithEvents lbl5x4 As System.Windows.Forms.Label
	Friend WithEvents lbl6x4 As System.Windows.Forms.Label
	Friend WithEvents lbl4x4 As System.Windows.Forms.Label
	Friend WithEvents lbl10x4 As System.Windows.Forms.Label
	Friend WithEvents lbl8x4 As System.Windows.Forms.Label
	Friend WithEvents lbl7x4 As System.Windows.Forms.Label
	Friend WithEvents lbl9x4 As System.Windows.Forms.Label
	Friend WithEvents lbl1x3 As System.Windows.Forms.Label
	Friend WithEvents lbl3x3 As System.Windows.Forms.Label
	Friend WithEvents lbl2x3 As System.Windows.Forms.Label
	Friend WithEvents lbl5x3 As System.Windows.Forms.Label
	Friend WithEvents lbl6x3 As System.Windows.Forms.Label
	Friend WithEvents lbl4x3 As System.Windows.Forms.Label
	Friend WithEvents lbl10x3 As System.Windows.Forms.Label
	Friend WithEvents lbl8x3 As System.Windows.Forms.Label
	Friend WithEvents lbl7x3 As System.Windows.Forms.Label
	Friend WithEvents lbl9x3 As System.Windows.Forms.Label
	Friend WithEvents lbl1x2 As System.Windows.Forms.Label
	Friend WithEvents lbl3x2 As System.Windows.Forms.Label
	Friend WithEvents lbl2x2 As System.Windows.Forms.Label
	Friend WithEvents lbl5x2 As System.Windows.Forms.Label
	Friend WithEvents lbl6x2 As System.Windows.Forms.Label
	Friend WithEvents lbl4x2 As System.Windows.Forms.Label
	Friend WithEvents lbl10x2 As System.Windows.Forms.Label
	Friend WithEvents lbl8x2 As System.Windows.Forms.Label
	Friend WithEvents lbl7x2 As System.Windows.Forms.Label
	Friend WithEvents lbl9x2 As System.Windows.Forms.Label
	Friend WithEvents lbl1x1 As System.Windows.Forms.Label
	Friend WithEvents lbl3x1 As System.Windows.Forms.Label
	Friend WithEvents lbl2x1 As System.Windows.Forms.Label
	Friend WithEvents lbl5x1 As System.Windows.Forms.Label

#End Region

End Class
