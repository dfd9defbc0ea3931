Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Tab_Page2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Ex_Accessory1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Ex_Accessory0 As System.Windows.Forms.PictureBox
    Friend WithEvents Tab_Page3 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage18 As System.Windows.Forms.TabPage
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Ex_Whiteboard2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Ex_Whiteboard1 As System.Windows.Forms.PictureBox
    Friend WithEvents Tab_Page10 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Ex_Perforated As System.Windows.Forms.PictureBox
    Friend WithEvents Tab_Page12 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Ex_Special6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Ex_Special5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Ex_Special4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Ex_Special3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Ex_Special2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Ex_Special1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Ex_Special0 As System.Windows.Forms.PictureBox
    Friend WithEvents Tab_Page8 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Ex_Architectural6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Ex_Architectural5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
End Class
