Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label266 As System.Windows.Forms.Label
    Friend WithEvents Ex_AddFrame_6 As System.Windows.Forms.PictureBox
    Friend WithEvents Tab_Page12 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label277 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic_Power12 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Acoustic_Power36 As System.Windows.Forms.PictureBox
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic_Power9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic_Power21 As System.Windows.Forms.PictureBox
    Friend WithEvents Label228 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic_Power24 As System.Windows.Forms.PictureBox
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic_Power30 As System.Windows.Forms.PictureBox
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic_Power15 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Ex_Fabric_Power36 As System.Windows.Forms.PictureBox
    Friend WithEvents Label276 As System.Windows.Forms.Label
    Friend WithEvents Ex_Fabric_Power12 As System.Windows.Forms.PictureBox
    Friend WithEvents Label231 As System.Windows.Forms.Label
    Friend WithEvents Ex_Fabric_Power9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents Ex_Fabric_Power21 As System.Windows.Forms.PictureBox
    Friend WithEvents Label233 As System.Windows.Forms.Label
    Friend WithEvents Ex_Fabric_Power24 As System.Windows.Forms.PictureBox
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Ex_Fabric_Power30 As System.Windows.Forms.PictureBox
    Friend WithEvents Label160 As System.Windows.Forms.Label
End Class
