Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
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
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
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
        Me.mnuPopup_File = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuCOpen = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSelectAll = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCPreview = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDelete = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuRefresh = New System.Windows.Forms.ToolStripMenuItem
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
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
        Me.btCatalogView = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator
        Me.btOnTop = New System.Windows.Forms.ToolStripButton
        Me.btStatus = New System.Windows.Forms.ToolStripButton
        Me.btToolTip = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator
        Me.btHelp = New System.Windows.Forms.ToolStripButton
        Me.btExit = New System.Windows.Forms.ToolStripButton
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
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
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
        Me.TabG_12 = New System.Windows.Forms.RadioButton
        Me.mnuPopupTile = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuTileColor = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTileToDefault = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDefaultToTile = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuEditColor = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCatalogView_Tile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuMakeSpecials = New System.Windows.Forms.ToolStripMenuItem
        Me.munRemoveSpecials = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuInsertTile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDeleteTile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuInput = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuTileProperties = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusBar = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel0 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel7 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel8 = New System.Windows.Forms.ToolStripStatusLabel
        Me.picStatusBarColor = New System.Windows.Forms.ToolStripStatusLabel
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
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
        Me.pnlTopTrim = New System.Windows.Forms.Panel
        Me.lblTopTrimText = New System.Windows.Forms.Label
        Me.lblToptrim = New System.Windows.Forms.Label
        Me.picTopTrimOption = New System.Windows.Forms.PictureBox
        Me.pnlLablel4 = New System.Windows.Forms.Panel
        Me.lblPanelOut4 = New System.Windows.Forms.Label
        Me.outsidePic_4 = New System.Windows.Forms.PictureBox
        Me.pnlLablel3 = New System.Windows.Forms.Panel
        Me.lblPanelOut3 = New System.Windows.Forms.Label
        Me.outsidePic_3 = New System.Windows.Forms.PictureBox
        Me.pnlLablel2 = New System.Windows.Forms.Panel
        Me.lblPanelOut2 = New System.Windows.Forms.Label
        Me.outsidePic_2 = New System.Windows.Forms.PictureBox
        Me.pnlSideLabel = New System.Windows.Forms.Panel
        Me.lblOutside = New System.Windows.Forms.Label
        Me.lblInside = New System.Windows.Forms.Label
        Me.lblDoorSwing = New System.Windows.Forms.Label
        Me.pnlLablel1 = New System.Windows.Forms.Panel
        Me.lblPanelOut1 = New System.Windows.Forms.Label
        Me.outsidePic_1 = New System.Windows.Forms.PictureBox
        Me.OutsidePanel_raceway = New System.Windows.Forms.Panel
        Me.lblPowerOut = New System.Windows.Forms.Label
        Me.pnlLablel0 = New System.Windows.Forms.Panel
        Me.lblPanelOut0 = New System.Windows.Forms.Label
        Me.outsidePic_0 = New System.Windows.Forms.PictureBox
        Me.OutsidePanel_1 = New System.Windows.Forms.Panel
        Me.OutsidePanel_2 = New System.Windows.Forms.Panel
        Me.OutsidePanel_3 = New System.Windows.Forms.Panel
        Me.OutsidePanel_4 = New System.Windows.Forms.Panel
        Me.InsidePanel_4 = New System.Windows.Forms.Panel
        Me.InsidePanel_2 = New System.Windows.Forms.Panel
        Me.InsidePanel_1 = New System.Windows.Forms.Panel
        Me.InsidePanel_3 = New System.Windows.Forms.Panel
        Me.InsidePanel_raceway = New System.Windows.Forms.Panel
        Me.lblPowerIn = New System.Windows.Forms.Label
        Me.InsidePanel_0 = New System.Windows.Forms.Panel
        Me.lblInMark3 = New System.Windows.Forms.Label
        Me.lblInMark2 = New System.Windows.Forms.Label
        Me.lblInMark0 = New System.Windows.Forms.Label
        Me.lblInMark1 = New System.Windows.Forms.Label
        Me.InsideR = New System.Windows.Forms.Panel
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.OutsidePanel_0 = New System.Windows.Forms.Panel
        Me.lblOutMark3 = New System.Windows.Forms.Label
        Me.lblOutMark2 = New System.Windows.Forms.Label
        Me.lblOutMark1 = New System.Windows.Forms.Label
        Me.lblOutMark0 = New System.Windows.Forms.Label
        Me.OutsideR = New System.Windows.Forms.Panel
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.picHeightBox = New System.Windows.Forms.Panel
        Me.lblTotalHeight = New System.Windows.Forms.Label
        Me.lblBaseHeight = New System.Windows.Forms.Label
        Me.LabelBaseHeight = New System.Windows.Forms.Label
        Me.lblNumberOfAddOn = New System.Windows.Forms.Label
        Me.lblAddOnHeight = New System.Windows.Forms.Label
        Me.LabelTotalHeight = New System.Windows.Forms.Label
        Me.LabelStackHeight = New System.Windows.Forms.Label
        Me.lblPanelType = New System.Windows.Forms.Label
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
        Me.Tab_Page6 = New System.Windows.Forms.TabControl
        Me.TabPage13 = New System.Windows.Forms.TabPage
        Me.pnlAddOn = New System.Windows.Forms.Panel
        Me.Label141 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblAddOnNumber0 = New System.Windows.Forms.Label
        Me.lblAddOnNumber3 = New System.Windows.Forms.Label
        Me.Ex_AddFrame_3 = New System.Windows.Forms.PictureBox
        Me.Ex_AddFrame_2 = New System.Windows.Forms.PictureBox
        Me.Ex_AddFrame_1 = New System.Windows.Forms.PictureBox
        Me.Label139 = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.Label137 = New System.Windows.Forms.Label
        Me.Label138 = New System.Windows.Forms.Label
        Me.Label136 = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.lblAddOnNumber2 = New System.Windows.Forms.Label
        Me.lblAddOnNumber1 = New System.Windows.Forms.Label
        Me.Label132 = New System.Windows.Forms.Label
        Me.Ex_AddFrame_4 = New System.Windows.Forms.PictureBox
        Me.lblAddOnNumber4 = New System.Windows.Forms.Label
        Me.Ex_AddFrame_0 = New System.Windows.Forms.PictureBox
        Me.Tab_Page8 = New System.Windows.Forms.TabControl
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Ex_Architectural8 = New System.Windows.Forms.PictureBox
        Me.Label87 = New System.Windows.Forms.Label
        Me.Ex_Architectural7 = New System.Windows.Forms.PictureBox
        Me.Label88 = New System.Windows.Forms.Label
        Me.Ex_Architectural6 = New System.Windows.Forms.PictureBox
        Me.Label89 = New System.Windows.Forms.Label
        Me.Ex_Architectural5 = New System.Windows.Forms.PictureBox
        Me.Tab_Page11 = New System.Windows.Forms.TabControl
        Me.TabPage19 = New System.Windows.Forms.TabPage
        Me.Label147 = New System.Windows.Forms.Label
        Me.Label148 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Ex_Glazed1 = New System.Windows.Forms.PictureBox
        Me.Ex_Glazed5 = New System.Windows.Forms.PictureBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.TabPage20 = New System.Windows.Forms.TabPage
        Me.Label146 = New System.Windows.Forms.Label
        Me.Label145 = New System.Windows.Forms.Label
        Me.Label144 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Ex_Glazed8 = New System.Windows.Forms.PictureBox
        Me.Ex_Glazed4 = New System.Windows.Forms.PictureBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.Ex_Glazed7 = New System.Windows.Forms.PictureBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Ex_Glazed6 = New System.Windows.Forms.PictureBox
        Me.Ex_Glazed3 = New System.Windows.Forms.PictureBox
        Me.Ex_Glazed2 = New System.Windows.Forms.PictureBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.TabPage22 = New System.Windows.Forms.TabPage
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Ex_Open = New System.Windows.Forms.PictureBox
        Me.Tab_Page3 = New System.Windows.Forms.TabControl
        Me.TabPage18 = New System.Windows.Forms.TabPage
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.Label151 = New System.Windows.Forms.Label
        Me.Ex_Whiteboard1 = New System.Windows.Forms.PictureBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Ex_Whiteboard2 = New System.Windows.Forms.PictureBox
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.Label12 = New System.Windows.Forms.Label
        Me.Ex_Whiteboard3 = New System.Windows.Forms.PictureBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Ex_Whiteboard4 = New System.Windows.Forms.PictureBox
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.Label111 = New System.Windows.Forms.Label
        Me.Ex_Whiteboard5 = New System.Windows.Forms.PictureBox
        Me.Label152 = New System.Windows.Forms.Label
        Me.Label153 = New System.Windows.Forms.Label
        Me.Ex_Whiteboard6 = New System.Windows.Forms.PictureBox
        Me.TabPage12 = New System.Windows.Forms.TabPage
        Me.Label154 = New System.Windows.Forms.Label
        Me.Ex_Whiteboard7 = New System.Windows.Forms.PictureBox
        Me.Label155 = New System.Windows.Forms.Label
        Me.Label156 = New System.Windows.Forms.Label
        Me.Ex_Whiteboard8 = New System.Windows.Forms.PictureBox
        Me.Tab_Page12 = New System.Windows.Forms.TabControl
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.Ex_ArchitecturalAccessDoor4 = New System.Windows.Forms.PictureBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Ex_AccessSplitDoor0 = New System.Windows.Forms.PictureBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.Ex_AccessDoor0 = New System.Windows.Forms.PictureBox
        Me.Ex_ArchitecturalAccessDoor2 = New System.Windows.Forms.PictureBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Ex_Power4 = New System.Windows.Forms.PictureBox
        Me.Ex_Power1 = New System.Windows.Forms.PictureBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.Ex_Power2 = New System.Windows.Forms.PictureBox
        Me.Ex_Power3 = New System.Windows.Forms.PictureBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.TabPage17 = New System.Windows.Forms.TabPage
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.Ex_AccessCover0 = New System.Windows.Forms.PictureBox
        Me.Tab_Page9 = New System.Windows.Forms.TabControl
        Me.TabPage25 = New System.Windows.Forms.TabPage
        Me.Label149 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Ex_Tackable6 = New System.Windows.Forms.PictureBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.Ex_Tackable5 = New System.Windows.Forms.PictureBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.Ex_Tackable4 = New System.Windows.Forms.PictureBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.Ex_Tackable3 = New System.Windows.Forms.PictureBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.Ex_Tackable2 = New System.Windows.Forms.PictureBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.Ex_Tackable1 = New System.Windows.Forms.PictureBox
        Me.TabPage26 = New System.Windows.Forms.TabPage
        Me.Label150 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Ex_Tackable12 = New System.Windows.Forms.PictureBox
        Me.Label126 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.Ex_Tackable11 = New System.Windows.Forms.PictureBox
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Ex_Tackable10 = New System.Windows.Forms.PictureBox
        Me.Label77 = New System.Windows.Forms.Label
        Me.Ex_Tackable9 = New System.Windows.Forms.PictureBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.Ex_Tackable8 = New System.Windows.Forms.PictureBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.Ex_Tackable7 = New System.Windows.Forms.PictureBox
        Me.Tab_Page10 = New System.Windows.Forms.TabControl
        Me.TabPage11 = New System.Windows.Forms.TabPage
        Me.Label129 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Ex_Acoustic_SquarePro0 = New System.Windows.Forms.PictureBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Ex_Acoustic_SquarePro7 = New System.Windows.Forms.PictureBox
        Me.Ex_Acoustic_SquarePro1 = New System.Windows.Forms.PictureBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Ex_Acoustic_SquarePro2 = New System.Windows.Forms.PictureBox
        Me.Ex_Acoustic_SquarePro6 = New System.Windows.Forms.PictureBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.Ex_Acoustic_SquarePro4 = New System.Windows.Forms.PictureBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label128 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Ex_AcousticBase_SquarePro5 = New System.Windows.Forms.PictureBox
        Me.Label110 = New System.Windows.Forms.Label
        Me.Ex_AcousticBase_SquarePro3 = New System.Windows.Forms.PictureBox
        Me.Tab_Page7 = New System.Windows.Forms.TabControl
        Me.TabPage15 = New System.Windows.Forms.TabPage
        Me.Label14 = New System.Windows.Forms.Label
        Me.Ex_Door = New System.Windows.Forms.PictureBox
        Me.PanelOptions2 = New System.Windows.Forms.PictureBox
        Me.Tab_Page5 = New System.Windows.Forms.TabControl
        Me.tbPower = New System.Windows.Forms.TabPage
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Ex_BaseFrame_P_3 = New System.Windows.Forms.PictureBox
        Me.Ex_BaseFrame_P_4 = New System.Windows.Forms.PictureBox
        Me.Ex_BaseFrame_P_5 = New System.Windows.Forms.PictureBox
        Me.Ex_BaseFrame_P_6 = New System.Windows.Forms.PictureBox
        Me.Ex_BaseFrame_P_0 = New System.Windows.Forms.PictureBox
        Me.Ex_BaseFrame_P_1 = New System.Windows.Forms.PictureBox
        Me.Ex_BaseFrame_P_2 = New System.Windows.Forms.PictureBox
        Me.PanelOptions1 = New System.Windows.Forms.PictureBox
        Me._lblComm_21 = New System.Windows.Forms.Label
        Me._lblComm_20 = New System.Windows.Forms.Label
        Me._lblComm_17 = New System.Windows.Forms.Label
        Me._lblComm_18 = New System.Windows.Forms.Label
        Me._lblComm_19 = New System.Windows.Forms.Label
        Me._lblComm_3 = New System.Windows.Forms.Label
        Me.tbModular = New System.Windows.Forms.TabPage
        Me.Label106 = New System.Windows.Forms.Label
        Me.Paneloptions3 = New System.Windows.Forms.PictureBox
        Me.Label96 = New System.Windows.Forms.Label
        Me.Ex_BaseFrame_MP_4 = New System.Windows.Forms.PictureBox
        Me.Ex_BaseFrame_MP_6 = New System.Windows.Forms.PictureBox
        Me.Ex_BaseFrame_MP_0 = New System.Windows.Forms.PictureBox
        Me.Ex_BaseFrame_MP_2 = New System.Windows.Forms.PictureBox
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.tbSuper = New System.Windows.Forms.TabPage
        Me.Label97 = New System.Windows.Forms.Label
        Me.Paneloptions0 = New System.Windows.Forms.PictureBox
        Me.Label102 = New System.Windows.Forms.Label
        Me.Ex_BaseFrame_S_4 = New System.Windows.Forms.PictureBox
        Me.Ex_BaseFrame_S_6 = New System.Windows.Forms.PictureBox
        Me.Ex_BaseFrame_S_0 = New System.Windows.Forms.PictureBox
        Me.Ex_BaseFrame_S_2 = New System.Windows.Forms.PictureBox
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Tab_Page4 = New System.Windows.Forms.TabControl
        Me.TabPage24 = New System.Windows.Forms.TabPage
        Me.Label124 = New System.Windows.Forms.Label
        Me.Ex_Special6 = New System.Windows.Forms.PictureBox
        Me.Label117 = New System.Windows.Forms.Label
        Me.Ex_Special7 = New System.Windows.Forms.PictureBox
        Me.Label118 = New System.Windows.Forms.Label
        Me.Ex_Special5 = New System.Windows.Forms.PictureBox
        Me.Label119 = New System.Windows.Forms.Label
        Me.Ex_Special4 = New System.Windows.Forms.PictureBox
        Me.Label120 = New System.Windows.Forms.Label
        Me.Ex_Special3 = New System.Windows.Forms.PictureBox
        Me.Label121 = New System.Windows.Forms.Label
        Me.Ex_Special2 = New System.Windows.Forms.PictureBox
        Me.Label122 = New System.Windows.Forms.Label
        Me.Ex_Special1 = New System.Windows.Forms.PictureBox
        Me.Label123 = New System.Windows.Forms.Label
        Me.Ex_Specia0 = New System.Windows.Forms.PictureBox
        Me.Tab_Page1 = New System.Windows.Forms.TabControl
        Me.Acoustic = New System.Windows.Forms.TabPage
        Me.Label130 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Ex_Acoustic7 = New System.Windows.Forms.PictureBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Ex_Acoustic6 = New System.Windows.Forms.PictureBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Ex_Acoustic4 = New System.Windows.Forms.PictureBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Ex_Acoustic3 = New System.Windows.Forms.PictureBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Ex_Acoustic2 = New System.Windows.Forms.PictureBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Ex_Acoustic1 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Ex_Acoustic0 = New System.Windows.Forms.PictureBox
        Me.ABase = New System.Windows.Forms.TabPage
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Ex_Acoustic_Base3 = New System.Windows.Forms.PictureBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Ex_Acoustic_Base5 = New System.Windows.Forms.PictureBox
        Me.Tab_Page2 = New System.Windows.Forms.TabControl
        Me.TabPage14 = New System.Windows.Forms.TabPage
        Me.Label131 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Ex_Accessory1 = New System.Windows.Forms.PictureBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.Ex_Accessory0 = New System.Windows.Forms.PictureBox
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label135 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Ex_Grill1 = New System.Windows.Forms.PictureBox
        Me.Ex_Grill3 = New System.Windows.Forms.PictureBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.Tab_Page0 = New System.Windows.Forms.TabControl
        Me.TabPage21 = New System.Windows.Forms.TabPage
        Me.Label143 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Ex_Flintwoo3 = New System.Windows.Forms.PictureBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Ex_Flintwood1 = New System.Windows.Forms.PictureBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Ex_Flintwood0 = New System.Windows.Forms.PictureBox
        Me.Tospad14 = New TOSPAD
        Me.Tospad12 = New TOSPAD
        Me.Tospad13 = New TOSPAD
        Me.Tospad10 = New TOSPAD
        Me.Tospad11 = New TOSPAD
        Me.Tospad8 = New TOSPAD
        Me.Tospad9 = New TOSPAD
        Me.Tospad6 = New TOSPAD
        Me.Tospad7 = New TOSPAD
        Me.Tospad4 = New TOSPAD
        Me.Tospad5 = New TOSPAD
        Me.Tospad2 = New TOSPAD
        Me.Tospad3 = New TOSPAD
        Me.Tospad1 = New TOSPAD
        Me.Tospad0 = New TOSPAD
        Me.mnuMain.SuspendLayout()
        Me.mnuPopup_File.SuspendLayout()
        Me.MnuToolBar.SuspendLayout()
        Me.mnuPopupPanel.SuspendLayout()
        Me.mnuPopupTile.SuspendLayout()
        Me.StatusBar.SuspendLayout()
        Me.pnlGroup.SuspendLayout()
        Me.fraSave.SuspendLayout()
        Me.pnlDesign.SuspendLayout()
        Me.pnlType.SuspendLayout()
        Me.pnlTopTrim.SuspendLayout()
        CType(Me.picTopTrimOption, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLablel4.SuspendLayout()
        CType(Me.outsidePic_4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLablel3.SuspendLayout()
        CType(Me.outsidePic_3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlLablel2.SuspendLayout()
        CType(Me.outsidePic_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSideLabel.SuspendLayout()
        Me.pnlLablel1.SuspendLayout()
        CType(Me.outsidePic_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OutsidePanel_raceway.SuspendLayout()
        Me.pnlLablel0.SuspendLayout()
        CType(Me.outsidePic_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InsidePanel_raceway.SuspendLayout()
        Me.InsidePanel_0.SuspendLayout()
        Me.InsideR.SuspendLayout()
        Me.OutsidePanel_0.SuspendLayout()
        Me.OutsideR.SuspendLayout()
        Me.picHeightBox.SuspendLayout()
        Me.fraPanelInfo.SuspendLayout()
        Me.pnlTileProperty.SuspendLayout()
        Me.Tab_Page6.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.pnlAddOn.SuspendLayout()
        CType(Me.Ex_AddFrame_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_AddFrame_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_AddFrame_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_AddFrame_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_AddFrame_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page8.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        CType(Me.Ex_Architectural8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Architectural7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Architectural6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Architectural5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page11.SuspendLayout()
        Me.TabPage19.SuspendLayout()
        CType(Me.Ex_Glazed1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage20.SuspendLayout()
        CType(Me.Ex_Glazed8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Glazed2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage22.SuspendLayout()
        CType(Me.Ex_Open, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page3.SuspendLayout()
        Me.TabPage18.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        CType(Me.Ex_Whiteboard1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Whiteboard2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage9.SuspendLayout()
        CType(Me.Ex_Whiteboard3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Whiteboard4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage10.SuspendLayout()
        CType(Me.Ex_Whiteboard5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Whiteboard6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage12.SuspendLayout()
        CType(Me.Ex_Whiteboard7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Whiteboard8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page12.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        CType(Me.Ex_ArchitecturalAccessDoor4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_AccessSplitDoor0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_AccessDoor0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_ArchitecturalAccessDoor2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        CType(Me.Ex_Power4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Power1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Power2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Power3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage17.SuspendLayout()
        CType(Me.Ex_AccessCover0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page9.SuspendLayout()
        Me.TabPage25.SuspendLayout()
        CType(Me.Ex_Tackable6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Tackable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Tackable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Tackable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Tackable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Tackable1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage26.SuspendLayout()
        CType(Me.Ex_Tackable12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Tackable11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Tackable10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Tackable9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Tackable8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Tackable7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page10.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        CType(Me.Ex_Acoustic_SquarePro0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Acoustic_SquarePro7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Acoustic_SquarePro1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Acoustic_SquarePro2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Acoustic_SquarePro6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Acoustic_SquarePro4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.Ex_AcousticBase_SquarePro5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_AcousticBase_SquarePro3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page7.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        CType(Me.Ex_Door, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelOptions2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page5.SuspendLayout()
        Me.tbPower.SuspendLayout()
        CType(Me.Ex_BaseFrame_P_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_P_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_P_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_P_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_P_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_P_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_P_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelOptions1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbModular.SuspendLayout()
        CType(Me.Paneloptions3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_MP_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_MP_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_MP_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_MP_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbSuper.SuspendLayout()
        CType(Me.Paneloptions0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_S_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_S_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_S_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_BaseFrame_S_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page4.SuspendLayout()
        Me.TabPage24.SuspendLayout()
        CType(Me.Ex_Special6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Special7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Special5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Special4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Special3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Special2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Special1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Specia0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page1.SuspendLayout()
        Me.Acoustic.SuspendLayout()
        CType(Me.Ex_Acoustic7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Acoustic6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Acoustic4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Acoustic3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Acoustic2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Acoustic1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Acoustic0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ABase.SuspendLayout()
        CType(Me.Ex_Acoustic_Base3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Acoustic_Base5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page2.SuspendLayout()
        Me.TabPage14.SuspendLayout()
        CType(Me.Ex_Accessory1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Accessory0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        CType(Me.Ex_Grill1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Grill3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page0.SuspendLayout()
        Me.TabPage21.SuspendLayout()
        CType(Me.Ex_Flintwoo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Flintwood1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Flintwood0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'mnuMain
        '
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuView, Me.mnuOptions, Me.mnuHelp})
        Me.mnuMain.Location = New System.Drawing.Point(0, 0)
        Me.mnuMain.Name = "mnuMain"
        Me.mnuMain.Size = New System.Drawing.Size(856, 24)
        Me.mnuMain.TabIndex = 83
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuNew, Me.mnuOpen, Me.mnuImport, Me.mnuSave, Me.mnuSaveAs, Me.ToolStripSeparator1, Me.mnuPrintPreview, Me.mnuPrint, Me.ToolStripSeparator2, Me.mnuClose, Me.ToolStripMenuItem1})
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
        Me.mnuOpen.Size = New System.Drawing.Size(206, 22)
        Me.mnuOpen.Text = "&Open"
        '
        'mnuImport
        '
        Me.mnuImport.Name = "mnuImport"
        Me.mnuImport.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys)
        Me.mnuImport.Size = New System.Drawing.Size(206, 22)
        Me.mnuImport.Tag = "Import"
        Me.mnuImport.Text = "Import"
        '
        'mnuSave
        '
        Me.mnuSave.Image = CType(resources.GetObject("mnuSave.Image"), System.Drawing.Image)
        Me.mnuSave.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuSave.Name = "mnuSave"
        Me.mnuSave.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.mnuSave.Size = New System.Drawing.Size(206, 22)
        Me.mnuSave.Text = "&Save"
        '
        'mnuSaveAs
        '
        Me.mnuSaveAs.Image = CType(resources.GetObject("mnuSaveAs.Image"), System.Drawing.Image)
        Me.mnuSaveAs.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuSaveAs.Name = "mnuSaveAs"
        Me.mnuSaveAs.Size = New System.Drawing.Size(206, 22)
        Me.mnuSaveAs.Tag = "SaveAs"
        Me.mnuSaveAs.Text = "&Save As"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(203, 6)
        '
        'mnuPrintPreview
        '
        Me.mnuPrintPreview.Image = CType(resources.GetObject("mnuPrintPreview.Image"), System.Drawing.Image)
        Me.mnuPrintPreview.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPrintPreview.Name = "mnuPrintPreview"
        Me.mnuPrintPreview.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.mnuPrintPreview.Size = New System.Drawing.Size(206, 22)
        Me.mnuPrintPreview.Text = "Pre&view Panel Type"
        '
        'mnuPrint
        '
        Me.mnuPrint.Image = CType(resources.GetObject("mnuPrint.Image"), System.Drawing.Image)
        Me.mnuPrint.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPrint.Name = "mnuPrint"
        Me.mnuPrint.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.mnuPrint.Size = New System.Drawing.Size(206, 22)
        Me.mnuPrint.Text = "&Print"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(203, 6)
        '
        'mnuClose
        '
        Me.mnuClose.Image = CType(resources.GetObject("mnuClose.Image"), System.Drawing.Image)
        Me.mnuClose.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuClose.Name = "mnuClose"
        Me.mnuClose.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.mnuClose.Size = New System.Drawing.Size(206, 22)
        Me.mnuClose.Tag = "Close"
        Me.mnuClose.Text = "&Close"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(206, 22)
        Me.ToolStripMenuItem1.Text = "ToolStripMenuItem1"
        '
        'mnuView
        '
        Me.mnuView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuPN, Me.ToolStripSeparator18, Me.mnuGraphic, Me.mnuStatusbar, Me.mnuOnTop, Me.mnuPath, Me.mnuShowTip})
        Me.mnuView.Name = "mnuView"
        Me.mnuView.ShortcutKeys = System.Windows.Forms.Keys.None
        Me.mnuView.Size = New System.Drawing.Size(41, 20)
        Me.mnuView.Text = "&View"
        '
        'mnuPN
        '
        Me.mnuPN.Image = CType(resources.GetObject("mnuPN.Image"), System.Drawing.Image)
        Me.mnuPN.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPN.Name = "mnuPN"
        Me.mnuPN.Size = New System.Drawing.Size(172, 22)
        Me.mnuPN.Text = "Part Num&ber"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(169, 6)
        '
        'mnuGraphic
        '
        Me.mnuGraphic.Image = CType(resources.GetObject("mnuGraphic.Image"), System.Drawing.Image)
        Me.mnuGraphic.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuGraphic.Name = "mnuGraphic"
        Me.mnuGraphic.Size = New System.Drawing.Size(172, 22)
        Me.mnuGraphic.Tag = "Graph"
        Me.mnuGraphic.Text = "Graphic"
        '
        'mnuStatusbar
        '
        Me.mnuStatusbar.Checked = True
        Me.mnuStatusbar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuStatusbar.Image = CType(resources.GetObject("mnuStatusbar.Image"), System.Drawing.Image)
        Me.mnuStatusbar.Name = "mnuStatusbar"
        Me.mnuStatusbar.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.mnuStatusbar.Size = New System.Drawing.Size(172, 22)
        Me.mnuStatusbar.Text = "Show Status Bar"
        '
        'mnuOnTop
        '
        Me.mnuOnTop.Image = CType(resources.GetObject("mnuOnTop.Image"), System.Drawing.Image)
        Me.mnuOnTop.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuOnTop.Name = "mnuOnTop"
        Me.mnuOnTop.ShortcutKeys = System.Windows.Forms.Keys.F6
        Me.mnuOnTop.Size = New System.Drawing.Size(172, 22)
        Me.mnuOnTop.Text = "Always on Top"
        '
        'mnuPath
        '
        Me.mnuPath.Image = CType(resources.GetObject("mnuPath.Image"), System.Drawing.Image)
        Me.mnuPath.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPath.Name = "mnuPath"
        Me.mnuPath.ShortcutKeys = System.Windows.Forms.Keys.F7
        Me.mnuPath.Size = New System.Drawing.Size(172, 22)
        Me.mnuPath.Text = "Project Path"
        '
        'mnuShowTip
        '
        Me.mnuShowTip.Image = CType(resources.GetObject("mnuShowTip.Image"), System.Drawing.Image)
        Me.mnuShowTip.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuShowTip.Name = "mnuShowTip"
        Me.mnuShowTip.ShortcutKeys = System.Windows.Forms.Keys.F8
        Me.mnuShowTip.Size = New System.Drawing.Size(172, 22)
        Me.mnuShowTip.Tag = "Tip"
        Me.mnuShowTip.Text = "Tool Tip"
        '
        'mnuOptions
        '
        Me.mnuOptions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSIFOptions, Me.mnuPanelOptions, Me.ToolStripSeparator4, Me.mnuRemoveTop, Me.mnuRemoveAll, Me.mnuClearAll, Me.ToolStripSeparator5, Me.mnuMatch, Me.mnuProperties})
        Me.mnuOptions.Name = "mnuOptions"
        Me.mnuOptions.Size = New System.Drawing.Size(56, 20)
        Me.mnuOptions.Text = "Options"
        '
        'mnuSIFOptions
        '
        Me.mnuSIFOptions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSIFTag3SideLevel, Me.mnuSIFTag3Color, Me.ToolStripSeparator17, Me.mnuSIFTAG2, Me.ToolStripSeparator6, Me.mnuSIFTag1})
        Me.mnuSIFOptions.Image = CType(resources.GetObject("mnuSIFOptions.Image"), System.Drawing.Image)
        Me.mnuSIFOptions.Name = "mnuSIFOptions"
        Me.mnuSIFOptions.Size = New System.Drawing.Size(246, 22)
        Me.mnuSIFOptions.Text = "&SIF Options"
        '
        'mnuSIFTag3SideLevel
        '
        Me.mnuSIFTag3SideLevel.Name = "mnuSIFTag3SideLevel"
        Me.mnuSIFTag3SideLevel.Size = New System.Drawing.Size(228, 22)
        Me.mnuSIFTag3SideLevel.Text = "SIF Tag3 = Type + Side + Level"
        '
        'mnuSIFTag3Color
        '
        Me.mnuSIFTag3Color.Checked = True
        Me.mnuSIFTag3Color.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuSIFTag3Color.Name = "mnuSIFTag3Color"
        Me.mnuSIFTag3Color.Size = New System.Drawing.Size(228, 22)
        Me.mnuSIFTag3Color.Text = "SIF Tag3 = Color"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(225, 6)
        '
        'mnuSIFTAG2
        '
        Me.mnuSIFTAG2.Name = "mnuSIFTAG2"
        Me.mnuSIFTAG2.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.mnuSIFTAG2.Size = New System.Drawing.Size(228, 22)
        Me.mnuSIFTAG2.Text = "SIF Tag2"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(225, 6)
        '
        'mnuSIFTag1
        '
        Me.mnuSIFTag1.Name = "mnuSIFTag1"
        Me.mnuSIFTag1.Size = New System.Drawing.Size(228, 22)
        Me.mnuSIFTag1.Text = "SIF Tag1"
        '
        'mnuPanelOptions
        '
        Me.mnuPanelOptions.Image = CType(resources.GetObject("mnuPanelOptions.Image"), System.Drawing.Image)
        Me.mnuPanelOptions.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPanelOptions.Name = "mnuPanelOptions"
        Me.mnuPanelOptions.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.mnuPanelOptions.Size = New System.Drawing.Size(246, 22)
        Me.mnuPanelOptions.Text = "&Panel Options"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(243, 6)
        '
        'mnuRemoveTop
        '
        Me.mnuRemoveTop.Image = CType(resources.GetObject("mnuRemoveTop.Image"), System.Drawing.Image)
        Me.mnuRemoveTop.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuRemoveTop.Name = "mnuRemoveTop"
        Me.mnuRemoveTop.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.mnuRemoveTop.Size = New System.Drawing.Size(246, 22)
        Me.mnuRemoveTop.Text = "Remove Top Add-On Frame"
        '
        'mnuRemoveAll
        '
        Me.mnuRemoveAll.Image = CType(resources.GetObject("mnuRemoveAll.Image"), System.Drawing.Image)
        Me.mnuRemoveAll.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuRemoveAll.Name = "mnuRemoveAll"
        Me.mnuRemoveAll.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.mnuRemoveAll.Size = New System.Drawing.Size(246, 22)
        Me.mnuRemoveAll.Text = "Remove All Add-On Frame"
        '
        'mnuClearAll
        '
        Me.mnuClearAll.Image = CType(resources.GetObject("mnuClearAll.Image"), System.Drawing.Image)
        Me.mnuClearAll.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuClearAll.Name = "mnuClearAll"
        Me.mnuClearAll.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.mnuClearAll.Size = New System.Drawing.Size(246, 22)
        Me.mnuClearAll.Text = "Clear All Elements"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(243, 6)
        '
        'mnuMatch
        '
        Me.mnuMatch.Image = CType(resources.GetObject("mnuMatch.Image"), System.Drawing.Image)
        Me.mnuMatch.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuMatch.Name = "mnuMatch"
        Me.mnuMatch.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.mnuMatch.Size = New System.Drawing.Size(246, 22)
        Me.mnuMatch.Text = "Match Inside to Outside"
        '
        'mnuProperties
        '
        Me.mnuProperties.Image = CType(resources.GetObject("mnuProperties.Image"), System.Drawing.Image)
        Me.mnuProperties.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuProperties.Name = "mnuProperties"
        Me.mnuProperties.Size = New System.Drawing.Size(246, 22)
        Me.mnuProperties.Text = "Properties"
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAbout})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(40, 20)
        Me.mnuHelp.Text = "&Help"
        '
        'mnuAbout
        '
        Me.mnuAbout.Image = CType(resources.GetObject("mnuAbout.Image"), System.Drawing.Image)
        Me.mnuAbout.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuAbout.Name = "mnuAbout"
        Me.mnuAbout.Size = New System.Drawing.Size(164, 22)
        Me.mnuAbout.Text = "&About PanelBuilder"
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
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()

    End Sub 'InitializeComponent
End Class 'frmPanelBuilder
