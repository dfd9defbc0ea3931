Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ex_Fabric_Power15 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage17 As System.Windows.Forms.TabPage
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Ex_Wood_Power3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Ex_Wood_Power1 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage16 As System.Windows.Forms.TabPage
    Friend WithEvents Label235 As System.Windows.Forms.Label
    Friend WithEvents Ex_Internationai_Power9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label236 As System.Windows.Forms.Label
    Friend WithEvents Ex_Internationai_Power21 As System.Windows.Forms.PictureBox
    Friend WithEvents Label234 As System.Windows.Forms.Label
    Friend WithEvents Ex_Internationai_Power24 As System.Windows.Forms.PictureBox
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Ex_Internationai_Power30 As System.Windows.Forms.PictureBox
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Ex_Internationai_Power15 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage39 As System.Windows.Forms.TabPage
    Friend WithEvents Label272 As System.Windows.Forms.Label
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents ex_Metal_Power2 As System.Windows.Forms.PictureBox
    Friend WithEvents ex_Metal_Power10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents ex_Metal_Power1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label264 As System.Windows.Forms.Label
    Friend WithEvents ex_Metal_Power5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label265 As System.Windows.Forms.Label
    Friend WithEvents ex_Metal_Power6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label267 As System.Windows.Forms.Label
    Friend WithEvents Label270 As System.Windows.Forms.Label
    Friend WithEvents ex_Metal_Power8 As System.Windows.Forms.PictureBox
    Friend WithEvents Label271 As System.Windows.Forms.Label
End Class
