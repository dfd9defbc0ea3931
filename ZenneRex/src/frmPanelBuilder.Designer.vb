Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager
        resources = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.StatusBar = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel0 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel7 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel8 = New System.Windows.Forms.ToolStripStatusLabel
        Me.picStatusBarColor = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.mnuPopupTile = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuMakeSpecials = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTileColor = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTileToDefault = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDefaultToTile = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuEditColor = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCatalogView_Tile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGlazingFinish = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPattern = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPowerType = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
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
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.mnuPopupPanel = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuCPanel = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCatalogView_Panel = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuCRemoveTop = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCRemoveAll = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCClearAllElements = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCClearAll = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuCMatch = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuCProperties = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabG_9 = New System.Windows.Forms.RadioButton
        Me.TabG_4 = New System.Windows.Forms.RadioButton
        Me.TabG_11 = New System.Windows.Forms.RadioButton
        Me.TabG_2 = New System.Windows.Forms.RadioButton
        Me.TabG_1 = New System.Windows.Forms.RadioButton
        Me.TabG_6 = New System.Windows.Forms.RadioButton
        Me.TabG_5 = New System.Windows.Forms.RadioButton
        Me.TabG_13 = New System.Windows.Forms.RadioButton
        Me.TabG_10 = New System.Windows.Forms.RadioButton
        Me.TabG_8 = New System.Windows.Forms.RadioButton
        Me.TabG_3 = New System.Windows.Forms.RadioButton
        Me.lblNumberOfAddOn = New System.Windows.Forms.Label
        Me.TabG_12 = New System.Windows.Forms.RadioButton
        Me.KPO = New System.Windows.Forms.TabPage
        Me.Label278 = New System.Windows.Forms.Label
        Me.pnlAddOn = New System.Windows.Forms.Panel
        Me.Label250 = New System.Windows.Forms.Label
        Me.lblAddOnNumber4 = New System.Windows.Forms.Label
        Me.Ex_AddFrame_4 = New System.Windows.Forms.PictureBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblAddOnNumber3 = New System.Windows.Forms.Label
        Me.lblAddOnNumber5 = New System.Windows.Forms.Label
        Me.Ex_AddFrame_5 = New System.Windows.Forms.PictureBox
        Me.Ex_AddFrame_1 = New System.Windows.Forms.PictureBox
        Me.Ex_AddFrame_0 = New System.Windows.Forms.PictureBox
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
        Me.Label157 = New System.Windows.Forms.Label
        Me.pnlGroup = New System.Windows.Forms.Panel
        Me.pnlProperty = New System.Windows.Forms.Panel
        Me.cboTypes = New System.Windows.Forms.ComboBox
        Me.txtPanelTypeDescription = New System.Windows.Forms.TextBox
        Me.lstTypesList = New System.Windows.Forms.ListBox
        Me.PropertyGrid = New System.Windows.Forms.PropertyGrid
        Me.lblProperty = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.tlbPanelType = New System.Windows.Forms.ToolStrip
        Me.btnSavePanelType = New System.Windows.Forms.ToolStripButton
        Me.btnOpenPanelType = New System.Windows.Forms.ToolStripButton
        Me.btnPreviewPanelType = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.mnuDeleteType = New System.Windows.Forms.ToolStripButton
        Me.mnuRefreshType = New System.Windows.Forms.ToolStripButton
        Me.Label34 = New System.Windows.Forms.Label
        Me.TabG_7 = New System.Windows.Forms.RadioButton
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
        Me.lblPanelOut0 = New System.Windows.Forms.Label
        Me.OutsidePanel_3 = New System.Windows.Forms.Panel
        Me.pnlLablel1 = New System.Windows.Forms.Panel
        Me.outsidePic_1 = New System.Windows.Forms.PictureBox
        Me.lblPanelOut1 = New System.Windows.Forms.Label
        Me.OutsidePanel_0 = New System.Windows.Forms.Panel
        Me.lblOutMark2 = New System.Windows.Forms.Label
        Me.lblOutMark3 = New System.Windows.Forms.Label
        Me.lblOutMark1 = New System.Windows.Forms.Label
        Me.lblOutMark0 = New System.Windows.Forms.Label
        Me.pnlLablel2 = New System.Windows.Forms.Panel
        Me.outsidePic_2 = New System.Windows.Forms.PictureBox
        Me.lblPanelOut2 = New System.Windows.Forms.Label
        Me.pnlLablel3 = New System.Windows.Forms.Panel
        Me.outsidePic_3 = New System.Windows.Forms.PictureBox
        Me.lblPanelOut3 = New System.Windows.Forms.Label
        Me.OutsidePanel_1 = New System.Windows.Forms.Panel
        Me.InsidePanel_3 = New System.Windows.Forms.Panel
        Me.OutsidePanel_raceway = New System.Windows.Forms.Panel
        Me.InsidePanel_2 = New System.Windows.Forms.Panel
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
        Me.lblAddOnHeight = New System.Windows.Forms.Label
        Me.LabelTotalHeight = New System.Windows.Forms.Label
        Me.LabelStackHeight = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Tab_Page4 = New System.Windows.Forms.TabControl
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.Ex_Wood3 = New TLE_EuroPad
        Me.Ex_Wood1 = New TLE_EuroPad
        Me.Ex_Wood0 = New TLE_EuroPad
        Me.Label226 = New System.Windows.Forms.Label
        Me.Label184 = New System.Windows.Forms.Label
        Me.Label187 = New System.Windows.Forms.Label
        Me.Label188 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Ex_WoodCorridor3 = New TLE_EuroPad
        Me.Ex_WoodCorridor1 = New TLE_EuroPad
        Me.Ex_WoodCorridor0 = New TLE_EuroPad
        Me.Label227 = New System.Windows.Forms.Label
        Me.Label185 = New System.Windows.Forms.Label
        Me.Label186 = New System.Windows.Forms.Label
        Me.Label183 = New System.Windows.Forms.Label
        Me.Tab_Page3 = New System.Windows.Forms.TabControl
        Me.TabPage18 = New System.Windows.Forms.TabPage
        Me.Ex_Whiteboard10 = New TLE_EuroPad
        Me.Ex_Whiteboard6 = New TLE_EuroPad
        Me.Ex_Whiteboard8 = New TLE_EuroPad
        Me.Ex_Whiteboard5 = New TLE_EuroPad
        Me.Ex_Whiteboard3 = New TLE_EuroPad
        Me.Ex_Whiteboard2 = New TLE_EuroPad
        Me.Label242 = New System.Windows.Forms.Label
        Me.Label243 = New System.Windows.Forms.Label
        Me.Label241 = New System.Windows.Forms.Label
        Me.Label180 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label172 = New System.Windows.Forms.Label
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Ex_WhiteboardNO10 = New TLE_EuroPad
        Me.Ex_WhiteboardNO6 = New TLE_EuroPad
        Me.Ex_WhiteboardNO8 = New TLE_EuroPad
        Me.Ex_WhiteboardNO5 = New TLE_EuroPad
        Me.Ex_WhiteboardNO3 = New TLE_EuroPad
        Me.Ex_WhiteboardNO2 = New TLE_EuroPad
        Me.Label240 = New System.Windows.Forms.Label
        Me.Label239 = New System.Windows.Forms.Label
        Me.Label238 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label176 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Tab_Page11 = New System.Windows.Forms.TabControl
        Me.TabPage24 = New System.Windows.Forms.TabPage
        Me.Ex_Glazed6 = New TLE_EuroPad
        Me.Ex_Glazed8 = New TLE_EuroPad
        Me.Ex_Glazed5 = New TLE_EuroPad
        Me.Ex_Glazed3 = New TLE_EuroPad
        Me.Ex_Glazed2 = New TLE_EuroPad
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Ex_GlazedSymmetric6 = New TLE_EuroPad
        Me.Ex_GlazedSymmetric8 = New TLE_EuroPad
        Me.Ex_GlazedSymmetric5 = New TLE_EuroPad
        Me.Ex_GlazedSymmetric3 = New TLE_EuroPad
        Me.Ex_GlazedSymmetric2 = New TLE_EuroPad
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label156 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label154 = New System.Windows.Forms.Label
        Me.Label153 = New System.Windows.Forms.Label
        Me.TabPage13 = New System.Windows.Forms.TabPage
        Me.Ex_GlasedCorridor6 = New TLE_EuroPad
        Me.Ex_GlasedCorridor8 = New TLE_EuroPad
        Me.Ex_GlasedCorridor5 = New TLE_EuroPad
        Me.Ex_GlasedCorridor3 = New TLE_EuroPad
        Me.Ex_GlasedCorridor2 = New TLE_EuroPad
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label168 = New System.Windows.Forms.Label
        Me.Label164 = New System.Windows.Forms.Label
        Me.Label169 = New System.Windows.Forms.Label
        Me.Label170 = New System.Windows.Forms.Label
        Me.Tab_Page2 = New System.Windows.Forms.TabControl
        Me.TabPage14 = New System.Windows.Forms.TabPage
        Me.Ex_Accessory3 = New TLE_EuroPad
        Me.Ex_Accessory2 = New TLE_EuroPad
        Me.Ex_Accessory0 = New TLE_EuroPad
        Me.Label257 = New System.Windows.Forms.Label
        Me.Label237 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label177 = New System.Windows.Forms.Label
        Me.Tab_Page9 = New System.Windows.Forms.TabControl
        Me.TabPage25 = New System.Windows.Forms.TabPage
        Me.Ex_Architectural12 = New TLE_EuroPad
        Me.Ex_Architectural10 = New TLE_EuroPad
        Me.Ex_Architectural8 = New TLE_EuroPad
        Me.Ex_Architectural6 = New TLE_EuroPad
        Me.Ex_Architectural5 = New TLE_EuroPad
        Me.Ex_Architectural2 = New TLE_EuroPad
        Me.Ex_Architectural3 = New TLE_EuroPad
        Me.Ex_Architectural1 = New TLE_EuroPad
        Me.Ex_Architectural0 = New TLE_EuroPad
        Me.Label245 = New System.Windows.Forms.Label
        Me.Label246 = New System.Windows.Forms.Label
        Me.Label244 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.TabPage26 = New System.Windows.Forms.TabPage
        Me.Ex_Architectural_corridor12 = New TLE_EuroPad
        Me.Ex_Architectural_corridor10 = New TLE_EuroPad
        Me.Ex_Architectural_corridor8 = New TLE_EuroPad
        Me.Ex_Architectural_corridor6 = New TLE_EuroPad
        Me.Ex_Architectural_corridor5 = New TLE_EuroPad
        Me.Ex_Architectural_corridor2 = New TLE_EuroPad
        Me.Ex_Architectural_corridor3 = New TLE_EuroPad
        Me.Ex_Architectural_corridor1 = New TLE_EuroPad
        Me.Ex_Architectural_corridor0 = New TLE_EuroPad
        Me.Label247 = New System.Windows.Forms.Label
        Me.Label248 = New System.Windows.Forms.Label
        Me.Label249 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Tab_Page13 = New System.Windows.Forms.TabControl
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.Ex_DoubleGlazed6 = New TLE_EuroPad
        Me.Ex_DoubleGlazed8 = New TLE_EuroPad
        Me.Ex_DoubleGlazed5 = New TLE_EuroPad
        Me.Ex_DoubleGlazed3 = New TLE_EuroPad
        Me.Ex_DoubleGlazed2 = New TLE_EuroPad
        Me.Label158 = New System.Windows.Forms.Label
        Me.Label159 = New System.Windows.Forms.Label
        Me.Label160 = New System.Windows.Forms.Label
        Me.Label161 = New System.Windows.Forms.Label
        Me.Label162 = New System.Windows.Forms.Label
        Me.Label163 = New System.Windows.Forms.Label
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.Ex_DoubleGlazedSym6 = New TLE_EuroPad
        Me.Ex_DoubleGlazedSym8 = New TLE_EuroPad
        Me.Ex_DoubleGlazedSym5 = New TLE_EuroPad
        Me.Ex_DoubleGlazedSym3 = New TLE_EuroPad
        Me.Ex_DoubleGlazedSym2 = New TLE_EuroPad
        Me.Label171 = New System.Windows.Forms.Label
        Me.Label173 = New System.Windows.Forms.Label
        Me.Label174 = New System.Windows.Forms.Label
        Me.Label175 = New System.Windows.Forms.Label
        Me.Label178 = New System.Windows.Forms.Label
        Me.Label179 = New System.Windows.Forms.Label
        Me.TabPage12 = New System.Windows.Forms.TabPage
        Me.Ex_DoubleGlazedCorridor6 = New TLE_EuroPad
        Me.Ex_DoubleGlazedCorridor8 = New TLE_EuroPad
        Me.Ex_DoubleGlazedCorridor5 = New TLE_EuroPad
        Me.Ex_DoubleGlazedCorridor3 = New TLE_EuroPad
        Me.Ex_DoubleGlazedCorridor2 = New TLE_EuroPad
        Me.Label181 = New System.Windows.Forms.Label
        Me.Label182 = New System.Windows.Forms.Label
        Me.Label189 = New System.Windows.Forms.Label
        Me.Label190 = New System.Windows.Forms.Label
        Me.Label191 = New System.Windows.Forms.Label
        Me.Label198 = New System.Windows.Forms.Label
        Me.Tab_Page7 = New System.Windows.Forms.TabControl
        Me.TabPage15 = New System.Windows.Forms.TabPage
        Me.Label14 = New System.Windows.Forms.Label
        Me.Ex_Door = New System.Windows.Forms.PictureBox
        Me.PanelOptions2 = New System.Windows.Forms.PictureBox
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
        Me.Tab_Page6 = New System.Windows.Forms.TabControl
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
        Me.Tab_Page1 = New System.Windows.Forms.TabControl
        Me.Acoustic = New System.Windows.Forms.TabPage
        Me.Ex_Acoustic12 = New TLE_EuroPad
        Me.Ex_Acoustic10 = New TLE_EuroPad
        Me.Ex_Acoustic8 = New TLE_EuroPad
        Me.Ex_Acoustic6 = New TLE_EuroPad
        Me.Ex_Acoustic5 = New TLE_EuroPad
        Me.Ex_Acoustic2 = New TLE_EuroPad
        Me.Ex_Acoustic3 = New TLE_EuroPad
        Me.Ex_Acoustic1 = New TLE_EuroPad
        Me.Ex_Acoustic0 = New TLE_EuroPad
        Me.Label194 = New System.Windows.Forms.Label
        Me.Label192 = New System.Windows.Forms.Label
        Me.Label193 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ASquare = New System.Windows.Forms.TabPage
        Me.Ex_Acoustic_Corridor12 = New TLE_EuroPad
        Me.Ex_Acoustic_Corridor10 = New TLE_EuroPad
        Me.Ex_Acoustic_Corridor8 = New TLE_EuroPad
        Me.Ex_Acoustic_Corridor6 = New TLE_EuroPad
        Me.Ex_Acoustic_Corridor5 = New TLE_EuroPad
        Me.Ex_Acoustic_Corridor2 = New TLE_EuroPad
        Me.Ex_Acoustic_Corridor3 = New TLE_EuroPad
        Me.Ex_Acoustic_Corridor1 = New TLE_EuroPad
        Me.Ex_Acoustic_Corridor0 = New TLE_EuroPad
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Tab_Page10 = New System.Windows.Forms.TabControl
        Me.TabPage11 = New System.Windows.Forms.TabPage
        Me.Ex_Fabric12 = New TLE_EuroPad
        Me.Ex_Fabric10 = New TLE_EuroPad
        Me.Ex_Fabric8 = New TLE_EuroPad
        Me.Ex_Fabric6 = New TLE_EuroPad
        Me.Ex_Fabric5 = New TLE_EuroPad
        Me.Ex_Fabric2 = New TLE_EuroPad
        Me.Ex_Fabric3 = New TLE_EuroPad
        Me.Ex_Fabric1 = New TLE_EuroPad
        Me.Ex_Fabric0 = New TLE_EuroPad
        Me.Label201 = New System.Windows.Forms.Label
        Me.Label202 = New System.Windows.Forms.Label
        Me.Label200 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.Label130 = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.Label135 = New System.Windows.Forms.Label
        Me.Label143 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Ex_Fabric_Corridor12 = New TLE_EuroPad
        Me.Ex_Fabric_Corridor10 = New TLE_EuroPad
        Me.Ex_Fabric_Corridor8 = New TLE_EuroPad
        Me.Ex_Fabric_Corridor6 = New TLE_EuroPad
        Me.Ex_Fabric_Corridor5 = New TLE_EuroPad
        Me.Ex_Fabric_Corridor2 = New TLE_EuroPad
        Me.Ex_Fabric_Corridor3 = New TLE_EuroPad
        Me.Ex_Fabric_Corridor1 = New TLE_EuroPad
        Me.Ex_Fabric_Corridor0 = New TLE_EuroPad
        Me.Label204 = New System.Windows.Forms.Label
        Me.Label223 = New System.Windows.Forms.Label
        Me.Label203 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label144 = New System.Windows.Forms.Label
        Me.Label145 = New System.Windows.Forms.Label
        Me.Label146 = New System.Windows.Forms.Label
        Me.Label147 = New System.Windows.Forms.Label
        Me.Label148 = New System.Windows.Forms.Label
        Me.Tab_Page12 = New System.Windows.Forms.TabControl
        Me.TabPage17 = New System.Windows.Forms.TabPage
        Me.Label50 = New System.Windows.Forms.Label
        Me.Ex_DoubleArchGlazed15 = New System.Windows.Forms.PictureBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.Ex_DoubleArchGlazed30 = New System.Windows.Forms.PictureBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Ex_DoubleArchGlazed24 = New System.Windows.Forms.PictureBox
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.Ex_DoubleArchGlazedSymmetric15 = New System.Windows.Forms.PictureBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.Ex_DoubleArchGlazedSymmetric30 = New System.Windows.Forms.PictureBox
        Me.Ex_DoubleArchGlazedSymmetric24 = New System.Windows.Forms.PictureBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.Label142 = New System.Windows.Forms.Label
        Me.Ex_ArchDoubleGlazedCorridor15 = New System.Windows.Forms.PictureBox
        Me.Ex_ArchDoubleGlazedCorridor24 = New System.Windows.Forms.PictureBox
        Me.Ex_ArchDoubleGlazedCorridor30 = New System.Windows.Forms.PictureBox
        Me.Label141 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label136 = New System.Windows.Forms.Label
        Me.StatusBar.SuspendLayout()
        Me.mnuPopupTile.SuspendLayout()
        Me.MnuToolBar.SuspendLayout()
        Me.mnuMain.SuspendLayout()
        Me.mnuPopupPanel.SuspendLayout()
        Me.KPO.SuspendLayout()
        Me.pnlAddOn.SuspendLayout()
        CType(Me.Ex_AddFrame_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_AddFrame_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_AddFrame_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_AddFrame_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_AddFrame_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_AddFrame_3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlGroup.SuspendLayout()
        Me.pnlProperty.SuspendLayout()
        Me.tlbPanelType.SuspendLayout()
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
        Me.InsidePanel_0.SuspendLayout()
        Me.picHeightBox.SuspendLayout()
        Me.Tab_Page4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Tab_Page3.SuspendLayout()
        Me.TabPage18.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Tab_Page11.SuspendLayout()
        Me.TabPage24.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.Tab_Page2.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.Tab_Page9.SuspendLayout()
        Me.TabPage25.SuspendLayout()
        Me.TabPage26.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page13.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.Tab_Page7.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        CType(Me.Ex_Door, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelOptions2, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Tab_Page6.SuspendLayout()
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
        Me.Tab_Page1.SuspendLayout()
        Me.Acoustic.SuspendLayout()
        Me.ASquare.SuspendLayout()
        Me.Tab_Page10.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Tab_Page12.SuspendLayout()
        Me.TabPage17.SuspendLayout()
        CType(Me.Ex_DoubleArchGlazed15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_DoubleArchGlazed30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_DoubleArchGlazed24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.Ex_DoubleArchGlazedSymmetric15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_DoubleArchGlazedSymmetric30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_DoubleArchGlazedSymmetric24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        CType(Me.Ex_ArchDoubleGlazedCorridor15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_ArchDoubleGlazedCorridor24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_ArchDoubleGlazedCorridor30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBar
        '
        Me.StatusBar.AllowMerge = False
        Me.StatusBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel0, Me.ToolStripStatusLabel7, Me.ToolStripStatusLabel8, Me.picStatusBarColor, Me.ToolStripStatusLabel1})
        Me.StatusBar.Location = New System.Drawing.Point(0, 486)
        Me.StatusBar.Name = "StatusBar"
        Me.StatusBar.Size = New System.Drawing.Size(858, 24)
        Me.StatusBar.SizingGrip = False
        Me.StatusBar.Stretch = False
        Me.StatusBar.TabIndex = 170
        '
        'ToolStripStatusLabel0
        '
        Me.ToolStripStatusLabel0.AutoSize = False
        Me.ToolStripStatusLabel0.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel0.Image = CType(resources.GetObject("ToolStripStatusLabel0.Image"), System.Drawing.Image)
        Me.ToolStripStatusLabel0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripStatusLabel0.Name = "ToolStripStatusLabel0"
        Me.ToolStripStatusLabel0.Size = New System.Drawing.Size(700, 19)
        Me.ToolStripStatusLabel0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripStatusLabel7
        '
        Me.ToolStripStatusLabel7.AutoSize = False
        Me.ToolStripStatusLabel7.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripStatusLabel7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripStatusLabel7.Name = "ToolStripStatusLabel7"
        Me.ToolStripStatusLabel7.Size = New System.Drawing.Size(70, 19)
        Me.ToolStripStatusLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripStatusLabel8
        '
        Me.ToolStripStatusLabel8.AutoSize = False
        Me.ToolStripStatusLabel8.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripStatusLabel8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripStatusLabel8.Name = "ToolStripStatusLabel8"
        Me.ToolStripStatusLabel8.Size = New System.Drawing.Size(65, 19)
        '
        'picStatusBarColor
        '
        Me.picStatusBarColor.AutoSize = False
        Me.picStatusBarColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.picStatusBarColor.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.picStatusBarColor.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.picStatusBarColor.Name = "picStatusBarColor"
        Me.picStatusBarColor.Size = New System.Drawing.Size(20, 19)
        Me.picStatusBarColor.ToolTipText = "Default Fabric Color"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(111, 19)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'mnuPopupTile
        '
        Me.mnuPopupTile.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuMakeSpecials, Me.mnuTileColor, Me.mnuCatalogView_Tile, Me.mnuGlazingFinish, Me.mnuPattern, Me.mnuPowerType, Me.ToolStripSeparator3, Me.mnuInsertTile, Me.mnuDeleteTile, Me.ToolStripSeparator11, Me.mnuTileProperties})
        Me.mnuPopupTile.Name = "mnuPopupTile"
        Me.mnuPopupTile.Size = New System.Drawing.Size(147, 214)
        '
        'mnuMakeSpecials
        '
        Me.mnuMakeSpecials.Image = CType(resources.GetObject("mnuMakeSpecials.Image"), System.Drawing.Image)
        Me.mnuMakeSpecials.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuMakeSpecials.Name = "mnuMakeSpecials"
        Me.mnuMakeSpecials.Size = New System.Drawing.Size(146, 22)
        Me.mnuMakeSpecials.Text = "Make Specials"
        '
        'mnuTileColor
        '
        Me.mnuTileColor.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTileToDefault, Me.mnuDefaultToTile, Me.ToolStripSeparator12, Me.mnuEditColor})
        Me.mnuTileColor.Image = CType(resources.GetObject("mnuTileColor.Image"), System.Drawing.Image)
        Me.mnuTileColor.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTileColor.Name = "mnuTileColor"
        Me.mnuTileColor.Size = New System.Drawing.Size(146, 22)
        Me.mnuTileColor.Text = "Edit Color"
        '
        'mnuTileToDefault
        '
        Me.mnuTileToDefault.Image = CType(resources.GetObject("mnuTileToDefault.Image"), System.Drawing.Image)
        Me.mnuTileToDefault.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTileToDefault.Name = "mnuTileToDefault"
        Me.mnuTileToDefault.Size = New System.Drawing.Size(188, 22)
        Me.mnuTileToDefault.Text = "Set Tile to Default Color"
        '
        'mnuDefaultToTile
        '
        Me.mnuDefaultToTile.Image = CType(resources.GetObject("mnuDefaultToTile.Image"), System.Drawing.Image)
        Me.mnuDefaultToTile.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuDefaultToTile.Name = "mnuDefaultToTile"
        Me.mnuDefaultToTile.Size = New System.Drawing.Size(188, 22)
        Me.mnuDefaultToTile.Text = "Set Default to Tile Color"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(185, 6)
        '
        'mnuEditColor
        '
        Me.mnuEditColor.Image = CType(resources.GetObject("mnuEditColor.Image"), System.Drawing.Image)
        Me.mnuEditColor.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuEditColor.Name = "mnuEditColor"
        Me.mnuEditColor.Size = New System.Drawing.Size(188, 22)
        Me.mnuEditColor.Text = "Edit Color"
        '
        'mnuCatalogView_Tile
        '
        Me.mnuCatalogView_Tile.Image = CType(resources.GetObject("mnuCatalogView_Tile.Image"), System.Drawing.Image)
        Me.mnuCatalogView_Tile.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCatalogView_Tile.Name = "mnuCatalogView_Tile"
        Me.mnuCatalogView_Tile.Size = New System.Drawing.Size(146, 22)
        Me.mnuCatalogView_Tile.Text = "Catalog View"
        '
        'mnuGlazingFinish
        '
        Me.mnuGlazingFinish.Image = CType(resources.GetObject("mnuGlazingFinish.Image"), System.Drawing.Image)
        Me.mnuGlazingFinish.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.mnuGlazingFinish.Name = "mnuGlazingFinish"
        Me.mnuGlazingFinish.Size = New System.Drawing.Size(146, 22)
        Me.mnuGlazingFinish.Text = "Glazing Finish"
        '
        'mnuPattern
        '
        Me.mnuPattern.Image = CType(resources.GetObject("mnuPattern.Image"), System.Drawing.Image)
        Me.mnuPattern.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPattern.Name = "mnuPattern"
        Me.mnuPattern.Size = New System.Drawing.Size(146, 22)
        Me.mnuPattern.Text = "Pattern"
        '
        'mnuPowerType
        '
        Me.mnuPowerType.Image = CType(resources.GetObject("mnuPowerType.Image"), System.Drawing.Image)
        Me.mnuPowerType.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPowerType.Name = "mnuPowerType"
        Me.mnuPowerType.Size = New System.Drawing.Size(146, 22)
        Me.mnuPowerType.Text = "Power Type"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(143, 6)
        '
        'mnuInsertTile
        '
        Me.mnuInsertTile.Image = CType(resources.GetObject("mnuInsertTile.Image"), System.Drawing.Image)
        Me.mnuInsertTile.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuInsertTile.Name = "mnuInsertTile"
        Me.mnuInsertTile.Size = New System.Drawing.Size(146, 22)
        Me.mnuInsertTile.Text = "Insert Element"
        Me.mnuInsertTile.Visible = False
        '
        'mnuDeleteTile
        '
        Me.mnuDeleteTile.Image = CType(resources.GetObject("mnuDeleteTile.Image"), System.Drawing.Image)
        Me.mnuDeleteTile.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuDeleteTile.Name = "mnuDeleteTile"
        Me.mnuDeleteTile.Size = New System.Drawing.Size(146, 22)
        Me.mnuDeleteTile.Text = "Delete Element"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(143, 6)
        '
        'mnuTileProperties
        '
        Me.mnuTileProperties.Image = CType(resources.GetObject("mnuTileProperties.Image"), System.Drawing.Image)
        Me.mnuTileProperties.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTileProperties.Name = "mnuTileProperties"
        Me.mnuTileProperties.Size = New System.Drawing.Size(146, 22)
        Me.mnuTileProperties.Text = "Properties"
        '
        'MnuToolBar
        '
        Me.MnuToolBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MnuToolBar.AutoSize = False
        Me.MnuToolBar.Dock = System.Windows.Forms.DockStyle.None
        Me.MnuToolBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btNew, Me.btOpen, Me.btSave, Me.btSaveAs, Me.ToolStripSeparator13, Me.btPrint, Me.btPreviewPanelType, Me.ToolStripSeparator14, Me.btPN, Me.btGraphic, Me.ToolStripSeparator15, Me.btCatalogView, Me.btOnTop, Me.btStatus, Me.btToolTip, Me.ToolStripSeparator16, Me.btHelp, Me.btExit})
        Me.MnuToolBar.Location = New System.Drawing.Point(0, 25)
        Me.MnuToolBar.Name = "MnuToolBar"
        Me.MnuToolBar.Size = New System.Drawing.Size(1390, 25)
        Me.MnuToolBar.TabIndex = 169
        '
        'btNew
        '
        Me.btNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btNew.Image = CType(resources.GetObject("btNew.Image"), System.Drawing.Image)
        Me.btNew.ImageTransparentColor = System.Drawing.Color.White
        Me.btNew.Name = "btNew"
        Me.btNew.Size = New System.Drawing.Size(23, 22)
        Me.btNew.Tag = "New"
        Me.btNew.ToolTipText = "New panel type"
        '
        'btOpen
        '
        Me.btOpen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btOpen.Image = CType(resources.GetObject("btOpen.Image"), System.Drawing.Image)
        Me.btOpen.ImageTransparentColor = System.Drawing.Color.White
        Me.btOpen.Name = "btOpen"
        Me.btOpen.Size = New System.Drawing.Size(23, 22)
        Me.btOpen.Tag = "Open"
        Me.btOpen.ToolTipText = "Open panel type"
        '
        'btSave
        '
        Me.btSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btSave.Image = CType(resources.GetObject("btSave.Image"), System.Drawing.Image)
        Me.btSave.ImageTransparentColor = System.Drawing.Color.White
        Me.btSave.Name = "btSave"
        Me.btSave.Size = New System.Drawing.Size(23, 22)
        Me.btSave.Tag = "Save"
        Me.btSave.ToolTipText = "Save panel type"
        '
        'btSaveAs
        '
        Me.btSaveAs.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btSaveAs.Image = CType(resources.GetObject("btSaveAs.Image"), System.Drawing.Image)
        Me.btSaveAs.ImageTransparentColor = System.Drawing.Color.White
        Me.btSaveAs.Name = "btSaveAs"
        Me.btSaveAs.Size = New System.Drawing.Size(23, 22)
        Me.btSaveAs.Tag = "SaveAs"
        Me.btSaveAs.Text = "ToolStripButton1"
        Me.btSaveAs.ToolTipText = "Save As"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(6, 25)
        '
        'btPrint
        '
        Me.btPrint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btPrint.Image = CType(resources.GetObject("btPrint.Image"), System.Drawing.Image)
        Me.btPrint.ImageTransparentColor = System.Drawing.Color.White
        Me.btPrint.Name = "btPrint"
        Me.btPrint.Size = New System.Drawing.Size(23, 22)
        Me.btPrint.Tag = "Print"
        Me.btPrint.ToolTipText = "Print.."
        '
        'btPreviewPanelType
        '
        Me.btPreviewPanelType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btPreviewPanelType.Image = CType(resources.GetObject("btPreviewPanelType.Image"), System.Drawing.Image)
        Me.btPreviewPanelType.ImageTransparentColor = System.Drawing.Color.White
        Me.btPreviewPanelType.Name = "btPreviewPanelType"
        Me.btPreviewPanelType.Size = New System.Drawing.Size(23, 22)
        Me.btPreviewPanelType.Tag = "Preview"
        Me.btPreviewPanelType.ToolTipText = "Preview Panel Type"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(6, 25)
        '
        'btPN
        '
        Me.btPN.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btPN.Image = CType(resources.GetObject("btPN.Image"), System.Drawing.Image)
        Me.btPN.ImageTransparentColor = System.Drawing.Color.White
        Me.btPN.Name = "btPN"
        Me.btPN.Size = New System.Drawing.Size(23, 22)
        Me.btPN.Tag = "PN"
        Me.btPN.ToolTipText = "Show Part Number"
        '
        'btGraphic
        '
        Me.btGraphic.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btGraphic.Image = CType(resources.GetObject("btGraphic.Image"), System.Drawing.Image)
        Me.btGraphic.ImageTransparentColor = System.Drawing.Color.White
        Me.btGraphic.Name = "btGraphic"
        Me.btGraphic.Size = New System.Drawing.Size(23, 22)
        Me.btGraphic.Tag = "Graph"
        Me.btGraphic.ToolTipText = "Show Tile Graphic"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(6, 25)
        '
        'btCatalogView
        '
        Me.btCatalogView.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btCatalogView.Image = CType(resources.GetObject("btCatalogView.Image"), System.Drawing.Image)
        Me.btCatalogView.ImageTransparentColor = System.Drawing.Color.White
        Me.btCatalogView.Name = "btCatalogView"
        Me.btCatalogView.Size = New System.Drawing.Size(23, 22)
        Me.btCatalogView.Tag = "Catalog"
        Me.btCatalogView.ToolTipText = "Catalog View"
        '
        'btOnTop
        '
        Me.btOnTop.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btOnTop.Image = CType(resources.GetObject("btOnTop.Image"), System.Drawing.Image)
        Me.btOnTop.ImageTransparentColor = System.Drawing.Color.White
        Me.btOnTop.Name = "btOnTop"
        Me.btOnTop.Size = New System.Drawing.Size(23, 22)
        Me.btOnTop.Tag = "OnTop"
        Me.btOnTop.ToolTipText = "Always on Top"
        '
        'btStatus
        '
        Me.btStatus.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btStatus.Image = CType(resources.GetObject("btStatus.Image"), System.Drawing.Image)
        Me.btStatus.ImageTransparentColor = System.Drawing.Color.White
        Me.btStatus.Name = "btStatus"
        Me.btStatus.Size = New System.Drawing.Size(23, 22)
        Me.btStatus.Tag = "Status"
        Me.btStatus.ToolTipText = "Show Status Bar"
        '
        'btToolTip
        '
        Me.btToolTip.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btToolTip.Image = CType(resources.GetObject("btToolTip.Image"), System.Drawing.Image)
        Me.btToolTip.ImageTransparentColor = System.Drawing.Color.White
        Me.btToolTip.Name = "btToolTip"
        Me.btToolTip.Size = New System.Drawing.Size(23, 22)
        Me.btToolTip.Tag = "Tip"
        Me.btToolTip.ToolTipText = "Tool Tips"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(6, 25)
        '
        'btHelp
        '
        Me.btHelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btHelp.Image = CType(resources.GetObject("btHelp.Image"), System.Drawing.Image)
        Me.btHelp.ImageTransparentColor = System.Drawing.Color.White
        Me.btHelp.Name = "btHelp"
        Me.btHelp.Size = New System.Drawing.Size(23, 22)
        Me.btHelp.Tag = "Help"
        Me.btHelp.ToolTipText = "About"
        '
        'btExit
        '
        Me.btExit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btExit.Image = CType(resources.GetObject("btExit.Image"), System.Drawing.Image)
        Me.btExit.ImageTransparentColor = System.Drawing.Color.White
        Me.btExit.Name = "btExit"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
        InitializeComponentPart8()
        InitializeComponentPart9()
        InitializeComponentPart10()
        InitializeComponentPart11()
    End Sub

#End Region
End Class
