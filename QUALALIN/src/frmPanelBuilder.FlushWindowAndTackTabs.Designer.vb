Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Friend WithEvents Ex_Convertible_Wall3 As System.Windows.Forms.PictureBox
    Public WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Ex_Convertible_Wall1 As System.Windows.Forms.PictureBox
    Public WithEvents Label105 As System.Windows.Forms.Label
    Public WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Ex_Convertible_Wall0 As System.Windows.Forms.PictureBox
    Public WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Ex_Convertible_Wall2 As System.Windows.Forms.PictureBox
    Friend WithEvents Tab_Page11 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage15 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_FlushSglWindow3 As System.Windows.Forms.PictureBox
    Public WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Ex_FlushSglWindow1 As System.Windows.Forms.PictureBox
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Ex_FlushSglWindow0 As System.Windows.Forms.PictureBox
    Public WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Ex_FlushSglWindow2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_FlushDblWindow3 As System.Windows.Forms.PictureBox
    Public WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Ex_FlushDblWindow1 As System.Windows.Forms.PictureBox
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Ex_FlushDblWindow0 As System.Windows.Forms.PictureBox
    Public WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Ex_FlushDblWindow2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Tab_Page1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Ex_TackD1 As TDIPAD
    Friend WithEvents Ex_TackD0 As TDIPAD
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents TabPage19 As System.Windows.Forms.TabPage
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
#End Region
End Class
