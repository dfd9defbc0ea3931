Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.pnlGroup = New System.Windows.Forms.Panel
        Me.TabG_16 = New System.Windows.Forms.RadioButton
        Me.TabG_9 = New System.Windows.Forms.RadioButton
        Me.TabG_4 = New System.Windows.Forms.RadioButton
        Me.TabG_15 = New System.Windows.Forms.RadioButton
        Me.TabG_14 = New System.Windows.Forms.RadioButton
        Me.TabG_13 = New System.Windows.Forms.RadioButton
        Me.TabG_11 = New System.Windows.Forms.RadioButton
        Me.TabG_2 = New System.Windows.Forms.RadioButton
        Me.TabG_1 = New System.Windows.Forms.RadioButton
        Me.TabG_6 = New System.Windows.Forms.RadioButton
        Me.fraPanelInfo = New System.Windows.Forms.GroupBox
        Me.lstPanelPartnumber = New System.Windows.Forms.ListBox
        Me.pnlTileProperty = New System.Windows.Forms.Panel
        Me.lblPropPanelPartnum = New System.Windows.Forms.Label
        Me.lblPropPanelColor = New System.Windows.Forms.Label
        Me.lblPropPanelLocation = New System.Windows.Forms.Label
        Me.lblPropPanelWidth = New System.Windows.Forms.Label
        Me.lblPropPanelHeight = New System.Windows.Forms.Label
        Me.lblPropPanelLevel = New System.Windows.Forms.Label
        Me.lblPropPanelSide = New System.Windows.Forms.Label
        Me.lblPropPanelType = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.txtTag2 = New System.Windows.Forms.TextBox
        Me.fraSave = New System.Windows.Forms.GroupBox
        Me.cboTypes = New System.Windows.Forms.ComboBox
        Me.txtPanelTypeDescription = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.lstTypesList = New System.Windows.Forms.ListBox
        Me.btnSaveType = New System.Windows.Forms.Button
        Me.TabG_7 = New System.Windows.Forms.RadioButton
        Me.TabG_5 = New System.Windows.Forms.RadioButton
        Me.TabG_0 = New System.Windows.Forms.RadioButton
        Me.TabG_10 = New System.Windows.Forms.RadioButton
        Me.TabG_8 = New System.Windows.Forms.RadioButton
        Me.TabG_3 = New System.Windows.Forms.RadioButton
        Me.pnlDesign = New System.Windows.Forms.Panel
        Me.pnlType = New System.Windows.Forms.Panel
        Me.InsidePanel_1 = New System.Windows.Forms.Panel
        Me.OutsidePanel_2 = New System.Windows.Forms.Panel
        Me.pnlTopTrim = New System.Windows.Forms.Panel
        Me.lblTopTrimText = New System.Windows.Forms.Label
        Me.lblTopTrim = New System.Windows.Forms.Label
        Me.picTopTrimOption = New System.Windows.Forms.PictureBox
        Me.pnlSideLabel = New System.Windows.Forms.Panel
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.lblDoorSwing = New System.Windows.Forms.Label
        Me.pnlLablel0 = New System.Windows.Forms.Panel
        Me.outsidePic_0 = New System.Windows.Forms.PictureBox
        Me.lblPanelPartnumber0 = New System.Windows.Forms.Label
        Me.OutsidePanel_3 = New System.Windows.Forms.Panel
        Me.pnlLablel1 = New System.Windows.Forms.Panel
        Me.outsidePic_1 = New System.Windows.Forms.PictureBox
        Me.lblPanelPartnumber1 = New System.Windows.Forms.Label
        Me.OutsidePanel_0 = New System.Windows.Forms.Panel
        Me.lblOutMark2 = New System.Windows.Forms.Label
        Me.lblOutMark3 = New System.Windows.Forms.Label
        Me.lblOutMark1 = New System.Windows.Forms.Label
        Me.lblOutMark0 = New System.Windows.Forms.Label
        Me.pnlLablel2 = New System.Windows.Forms.Panel
        Me.outsidePic_2 = New System.Windows.Forms.PictureBox
        Me.lblPanelPartnumber2 = New System.Windows.Forms.Label
        Me.pnlLablel3 = New System.Windows.Forms.Panel
        Me.outsidePic_3 = New System.Windows.Forms.PictureBox
        Me.lblPanelPartnumber3 = New System.Windows.Forms.Label
        Me.OutsidePanel_1 = New System.Windows.Forms.Panel
        Me.InsidePanel_3 = New System.Windows.Forms.Panel
        Me.OutsidePanel_raceway = New System.Windows.Forms.Panel
        Me.InsidePanel_2 = New System.Windows.Forms.Panel
        Me.InsideStackOn_2 = New System.Windows.Forms.Label
        Me.InsidePanel_0 = New System.Windows.Forms.Panel
        Me.lblInMark2 = New System.Windows.Forms.Label
        Me.lblInMark3 = New System.Windows.Forms.Label
        Me.lblInMark0 = New System.Windows.Forms.Label
        Me.lblInMark1 = New System.Windows.Forms.Label
        Me.InsidePanel_raceway = New System.Windows.Forms.Panel
        Me.lblPanelType = New System.Windows.Forms.Label
        Me.picHeightBox = New System.Windows.Forms.Panel
        Me.lblTotalHeight = New System.Windows.Forms.Label
        Me.lblBaseHeight = New System.Windows.Forms.Label
        Me.LabelBaseHeight = New System.Windows.Forms.Label
        Me.lblNumberOfAddOn = New System.Windows.Forms.Label
        Me.lblAddOnHeight = New System.Windows.Forms.Label
        Me.LabelTotalHeight = New System.Windows.Forms.Label
        Me.LabelStackHeight = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabG_12 = New System.Windows.Forms.RadioButton
        Me.Tab_Page5 = New System.Windows.Forms.TabControl
        Me.tbstandard = New System.Windows.Forms.TabPage
        Me.Ex_Standard4 = New System.Windows.Forms.PictureBox
        Me.Label268 = New System.Windows.Forms.Label
        Me.Ex_Standard3 = New System.Windows.Forms.PictureBox
        Me.Ex_Standard0 = New System.Windows.Forms.PictureBox
        Me.Ex_Standard1 = New System.Windows.Forms.PictureBox
        Me.Ex_Standard2 = New System.Windows.Forms.PictureBox
        Me.PanelOptions1 = New System.Windows.Forms.PictureBox
        Me._lblComm_20 = New System.Windows.Forms.Label
        Me._lblComm_17 = New System.Windows.Forms.Label
        Me._lblComm_18 = New System.Windows.Forms.Label
        Me._lblComm_3 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.tbSemi_Seg = New System.Windows.Forms.TabPage
        Me.Paneloptions3 = New System.Windows.Forms.PictureBox
        Me.Ex_Semi_Segmented3 = New System.Windows.Forms.PictureBox
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.tbSegmented = New System.Windows.Forms.TabPage
        Me.Ex_Segmented4 = New System.Windows.Forms.PictureBox
        Me.Label252 = New System.Windows.Forms.Label
        Me.Paneloptions0 = New System.Windows.Forms.PictureBox
        Me.Label102 = New System.Windows.Forms.Label
        Me.Ex_Segmented2 = New System.Windows.Forms.PictureBox
        Me.Ex_Segmented3 = New System.Windows.Forms.PictureBox
        Me.Ex_Segmented0 = New System.Windows.Forms.PictureBox
        Me.Ex_Segmented1 = New System.Windows.Forms.PictureBox
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.tbSegmentedrail = New System.Windows.Forms.TabPage
        Me.Paneloptions4 = New System.Windows.Forms.PictureBox
        Me.Label182 = New System.Windows.Forms.Label
        Me.Ex_SegmentedRail2 = New System.Windows.Forms.PictureBox
        Me.Ex_SegmentedRail3 = New System.Windows.Forms.PictureBox
        Me.Ex_SegmentedRail0 = New System.Windows.Forms.PictureBox
        Me.Ex_SegmentedRail1 = New System.Windows.Forms.PictureBox
        Me.Label189 = New System.Windows.Forms.Label
        Me.Label190 = New System.Windows.Forms.Label
        Me.Label191 = New System.Windows.Forms.Label
        Me.Label181 = New System.Windows.Forms.Label
        Me.Tab_Page8 = New System.Windows.Forms.TabControl
        Me.TabPage20 = New System.Windows.Forms.TabPage
        Me.Label30 = New System.Windows.Forms.Label
        Me.Ex_ArchGlazed24 = New System.Windows.Forms.PictureBox
        Me.Ex_ArchGlazed15 = New System.Windows.Forms.PictureBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Ex_ArchGlazed30 = New System.Windows.Forms.PictureBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.TabPage23 = New System.Windows.Forms.TabPage
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Ex_ArchGlazedSymmetric30 = New System.Windows.Forms.PictureBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.Ex_ArchGlazedSymmetric24 = New System.Windows.Forms.PictureBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.Ex_ArchGlazedSymmetric15 = New System.Windows.Forms.PictureBox
        Me.TabPage27 = New System.Windows.Forms.TabPage
        Me.Ex_ArchGlazedCorridor15 = New System.Windows.Forms.PictureBox
        Me.Ex_ArchGlazedCorridor30 = New System.Windows.Forms.PictureBox
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Ex_ArchGlazedCorridor24 = New System.Windows.Forms.PictureBox
        Me.TabPage35 = New System.Windows.Forms.TabPage
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Ex_DoubleArchGlazed24 = New System.Windows.Forms.PictureBox
        Me.Ex_DoubleArchGlazed15 = New System.Windows.Forms.PictureBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.Ex_DoubleArchGlazed30 = New System.Windows.Forms.PictureBox
        Me.TabPage36 = New System.Windows.Forms.TabPage
        Me.Ex_DoubleArchGlazedSymmetric15 = New System.Windows.Forms.PictureBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.Ex_DoubleArchGlazedSymmetric24 = New System.Windows.Forms.PictureBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Ex_DoubleArchGlazedSymmetric30 = New System.Windows.Forms.PictureBox
        Me.TabPage37 = New System.Windows.Forms.TabPage
        Me.Label142 = New System.Windows.Forms.Label
        Me.Ex_ArchDoubleGlazedCorridor24 = New System.Windows.Forms.PictureBox
        Me.Label141 = New System.Windows.Forms.Label
        Me.Label136 = New System.Windows.Forms.Label
        Me.Ex_ArchDoubleGlazedCorridor15 = New System.Windows.Forms.PictureBox
        Me.Label103 = New System.Windows.Forms.Label
        Me.Ex_ArchDoubleGlazedCorridor30 = New System.Windows.Forms.PictureBox
        Me.Tab_Page9 = New System.Windows.Forms.TabControl
        Me.TabPage25 = New System.Windows.Forms.TabPage
        Me.Label245 = New System.Windows.Forms.Label
        Me.Ex_Architectural2 = New System.Windows.Forms.PictureBox
        Me.Label246 = New System.Windows.Forms.Label
        Me.Ex_Architectural1 = New System.Windows.Forms.PictureBox
        Me.Label244 = New System.Windows.Forms.Label
        Me.Ex_Architectural5 = New System.Windows.Forms.PictureBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Ex_Architectural11 = New System.Windows.Forms.PictureBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.Ex_Architectural10 = New System.Windows.Forms.PictureBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.Ex_Architectural8 = New System.Windows.Forms.PictureBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.Ex_Architectural6 = New System.Windows.Forms.PictureBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.Ex_Architectural3 = New System.Windows.Forms.PictureBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.Ex_Architectural0 = New System.Windows.Forms.PictureBox
        Me.TabPage26 = New System.Windows.Forms.TabPage
        Me.Ex_Architectural_corridor12 = New System.Windows.Forms.PictureBox
        Me.Label247 = New System.Windows.Forms.Label
        Me.Label248 = New System.Windows.Forms.Label
        Me.Ex_Architectural_corridor9 = New System.Windows.Forms.PictureBox
        Me.Label249 = New System.Windows.Forms.Label
        Me.Ex_Architectural_corridor21 = New System.Windows.Forms.PictureBox
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Ex_Architectural_corridor45 = New System.Windows.Forms.PictureBox
        Me.Label85 = New System.Windows.Forms.Label
        Me.Ex_Architectural_corridor36 = New System.Windows.Forms.PictureBox
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Ex_Architectural_corridor24 = New System.Windows.Forms.PictureBox
        Me.Label88 = New System.Windows.Forms.Label
        Me.Ex_Architectural_corridor15 = New System.Windows.Forms.PictureBox
        Me.Label89 = New System.Windows.Forms.Label
        Me.Ex_Architectural_corridor6 = New System.Windows.Forms.PictureBox
        Me.Label126 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Ex_Architectural_corridor30 = New System.Windows.Forms.PictureBox
        Me.TabG_17 = New System.Windows.Forms.RadioButton
        Me.Tab_Page11 = New System.Windows.Forms.TabControl
        Me.TabPage24 = New System.Windows.Forms.TabPage
        Me.Ex_Glazed21 = New System.Windows.Forms.PictureBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Ex_Glazed12 = New System.Windows.Forms.PictureBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label157 = New System.Windows.Forms.Label
        Me.Ex_Glazed15 = New System.Windows.Forms.PictureBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.Ex_Glazed24 = New System.Windows.Forms.PictureBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.Ex_Glazed30 = New System.Windows.Forms.PictureBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Ex_GlazedSymmetric21 = New System.Windows.Forms.PictureBox
        Me.Label120 = New System.Windows.Forms.Label
        Me.Ex_GlazedSymmetric12 = New System.Windows.Forms.PictureBox
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label156 = New System.Windows.Forms.Label
        Me.Ex_GlazedSymmetric15 = New System.Windows.Forms.PictureBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label154 = New System.Windows.Forms.Label
        Me.Ex_GlazedSymmetric30 = New System.Windows.Forms.PictureBox
        Me.Ex_GlazedSymmetric24 = New System.Windows.Forms.PictureBox
        Me.Label153 = New System.Windows.Forms.Label
        Me.TabPage13 = New System.Windows.Forms.TabPage
        Me.Ex_GlazedCorridor21 = New System.Windows.Forms.PictureBox
        Me.Label118 = New System.Windows.Forms.Label
        Me.Ex_GlazedCorridor12 = New System.Windows.Forms.PictureBox
        Me.Label117 = New System.Windows.Forms.Label
        Me.Ex_GlazedCorridor15 = New System.Windows.Forms.PictureBox
        Me.Label168 = New System.Windows.Forms.Label
        Me.Ex_GlazedCorridor30 = New System.Windows.Forms.PictureBox
        Me.Label164 = New System.Windows.Forms.Label
        Me.Label169 = New System.Windows.Forms.Label
        Me.Ex_GlazedCorridor24 = New System.Windows.Forms.PictureBox
        Me.Label170 = New System.Windows.Forms.Label
        Me.TabPage28 = New System.Windows.Forms.TabPage
        Me.Ex_DoubleGlazed21 = New System.Windows.Forms.PictureBox
        Me.Ex_DoubleGlazed12 = New System.Windows.Forms.PictureBox
        Me.Label121 = New System.Windows.Forms.Label
        Me.Ex_DoubleGlazed15 = New System.Windows.Forms.PictureBox
        Me.Ex_DoubleGlazed24 = New System.Windows.Forms.PictureBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Ex_DoubleGlazed30 = New System.Windows.Forms.PictureBox
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.TabPage29 = New System.Windows.Forms.TabPage
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Ex_DoubleGlazedSym21 = New System.Windows.Forms.PictureBox
        Me.Ex_DoubleGlazedSym15 = New System.Windows.Forms.PictureBox
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Ex_DoubleGlazedSym12 = New System.Windows.Forms.PictureBox
        Me.Ex_DoubleGlazedSym24 = New System.Windows.Forms.PictureBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Ex_DoubleGlazedSym30 = New System.Windows.Forms.PictureBox
        Me.TabPage34 = New System.Windows.Forms.TabPage
        Me.Ex_DoubleGlazedCorridor21 = New System.Windows.Forms.PictureBox
        Me.Label222 = New System.Windows.Forms.Label
        Me.Label155 = New System.Windows.Forms.Label
        Me.Label165 = New System.Windows.Forms.Label
        Me.Ex_DoubleGlazedCorridor12 = New System.Windows.Forms.PictureBox
        Me.Ex_DoubleGlazedCorridor30 = New System.Windows.Forms.PictureBox
        Me.Label124 = New System.Windows.Forms.Label
        Me.Label166 = New System.Windows.Forms.Label
        Me.Ex_DoubleGlazedCorridor24 = New System.Windows.Forms.PictureBox
        Me.Ex_DoubleGlazedCorridor15 = New System.Windows.Forms.PictureBox
        Me.Label167 = New System.Windows.Forms.Label
        Me.Tab_Page15 = New System.Windows.Forms.TabControl
        Me.TabPage12 = New System.Windows.Forms.TabPage
        Me.Label206 = New System.Windows.Forms.Label
        Me.Label209 = New System.Windows.Forms.Label
        Me.Ex_Baseboard4 = New System.Windows.Forms.PictureBox
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.Label269 = New System.Windows.Forms.Label
        Me.Ex_Baseboard5 = New System.Windows.Forms.PictureBox
        Me.Label208 = New System.Windows.Forms.Label
        Me.TabPage19 = New System.Windows.Forms.TabPage
        Me.Label273 = New System.Windows.Forms.Label
        Me.Ex_Baseboard6 = New System.Windows.Forms.PictureBox
        Me.Label207 = New System.Windows.Forms.Label
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.Label205 = New System.Windows.Forms.Label
        Me.Ex_Baseboard1 = New System.Windows.Forms.PictureBox
        Me.Label173 = New System.Windows.Forms.Label
        Me.TabPage22 = New System.Windows.Forms.TabPage
        Me.Label274 = New System.Windows.Forms.Label
        Me.Ex_Baseboard2 = New System.Windows.Forms.PictureBox
        Me.Label174 = New System.Windows.Forms.Label
        Me.TabPage38 = New System.Windows.Forms.TabPage
        Me.Label275 = New System.Windows.Forms.Label
        Me.Ex_Baseboard3 = New System.Windows.Forms.PictureBox
        Me.Label175 = New System.Windows.Forms.Label
        Me.Tab_Page6 = New System.Windows.Forms.TabControl
        Me.KPO = New System.Windows.Forms.TabPage
        Me.Label278 = New System.Windows.Forms.Label
        Me.pnlAddOn = New System.Windows.Forms.Panel
        Me.Label163 = New System.Windows.Forms.Label
        Me.lblAddOnNumber10 = New System.Windows.Forms.Label
        Me.Ex_AddFrame_11 = New System.Windows.Forms.PictureBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.lblAddOnNumber11 = New System.Windows.Forms.Label
        Me.Ex_AddFrame_10 = New System.Windows.Forms.PictureBox
        Me.Label250 = New System.Windows.Forms.Label
        Me.lblAddOnNumber4 = New System.Windows.Forms.Label
        Me.Ex_AddFrame_4 = New System.Windows.Forms.PictureBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblAddOnNumber3 = New System.Windows.Forms.Label
        Me.lblAddOnNumber5 = New System.Windows.Forms.Label
        Me.Ex_AddFrame_5 = New System.Windows.Forms.PictureBox
        Me.Label139 = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.Label137 = New System.Windows.Forms.Label
        Me.Label138 = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.lblAddOnNumber1 = New System.Windows.Forms.Label
        Me.lblAddOnNumber0 = New System.Windows.Forms.Label
        Me.Label132 = New System.Windows.Forms.Label
        Me.Ex_AddFrame_2 = New System.Windows.Forms.PictureBox
        Me.lblAddOnNumber2 = New System.Windows.Forms.Label
        Me.Ex_AddFrame_3 = New System.Windows.Forms.PictureBox
        Me.Ex_AddFrame_0 = New System.Windows.Forms.PictureBox
        Me.Ex_AddFrame_1 = New System.Windows.Forms.PictureBox
        Me.KPOB = New System.Windows.Forms.TabPage
        Me.Label279 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label251 = New System.Windows.Forms.Label
        Me.lblAddOnNumber7 = New System.Windows.Forms.Label
        Me.Ex_AddFrame_7 = New System.Windows.Forms.PictureBox
        Me.Label253 = New System.Windows.Forms.Label
        Me.Label254 = New System.Windows.Forms.Label
        Me.lblAddOnNumber6 = New System.Windows.Forms.Label
        Me.Ex_AddFrame_9 = New System.Windows.Forms.PictureBox
        Me.Ex_AddFrame_8 = New System.Windows.Forms.PictureBox
        Me.Label258 = New System.Windows.Forms.Label
        Me.Label259 = New System.Windows.Forms.Label
        Me.Label260 = New System.Windows.Forms.Label
        Me.Label261 = New System.Windows.Forms.Label
        Me.Label262 = New System.Windows.Forms.Label
        Me.Label263 = New System.Windows.Forms.Label
        Me.lblAddOnNumber9 = New System.Windows.Forms.Label
        Me.lblAddOnNumber8 = New System.Windows.Forms.Label
        Me.Label266 = New System.Windows.Forms.Label
        Me.Ex_AddFrame_6 = New System.Windows.Forms.PictureBox
        Me.Tab_Page12 = New System.Windows.Forms.TabControl
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label277 = New System.Windows.Forms.Label
        Me.Ex_Acoustic_Power12 = New System.Windows.Forms.PictureBox
        Me.Ex_Acoustic_Power36 = New System.Windows.Forms.PictureBox
        Me.Label230 = New System.Windows.Forms.Label
        Me.Ex_Acoustic_Power9 = New System.Windows.Forms.PictureBox
        Me.Label229 = New System.Windows.Forms.Label
        Me.Ex_Acoustic_Power21 = New System.Windows.Forms.PictureBox
        Me.Label228 = New System.Windows.Forms.Label
        Me.Ex_Acoustic_Power24 = New System.Windows.Forms.PictureBox
        Me.Label161 = New System.Windows.Forms.Label
        Me.Label162 = New System.Windows.Forms.Label
        Me.Ex_Acoustic_Power30 = New System.Windows.Forms.PictureBox
        Me.Label171 = New System.Windows.Forms.Label
        Me.Ex_Acoustic_Power15 = New System.Windows.Forms.PictureBox
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.Label100 = New System.Windows.Forms.Label
        Me.Ex_Fabric_Power36 = New System.Windows.Forms.PictureBox
        Me.Label276 = New System.Windows.Forms.Label
        Me.Ex_Fabric_Power12 = New System.Windows.Forms.PictureBox
        Me.Label231 = New System.Windows.Forms.Label
        Me.Ex_Fabric_Power9 = New System.Windows.Forms.PictureBox
        Me.Label232 = New System.Windows.Forms.Label
        Me.Ex_Fabric_Power21 = New System.Windows.Forms.PictureBox
        Me.Label233 = New System.Windows.Forms.Label
        Me.Ex_Fabric_Power24 = New System.Windows.Forms.PictureBox
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Ex_Fabric_Power30 = New System.Windows.Forms.PictureBox
        Me.Label160 = New System.Windows.Forms.Label
        Me.Ex_Fabric_Power15 = New System.Windows.Forms.PictureBox
        Me.TabPage17 = New System.Windows.Forms.TabPage
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.Ex_Wood_Power3 = New System.Windows.Forms.PictureBox
        Me.Label112 = New System.Windows.Forms.Label
        Me.Ex_Wood_Power1 = New System.Windows.Forms.PictureBox
        Me.TabPage16 = New System.Windows.Forms.TabPage
        Me.Label235 = New System.Windows.Forms.Label
        Me.Ex_Internationai_Power9 = New System.Windows.Forms.PictureBox
        Me.Label236 = New System.Windows.Forms.Label
        Me.Ex_Internationai_Power21 = New System.Windows.Forms.PictureBox
        Me.Label234 = New System.Windows.Forms.Label
        Me.Ex_Internationai_Power24 = New System.Windows.Forms.PictureBox
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label158 = New System.Windows.Forms.Label
        Me.Ex_Internationai_Power30 = New System.Windows.Forms.PictureBox
        Me.Label159 = New System.Windows.Forms.Label
        Me.Ex_Internationai_Power15 = New System.Windows.Forms.PictureBox
        Me.TabPage39 = New System.Windows.Forms.TabPage
        Me.Label272 = New System.Windows.Forms.Label
        Me.Label178 = New System.Windows.Forms.Label
        Me.ex_Metal_Power2 = New System.Windows.Forms.PictureBox
        Me.ex_Metal_Power10 = New System.Windows.Forms.PictureBox
        Me.Label179 = New System.Windows.Forms.Label
        Me.ex_Metal_Power1 = New System.Windows.Forms.PictureBox
        Me.Label264 = New System.Windows.Forms.Label
        Me.ex_Metal_Power5 = New System.Windows.Forms.PictureBox
        Me.Label265 = New System.Windows.Forms.Label
        Me.ex_Metal_Power6 = New System.Windows.Forms.PictureBox
        Me.Label267 = New System.Windows.Forms.Label
        Me.Label270 = New System.Windows.Forms.Label
        Me.ex_Metal_Power8 = New System.Windows.Forms.PictureBox
        Me.Label271 = New System.Windows.Forms.Label
        Me.ex_Metal_Power3 = New System.Windows.Forms.PictureBox
        Me.Tab_Page17 = New System.Windows.Forms.TabControl
        Me.TabPage42 = New System.Windows.Forms.TabPage
        Me.Label300 = New System.Windows.Forms.Label
        Me.ex_Metal_FS7 = New System.Windows.Forms.PictureBox
        Me.Label301 = New System.Windows.Forms.Label
        Me.ex_Metal_FS4 = New System.Windows.Forms.PictureBox
        Me.Label302 = New System.Windows.Forms.Label
        Me.Label303 = New System.Windows.Forms.Label
        Me.Label304 = New System.Windows.Forms.Label
        Me.ex_Metal_FS9 = New System.Windows.Forms.PictureBox
        Me.ex_Metal_FS11 = New System.Windows.Forms.PictureBox
        Me.TabPage43 = New System.Windows.Forms.TabPage
        Me.Label305 = New System.Windows.Forms.Label
        Me.ex_Metal_FSC7 = New System.Windows.Forms.PictureBox
        Me.Label306 = New System.Windows.Forms.Label
        Me.ex_Metal_FSC4 = New System.Windows.Forms.PictureBox
        Me.Label307 = New System.Windows.Forms.Label
        Me.Label308 = New System.Windows.Forms.Label
        Me.Label309 = New System.Windows.Forms.Label
        Me.ex_Metal_FSC9 = New System.Windows.Forms.PictureBox
        Me.ex_Metal_FSC11 = New System.Windows.Forms.PictureBox
        Me.Tab_Page16 = New System.Windows.Forms.TabControl
        Me.TabPage40 = New System.Windows.Forms.TabPage
        Me.Label280 = New System.Windows.Forms.Label
        Me.ex_Metal5 = New System.Windows.Forms.PictureBox
        Me.Label281 = New System.Windows.Forms.Label
        Me.ex_Metal2 = New System.Windows.Forms.PictureBox
        Me.Label282 = New System.Windows.Forms.Label
        Me.ex_Metal1 = New System.Windows.Forms.PictureBox
        Me.Label283 = New System.Windows.Forms.Label
        Me.Label284 = New System.Windows.Forms.Label
        Me.ex_Metal12 = New System.Windows.Forms.PictureBox
        Me.Label285 = New System.Windows.Forms.Label
        Me.ex_Metal10 = New System.Windows.Forms.PictureBox
        Me.Label286 = New System.Windows.Forms.Label
        Me.ex_Metal8 = New System.Windows.Forms.PictureBox
        Me.Label287 = New System.Windows.Forms.Label
        Me.ex_Metal6 = New System.Windows.Forms.PictureBox
        Me.Label288 = New System.Windows.Forms.Label
        Me.ex_Metal3 = New System.Windows.Forms.PictureBox
        Me.Label289 = New System.Windows.Forms.Label
        Me.ex_Metal0 = New System.Windows.Forms.PictureBox
        Me.TabPage41 = New System.Windows.Forms.TabPage
        Me.Label290 = New System.Windows.Forms.Label
        Me.ex_Metal_CW2 = New System.Windows.Forms.PictureBox
        Me.Label291 = New System.Windows.Forms.Label
        Me.ex_Metal_CW1 = New System.Windows.Forms.PictureBox
        Me.Label292 = New System.Windows.Forms.Label
        Me.ex_Metal_CW5 = New System.Windows.Forms.PictureBox
        Me.Label293 = New System.Windows.Forms.Label
        Me.Label294 = New System.Windows.Forms.Label
        Me.ex_Metal_CW12 = New System.Windows.Forms.PictureBox
        Me.Label295 = New System.Windows.Forms.Label
        Me.ex_Metal_CW10 = New System.Windows.Forms.PictureBox
        Me.Label296 = New System.Windows.Forms.Label
        Me.ex_Metal_CW8 = New System.Windows.Forms.PictureBox
        Me.Label297 = New System.Windows.Forms.Label
        Me.ex_Metal_CW6 = New System.Windows.Forms.PictureBox
        Me.Label298 = New System.Windows.Forms.Label
        Me.ex_Metal_CW3 = New System.Windows.Forms.PictureBox
        Me.Label299 = New System.Windows.Forms.Label
        Me.ex_Metal_CW0 = New System.Windows.Forms.PictureBox
        Me.Tab_Page14 = New System.Windows.Forms.TabControl
        Me.TabPage32 = New System.Windows.Forms.TabPage
        Me.Label224 = New System.Windows.Forms.Label
        Me.Ex_Fabric_FloorFlush29 = New System.Windows.Forms.PictureBox
        Me.Label149 = New System.Windows.Forms.Label
        Me.Ex_Fabric_FloorFlush20 = New System.Windows.Forms.PictureBox
        Me.Label150 = New System.Windows.Forms.Label
        Me.Label152 = New System.Windows.Forms.Label
        Me.Label151 = New System.Windows.Forms.Label
        Me.Ex_Fabric_FloorFlush35 = New System.Windows.Forms.PictureBox
        Me.Ex_Fabric_FloorFlush41 = New System.Windows.Forms.PictureBox
        Me.TabPage33 = New System.Windows.Forms.TabPage
        Me.Label225 = New System.Windows.Forms.Label
        Me.Ex_Fabric_FloorFlushCW29 = New System.Windows.Forms.PictureBox
        Me.Label214 = New System.Windows.Forms.Label
        Me.Ex_Fabric_FloorFlushCW20 = New System.Windows.Forms.PictureBox
        Me.Label215 = New System.Windows.Forms.Label
        Me.Label217 = New System.Windows.Forms.Label
        Me.Label216 = New System.Windows.Forms.Label
        Me.Ex_Fabric_FloorFlushCW35 = New System.Windows.Forms.PictureBox
        Me.Ex_Fabric_FloorFlushCW41 = New System.Windows.Forms.PictureBox
        Me.Tab_Page13 = New System.Windows.Forms.TabControl
        Me.TabPage30 = New System.Windows.Forms.TabPage
        Me.Label198 = New System.Windows.Forms.Label
        Me.Ex_Acoustic_FloorFlush29 = New System.Windows.Forms.PictureBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.Ex_Acoustic_FloorFlush41 = New System.Windows.Forms.PictureBox
        Me.Label127 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.Ex_Acoustic_FloorFlush20 = New System.Windows.Forms.PictureBox
        Me.Ex_Acoustic_FloorFlush35 = New System.Windows.Forms.PictureBox
        Me.TabPage31 = New System.Windows.Forms.TabPage
        Me.Label199 = New System.Windows.Forms.Label
        Me.Ex_Acoustic_FloorFlushCW29 = New System.Windows.Forms.PictureBox
        Me.Label210 = New System.Windows.Forms.Label
        Me.Ex_Acoustic_FloorFlushCW20 = New System.Windows.Forms.PictureBox
        Me.Label211 = New System.Windows.Forms.Label
        Me.Label213 = New System.Windows.Forms.Label
        Me.Label212 = New System.Windows.Forms.Label
        Me.Ex_Acoustic_FloorFlushCW35 = New System.Windows.Forms.PictureBox
        Me.Ex_Acoustic_FloorFlushCW41 = New System.Windows.Forms.PictureBox
        Me.Tab_Page3 = New System.Windows.Forms.TabControl
        Me.TabPage18 = New System.Windows.Forms.TabPage
        Me.Label242 = New System.Windows.Forms.Label
        Me.Ex_Whiteboard21 = New System.Windows.Forms.PictureBox
        Me.Label243 = New System.Windows.Forms.Label
        Me.Ex_Whiteboard12 = New System.Windows.Forms.PictureBox
        Me.Label241 = New System.Windows.Forms.Label
        Me.Label180 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Ex_Whiteboard30 = New System.Windows.Forms.PictureBox
        Me.Label172 = New System.Windows.Forms.Label
        Me.Ex_Whiteboard15 = New System.Windows.Forms.PictureBox
        Me.Ex_Whiteboard36 = New System.Windows.Forms.PictureBox
        Me.Ex_Whiteboard24 = New System.Windows.Forms.PictureBox
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label240 = New System.Windows.Forms.Label
        Me.Label239 = New System.Windows.Forms.Label
        Me.Ex_WhiteboardNO21 = New System.Windows.Forms.PictureBox
        Me.Label238 = New System.Windows.Forms.Label
        Me.Ex_WhiteboardNO12 = New System.Windows.Forms.PictureBox
        Me.Ex_WhiteboardNO24 = New System.Windows.Forms.PictureBox
        Me.Ex_WhiteboardNO15 = New System.Windows.Forms.PictureBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Ex_WhiteboardNO30 = New System.Windows.Forms.PictureBox
        Me.Label176 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Ex_WhiteboardNO36 = New System.Windows.Forms.PictureBox
        Me.Tab_Page10 = New System.Windows.Forms.TabControl
        Me.TabPage11 = New System.Windows.Forms.TabPage
        Me.Label201 = New System.Windows.Forms.Label
        Me.Ex_Fabric2 = New System.Windows.Forms.PictureBox
        Me.Label202 = New System.Windows.Forms.Label
        Me.Ex_Fabric1 = New System.Windows.Forms.PictureBox
        Me.Label200 = New System.Windows.Forms.Label
        Me.Ex_Fabric5 = New System.Windows.Forms.PictureBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Ex_Fabric12 = New System.Windows.Forms.PictureBox
        Me.Label129 = New System.Windows.Forms.Label
        Me.Ex_Fabric10 = New System.Windows.Forms.PictureBox
        Me.Label130 = New System.Windows.Forms.Label
        Me.Ex_Fabric8 = New System.Windows.Forms.PictureBox
        Me.Label131 = New System.Windows.Forms.Label
        Me.Ex_Fabric6 = New System.Windows.Forms.PictureBox
        Me.Label135 = New System.Windows.Forms.Label
        Me.Ex_Fabric3 = New System.Windows.Forms.PictureBox
        Me.Label143 = New System.Windows.Forms.Label
        Me.Ex_Fabric0 = New System.Windows.Forms.PictureBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label204 = New System.Windows.Forms.Label
        Me.Ex_Fabric_CorridorWidth2 = New System.Windows.Forms.PictureBox
        Me.Label223 = New System.Windows.Forms.Label
        Me.Ex_Fabric_CorridorWidth1 = New System.Windows.Forms.PictureBox
        Me.Label203 = New System.Windows.Forms.Label
        Me.Ex_Fabric_CorridorWidth5 = New System.Windows.Forms.PictureBox
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Ex_Fabric_CorridorWidth12 = New System.Windows.Forms.PictureBox
        Me.Label144 = New System.Windows.Forms.Label
        Me.Ex_Fabric_CorridorWidth10 = New System.Windows.Forms.PictureBox
        Me.Label145 = New System.Windows.Forms.Label
        Me.Ex_Fabric_CorridorWidth8 = New System.Windows.Forms.PictureBox
        Me.Label146 = New System.Windows.Forms.Label
        Me.Ex_Fabric_CorridorWidth6 = New System.Windows.Forms.PictureBox
        Me.Label147 = New System.Windows.Forms.Label
        Me.Ex_Fabric_CorridorWidth3 = New System.Windows.Forms.PictureBox
        Me.Label148 = New System.Windows.Forms.Label
        Me.Ex_Fabric_CorridorWidth0 = New System.Windows.Forms.PictureBox
        Me.Tab_Page7 = New System.Windows.Forms.TabControl
        Me.TabPage15 = New System.Windows.Forms.TabPage
        Me.Label14 = New System.Windows.Forms.Label
        Me.Ex_Door = New System.Windows.Forms.PictureBox
        Me.PanelOptions2 = New System.Windows.Forms.PictureBox
        Me.Tab_Page1 = New System.Windows.Forms.TabControl
        Me.Acoustic = New System.Windows.Forms.TabPage
        Me.Label194 = New System.Windows.Forms.Label
        Me.Ex_Acoustic4 = New System.Windows.Forms.PictureBox
        Me.Label192 = New System.Windows.Forms.Label
        Me.Ex_Acoustic2 = New System.Windows.Forms.PictureBox
        Me.Label193 = New System.Windows.Forms.Label
        Me.Ex_Acoustic1 = New System.Windows.Forms.PictureBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Ex_Acoustic12 = New System.Windows.Forms.PictureBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Ex_Acoustic10 = New System.Windows.Forms.PictureBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Ex_Acoustic8 = New System.Windows.Forms.PictureBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Ex_Acoustic6 = New System.Windows.Forms.PictureBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Ex_Acoustic3 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Ex_Acoustic0 = New System.Windows.Forms.PictureBox
        Me.ASquare = New System.Windows.Forms.TabPage
        Me.Label196 = New System.Windows.Forms.Label
        Me.Ex_Acoustic_Corridor2 = New System.Windows.Forms.PictureBox
        Me.Label197 = New System.Windows.Forms.Label
        Me.Ex_Acoustic_Corridor1 = New System.Windows.Forms.PictureBox
        Me.Label195 = New System.Windows.Forms.Label
        Me.Ex_Acoustic_Corridor5 = New System.Windows.Forms.PictureBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Ex_Acoustic_Corridor12 = New System.Windows.Forms.PictureBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Ex_Acoustic_Corridor10 = New System.Windows.Forms.PictureBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Ex_Acoustic_Corridor8 = New System.Windows.Forms.PictureBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.Ex_Acoustic_Corridor6 = New System.Windows.Forms.PictureBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Ex_Acoustic_Corridor3 = New System.Windows.Forms.PictureBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Ex_Acoustic_Corridor0 = New System.Windows.Forms.PictureBox
        Me.Tab_Page4 = New System.Windows.Forms.TabControl
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.Label226 = New System.Windows.Forms.Label
        Me.Ex_Wood9 = New System.Windows.Forms.PictureBox
        Me.Label184 = New System.Windows.Forms.Label
        Me.Ex_Wood15 = New System.Windows.Forms.PictureBox
        Me.Label187 = New System.Windows.Forms.Label
        Me.Ex_Wood6 = New System.Windows.Forms.PictureBox
        Me.Label188 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label227 = New System.Windows.Forms.Label
        Me.Label185 = New System.Windows.Forms.Label
        Me.Label186 = New System.Windows.Forms.Label
        Me.Ex_WoodCorridor9 = New System.Windows.Forms.PictureBox
        Me.Ex_WoodCorridor15 = New System.Windows.Forms.PictureBox
        Me.Ex_WoodCorridor6 = New System.Windows.Forms.PictureBox
        Me.Label183 = New System.Windows.Forms.Label
        Me.Tab_Page2 = New System.Windows.Forms.TabControl
        Me.TabPage14 = New System.Windows.Forms.TabPage
        Me.Label257 = New System.Windows.Forms.Label
        Me.Label237 = New System.Windows.Forms.Label
        Me.Ex_Accessory2 = New System.Windows.Forms.PictureBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Ex_Accessory0 = New System.Windows.Forms.PictureBox
        Me.Label177 = New System.Windows.Forms.Label
        Me.Ex_Accessory3 = New System.Windows.Forms.PictureBox
        Me.Tab_Page0 = New System.Windows.Forms.TabControl
        Me.TabPage21 = New System.Windows.Forms.TabPage
        Me.Label255 = New System.Windows.Forms.Label
        Me.Ex_Architectural_Floor29 = New System.Windows.Forms.PictureBox
        Me.Label90 = New System.Windows.Forms.Label
        Me.Ex_Architectural_Floor20 = New System.Windows.Forms.PictureBox
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Ex_Architectural_Floor35 = New System.Windows.Forms.PictureBox
        Me.Ex_Architectural_Floor41 = New System.Windows.Forms.PictureBox
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.Label256 = New System.Windows.Forms.Label
        Me.Ex_Arch_Floor_Corridor29 = New System.Windows.Forms.PictureBox
        Me.Label218 = New System.Windows.Forms.Label
        Me.Ex_Arch_Floor_Corridor20 = New System.Windows.Forms.PictureBox
        Me.Label219 = New System.Windows.Forms.Label
        Me.Label221 = New System.Windows.Forms.Label
        Me.Label220 = New System.Windows.Forms.Label
        Me.Ex_Arch_Floor_Corridor35 = New System.Windows.Forms.PictureBox
        Me.Ex_Arch_Floor_Corridor41 = New System.Windows.Forms.PictureBox
        Me.StatusBar = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel0 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel7 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel8 = New System.Windows.Forms.ToolStripStatusLabel
        Me.picStatusBarColor = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.mnuPopupPanel = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuCatalogView_Panel = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCPanel = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCSpecial = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCRemoveSpecial = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuCRemoveTop = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCRemoveAll = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCClearAllElements = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCClearAll = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuCMatch = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuCProperties = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPopupTile = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuCatalogView_Tile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuMakeSpecials = New System.Windows.Forms.ToolStripMenuItem
        Me.munRemoveSpecials = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTileColor = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTileToDefault = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDefaultToTile = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuEditColor = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGlazingFinish = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPattern = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPowerType = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuInsertTile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDeleteTile = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuTileProperties = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuToolBar = New System.Windows.Forms.ToolStrip
        Me.btNew = New System.Windows.Forms.ToolStripButton
        Me.btOpen = New System.Windows.Forms.ToolStripButton
        Me.btSave = New System.Windows.Forms.ToolStripButton
        Me.btSaveAs = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.btPrint = New System.Windows.Forms.ToolStripButton
        Me.btPreviewPanelType = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.btPN = New System.Windows.Forms.ToolStripButton
        Me.btGraphic = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator
        Me.btCatalogView = New System.Windows.Forms.ToolStripButton
        Me.btOnTop = New System.Windows.Forms.ToolStripButton
        Me.btStatus = New System.Windows.Forms.ToolStripButton
        Me.btToolTip = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator
        Me.btHelp = New System.Windows.Forms.ToolStripButton
        Me.btExit = New System.Windows.Forms.ToolStripButton
        Me.mnuMain = New System.Windows.Forms.MenuStrip
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuNew = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOpen = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuImport = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuSave = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSaveAs = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuPreviewPanelType = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPrint = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuClose = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuView = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPN = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGraphic = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuStatusbar = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOnTop = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPath = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuShowTip = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOptions = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSIFOptions = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSIFTag3SideLevel = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSIFTag3Color = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuSIFTAG2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuSIFTag1 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPanelOptions = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuRemoveTop = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRemoveAll = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuClearAll = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuMatch = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuProperties = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPopup_File = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuCOpen = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSelectAll = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCPreview = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDelete = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuRefresh = New System.Windows.Forms.ToolStripMenuItem
        Me.pnlGroup.SuspendLayout()
        Me.fraPanelInfo.SuspendLayout()
        Me.pnlTileProperty.SuspendLayout()
        Me.fraSave.SuspendLayout()
        Me.pnlDesign.SuspendLayout()
        Me.pnlType.SuspendLayout()
        Me.pnlTopTrim.SuspendLayout()
        CType(Me.picTopTrimOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSideLabel.SuspendLayout()
        Me.pnlLablel0.SuspendLayout()
        CType(Me.outsidePic_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLablel1.SuspendLayout()
        CType(Me.outsidePic_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OutsidePanel_0.SuspendLayout()
        Me.pnlLablel2.SuspendLayout()
        CType(Me.outsidePic_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLablel3.SuspendLayout()
        CType(Me.outsidePic_3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InsidePanel_2.SuspendLayout()
        Me.InsidePanel_0.SuspendLayout()
        Me.picHeightBox.SuspendLayout()
        Me.Tab_Page5.SuspendLayout()
        Me.tbstandard.SuspendLayout()
        CType(Me.Ex_Standard4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Standard3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Standard0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Standard1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Standard2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelOptions1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbSemi_Seg.SuspendLayout()
        CType(Me.Paneloptions3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Semi_Segmented3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbSegmented.SuspendLayout()
        CType(Me.Ex_Segmented4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Paneloptions0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Segmented2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Segmented3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Segmented0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Segmented1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbSegmentedrail.SuspendLayout()
        CType(Me.Paneloptions4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_SegmentedRail2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_SegmentedRail3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_SegmentedRail0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_SegmentedRail1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page8.SuspendLayout()
        Me.TabPage20.SuspendLayout()
        CType(Me.Ex_ArchGlazed24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_ArchGlazed15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_ArchGlazed30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage23.SuspendLayout()
        CType(Me.Ex_ArchGlazedSymmetric30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_ArchGlazedSymmetric24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_ArchGlazedSymmetric15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage27.SuspendLayout()
        CType(Me.Ex_ArchGlazedCorridor15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_ArchGlazedCorridor30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_ArchGlazedCorridor24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage35.SuspendLayout()
        CType(Me.Ex_DoubleArchGlazed24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_DoubleArchGlazed15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_DoubleArchGlazed30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage36.SuspendLayout()
        CType(Me.Ex_DoubleArchGlazedSymmetric15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_DoubleArchGlazedSymmetric24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_DoubleArchGlazedSymmetric30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage37.SuspendLayout()
        CType(Me.Ex_ArchDoubleGlazedCorridor24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_ArchDoubleGlazedCorridor15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_ArchDoubleGlazedCorridor30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page9.SuspendLayout()
        Me.TabPage25.SuspendLayout()
        CType(Me.Ex_Architectural2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Architectural1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Architectural5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Architectural11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Architectural10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Architectural8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Architectural6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Architectural3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Architectural0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage26.SuspendLayout()
        CType(Me.Ex_Architectural_corridor12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Architectural_corridor9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Architectural_corridor21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Architectural_corridor45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Architectural_corridor36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Architectural_corridor24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Architectural_corridor15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Architectural_corridor6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Architectural_corridor30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page11.SuspendLayout()
        Me.TabPage24.SuspendLayout()
        CType(Me.Ex_Glazed21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.Ex_GlazedSymmetric21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_GlazedSymmetric12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_GlazedSymmetric15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_GlazedSymmetric30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_GlazedSymmetric24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage13.SuspendLayout()
        CType(Me.Ex_GlazedCorridor21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_GlazedCorridor12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_GlazedCorridor15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_GlazedCorridor30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_GlazedCorridor24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage28.SuspendLayout()
        CType(Me.Ex_DoubleGlazed21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_DoubleGlazed12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_DoubleGlazed15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_DoubleGlazed24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_DoubleGlazed30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage29.SuspendLayout()
        CType(Me.Ex_DoubleGlazedSym21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_DoubleGlazedSym15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_DoubleGlazedSym12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_DoubleGlazedSym24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_DoubleGlazedSym30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage34.SuspendLayout()
        CType(Me.Ex_DoubleGlazedCorridor21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_DoubleGlazedCorridor12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_DoubleGlazedCorridor30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_DoubleGlazedCorridor24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_DoubleGlazedCorridor15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page15.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        CType(Me.Ex_Baseboard4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage10.SuspendLayout()
        CType(Me.Ex_Baseboard5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage19.SuspendLayout()
        CType(Me.Ex_Baseboard6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        CType(Me.Ex_Baseboard1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage22.SuspendLayout()
        CType(Me.Ex_Baseboard2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage38.SuspendLayout()
        CType(Me.Ex_Baseboard3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page6.SuspendLayout()
        Me.KPO.SuspendLayout()
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
        Me.InitializeComponentPart10()
        Me.InitializeComponentPart11()
    End Sub
#End Region
End Class
