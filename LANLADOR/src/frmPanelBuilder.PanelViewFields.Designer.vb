Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents lblInside As System.Windows.Forms.Label
    Friend WithEvents lblDoorSwing As System.Windows.Forms.Label
    Friend WithEvents pnlLablel1 As System.Windows.Forms.Panel
    Friend WithEvents lblPanelOut1 As System.Windows.Forms.Label
    Friend WithEvents outsidePic_1 As System.Windows.Forms.PictureBox
    Public WithEvents OutsidePanel_raceway As System.Windows.Forms.Panel
    Public WithEvents lblPowerOut As System.Windows.Forms.Label
    Friend WithEvents pnlLablel0 As System.Windows.Forms.Panel
    Friend WithEvents lblPanelOut0 As System.Windows.Forms.Label
    Friend WithEvents outsidePic_0 As System.Windows.Forms.PictureBox
    Public WithEvents OutsidePanel_1 As System.Windows.Forms.Panel
    Public WithEvents OutsidePanel_2 As System.Windows.Forms.Panel
    Public WithEvents OutsidePanel_3 As System.Windows.Forms.Panel
    Public WithEvents OutsidePanel_4 As System.Windows.Forms.Panel
    Public WithEvents InsidePanel_4 As System.Windows.Forms.Panel
    Public WithEvents InsidePanel_2 As System.Windows.Forms.Panel
    Public WithEvents InsidePanel_1 As System.Windows.Forms.Panel
    Public WithEvents InsidePanel_3 As System.Windows.Forms.Panel
    Friend WithEvents InsidePanel_raceway As System.Windows.Forms.Panel
    Public WithEvents lblPowerIn As System.Windows.Forms.Label
    Friend WithEvents InsidePanel_0 As System.Windows.Forms.Panel
    Friend WithEvents lblInMark3 As System.Windows.Forms.Label
    Friend WithEvents lblInMark2 As System.Windows.Forms.Label
    Friend WithEvents lblInMark0 As System.Windows.Forms.Label
    Friend WithEvents lblInMark1 As System.Windows.Forms.Label
    Friend WithEvents InsideR As System.Windows.Forms.Panel
    Public WithEvents Label98 As System.Windows.Forms.Label
    Public WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents OutsidePanel_0 As System.Windows.Forms.Panel
    Friend WithEvents lblOutMark3 As System.Windows.Forms.Label
    Friend WithEvents lblOutMark2 As System.Windows.Forms.Label
    Friend WithEvents lblOutMark1 As System.Windows.Forms.Label
    Friend WithEvents lblOutMark0 As System.Windows.Forms.Label
    Friend WithEvents OutsideR As System.Windows.Forms.Panel
    Public WithEvents Label99 As System.Windows.Forms.Label
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents picHeightBox As System.Windows.Forms.Panel
    Public WithEvents lblTotalHeight As System.Windows.Forms.Label
    Public WithEvents lblBaseHeight As System.Windows.Forms.Label
    Public WithEvents LabelBaseHeight As System.Windows.Forms.Label
End Class
