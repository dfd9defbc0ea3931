Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ex_ScreenAssembly4 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_ScreenAssembly1 As System.Windows.Forms.PictureBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Ex_ScreenAssembly2 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_ScreenAssembly3 As System.Windows.Forms.PictureBox
    Public WithEvents Label29 As System.Windows.Forms.Label
    Public WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Ex_ScreenAssembly0 As System.Windows.Forms.PictureBox
    Public WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Tab_Page7 As System.Windows.Forms.TabControl
    Friend WithEvents tabSingleGlazed As System.Windows.Forms.TabPage
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ex_Translucent6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents ex_Translucent9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ex_Translucent8 As System.Windows.Forms.PictureBox
    Friend WithEvents ex_Translucent7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents ex_Translucent5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents ex_Translucent4 As System.Windows.Forms.PictureBox
    Friend WithEvents Tab_Page4 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Ex_Membrane9 As System.Windows.Forms.PictureBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Ex_Membrane8 As System.Windows.Forms.PictureBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Ex_Membrane7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Ex_Membrane6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Ex_Membrane5 As System.Windows.Forms.PictureBox
End Class
