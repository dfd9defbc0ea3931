Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents TabG_8 As System.Windows.Forms.RadioButton
    Friend WithEvents TabG_3 As System.Windows.Forms.RadioButton
    Friend WithEvents pnlDesign As System.Windows.Forms.Panel
    Friend WithEvents pnlType As System.Windows.Forms.Panel
    Public WithEvents InsidePanel_1 As System.Windows.Forms.Panel
    Public WithEvents OutsidePanel_2 As System.Windows.Forms.Panel
    Friend WithEvents pnlTopTrim As System.Windows.Forms.Panel
    Friend WithEvents lblTopTrimText As System.Windows.Forms.Label
    Friend WithEvents lblTopTrim As System.Windows.Forms.Label
    Friend WithEvents picTopTrimOption As System.Windows.Forms.PictureBox
    Friend WithEvents pnlSideLabel As System.Windows.Forms.Panel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents lblDoorSwing As System.Windows.Forms.Label
    Friend WithEvents pnlLablel0 As System.Windows.Forms.Panel
    Friend WithEvents outsidePic_0 As System.Windows.Forms.PictureBox
    Friend WithEvents lblPanelPartnumber0 As System.Windows.Forms.Label
    Public WithEvents OutsidePanel_3 As System.Windows.Forms.Panel
    Friend WithEvents pnlLablel1 As System.Windows.Forms.Panel
    Friend WithEvents outsidePic_1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblPanelPartnumber1 As System.Windows.Forms.Label
    Friend WithEvents OutsidePanel_0 As System.Windows.Forms.Panel
    Friend WithEvents lblOutMark2 As System.Windows.Forms.Label
    Friend WithEvents lblOutMark3 As System.Windows.Forms.Label
    Friend WithEvents lblOutMark1 As System.Windows.Forms.Label
    Friend WithEvents lblOutMark0 As System.Windows.Forms.Label
    Friend WithEvents pnlLablel2 As System.Windows.Forms.Panel
    Friend WithEvents outsidePic_2 As System.Windows.Forms.PictureBox
    Friend WithEvents lblPanelPartnumber2 As System.Windows.Forms.Label
    Friend WithEvents pnlLablel3 As System.Windows.Forms.Panel
    Friend WithEvents outsidePic_3 As System.Windows.Forms.PictureBox
    Friend WithEvents lblPanelPartnumber3 As System.Windows.Forms.Label
    Public WithEvents OutsidePanel_1 As System.Windows.Forms.Panel
    Public WithEvents InsidePanel_3 As System.Windows.Forms.Panel
    Public WithEvents OutsidePanel_raceway As System.Windows.Forms.Panel
End Class
