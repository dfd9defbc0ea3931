Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Public WithEvents Label105 As System.Windows.Forms.Label
    Public WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Tab_Page4 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage24 As System.Windows.Forms.TabPage
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Ex_Special6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Ex_Special7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Ex_Special5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Ex_Special4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Ex_Special3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Ex_Special2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Ex_Special1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Ex_Specia0 As System.Windows.Forms.PictureBox
    Friend WithEvents Tab_Page1 As System.Windows.Forms.TabControl
    Friend WithEvents Acoustic As System.Windows.Forms.TabPage
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
