Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Ex_Fabric_FloorFlush35 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Fabric_FloorFlush41 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage33 As System.Windows.Forms.TabPage
    Friend WithEvents Label225 As System.Windows.Forms.Label
    Friend WithEvents Ex_Fabric_FloorFlushCW29 As System.Windows.Forms.PictureBox
    Friend WithEvents Label214 As System.Windows.Forms.Label
    Friend WithEvents Ex_Fabric_FloorFlushCW20 As System.Windows.Forms.PictureBox
    Friend WithEvents Label215 As System.Windows.Forms.Label
    Friend WithEvents Label217 As System.Windows.Forms.Label
    Friend WithEvents Label216 As System.Windows.Forms.Label
    Friend WithEvents Ex_Fabric_FloorFlushCW35 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Fabric_FloorFlushCW41 As System.Windows.Forms.PictureBox
    Friend WithEvents Tab_Page13 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage30 As System.Windows.Forms.TabPage
    Friend WithEvents Label198 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic_FloorFlush29 As System.Windows.Forms.PictureBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic_FloorFlush41 As System.Windows.Forms.PictureBox
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic_FloorFlush20 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_Acoustic_FloorFlush35 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage31 As System.Windows.Forms.TabPage
    Friend WithEvents Label199 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic_FloorFlushCW29 As System.Windows.Forms.PictureBox
    Friend WithEvents Label210 As System.Windows.Forms.Label
    Friend WithEvents Ex_Acoustic_FloorFlushCW20 As System.Windows.Forms.PictureBox
    Friend WithEvents Label211 As System.Windows.Forms.Label
    Friend WithEvents Label213 As System.Windows.Forms.Label
    Friend WithEvents Label212 As System.Windows.Forms.Label
End Class
