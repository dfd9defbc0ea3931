Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ex_Architectural_corridor6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Architectural_corridor30 As System.Windows.Forms.PictureBox
    Friend WithEvents TabG_17 As System.Windows.Forms.RadioButton
    Friend WithEvents Tab_Page11 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage24 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_Glazed21 As System.Windows.Forms.PictureBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Ex_Glazed12 As System.Windows.Forms.PictureBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Ex_Glazed15 As System.Windows.Forms.PictureBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Ex_Glazed24 As System.Windows.Forms.PictureBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Ex_Glazed30 As System.Windows.Forms.PictureBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_GlazedSymmetric21 As System.Windows.Forms.PictureBox
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Ex_GlazedSymmetric12 As System.Windows.Forms.PictureBox
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Ex_GlazedSymmetric15 As System.Windows.Forms.PictureBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Ex_GlazedSymmetric30 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_GlazedSymmetric24 As System.Windows.Forms.PictureBox
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents TabPage13 As System.Windows.Forms.TabPage
    Friend WithEvents Ex_GlazedCorridor21 As System.Windows.Forms.PictureBox
    Friend WithEvents Label118 As System.Windows.Forms.Label
End Class
