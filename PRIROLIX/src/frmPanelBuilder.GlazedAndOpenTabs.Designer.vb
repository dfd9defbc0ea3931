Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ex_Glazed7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Ex_Glazed3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Ex_Glazed1 As System.Windows.Forms.PictureBox
    Friend WithEvents tabDoubleGlazed As System.Windows.Forms.TabPage
    Friend WithEvents picInfo2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Ex_Glazed20 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Glazed18 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Glazed16 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Glazed14 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Glazed12 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Glazed19 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Glazed15 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Glazed13 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Glazed11 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Glazed17 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage22 As System.Windows.Forms.TabPage
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Ex_Open2 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Open1 As System.Windows.Forms.PictureBox
    Friend WithEvents Tab_Page5 As System.Windows.Forms.TabControl
    Friend WithEvents tbModular As System.Windows.Forms.TabPage
End Class
