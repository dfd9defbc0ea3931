Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ex_GlazedCorridor12 As System.Windows.Forms.PictureBox
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Ex_GlazedCorridor15 As System.Windows.Forms.PictureBox
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Ex_GlazedCorridor30 As System.Windows.Forms.PictureBox
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Ex_GlazedCorridor24 As System.Windows.Forms.PictureBox
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents TabPage28 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_DoubleGlazed21 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_DoubleGlazed12 As System.Windows.Forms.PictureBox
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Ex_DoubleGlazed15 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_DoubleGlazed24 As System.Windows.Forms.PictureBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Ex_DoubleGlazed30 As System.Windows.Forms.PictureBox
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TabPage29 As System.Windows.Forms.TabPage
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Ex_DoubleGlazedSym21 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_DoubleGlazedSym15 As System.Windows.Forms.PictureBox
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Ex_DoubleGlazedSym12 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_DoubleGlazedSym24 As System.Windows.Forms.PictureBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
End Class
