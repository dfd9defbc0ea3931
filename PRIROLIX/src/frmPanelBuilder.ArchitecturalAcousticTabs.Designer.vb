Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ex_Architectural2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Ex_Architectural1 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Ex_Architectural8 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Architectural7 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Architectural4 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Architectural3 As System.Windows.Forms.PictureBox
    Friend WithEvents Tab_Page1 As System.Windows.Forms.TabControl
    Friend WithEvents tbAcoustic As System.Windows.Forms.TabPage
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic0 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Ex_Tackable As System.Windows.Forms.PictureBox
    Friend WithEvents Tstpad2 As PRIROLIX.TSTPAD
    Friend WithEvents Tstpad3 As PRIROLIX.TSTPAD
    Friend WithEvents Tstpad4 As PRIROLIX.TSTPAD
    Friend WithEvents Tstpad5 As PRIROLIX.TSTPAD
    Friend WithEvents Tstpad6 As PRIROLIX.TSTPAD
    Friend WithEvents Tstpad7 As PRIROLIX.TSTPAD
    Friend WithEvents Tstpad8 As PRIROLIX.TSTPAD
End Class
