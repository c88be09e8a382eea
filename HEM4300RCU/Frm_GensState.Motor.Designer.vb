Partial Class Frm_GensState
    Inherits System.Windows.Forms.Form

    Friend WithEvents PictureBox277 As System.Windows.Forms.PictureBox
    Friend WithEvents LblC_275 As System.Windows.Forms.Label
    Friend WithEvents LblC_277 As System.Windows.Forms.Label
    Friend WithEvents LblV_275 As System.Windows.Forms.Label
    Friend WithEvents LblC_278 As System.Windows.Forms.Label
    Friend WithEvents LblV_278 As System.Windows.Forms.Label
    Friend WithEvents LblC_280 As System.Windows.Forms.Label
    Friend WithEvents LblV_280 As System.Windows.Forms.Label
End Class
