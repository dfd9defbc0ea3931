Partial Class frmPanelBuilder
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Public WithEvents InsidePanel_2 As System.Windows.Forms.Panel
	Friend WithEvents InsideStackOn_2 As System.Windows.Forms.Label
	Friend WithEvents InsidePanel_0 As System.Windows.Forms.Panel
	Friend WithEvents lblInMark2 As System.Windows.Forms.Label
	Friend WithEvents lblInMark3 As System.Windows.Forms.Label
	Friend WithEvents lblInMark0 As System.Windows.Forms.Label
	Friend WithEvents lblInMark1 As System.Windows.Forms.Label
	Friend WithEvents InsidePanel_raceway As System.Windows.Forms.Panel
	Friend WithEvents lblPanelType As System.Windows.Forms.Label
	Public WithEvents picHeightBox As System.Windows.Forms.Panel
	Public WithEvents lblTotalHeight As System.Windows.Forms.Label
	Public WithEvents lblBaseHeight As System.Windows.Forms.Label
	Public WithEvents LabelBaseHeight As System.Windows.Forms.Label
	Friend WithEvents lblNumberOfAddOn As System.Windows.Forms.Label
	Public WithEvents lblAddOnHeight As System.Windows.Forms.Label
	Public WithEvents LabelTotalHeight As System.Windows.Forms.Label
	Public WithEvents LabelStackHeight As System.Windows.Forms.Label
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents TabG_12 As System.Windows.Forms.RadioButton
	Friend WithEvents Tab_Page5 As System.Windows.Forms.TabControl
	Friend WithEvents tbstandard As System.Windows.Forms.TabPage
	Friend WithEvents Ex_Standard4 As System.Windows.Forms.PictureBox
	Public WithEvents Label268 As System.Windows.Forms.Label
	Friend WithEvents Ex_Standard3 As System.Windows.Forms.PictureBox
	Friend WithEvents Ex_Standard0 As System.Windows.Forms.PictureBox
	Friend WithEvents Ex_Standard1 As System.Windows.Forms.PictureBox
	Friend WithEvents Ex_Standard2 As System.Windows.Forms.PictureBox
	Friend WithEvents PanelOptions1 As System.Windows.Forms.PictureBox
	Public WithEvents _lblComm_20 As System.Windows.Forms.Label
	Public WithEvents _lblComm_17 As System.Windows.Forms.Label
	Public WithEvents _lblComm_18 As System.Windows.Forms.Label
	Public WithEvents _lblComm_3 As System.Windows.Forms.Label
	Public WithEvents Label108 As System.Windows.Forms.Label
	Friend WithEvents tbSemi_Seg As System.Windows.Forms.TabPage
	Friend WithEvents Paneloptions3 As System.Windows.Forms.PictureBox
	Friend WithEvents Ex_Semi_Segmented3 As System.Windows.Forms.PictureBox
	Public WithEvents Label101 As System.Windows.Forms.Label
	Public WithEvents Label106 As System.Windows.Forms.Label
	Friend WithEvents tbSegmented As System.Windows.Forms.TabPage
	Friend WithEvents Ex_Segmented4 As System.Windows.Forms.PictureBox
	Public WithEvents Label252 As System.Windows.Forms.Label
	Friend WithEvents Paneloptions0 As System.Windows.Forms.PictureBox
	Public WithEvents Label102 As System.Windows.Forms.Label
	Friend WithEvents Ex_Segmented2 As System.Windows.Forms.PictureBox
#End Region 
End Class
