Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Tstpad9 As TSTPAD
    Friend WithEvents Tstpad10 As TSTPAD
    Friend WithEvents Tstpad11 As TSTPAD
    Friend WithEvents Tstpad12 As TSTPAD
    Friend WithEvents Tstpad13 As TSTPAD
    Friend WithEvents Tstpad14 As TSTPAD
    Friend WithEvents Tstpad0 As TSTPAD
    Friend WithEvents Ex_BaseFrame_MPR_4 As System.Windows.Forms.PictureBox
    Public WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Ex_BaseFrame_MPR_2 As System.Windows.Forms.PictureBox
    Public WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Ex_BaseFrame_MPR_3 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_BaseFrame_MPR_0 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_BaseFrame_MPR_1 As System.Windows.Forms.PictureBox
    Public WithEvents Label136 As System.Windows.Forms.Label
    Public WithEvents Label137 As System.Windows.Forms.Label
    Public WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Ex_BaseFrame_SR4 As System.Windows.Forms.PictureBox
    Public WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Ex_BaseFrame_SR2 As System.Windows.Forms.PictureBox
    Public WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Ex_BaseFrame_SR3 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_BaseFrame_SR0 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_BaseFrame_SR1 As System.Windows.Forms.PictureBox
    Public WithEvents Label143 As System.Windows.Forms.Label
    Public WithEvents Label144 As System.Windows.Forms.Label
    Public WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents pnlSideLabel As System.Windows.Forms.Panel
    Friend WithEvents pnlLabel4 As System.Windows.Forms.Panel
    Friend WithEvents pnlLabel1 As System.Windows.Forms.Panel
    Friend WithEvents pnlLabel2 As System.Windows.Forms.Panel
    Friend WithEvents pnlLabel3 As System.Windows.Forms.Panel
End Class
