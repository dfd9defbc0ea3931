Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.MnuToolBar = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.btOpen = New System.Windows.Forms.ToolStripButton
        Me.btSave = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.btPrintpreview = New System.Windows.Forms.ToolStripButton
        Me.btPrint = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator
        Me.btPN = New System.Windows.Forms.ToolStripButton
        Me.btGraphic = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator
        Me.btCatalogView = New System.Windows.Forms.ToolStripButton
        Me.btOnTop = New System.Windows.Forms.ToolStripButton
        Me.btStatus = New System.Windows.Forms.ToolStripButton
        Me.btToolTip = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator
        Me.btHelp = New System.Windows.Forms.ToolStripButton
        Me.btExit = New System.Windows.Forms.ToolStripButton
        Me.mnuPopup_File = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuCOpen = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSelectAll = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCPreview = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDelete = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuRefresh = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusBar = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.picStatusBarColor = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel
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
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator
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
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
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
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.mnuPopupTile = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuTileColor = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTileToDefault = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDefaultToTile = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator28 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuEditColor = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCatalogView_Tile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuMakeSpecials = New System.Windows.Forms.ToolStripMenuItem
        Me.munRemoveSpecials = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuInsertTile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDeleteTile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuInput = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPowerCommOption = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuWhiteboardTrayOption = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator29 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuTileProperties = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabG_13 = New System.Windows.Forms.RadioButton
        Me.TabG_12 = New System.Windows.Forms.RadioButton
        Me.TabG_7 = New System.Windows.Forms.RadioButton
        Me.TabG_4 = New System.Windows.Forms.RadioButton
        Me.TabG_2 = New System.Windows.Forms.RadioButton
        Me.TabG_1 = New System.Windows.Forms.RadioButton
        Me.TabG_5 = New System.Windows.Forms.RadioButton
        Me.TabG_10 = New System.Windows.Forms.RadioButton
        Me.TabG_11 = New System.Windows.Forms.RadioButton
        Me.TabG_9 = New System.Windows.Forms.RadioButton
        Me.TabG_0 = New System.Windows.Forms.RadioButton
        Me.TabG_6 = New System.Windows.Forms.RadioButton
        Me.TabG_8 = New System.Windows.Forms.RadioButton
        Me.TabG_3 = New System.Windows.Forms.RadioButton
        Me.pnlGroup = New System.Windows.Forms.Panel
        Me.fraSave = New System.Windows.Forms.GroupBox
        Me.txtPanelTypeDescription = New System.Windows.Forms.TextBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.lstTypesList = New System.Windows.Forms.ListBox
        Me.cboTypes = New System.Windows.Forms.ComboBox
        Me.btnSaveType = New System.Windows.Forms.Button
        Me.Label127 = New System.Windows.Forms.Label
        Me.pnlDesign = New System.Windows.Forms.Panel
        Me.pnlType = New System.Windows.Forms.Panel
        Me.outsidePic_0 = New System.Windows.Forms.PictureBox
        Me.OutsidePanel_1 = New System.Windows.Forms.Panel
        Me.outsidePic_1 = New System.Windows.Forms.PictureBox
        Me.lblPanelOut1 = New System.Windows.Forms.Label
        Me.OutsidePanel_raceway = New System.Windows.Forms.Panel
        Me.InsidePanel_raceway = New System.Windows.Forms.Panel
        Me.lblInside = New System.Windows.Forms.Label
        Me.InsidePanel_1 = New System.Windows.Forms.Panel
        Me.lblOutside = New System.Windows.Forms.Label
        Me.InsidePanel_0 = New System.Windows.Forms.Panel
        Me.lblInMark3 = New System.Windows.Forms.Label
        Me.OutsidePanel_0 = New System.Windows.Forms.Panel
        Me.lblOutMark3 = New System.Windows.Forms.Label
        Me.lblPanelOut0 = New System.Windows.Forms.Label
        Me.lblTopTrimText = New System.Windows.Forms.Label
        Me.lblToptrim = New System.Windows.Forms.Label
        Me.picTopTrimOption = New System.Windows.Forms.PictureBox
        Me.picHeightBox = New System.Windows.Forms.Panel
        Me.lblTotalHeight = New System.Windows.Forms.Label
        Me.lblBaseHeight = New System.Windows.Forms.Label
        Me.LabelBaseHeight = New System.Windows.Forms.Label
        Me.lblNumberOfAddOn = New System.Windows.Forms.Label
        Me.lblAddOnHeight = New System.Windows.Forms.Label
        Me.LabelTotalHeight = New System.Windows.Forms.Label
        Me.LabelStackHeight = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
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
        Me.Tab_Page7 = New System.Windows.Forms.TabControl
        Me.tabSingleGlazedD = New System.Windows.Forms.TabPage
        Me.Label182 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.tabDoubleGlazedD = New System.Windows.Forms.TabPage
        Me.Label183 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.tabSingleGlazedL = New System.Windows.Forms.TabPage
        Me.Label176 = New System.Windows.Forms.Label
        Me.Label177 = New System.Windows.Forms.Label
        Me.Label178 = New System.Windows.Forms.Label
        Me.Label179 = New System.Windows.Forms.Label
        Me.Label180 = New System.Windows.Forms.Label
        Me.Label184 = New System.Windows.Forms.Label
        Me.Label181 = New System.Windows.Forms.Label
        Me.tabDoubleGlazedL = New System.Windows.Forms.TabPage
        Me.Label185 = New System.Windows.Forms.Label
        Me.Label186 = New System.Windows.Forms.Label
        Me.Label187 = New System.Windows.Forms.Label
        Me.Label188 = New System.Windows.Forms.Label
        Me.Label189 = New System.Windows.Forms.Label
        Me.Label190 = New System.Windows.Forms.Label
        Me.Label191 = New System.Windows.Forms.Label
        Me.Tab_Page3 = New System.Windows.Forms.TabControl
        Me.TabPage18 = New System.Windows.Forms.TabPage
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label170 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.TabPage21 = New System.Windows.Forms.TabPage
        Me.Label171 = New System.Windows.Forms.Label
        Me.Label172 = New System.Windows.Forms.Label
        Me.Label173 = New System.Windows.Forms.Label
        Me.Label174 = New System.Windows.Forms.Label
        Me.Label175 = New System.Windows.Forms.Label
        Me.Tab_Page10 = New System.Windows.Forms.TabControl
        Me.TabPage13 = New System.Windows.Forms.TabPage
        Me.Label92 = New System.Windows.Forms.Label
        Me.lblAddOnSGNumber5 = New System.Windows.Forms.Label
        Me.lblAddOnSGNumber4 = New System.Windows.Forms.Label
        Me.lblAddOnSGNumber3 = New System.Windows.Forms.Label
        Me.lblAddOnSGNumber2 = New System.Windows.Forms.Label
        Me.lblAddOnSGNumber1 = New System.Windows.Forms.Label
        Me.lblAddOnSGNumber0 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Ex_AddOnWinSgl_5 = New System.Windows.Forms.PictureBox
        Me.Ex_AddOnWinSgl_4 = New System.Windows.Forms.PictureBox
        Me.Ex_AddOnWinSgl_3 = New System.Windows.Forms.PictureBox
        Me.Ex_AddOnWinSgl_2 = New System.Windows.Forms.PictureBox
        Me.Ex_AddOnWinSgl_1 = New System.Windows.Forms.PictureBox
        Me.Ex_AddOnWinSgl_0 = New System.Windows.Forms.PictureBox
        Me.Label116 = New System.Windows.Forms.Label
        Me.lblAddonSep2 = New System.Windows.Forms.Label
        Me.lblAddOnSep1 = New System.Windows.Forms.Label
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.lblAddOnDGNumber5 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.lblAddOnDGNumber4 = New System.Windows.Forms.Label
        Me.lblAddOnDGNumber3 = New System.Windows.Forms.Label
        Me.lblAddOnDGNumber2 = New System.Windows.Forms.Label
        Me.lblAddOnDGNumber1 = New System.Windows.Forms.Label
        Me.lblAddOnDGNumber0 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.Label130 = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.Ex_AddOnWinDbl_5 = New System.Windows.Forms.PictureBox
        Me.Ex_AddOnWinDbl_4 = New System.Windows.Forms.PictureBox
        Me.Ex_AddOnWinDbl_3 = New System.Windows.Forms.PictureBox
        Me.Ex_AddOnWinDbl_2 = New System.Windows.Forms.PictureBox
        Me.Ex_AddOnWinDbl_1 = New System.Windows.Forms.PictureBox
        Me.Ex_AddOnWinDbl_0 = New System.Windows.Forms.PictureBox
        Me.Label132 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.Tab_Page0 = New System.Windows.Forms.TabControl
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.TabPage20 = New System.Windows.Forms.TabPage
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label159 = New System.Windows.Forms.Label
        Me.Label160 = New System.Windows.Forms.Label
        Me.Tab_Page5 = New System.Windows.Forms.TabControl
        Me.TabPage25 = New System.Windows.Forms.TabPage
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Tab_Page8 = New System.Windows.Forms.TabControl
        Me.TabPage14 = New System.Windows.Forms.TabPage
        Me.Label201 = New System.Windows.Forms.Label
        Me.Label202 = New System.Windows.Forms.Label
        Me.Label203 = New System.Windows.Forms.Label
        Me.Label204 = New System.Windows.Forms.Label
        Me.Label205 = New System.Windows.Forms.Label
        Me.Label206 = New System.Windows.Forms.Label
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.Label207 = New System.Windows.Forms.Label
        Me.Label208 = New System.Windows.Forms.Label
        Me.Label209 = New System.Windows.Forms.Label
        Me.Label210 = New System.Windows.Forms.Label
        Me.Label211 = New System.Windows.Forms.Label
        Me.Label212 = New System.Windows.Forms.Label
        Me.Tab_Page13 = New System.Windows.Forms.TabControl
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.Ex_ElevatedWindow3 = New System.Windows.Forms.PictureBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Ex_ElevatedWindow1 = New System.Windows.Forms.PictureBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Ex_ElevatedWindow0 = New System.Windows.Forms.PictureBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Ex_ElevatedWindow2 = New System.Windows.Forms.PictureBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.TabPage12 = New System.Windows.Forms.TabPage
        Me.Ex_ElevatedDblWindow3 = New System.Windows.Forms.PictureBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Ex_ElevatedDblWindow1 = New System.Windows.Forms.PictureBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Ex_ElevatedDblWindow0 = New System.Windows.Forms.PictureBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.Ex_ElevatedDblWindow2 = New System.Windows.Forms.PictureBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.Tab_Page9 = New System.Windows.Forms.TabControl
        Me.tbElevatedPanelWall = New System.Windows.Forms.TabPage
        Me.Label100 = New System.Windows.Forms.Label
        Me.Ex_Elevated_Wall3 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Ex_Elevated_Wall1 = New System.Windows.Forms.PictureBox
        Me.Label96 = New System.Windows.Forms.Label
        Me.Ex_Elevated_Wall2 = New System.Windows.Forms.PictureBox
        Me.Ex_Elevated_Wall0 = New System.Windows.Forms.PictureBox
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.tbFlushPanelWall = New System.Windows.Forms.TabPage
        Me.Label93 = New System.Windows.Forms.Label
        Me.Ex_Flush_Wall3 = New System.Windows.Forms.PictureBox
        Me.Label118 = New System.Windows.Forms.Label
        Me.Ex_Flush_Wall1 = New System.Windows.Forms.PictureBox
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.Ex_Flush_Wall0 = New System.Windows.Forms.PictureBox
        Me.Label97 = New System.Windows.Forms.Label
        Me.Ex_Flush_Wall2 = New System.Windows.Forms.PictureBox
        Me.tbConvertiblePanelWall = New System.Windows.Forms.TabPage
        Me.Label102 = New System.Windows.Forms.Label
        Me.Ex_Convertible_Wall3 = New System.Windows.Forms.PictureBox
        Me.Label104 = New System.Windows.Forms.Label
        Me.Ex_Convertible_Wall1 = New System.Windows.Forms.PictureBox
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Ex_Convertible_Wall0 = New System.Windows.Forms.PictureBox
        Me.Label108 = New System.Windows.Forms.Label
        Me.Ex_Convertible_Wall2 = New System.Windows.Forms.PictureBox
        Me.Tab_Page11 = New System.Windows.Forms.TabControl
        Me.TabPage15 = New System.Windows.Forms.TabPage
        Me.Ex_FlushSglWindow3 = New System.Windows.Forms.PictureBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Ex_FlushSglWindow1 = New System.Windows.Forms.PictureBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Ex_FlushSglWindow0 = New System.Windows.Forms.PictureBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Ex_FlushSglWindow2 = New System.Windows.Forms.PictureBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.Ex_FlushDblWindow3 = New System.Windows.Forms.PictureBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Ex_FlushDblWindow1 = New System.Windows.Forms.PictureBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Ex_FlushDblWindow0 = New System.Windows.Forms.PictureBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Ex_FlushDblWindow2 = New System.Windows.Forms.PictureBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Tab_Page1 = New System.Windows.Forms.TabControl
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Label148 = New System.Windows.Forms.Label
        Me.Label149 = New System.Windows.Forms.Label
        Me.Label150 = New System.Windows.Forms.Label
        Me.Label151 = New System.Windows.Forms.Label
        Me.Label152 = New System.Windows.Forms.Label
        Me.Label153 = New System.Windows.Forms.Label
        Me.Label155 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.TabPage19 = New System.Windows.Forms.TabPage
        Me.Label135 = New System.Windows.Forms.Label
        Me.Label137 = New System.Windows.Forms.Label
        Me.Label138 = New System.Windows.Forms.Label
        Me.Label139 = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.Label141 = New System.Windows.Forms.Label
        Me.Label142 = New System.Windows.Forms.Label
        Me.Label143 = New System.Windows.Forms.Label
        Me.Label144 = New System.Windows.Forms.Label
        Me.Label145 = New System.Windows.Forms.Label
        Me.Label136 = New System.Windows.Forms.Label
        Me.Tab_Page2 = New System.Windows.Forms.TabControl
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.Label195 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.TabPage16 = New System.Windows.Forms.TabPage
        Me.Label192 = New System.Windows.Forms.Label
        Me.Label193 = New System.Windows.Forms.Label
        Me.Label194 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Ex_IntPowerComm = New System.Windows.Forms.TabControl
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Tab_Page6 = New System.Windows.Forms.TabControl
        Me.TabPage11 = New System.Windows.Forms.TabPage
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label196 = New System.Windows.Forms.Label
        Me.Label197 = New System.Windows.Forms.Label
        Me.TabPage17 = New System.Windows.Forms.TabPage
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label198 = New System.Windows.Forms.Label
        Me.Label199 = New System.Windows.Forms.Label
        Me.Label200 = New System.Windows.Forms.Label
        Me.Tab_Page12 = New System.Windows.Forms.TabControl
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label158 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.TDIPAD0 = New TDIPAD
        Me.Tdipad13 = New TDIPAD
        Me.Tdipad14 = New TDIPAD
        Me.Tdipad9 = New TDIPAD
        Me.Tdipad10 = New TDIPAD
        Me.Tdipad11 = New TDIPAD
        Me.Tdipad12 = New TDIPAD
        Me.Tdipad5 = New TDIPAD
        Me.Tdipad6 = New TDIPAD
        Me.Tdipad7 = New TDIPAD
        Me.Tdipad8 = New TDIPAD
        Me.Tdipad3 = New TDIPAD
        Me.Tdipad4 = New TDIPAD
        Me.Tdipad2 = New TDIPAD
        Me.Tdipad1 = New TDIPAD
        Me.Ex_SingleGlazedD2 = New TDIPAD
        Me.Ex_SingleGlazedD5 = New TDIPAD
        Me.Ex_SingleGlazedD4 = New TDIPAD
        Me.Ex_SingleGlazedD3 = New TDIPAD
        Me.Ex_SingleGlazedD1 = New TDIPAD
        Me.Ex_SingleGlazedD0 = New TDIPAD
        Me.Ex_DoubleGlazedD2 = New TDIPAD
        Me.Ex_DoubleGlazedD5 = New TDIPAD
        Me.Ex_DoubleGlazedD4 = New TDIPAD
        Me.Ex_DoubleGlazedD3 = New TDIPAD
        Me.Ex_DoubleGlazedD1 = New TDIPAD
        Me.Ex_DoubleGlazedD0 = New TDIPAD
        Me.Ex_SingleGlazedL2 = New TDIPAD
        Me.Ex_SingleGlazedL5 = New TDIPAD
        Me.Ex_SingleGlazedL4 = New TDIPAD
        Me.Ex_SingleGlazedL3 = New TDIPAD
        Me.Ex_SingleGlazedL1 = New TDIPAD
        Me.Ex_SingleGlazedL0 = New TDIPAD
        Me.Ex_DoubleGlazedL2 = New TDIPAD
        Me.Ex_DoubleGlazedL5 = New TDIPAD
        Me.Ex_DoubleGlazedL4 = New TDIPAD
        Me.Ex_DoubleGlazedL3 = New TDIPAD
        Me.Ex_DoubleGlazedL1 = New TDIPAD
        Me.Ex_DoubleGlazedL0 = New TDIPAD
        Me.Ex_WhiteboardD3 = New TDIPAD
        Me.Ex_WhiteboardD2 = New TDIPAD
        Me.Ex_WhiteboardD1 = New TDIPAD
        Me.Ex_WhiteboardD0 = New TDIPAD
        Me.Ex_WhiteboardL3 = New TDIPAD
        Me.Ex_WhiteboardL2 = New TDIPAD
        Me.Ex_WhiteboardL1 = New TDIPAD
        Me.Ex_WhiteboardL0 = New TDIPAD
        Me.Ex_Solid9 = New TDIPAD
        Me.Ex_Solid8 = New TDIPAD
        Me.Ex_Solid7 = New TDIPAD
        Me.Ex_Solid6 = New TDIPAD
        Me.Ex_Solid5 = New TDIPAD
        Me.Ex_Solid4 = New TDIPAD
        Me.Ex_Solid3 = New TDIPAD
        Me.Ex_Solid2 = New TDIPAD
        Me.Ex_Solid1 = New TDIPAD
        Me.Ex_Solid0 = New TDIPAD
        Me.Ex_FullHeightSolid1 = New TDIPAD
        Me.Ex_FullHeightSolid0 = New TDIPAD
        Me.Ex_Metal9 = New TDIPAD
        Me.Ex_Metal8 = New TDIPAD
        Me.Ex_Metal7 = New TDIPAD
        Me.Ex_Metal6 = New TDIPAD
        Me.Ex_Metal5 = New TDIPAD
        Me.Ex_Metal4 = New TDIPAD
        Me.Ex_Metal3 = New TDIPAD
        Me.Ex_Metal2 = New TDIPAD
        Me.Ex_Metal1 = New TDIPAD
        Me.Ex_Metal0 = New TDIPAD
        Me.Ex_MetalPowerL4 = New TDIPAD
        Me.Ex_MetalPowerL3 = New TDIPAD
        Me.Ex_MetalPowerL2 = New TDIPAD
        Me.Ex_MetalPowerL1 = New TDIPAD
        Me.Ex_MetalPowerL0 = New TDIPAD
        Me.Ex_MetalPowerIntL4 = New TDIPAD
        Me.Ex_MetalPowerIntL3 = New TDIPAD
        Me.Ex_MetalPowerIntL2 = New TDIPAD
        Me.Ex_MetalPowerIntL1 = New TDIPAD
        Me.Ex_MetalPowerIntL0 = New TDIPAD
        Me.Ex_TackD6 = New TDIPAD
        Me.Ex_TackD5 = New TDIPAD
        Me.Ex_TackD4 = New TDIPAD
        Me.Ex_TackD3 = New TDIPAD
        Me.Ex_TackD2 = New TDIPAD
        Me.Ex_TackD1 = New TDIPAD
        Me.Ex_TackD0 = New TDIPAD
        Me.Ex_TackL9 = New TDIPAD
        Me.Ex_TackL8 = New TDIPAD
        Me.Ex_TackL7 = New TDIPAD
        Me.Ex_TackL6 = New TDIPAD
        Me.Ex_TackL5 = New TDIPAD
        Me.Ex_TackL4 = New TDIPAD
        Me.Ex_TackL3 = New TDIPAD
        Me.Ex_TackL2 = New TDIPAD
        Me.Ex_TackL1 = New TDIPAD
        Me.Ex_TackL0 = New TDIPAD
        Me.Ex_AccessoryD0 = New TDIPAD
        Me.Ex_AccessoryL2 = New TDIPAD
        Me.Ex_AccessoryL1 = New TDIPAD
        Me.Ex_AccessoryL0 = New TDIPAD
        Me.Ex_TackPowerL4 = New TDIPAD
        Me.Ex_TackPowerL3 = New TDIPAD
        Me.Ex_TackPowerL2 = New TDIPAD
        Me.Ex_TackPowerL1 = New TDIPAD
        Me.Ex_TackPowerL0 = New TDIPAD
        Me.Ex_TackPowerIntL4 = New TDIPAD
        Me.Ex_TackPowerIntL3 = New TDIPAD
        Me.Ex_TackPowerIntL2 = New TDIPAD
        Me.Ex_TackPowerIntL1 = New TDIPAD
        Me.Ex_TackPowerIntL0 = New TDIPAD
        Me.Ex_SolidPowerD4 = New TDIPAD
        Me.Ex_SolidPowerD3 = New TDIPAD
        Me.Ex_SolidPowerD2 = New TDIPAD
        Me.Ex_SolidPowerD1 = New TDIPAD
        Me.Ex_SolidPowerD0 = New TDIPAD
        Me.Ex_SolidPowerIntD4 = New TDIPAD
        Me.Ex_SolidPowerIntD3 = New TDIPAD
        Me.Ex_SolidPowerIntD2 = New TDIPAD
        Me.Ex_SolidPowerIntD1 = New TDIPAD
        Me.Ex_SolidPowerIntD0 = New TDIPAD
        Me.Ex_MBaseFeedL0 = New TDIPAD
        Me.Ex_FBaseFeedL0 = New TDIPAD
        Me.MarkOutside_3 = New System.Windows.Forms.Label
        Me.MarkOutside_2 = New System.Windows.Forms.Label
        Me.MarkOutside_1 = New System.Windows.Forms.Label
        Me.MarkInside_3 = New System.Windows.Forms.Label
        Me.MarkInside_2 = New System.Windows.Forms.Label
        Me.MarkInside_1 = New System.Windows.Forms.Label
        Me.MnuToolBar.SuspendLayout()
        Me.mnuPopup_File.SuspendLayout()
        Me.StatusBar.SuspendLayout()
        Me.mnuMain.SuspendLayout()
        Me.mnuPopupPanel.SuspendLayout()
        Me.mnuPopupTile.SuspendLayout()
        Me.pnlGroup.SuspendLayout()
        Me.fraSave.SuspendLayout()
        Me.pnlDesign.SuspendLayout()
        Me.pnlType.SuspendLayout()
        CType(Me.outsidePic_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OutsidePanel_1.SuspendLayout()
        CType(Me.outsidePic_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InsidePanel_0.SuspendLayout()
        Me.OutsidePanel_0.SuspendLayout()
        CType(Me.picTopTrimOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.picHeightBox.SuspendLayout()
        Me.fraPanelInfo.SuspendLayout()
        Me.pnlTileProperty.SuspendLayout()
        Me.Tab_Page7.SuspendLayout()
        Me.tabSingleGlazedD.SuspendLayout()
        Me.tabDoubleGlazedD.SuspendLayout()
        Me.tabSingleGlazedL.SuspendLayout()
        Me.tabDoubleGlazedL.SuspendLayout()
        Me.Tab_Page3.SuspendLayout()
        Me.TabPage18.SuspendLayout()
        Me.TabPage21.SuspendLayout()
        Me.Tab_Page10.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        CType(Me.Ex_AddOnWinSgl_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_AddOnWinSgl_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_AddOnWinSgl_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_AddOnWinSgl_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_AddOnWinSgl_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_AddOnWinSgl_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.Ex_AddOnWinDbl_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_AddOnWinDbl_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_AddOnWinDbl_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_AddOnWinDbl_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_AddOnWinDbl_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_AddOnWinDbl_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page0.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage20.SuspendLayout()
        Me.Tab_Page5.SuspendLayout()
        Me.TabPage25.SuspendLayout()
        Me.Tab_Page8.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.Tab_Page13.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        CType(Me.Ex_ElevatedWindow3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_ElevatedWindow1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_ElevatedWindow0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_ElevatedWindow2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage12.SuspendLayout()
        CType(Me.Ex_ElevatedDblWindow3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_ElevatedDblWindow1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_ElevatedDblWindow0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_ElevatedDblWindow2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page9.SuspendLayout()
        Me.tbElevatedPanelWall.SuspendLayout()
        CType(Me.Ex_Elevated_Wall3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Elevated_Wall1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Elevated_Wall2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Elevated_Wall0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbFlushPanelWall.SuspendLayout()
        CType(Me.Ex_Flush_Wall3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Flush_Wall1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Flush_Wall0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Flush_Wall2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbConvertiblePanelWall.SuspendLayout()
        CType(Me.Ex_Convertible_Wall3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Convertible_Wall1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Convertible_Wall0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Convertible_Wall2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page11.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        CType(Me.Ex_FlushSglWindow3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_FlushSglWindow1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_FlushSglWindow0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_FlushSglWindow2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        CType(Me.Ex_FlushDblWindow3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_FlushDblWindow1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_FlushDblWindow0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_FlushDblWindow2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage19.SuspendLayout()
        Me.Tab_Page2.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        Me.Ex_IntPowerComm.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Tab_Page6.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.TabPage17.SuspendLayout()
        Me.Tab_Page12.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.SuspendLayout()
        '
        'MnuToolBar
        '
        Me.MnuToolBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MnuToolBar.AutoSize = False
        Me.MnuToolBar.Dock = System.Windows.Forms.DockStyle.None
        Me.MnuToolBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.btOpen, Me.btSave, Me.ToolStripButton4, Me.ToolStripSeparator3, Me.btPrintpreview, Me.btPrint, Me.ToolStripSeparator19, Me.btPN, Me.btGraphic, Me.ToolStripSeparator20, Me.btCatalogView, Me.btOnTop, Me.btStatus, Me.btToolTip, Me.ToolStripSeparator21, Me.btHelp, Me.btExit})
        Me.MnuToolBar.Location = New System.Drawing.Point(-1, 27)
        Me.MnuToolBar.Name = "MnuToolBar"
        Me.MnuToolBar.Size = New System.Drawing.Size(797, 25)
        Me.MnuToolBar.TabIndex = 139
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Tag = "New"
        Me.ToolStripButton1.ToolTipText = "New panel type"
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
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Tag = "SaveAs"
        Me.ToolStripButton4.Text = "ToolStripButton1"
        Me.ToolStripButton4.ToolTipText = "Save As"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'btPrintpreview
        '
        Me.btPrintpreview.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btPrintpreview.Image = CType(resources.GetObject("btPrintpreview.Image"), System.Drawing.Image)
        Me.btPrintpreview.ImageTransparentColor = System.Drawing.Color.White
        Me.btPrintpreview.Name = "btPrintpreview"
        Me.btPrintpreview.Size = New System.Drawing.Size(23, 22)
        Me.btPrintpreview.Tag = "Preview"
        Me.btPrintpreview.Text = "Preview Panel Type"
        Me.btPrintpreview.ToolTipText = "Preview Panel Type"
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
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(6, 25)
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
        Me.btGraphic.ToolTipText = "Show Graphic"
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(6, 25)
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
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(6, 25)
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
        'mnuPopup_File
        '
        Me.mnuPopup_File.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuCOpen, Me.mnuSelectAll, Me.mnuCPreview, Me.mnuDelete, Me.ToolStripSeparator7, Me.mnuRefresh})
        Me.mnuPopup_File.Name = "mnuPopup_File"
        Me.mnuPopup_File.Size = New System.Drawing.Size(182, 120)
        '
        'mnuCOpen
        '
        Me.mnuCOpen.Image = CType(resources.GetObject("mnuCOpen.Image"), System.Drawing.Image)
        Me.mnuCOpen.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCOpen.Name = "mnuCOpen"
        Me.mnuCOpen.Size = New System.Drawing.Size(181, 22)
        Me.mnuCOpen.Text = "&Open"
        '
        'mnuSelectAll
        '
        Me.mnuSelectAll.Image = CType(resources.GetObject("mnuSelectAll.Image"), System.Drawing.Image)
        Me.mnuSelectAll.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuSelectAll.Name = "mnuSelectAll"
        Me.mnuSelectAll.Size = New System.Drawing.Size(181, 22)
        Me.mnuSelectAll.Text = "Select All"
        '
        'mnuCPreview
        '
        Me.mnuCPreview.Image = CType(resources.GetObject("mnuCPreview.Image"), System.Drawing.Image)
        Me.mnuCPreview.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCPreview.Name = "mnuCPreview"
        Me.mnuCPreview.Size = New System.Drawing.Size(181, 22)
        Me.mnuCPreview.Text = "Preview Panel Type(s)"
        '
        'mnuDelete
        '
        Me.mnuDelete.Image = CType(resources.GetObject("mnuDelete.Image"), System.Drawing.Image)
        Me.mnuDelete.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuDelete.Name = "mnuDelete"
        Me.mnuDelete.Size = New System.Drawing.Size(181, 22)
        Me.mnuDelete.Text = "Delete"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(178, 6)
        '
        'mnuRefresh
        '
        Me.mnuRefresh.Image = CType(resources.GetObject("mnuRefresh.Image"), System.Drawing.Image)
        Me.mnuRefresh.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuRefresh.Name = "mnuRefresh"
        Me.mnuRefresh.Size = New System.Drawing.Size(181, 22)
        Me.mnuRefresh.Text = "Refresh"
        '
        'StatusBar
        '
        Me.StatusBar.AllowMerge = False
        Me.StatusBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3, Me.picStatusBarColor, Me.ToolStripStatusLabel5})
        Me.StatusBar.Location = New System.Drawing.Point(0, 495)
        Me.StatusBar.Name = "StatusBar"
        Me.StatusBar.Size = New System.Drawing.Size(795, 24)
        Me.StatusBar.SizingGrip = False
        Me.StatusBar.Stretch = False
        Me.StatusBar.TabIndex = 138
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.AutoSize = False
        Me.ToolStripStatusLabel1.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel1.Image = CType(resources.GetObject("ToolStripStatusLabel1.Image"), System.Drawing.Image)
        Me.ToolStripStatusLabel1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(640, 19)
        Me.ToolStripStatusLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.AutoSize = False
        Me.ToolStripStatusLabel2.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripStatusLabel2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(70, 19)
        Me.ToolStripStatusLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.AutoSize = False
        Me.ToolStripStatusLabel3.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripStatusLabel3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(65, 19)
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
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(111, 13)
        Me.ToolStripStatusLabel5.Text = "ToolStripStatusLabel1"
        '
        'mnuMain
        '
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuView, Me.mnuOptions, Me.mnuHelp})
        Me.mnuMain.Location = New System.Drawing.Point(0, 0)
        Me.mnuMain.Name = "mnuMain"
        Me.mnuMain.Size = New System.Drawing.Size(795, 24)
        Me.mnuMain.TabIndex = 137
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuNew, Me.mnuOpen, Me.mnuImport, Me.mnuSave, Me.mnuSaveAs, Me.ToolStripSeparator1, Me.mnuPrintPreview, Me.mnuPrint, Me.ToolStripSeparator2, Me.mnuClose})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(35, 20)
        Me.mnuFile.Text = "&File"
        '
        'mnuNew
        '
        Me.mnuNew.Image = CType(resources.GetObject("mnuNew.Image"), System.Drawing.Image)
        Me.mnuNew.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuNew.Name = "mnuNew"
        Me.mnuNew.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.mnuNew.Size = New System.Drawing.Size(206, 22)
        Me.mnuNew.Tag = "New"
        Me.mnuNew.Text = "&New"
        '
        'mnuOpen
        '
        Me.mnuOpen.Image = CType(resources.GetObject("mnuOpen.Image"), System.Drawing.Image)
        Me.mnuOpen.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuOpen.Name = "mnuOpen"
        Me.mnuOpen.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Call Me.InitializeComponentPart2()
        Call Me.InitializeComponentPart3()
        Call Me.InitializeComponentPart4()
        Call Me.InitializeComponentPart5()
        Call Me.InitializeComponentPart6()
        Call Me.InitializeComponentPart7()
        Call Me.InitializeComponentPart8()
        Call Me.InitializeComponentPart9()
        Call Me.InitializeComponentPart10()
        Call Me.InitializeComponentPart11()
    End Sub

End Class
