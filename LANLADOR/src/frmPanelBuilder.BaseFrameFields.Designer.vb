Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ex_BaseFrame_P_3 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_BaseFrame_P_4 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_BaseFrame_P_5 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_BaseFrame_P_6 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_BaseFrame_P_0 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_BaseFrame_P_1 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_BaseFrame_P_2 As System.Windows.Forms.PictureBox
    Friend WithEvents PanelOptions1 As System.Windows.Forms.PictureBox
    Public WithEvents _lblComm_21 As System.Windows.Forms.Label
    Public WithEvents _lblComm_20 As System.Windows.Forms.Label
    Public WithEvents _lblComm_17 As System.Windows.Forms.Label
    Public WithEvents _lblComm_18 As System.Windows.Forms.Label
    Public WithEvents _lblComm_19 As System.Windows.Forms.Label
    Public WithEvents _lblComm_3 As System.Windows.Forms.Label
    Friend WithEvents tbModular As System.Windows.Forms.TabPage
    Public WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Paneloptions3 As System.Windows.Forms.PictureBox
    Public WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Ex_BaseFrame_MP_4 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_BaseFrame_MP_6 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_BaseFrame_MP_0 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_BaseFrame_MP_2 As System.Windows.Forms.PictureBox
    Public WithEvents Label100 As System.Windows.Forms.Label
    Public WithEvents Label101 As System.Windows.Forms.Label
    Public WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents tbSuper As System.Windows.Forms.TabPage
    Public WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Paneloptions0 As System.Windows.Forms.PictureBox
    Public WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Ex_BaseFrame_S_4 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_BaseFrame_S_6 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_BaseFrame_S_0 As System.Windows.Forms.PictureBox
    Friend WithEvents Ex_BaseFrame_S_2 As System.Windows.Forms.PictureBox
    Public WithEvents Label104 As System.Windows.Forms.Label
End Class
