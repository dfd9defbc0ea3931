Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ex_BaseFrame_MP_4 As System.Windows.Forms.PictureBox
    Friend WithEvents paneloptions0 As System.Windows.Forms.PictureBox
    Public WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Ex_BaseFrame_MP_2 As System.Windows.Forms.PictureBox
    Public WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Ex_BaseFrame_MP_3 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_BaseFrame_MP_0 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_BaseFrame_MP_1 As System.Windows.Forms.PictureBox
    Public WithEvents Label100 As System.Windows.Forms.Label
    Public WithEvents Label101 As System.Windows.Forms.Label
    Public WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents tbSuper As System.Windows.Forms.TabPage
    Friend WithEvents Ex_BaseFrame_S4 As System.Windows.Forms.PictureBox
    Public WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Ex_BaseFrame_S2 As System.Windows.Forms.PictureBox
    Public WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Ex_BaseFrame_S3 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_BaseFrame_S1 As System.Windows.Forms.PictureBox
    Public WithEvents Label120 As System.Windows.Forms.Label
    Public WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents PanelOptions1 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_BaseFrame_S0 As System.Windows.Forms.PictureBox
    Public WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Tab_Page7 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage15 As System.Windows.Forms.TabPage
    Public WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Ex_Door As System.Windows.Forms.PictureBox
    Friend WithEvents PanelOptions2 As System.Windows.Forms.PictureBox
    Friend WithEvents Tab_Page9 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage25 As System.Windows.Forms.TabPage
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Ex_Baseboard3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Ex_Baseboard2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Ex_Baseboard1 As System.Windows.Forms.PictureBox
End Class
