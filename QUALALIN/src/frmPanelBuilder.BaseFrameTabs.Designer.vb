Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Tab_Page13 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_ElevatedWindow3 As System.Windows.Forms.PictureBox
    Public WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Ex_ElevatedWindow1 As System.Windows.Forms.PictureBox
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Ex_ElevatedWindow0 As System.Windows.Forms.PictureBox
    Public WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Ex_ElevatedWindow2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_ElevatedDblWindow3 As System.Windows.Forms.PictureBox
    Public WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Ex_ElevatedDblWindow1 As System.Windows.Forms.PictureBox
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Ex_ElevatedDblWindow0 As System.Windows.Forms.PictureBox
    Public WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Ex_ElevatedDblWindow2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Tab_Page9 As System.Windows.Forms.TabControl
    Friend WithEvents tbElevatedPanelWall As System.Windows.Forms.TabPage
    Public WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Ex_Elevated_Wall3 As System.Windows.Forms.PictureBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Ex_Elevated_Wall1 As System.Windows.Forms.PictureBox
    Public WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Ex_Elevated_Wall2 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Elevated_Wall0 As System.Windows.Forms.PictureBox
    Public WithEvents Label101 As System.Windows.Forms.Label
    Public WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents tbFlushPanelWall As System.Windows.Forms.TabPage
    Public WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Ex_Flush_Wall3 As System.Windows.Forms.PictureBox
    Public WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Ex_Flush_Wall1 As System.Windows.Forms.PictureBox
    Public WithEvents Label120 As System.Windows.Forms.Label
    Public WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Ex_Flush_Wall0 As System.Windows.Forms.PictureBox
    Public WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Ex_Flush_Wall2 As System.Windows.Forms.PictureBox
    Friend WithEvents tbConvertiblePanelWall As System.Windows.Forms.TabPage
    Public WithEvents Label102 As System.Windows.Forms.Label
End Class
