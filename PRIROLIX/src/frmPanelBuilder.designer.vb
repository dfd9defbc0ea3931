Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.mnuPopupTile = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuTileColor = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTileToDefault = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDefaultToTile = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuEditColor = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCatalogView_Tile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuMakeSpecials = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRemoveSpecials = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuInsertTile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDeleteTile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuInput = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuTileProperties = New System.Windows.Forms.ToolStripMenuItem
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MnuToolBar = New System.Windows.Forms.ToolStrip
        Me.btNew = New System.Windows.Forms.ToolStripButton
        Me.btOpen = New System.Windows.Forms.ToolStripButton
        Me.btSave = New System.Windows.Forms.ToolStripButton
        Me.btSaveAs = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.btPrint = New System.Windows.Forms.ToolStripButton
        Me.btPrintPreview = New System.Windows.Forms.ToolStripButton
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
        Me.StatusBar = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel0 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel7 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel8 = New System.Windows.Forms.ToolStripStatusLabel
        Me.picStatusBarColor = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.mnuPopupPanel = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuCPanel = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCatalogView_Panel = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCSpecial = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCRemoveSpecial = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuCRemoveTop = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCRemoveAll = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCClearAll = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuCMatch = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuCProperties = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPopup_File = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuCOpen = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSelectAll = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCPreview = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDelete = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuRefresh = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuMain = New System.Windows.Forms.MenuStrip
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuNew = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuOpen = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuImport = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSave = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSaveAs = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuPrintPreview = New System.Windows.Forms.ToolStripMenuItem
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
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabG_12 = New System.Windows.Forms.RadioButton
        Me.TabG_11 = New System.Windows.Forms.RadioButton
        Me.TabG_2 = New System.Windows.Forms.RadioButton
        Me.TabG_1 = New System.Windows.Forms.RadioButton
        Me.TabG_9 = New System.Windows.Forms.RadioButton
        Me.TabG_6 = New System.Windows.Forms.RadioButton
        Me.TabG_7 = New System.Windows.Forms.RadioButton
        Me.TabG_5 = New System.Windows.Forms.RadioButton
        Me.TabG_4 = New System.Windows.Forms.RadioButton
        Me.TabG_0 = New System.Windows.Forms.RadioButton
        Me.TabG_10 = New System.Windows.Forms.RadioButton
        Me.TabG_8 = New System.Windows.Forms.RadioButton
        Me.TabG_3 = New System.Windows.Forms.RadioButton
        Me.pnlGroup = New System.Windows.Forms.Panel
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
        Me.txtPanelTypeDescription = New System.Windows.Forms.TextBox
        Me.Label127 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.lstTypesList = New System.Windows.Forms.ListBox
        Me.cboTypes = New System.Windows.Forms.ComboBox
        Me.btnSaveType = New System.Windows.Forms.Button
        Me.pnlDesign = New System.Windows.Forms.Panel
        Me.pnlType = New System.Windows.Forms.Panel
        Me.pnlTopTrim = New System.Windows.Forms.Panel
        Me.picTopTrimOption = New System.Windows.Forms.PictureBox
        Me.lblTopTrimText = New System.Windows.Forms.Label
        Me.lblTopTrim = New System.Windows.Forms.Label
        Me.pnlLabel0 = New System.Windows.Forms.Panel
        Me.outsidePic_0 = New System.Windows.Forms.PictureBox
        Me.lblPanelOut0 = New System.Windows.Forms.Label
        Me.pnlLabel4 = New System.Windows.Forms.Panel
        Me.outsidePic_4 = New System.Windows.Forms.PictureBox
        Me.lblPanelOut4 = New System.Windows.Forms.Label
        Me.pnlLabel1 = New System.Windows.Forms.Panel
        Me.outsidePic_1 = New System.Windows.Forms.PictureBox
        Me.lblPanelOut1 = New System.Windows.Forms.Label
        Me.pnlLabel2 = New System.Windows.Forms.Panel
        Me.outsidePic_2 = New System.Windows.Forms.PictureBox
        Me.lblPanelOut2 = New System.Windows.Forms.Label
        Me.pnlLabel3 = New System.Windows.Forms.Panel
        Me.outsidePic_3 = New System.Windows.Forms.PictureBox
        Me.lblPanelOut3 = New System.Windows.Forms.Label
        Me.pnlSideLabel = New System.Windows.Forms.Panel
        Me.lblInside = New System.Windows.Forms.Label
        Me.lblOutside = New System.Windows.Forms.Label
        Me.lblDoorSwing = New System.Windows.Forms.Label
        Me.InsidePanel_1 = New System.Windows.Forms.Panel
        Me.OutsidePanel_1 = New System.Windows.Forms.Panel
        Me.InsidePanel_2 = New System.Windows.Forms.Panel
        Me.OutsidePanel_2 = New System.Windows.Forms.Panel
        Me.OutsidePanel_3 = New System.Windows.Forms.Panel
        Me.OutsidePanel_4 = New System.Windows.Forms.Panel
        Me.InsidePanel_raceway = New System.Windows.Forms.Panel
        Me.lblPowerIn = New System.Windows.Forms.Label
        Me.InsidePanel_4 = New System.Windows.Forms.Panel
        Me.OutsidePanel_raceway = New System.Windows.Forms.Panel
        Me.lblPowerOut = New System.Windows.Forms.Label
        Me.InsidePanel_3 = New System.Windows.Forms.Panel
        Me.Label12 = New System.Windows.Forms.Label
        Me.OutsidePanel_0 = New System.Windows.Forms.Panel
        Me.lblOutMark3 = New System.Windows.Forms.Label
        Me.lblOutMark2 = New System.Windows.Forms.Label
        Me.lblOutMark1 = New System.Windows.Forms.Label
        Me.lblOutMark0 = New System.Windows.Forms.Label
        Me.OutsideR = New System.Windows.Forms.Panel
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.InsidePanel_0 = New System.Windows.Forms.Panel
        Me.lblInMark3 = New System.Windows.Forms.Label
        Me.lblInMark2 = New System.Windows.Forms.Label
        Me.lblInMark0 = New System.Windows.Forms.Label
        Me.lblInMark1 = New System.Windows.Forms.Label
        Me.InsideR = New System.Windows.Forms.Panel
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.lblPanelType = New System.Windows.Forms.Label
        Me.picHeightBox = New System.Windows.Forms.Panel
        Me.lblTotalHeight = New System.Windows.Forms.Label
        Me.lblNumberOfAddOn = New System.Windows.Forms.Label
        Me.lblAddOnHeight = New System.Windows.Forms.Label
        Me.LabelStackHeight = New System.Windows.Forms.Label
        Me.lblBaseHeight = New System.Windows.Forms.Label
        Me.LabelBaseHeight = New System.Windows.Forms.Label
        Me.LabelTotalHeight = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Tab_Page11 = New System.Windows.Forms.TabControl
        Me.tabSingleGlazed = New System.Windows.Forms.TabPage
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label147 = New System.Windows.Forms.Label
        Me.picInfo1 = New System.Windows.Forms.PictureBox
        Me.Label86 = New System.Windows.Forms.Label
        Me.Ex_Glazed8 = New System.Windows.Forms.PictureBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.Ex_Glazed6 = New System.Windows.Forms.PictureBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.Ex_Glazed4 = New System.Windows.Forms.PictureBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.Ex_Glazed2 = New System.Windows.Forms.PictureBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.Ex_Glazed5 = New System.Windows.Forms.PictureBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.Ex_Glazed7 = New System.Windows.Forms.PictureBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.Ex_Glazed3 = New System.Windows.Forms.PictureBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.Ex_Glazed1 = New System.Windows.Forms.PictureBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Ex_Glazed10 = New System.Windows.Forms.PictureBox
        Me.Label88 = New System.Windows.Forms.Label
        Me.Ex_Glazed9 = New System.Windows.Forms.PictureBox
        Me.tabDoubleGlazed = New System.Windows.Forms.TabPage
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label170 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.picInfo2 = New System.Windows.Forms.PictureBox
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Ex_Glazed18 = New System.Windows.Forms.PictureBox
        Me.Ex_Glazed16 = New System.Windows.Forms.PictureBox
        Me.Ex_Glazed14 = New System.Windows.Forms.PictureBox
        Me.Ex_Glazed12 = New System.Windows.Forms.PictureBox
        Me.Ex_Glazed15 = New System.Windows.Forms.PictureBox
        Me.Ex_Glazed13 = New System.Windows.Forms.PictureBox
        Me.Ex_Glazed11 = New System.Windows.Forms.PictureBox
        Me.Ex_Glazed17 = New System.Windows.Forms.PictureBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Ex_Glazed20 = New System.Windows.Forms.PictureBox
        Me.Ex_Glazed19 = New System.Windows.Forms.PictureBox
        Me.TabPage22 = New System.Windows.Forms.TabPage
        Me.Label148 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Ex_Open2 = New System.Windows.Forms.PictureBox
        Me.Ex_Open1 = New System.Windows.Forms.PictureBox
        Me.Tab_Page0 = New System.Windows.Forms.TabControl
        Me.TabPage21 = New System.Windows.Forms.TabPage
        Me.Label153 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Ex_wood6 = New System.Windows.Forms.PictureBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Ex_wood5 = New System.Windows.Forms.PictureBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Ex_wood4 = New System.Windows.Forms.PictureBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Ex_wood3 = New System.Windows.Forms.PictureBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Ex_wood2 = New System.Windows.Forms.PictureBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Ex_wood1 = New System.Windows.Forms.PictureBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Ex_wood0 = New System.Windows.Forms.PictureBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label154 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Ex_Laminate6 = New System.Windows.Forms.PictureBox
        Me.Ex_Laminate5 = New System.Windows.Forms.PictureBox
        Me.Ex_Laminate4 = New System.Windows.Forms.PictureBox
        Me.Ex_Laminate3 = New System.Windows.Forms.PictureBox
        Me.Ex_Laminate2 = New System.Windows.Forms.PictureBox
        Me.Ex_Laminate1 = New System.Windows.Forms.PictureBox
        Me.Ex_Laminate0 = New System.Windows.Forms.PictureBox
        Me.Tab_Page2 = New System.Windows.Forms.TabControl
        Me.TabPage14 = New System.Windows.Forms.TabPage
        Me.Label155 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Ex_Accessory1 = New System.Windows.Forms.PictureBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.Ex_Accessory0 = New System.Windows.Forms.PictureBox
        Me.Tab_Page3 = New System.Windows.Forms.TabControl
        Me.TabPage18 = New System.Windows.Forms.TabPage
        Me.Label159 = New System.Windows.Forms.Label
        Me.Label171 = New System.Windows.Forms.Label
        Me.Ex_Whiteboard4 = New System.Windows.Forms.PictureBox
        Me.Label172 = New System.Windows.Forms.Label
        Me.Ex_Whiteboard3 = New System.Windows.Forms.PictureBox
        Me.Label169 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Ex_Whiteboard2 = New System.Windows.Forms.PictureBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Ex_Whiteboard1 = New System.Windows.Forms.PictureBox
        Me.Tab_Page9 = New System.Windows.Forms.TabControl
        Me.TabPage25 = New System.Windows.Forms.TabPage
        Me.Label58 = New System.Windows.Forms.Label
        Me.Ex_Baseboard3 = New System.Windows.Forms.PictureBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.Ex_Baseboard2 = New System.Windows.Forms.PictureBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.Ex_Baseboard1 = New System.Windows.Forms.PictureBox
        Me.Tab_Page5 = New System.Windows.Forms.TabControl
        Me.tbModular = New System.Windows.Forms.TabPage
        Me.Label150 = New System.Windows.Forms.Label
        Me.Label149 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.paneloptions0 = New System.Windows.Forms.PictureBox
        Me.Ex_BaseFrame_MPR_4 = New System.Windows.Forms.PictureBox
        Me.Label134 = New System.Windows.Forms.Label
        Me.Ex_BaseFrame_MPR_2 = New System.Windows.Forms.PictureBox
        Me.Label135 = New System.Windows.Forms.Label
        Me.Ex_BaseFrame_MPR_3 = New System.Windows.Forms.PictureBox
        Me.Ex_BaseFrame_MPR_0 = New System.Windows.Forms.PictureBox
        Me.Ex_BaseFrame_MPR_1 = New System.Windows.Forms.PictureBox
        Me.Label136 = New System.Windows.Forms.Label
        Me.Label137 = New System.Windows.Forms.Label
        Me.Label138 = New System.Windows.Forms.Label
        Me.Ex_BaseFrame_MP_4 = New System.Windows.Forms.PictureBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.Ex_BaseFrame_MP_2 = New System.Windows.Forms.PictureBox
        Me.Label96 = New System.Windows.Forms.Label
        Me.Ex_BaseFrame_MP_3 = New System.Windows.Forms.PictureBox
        Me.Ex_BaseFrame_MP_0 = New System.Windows.Forms.PictureBox
        Me.Ex_BaseFrame_MP_1 = New System.Windows.Forms.PictureBox
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.tbSuper = New System.Windows.Forms.TabPage
        Me.Label152 = New System.Windows.Forms.Label
        Me.Label151 = New System.Windows.Forms.Label
        Me.Label146 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.PanelOptions1 = New System.Windows.Forms.PictureBox
        Me.Ex_BaseFrame_SR4 = New System.Windows.Forms.PictureBox
        Me.Label141 = New System.Windows.Forms.Label
        Me.Ex_BaseFrame_SR2 = New System.Windows.Forms.PictureBox
        Me.Label142 = New System.Windows.Forms.Label
        Me.Ex_BaseFrame_SR3 = New System.Windows.Forms.PictureBox
        Me.Ex_BaseFrame_SR0 = New System.Windows.Forms.PictureBox
        Me.Ex_BaseFrame_SR1 = New System.Windows.Forms.PictureBox
        Me.Label143 = New System.Windows.Forms.Label
        Me.Label144 = New System.Windows.Forms.Label
        Me.Label145 = New System.Windows.Forms.Label
        Me.Ex_BaseFrame_S4 = New System.Windows.Forms.PictureBox
        Me.Label118 = New System.Windows.Forms.Label
        Me.Ex_BaseFrame_S2 = New System.Windows.Forms.PictureBox
        Me.Label119 = New System.Windows.Forms.Label
        Me.Ex_BaseFrame_S3 = New System.Windows.Forms.PictureBox
        Me.Ex_BaseFrame_S1 = New System.Windows.Forms.PictureBox
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.Ex_BaseFrame_S0 = New System.Windows.Forms.PictureBox
        Me.Label97 = New System.Windows.Forms.Label
        Me.Tab_Page7 = New System.Windows.Forms.TabControl
        Me.TabPage15 = New System.Windows.Forms.TabPage
        Me.Label14 = New System.Windows.Forms.Label
        Me.Ex_Door = New System.Windows.Forms.PictureBox
        Me.PanelOptions2 = New System.Windows.Forms.PictureBox
        Me.Tab_Page10 = New System.Windows.Forms.TabControl
        Me.TabPage11 = New System.Windows.Forms.TabPage
        Me.Label156 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Ex_Perforated = New System.Windows.Forms.PictureBox
        Me.Tab_Page12 = New System.Windows.Forms.TabControl
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.Label109 = New System.Windows.Forms.Label
        Me.Ex_Special6 = New System.Windows.Forms.PictureBox
        Me.Label110 = New System.Windows.Forms.Label
        Me.Ex_Special5 = New System.Windows.Forms.PictureBox
        Me.Label111 = New System.Windows.Forms.Label
        Me.Ex_Special4 = New System.Windows.Forms.PictureBox
        Me.Label112 = New System.Windows.Forms.Label
        Me.Ex_Special3 = New System.Windows.Forms.PictureBox
        Me.Label113 = New System.Windows.Forms.Label
        Me.Ex_Special2 = New System.Windows.Forms.PictureBox
        Me.Label114 = New System.Windows.Forms.Label
        Me.Ex_Special1 = New System.Windows.Forms.PictureBox
        Me.Label115 = New System.Windows.Forms.Label
        Me.Ex_Special0 = New System.Windows.Forms.PictureBox
        Me.Tab_Page8 = New System.Windows.Forms.TabControl
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.Label157 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Ex_Architectural6 = New System.Windows.Forms.PictureBox
        Me.Label90 = New System.Windows.Forms.Label
        Me.Ex_Architectural5 = New System.Windows.Forms.PictureBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.Ex_Architectural2 = New System.Windows.Forms.PictureBox
        Me.Label83 = New System.Windows.Forms.Label
        Me.Ex_Architectural1 = New System.Windows.Forms.PictureBox
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.Label158 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Ex_Architectural8 = New System.Windows.Forms.PictureBox
        Me.Ex_Architectural7 = New System.Windows.Forms.PictureBox
        Me.Ex_Architectural4 = New System.Windows.Forms.PictureBox
        Me.Ex_Architectural3 = New System.Windows.Forms.PictureBox
        Me.Tab_Page1 = New System.Windows.Forms.TabControl
        Me.tbAcoustic = New System.Windows.Forms.TabPage
        Me.Label160 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Ex_Acoustic4 = New System.Windows.Forms.PictureBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Ex_Acoustic1 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Ex_Acoustic0 = New System.Windows.Forms.PictureBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Label161 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Ex_Tackable = New System.Windows.Forms.PictureBox
        Me.Tab_Page6 = New System.Windows.Forms.TabControl
        Me.TabPage13 = New System.Windows.Forms.TabPage
        Me.Ex_AddFrame6 = New System.Windows.Forms.PictureBox
        Me.Ex_AddFrame3 = New System.Windows.Forms.PictureBox
        Me.lblAddOnNumber3 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Ex_AddFrame5 = New System.Windows.Forms.PictureBox
        Me.lblAddOnNumber6 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Ex_AddFrame4 = New System.Windows.Forms.PictureBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblAddonSep2 = New System.Windows.Forms.Label
        Me.lblAddOnNumber4 = New System.Windows.Forms.Label
        Me.lblAddOnSep1 = New System.Windows.Forms.Label
        Me.Ex_AddFrame2 = New System.Windows.Forms.PictureBox
        Me.lblAddOnNumber5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Ex_AddFrame1 = New System.Windows.Forms.PictureBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.lblAddOnNumber2 = New System.Windows.Forms.Label
        Me.Ex_AddFrame0 = New System.Windows.Forms.PictureBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.lblAddOnNumber0 = New System.Windows.Forms.Label
        Me.lblAddOnNumber1 = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.Label139 = New System.Windows.Forms.Label
        Me.Tab_Page4 = New System.Windows.Forms.TabControl
        Me.TabPage23 = New System.Windows.Forms.TabPage
        Me.Label164 = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.Label130 = New System.Windows.Forms.Label
        Me.Label165 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Ex_Power2 = New System.Windows.Forms.PictureBox
        Me.Label92 = New System.Windows.Forms.Label
        Me.Ex_Power3 = New System.Windows.Forms.PictureBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.Ex_Power1 = New System.Windows.Forms.PictureBox
        Me.TabPage24 = New System.Windows.Forms.TabPage
        Me.Label126 = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.Label168 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Ex_Power5 = New System.Windows.Forms.PictureBox
        Me.Ex_Power4 = New System.Windows.Forms.PictureBox
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label167 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.Ex_Power9 = New System.Windows.Forms.PictureBox
        Me.Label124 = New System.Windows.Forms.Label
        Me.Ex_Power8 = New System.Windows.Forms.PictureBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Ex_Power7 = New System.Windows.Forms.PictureBox
        Me.Ex_Power6 = New System.Windows.Forms.PictureBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label173 = New System.Windows.Forms.Label
        Me.Label166 = New System.Windows.Forms.Label
        Me.Label162 = New System.Windows.Forms.Label
        Me.Label163 = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.Ex_AccessDoor3 = New System.Windows.Forms.PictureBox
        Me.Ex_AccessDoor4 = New System.Windows.Forms.PictureBox
        Me.Label132 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Ex_AccessDoor1 = New System.Windows.Forms.PictureBox
        Me.Ex_AccessDoor2 = New System.Windows.Forms.PictureBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.Tstpad13 = New PRIROLIX.TSTPAD
        Me.Tstpad14 = New PRIROLIX.TSTPAD
        Me.Tstpad12 = New PRIROLIX.TSTPAD
        Me.Tstpad0 = New PRIROLIX.TSTPAD
        Me.Tstpad6 = New PRIROLIX.TSTPAD
        Me.Tstpad11 = New PRIROLIX.TSTPAD
        Me.Tstpad7 = New PRIROLIX.TSTPAD
        Me.Tstpad8 = New PRIROLIX.TSTPAD
        Me.Tstpad9 = New PRIROLIX.TSTPAD
        Me.Tstpad10 = New PRIROLIX.TSTPAD
        Me.Tstpad5 = New PRIROLIX.TSTPAD
        Me.Tstpad4 = New PRIROLIX.TSTPAD
        Me.Tstpad3 = New PRIROLIX.TSTPAD
        Me.Tstpad2 = New PRIROLIX.TSTPAD
        Me.Tstpad1 = New PRIROLIX.TSTPAD
        Me.mnuPopupTile.SuspendLayout()
        Me.MnuToolBar.SuspendLayout()
        Me.StatusBar.SuspendLayout()
        Me.mnuPopupPanel.SuspendLayout()
        Me.mnuPopup_File.SuspendLayout()
        Me.mnuMain.SuspendLayout()
        Me.pnlGroup.SuspendLayout()
        Me.fraPanelInfo.SuspendLayout()
        Me.pnlTileProperty.SuspendLayout()
        Me.fraSave.SuspendLayout()
        Me.pnlDesign.SuspendLayout()
        Me.pnlType.SuspendLayout()
        Me.pnlTopTrim.SuspendLayout()
        CType(Me.picTopTrimOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLabel0.SuspendLayout()
        CType(Me.outsidePic_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLabel4.SuspendLayout()
        CType(Me.outsidePic_4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLabel1.SuspendLayout()
        CType(Me.outsidePic_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLabel2.SuspendLayout()
        CType(Me.outsidePic_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLabel3.SuspendLayout()
        CType(Me.outsidePic_3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSideLabel.SuspendLayout()
        Me.InsidePanel_raceway.SuspendLayout()
        Me.OutsidePanel_raceway.SuspendLayout()
        Me.InsidePanel_3.SuspendLayout()
        Me.OutsidePanel_0.SuspendLayout()
        Me.OutsideR.SuspendLayout()
        Me.InsidePanel_0.SuspendLayout()
        Me.InsideR.SuspendLayout()
        Me.picHeightBox.SuspendLayout()
        Me.Tab_Page11.SuspendLayout()
        Me.tabSingleGlazed.SuspendLayout()
        CType(Me.picInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabDoubleGlazed.SuspendLayout()
        CType(Me.picInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage22.SuspendLayout()
        CType(Me.Ex_Open2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Open1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page0.SuspendLayout()
        Me.TabPage21.SuspendLayout()
        CType(Me.Ex_wood6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_wood5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_wood4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_wood3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_wood2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_wood1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_wood0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.Ex_Laminate6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Laminate5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Laminate4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Laminate3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Laminate2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Laminate1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Laminate0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page2.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        CType(Me.Ex_Accessory1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Accessory0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page3.SuspendLayout()
        Me.TabPage18.SuspendLayout()
        CType(Me.Ex_Whiteboard4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Whiteboard3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Whiteboard2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Whiteboard1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page9.SuspendLayout()
        Me.TabPage25.SuspendLayout()
        CType(Me.Ex_Baseboard3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Baseboard2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Baseboard1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page5.SuspendLayout()
        Me.tbModular.SuspendLayout()
        CType(Me.paneloptions0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_MPR_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_MPR_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_MPR_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_MPR_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_MPR_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_MP_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_MP_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_MP_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_MP_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_MP_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbSuper.SuspendLayout()
        CType(Me.PanelOptions1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_SR4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_SR2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_SR3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_SR0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_SR1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_S4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_S2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_S3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_S1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_S0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page7.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        CType(Me.Ex_Door, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelOptions2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page10.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        CType(Me.Ex_Perforated, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page12.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        CType(Me.Ex_Special6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Special5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Special4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Special3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Special2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Special1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Special0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page8.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        CType(Me.Ex_Architectural6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Architectural5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Architectural2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Architectural1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        CType(Me.Ex_Architectural8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Architectural7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Architectural4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Architectural3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page1.SuspendLayout()
        Me.tbAcoustic.SuspendLayout()
        CType(Me.Ex_Acoustic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Acoustic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Acoustic0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.Ex_Tackable, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page6.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        CType(Me.Ex_AddFrame6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_AddFrame3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_AddFrame5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_AddFrame4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_AddFrame2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_AddFrame1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_AddFrame0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page4.SuspendLayout()
        Me.TabPage23.SuspendLayout()
        CType(Me.Ex_Power2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Power3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Power1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage24.SuspendLayout()
        CType(Me.Ex_Power5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Power4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        CType(Me.Ex_Power9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Power8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Power7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Power6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.Ex_AccessDoor3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_AccessDoor4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_AccessDoor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_AccessDoor2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'mnuPopupTile
        '
        Me.mnuPopupTile.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTileColor, Me.mnuCatalogView_Tile, Me.mnuMakeSpecials, Me.mnuRemoveSpecials, Me.mnuInsertTile, Me.mnuDeleteTile, Me.mnuInput, Me.ToolStripSeparator11, Me.mnuTileProperties})
        Me.mnuPopupTile.Name = "mnuPopupTile"
        Me.mnuPopupTile.Size = New System.Drawing.Size(170, 186)
        '
        'mnuTileColor
        '
        Me.mnuTileColor.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTileToDefault, Me.mnuDefaultToTile, Me.ToolStripSeparator12, Me.mnuEditColor})
        Me.mnuTileColor.Image = CType(resources.GetObject("mnuTileColor.Image"), System.Drawing.Image)
        Me.mnuTileColor.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTileColor.Name = "mnuTileColor"
        Me.mnuTileColor.Size = New System.Drawing.Size(169, 22)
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
        Me.mnuCatalogView_Tile.Size = New System.Drawing.Size(169, 22)
        Me.mnuCatalogView_Tile.Text = "Catalog View"
        '
        'mnuMakeSpecials
        '
        Me.mnuMakeSpecials.Image = CType(resources.GetObject("mnuMakeSpecials.Image"), System.Drawing.Image)
        Me.mnuMakeSpecials.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuMakeSpecials.Name = "mnuMakeSpecials"
        Me.mnuMakeSpecials.Size = New System.Drawing.Size(169, 22)
        Me.mnuMakeSpecials.Text = "Make Specials"
        '
        'mnuRemoveSpecials
        '
        Me.mnuRemoveSpecials.Image = CType(resources.GetObject("mnuRemoveSpecials.Image"), System.Drawing.Image)
        Me.mnuRemoveSpecials.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuRemoveSpecials.Name = "mnuRemoveSpecials"
        Me.mnuRemoveSpecials.Size = New System.Drawing.Size(169, 22)
        Me.mnuRemoveSpecials.Text = "Remove Special"
        '
        'mnuInsertTile
        '
        Me.mnuInsertTile.Image = CType(resources.GetObject("mnuInsertTile.Image"), System.Drawing.Image)
        Me.mnuInsertTile.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuInsertTile.Name = "mnuInsertTile"
        Me.mnuInsertTile.Size = New System.Drawing.Size(169, 22)
        Me.mnuInsertTile.Text = "Insert Element"
        Me.mnuInsertTile.Visible = False
        '
        'mnuDeleteTile
        '
        Me.mnuDeleteTile.Image = CType(resources.GetObject("mnuDeleteTile.Image"), System.Drawing.Image)
        Me.mnuDeleteTile.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuDeleteTile.Name = "mnuDeleteTile"
        Me.mnuDeleteTile.Size = New System.Drawing.Size(169, 22)
        Me.mnuDeleteTile.Text = "Delete Element"
        '
        'mnuInput
        '
        Me.mnuInput.Name = "mnuInput"
        Me.mnuInput.Size = New System.Drawing.Size(169, 22)
        Me.mnuInput.Text = "Input Special Name "
        Me.mnuInput.Visible = False
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(166, 6)
        '
        'mnuTileProperties
        '
        Me.mnuTileProperties.Image = CType(resources.GetObject("mnuTileProperties.Image"), System.Drawing.Image)
        Me.mnuTileProperties.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTileProperties.Name = "mnuTileProperties"
        Me.mnuTileProperties.Size = New System.Drawing.Size(169, 22)
        Me.mnuTileProperties.Text = "Properties"
        '
        'MnuToolBar
        '
        Me.MnuToolBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MnuToolBar.AutoSize = False
        Me.MnuToolBar.Dock = System.Windows.Forms.DockStyle.None
        Me.MnuToolBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btNew, Me.btOpen, Me.btSave, Me.btSaveAs, Me.ToolStripSeparator13, Me.btPrint, Me.btPrintPreview, Me.ToolStripSeparator14, Me.btPN, Me.btGraphic, Me.ToolStripSeparator15, Me.btCatalogView, Me.btOnTop, Me.btStatus, Me.btToolTip, Me.ToolStripSeparator16, Me.btHelp, Me.btExit})
        Me.MnuToolBar.Location = New System.Drawing.Point(0, 25)
        Me.MnuToolBar.Name = "MnuToolBar"
        Me.MnuToolBar.Size = New System.Drawing.Size(1486, 25)
        Me.MnuToolBar.TabIndex = 98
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
        'btPrintPreview
        '
        Me.btPrintPreview.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btPrintPreview.Image = CType(resources.GetObject("btPrintPreview.Image"), System.Drawing.Image)
        Me.btPrintPreview.ImageTransparentColor = System.Drawing.Color.White
        Me.btPrintPreview.Name = "btPrintPreview"
        Me.btPrintPreview.Size = New System.Drawing.Size(23, 22)
        Me.btPrintPreview.Tag = "Preview"
        Me.btPrintPreview.ToolTipText = "Preview Panel Type"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(6, 25)
        '
        'btPN
        '
        Me.btPN.Checked = True
        Me.btPN.CheckState = System.Windows.Forms.CheckState.Checked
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
        Me.btCatalogView.Checked = True
        Me.btCatalogView.CheckState = System.Windows.Forms.CheckState.Checked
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
        Me.btOnTop.Checked = True
        Me.btOnTop.CheckState = System.Windows.Forms.CheckState.Checked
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
        Me.btExit.Size = New System.Drawing.Size(23, 22)
        Me.btExit.Tag = "Exit"
        Me.btExit.ToolTipText = "Exit"
        '
        'StatusBar
        '
        Me.StatusBar.AllowMerge = False
        Me.StatusBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel0, Me.ToolStripStatusLabel7, Me.ToolStripStatusLabel8, Me.picStatusBarColor, Me.ToolStripStatusLabel1})
        Me.StatusBar.Location = New System.Drawing.Point(0, 496)
        Me.StatusBar.Name = "StatusBar"
        Me.StatusBar.Size = New System.Drawing.Size(857, 24)
        Me.StatusBar.SizingGrip = False
        Me.StatusBar.Stretch = False
        Me.StatusBar.TabIndex = 99
        '
        'ToolStripStatusLabel0
        '
        Me.ToolStripStatusLabel0.AutoSize = False
        Me.ToolStripStatusLabel0.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel0.Image = CType(resources.GetObject("ToolStripStatusLabel0.Image"), System.Drawing.Image)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
    End Sub

End Class
