Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ex_Fabric2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Ex_Fabric1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents Ex_Fabric5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Ex_Fabric12 As System.Windows.Forms.PictureBox
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Ex_Fabric10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Ex_Fabric8 As System.Windows.Forms.PictureBox
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Ex_Fabric6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Ex_Fabric3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Ex_Fabric0 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label204 As System.Windows.Forms.Label
    Friend WithEvents Ex_Fabric_CorridorWidth2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label223 As System.Windows.Forms.Label
    Friend WithEvents Ex_Fabric_CorridorWidth1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents Ex_Fabric_CorridorWidth5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Ex_Fabric_CorridorWidth12 As System.Windows.Forms.PictureBox
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Ex_Fabric_CorridorWidth10 As System.Windows.Forms.PictureBox
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Ex_Fabric_CorridorWidth8 As System.Windows.Forms.PictureBox
End Class
