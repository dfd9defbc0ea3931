Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ex_Whiteboard1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Ex_Whiteboard2 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Ex_Whiteboard3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Ex_Whiteboard4 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Ex_Whiteboard5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Ex_Whiteboard6 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Ex_Whiteboard7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Ex_Whiteboard8 As System.Windows.Forms.PictureBox
    Friend WithEvents Tab_Page12 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Ex_ArchitecturalAccessDoor4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Ex_AccessSplitDoor0 As System.Windows.Forms.PictureBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Ex_AccessDoor0 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_ArchitecturalAccessDoor2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
End Class
