Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ex_Power4 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Power1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Ex_Power2 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Power3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents TabPage17 As System.Windows.Forms.TabPage
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Ex_AccessCover0 As System.Windows.Forms.PictureBox
    Friend WithEvents Tab_Page9 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage25 As System.Windows.Forms.TabPage
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Ex_Tackable6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Ex_Tackable5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Ex_Tackable4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Ex_Tackable3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Ex_Tackable2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Ex_Tackable1 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage26 As System.Windows.Forms.TabPage
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Ex_Tackable12 As System.Windows.Forms.PictureBox
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Ex_Tackable11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Tackable10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
End Class
