Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ex_DoubleGlazedSym30 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage34 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_DoubleGlazedCorridor21 As System.Windows.Forms.PictureBox
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Ex_DoubleGlazedCorridor12 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_DoubleGlazedCorridor30 As System.Windows.Forms.PictureBox
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Ex_DoubleGlazedCorridor24 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_DoubleGlazedCorridor15 As System.Windows.Forms.PictureBox
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Tab_Page15 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents Label206 As System.Windows.Forms.Label
    Friend WithEvents Label209 As System.Windows.Forms.Label
    Friend WithEvents Ex_Baseboard4 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents Label269 As System.Windows.Forms.Label
    Friend WithEvents Ex_Baseboard5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label208 As System.Windows.Forms.Label
    Friend WithEvents TabPage19 As System.Windows.Forms.TabPage
    Friend WithEvents Label273 As System.Windows.Forms.Label
    Friend WithEvents Ex_Baseboard6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label207 As System.Windows.Forms.Label
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents Label205 As System.Windows.Forms.Label
    Friend WithEvents Ex_Baseboard1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents TabPage22 As System.Windows.Forms.TabPage
    Friend WithEvents Label274 As System.Windows.Forms.Label
    Friend WithEvents Ex_Baseboard2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents TabPage38 As System.Windows.Forms.TabPage
    Friend WithEvents Label275 As System.Windows.Forms.Label
    Friend WithEvents Ex_Baseboard3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label175 As System.Windows.Forms.Label
End Class
