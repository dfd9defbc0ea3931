Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ex_Power9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Ex_Power8 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Ex_Power7 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Power6 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Ex_AccessDoor3 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_AccessDoor4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Ex_AccessDoor1 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_AccessDoor2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Ex_Power1 As System.Windows.Forms.PictureBox
    Friend WithEvents Tab_Page11 As System.Windows.Forms.TabControl
    Friend WithEvents tabSingleGlazed As System.Windows.Forms.TabPage
    Friend WithEvents picInfo1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Ex_Glazed10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Ex_Glazed9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Ex_Glazed8 As System.Windows.Forms.PictureBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Ex_Glazed6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Ex_Glazed4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Ex_Glazed2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Ex_Glazed5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
End Class
