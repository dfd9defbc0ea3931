Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.ToolStripStatusLabel0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripStatusLabel7.AutoSize = False

        Me.ToolStripStatusLabel7.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)

        Me.ToolStripStatusLabel7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripStatusLabel7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripStatusLabel7.Name = "ToolStripStatusLabel7"
        Me.ToolStripStatusLabel7.Size = New System.Drawing.Size(70, 19)
        Me.ToolStripStatusLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripStatusLabel8.AutoSize = False

        Me.ToolStripStatusLabel8.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)

        Me.ToolStripStatusLabel8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripStatusLabel8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripStatusLabel8.Name = "ToolStripStatusLabel8"
        Me.ToolStripStatusLabel8.Size = New System.Drawing.Size(65, 19)
        Me.picStatusBarColor.AutoSize = False
        Me.picStatusBarColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.picStatusBarColor.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)

        Me.picStatusBarColor.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.picStatusBarColor.Name = "picStatusBarColor"
        Me.picStatusBarColor.Size = New System.Drawing.Size(20, 19)
        Me.picStatusBarColor.ToolTipText = "Default Fabric Color"
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(111, 13)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        Me.ToolTip.AutoPopDelay = 5000
        Me.ToolTip.InitialDelay = 500
        Me.ToolTip.ReshowDelay = 100
        Me.mnuPopupPanel.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuCatalogView_Panel, Me.mnuCPanel, Me.mnuCSpecial, Me.mnuCRemoveSpecial, Me.ToolStripSeparator10, Me.mnuCRemoveTop, Me.mnuCRemoveAll, Me.mnuCClearAllElements, Me.mnuCClearAll, Me.ToolStripSeparator8, Me.mnuCMatch, Me.ToolStripSeparator9, Me.mnuCProperties})
        Me.mnuPopupPanel.Name = "mnuPopupPanel"
        Me.mnuPopupPanel.Size = New System.Drawing.Size(189, 242)
        Me.mnuCatalogView_Panel.Image = CType(resources.GetObject("mnuCatalogView_Panel.Image"), System.Drawing.Image)
        Me.mnuCatalogView_Panel.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCatalogView_Panel.Name = "mnuCatalogView_Panel"
        Me.mnuCatalogView_Panel.Size = New System.Drawing.Size(188, 22)
        Me.mnuCatalogView_Panel.Text = "Catalog View"
        Me.mnuCPanel.Image = CType(resources.GetObject("mnuCPanel.Image"), System.Drawing.Image)
        Me.mnuCPanel.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCPanel.Name = "mnuCPanel"
        Me.mnuCPanel.Size = New System.Drawing.Size(188, 22)
        Me.mnuCPanel.Text = "Panel Options"
        Me.mnuCSpecial.Image = CType(resources.GetObject("mnuCSpecial.Image"), System.Drawing.Image)
        Me.mnuCSpecial.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCSpecial.Name = "mnuCSpecial"
        Me.mnuCSpecial.Size = New System.Drawing.Size(188, 22)
        Me.mnuCSpecial.Text = "Make Specials"
        Me.mnuCRemoveSpecial.Image = CType(resources.GetObject("mnuCRemoveSpecial.Image"), System.Drawing.Image)
        Me.mnuCRemoveSpecial.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCRemoveSpecial.Name = "mnuCRemoveSpecial"
        Me.mnuCRemoveSpecial.Size = New System.Drawing.Size(188, 22)
        Me.mnuCRemoveSpecial.Text = "Remove Special"
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(185, 6)
        Me.mnuCRemoveTop.Image = CType(resources.GetObject("mnuCRemoveTop.Image"), System.Drawing.Image)
        Me.mnuCRemoveTop.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCRemoveTop.Name = "mnuCRemoveTop"
        Me.mnuCRemoveTop.Size = New System.Drawing.Size(188, 22)
        Me.mnuCRemoveTop.Text = "Remove Top Add-On"
        Me.mnuCRemoveAll.Image = CType(resources.GetObject("mnuCRemoveAll.Image"), System.Drawing.Image)
        Me.mnuCRemoveAll.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCRemoveAll.Name = "mnuCRemoveAll"
        Me.mnuCRemoveAll.Size = New System.Drawing.Size(188, 22)
        Me.mnuCRemoveAll.Text = "Remove All Add-On"
        Me.mnuCClearAllElements.Image = CType(resources.GetObject("mnuCClearAllElements.Image"), System.Drawing.Image)
        Me.mnuCClearAllElements.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCClearAllElements.Name = "mnuCClearAllElements"
        Me.mnuCClearAllElements.Size = New System.Drawing.Size(188, 22)
        Me.mnuCClearAllElements.Text = "Delete All Elements"
        Me.mnuCClearAll.Image = CType(resources.GetObject("mnuCClearAll.Image"), System.Drawing.Image)
        Me.mnuCClearAll.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCClearAll.Name = "mnuCClearAll"
        Me.mnuCClearAll.Size = New System.Drawing.Size(188, 22)
        Me.mnuCClearAll.Text = "Clear All"
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(185, 6)
        Me.mnuCMatch.Image = CType(resources.GetObject("mnuCMatch.Image"), System.Drawing.Image)
        Me.mnuCMatch.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCMatch.Name = "mnuCMatch"
        Me.mnuCMatch.Size = New System.Drawing.Size(188, 22)
        Me.mnuCMatch.Text = "Match Inside to Outside"
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(185, 6)
        Me.mnuCProperties.Image = CType(resources.GetObject("mnuCProperties.Image"), System.Drawing.Image)
        Me.mnuCProperties.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCProperties.Name = "mnuCProperties"
        Me.mnuCProperties.Size = New System.Drawing.Size(188, 22)
        Me.mnuCProperties.Text = "Properties"
        Me.mnuPopupTile.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuCatalogView_Tile, Me.mnuMakeSpecials, Me.munRemoveSpecials, Me.mnuTileColor, Me.mnuGlazingFinish, Me.mnuPattern, Me.mnuPowerType, Me.mnuInsertTile, Me.mnuDeleteTile, Me.ToolStripSeparator11, Me.mnuTileProperties})
        Me.mnuPopupTile.Name = "mnuPopupTile"
        Me.mnuPopupTile.Size = New System.Drawing.Size(155, 230)
        Me.mnuCatalogView_Tile.Image = CType(resources.GetObject("mnuCatalogView_Tile.Image"), System.Drawing.Image)
        Me.mnuCatalogView_Tile.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCatalogView_Tile.Name = "mnuCatalogView_Tile"
        Me.mnuCatalogView_Tile.Size = New System.Drawing.Size(154, 22)
        Me.mnuCatalogView_Tile.Text = "Catalog View"
        Me.mnuMakeSpecials.Image = CType(resources.GetObject("mnuMakeSpecials.Image"), System.Drawing.Image)
        Me.mnuMakeSpecials.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuMakeSpecials.Name = "mnuMakeSpecials"
        Me.mnuMakeSpecials.Size = New System.Drawing.Size(154, 22)
        Me.mnuMakeSpecials.Text = "Make Specials"
        Me.munRemoveSpecials.Image = CType(resources.GetObject("munRemoveSpecials.Image"), System.Drawing.Image)
        Me.munRemoveSpecials.ImageTransparentColor = System.Drawing.Color.White
        Me.munRemoveSpecials.Name = "munRemoveSpecials"
        Me.munRemoveSpecials.Size = New System.Drawing.Size(154, 22)
        Me.munRemoveSpecials.Text = "Remove Specials"
        Me.mnuTileColor.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTileToDefault, Me.mnuDefaultToTile, Me.ToolStripSeparator12, Me.mnuEditColor})
        Me.mnuTileColor.Image = CType(resources.GetObject("mnuTileColor.Image"), System.Drawing.Image)
        Me.mnuTileColor.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTileColor.Name = "mnuTileColor"
        Me.mnuTileColor.Size = New System.Drawing.Size(154, 22)
        Me.mnuTileColor.Text = "Edit Color"
        Me.mnuTileToDefault.Image = CType(resources.GetObject("mnuTileToDefault.Image"), System.Drawing.Image)
        Me.mnuTileToDefault.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTileToDefault.Name = "mnuTileToDefault"
        Me.mnuTileToDefault.Size = New System.Drawing.Size(188, 22)
        Me.mnuTileToDefault.Text = "Set Tile to Default Color"
        Me.mnuDefaultToTile.Image = CType(resources.GetObject("mnuDefaultToTile.Image"), System.Drawing.Image)
        Me.mnuDefaultToTile.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuDefaultToTile.Name = "mnuDefaultToTile"
        Me.mnuDefaultToTile.Size = New System.Drawing.Size(188, 22)
        Me.mnuDefaultToTile.Text = "Set Default to Tile Color"
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(185, 6)
        Me.mnuEditColor.Image = CType(resources.GetObject("mnuEditColor.Image"), System.Drawing.Image)
        Me.mnuEditColor.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuEditColor.Name = "mnuEditColor"
        Me.mnuEditColor.Size = New System.Drawing.Size(188, 22)
        Me.mnuEditColor.Text = "Edit Color"
        Me.mnuGlazingFinish.Image = CType(resources.GetObject("mnuGlazingFinish.Image"), System.Drawing.Image)
        Me.mnuGlazingFinish.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.mnuGlazingFinish.Name = "mnuGlazingFinish"
        Me.mnuGlazingFinish.Size = New System.Drawing.Size(154, 22)
        Me.mnuGlazingFinish.Text = "Glazing Finish"
        Me.mnuPattern.Image = CType(resources.GetObject("mnuPattern.Image"), System.Drawing.Image)
        Me.mnuPattern.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPattern.Name = "mnuPattern"
        Me.mnuPattern.Size = New System.Drawing.Size(154, 22)
        Me.mnuPattern.Text = "Pattern"
        Me.mnuPowerType.Image = CType(resources.GetObject("mnuPowerType.Image"), System.Drawing.Image)
        Me.mnuPowerType.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPowerType.Name = "mnuPowerType"
        Me.mnuPowerType.Size = New System.Drawing.Size(154, 22)
        Me.mnuPowerType.Text = "Power Type"
        Me.mnuInsertTile.Image = CType(resources.GetObject("mnuInsertTile.Image"), System.Drawing.Image)
        Me.mnuInsertTile.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuInsertTile.Name = "mnuInsertTile"
        Me.mnuInsertTile.Size = New System.Drawing.Size(154, 22)
        Me.mnuInsertTile.Text = "Insert Element"
        Me.mnuInsertTile.Visible = False
        Me.mnuDeleteTile.Image = CType(resources.GetObject("mnuDeleteTile.Image"), System.Drawing.Image)
        Me.mnuDeleteTile.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuDeleteTile.Name = "mnuDeleteTile"
        Me.mnuDeleteTile.Size = New System.Drawing.Size(154, 22)
        Me.mnuDeleteTile.Text = "Delete Element"
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(151, 6)
        Me.mnuTileProperties.Image = CType(resources.GetObject("mnuTileProperties.Image"), System.Drawing.Image)
        Me.mnuTileProperties.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTileProperties.Name = "mnuTileProperties"
        Me.mnuTileProperties.Size = New System.Drawing.Size(154, 22)
        Me.mnuTileProperties.Text = "Properties"
        Me.MnuToolBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MnuToolBar.AutoSize = False
        Me.MnuToolBar.Dock = System.Windows.Forms.DockStyle.None
        Me.MnuToolBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btNew, Me.btOpen, Me.btSave, Me.btSaveAs, Me.ToolStripSeparator13, Me.btPrint, Me.btPreviewPanelType, Me.ToolStripSeparator14, Me.btPN, Me.btGraphic, Me.ToolStripSeparator15, Me.btCatalogView, Me.btOnTop, Me.btStatus, Me.btToolTip, Me.ToolStripSeparator16, Me.btHelp, Me.btExit})
        Me.MnuToolBar.Location = New System.Drawing.Point(0, 25)
        Me.MnuToolBar.Name = "MnuToolBar"
        Me.MnuToolBar.Size = New System.Drawing.Size(1424, 25)
        Me.MnuToolBar.TabIndex = 166
        Me.btNew.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btNew.Image = CType(resources.GetObject("btNew.Image"), System.Drawing.Image)
        Me.btNew.ImageTransparentColor = System.Drawing.Color.White
        Me.btNew.Name = "btNew"
        Me.btNew.Size = New System.Drawing.Size(23, 22)
        Me.btNew.Tag = "New"
        Me.btNew.ToolTipText = "New panel type"
        Me.btOpen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btOpen.Image = CType(resources.GetObject("btOpen.Image"), System.Drawing.Image)
        Me.btOpen.ImageTransparentColor = System.Drawing.Color.White
        Me.btOpen.Name = "btOpen"
        Me.btOpen.Size = New System.Drawing.Size(23, 22)
        Me.btOpen.Tag = "Open"
        Me.btOpen.ToolTipText = "Open panel type"
        Me.btSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btSave.Image = CType(resources.GetObject("btSave.Image"), System.Drawing.Image)
        Me.btSave.ImageTransparentColor = System.Drawing.Color.White
        Me.btSave.Name = "btSave"
        Me.btSave.Size = New System.Drawing.Size(23, 22)
        Me.btSave.Tag = "Save"
        Me.btSave.ToolTipText = "Save panel type"
        Me.btSaveAs.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btSaveAs.Image = CType(resources.GetObject("btSaveAs.Image"), System.Drawing.Image)
        Me.btSaveAs.ImageTransparentColor = System.Drawing.Color.White
        Me.btSaveAs.Name = "btSaveAs"
        Me.btSaveAs.Size = New System.Drawing.Size(23, 22)
        Me.btSaveAs.Tag = "SaveAs"
        Me.btSaveAs.Text = "ToolStripButton1"
        Me.btSaveAs.ToolTipText = "Save As"
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(6, 25)
        Me.btPrint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btPrint.Image = CType(resources.GetObject("btPrint.Image"), System.Drawing.Image)
        Me.btPrint.ImageTransparentColor = System.Drawing.Color.White
        Me.btPrint.Name = "btPrint"
        Me.btPrint.Size = New System.Drawing.Size(23, 22)
        Me.btPrint.Tag = "Print"
        Me.btPrint.ToolTipText = "Print.."
        Me.btPreviewPanelType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btPreviewPanelType.Image = CType(resources.GetObject("btPreviewPanelType.Image"), System.Drawing.Image)
        Me.btPreviewPanelType.ImageTransparentColor = System.Drawing.Color.White
        Me.btPreviewPanelType.Name = "btPreviewPanelType"
        Me.btPreviewPanelType.Size = New System.Drawing.Size(23, 22)
        Me.btPreviewPanelType.Tag = "Preview"
        Me.btPreviewPanelType.ToolTipText = "Preview Panel Type"
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(6, 25)
        Me.btPN.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btPN.Image = CType(resources.GetObject("btPN.Image"), System.Drawing.Image)
        Me.btPN.ImageTransparentColor = System.Drawing.Color.White
        Me.btPN.Name = "btPN"
        Me.btPN.Size = New System.Drawing.Size(23, 22)
        Me.btPN.Tag = "PN"
        Me.btPN.ToolTipText = "Show Part Number"
        Me.btGraphic.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btGraphic.Image = CType(resources.GetObject("btGraphic.Image"), System.Drawing.Image)
        Me.btGraphic.ImageTransparentColor = System.Drawing.Color.White
        Me.btGraphic.Name = "btGraphic"
        Me.btGraphic.Size = New System.Drawing.Size(23, 22)
        Me.btGraphic.Tag = "Graph"
        Me.btGraphic.ToolTipText = "Show Tile Graphic"
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(6, 25)
        Me.btCatalogView.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btCatalogView.Image = CType(resources.GetObject("btCatalogView.Image"), System.Drawing.Image)
        Me.btCatalogView.ImageTransparentColor = System.Drawing.Color.White
        Me.btCatalogView.Name = "btCatalogView"
        Me.btCatalogView.Size = New System.Drawing.Size(23, 22)
        Me.btCatalogView.Tag = "Catalog"
        Me.btCatalogView.ToolTipText = "Catalog View"
        Me.btOnTop.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btOnTop.Image = CType(resources.GetObject("btOnTop.Image"), System.Drawing.Image)
        Me.btOnTop.ImageTransparentColor = System.Drawing.Color.White
        Me.btOnTop.Name = "btOnTop"
        Me.btOnTop.Size = New System.Drawing.Size(23, 22)
        Me.btOnTop.Tag = "OnTop"
        Me.btOnTop.ToolTipText = "Always on Top"
        Me.btStatus.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btStatus.Image = CType(resources.GetObject("btStatus.Image"), System.Drawing.Image)
        Me.btStatus.ImageTransparentColor = System.Drawing.Color.White
        Me.btStatus.Name = "btStatus"
        Me.btStatus.Size = New System.Drawing.Size(23, 22)
        Me.btStatus.Tag = "Status"
        Me.btStatus.ToolTipText = "Show Status Bar"
        Me.btToolTip.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btToolTip.Image = CType(resources.GetObject("btToolTip.Image"), System.Drawing.Image)
        Me.btToolTip.ImageTransparentColor = System.Drawing.Color.White
        Me.btToolTip.Name = "btToolTip"
        Me.btToolTip.Size = New System.Drawing.Size(23, 22)
        Me.btToolTip.Tag = "Tip"
        Me.btToolTip.ToolTipText = "Tool Tips"
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(6, 25)
        Me.btHelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btHelp.Image = CType(resources.GetObject("btHelp.Image"), System.Drawing.Image)
        Me.btHelp.ImageTransparentColor = System.Drawing.Color.White
        Me.btHelp.Name = "btHelp"
        Me.btHelp.Size = New System.Drawing.Size(23, 22)
        Me.btHelp.Tag = "Help"
        Me.btHelp.ToolTipText = "About"
        Me.btExit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btExit.Image = CType(resources.GetObject("btExit.Image"), System.Drawing.Image)
        Me.btExit.ImageTransparentColor = System.Drawing.Color.White
        Me.btExit.Name = "btExit"
        Me.btExit.Size = New System.Drawing.Size(23, 22)
        Me.btExit.Tag = "Exit"
        Me.btExit.ToolTipText = "Exit"
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuView, Me.mnuOptions, Me.mnuHelp})
        Me.mnuMain.Location = New System.Drawing.Point(0, 0)
        Me.mnuMain.Name = "mnuMain"
        Me.mnuMain.Size = New System.Drawing.Size(853, 24)
        Me.mnuMain.TabIndex = 165
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuNew, Me.mnuOpen, Me.mnuImport, Me.ToolStripSeparator18, Me.mnuSave, Me.mnuSaveAs, Me.ToolStripSeparator1, Me.mnuPreviewPanelType, Me.mnuPrint, Me.ToolStripSeparator2, Me.mnuClose})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(35, 20)
        Me.mnuFile.Text = "&File"
        Me.mnuNew.Image = CType(resources.GetObject("mnuNew.Image"), System.Drawing.Image)
        Me.mnuNew.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuNew.Name = "mnuNew"
        Me.mnuNew.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.mnuNew.Size = New System.Drawing.Size(206, 22)
        Me.mnuNew.Tag = "New"
        Me.mnuNew.Text = "&New"
        Me.mnuOpen.Image = CType(resources.GetObject("mnuOpen.Image"), System.Drawing.Image)
        Me.mnuOpen.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuOpen.Name = "mnuOpen"
        Me.mnuOpen.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.mnuOpen.Size = New System.Drawing.Size(206, 22)
        Me.mnuOpen.Text = "&Open"
        Me.mnuImport.Name = "mnuImport"
        Me.mnuImport.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys)
        Me.mnuImport.Size = New System.Drawing.Size(206, 22)
        Me.mnuImport.Text = "Import"
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(203, 6)
        Me.mnuSave.Image = CType(resources.GetObject("mnuSave.Image"), System.Drawing.Image)
        Me.mnuSave.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuSave.Name = "mnuSave"
        Me.mnuSave.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.mnuSave.Size = New System.Drawing.Size(206, 22)
        Me.mnuSave.Text = "&Save"
        Me.mnuSaveAs.Image = CType(resources.GetObject("mnuSaveAs.Image"), System.Drawing.Image)
        Me.mnuSaveAs.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuSaveAs.Name = "mnuSaveAs"
        Me.mnuSaveAs.Size = New System.Drawing.Size(206, 22)
        Me.mnuSaveAs.Tag = "SaveAs"
        Me.mnuSaveAs.Text = "&Save As"
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(203, 6)
        Me.mnuPreviewPanelType.Image = CType(resources.GetObject("mnuPreviewPanelType.Image"), System.Drawing.Image)
        Me.mnuPreviewPanelType.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPreviewPanelType.Name = "mnuPreviewPanelType"
        Me.mnuPreviewPanelType.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.mnuPreviewPanelType.Size = New System.Drawing.Size(206, 22)
        Me.mnuPreviewPanelType.Text = "Pre&view Panel Type"
        Me.mnuPrint.Image = CType(resources.GetObject("mnuPrint.Image"), System.Drawing.Image)
        Me.mnuPrint.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPrint.Name = "mnuPrint"
        Me.mnuPrint.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.mnuPrint.Size = New System.Drawing.Size(206, 22)
        Me.mnuPrint.Text = "&Print"
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(203, 6)
        Me.mnuClose.Image = CType(resources.GetObject("mnuClose.Image"), System.Drawing.Image)
        Me.mnuClose.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuClose.Name = "mnuClose"
        Me.mnuClose.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.mnuClose.Size = New System.Drawing.Size(206, 22)
        Me.mnuClose.Tag = "Close"
        Me.mnuClose.Text = "&Close"
        Me.mnuView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuPN, Me.mnuGraphic, Me.mnuStatusbar, Me.mnuOnTop, Me.mnuPath, Me.mnuShowTip})
        Me.mnuView.Name = "mnuView"
        Me.mnuView.Size = New System.Drawing.Size(41, 20)
        Me.mnuView.Text = "&View"
        Me.mnuPN.Image = CType(resources.GetObject("mnuPN.Image"), System.Drawing.Image)
        Me.mnuPN.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPN.Name = "mnuPN"
        Me.mnuPN.Size = New System.Drawing.Size(172, 22)
        Me.mnuPN.Text = "Part Num&ber"
        Me.mnuGraphic.Image = CType(resources.GetObject("mnuGraphic.Image"), System.Drawing.Image)
        Me.mnuGraphic.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuGraphic.Name = "mnuGraphic"
        Me.mnuGraphic.Size = New System.Drawing.Size(172, 22)
        Me.mnuGraphic.Tag = "Graph"
        Me.mnuGraphic.Text = "Show Image"
        Me.mnuStatusbar.Checked = True
        Me.mnuStatusbar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuStatusbar.Image = CType(resources.GetObject("mnuStatusbar.Image"), System.Drawing.Image)
        Me.mnuStatusbar.Name = "mnuStatusbar"
        Me.mnuStatusbar.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.mnuStatusbar.Size = New System.Drawing.Size(172, 22)
        Me.mnuStatusbar.Text = "Show Status Bar"
        Me.mnuOnTop.Image = CType(resources.GetObject("mnuOnTop.Image"), System.Drawing.Image)
        Me.mnuOnTop.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuOnTop.Name = "mnuOnTop"
        Me.mnuOnTop.ShortcutKeys = System.Windows.Forms.Keys.F6
        Me.mnuOnTop.Size = New System.Drawing.Size(172, 22)
        Me.mnuOnTop.Text = "Always on Top"
        Me.mnuPath.Image = CType(resources.GetObject("mnuPath.Image"), System.Drawing.Image)
        Me.mnuPath.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPath.Name = "mnuPath"
        Me.mnuPath.ShortcutKeys = System.Windows.Forms.Keys.F7
        Me.mnuPath.Size = New System.Drawing.Size(172, 22)
        Me.mnuPath.Text = "Project Path"
        Me.mnuShowTip.Image = CType(resources.GetObject("mnuShowTip.Image"), System.Drawing.Image)
        Me.mnuShowTip.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuShowTip.Name = "mnuShowTip"
        Me.mnuShowTip.ShortcutKeys = System.Windows.Forms.Keys.F8
        Me.mnuShowTip.Size = New System.Drawing.Size(172, 22)
        Me.mnuShowTip.Tag = "Tip"
        Me.mnuShowTip.Text = "Show Tip"
        Me.mnuOptions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSIFOptions, Me.mnuPanelOptions, Me.ToolStripSeparator4, Me.mnuRemoveTop, Me.mnuRemoveAll, Me.mnuClearAll, Me.ToolStripSeparator5, Me.mnuMatch, Me.mnuProperties})
        Me.mnuOptions.Name = "mnuOptions"
        Me.mnuOptions.Size = New System.Drawing.Size(56, 20)
        Me.mnuOptions.Text = "Options"
        Me.mnuSIFOptions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSIFTag3SideLevel, Me.mnuSIFTag3Color, Me.ToolStripSeparator17, Me.mnuSIFTAG2, Me.ToolStripSeparator6, Me.mnuSIFTag1})
        Me.mnuSIFOptions.Image = CType(resources.GetObject("mnuSIFOptions.Image"), System.Drawing.Image)
        Me.mnuSIFOptions.Name = "mnuSIFOptions"
        Me.mnuSIFOptions.Size = New System.Drawing.Size(246, 22)
        Me.mnuSIFOptions.Text = "&SIF Options"
        Me.mnuSIFTag3SideLevel.Name = "mnuSIFTag3SideLevel"
        Me.mnuSIFTag3SideLevel.Size = New System.Drawing.Size(228, 22)
        Me.mnuSIFTag3SideLevel.Text = "SIF Tag3 = Type + Side + Level"
        Me.mnuSIFTag3Color.Checked = True
        Me.mnuSIFTag3Color.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuSIFTag3Color.Name = "mnuSIFTag3Color"
        Me.mnuSIFTag3Color.Size = New System.Drawing.Size(228, 22)
        Me.mnuSIFTag3Color.Text = "SIF Tag3 = Color"
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(225, 6)
        Me.mnuSIFTAG2.Name = "mnuSIFTAG2"
        Me.mnuSIFTAG2.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.mnuSIFTAG2.Size = New System.Drawing.Size(228, 22)
        Me.mnuSIFTAG2.Text = "SIF Tag2"
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(225, 6)
        Me.mnuSIFTag1.Name = "mnuSIFTag1"
        Me.mnuSIFTag1.Size = New System.Drawing.Size(228, 22)
        Me.mnuSIFTag1.Text = "SIF Tag1"
        Me.mnuPanelOptions.Image = CType(resources.GetObject("mnuPanelOptions.Image"), System.Drawing.Image)
        Me.mnuPanelOptions.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPanelOptions.Name = "mnuPanelOptions"
        Me.mnuPanelOptions.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.mnuPanelOptions.Size = New System.Drawing.Size(246, 22)
        Me.mnuPanelOptions.Text = "&Panel Options"
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(243, 6)
        Me.mnuRemoveTop.Image = CType(resources.GetObject("mnuRemoveTop.Image"), System.Drawing.Image)
        Me.mnuRemoveTop.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuRemoveTop.Name = "mnuRemoveTop"
        Me.mnuRemoveTop.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.mnuRemoveTop.Size = New System.Drawing.Size(246, 22)
        Me.mnuRemoveTop.Text = "Remove Top Add-On Frame"
        Me.mnuRemoveAll.Image = CType(resources.GetObject("mnuRemoveAll.Image"), System.Drawing.Image)
        Me.mnuRemoveAll.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuRemoveAll.Name = "mnuRemoveAll"
        Me.mnuRemoveAll.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.mnuRemoveAll.Size = New System.Drawing.Size(246, 22)
        Me.mnuRemoveAll.Text = "Remove All Add-On Frame"
        Me.mnuClearAll.Image = CType(resources.GetObject("mnuClearAll.Image"), System.Drawing.Image)
        Me.mnuClearAll.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuClearAll.Name = "mnuClearAll"
        Me.mnuClearAll.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.mnuClearAll.Size = New System.Drawing.Size(246, 22)
        Me.mnuClearAll.Text = "Clear All Elements"
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(243, 6)
        Me.mnuMatch.Image = CType(resources.GetObject("mnuMatch.Image"), System.Drawing.Image)
        Me.mnuMatch.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuMatch.Name = "mnuMatch"
        Me.mnuMatch.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.mnuMatch.Size = New System.Drawing.Size(246, 22)
        Me.mnuMatch.Text = "Match Inside to Outside"
        Me.mnuProperties.Image = CType(resources.GetObject("mnuProperties.Image"), System.Drawing.Image)
        Me.mnuProperties.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuProperties.Name = "mnuProperties"
        Me.mnuProperties.Size = New System.Drawing.Size(246, 22)
        Me.mnuProperties.Text = "Properties"
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAbout})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(40, 20)
        Me.mnuHelp.Text = "&Help"
        Me.mnuAbout.Image = CType(resources.GetObject("mnuAbout.Image"), System.Drawing.Image)
        Me.mnuAbout.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuAbout.Name = "mnuAbout"
        Me.mnuAbout.Size = New System.Drawing.Size(164, 22)
        Me.mnuAbout.Text = "&About PanelBuilder"
        Me.mnuPopup_File.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuCOpen, Me.mnuSelectAll, Me.mnuCPreview, Me.mnuDelete, Me.ToolStripSeparator7, Me.mnuRefresh})
        Me.mnuPopup_File.Name = "mnuPopup_File"
        Me.mnuPopup_File.Size = New System.Drawing.Size(185, 120)
        Me.mnuCOpen.Image = CType(resources.GetObject("mnuCOpen.Image"), System.Drawing.Image)
        Me.mnuCOpen.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCOpen.Name = "mnuCOpen"
        Me.mnuCOpen.Size = New System.Drawing.Size(184, 22)
        Me.mnuCOpen.Text = "&Open"
        Me.mnuSelectAll.Image = CType(resources.GetObject("mnuSelectAll.Image"), System.Drawing.Image)
        Me.mnuSelectAll.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuSelectAll.Name = "mnuSelectAll"
        Me.mnuSelectAll.Size = New System.Drawing.Size(184, 22)
        Me.mnuSelectAll.Text = "Select All"
        Me.mnuCPreview.Image = CType(resources.GetObject("mnuCPreview.Image"), System.Drawing.Image)
        Me.mnuCPreview.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCPreview.Name = "mnuCPreview"
        Me.mnuCPreview.Size = New System.Drawing.Size(184, 22)
        Me.mnuCPreview.Text = " Preview Panel Type(s)"
        Me.mnuDelete.Image = CType(resources.GetObject("mnuDelete.Image"), System.Drawing.Image)
        Me.mnuDelete.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuDelete.Name = "mnuDelete"
        Me.mnuDelete.Size = New System.Drawing.Size(184, 22)
        Me.mnuDelete.Text = "Delete"
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(181, 6)
        Me.mnuRefresh.Image = CType(resources.GetObject("mnuRefresh.Image"), System.Drawing.Image)
        Me.mnuRefresh.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuRefresh.Name = "mnuRefresh"
        Me.mnuRefresh.Size = New System.Drawing.Size(184, 22)
        Me.mnuRefresh.Text = "Refresh"

        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(853, 548)
        Me.Controls.Add(Me.StatusBar)
        Me.Controls.Add(Me.MnuToolBar)
        Me.Controls.Add(Me.mnuMain)
        Me.Controls.Add(Me.pnlGroup)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frmPanelBuilder"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmPanelBuilder"
        Me.TopMost = True
        Me.pnlGroup.ResumeLayout(False)
        Me.fraPanelInfo.ResumeLayout(False)
        Me.fraPanelInfo.PerformLayout()
        Me.pnlTileProperty.ResumeLayout(False)
        Me.pnlTileProperty.PerformLayout()
        Me.fraSave.ResumeLayout(False)
        Me.fraSave.PerformLayout()
        Me.pnlDesign.ResumeLayout(False)
        Me.pnlType.ResumeLayout(False)
        Me.pnlTopTrim.ResumeLayout(False)
        Me.pnlTopTrim.PerformLayout()
        CType(Me.picTopTrimOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSideLabel.ResumeLayout(False)
        Me.pnlSideLabel.PerformLayout()
        Me.pnlLablel0.ResumeLayout(False)
        Me.pnlLablel0.PerformLayout()
        CType(Me.outsidePic_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLablel1.ResumeLayout(False)
        Me.pnlLablel1.PerformLayout()
        CType(Me.outsidePic_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OutsidePanel_0.ResumeLayout(False)
        Me.pnlLablel2.ResumeLayout(False)
        Me.pnlLablel2.PerformLayout()
        CType(Me.outsidePic_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLablel3.ResumeLayout(False)
        Me.pnlLablel3.PerformLayout()
        CType(Me.outsidePic_3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InsidePanel_2.ResumeLayout(False)
        Me.InsidePanel_0.ResumeLayout(False)
        Me.picHeightBox.ResumeLayout(False)
        Me.picHeightBox.PerformLayout()
        Me.Tab_Page5.ResumeLayout(False)
        Me.tbstandard.ResumeLayout(False)
        Me.tbstandard.PerformLayout()
        CType(Me.Ex_Standard4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Standard3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Standard0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Standard1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Standard2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelOptions1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbSemi_Seg.ResumeLayout(False)
        Me.tbSemi_Seg.PerformLayout()
        CType(Me.Paneloptions3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Semi_Segmented3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbSegmented.ResumeLayout(False)
        Me.tbSegmented.PerformLayout()
        CType(Me.Ex_Segmented4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Paneloptions0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Segmented2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Segmented3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Segmented0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Segmented1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbSegmentedrail.ResumeLayout(False)
        Me.tbSegmentedrail.PerformLayout()
        CType(Me.Paneloptions4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_SegmentedRail2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_SegmentedRail3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_SegmentedRail0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_SegmentedRail1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page8.ResumeLayout(False)
        Me.TabPage20.ResumeLayout(False)
        Me.TabPage20.PerformLayout()
        CType(Me.Ex_ArchGlazed24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_ArchGlazed15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_ArchGlazed30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage23.ResumeLayout(False)
        Me.TabPage23.PerformLayout()
        CType(Me.Ex_ArchGlazedSymmetric30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_ArchGlazedSymmetric24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_ArchGlazedSymmetric15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage27.ResumeLayout(False)
        Me.TabPage27.PerformLayout()
        CType(Me.Ex_ArchGlazedCorridor15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_ArchGlazedCorridor30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_ArchGlazedCorridor24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage35.ResumeLayout(False)
        Me.TabPage35.PerformLayout()
        CType(Me.Ex_DoubleArchGlazed24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_DoubleArchGlazed15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_DoubleArchGlazed30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage36.ResumeLayout(False)
        Me.TabPage36.PerformLayout()
        CType(Me.Ex_DoubleArchGlazedSymmetric15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_DoubleArchGlazedSymmetric24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_DoubleArchGlazedSymmetric30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage37.ResumeLayout(False)
        Me.TabPage37.PerformLayout()
        CType(Me.Ex_ArchDoubleGlazedCorridor24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_ArchDoubleGlazedCorridor15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_ArchDoubleGlazedCorridor30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page9.ResumeLayout(False)
        Me.TabPage25.ResumeLayout(False)
        Me.TabPage25.PerformLayout()
        CType(Me.Ex_Architectural2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Architectural1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Architectural5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Architectural11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Architectural10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Architectural8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Architectural6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Architectural3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Architectural0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage26.ResumeLayout(False)
        Me.TabPage26.PerformLayout()
        CType(Me.Ex_Architectural_corridor12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Architectural_corridor9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Architectural_corridor21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Architectural_corridor45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Architectural_corridor36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Architectural_corridor24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Architectural_corridor15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Architectural_corridor6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Architectural_corridor30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page11.ResumeLayout(False)
        Me.TabPage24.ResumeLayout(False)
        Me.TabPage24.PerformLayout()
        CType(Me.Ex_Glazed21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Glazed12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Glazed15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Glazed24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Glazed30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.Ex_GlazedSymmetric21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_GlazedSymmetric12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_GlazedSymmetric15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_GlazedSymmetric30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_GlazedSymmetric24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage13.ResumeLayout(False)
        Me.TabPage13.PerformLayout()
        CType(Me.Ex_GlazedCorridor21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_GlazedCorridor12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_GlazedCorridor15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_GlazedCorridor30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_GlazedCorridor24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage28.ResumeLayout(False)
        Me.TabPage28.PerformLayout()
        CType(Me.Ex_DoubleGlazed21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_DoubleGlazed12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_DoubleGlazed15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_DoubleGlazed24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_DoubleGlazed30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage29.ResumeLayout(False)
        Me.TabPage29.PerformLayout()
        CType(Me.Ex_DoubleGlazedSym21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_DoubleGlazedSym15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_DoubleGlazedSym12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_DoubleGlazedSym24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_DoubleGlazedSym30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage34.ResumeLayout(False)
        Me.TabPage34.PerformLayout()
        CType(Me.Ex_DoubleGlazedCorridor21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_DoubleGlazedCorridor12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_DoubleGlazedCorridor30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_DoubleGlazedCorridor24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_DoubleGlazedCorridor15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page15.ResumeLayout(False)
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage12.PerformLayout()
        CType(Me.Ex_Baseboard4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        CType(Me.Ex_Baseboard5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage19.ResumeLayout(False)
        Me.TabPage19.PerformLayout()
        CType(Me.Ex_Baseboard6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        CType(Me.Ex_Baseboard1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage22.ResumeLayout(False)
        Me.TabPage22.PerformLayout()
        CType(Me.Ex_Baseboard2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage38.ResumeLayout(False)
        Me.TabPage38.PerformLayout()
        CType(Me.Ex_Baseboard3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page6.ResumeLayout(False)
        Me.KPO.ResumeLayout(False)

    End Sub
End Class
