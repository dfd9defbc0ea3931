Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Tab_Page2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage14 As System.Windows.Forms.TabPage
    Friend WithEvents Label257 As System.Windows.Forms.Label
    Friend WithEvents Label237 As System.Windows.Forms.Label
    Friend WithEvents Ex_Accessory2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Ex_Accessory0 As System.Windows.Forms.PictureBox
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents Ex_Accessory3 As System.Windows.Forms.PictureBox
    Friend WithEvents Tab_Page0 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage21 As System.Windows.Forms.TabPage
    Friend WithEvents Label255 As System.Windows.Forms.Label
    Friend WithEvents Ex_Architectural_Floor29 As System.Windows.Forms.PictureBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Ex_Architectural_Floor20 As System.Windows.Forms.PictureBox
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Ex_Architectural_Floor35 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Architectural_Floor41 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents Label256 As System.Windows.Forms.Label
    Friend WithEvents Ex_Arch_Floor_Corridor29 As System.Windows.Forms.PictureBox
    Friend WithEvents Label218 As System.Windows.Forms.Label
    Friend WithEvents Ex_Arch_Floor_Corridor20 As System.Windows.Forms.PictureBox
    Friend WithEvents Label219 As System.Windows.Forms.Label
    Friend WithEvents Label221 As System.Windows.Forms.Label
    Friend WithEvents Label220 As System.Windows.Forms.Label
    Friend WithEvents Ex_Arch_Floor_Corridor35 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Arch_Floor_Corridor41 As System.Windows.Forms.PictureBox
    Friend WithEvents StatusBar As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel0 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel7 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel8 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents picStatusBarColor As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Timer As System.Windows.Forms.Timer
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Protected WithEvents mnuPopupPanel As System.Windows.Forms.ContextMenuStrip
End Class
