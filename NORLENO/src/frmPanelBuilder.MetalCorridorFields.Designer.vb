Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents ex_Metal8 As System.Windows.Forms.PictureBox
    Friend WithEvents Label287 As System.Windows.Forms.Label
    Friend WithEvents ex_Metal6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label288 As System.Windows.Forms.Label
    Friend WithEvents ex_Metal3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label289 As System.Windows.Forms.Label
    Friend WithEvents ex_Metal0 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage41 As System.Windows.Forms.TabPage
    Friend WithEvents Label290 As System.Windows.Forms.Label
    Friend WithEvents ex_Metal_CW2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label291 As System.Windows.Forms.Label
    Friend WithEvents ex_Metal_CW1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label292 As System.Windows.Forms.Label
    Friend WithEvents ex_Metal_CW5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label293 As System.Windows.Forms.Label
    Friend WithEvents Label294 As System.Windows.Forms.Label
    Friend WithEvents ex_Metal_CW12 As System.Windows.Forms.PictureBox
    Friend WithEvents Label295 As System.Windows.Forms.Label
    Friend WithEvents ex_Metal_CW10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label296 As System.Windows.Forms.Label
    Friend WithEvents ex_Metal_CW8 As System.Windows.Forms.PictureBox
    Friend WithEvents Label297 As System.Windows.Forms.Label
    Friend WithEvents ex_Metal_CW6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label298 As System.Windows.Forms.Label
    Friend WithEvents ex_Metal_CW3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label299 As System.Windows.Forms.Label
    Friend WithEvents ex_Metal_CW0 As System.Windows.Forms.PictureBox
    Friend WithEvents Tab_Page14 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage32 As System.Windows.Forms.TabPage
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents Ex_Fabric_FloorFlush29 As System.Windows.Forms.PictureBox
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Ex_Fabric_FloorFlush20 As System.Windows.Forms.PictureBox
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label

End Class
