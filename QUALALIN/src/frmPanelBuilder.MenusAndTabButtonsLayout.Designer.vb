Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code"
    <System.Diagnostics.DebuggerStepThrough()> _
     Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.mnuOpen.Size = New System.Drawing.Size(206, 22)
        Me.mnuOpen.Text = "&Open"
        Me.mnuImport.Name = "mnuImport"
        Me.mnuImport.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys)
        Me.mnuImport.Size = New System.Drawing.Size(206, 22)
        Me.mnuImport.Tag = "Import"
        Me.mnuImport.Text = "Import"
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
        Me.mnuPrintPreview.Image = CType(resources.GetObject("mnuPrintPreview.Image"), System.Drawing.Image)
        Me.mnuPrintPreview.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPrintPreview.Name = "mnuPrintPreview"
        Me.mnuPrintPreview.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.mnuPrintPreview.Size = New System.Drawing.Size(206, 22)
        Me.mnuPrintPreview.Text = "Pre&view Panel Type"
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
        Me.mnuView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuPN, Me.ToolStripSeparator18, Me.mnuGraphic, Me.mnuStatusbar, Me.mnuOnTop, Me.mnuPath, Me.mnuShowTip})
        Me.mnuView.Name = "mnuView"
        Me.mnuView.ShortcutKeys = System.Windows.Forms.Keys.None
        Me.mnuView.Size = New System.Drawing.Size(41, 20)
        Me.mnuView.Text = "&View"
        Me.mnuPN.Image = CType(resources.GetObject("mnuPN.Image"), System.Drawing.Image)
        Me.mnuPN.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPN.Name = "mnuPN"
        Me.mnuPN.Size = New System.Drawing.Size(172, 22)
        Me.mnuPN.Text = "Part Num&ber"
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(169, 6)
        Me.mnuGraphic.Image = CType(resources.GetObject("mnuGraphic.Image"), System.Drawing.Image)
        Me.mnuGraphic.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuGraphic.Name = "mnuGraphic"
        Me.mnuGraphic.Size = New System.Drawing.Size(172, 22)
        Me.mnuGraphic.Tag = "Graph"
        Me.mnuGraphic.Text = "Graphic"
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
        Me.mnuShowTip.Text = "Tool Tip"
        Me.mnuOptions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSIFOptions, Me.mnuPanelOptions, Me.ToolStripSeparator4, Me.mnuRemoveTop, Me.mnuRemoveAll, Me.mnuClearAll, Me.ToolStripSeparator5, Me.mnuMatch, Me.mnuProperties})
        Me.mnuOptions.Name = "mnuOptions"
        Me.mnuOptions.Size = New System.Drawing.Size(56, 20)
        Me.mnuOptions.Text = "Options"
        Me.mnuSIFOptions.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSIFTag3SideLevel, Me.mnuSIFTag3Color, Me.ToolStripSeparator17, Me.mnuSIFTAG2, Me.ToolStripSeparator6, Me.mnuSIFTag1})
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
        Me.mnuRemoveAll.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.mnuRemoveAll.Size = New System.Drawing.Size(246, 22)
        Me.mnuRemoveAll.Text = "Remove All Add-On Frame"
        Me.mnuClearAll.Image = CType(resources.GetObject("mnuClearAll.Image"), System.Drawing.Image)
        Me.mnuClearAll.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuClearAll.Name = "mnuClearAll"
        Me.mnuClearAll.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.mnuClearAll.Size = New System.Drawing.Size(246, 22)
        Me.mnuClearAll.Text = "Clear All Fascias"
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
        Me.mnuPopupPanel.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuCPanel, Me.mnuCatalogView_Panel, Me.mnuCSpecial, Me.mnuCRemoveSpecial, Me.ToolStripSeparator10, Me.mnuCRemoveTop, Me.mnuCRemoveAll, Me.mnuCClearAll, Me.ToolStripSeparator8, Me.mnuCMatch, Me.ToolStripSeparator9, Me.mnuCProperties})
        Me.mnuPopupPanel.Name = "mnuPopupPanel"
        Me.mnuPopupPanel.Size = New System.Drawing.Size(229, 220)
        Me.mnuCPanel.Image = CType(resources.GetObject("mnuCPanel.Image"), System.Drawing.Image)
        Me.mnuCPanel.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCPanel.Name = "mnuCPanel"
        Me.mnuCPanel.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.mnuCPanel.Size = New System.Drawing.Size(228, 22)
        Me.mnuCPanel.Text = "Panel Options"
        Me.mnuCatalogView_Panel.Image = CType(resources.GetObject("mnuCatalogView_Panel.Image"), System.Drawing.Image)
        Me.mnuCatalogView_Panel.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCatalogView_Panel.Name = "mnuCatalogView_Panel"
        Me.mnuCatalogView_Panel.Size = New System.Drawing.Size(228, 22)
        Me.mnuCatalogView_Panel.Text = "Catalog View"
        Me.mnuCSpecial.Image = CType(resources.GetObject("mnuCSpecial.Image"), System.Drawing.Image)
        Me.mnuCSpecial.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCSpecial.Name = "mnuCSpecial"
        Me.mnuCSpecial.Size = New System.Drawing.Size(228, 22)
        Me.mnuCSpecial.Text = "Make Special"
        Me.mnuCRemoveSpecial.Image = CType(resources.GetObject("mnuCRemoveSpecial.Image"), System.Drawing.Image)
        Me.mnuCRemoveSpecial.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCRemoveSpecial.Name = "mnuCRemoveSpecial"
        Me.mnuCRemoveSpecial.Size = New System.Drawing.Size(228, 22)
        Me.mnuCRemoveSpecial.Text = "Remove Special"
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(225, 6)
        Me.mnuCRemoveTop.Image = CType(resources.GetObject("mnuCRemoveTop.Image"), System.Drawing.Image)
        Me.mnuCRemoveTop.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCRemoveTop.Name = "mnuCRemoveTop"
        Me.mnuCRemoveTop.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.mnuCRemoveTop.Size = New System.Drawing.Size(228, 22)
        Me.mnuCRemoveTop.Text = "Remove Top Add-On"
        Me.mnuCRemoveAll.Image = CType(resources.GetObject("mnuCRemoveAll.Image"), System.Drawing.Image)
        Me.mnuCRemoveAll.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCRemoveAll.Name = "mnuCRemoveAll"
        Me.mnuCRemoveAll.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.mnuCRemoveAll.Size = New System.Drawing.Size(228, 22)
        Me.mnuCRemoveAll.Text = "Remove All Add-On"
        Me.mnuCClearAll.Image = CType(resources.GetObject("mnuCClearAll.Image"), System.Drawing.Image)
        Me.mnuCClearAll.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCClearAll.Name = "mnuCClearAll"
        Me.mnuCClearAll.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.mnuCClearAll.Size = New System.Drawing.Size(228, 22)
        Me.mnuCClearAll.Text = "Clear All Fascias"
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(225, 6)
        Me.mnuCMatch.Image = CType(resources.GetObject("mnuCMatch.Image"), System.Drawing.Image)
        Me.mnuCMatch.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCMatch.Name = "mnuCMatch"
        Me.mnuCMatch.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.mnuCMatch.Size = New System.Drawing.Size(228, 22)
        Me.mnuCMatch.Text = "Match Inside to Outside"
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(225, 6)
        Me.mnuCProperties.Image = CType(resources.GetObject("mnuCProperties.Image"), System.Drawing.Image)
        Me.mnuCProperties.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCProperties.Name = "mnuCProperties"
        Me.mnuCProperties.Size = New System.Drawing.Size(228, 22)
        Me.mnuCProperties.Text = "Properties"
        Me.mnuPopupTile.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTileColor, Me.mnuCatalogView_Tile, Me.mnuMakeSpecials, Me.munRemoveSpecials, Me.mnuInsertTile, Me.mnuDeleteTile, Me.mnuInput, Me.mnuPowerCommOption, Me.mnuWhiteboardTrayOption, Me.ToolStripSeparator29, Me.mnuTileProperties})
        Me.mnuPopupTile.Name = "mnuPopupTile"
        Me.mnuPopupTile.Size = New System.Drawing.Size(186, 230)
        Me.mnuTileColor.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTileToDefault, Me.mnuDefaultToTile, Me.ToolStripSeparator28, Me.mnuEditColor})
        Me.mnuTileColor.Image = CType(resources.GetObject("mnuTileColor.Image"), System.Drawing.Image)
        Me.mnuTileColor.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTileColor.Name = "mnuTileColor"
        Me.mnuTileColor.Size = New System.Drawing.Size(185, 22)
        Me.mnuTileColor.Text = "Edit Color"
        Me.mnuTileToDefault.Image = CType(resources.GetObject("mnuTileToDefault.Image"), System.Drawing.Image)
        Me.mnuTileToDefault.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTileToDefault.Name = "mnuTileToDefault"
        Me.mnuTileToDefault.Size = New System.Drawing.Size(202, 22)
        Me.mnuTileToDefault.Text = "Set Fascia to Default Color"
        Me.mnuDefaultToTile.Image = CType(resources.GetObject("mnuDefaultToTile.Image"), System.Drawing.Image)
        Me.mnuDefaultToTile.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuDefaultToTile.Name = "mnuDefaultToTile"
        Me.mnuDefaultToTile.Size = New System.Drawing.Size(202, 22)
        Me.mnuDefaultToTile.Text = "Set Default to Fascia Color"
        Me.ToolStripSeparator28.Name = "ToolStripSeparator28"
        Me.ToolStripSeparator28.Size = New System.Drawing.Size(199, 6)
        Me.mnuEditColor.Image = CType(resources.GetObject("mnuEditColor.Image"), System.Drawing.Image)
        Me.mnuEditColor.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuEditColor.Name = "mnuEditColor"
        Me.mnuEditColor.Size = New System.Drawing.Size(202, 22)
        Me.mnuEditColor.Text = "Edit Color"
        Me.mnuCatalogView_Tile.Image = CType(resources.GetObject("mnuCatalogView_Tile.Image"), System.Drawing.Image)
        Me.mnuCatalogView_Tile.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCatalogView_Tile.Name = "mnuCatalogView_Tile"
        Me.mnuCatalogView_Tile.Size = New System.Drawing.Size(185, 22)
        Me.mnuCatalogView_Tile.Text = "Catalog View"
        Me.mnuMakeSpecials.Image = CType(resources.GetObject("mnuMakeSpecials.Image"), System.Drawing.Image)
        Me.mnuMakeSpecials.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuMakeSpecials.Name = "mnuMakeSpecials"
        Me.mnuMakeSpecials.Size = New System.Drawing.Size(185, 22)
        Me.mnuMakeSpecials.Text = "Make Special"
        Me.munRemoveSpecials.Image = CType(resources.GetObject("munRemoveSpecials.Image"), System.Drawing.Image)
        Me.munRemoveSpecials.ImageTransparentColor = System.Drawing.Color.White
        Me.munRemoveSpecials.Name = "munRemoveSpecials"
        Me.munRemoveSpecials.Size = New System.Drawing.Size(185, 22)
        Me.munRemoveSpecials.Text = "Remove Special"
        Me.mnuInsertTile.Image = CType(resources.GetObject("mnuInsertTile.Image"), System.Drawing.Image)
        Me.mnuInsertTile.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuInsertTile.Name = "mnuInsertTile"
        Me.mnuInsertTile.Size = New System.Drawing.Size(185, 22)
        Me.mnuInsertTile.Text = "Insert Fascia"
        Me.mnuDeleteTile.Image = CType(resources.GetObject("mnuDeleteTile.Image"), System.Drawing.Image)
        Me.mnuDeleteTile.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuDeleteTile.Name = "mnuDeleteTile"
        Me.mnuDeleteTile.Size = New System.Drawing.Size(185, 22)
        Me.mnuDeleteTile.Text = "Delete Fascia"
        Me.mnuInput.Name = "mnuInput"
        Me.mnuInput.Size = New System.Drawing.Size(185, 22)
        Me.mnuInput.Text = "Input Special Name"
        Me.mnuInput.Visible = False
        Me.mnuPowerCommOption.Name = "mnuPowerCommOption"
        Me.mnuPowerCommOption.Size = New System.Drawing.Size(185, 22)
        Me.mnuPowerCommOption.Text = "Power/Communications"
        Me.mnuPowerCommOption.Visible = False
        Me.mnuWhiteboardTrayOption.Name = "mnuWhiteboardTrayOption"
        Me.mnuWhiteboardTrayOption.Size = New System.Drawing.Size(185, 22)
        Me.mnuWhiteboardTrayOption.Text = "Whiteboard Tray"
        Me.mnuWhiteboardTrayOption.Visible = False
        Me.ToolStripSeparator29.Name = "ToolStripSeparator29"
        Me.ToolStripSeparator29.Size = New System.Drawing.Size(182, 6)
        Me.mnuTileProperties.Image = CType(resources.GetObject("mnuTileProperties.Image"), System.Drawing.Image)
        Me.mnuTileProperties.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTileProperties.Name = "mnuTileProperties"
        Me.mnuTileProperties.Size = New System.Drawing.Size(185, 22)
        Me.mnuTileProperties.Text = "Properties"
        Me.TabG_13.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_13.BackColor = System.Drawing.SystemColors.Control
        Me.TabG_13.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_13.FlatAppearance.BorderSize = 2
        Me.TabG_13.Image = CType(resources.GetObject("TabG_13.Image"), System.Drawing.Image)
        Me.TabG_13.Location = New System.Drawing.Point(622, 180)
        Me.TabG_13.Name = "TabG_13"
        Me.TabG_13.Size = New System.Drawing.Size(35, 65)
        Me.TabG_13.TabIndex = 92
        Me.TabG_13.Tag = "13"
        Me.ToolTip.SetToolTip(Me.TabG_13, "Elevated Full-Height Windows")
        Me.TabG_13.UseVisualStyleBackColor = False
        Me.TabG_13.Visible = False
        Me.TabG_12.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_12.BackgroundImage = CType(resources.GetObject("TabG_12.BackgroundImage"), System.Drawing.Image)
        Me.TabG_12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_12.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TabG_12.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_12.FlatAppearance.BorderSize = 2
        Me.TabG_12.Location = New System.Drawing.Point(586, 31)
        Me.TabG_12.Name = "TabG_12"
        Me.TabG_12.Size = New System.Drawing.Size(65, 30)
        Me.TabG_12.TabIndex = 81
        Me.TabG_12.Tag = "12"
        Me.ToolTip.SetToolTip(Me.TabG_12, "Base Feed Fascias")
        Me.TabG_12.UseVisualStyleBackColor = True
        Me.TabG_7.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_7.BackgroundImage = CType(resources.GetObject("TabG_7.BackgroundImage"), System.Drawing.Image)
        Me.TabG_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_7.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_7.FlatAppearance.BorderSize = 2
        Me.TabG_7.Location = New System.Drawing.Point(586, 1)
        Me.TabG_7.Name = "TabG_7"
        Me.TabG_7.Size = New System.Drawing.Size(65, 30)
        Me.TabG_7.TabIndex = 80
        Me.TabG_7.Tag = "7"
        Me.ToolTip.SetToolTip(Me.TabG_7, "Window Glazed Fasciass")
        Me.TabG_7.UseVisualStyleBackColor = True
        Me.TabG_4.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_4.BackgroundImage = CType(resources.GetObject("TabG_4.BackgroundImage"), System.Drawing.Image)
        Me.TabG_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_4.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_4.FlatAppearance.BorderSize = 2
        Me.TabG_4.Location = New System.Drawing.Point(326, 31)
        Me.TabG_4.Name = "TabG_4"
        Me.TabG_4.Size = New System.Drawing.Size(65, 30)
        Me.TabG_4.TabIndex = 71
        Me.TabG_4.Tag = "4"
        Me.ToolTip.SetToolTip(Me.TabG_4, "Fabric Power/Communications")
        Me.TabG_4.UseVisualStyleBackColor = True
        Me.TabG_2.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_2.BackgroundImage = CType(resources.GetObject("TabG_2.BackgroundImage"), System.Drawing.Image)
        Me.TabG_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_2.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_2.FlatAppearance.BorderSize = 2
        Me.TabG_2.Location = New System.Drawing.Point(521, 31)
        Me.TabG_2.Name = "TabG_2"
        Me.TabG_2.Size = New System.Drawing.Size(65, 30)
        Me.TabG_2.TabIndex = 79
        Me.TabG_2.Tag = "2"
        Me.ToolTip.SetToolTip(Me.TabG_2, "Accessory")
        Me.TabG_2.UseVisualStyleBackColor = True
        Me.TabG_1.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_1.BackgroundImage = CType(resources.GetObject("TabG_1.BackgroundImage"), System.Drawing.Image)
        Me.TabG_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_1.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_1.FlatAppearance.BorderSize = 2
        Me.TabG_1.Location = New System.Drawing.Point(326, 1)
        Me.TabG_1.Name = "TabG_1"
        Me.TabG_1.Size = New System.Drawing.Size(65, 30)
        Me.TabG_1.TabIndex = 66
        Me.TabG_1.Tag = "1"
        Me.ToolTip.SetToolTip(Me.TabG_1, "Fabric")
        Me.TabG_1.UseVisualStyleBackColor = True
        Me.TabG_5.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_5.BackgroundImage = CType(resources.GetObject("TabG_5.BackgroundImage"), System.Drawing.Image)
        Me.TabG_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_5.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_5.FlatAppearance.BorderSize = 2
        Me.TabG_5.Location = New System.Drawing.Point(456, 1)
        Me.TabG_5.Name = "TabG_5"
        Me.TabG_5.Size = New System.Drawing.Size(65, 30)
        Me.TabG_5.TabIndex = 78
        Me.TabG_5.Tag = "5"
        Me.ToolTip.SetToolTip(Me.TabG_5, "Metal Fascias")
        Me.TabG_5.UseVisualStyleBackColor = True
        Me.TabG_10.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_10.BackColor = System.Drawing.SystemColors.Control
        Me.TabG_10.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_10.FlatAppearance.BorderSize = 2
        Me.TabG_10.Image = CType(resources.GetObject("TabG_10.Image"), System.Drawing.Image)
        Me.TabG_10.Location = New System.Drawing.Point(622, 180)
        Me.TabG_10.Name = "TabG_10"
        Me.TabG_10.Size = New System.Drawing.Size(35, 65)
        Me.TabG_10.TabIndex = 74
        Me.TabG_10.Tag = "10"
        Me.ToolTip.SetToolTip(Me.TabG_10, "Add-On Windows")
        Me.TabG_10.UseVisualStyleBackColor = False
        Me.TabG_11.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_11.BackColor = System.Drawing.SystemColors.Control
        Me.TabG_11.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_11.FlatAppearance.BorderSize = 2
        Me.TabG_11.Image = CType(resources.GetObject("TabG_11.Image"), System.Drawing.Image)
        Me.TabG_11.Location = New System.Drawing.Point(620, 180)
        Me.TabG_11.Name = "TabG_11"
        Me.TabG_11.Size = New System.Drawing.Size(35, 65)
        Me.TabG_11.TabIndex = 73
        Me.TabG_11.Tag = "11"
        Me.ToolTip.SetToolTip(Me.TabG_11, "Flush Full-Height Windows")
        Me.TabG_11.UseVisualStyleBackColor = False
        Me.TabG_11.Visible = False
        Me.TabG_9.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_9.BackColor = System.Drawing.SystemColors.Control
        Me.TabG_9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabG_9.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_9.FlatAppearance.BorderSize = 2
        Me.TabG_9.Image = CType(resources.GetObject("TabG_9.Image"), System.Drawing.Image)
        Me.TabG_9.Location = New System.Drawing.Point(620, 85)
        Me.TabG_9.Name = "TabG_9"
        Me.TabG_9.Size = New System.Drawing.Size(35, 65)
        Me.TabG_9.TabIndex = 72
        Me.TabG_9.Tag = "9"
        Me.ToolTip.SetToolTip(Me.TabG_9, "Panel Walls")
        Me.TabG_9.UseVisualStyleBackColor = False
        Me.TabG_0.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_0.BackgroundImage = CType(resources.GetObject("TabG_0.BackgroundImage"), System.Drawing.Image)
        Me.TabG_0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_0.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_0.FlatAppearance.BorderSize = 2
        Me.TabG_0.Location = New System.Drawing.Point(391, 1)
        Me.TabG_0.Name = "TabG_0"
        Me.TabG_0.Size = New System.Drawing.Size(65, 30)
        Me.TabG_0.TabIndex = 70
        Me.TabG_0.Tag = "0"
        Me.ToolTip.SetToolTip(Me.TabG_0, "Solid Fascias")
        Me.TabG_0.UseVisualStyleBackColor = True
        Me.TabG_6.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_6.BackgroundImage = CType(resources.GetObject("TabG_6.BackgroundImage"), System.Drawing.Image)
        Me.TabG_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_6.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_6.FlatAppearance.BorderSize = 2
        Me.TabG_6.Location = New System.Drawing.Point(392, 31)
        Me.TabG_6.Name = "TabG_6"
        Me.TabG_6.Size = New System.Drawing.Size(65, 30)
        Me.TabG_6.TabIndex = 69
        Me.TabG_6.Tag = "6"
        Me.ToolTip.SetToolTip(Me.TabG_6, "Solid Power/Communications")
        Me.TabG_6.UseVisualStyleBackColor = True
        Me.TabG_8.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_8.BackgroundImage = CType(resources.GetObject("TabG_8.BackgroundImage"), System.Drawing.Image)
        Me.TabG_8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_8.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_8.FlatAppearance.BorderSize = 2
        Me.TabG_8.Location = New System.Drawing.Point(456, 31)
        Me.TabG_8.Name = "TabG_8"
        Me.TabG_8.Size = New System.Drawing.Size(65, 30)
        Me.TabG_8.TabIndex = 68
        Me.TabG_8.Tag = "8"
        Me.ToolTip.SetToolTip(Me.TabG_8, "Metal Power/Communications")
        Me.TabG_8.UseVisualStyleBackColor = True
        Me.TabG_3.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_3.BackgroundImage = CType(resources.GetObject("TabG_3.BackgroundImage"), System.Drawing.Image)
        Me.TabG_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_3.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_3.FlatAppearance.BorderSize = 2
        Me.TabG_3.Location = New System.Drawing.Point(521, 1)
        Me.TabG_3.Name = "TabG_3"
        Me.TabG_3.Size = New System.Drawing.Size(65, 30)
        Me.TabG_3.TabIndex = 67
        Me.TabG_3.Tag = "3"
        Me.ToolTip.SetToolTip(Me.TabG_3, "Whiteboard")
        Me.TabG_3.UseVisualStyleBackColor = True
        Me.pnlGroup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlGroup.Controls.Add(Me.TabG_13)
        Me.pnlGroup.Controls.Add(Me.TabG_12)
        Me.pnlGroup.Controls.Add(Me.TabG_7)
        Me.pnlGroup.Controls.Add(Me.TabG_4)
        Me.pnlGroup.Controls.Add(Me.TabG_2)
        Me.pnlGroup.Controls.Add(Me.TabG_1)
        Me.pnlGroup.Controls.Add(Me.TabG_5)
        Me.pnlGroup.Controls.Add(Me.TabG_10)
        Me.pnlGroup.Controls.Add(Me.TabG_11)
        Me.pnlGroup.Controls.Add(Me.TabG_9)
        Me.pnlGroup.Controls.Add(Me.TabG_0)
        Me.pnlGroup.Controls.Add(Me.TabG_6)
        Me.pnlGroup.Controls.Add(Me.TabG_8)
        Me.pnlGroup.Controls.Add(Me.TabG_3)
        Me.pnlGroup.Controls.Add(Me.fraSave)
        Me.pnlGroup.Controls.Add(Me.pnlDesign)
        Me.pnlGroup.Controls.Add(Me.Label1)
        Me.pnlGroup.Controls.Add(Me.fraPanelInfo)
        Me.pnlGroup.Controls.Add(Me.Tab_Page7)
        Me.pnlGroup.Controls.Add(Me.Tab_Page3)
        Me.pnlGroup.Controls.Add(Me.Tab_Page10)
        Me.pnlGroup.Controls.Add(Me.Tab_Page0)
        Me.pnlGroup.Controls.Add(Me.Tab_Page5)
        Me.pnlGroup.Controls.Add(Me.Tab_Page8)
        Me.pnlGroup.Controls.Add(Me.Tab_Page13)
        Me.pnlGroup.Controls.Add(Me.Tab_Page9)
        Me.pnlGroup.Controls.Add(Me.Tab_Page11)
        Me.pnlGroup.Controls.Add(Me.Tab_Page1)
        Me.pnlGroup.Controls.Add(Me.Tab_Page2)
        Me.pnlGroup.Controls.Add(Me.Ex_IntPowerComm)
        Me.pnlGroup.Controls.Add(Me.Tab_Page6)
        Me.pnlGroup.Controls.Add(Me.Tab_Page12)
        Me.pnlGroup.Location = New System.Drawing.Point(0, 54)
        Me.pnlGroup.Name = "pnlGroup"
        Me.pnlGroup.Size = New System.Drawing.Size(799, 439)
        Me.pnlGroup.TabIndex = 140
        Me.fraSave.Controls.Add(Me.txtPanelTypeDescription)
        Me.fraSave.Controls.Add(Me.Label64)
        Me.fraSave.Controls.Add(Me.lstTypesList)
        Me.fraSave.Controls.Add(Me.cboTypes)
        Me.fraSave.Controls.Add(Me.btnSaveType)
        Me.fraSave.Controls.Add(Me.Label127)
        Me.fraSave.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraSave.Location = New System.Drawing.Point(660, 0)
        Me.fraSave.Name = "fraSave"
        Me.fraSave.Size = New System.Drawing.Size(135, 200)
        Me.fraSave.TabIndex = 29
        Me.fraSave.TabStop = False
        Me.fraSave.Text = "Save Panel Type"
        Me.txtPanelTypeDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPanelTypeDescription.Location = New System.Drawing.Point(2, 64)
        Me.txtPanelTypeDescription.Name = "txtPanelTypeDescription"
        Me.txtPanelTypeDescription.Size = New System.Drawing.Size(130, 20)
        Me.txtPanelTypeDescription.TabIndex = 4
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(6, 13)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(90, 14)
        Me.Label64.TabIndex = 3
        Me.Label64.Text = "Panel Type Name"
        Me.lstTypesList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lstTypesList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstTypesList.ContextMenuStrip = Me.mnuPopup_File
        Me.lstTypesList.FormattingEnabled = True
        Me.lstTypesList.HorizontalScrollbar = True
        Me.lstTypesList.ItemHeight = 14
        Me.lstTypesList.Location = New System.Drawing.Point(2, 86)
        Me.lstTypesList.Name = "lstTypesList"
        Me.lstTypesList.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lstTypesList.Size = New System.Drawing.Size(130, 114)
        Me.lstTypesList.TabIndex = 2
        Me.lstTypesList.TabStop = False
        Me.cboTypes.FormattingEnabled = True
        Me.cboTypes.Location = New System.Drawing.Point(2, 27)
        Me.cboTypes.MaxLength = 20
        Me.cboTypes.Name = "cboTypes"
        Me.cboTypes.Size = New System.Drawing.Size(105, 22)
        Me.cboTypes.TabIndex = 1
        Me.cboTypes.TabStop = False
        Me.btnSaveType.AutoSize = True
        Me.btnSaveType.BackgroundImage = CType(resources.GetObject("btnSaveType.BackgroundImage"), System.Drawing.Image)
        Me.btnSaveType.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btnSaveType.FlatAppearance.BorderColor = System.Drawing.SystemColors.Control
        Me.btnSaveType.FlatAppearance.BorderSize = 0
        Me.btnSaveType.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btnSaveType.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Blue
        Me.btnSaveType.Location = New System.Drawing.Point(109, 26)
        Me.btnSaveType.Name = "btnSaveType"
        Me.btnSaveType.Size = New System.Drawing.Size(22, 22)
        Me.btnSaveType.TabIndex = 0
        Me.btnSaveType.TabStop = False
        Me.btnSaveType.UseVisualStyleBackColor = True
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(6, 50)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(117, 14)
        Me.Label127.TabIndex = 5
        Me.Label127.Text = "Panel Type Description"
        Me.pnlDesign.BackColor = System.Drawing.Color.White
        Me.pnlDesign.Controls.Add(Me.pnlType)
        Me.pnlDesign.Controls.Add(Me.picHeightBox)
        Me.pnlDesign.Location = New System.Drawing.Point(15, 18)
        Me.pnlDesign.Name = "pnlDesign"
        Me.pnlDesign.Size = New System.Drawing.Size(290, 398)
        Me.pnlDesign.TabIndex = 2
        Me.pnlType.BackColor = System.Drawing.Color.White
        Me.pnlType.Controls.Add(Me.outsidePic_0)
        Me.pnlType.Controls.Add(Me.OutsidePanel_1)
        Me.pnlType.Controls.Add(Me.OutsidePanel_raceway)
        Me.pnlType.Controls.Add(Me.InsidePanel_raceway)
        Me.pnlType.Controls.Add(Me.lblInside)
        Me.pnlType.Controls.Add(Me.InsidePanel_1)
        Me.pnlType.Controls.Add(Me.lblOutside)
        Me.pnlType.Controls.Add(Me.InsidePanel_0)
        Me.pnlType.Controls.Add(Me.OutsidePanel_0)
        Me.pnlType.Controls.Add(Me.lblPanelOut0)
        Me.pnlType.Controls.Add(Me.lblTopTrimText)
        Me.pnlType.Controls.Add(Me.lblToptrim)
        Me.pnlType.Controls.Add(Me.picTopTrimOption)
        Me.pnlType.Location = New System.Drawing.Point(35, 65)
        Me.pnlType.Name = "pnlType"
        Me.pnlType.Size = New System.Drawing.Size(245, 325)
        Me.pnlType.TabIndex = 183
        Me.pnlType.Visible = False
        Me.outsidePic_0.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.outsidePic_0.BackColor = System.Drawing.Color.Transparent
        Me.outsidePic_0.ContextMenuStrip = Me.mnuPopupPanel
        Me.outsidePic_0.Location = New System.Drawing.Point(175, 313)
        Me.outsidePic_0.Name = "outsidePic_0"
        Me.outsidePic_0.Size = New System.Drawing.Size(11, 11)
        Me.outsidePic_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.outsidePic_0.TabIndex = 183
        Me.outsidePic_0.TabStop = False
        Me.outsidePic_0.Tag = "0"
        Me.OutsidePanel_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OutsidePanel_1.BackColor = System.Drawing.Color.White
        Me.OutsidePanel_1.BackgroundImage = CType(resources.GetObject("OutsidePanel_1.BackgroundImage"), System.Drawing.Image)
        Me.OutsidePanel_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.OutsidePanel_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OutsidePanel_1.ContextMenuStrip = Me.mnuPopupPanel
        Me.OutsidePanel_1.Controls.Add(Me.outsidePic_1)
        Me.OutsidePanel_1.Controls.Add(Me.lblPanelOut1)
        Me.OutsidePanel_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.OutsidePanel_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutsidePanel_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.OutsidePanel_1.Location = New System.Drawing.Point(1, 14)
        Me.OutsidePanel_1.Name = "OutsidePanel_1"
        Me.OutsidePanel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OutsidePanel_1.Size = New System.Drawing.Size(118, 45)
        Me.OutsidePanel_1.TabIndex = 168
        Me.OutsidePanel_1.Tag = "1"
        Me.OutsidePanel_1.Visible = False
        Me.outsidePic_1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.outsidePic_1.BackColor = System.Drawing.Color.Transparent
        Me.outsidePic_1.Location = New System.Drawing.Point(92, 16)
        Me.outsidePic_1.Name = "outsidePic_1"
        Me.outsidePic_1.Size = New System.Drawing.Size(11, 11)
        Me.outsidePic_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.outsidePic_1.TabIndex = 181
        Me.outsidePic_1.TabStop = False
        Me.outsidePic_1.Tag = "1"
        Me.lblPanelOut1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPanelOut1.BackColor = System.Drawing.Color.Transparent
        Me.lblPanelOut1.ForeColor = System.Drawing.Color.DarkGray
        Me.lblPanelOut1.Location = New System.Drawing.Point(3, 4)
        Me.lblPanelOut1.Name = "lblPanelOut1"
        Me.lblPanelOut1.Size = New System.Drawing.Size(109, 39)
        Me.lblPanelOut1.TabIndex = 177
        Me.lblPanelOut1.Tag = "1"
        Me.lblPanelOut1.Text = "Add - On"
        Me.lblPanelOut1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OutsidePanel_raceway.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OutsidePanel_raceway.BackColor = System.Drawing.Color.White
        Me.OutsidePanel_raceway.BackgroundImage = CType(resources.GetObject("OutsidePanel_raceway.BackgroundImage"), System.Drawing.Image)
        Me.OutsidePanel_raceway.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.OutsidePanel_raceway.Cursor = System.Windows.Forms.Cursors.Default
        Me.OutsidePanel_raceway.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutsidePanel_raceway.ForeColor = System.Drawing.SystemColors.WindowText
        Me.OutsidePanel_raceway.Location = New System.Drawing.Point(1, 290)
        Me.OutsidePanel_raceway.Name = "OutsidePanel_raceway"
        Me.OutsidePanel_raceway.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OutsidePanel_raceway.Size = New System.Drawing.Size(118, 18)
        Me.OutsidePanel_raceway.TabIndex = 149
        Me.OutsidePanel_raceway.Tag = "0"
        Me.InsidePanel_raceway.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InsidePanel_raceway.BackColor = System.Drawing.Color.White
        Me.InsidePanel_raceway.BackgroundImage = CType(resources.GetObject("InsidePanel_raceway.BackgroundImage"), System.Drawing.Image)
        Me.InsidePanel_raceway.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InsidePanel_raceway.Cursor = System.Windows.Forms.Cursors.Default
        Me.InsidePanel_raceway.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsidePanel_raceway.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InsidePanel_raceway.Location = New System.Drawing.Point(125, 290)
        Me.InsidePanel_raceway.Name = "InsidePanel_raceway"
        Me.InsidePanel_raceway.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InsidePanel_raceway.Size = New System.Drawing.Size(118, 18)
        Me.InsidePanel_raceway.TabIndex = 148
        Me.InsidePanel_raceway.Tag = "0"
        Me.lblInside.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblInside.AutoSize = True
        Me.lblInside.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInside.ForeColor = System.Drawing.Color.Black
        Me.lblInside.Location = New System.Drawing.Point(198, 310)
        Me.lblInside.Name = "lblInside"
        Me.lblInside.Size = New System.Drawing.Size(35, 14)
        Me.lblInside.TabIndex = 8
        Me.lblInside.Text = "Inside"
        Me.InsidePanel_1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.InsidePanel_1.BackColor = System.Drawing.Color.White
        Me.InsidePanel_1.BackgroundImage = CType(resources.GetObject("InsidePanel_1.BackgroundImage"), System.Drawing.Image)
        Me.InsidePanel_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.InsidePanel_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InsidePanel_1.ContextMenuStrip = Me.mnuPopupPanel
        Me.InsidePanel_1.Cursor = System.Windows.Forms.Cursors.Default
        Me.InsidePanel_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InsidePanel_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.InsidePanel_1.Location = New System.Drawing.Point(125, 17)
        Me.InsidePanel_1.Name = "InsidePanel_1"
        Me.InsidePanel_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.InsidePanel_1.Size = New System.Drawing.Size(118, 45)
        Me.InsidePanel_1.TabIndex = 156
        Me.InsidePanel_1.Tag = "1"
        Me.InsidePanel_1.Visible = False
        Me.lblOutside.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOutside.AutoSize = True
        Me.lblOutside.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutside.ForeColor = System.Drawing.Color.Black
        Me.lblOutside.Location = New System.Drawing.Point(15, 310)
        Me.lblOutside.Name = "lblOutside"
        Me.lblOutside.Size = New System.Drawing.Size(44, 14)
        Me.lblOutside.TabIndex = 7
        Me.lblOutside.Tag = "0"
        Me.lblOutside.Text = "Outside"
    End Sub
#End Region
End Class
