Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic_Corridor1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic_Corridor5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic_Corridor12 As System.Windows.Forms.PictureBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic_Corridor10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic_Corridor8 As System.Windows.Forms.PictureBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic_Corridor6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic_Corridor3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic_Corridor0 As System.Windows.Forms.PictureBox
    Friend WithEvents Tab_Page4 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Label226 As System.Windows.Forms.Label
    Friend WithEvents Ex_Wood9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents Ex_Wood15 As System.Windows.Forms.PictureBox
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents Ex_Wood6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents Ex_WoodCorridor9 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_WoodCorridor15 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_WoodCorridor6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label183 As System.Windows.Forms.Label
End Class
