Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ex_Acoustic_FloorFlushCW35 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Acoustic_FloorFlushCW41 As System.Windows.Forms.PictureBox
    Friend WithEvents Tab_Page3 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage18 As System.Windows.Forms.TabPage
    Friend WithEvents Label242 As System.Windows.Forms.Label
    Friend WithEvents Ex_Whiteboard21 As System.Windows.Forms.PictureBox
    Friend WithEvents Label243 As System.Windows.Forms.Label
    Friend WithEvents Ex_Whiteboard12 As System.Windows.Forms.PictureBox
    Friend WithEvents Label241 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Ex_Whiteboard30 As System.Windows.Forms.PictureBox
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Ex_Whiteboard15 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Whiteboard36 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Whiteboard24 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label240 As System.Windows.Forms.Label
    Friend WithEvents Label239 As System.Windows.Forms.Label
    Friend WithEvents Ex_WhiteboardNO21 As System.Windows.Forms.PictureBox
    Friend WithEvents Label238 As System.Windows.Forms.Label
    Friend WithEvents Ex_WhiteboardNO12 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_WhiteboardNO24 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_WhiteboardNO15 As System.Windows.Forms.PictureBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Ex_WhiteboardNO30 As System.Windows.Forms.PictureBox
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Ex_WhiteboardNO36 As System.Windows.Forms.PictureBox
    Friend WithEvents Tab_Page10 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents Label201 As System.Windows.Forms.Label
End Class
