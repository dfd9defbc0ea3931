Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        '
        'btExit
        '
        Me.btExit.Size = New System.Drawing.Size(23, 22)
        Me.btExit.Tag = "Exit"
        Me.btExit.ToolTipText = "Exit"
        '
        'mnuMain
        '
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuView, Me.mnuOptions, Me.mnuHelp})
        Me.mnuMain.Location = New System.Drawing.Point(0, 0)
        Me.mnuMain.Name = "mnuMain"
        Me.mnuMain.Size = New System.Drawing.Size(858, 24)
        Me.mnuMain.TabIndex = 168
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuNew, Me.mnuOpen, Me.mnuImport, Me.ToolStripSeparator18, Me.mnuSave, Me.mnuSaveAs, Me.ToolStripSeparator1, Me.mnuPreviewPanelType, Me.mnuPrint, Me.ToolStripSeparator2, Me.mnuClose})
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
        Me.mnuImport.Text = "Import"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(203, 6)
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
        'mnuPreviewPanelType
        '
        Me.mnuPreviewPanelType.Image = CType(resources.GetObject("mnuPreviewPanelType.Image"), System.Drawing.Image)
        Me.mnuPreviewPanelType.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuPreviewPanelType.Name = "mnuPreviewPanelType"
        Me.mnuPreviewPanelType.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.mnuPreviewPanelType.Size = New System.Drawing.Size(206, 22)
        Me.mnuPreviewPanelType.Text = "Pre&view Panel Type"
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
        'mnuView
        '
        Me.mnuView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuPN, Me.mnuGraphic, Me.mnuStatusbar, Me.mnuOnTop, Me.mnuPath, Me.mnuShowTip})
        Me.mnuView.Name = "mnuView"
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
        'mnuGraphic
        '
        Me.mnuGraphic.Image = CType(resources.GetObject("mnuGraphic.Image"), System.Drawing.Image)
        Me.mnuGraphic.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuGraphic.Name = "mnuGraphic"
        Me.mnuGraphic.Size = New System.Drawing.Size(172, 22)
        Me.mnuGraphic.Tag = "Graph"
        Me.mnuGraphic.Text = "Show Image"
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
        Me.mnuShowTip.Text = "Show Tip"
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
        Me.mnuRemoveAll.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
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
        'mnuPopupPanel
        '
        Me.mnuPopupPanel.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuCPanel, Me.mnuCatalogView_Panel, Me.ToolStripSeparator10, Me.mnuCRemoveTop, Me.mnuCRemoveAll, Me.mnuCClearAllElements, Me.mnuCClearAll, Me.ToolStripSeparator8, Me.mnuCMatch, Me.ToolStripSeparator9, Me.mnuCProperties})
        Me.mnuPopupPanel.Name = "mnuPopupPanel"
        Me.mnuPopupPanel.Size = New System.Drawing.Size(189, 198)
        '
        'mnuCPanel
        '
        Me.mnuCPanel.Image = CType(resources.GetObject("mnuCPanel.Image"), System.Drawing.Image)
        Me.mnuCPanel.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCPanel.Name = "mnuCPanel"
        Me.mnuCPanel.Size = New System.Drawing.Size(188, 22)
        Me.mnuCPanel.Text = "Panel Options"
        '
        'mnuCatalogView_Panel
        '
        Me.mnuCatalogView_Panel.Image = CType(resources.GetObject("mnuCatalogView_Panel.Image"), System.Drawing.Image)
        Me.mnuCatalogView_Panel.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCatalogView_Panel.Name = "mnuCatalogView_Panel"
        Me.mnuCatalogView_Panel.Size = New System.Drawing.Size(188, 22)
        Me.mnuCatalogView_Panel.Text = "Catalog View"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(185, 6)
        '
        'mnuCRemoveTop
        '
        Me.mnuCRemoveTop.Image = CType(resources.GetObject("mnuCRemoveTop.Image"), System.Drawing.Image)
        Me.mnuCRemoveTop.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCRemoveTop.Name = "mnuCRemoveTop"
        Me.mnuCRemoveTop.Size = New System.Drawing.Size(188, 22)
        Me.mnuCRemoveTop.Text = "Remove Top Add-On"
        '
        'mnuCRemoveAll
        '
        Me.mnuCRemoveAll.Image = CType(resources.GetObject("mnuCRemoveAll.Image"), System.Drawing.Image)
        Me.mnuCRemoveAll.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCRemoveAll.Name = "mnuCRemoveAll"
        Me.mnuCRemoveAll.Size = New System.Drawing.Size(188, 22)
        Me.mnuCRemoveAll.Text = "Remove All Add-On"
        '
        'mnuCClearAllElements
        '
        Me.mnuCClearAllElements.Image = CType(resources.GetObject("mnuCClearAllElements.Image"), System.Drawing.Image)
        Me.mnuCClearAllElements.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCClearAllElements.Name = "mnuCClearAllElements"
        Me.mnuCClearAllElements.Size = New System.Drawing.Size(188, 22)
        Me.mnuCClearAllElements.Text = "Delete All Elements"
        '
        'mnuCClearAll
        '
        Me.mnuCClearAll.Image = CType(resources.GetObject("mnuCClearAll.Image"), System.Drawing.Image)
        Me.mnuCClearAll.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCClearAll.Name = "mnuCClearAll"
        Me.mnuCClearAll.Size = New System.Drawing.Size(188, 22)
        Me.mnuCClearAll.Text = "Clear All"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(185, 6)
        '
        'mnuCMatch
        '
        Me.mnuCMatch.Image = CType(resources.GetObject("mnuCMatch.Image"), System.Drawing.Image)
        Me.mnuCMatch.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCMatch.Name = "mnuCMatch"
        Me.mnuCMatch.Size = New System.Drawing.Size(188, 22)
        Me.mnuCMatch.Text = "Match Inside to Outside"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(185, 6)
        '
        'mnuCProperties
        '
        Me.mnuCProperties.Image = CType(resources.GetObject("mnuCProperties.Image"), System.Drawing.Image)
        Me.mnuCProperties.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCProperties.Name = "mnuCProperties"
        Me.mnuCProperties.Size = New System.Drawing.Size(188, 22)
        Me.mnuCProperties.Text = "Properties"
        '
        'ToolTip
        '
        Me.ToolTip.AutoPopDelay = 5000
        Me.ToolTip.InitialDelay = 500
        Me.ToolTip.ReshowDelay = 100
        '
        'TabG_9
        '
        Me.TabG_9.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_9.BackgroundImage = CType(resources.GetObject("TabG_9.BackgroundImage"), System.Drawing.Image)
        Me.TabG_9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_9.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabG_9.FlatAppearance.BorderSize = 2
        Me.TabG_9.Location = New System.Drawing.Point(376, 30)
        Me.TabG_9.Name = "TabG_9"
        Me.TabG_9.Size = New System.Drawing.Size(66, 30)
        Me.TabG_9.TabIndex = 42
        Me.TabG_9.Tag = "9"
        Me.ToolTip.SetToolTip(Me.TabG_9, "Architectural Elements (KER, KERC)")
        Me.TabG_9.UseVisualStyleBackColor = True
        '
        'TabG_4
        '
        Me.TabG_4.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_4.BackgroundImage = CType(resources.GetObject("TabG_4.BackgroundImage"), System.Drawing.Image)
        Me.TabG_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_4.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabG_4.FlatAppearance.BorderSize = 2
        Me.TabG_4.Location = New System.Drawing.Point(640, 0)
        Me.TabG_4.Name = "TabG_4"
        Me.TabG_4.Size = New System.Drawing.Size(66, 30)
        Me.TabG_4.TabIndex = 61
        Me.TabG_4.Tag = "4"
        Me.ToolTip.SetToolTip(Me.TabG_4, "Wood Elements (KEWD, KEWDC)")
        Me.TabG_4.UseVisualStyleBackColor = True
        '
        'TabG_11
        '
        Me.TabG_11.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_11.BackgroundImage = CType(resources.GetObject("TabG_11.BackgroundImage"), System.Drawing.Image)
        Me.TabG_11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_11.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabG_11.FlatAppearance.BorderSize = 2
        Me.TabG_11.Location = New System.Drawing.Point(574, 30)
        Me.TabG_11.Name = "TabG_11"
        Me.TabG_11.Size = New System.Drawing.Size(66, 30)
        Me.TabG_11.TabIndex = 45
        Me.TabG_11.Tag = "11"
        Me.ToolTip.SetToolTip(Me.TabG_11, "Single Glazed Elements (KETS, KETW, KETCW)")
        Me.TabG_11.UseVisualStyleBackColor = True
        '
        'TabG_2
        '
        Me.TabG_2.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_2.BackgroundImage = CType(resources.GetObject("TabG_2.BackgroundImage"), System.Drawing.Image)
        Me.TabG_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabG_2.FlatAppearance.BorderSize = 2
        Me.TabG_2.Location = New System.Drawing.Point(574, 0)
        Me.TabG_2.Name = "TabG_2"
        Me.TabG_2.Size = New System.Drawing.Size(66, 30)
        Me.TabG_2.TabIndex = 44
        Me.TabG_2.Tag = "2"
        Me.ToolTip.SetToolTip(Me.TabG_2, "Accessory  Element (KEL)")
        Me.TabG_2.UseVisualStyleBackColor = True
        '
        'TabG_1
        '
        Me.TabG_1.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_1.BackgroundImage = CType(resources.GetObject("TabG_1.BackgroundImage"), System.Drawing.Image)
        Me.TabG_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabG_1.FlatAppearance.BorderSize = 2
        Me.TabG_1.Location = New System.Drawing.Point(376, 0)
        Me.TabG_1.Name = "TabG_1"
        Me.TabG_1.Size = New System.Drawing.Size(66, 30)
        Me.TabG_1.TabIndex = 3
        Me.TabG_1.Tag = "1"
        Me.ToolTip.SetToolTip(Me.TabG_1, "Acoustic Elements (KES, KESC)")
        Me.TabG_1.UseVisualStyleBackColor = True
        '
        'TabG_6
        '
        Me.TabG_6.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_6.BackColor = System.Drawing.SystemColors.Control
        Me.TabG_6.BackgroundImage = CType(resources.GetObject("TabG_6.BackgroundImage"), System.Drawing.Image)
        Me.TabG_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_6.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabG_6.FlatAppearance.BorderSize = 2
        Me.TabG_6.Location = New System.Drawing.Point(671, 219)
        Me.TabG_6.Name = "TabG_6"
        Me.TabG_6.Size = New System.Drawing.Size(35, 72)
        Me.TabG_6.TabIndex = 31
        Me.TabG_6.Tag = "6"
        Me.ToolTip.SetToolTip(Me.TabG_6, "Panel Add-On (KPOW, KPOF, KPOBW, KPOBF)")
        Me.TabG_6.UseVisualStyleBackColor = False
        '
        'TabG_5
        '
        Me.TabG_5.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_5.BackColor = System.Drawing.SystemColors.Control
        Me.TabG_5.BackgroundImage = CType(resources.GetObject("TabG_5.BackgroundImage"), System.Drawing.Image)
        Me.TabG_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_5.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabG_5.FlatAppearance.BorderSize = 2
        Me.TabG_5.Location = New System.Drawing.Point(671, 80)
        Me.TabG_5.Name = "TabG_5"
        Me.TabG_5.Size = New System.Drawing.Size(35, 72)
        Me.TabG_5.TabIndex = 14
        Me.TabG_5.Tag = "5"
        Me.ToolTip.SetToolTip(Me.TabG_5, "Panel Frames (KP_T, KP_S, KP_C, KP_L)")
        Me.TabG_5.UseVisualStyleBackColor = False
        '
        'TabG_13
        '
        Me.TabG_13.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_13.BackgroundImage = CType(resources.GetObject("TabG_13.BackgroundImage"), System.Drawing.Image)
        Me.TabG_13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_13.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabG_13.FlatAppearance.BorderSize = 2
        Me.TabG_13.Location = New System.Drawing.Point(640, 30)
        Me.TabG_13.Name = "TabG_13"
        Me.TabG_13.Size = New System.Drawing.Size(66, 30)
        Me.TabG_13.TabIndex = 11
        Me.TabG_13.Tag = "13"
        Me.ToolTip.SetToolTip(Me.TabG_13, "Double Glazed Elements( KETDS, KETDW, KETDCW)")
        Me.TabG_13.UseVisualStyleBackColor = True
        '
        'TabG_10
        '
        Me.TabG_10.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_10.BackgroundImage = CType(resources.GetObject("TabG_10.BackgroundImage"), System.Drawing.Image)
        Me.TabG_10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_10.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabG_10.FlatAppearance.BorderSize = 2
        Me.TabG_10.Location = New System.Drawing.Point(442, 0)
        Me.TabG_10.Name = "TabG_10"
        Me.TabG_10.Size = New System.Drawing.Size(66, 30)
        Me.TabG_10.TabIndex = 10
        Me.TabG_10.Tag = "10"
        Me.ToolTip.SetToolTip(Me.TabG_10, "Fabric Elements (KEN, KENC)")
        Me.TabG_10.UseVisualStyleBackColor = True
        '
        'TabG_8
        '
        Me.TabG_8.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_8.BackgroundImage = CType(resources.GetObject("TabG_8.BackgroundImage"), System.Drawing.Image)
        Me.TabG_8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_8.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabG_8.FlatAppearance.BorderSize = 2
        Me.TabG_8.Location = New System.Drawing.Point(442, 30)
        Me.TabG_8.Name = "TabG_8"
        Me.TabG_8.Size = New System.Drawing.Size(66, 30)
        Me.TabG_8.TabIndex = 5
        Me.TabG_8.Tag = "8"
        Me.ToolTip.SetToolTip(Me.TabG_8, "Architechural Glazed Elements (KEGS, KEGW, KEGCW, KEGDW, KEGDCW)")
        Me.TabG_8.UseVisualStyleBackColor = True
        '
        'TabG_3
        '
        Me.TabG_3.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_3.BackgroundImage = CType(resources.GetObject("TabG_3.BackgroundImage"), System.Drawing.Image)
        Me.TabG_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabG_3.FlatAppearance.BorderSize = 2
        Me.TabG_3.Location = New System.Drawing.Point(508, 0)
        Me.TabG_3.Name = "TabG_3"
        Me.TabG_3.Size = New System.Drawing.Size(66, 30)
        Me.TabG_3.TabIndex = 4
        Me.TabG_3.Tag = "3"
        Me.ToolTip.SetToolTip(Me.TabG_3, "Whiteboard Elements (KEWNT, KEWNN)")
        Me.TabG_3.UseVisualStyleBackColor = True
        '
        'lblNumberOfAddOn
        '
        Me.lblNumberOfAddOn.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblNumberOfAddOn.AutoSize = True
        Me.lblNumberOfAddOn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumberOfAddOn.ForeColor = System.Drawing.Color.DeepSkyBlue
        Me.lblNumberOfAddOn.Location = New System.Drawing.Point(327, 8)
        Me.lblNumberOfAddOn.Name = "lblNumberOfAddOn"
        Me.lblNumberOfAddOn.Size = New System.Drawing.Size(21, 14)
        Me.lblNumberOfAddOn.TabIndex = 30
        Me.lblNumberOfAddOn.Text = "(0)"
        Me.ToolTip.SetToolTip(Me.lblNumberOfAddOn, "Number of Addon")
        '
        'TabG_12
        '
        Me.TabG_12.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_12.BackgroundImage = CType(resources.GetObject("TabG_12.BackgroundImage"), System.Drawing.Image)
        Me.TabG_12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_12.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TabG_12.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TabG_12.FlatAppearance.BorderSize = 2
        Me.TabG_12.Location = New System.Drawing.Point(508, 30)
        Me.TabG_12.Name = "TabG_12"
        Me.TabG_12.Size = New System.Drawing.Size(66, 30)
        Me.TabG_12.TabIndex = 46
        Me.TabG_12.Tag = "12"
        Me.ToolTip.SetToolTip(Me.TabG_12, "Architechural Glazed Elements (KEGS, KEGW, KEGCW, KEGDW, KEGDCW)")
        Me.TabG_12.UseVisualStyleBackColor = True
        '
        'KPO
        '
        Me.KPO.AutoScroll = True
        Me.KPO.BackColor = System.Drawing.Color.White
        Me.KPO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KPO.Controls.Add(Me.Label278)
        Me.KPO.Controls.Add(Me.pnlAddOn)
        Me.KPO.Location = New System.Drawing.Point(4, 22)
        Me.KPO.Name = "KPO"
        Me.KPO.Padding = New System.Windows.Forms.Padding(3)
        Me.KPO.Size = New System.Drawing.Size(285, 349)
        Me.KPO.TabIndex = 0
        Me.KPO.Text = "MKPOW, MKPOF"
        Me.ToolTip.SetToolTip(Me.KPO, "Panel Add-On")
        '
        'Label278
        '
        Me.Label278.AutoSize = True
        Me.Label278.Location = New System.Drawing.Point(105, 7)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(73, 13)
        Me.Label278.TabIndex = 35
        Me.Label278.Text = "Panel Add-On"
        '
        'pnlAddOn
        '
        Me.pnlAddOn.BackColor = System.Drawing.Color.Transparent
        Me.pnlAddOn.Controls.Add(Me.Label250)
        Me.pnlAddOn.Controls.Add(Me.lblAddOnNumber4)
        Me.pnlAddOn.Controls.Add(Me.Ex_AddFrame_4)
        Me.pnlAddOn.Controls.Add(Me.Label10)
        Me.pnlAddOn.Controls.Add(Me.Label6)
        Me.pnlAddOn.Controls.Add(Me.Label5)
        Me.pnlAddOn.Controls.Add(Me.lblAddOnNumber3)
        Me.pnlAddOn.Controls.Add(Me.lblAddOnNumber5)
        Me.pnlAddOn.Controls.Add(Me.Ex_AddFrame_5)
        Me.pnlAddOn.Controls.Add(Me.Ex_AddFrame_1)
        Me.pnlAddOn.Controls.Add(Me.Ex_AddFrame_0)
        Me.pnlAddOn.Controls.Add(Me.Label139)
        Me.pnlAddOn.Controls.Add(Me.Label140)
        Me.pnlAddOn.Controls.Add(Me.Label137)
        Me.pnlAddOn.Controls.Add(Me.Label138)
        Me.pnlAddOn.Controls.Add(Me.Label134)
        Me.pnlAddOn.Controls.Add(Me.Label133)
        Me.pnlAddOn.Controls.Add(Me.lblAddOnNumber1)
        Me.pnlAddOn.Controls.Add(Me.lblAddOnNumber0)
        Me.pnlAddOn.Controls.Add(Me.Label132)
        Me.pnlAddOn.Controls.Add(Me.Ex_AddFrame_2)
        Me.pnlAddOn.Controls.Add(Me.lblAddOnNumber2)
        Me.pnlAddOn.Controls.Add(Me.Ex_AddFrame_3)
        Me.pnlAddOn.Location = New System.Drawing.Point(6, 40)
        Me.pnlAddOn.Name = "pnlAddOn"
        Me.pnlAddOn.Size = New System.Drawing.Size(270, 291)
        Me.pnlAddOn.TabIndex = 49
        '
        'Label250
        '
        Me.Label250.AutoSize = True
        Me.Label250.Location = New System.Drawing.Point(19, 12)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(38, 13)
        Me.Label250.TabIndex = 34
        Me.Label250.Text = "Height"
        '
        'lblAddOnNumber4
        '
        Me.lblAddOnNumber4.AutoSize = True
        Me.lblAddOnNumber4.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber4.Location = New System.Drawing.Point(112, 135)
        Me.lblAddOnNumber4.Name = "lblAddOnNumber4"
        Me.lblAddOnNumber4.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber4.TabIndex = 33
        Me.lblAddOnNumber4.Tag = "0"
        Me.lblAddOnNumber4.Text = "0"
        '
        'Ex_AddFrame_4
        '
        Me.Ex_AddFrame_4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_AddFrame_4.Location = New System.Drawing.Point(90, 150)
        Me.Ex_AddFrame_4.Name = "Ex_AddFrame_4"
        Me.Ex_AddFrame_4.Size = New System.Drawing.Size(56, 36)
        Me.Ex_AddFrame_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_AddFrame_4.TabIndex = 32
        Me.Ex_AddFrame_4.TabStop = False
        Me.Ex_AddFrame_4.Tag = "4"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(184, 12)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 35)
        Me.Label10.TabIndex = 31
        Me.Label10.Text = "Non-Symmetric     (MKPOF)"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(89, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 35)
        Me.Label6.TabIndex = 30
        Me.Label6.Text = "Symmetric  (MKPOW)"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(15, 229)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(47, 13)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "76cm  H"
        '
        'lblAddOnNumber3
        '
        Me.lblAddOnNumber3.AutoSize = True
        Me.lblAddOnNumber3.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber3.Location = New System.Drawing.Point(112, 66)
        Me.lblAddOnNumber3.Name = "lblAddOnNumber3"
        Me.lblAddOnNumber3.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber3.TabIndex = 28
        Me.lblAddOnNumber3.Tag = "0"
        Me.lblAddOnNumber3.Text = "0"
        '
        'lblAddOnNumber5
        '
        Me.lblAddOnNumber5.AutoSize = True
        Me.lblAddOnNumber5.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber5.Location = New System.Drawing.Point(112, 211)
        Me.lblAddOnNumber5.Name = "lblAddOnNumber5"
        Me.lblAddOnNumber5.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber5.TabIndex = 27
        Me.lblAddOnNumber5.Tag = "3"
        Me.lblAddOnNumber5.Text = "0"
        '
        'Ex_AddFrame_5
        '
        Me.Ex_AddFrame_5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_AddFrame_5.Location = New System.Drawing.Point(90, 229)
        Me.Ex_AddFrame_5.Name = "Ex_AddFrame_5"
        Me.Ex_AddFrame_5.Size = New System.Drawing.Size(56, 46)
        Me.Ex_AddFrame_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_AddFrame_5.TabIndex = 25
        Me.Ex_AddFrame_5.TabStop = False
        Me.Ex_AddFrame_5.Tag = "5"
        '
        'Ex_AddFrame_1
        '
        Me.Ex_AddFrame_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_AddFrame_1.Location = New System.Drawing.Point(196, 150)
        Me.Ex_AddFrame_1.Name = "Ex_AddFrame_1"
        Me.Ex_AddFrame_1.Size = New System.Drawing.Size(56, 36)
        Me.Ex_AddFrame_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_AddFrame_1.TabIndex = 24
        Me.Ex_AddFrame_1.TabStop = False
        Me.Ex_AddFrame_1.Tag = "1"
        '
        'Ex_AddFrame_0
        '
        Me.Ex_AddFrame_0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_AddFrame_0.Location = New System.Drawing.Point(196, 82)
        Me.Ex_AddFrame_0.Name = "Ex_AddFrame_0"
        Me.Ex_AddFrame_0.Size = New System.Drawing.Size(56, 26)
        Me.Ex_AddFrame_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_AddFrame_0.TabIndex = 23
        Me.Ex_AddFrame_0.TabStop = False
        Me.Ex_AddFrame_0.Tag = "0"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(15, 150)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(47, 13)
        Me.Label139.TabIndex = 20
        Me.Label139.Text = "61cm  H"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(15, 82)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(47, 13)
        Me.Label140.TabIndex = 19
        Me.Label140.Text = "38cm  H"
        '
        'Label137
        '
        Me.Label137.BackColor = System.Drawing.Color.Silver
        Me.Label137.Location = New System.Drawing.Point(170, 0)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(1, 290)
        Me.Label137.TabIndex = 18
        '
        'Label138
        '
        Me.Label138.BackColor = System.Drawing.Color.Silver
        Me.Label138.Location = New System.Drawing.Point(70, 0)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(1, 290)
        Me.Label138.TabIndex = 17
        '
        'Label134
        '
        Me.Label134.BackColor = System.Drawing.Color.Silver
        Me.Label134.Location = New System.Drawing.Point(0, 200)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(270, 1)
        Me.Label134.TabIndex = 14
        '
        'Label133
        '
        Me.Label133.BackColor = System.Drawing.Color.Silver
        Me.Label133.Location = New System.Drawing.Point(0, 127)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(270, 1)
        Me.Label133.TabIndex = 13
        '
        'lblAddOnNumber1
        '
        Me.lblAddOnNumber1.AutoSize = True
        Me.lblAddOnNumber1.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber1.Location = New System.Drawing.Point(218, 135)
        Me.lblAddOnNumber1.Name = "lblAddOnNumber1"
        Me.lblAddOnNumber1.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber1.TabIndex = 5
        Me.lblAddOnNumber1.Tag = "2"
        Me.lblAddOnNumber1.Text = "0"
        '
        'lblAddOnNumber0
        '
        Me.lblAddOnNumber0.AutoSize = True
        Me.lblAddOnNumber0.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber0.Location = New System.Drawing.Point(218, 66)
        Me.lblAddOnNumber0.Name = "lblAddOnNumber0"
        Me.lblAddOnNumber0.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber0.TabIndex = 4
        Me.lblAddOnNumber0.Tag = "1"
        Me.lblAddOnNumber0.Text = "0"
        '
        'Label132
        '
        Me.Label132.BackColor = System.Drawing.Color.Silver
        Me.Label132.Location = New System.Drawing.Point(0, 54)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(270, 1)
        Me.Label132.TabIndex = 12
        '
        'Ex_AddFrame_2
        '
        Me.Ex_AddFrame_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_AddFrame_2.Location = New System.Drawing.Point(196, 229)
        Me.Ex_AddFrame_2.Name = "Ex_AddFrame_2"
        Me.Ex_AddFrame_2.Size = New System.Drawing.Size(56, 46)
        Me.Ex_AddFrame_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_AddFrame_2.TabIndex = 1
        Me.Ex_AddFrame_2.TabStop = False
        Me.Ex_AddFrame_2.Tag = "2"
        '
        'lblAddOnNumber2
        '
        Me.lblAddOnNumber2.AutoSize = True
        Me.lblAddOnNumber2.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblAddOnNumber2.Location = New System.Drawing.Point(218, 211)
        Me.lblAddOnNumber2.Name = "lblAddOnNumber2"
        Me.lblAddOnNumber2.Size = New System.Drawing.Size(13, 13)
        Me.lblAddOnNumber2.TabIndex = 3
        Me.lblAddOnNumber2.Tag = "4"
        Me.lblAddOnNumber2.Text = "0"
        '
        'Ex_AddFrame_3
        '
        Me.Ex_AddFrame_3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ex_AddFrame_3.Location = New System.Drawing.Point(90, 82)
        Me.Ex_AddFrame_3.Name = "Ex_AddFrame_3"
        Me.Ex_AddFrame_3.Size = New System.Drawing.Size(56, 26)
        Me.Ex_AddFrame_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_AddFrame_3.TabIndex = 0
        Me.Ex_AddFrame_3.TabStop = False
        Me.Ex_AddFrame_3.Tag = "3"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.BackColor = System.Drawing.Color.Transparent
        Me.Label157.Location = New System.Drawing.Point(75, 7)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(132, 13)
        Me.Label157.TabIndex = 68
        Me.Label157.Text = "Glazed Elements (MKETS)"
        Me.ToolTip.SetToolTip(Me.Label157, "Glazed Elements (KETS,KETW,KETCW,KETDS,KETDW,KETDCW))")
        '
        'pnlGroup
        '
        Me.pnlGroup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlGroup.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.pnlGroup.Controls.Add(Me.pnlProperty)
        Me.pnlGroup.Controls.Add(Me.TabG_9)
        Me.pnlGroup.Controls.Add(Me.TabG_4)
        Me.pnlGroup.Controls.Add(Me.TabG_11)
        Me.pnlGroup.Controls.Add(Me.TabG_2)
        Me.pnlGroup.Controls.Add(Me.TabG_1)
        Me.pnlGroup.Controls.Add(Me.TabG_6)
        Me.pnlGroup.Controls.Add(Me.TabG_7)
        Me.pnlGroup.Controls.Add(Me.TabG_5)
        Me.pnlGroup.Controls.Add(Me.TabG_13)
        Me.pnlGroup.Controls.Add(Me.TabG_10)
        Me.pnlGroup.Controls.Add(Me.TabG_8)
        Me.pnlGroup.Controls.Add(Me.TabG_3)
        Me.pnlGroup.Controls.Add(Me.pnlDesign)
        Me.pnlGroup.Controls.Add(Me.Label1)
        Me.pnlGroup.Controls.Add(Me.TabG_12)
        Me.pnlGroup.Controls.Add(Me.Tab_Page4)
        Me.pnlGroup.Controls.Add(Me.Tab_Page3)
        Me.pnlGroup.Controls.Add(Me.Tab_Page11)
        Me.pnlGroup.Controls.Add(Me.Tab_Page2)
        Me.pnlGroup.Controls.Add(Me.Tab_Page9)
        Me.pnlGroup.Controls.Add(Me.Tab_Page13)
        Me.pnlGroup.Controls.Add(Me.Tab_Page7)
        Me.pnlGroup.Controls.Add(Me.Tab_Page8)
        Me.pnlGroup.Controls.Add(Me.Tab_Page6)
        Me.pnlGroup.Controls.Add(Me.Tab_Page5)
        Me.pnlGroup.Controls.Add(Me.Tab_Page1)
        Me.pnlGroup.Controls.Add(Me.Tab_Page10)
        Me.pnlGroup.Controls.Add(Me.Tab_Page12)
        Me.pnlGroup.Location = New System.Drawing.Point(0, 50)
        Me.pnlGroup.Name = "pnlGroup"
        Me.pnlGroup.Size = New System.Drawing.Size(858, 439)
        Me.pnlGroup.TabIndex = 171
        '
        'pnlProperty
        '
        Me.pnlProperty.BackColor = System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.pnlProperty.Controls.Add(Me.cboTypes)
        Me.pnlProperty.Controls.Add(Me.txtPanelTypeDescription)
        Me.pnlProperty.Controls.Add(Me.lstTypesList)
        Me.pnlProperty.Controls.Add(Me.PropertyGrid)
        Me.pnlProperty.Controls.Add(Me.lblProperty)
        Me.pnlProperty.Controls.Add(Me.Label32)
        Me.pnlProperty.Controls.Add(Me.tlbPanelType)
        Me.pnlProperty.Controls.Add(Me.Label34)
        Me.pnlProperty.Location = New System.Drawing.Point(710, 0)
        Me.pnlProperty.Name = "pnlProperty"
        Me.pnlProperty.Size = New System.Drawing.Size(146, 436)
        Me.pnlProperty.TabIndex = 87
        '
        'cboTypes
        '
        Me.cboTypes.FormattingEnabled = True
        Me.cboTypes.Location = New System.Drawing.Point(1, 17)
        Me.cboTypes.MaxLength = 20
        Me.cboTypes.Name = "cboTypes"
        Me.cboTypes.Size = New System.Drawing.Size(144, 21)
        Me.cboTypes.TabIndex = 1
        '
        'txtPanelTypeDescription
        '
        Me.txtPanelTypeDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPanelTypeDescription.Location = New System.Drawing.Point(2, 54)
        Me.txtPanelTypeDescription.Name = "txtPanelTypeDescription"
        Me.txtPanelTypeDescription.Size = New System.Drawing.Size(142, 20)
        Me.txtPanelTypeDescription.TabIndex = 6
        '
        'lstTypesList
        '
        Me.lstTypesList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstTypesList.FormattingEnabled = True
        Me.lstTypesList.HorizontalScrollbar = True
        Me.lstTypesList.Location = New System.Drawing.Point(2, 99)
        Me.lstTypesList.Name = "lstTypesList"
        Me.lstTypesList.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lstTypesList.Size = New System.Drawing.Size(142, 197)
        Me.lstTypesList.TabIndex = 2
        Me.lstTypesList.TabStop = False
        '
        'PropertyGrid
        '
        Me.PropertyGrid.BackColor = System.Drawing.Color.LightSteelBlue
        Me.PropertyGrid.CommandsDisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PropertyGrid.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PropertyGrid.HelpVisible = False
        Me.PropertyGrid.LineColor = System.Drawing.SystemColors.ButtonFace
        Me.PropertyGrid.Location = New System.Drawing.Point(2, 314)
        Me.PropertyGrid.Name = "PropertyGrid"
        Me.PropertyGrid.PropertySort = System.Windows.Forms.PropertySort.Categorized
        Me.PropertyGrid.Size = New System.Drawing.Size(142, 120)
        Me.PropertyGrid.TabIndex = 0
        Me.PropertyGrid.ToolbarVisible = False
        Me.PropertyGrid.ViewForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(1, Byte), Integer))
        '
        'lblProperty
        '
        Me.lblProperty.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.lblProperty.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProperty.ForeColor = System.Drawing.Color.Black
        Me.lblProperty.Location = New System.Drawing.Point(2, 299)
        Me.lblProperty.Name = "lblProperty"
        Me.lblProperty.Size = New System.Drawing.Size(142, 15)
        Me.lblProperty.TabIndex = 0
        Me.lblProperty.Text = "Element Properties"
        Me.lblProperty.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.Label32.Location = New System.Drawing.Point(2, 2)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(142, 15)
        Me.Label32.TabIndex = 2
        Me.Label32.Text = "Panel Type Name"
        '
        'tlbPanelType
        '
        Me.tlbPanelType.AutoSize = False
        Me.tlbPanelType.Dock = System.Windows.Forms.DockStyle.None
        Me.tlbPanelType.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.tlbPanelType.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnSavePanelType, Me.btnOpenPanelType, Me.btnPreviewPanelType, Me.ToolStripButton6, Me.mnuDeleteType, Me.mnuRefreshType})
        Me.tlbPanelType.Location = New System.Drawing.Point(2, 74)
        Me.tlbPanelType.Name = "tlbPanelType"
        Me.tlbPanelType.Size = New System.Drawing.Size(142, 25)
        Me.tlbPanelType.TabIndex = 3
        '
        'btnSavePanelType
        '
        Me.btnSavePanelType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnSavePanelType.Image = CType(resources.GetObject("btnSavePanelType.Image"), System.Drawing.Image)
        Me.btnSavePanelType.ImageTransparentColor = System.Drawing.Color.White
        Me.btnSavePanelType.Name = "btnSavePanelType"
        Me.btnSavePanelType.Size = New System.Drawing.Size(23, 22)
        Me.btnSavePanelType.Tag = "Save"
        Me.btnSavePanelType.ToolTipText = "Save panel type"
        '
        'btnOpenPanelType
        '
        Me.btnOpenPanelType.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnOpenPanelType.Image = CType(resources.GetObject("btnOpenPanelType.Image"), System.Drawing.Image)
        Me.btnOpenPanelType.ImageTransparentColor = System.Drawing.Color.White
        Me.btnOpenPanelType.Name = "btnOpenPanelType"
        Me.btnOpenPanelType.Size = New System.Drawing.Size(23, 22)
        Me.btnOpenPanelType.Tag = "Open"
        Me.btnOpenPanelType.ToolTipText = "Open selected panel type"
    End Sub
End Class
