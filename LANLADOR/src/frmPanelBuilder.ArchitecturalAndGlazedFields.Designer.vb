Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ex_Architectural8 As System.Windows.Forms.PictureBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Ex_Architectural7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Ex_Architectural6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Ex_Architectural5 As System.Windows.Forms.PictureBox
    Friend WithEvents Tab_Page11 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage19 As System.Windows.Forms.TabPage
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Ex_Glazed1 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Glazed5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents TabPage20 As System.Windows.Forms.TabPage
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Ex_Glazed8 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Glazed4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Ex_Glazed7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Ex_Glazed6 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Glazed3 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Glazed2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents TabPage22 As System.Windows.Forms.TabPage
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Ex_Open As System.Windows.Forms.PictureBox
    Friend WithEvents Tab_Page3 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage18 As System.Windows.Forms.TabPage
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Label151 As System.Windows.Forms.Label
End Class
