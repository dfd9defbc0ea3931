Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.pnlGroup = New System.Windows.Forms.Panel
        Me.TabG_7 = New System.Windows.Forms.RadioButton
        Me.TabG_2 = New System.Windows.Forms.RadioButton
        Me.TabG_1 = New System.Windows.Forms.RadioButton
        Me.TabG_5 = New System.Windows.Forms.RadioButton
        Me.TabG_9 = New System.Windows.Forms.RadioButton
        Me.TabG_8 = New System.Windows.Forms.RadioButton
        Me.TabG_4 = New System.Windows.Forms.RadioButton
        Me.TabG_0 = New System.Windows.Forms.RadioButton
        Me.TabG_6 = New System.Windows.Forms.RadioButton
        Me.TabG_3 = New System.Windows.Forms.RadioButton
        Me.pnlDesign = New System.Windows.Forms.Panel
        Me.pnlType = New System.Windows.Forms.Panel
        Me.lblBottomIn = New System.Windows.Forms.Label
        Me.lblBottomOut = New System.Windows.Forms.Label
        Me.OutsidePanel_1 = New System.Windows.Forms.Panel
        Me.outsidePic_1 = New System.Windows.Forms.PictureBox
        Me.mnuPopupPanel = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuCPanel = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCatalogView_Panel = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuCRemoveTop = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCRemoveAll = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCClearAll = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCClearAllBeam = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuCMatch = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuCProperties = New System.Windows.Forms.ToolStripMenuItem
        Me.lblPanelOut1 = New System.Windows.Forms.Label
        Me.lblInside = New System.Windows.Forms.Label
        Me.InsidePanel_1 = New System.Windows.Forms.Panel
        Me.lblOutside = New System.Windows.Forms.Label
        Me.InsidePanel_0 = New System.Windows.Forms.Panel
        Me.lblInMark9 = New System.Windows.Forms.Label
        Me.lblInMark8 = New System.Windows.Forms.Label
        Me.lblInMark6 = New System.Windows.Forms.Label
        Me.lblInMark7 = New System.Windows.Forms.Label
        Me.lblInMark1 = New System.Windows.Forms.Label
        Me.lblInMark2 = New System.Windows.Forms.Label
        Me.lblInMark5 = New System.Windows.Forms.Label
        Me.lblInMark4 = New System.Windows.Forms.Label
        Me.lblInMark3 = New System.Windows.Forms.Label
        Me.outsidePic_0 = New System.Windows.Forms.PictureBox
        Me.OutsidePanel_0 = New System.Windows.Forms.Panel
        Me.lblOutMark9 = New System.Windows.Forms.Label
        Me.lblOutMark8 = New System.Windows.Forms.Label
        Me.lblOutMark6 = New System.Windows.Forms.Label
        Me.lblOutMark7 = New System.Windows.Forms.Label
        Me.lblOutMark1 = New System.Windows.Forms.Label
        Me.lblOutMark2 = New System.Windows.Forms.Label
        Me.lblOutMark5 = New System.Windows.Forms.Label
        Me.lblOutMark4 = New System.Windows.Forms.Label
        Me.lblOutMark3 = New System.Windows.Forms.Label
        Me.lblPanelOut0 = New System.Windows.Forms.Label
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
        Me.fraSave = New System.Windows.Forms.GroupBox
        Me.txtPanelTypeDescription = New System.Windows.Forms.TextBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.lstTypesList = New System.Windows.Forms.ListBox
        Me.mnuPopup_File = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuCOpen = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSelectAll = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCPreview = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDelete = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuRefresh = New System.Windows.Forms.ToolStripMenuItem
        Me.cboTypes = New System.Windows.Forms.ComboBox
        Me.btnSaveType = New System.Windows.Forms.Button
        Me.Label127 = New System.Windows.Forms.Label
        Me.Tab_Page8 = New System.Windows.Forms.TabControl
        Me.tbElevatedPanelWall = New System.Windows.Forms.TabPage
        Me.Ex_ScreenAssembly4 = New System.Windows.Forms.PictureBox
        Me.Ex_ScreenAssembly1 = New System.Windows.Forms.PictureBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Ex_ScreenAssembly2 = New System.Windows.Forms.PictureBox
        Me.Ex_ScreenAssembly3 = New System.Windows.Forms.PictureBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Ex_ScreenAssembly0 = New System.Windows.Forms.PictureBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Tab_Page7 = New System.Windows.Forms.TabControl
        Me.tabSingleGlazed = New System.Windows.Forms.TabPage
        Me.Label6 = New System.Windows.Forms.Label
        Me.ex_Translucent6 = New System.Windows.Forms.PictureBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.ex_Translucent9 = New System.Windows.Forms.PictureBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.ex_Translucent8 = New System.Windows.Forms.PictureBox
        Me.ex_Translucent7 = New System.Windows.Forms.PictureBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.ex_Translucent5 = New System.Windows.Forms.PictureBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.ex_Translucent4 = New System.Windows.Forms.PictureBox
        Me.Tab_Page4 = New System.Windows.Forms.TabControl
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label34 = New System.Windows.Forms.Label
        Me.Ex_Membrane9 = New System.Windows.Forms.PictureBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Ex_Membrane8 = New System.Windows.Forms.PictureBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Ex_Membrane7 = New System.Windows.Forms.PictureBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.Ex_Membrane6 = New System.Windows.Forms.PictureBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.Ex_Membrane5 = New System.Windows.Forms.PictureBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.Ex_Membrane4 = New System.Windows.Forms.PictureBox
        Me.Tab_Page1 = New System.Windows.Forms.TabControl
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Label33 = New System.Windows.Forms.Label
        Me.Ex_Fabric8 = New System.Windows.Forms.PictureBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Ex_Fabric7 = New System.Windows.Forms.PictureBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Ex_Fabric6 = New System.Windows.Forms.PictureBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Ex_Fabric5 = New System.Windows.Forms.PictureBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Ex_Fabric4 = New System.Windows.Forms.PictureBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Ex_Fabric3 = New System.Windows.Forms.PictureBox
        Me.Tab_Page3 = New System.Windows.Forms.TabControl
        Me.TabPage18 = New System.Windows.Forms.TabPage
        Me.Label8 = New System.Windows.Forms.Label
        Me.Ex_Whiteboard6 = New System.Windows.Forms.PictureBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Ex_Whiteboard5 = New System.Windows.Forms.PictureBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Ex_Whiteboard4 = New System.Windows.Forms.PictureBox
        Me.Tab_Page2 = New System.Windows.Forms.TabControl
        Me.TabPage16 = New System.Windows.Forms.TabPage
        Me.Label4 = New System.Windows.Forms.Label
        Me.Ex_Accessory5 = New System.Windows.Forms.PictureBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.Ex_Accessory4 = New System.Windows.Forms.PictureBox
        Me.Tab_Page5 = New System.Windows.Forms.TabControl
        Me.TabPage25 = New System.Windows.Forms.TabPage
        Me.Label9 = New System.Windows.Forms.Label
        Me.Ex_Metal4 = New System.Windows.Forms.PictureBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Ex_Metal3 = New System.Windows.Forms.PictureBox
        Me.Tab_Page9 = New System.Windows.Forms.TabControl
        Me.TabPage15 = New System.Windows.Forms.TabPage
        Me.lblClampOn0 = New System.Windows.Forms.Label
        Me.lblClampOn1 = New System.Windows.Forms.Label
        Me.Ex_ClampOn1 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Ex_ClampOn0 = New System.Windows.Forms.PictureBox
        Me.Tab_Page0 = New System.Windows.Forms.TabControl
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label11 = New System.Windows.Forms.Label
        Me.Ex_Laminate4 = New System.Windows.Forms.PictureBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Ex_Laminate3 = New System.Windows.Forms.PictureBox
        Me.Tab_Page6 = New System.Windows.Forms.TabControl
        Me.TabPage17 = New System.Windows.Forms.TabPage
        Me.Ex_Beam0 = New System.Windows.Forms.PictureBox
        Me.Label85 = New System.Windows.Forms.Label
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Ex_SBeam2 = New System.Windows.Forms.PictureBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Ex_SBeam1 = New System.Windows.Forms.PictureBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Ex_SBeam3 = New System.Windows.Forms.PictureBox
        Me.Label13 = New System.Windows.Forms.Label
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
        Me.mnuAutoBeam = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRemoveTop = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRemoveAll = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuClearAll = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuClearAllBeam = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuMatch = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuProperties = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPopupTile = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuTileColor = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuTileToDefault = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDefaultToTile = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator28 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuEditColor = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuCatalogView_Tile = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuInsertTile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDeleteTile = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuChangeSBPower = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuChangeWhiteboardCnfg = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuInput = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator29 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuTileProperties = New System.Windows.Forms.ToolStripMenuItem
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
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.StatusBar = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel0 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel7 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel8 = New System.Windows.Forms.ToolStripStatusLabel
        Me.picStatusBarColor = New System.Windows.Forms.ToolStripStatusLabel
        Me.Riepad16 = New RALNONEX.RIEPAD
        Me.Riepad17 = New RALNONEX.RIEPAD
        Me.Riepad18 = New RALNONEX.RIEPAD
        Me.Riepad19 = New RALNONEX.RIEPAD
        Me.Riepad8 = New RALNONEX.RIEPAD
        Me.Riepad9 = New RALNONEX.RIEPAD
        Me.Riepad20 = New RALNONEX.RIEPAD
        Me.Riepad10 = New RALNONEX.RIEPAD
        Me.Riepad11 = New RALNONEX.RIEPAD
        Me.Riepad12 = New RALNONEX.RIEPAD
        Me.Riepad13 = New RALNONEX.RIEPAD
        Me.Riepad14 = New RALNONEX.RIEPAD
        Me.Riepad15 = New RALNONEX.RIEPAD
        Me.Riepad4 = New RALNONEX.RIEPAD
        Me.Riepad5 = New RALNONEX.RIEPAD
        Me.Riepad6 = New RALNONEX.RIEPAD
        Me.Riepad7 = New RALNONEX.RIEPAD
        Me.Riepad3 = New RALNONEX.RIEPAD
        Me.Riepad2 = New RALNONEX.RIEPAD
        Me.Riepad1 = New RALNONEX.RIEPAD
        Me.Riepad0 = New RALNONEX.RIEPAD
        Me.pnlGroup.SuspendLayout()
        Me.pnlDesign.SuspendLayout()
        Me.pnlType.SuspendLayout()
        Me.OutsidePanel_1.SuspendLayout()
        CType(Me.outsidePic_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mnuPopupPanel.SuspendLayout()
        Me.InsidePanel_0.SuspendLayout()
        CType(Me.outsidePic_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OutsidePanel_0.SuspendLayout()
        Me.picHeightBox.SuspendLayout()
        Me.fraPanelInfo.SuspendLayout()
        Me.pnlTileProperty.SuspendLayout()
        Me.fraSave.SuspendLayout()
        Me.mnuPopup_File.SuspendLayout()
        Me.Tab_Page8.SuspendLayout()
        Me.tbElevatedPanelWall.SuspendLayout()
        CType(Me.Ex_ScreenAssembly4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_ScreenAssembly1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_ScreenAssembly2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_ScreenAssembly3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_ScreenAssembly0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page7.SuspendLayout()
        Me.tabSingleGlazed.SuspendLayout()
        CType(Me.ex_Translucent6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ex_Translucent9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ex_Translucent8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ex_Translucent7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ex_Translucent5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ex_Translucent4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page4.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.Ex_Membrane9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Membrane8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Membrane7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Membrane6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Membrane5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Membrane4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.Ex_Fabric8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Fabric7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Fabric6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Fabric5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Fabric4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Fabric3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page3.SuspendLayout()
        Me.TabPage18.SuspendLayout()
        CType(Me.Ex_Whiteboard6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Whiteboard5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Whiteboard4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page2.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        CType(Me.Ex_Accessory5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Accessory4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page5.SuspendLayout()
        Me.TabPage25.SuspendLayout()
        CType(Me.Ex_Metal4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Metal3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page9.SuspendLayout()
        Me.TabPage15.SuspendLayout()
        CType(Me.Ex_ClampOn1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_ClampOn0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page0.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.Ex_Laminate4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_Laminate3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_Page6.SuspendLayout()
        Me.TabPage17.SuspendLayout()
        CType(Me.Ex_Beam0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        CType(Me.Ex_SBeam2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_SBeam1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ex_SBeam3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mnuMain.SuspendLayout()
        Me.mnuPopupTile.SuspendLayout()
        Me.MnuToolBar.SuspendLayout()
        Me.StatusBar.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlGroup
        '
        Me.pnlGroup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlGroup.Controls.Add(Me.TabG_7)
        Me.pnlGroup.Controls.Add(Me.TabG_2)
        Me.pnlGroup.Controls.Add(Me.TabG_1)
        Me.pnlGroup.Controls.Add(Me.TabG_5)
        Me.pnlGroup.Controls.Add(Me.TabG_9)
        Me.pnlGroup.Controls.Add(Me.TabG_8)
        Me.pnlGroup.Controls.Add(Me.TabG_4)
        Me.pnlGroup.Controls.Add(Me.TabG_0)
        Me.pnlGroup.Controls.Add(Me.TabG_6)
        Me.pnlGroup.Controls.Add(Me.TabG_3)
        Me.pnlGroup.Controls.Add(Me.pnlDesign)
        Me.pnlGroup.Controls.Add(Me.Label1)
        Me.pnlGroup.Controls.Add(Me.fraPanelInfo)
        Me.pnlGroup.Controls.Add(Me.fraSave)
        Me.pnlGroup.Controls.Add(Me.Tab_Page8)
        Me.pnlGroup.Controls.Add(Me.Tab_Page7)
        Me.pnlGroup.Controls.Add(Me.Tab_Page4)
        Me.pnlGroup.Controls.Add(Me.Tab_Page1)
        Me.pnlGroup.Controls.Add(Me.Tab_Page3)
        Me.pnlGroup.Controls.Add(Me.Tab_Page2)
        Me.pnlGroup.Controls.Add(Me.Tab_Page5)
        Me.pnlGroup.Controls.Add(Me.Tab_Page9)
        Me.pnlGroup.Controls.Add(Me.Tab_Page0)
        Me.pnlGroup.Controls.Add(Me.Tab_Page6)
        Me.pnlGroup.Location = New System.Drawing.Point(0, 53)
        Me.pnlGroup.Name = "pnlGroup"
        Me.pnlGroup.Size = New System.Drawing.Size(802, 486)
        Me.pnlGroup.TabIndex = 140
        '
        'TabG_7
        '
        Me.TabG_7.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_7.FlatAppearance.BorderColor = System.Drawing.Color.Fuchsia
        Me.TabG_7.FlatAppearance.BorderSize = 2
        Me.TabG_7.Image = CType(resources.GetObject("TabG_7.Image"), System.Drawing.Image)
        Me.TabG_7.Location = New System.Drawing.Point(578, 1)
        Me.TabG_7.Name = "TabG_7"
        Me.TabG_7.Size = New System.Drawing.Size(81, 29)
        Me.TabG_7.TabIndex = 80
        Me.TabG_7.Tag = "7"
        Me.ToolTip.SetToolTip(Me.TabG_7, "Translucent Inset Screen")
        Me.TabG_7.UseVisualStyleBackColor = True
        '
        'TabG_2
        '
        Me.TabG_2.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_2.FlatAppearance.BorderColor = System.Drawing.Color.Fuchsia
        Me.TabG_2.FlatAppearance.BorderSize = 2
        Me.TabG_2.Image = CType(resources.GetObject("TabG_2.Image"), System.Drawing.Image)
        Me.TabG_2.Location = New System.Drawing.Point(332, 31)
        Me.TabG_2.Name = "TabG_2"
        Me.TabG_2.Size = New System.Drawing.Size(81, 29)
        Me.TabG_2.TabIndex = 79
        Me.TabG_2.Tag = "2"
        Me.ToolTip.SetToolTip(Me.TabG_2, "Accessory Inset Screen")
        Me.TabG_2.UseVisualStyleBackColor = True
        '
        'TabG_1
        '
        Me.TabG_1.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_1.FlatAppearance.BorderColor = System.Drawing.Color.Fuchsia
        Me.TabG_1.FlatAppearance.BorderSize = 2
        Me.TabG_1.Image = CType(resources.GetObject("TabG_1.Image"), System.Drawing.Image)
        Me.TabG_1.Location = New System.Drawing.Point(332, 1)
        Me.TabG_1.Name = "TabG_1"
        Me.TabG_1.Size = New System.Drawing.Size(81, 29)
        Me.TabG_1.TabIndex = 66
        Me.TabG_1.Tag = "1"
        Me.ToolTip.SetToolTip(Me.TabG_1, "Fabric Inset Screen")
        Me.TabG_1.UseVisualStyleBackColor = True
        '
        'TabG_5
        '
        Me.TabG_5.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_5.FlatAppearance.BorderColor = System.Drawing.Color.Fuchsia
        Me.TabG_5.FlatAppearance.BorderSize = 2
        Me.TabG_5.Image = CType(resources.GetObject("TabG_5.Image"), System.Drawing.Image)
        Me.TabG_5.Location = New System.Drawing.Point(414, 31)
        Me.TabG_5.Name = "TabG_5"
        Me.TabG_5.Size = New System.Drawing.Size(81, 29)
        Me.TabG_5.TabIndex = 78
        Me.TabG_5.Tag = "5"
        Me.ToolTip.SetToolTip(Me.TabG_5, "Metal Inset Screen")
        Me.TabG_5.UseVisualStyleBackColor = True
        '
        'TabG_9
        '
        Me.TabG_9.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_9.BackColor = System.Drawing.SystemColors.Control
        Me.TabG_9.BackgroundImage = CType(resources.GetObject("TabG_9.BackgroundImage"), System.Drawing.Image)
        Me.TabG_9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_9.FlatAppearance.BorderColor = System.Drawing.Color.Fuchsia
        Me.TabG_9.FlatAppearance.BorderSize = 2
        Me.TabG_9.Location = New System.Drawing.Point(625, 213)
        Me.TabG_9.Name = "TabG_9"
        Me.TabG_9.Size = New System.Drawing.Size(40, 82)
        Me.TabG_9.TabIndex = 73
        Me.TabG_9.Tag = "9"
        Me.ToolTip.SetToolTip(Me.TabG_9, "Clamp-On Translucent Screen")
        Me.TabG_9.UseVisualStyleBackColor = False
        '
        'TabG_8
        '
        Me.TabG_8.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_8.BackColor = System.Drawing.SystemColors.Control
        Me.TabG_8.BackgroundImage = CType(resources.GetObject("TabG_8.BackgroundImage"), System.Drawing.Image)
        Me.TabG_8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_8.FlatAppearance.BorderColor = System.Drawing.Color.Fuchsia
        Me.TabG_8.FlatAppearance.BorderSize = 2
        Me.TabG_8.Location = New System.Drawing.Point(624, 85)
        Me.TabG_8.Name = "TabG_8"
        Me.TabG_8.Size = New System.Drawing.Size(40, 82)
        Me.TabG_8.TabIndex = 72
        Me.TabG_8.Tag = "8"
        Me.ToolTip.SetToolTip(Me.TabG_8, "Screen Assembly")
        Me.TabG_8.UseVisualStyleBackColor = False
        '
        'TabG_4
        '
        Me.TabG_4.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_4.FlatAppearance.BorderColor = System.Drawing.Color.Fuchsia
        Me.TabG_4.FlatAppearance.BorderSize = 2
        Me.TabG_4.Image = CType(resources.GetObject("TabG_4.Image"), System.Drawing.Image)
        Me.TabG_4.Location = New System.Drawing.Point(496, 31)
        Me.TabG_4.Name = "TabG_4"
        Me.TabG_4.Size = New System.Drawing.Size(81, 29)
        Me.TabG_4.TabIndex = 71
        Me.TabG_4.Tag = "4"
        Me.ToolTip.SetToolTip(Me.TabG_4, "Membrane Inset Screen")
        Me.TabG_4.UseVisualStyleBackColor = True
        '
        'TabG_0
        '
        Me.TabG_0.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_0.FlatAppearance.BorderColor = System.Drawing.Color.Fuchsia
        Me.TabG_0.FlatAppearance.BorderSize = 2
        Me.TabG_0.Image = CType(resources.GetObject("TabG_0.Image"), System.Drawing.Image)
        Me.TabG_0.Location = New System.Drawing.Point(496, 1)
        Me.TabG_0.Name = "TabG_0"
        Me.TabG_0.Size = New System.Drawing.Size(81, 29)
        Me.TabG_0.TabIndex = 70
        Me.TabG_0.Tag = "0"
        Me.ToolTip.SetToolTip(Me.TabG_0, "Laminate Inset Screen")
        Me.TabG_0.UseVisualStyleBackColor = True
        '
        'TabG_6
        '
        Me.TabG_6.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_6.FlatAppearance.BorderColor = System.Drawing.Color.Fuchsia
        Me.TabG_6.FlatAppearance.BorderSize = 2
        Me.TabG_6.Image = CType(resources.GetObject("TabG_6.Image"), System.Drawing.Image)
        Me.TabG_6.Location = New System.Drawing.Point(578, 31)
        Me.TabG_6.Name = "TabG_6"
        Me.TabG_6.Size = New System.Drawing.Size(81, 29)
        Me.TabG_6.TabIndex = 69
        Me.TabG_6.Tag = "6"
        Me.ToolTip.SetToolTip(Me.TabG_6, "Beam")
        Me.TabG_6.UseVisualStyleBackColor = True
        '
        'TabG_3
        '
        Me.TabG_3.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_3.FlatAppearance.BorderColor = System.Drawing.Color.Fuchsia
        Me.TabG_3.FlatAppearance.BorderSize = 2
        Me.TabG_3.Image = CType(resources.GetObject("TabG_3.Image"), System.Drawing.Image)
        Me.TabG_3.Location = New System.Drawing.Point(414, 1)
        Me.TabG_3.Name = "TabG_3"
        Me.TabG_3.Size = New System.Drawing.Size(81, 29)
        Me.TabG_3.TabIndex = 67
        Me.TabG_3.Tag = "3"
        Me.ToolTip.SetToolTip(Me.TabG_3, "Whiteboard Inset Screen")
        Me.TabG_3.UseVisualStyleBackColor = True
        '
        'pnlDesign
        '
        Me.pnlDesign.BackColor = System.Drawing.Color.White
        Me.pnlDesign.Controls.Add(Me.pnlType)
        Me.pnlDesign.Controls.Add(Me.picHeightBox)
        Me.pnlDesign.Location = New System.Drawing.Point(10, 7)
        Me.pnlDesign.Name = "pnlDesign"
        Me.pnlDesign.Size = New System.Drawing.Size(310, 466)
        Me.pnlDesign.TabIndex = 2
        '
        'pnlType
        '
        Me.pnlType.BackColor = System.Drawing.Color.White
        Me.pnlType.Controls.Add(Me.lblBottomIn)
        Me.pnlType.Controls.Add(Me.lblBottomOut)
        Me.pnlType.Controls.Add(Me.OutsidePanel_1)
        Me.pnlType.Controls.Add(Me.lblInside)
        Me.pnlType.Controls.Add(Me.InsidePanel_1)
        Me.pnlType.Controls.Add(Me.lblOutside)
        Me.pnlType.Controls.Add(Me.InsidePanel_0)
        Me.pnlType.Controls.Add(Me.outsidePic_0)
        Me.pnlType.Controls.Add(Me.OutsidePanel_0)
        Me.pnlType.Controls.Add(Me.lblPanelOut0)
        Me.pnlType.Location = New System.Drawing.Point(35, 34)
        Me.pnlType.Name = "pnlType"
        Me.pnlType.Size = New System.Drawing.Size(258, 430)
        Me.pnlType.TabIndex = 183
        '
        'lblBottomIn
        '
        Me.lblBottomIn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblBottomIn.BackColor = System.Drawing.Color.Black
        Me.lblBottomIn.Location = New System.Drawing.Point(132, 412)
        Me.lblBottomIn.Name = "lblBottomIn"
        Me.lblBottomIn.Size = New System.Drawing.Size(125, 2)
        Me.lblBottomIn.TabIndex = 192
        '
        'lblBottomOut
        '
        Me.lblBottomOut.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblBottomOut.BackColor = System.Drawing.Color.Black
        Me.lblBottomOut.Location = New System.Drawing.Point(1, 412)
        Me.lblBottomOut.Name = "lblBottomOut"
        Me.lblBottomOut.Size = New System.Drawing.Size(125, 2)
        Me.lblBottomOut.TabIndex = 191
        '
        'OutsidePanel_1
        '
        Me.OutsidePanel_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OutsidePanel_1.BackColor = System.Drawing.Color.White
        Me.OutsidePanel_1.BackgroundImage = CType(resources.GetObject("OutsidePanel_1.BackgroundImage"), System.Drawing.Image)
        Me.OutsidePanel_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OutsidePanel_1.Controls.Add(Me.outsidePic_1)
        Me.OutsidePanel_1.Controls.Add(Me.lblPanelOut1)
        Me.OutsidePanel_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.OutsidePanel_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutsidePanel_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.OutsidePanel_1.Location = New System.Drawing.Point(1, 0)
        Me.OutsidePanel_1.Name = "OutsidePanel_1"
        Me.OutsidePanel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OutsidePanel_1.Size = New System.Drawing.Size(125, 80)
        Me.OutsidePanel_1.TabIndex = 168
        Me.OutsidePanel_1.Tag = "1"
        Me.OutsidePanel_1.Visible = False
        '
        'outsidePic_1
        '
        Me.outsidePic_1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.outsidePic_1.BackColor = System.Drawing.Color.Transparent
        Me.outsidePic_1.ContextMenuStrip = Me.mnuPopupPanel
        Me.outsidePic_1.Location = New System.Drawing.Point(105, 36)
        Me.outsidePic_1.Name = "outsidePic_1"
        Me.outsidePic_1.Size = New System.Drawing.Size(9, 9)
        Me.outsidePic_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.outsidePic_1.TabIndex = 181
        Me.outsidePic_1.TabStop = False
        Me.outsidePic_1.Tag = "1"
        '
        'mnuPopupPanel
        '
        Me.mnuPopupPanel.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuCPanel, Me.mnuCatalogView_Panel, Me.ToolStripSeparator10, Me.mnuCRemoveTop, Me.mnuCRemoveAll, Me.mnuCClearAll, Me.mnuCClearAllBeam, Me.ToolStripSeparator8, Me.mnuCMatch, Me.ToolStripSeparator9, Me.mnuCProperties})
        Me.mnuPopupPanel.Name = "mnuPopupPanel"
        Me.mnuPopupPanel.Size = New System.Drawing.Size(260, 198)
        '
        'mnuCPanel
        '
        Me.mnuCPanel.Enabled = False
        Me.mnuCPanel.Image = CType(resources.GetObject("mnuCPanel.Image"), System.Drawing.Image)
        Me.mnuCPanel.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCPanel.Name = "mnuCPanel"
        Me.mnuCPanel.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.mnuCPanel.Size = New System.Drawing.Size(259, 22)
        Me.mnuCPanel.Text = "Frame Options"
        '
        'mnuCatalogView_Panel
        '
        Me.mnuCatalogView_Panel.Image = CType(resources.GetObject("mnuCatalogView_Panel.Image"), System.Drawing.Image)
        Me.mnuCatalogView_Panel.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCatalogView_Panel.Name = "mnuCatalogView_Panel"
        Me.mnuCatalogView_Panel.Size = New System.Drawing.Size(259, 22)
        Me.mnuCatalogView_Panel.Text = "Catalog View"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(256, 6)
        '
        'mnuCRemoveTop
        '
        Me.mnuCRemoveTop.Image = CType(resources.GetObject("mnuCRemoveTop.Image"), System.Drawing.Image)
        Me.mnuCRemoveTop.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCRemoveTop.Name = "mnuCRemoveTop"
        Me.mnuCRemoveTop.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.mnuCRemoveTop.Size = New System.Drawing.Size(259, 22)
        Me.mnuCRemoveTop.Text = "Remove Top Clamp-On Screen"
        '
        'mnuCRemoveAll
        '
        Me.mnuCRemoveAll.Image = CType(resources.GetObject("mnuCRemoveAll.Image"), System.Drawing.Image)
        Me.mnuCRemoveAll.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCRemoveAll.Name = "mnuCRemoveAll"
        Me.mnuCRemoveAll.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.mnuCRemoveAll.Size = New System.Drawing.Size(259, 22)
        Me.mnuCRemoveAll.Text = "Remove All Clamp-On Screen"
        '
        'mnuCClearAll
        '
        Me.mnuCClearAll.Image = CType(resources.GetObject("mnuCClearAll.Image"), System.Drawing.Image)
        Me.mnuCClearAll.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCClearAll.Name = "mnuCClearAll"
        Me.mnuCClearAll.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.mnuCClearAll.Size = New System.Drawing.Size(259, 22)
        Me.mnuCClearAll.Text = "Clear All Inset Screen"
        '
        'mnuCClearAllBeam
        '
        Me.mnuCClearAllBeam.Name = "mnuCClearAllBeam"
        Me.mnuCClearAllBeam.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.mnuCClearAllBeam.Size = New System.Drawing.Size(259, 22)
        Me.mnuCClearAllBeam.Text = "Clear All Beam"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(256, 6)
        '
        'mnuCMatch
        '
        Me.mnuCMatch.Image = CType(resources.GetObject("mnuCMatch.Image"), System.Drawing.Image)
        Me.mnuCMatch.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCMatch.Name = "mnuCMatch"
        Me.mnuCMatch.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.mnuCMatch.Size = New System.Drawing.Size(259, 22)
        Me.mnuCMatch.Text = "Match Inside to Outside"
        Me.mnuCMatch.Visible = False
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(256, 6)
        '
        'mnuCProperties
        '
        Me.mnuCProperties.Image = CType(resources.GetObject("mnuCProperties.Image"), System.Drawing.Image)
        Me.mnuCProperties.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCProperties.Name = "mnuCProperties"
        Me.mnuCProperties.Size = New System.Drawing.Size(259, 22)
        Me.mnuCProperties.Text = "Properties"
        '
        'lblPanelOut1
        '
        Me.lblPanelOut1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPanelOut1.BackColor = System.Drawing.Color.Transparent
        Me.lblPanelOut1.ContextMenuStrip = Me.mnuPopupPanel
        Me.lblPanelOut1.ForeColor = System.Drawing.Color.Black
        Me.lblPanelOut1.Location = New System.Drawing.Point(3, 4)
        Me.lblPanelOut1.Name = "lblPanelOut1"
        Me.lblPanelOut1.Size = New System.Drawing.Size(118, 72)
        Me.lblPanelOut1.TabIndex = 177
        Me.lblPanelOut1.Tag = "1"
        Me.lblPanelOut1.Text = "Clamp Screen"
        Me.lblPanelOut1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInside
        '
        Me.lblInside.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblInside.AutoSize = True
        Me.lblInside.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInside.ForeColor = System.Drawing.Color.Black
        Me.lblInside.Location = New System.Drawing.Point(198, 415)
        Me.lblInside.Name = "lblInside"
        Me.lblInside.Size = New System.Drawing.Size(41, 14)
        Me.lblInside.TabIndex = 8
        Me.lblInside.Text = "Inside"
        '
        'InsidePanel_1
        '
        Me.InsidePanel_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InsidePanel_1.BackColor = System.Drawing.Color.White
        Me.InsidePanel_1.BackgroundImage = CType(resources.GetObject("InsidePanel_1.BackgroundImage"), System.Drawing.Image)
        Me.InsidePanel_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.InsidePanel_1.ContextMenuStrip = Me.mnuPopupPanel
        Me.InsidePanel_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.InsidePanel_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsidePanel_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InsidePanel_1.Location = New System.Drawing.Point(132, 0)
        Me.InsidePanel_1.Name = "InsidePanel_1"
        Me.InsidePanel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InsidePanel_1.Size = New System.Drawing.Size(125, 80)
        Me.InsidePanel_1.TabIndex = 156
        Me.InsidePanel_1.Tag = "1"
        Me.InsidePanel_1.Visible = False
        '
        'lblOutside
        '
        Me.lblOutside.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOutside.AutoSize = True
        Me.lblOutside.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutside.ForeColor = System.Drawing.Color.Black
        Me.lblOutside.Location = New System.Drawing.Point(15, 415)
        Me.lblOutside.Name = "lblOutside"
        Me.lblOutside.Size = New System.Drawing.Size(50, 14)
        Me.lblOutside.TabIndex = 7
        Me.lblOutside.Text = "Outside"
        '
        'InsidePanel_0
        '
        Me.InsidePanel_0.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InsidePanel_0.BackColor = System.Drawing.Color.White
        Me.InsidePanel_0.BackgroundImage = CType(resources.GetObject("InsidePanel_0.BackgroundImage"), System.Drawing.Image)
        Me.InsidePanel_0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.InsidePanel_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsidePanel_0.ContextMenuStrip = Me.mnuPopupPanel
        Me.InsidePanel_0.Controls.Add(Me.lblInMark9)
        Me.InsidePanel_0.Controls.Add(Me.lblInMark8)
        Me.InsidePanel_0.Controls.Add(Me.lblInMark6)
        Me.InsidePanel_0.Controls.Add(Me.lblInMark7)
        Me.InsidePanel_0.Controls.Add(Me.lblInMark1)
        Me.InsidePanel_0.Controls.Add(Me.lblInMark2)
        Me.InsidePanel_0.Controls.Add(Me.lblInMark5)
        Me.InsidePanel_0.Controls.Add(Me.lblInMark4)
        Me.InsidePanel_0.Controls.Add(Me.lblInMark3)
        Me.InsidePanel_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsidePanel_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InsidePanel_0.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.InsidePanel_0.Location = New System.Drawing.Point(132, 80)
        Me.InsidePanel_0.Name = "InsidePanel_0"
        Me.InsidePanel_0.Size = New System.Drawing.Size(125, 332)
        Me.InsidePanel_0.TabIndex = 6
        Me.InsidePanel_0.Tag = "0"
        '
        'lblInMark9
        '
        Me.lblInMark9.BackColor = System.Drawing.Color.Black
        Me.lblInMark9.Location = New System.Drawing.Point(0, 320)
        Me.lblInMark9.Name = "lblInMark9"
        Me.lblInMark9.Size = New System.Drawing.Size(122, 1)
        Me.lblInMark9.TabIndex = 200
        Me.lblInMark9.Visible = False
        '
        'lblInMark8
        '
        Me.lblInMark8.BackColor = System.Drawing.Color.Black
        Me.lblInMark8.Location = New System.Drawing.Point(0, 207)
        Me.lblInMark8.Name = "lblInMark8"
        Me.lblInMark8.Size = New System.Drawing.Size(122, 1)
        Me.lblInMark8.TabIndex = 199
        Me.lblInMark8.Visible = False
        '
        'lblInMark6
        '
        Me.lblInMark6.BackColor = System.Drawing.Color.Black
        Me.lblInMark6.Location = New System.Drawing.Point(0, 180)
        Me.lblInMark6.Name = "lblInMark6"
        Me.lblInMark6.Size = New System.Drawing.Size(122, 1)
        Me.lblInMark6.TabIndex = 198
        Me.lblInMark6.Visible = False
        '
        'lblInMark7
        '
        Me.lblInMark7.BackColor = System.Drawing.Color.Black
        Me.lblInMark7.Location = New System.Drawing.Point(0, 189)
        Me.lblInMark7.Name = "lblInMark7"
        Me.lblInMark7.Size = New System.Drawing.Size(122, 1)
        Me.lblInMark7.TabIndex = 197
        Me.lblInMark7.Visible = False
        '
        'lblInMark1
        '
        Me.lblInMark1.BackColor = System.Drawing.Color.Black
        Me.lblInMark1.Location = New System.Drawing.Point(0, 12)
        Me.lblInMark1.Name = "lblInMark1"
        Me.lblInMark1.Size = New System.Drawing.Size(122, 1)
        Me.lblInMark1.TabIndex = 196
        Me.lblInMark1.Visible = False
        '
        'lblInMark2
        '
        Me.lblInMark2.BackColor = System.Drawing.Color.Black
        Me.lblInMark2.Location = New System.Drawing.Point(0, 60)
        Me.lblInMark2.Name = "lblInMark2"
        Me.lblInMark2.Size = New System.Drawing.Size(122, 1)
        Me.lblInMark2.TabIndex = 195
        Me.lblInMark2.Visible = False
        '
        'lblInMark5
        '
        Me.lblInMark5.BackColor = System.Drawing.Color.Black
        Me.lblInMark5.Location = New System.Drawing.Point(0, 129)
        Me.lblInMark5.Name = "lblInMark5"
        Me.lblInMark5.Size = New System.Drawing.Size(122, 1)
        Me.lblInMark5.TabIndex = 194
        Me.lblInMark5.Visible = False
        '
        'lblInMark4
        '
        Me.lblInMark4.BackColor = System.Drawing.Color.Black
        Me.lblInMark4.Location = New System.Drawing.Point(0, 120)
        Me.lblInMark4.Name = "lblInMark4"
        Me.lblInMark4.Size = New System.Drawing.Size(122, 1)
        Me.lblInMark4.TabIndex = 192
        Me.lblInMark4.Visible = False
        '
        'lblInMark3
        '
        Me.lblInMark3.BackColor = System.Drawing.Color.Black
        Me.lblInMark3.Location = New System.Drawing.Point(0, 69)
        Me.lblInMark3.Name = "lblInMark3"
        Me.lblInMark3.Size = New System.Drawing.Size(122, 1)
        Me.lblInMark3.TabIndex = 191
        Me.lblInMark3.Visible = False
        '
        'outsidePic_0
        '
        Me.outsidePic_0.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.outsidePic_0.BackColor = System.Drawing.Color.Transparent
        Me.outsidePic_0.ContextMenuStrip = Me.mnuPopupPanel
        Me.outsidePic_0.Location = New System.Drawing.Point(184, 418)
        Me.outsidePic_0.Name = "outsidePic_0"
        Me.outsidePic_0.Size = New System.Drawing.Size(9, 9)
        Me.outsidePic_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.outsidePic_0.TabIndex = 183
        Me.outsidePic_0.TabStop = False
        Me.outsidePic_0.Tag = "0"
        '
        'OutsidePanel_0
        '
        Me.OutsidePanel_0.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OutsidePanel_0.BackColor = System.Drawing.Color.White
        Me.OutsidePanel_0.BackgroundImage = CType(resources.GetObject("OutsidePanel_0.BackgroundImage"), System.Drawing.Image)
        Me.OutsidePanel_0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OutsidePanel_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OutsidePanel_0.ContextMenuStrip = Me.mnuPopupPanel
        Me.OutsidePanel_0.Controls.Add(Me.lblOutMark9)
        Me.OutsidePanel_0.Controls.Add(Me.lblOutMark8)
        Me.OutsidePanel_0.Controls.Add(Me.lblOutMark6)
        Me.OutsidePanel_0.Controls.Add(Me.lblOutMark7)
        Me.OutsidePanel_0.Controls.Add(Me.lblOutMark1)
        Me.OutsidePanel_0.Controls.Add(Me.lblOutMark2)
        Me.OutsidePanel_0.Controls.Add(Me.lblOutMark5)
        Me.OutsidePanel_0.Controls.Add(Me.lblOutMark4)
        Me.OutsidePanel_0.Controls.Add(Me.lblOutMark3)
        Me.OutsidePanel_0.Location = New System.Drawing.Point(1, 80)
        Me.OutsidePanel_0.Name = "OutsidePanel_0"
        Me.OutsidePanel_0.Size = New System.Drawing.Size(125, 332)
        Me.OutsidePanel_0.TabIndex = 5
        Me.OutsidePanel_0.Tag = "0"
        '
        'lblOutMark9
        '
        Me.lblOutMark9.BackColor = System.Drawing.Color.Black
        Me.lblOutMark9.Location = New System.Drawing.Point(1, 320)
        Me.lblOutMark9.Name = "lblOutMark9"
        Me.lblOutMark9.Size = New System.Drawing.Size(120, 1)
        Me.lblOutMark9.TabIndex = 190
        Me.lblOutMark9.Visible = False
        '
        'lblOutMark8
        '
        Me.lblOutMark8.BackColor = System.Drawing.Color.Black
        Me.lblOutMark8.Location = New System.Drawing.Point(1, 207)
        Me.lblOutMark8.Name = "lblOutMark8"
        Me.lblOutMark8.Size = New System.Drawing.Size(120, 1)
        Me.lblOutMark8.TabIndex = 189
        Me.lblOutMark8.Visible = False
        '
        'lblOutMark6
        '
        Me.lblOutMark6.BackColor = System.Drawing.Color.Black
        Me.lblOutMark6.Location = New System.Drawing.Point(1, 180)
        Me.lblOutMark6.Name = "lblOutMark6"
        Me.lblOutMark6.Size = New System.Drawing.Size(120, 1)
        Me.lblOutMark6.TabIndex = 188
        Me.lblOutMark6.Visible = False
        '
        'lblOutMark7
        '
        Me.lblOutMark7.BackColor = System.Drawing.Color.Black
        Me.lblOutMark7.Location = New System.Drawing.Point(1, 189)
        Me.lblOutMark7.Name = "lblOutMark7"
        Me.lblOutMark7.Size = New System.Drawing.Size(120, 1)
        Me.lblOutMark7.TabIndex = 187
        Me.lblOutMark7.Visible = False
        '
        'lblOutMark1
        '
        Me.lblOutMark1.BackColor = System.Drawing.Color.Black
        Me.lblOutMark1.Location = New System.Drawing.Point(1, 12)
        Me.lblOutMark1.Name = "lblOutMark1"
        Me.lblOutMark1.Size = New System.Drawing.Size(120, 1)
        Me.lblOutMark1.TabIndex = 186
        Me.lblOutMark1.Visible = False
        '
        'lblOutMark2
        '
        Me.lblOutMark2.BackColor = System.Drawing.Color.Black
        Me.lblOutMark2.Location = New System.Drawing.Point(1, 60)
        Me.lblOutMark2.Name = "lblOutMark2"
        Me.lblOutMark2.Size = New System.Drawing.Size(120, 1)
        Me.lblOutMark2.TabIndex = 185
        Me.lblOutMark2.Visible = False
        '
        'lblOutMark5
        '
        Me.lblOutMark5.BackColor = System.Drawing.Color.Black
        Me.lblOutMark5.Location = New System.Drawing.Point(1, 129)
        Me.lblOutMark5.Name = "lblOutMark5"
        Me.lblOutMark5.Size = New System.Drawing.Size(120, 1)
        Me.lblOutMark5.TabIndex = 184
        Me.lblOutMark5.Visible = False
        '
        'lblOutMark4
        '
        Me.lblOutMark4.BackColor = System.Drawing.Color.Black
        Me.lblOutMark4.Location = New System.Drawing.Point(1, 120)
        Me.lblOutMark4.Name = "lblOutMark4"
        Me.lblOutMark4.Size = New System.Drawing.Size(120, 1)
        Me.lblOutMark4.TabIndex = 175
        Me.lblOutMark4.Visible = False
        '
        'lblOutMark3
        '
        Me.lblOutMark3.BackColor = System.Drawing.Color.Black
        Me.lblOutMark3.Location = New System.Drawing.Point(1, 69)
        Me.lblOutMark3.Name = "lblOutMark3"
        Me.lblOutMark3.Size = New System.Drawing.Size(120, 1)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
End Class
