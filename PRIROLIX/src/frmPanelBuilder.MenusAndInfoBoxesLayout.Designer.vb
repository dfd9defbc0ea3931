Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.ToolStripStatusLabel0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripStatusLabel0.Name = "ToolStripStatusLabel0"
        Me.ToolStripStatusLabel0.Size = New System.Drawing.Size(700, 19)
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
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(111, 19)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        Me.mnuPopupPanel.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuCPanel, Me.mnuCatalogView_Panel, Me.mnuCSpecial, Me.mnuCRemoveSpecial, Me.ToolStripSeparator10, Me.mnuCRemoveTop, Me.mnuCRemoveAll, Me.mnuCClearAll, Me.ToolStripSeparator8, Me.mnuCMatch, Me.ToolStripSeparator9, Me.mnuCProperties})
        Me.mnuPopupPanel.Name = "mnuPopupPanel"
        Me.mnuPopupPanel.Size = New System.Drawing.Size(189, 242)
        Me.mnuCPanel.Image = CType(resources.GetObject("mnuCPanel.Image"), System.Drawing.Image)
        Me.mnuCPanel.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCPanel.Name = "mnuCPanel"
        Me.mnuCPanel.Size = New System.Drawing.Size(188, 22)
        Me.mnuCPanel.Text = "Panel Options"
        Me.mnuCatalogView_Panel.Image = CType(resources.GetObject("mnuCatalogView_Panel.Image"), System.Drawing.Image)
        Me.mnuCatalogView_Panel.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCatalogView_Panel.Name = "mnuCatalogView_Panel"
        Me.mnuCatalogView_Panel.Size = New System.Drawing.Size(188, 22)
        Me.mnuCatalogView_Panel.Text = "Catalog View"
        Me.mnuCSpecial.Image = CType(resources.GetObject("mnuCSpecial.Image"), System.Drawing.Image)
        Me.mnuCSpecial.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCSpecial.Name = "mnuCSpecial"
        Me.mnuCSpecial.Size = New System.Drawing.Size(188, 22)
        Me.mnuCSpecial.Text = "Make Special"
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
        Me.mnuCClearAll.Image = CType(resources.GetObject("mnuCClearAll.Image"), System.Drawing.Image)
        Me.mnuCClearAll.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCClearAll.Name = "mnuCClearAll"
        Me.mnuCClearAll.Size = New System.Drawing.Size(188, 22)
        Me.mnuCClearAll.Text = "Clear All Elements"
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
        Me.mnuPopup_File.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuCOpen, Me.mnuSelectAll, Me.mnuCPreview, Me.mnuDelete, Me.ToolStripSeparator7, Me.mnuRefresh})
        Me.mnuPopup_File.Name = "mnuPopup_File"
        Me.mnuPopup_File.Size = New System.Drawing.Size(182, 120)
        Me.mnuCOpen.Image = CType(resources.GetObject("mnuCOpen.Image"), System.Drawing.Image)
        Me.mnuCOpen.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCOpen.Name = "mnuCOpen"
        Me.mnuCOpen.Size = New System.Drawing.Size(181, 22)
        Me.mnuCOpen.Text = "&Open"
        Me.mnuSelectAll.Image = CType(resources.GetObject("mnuSelectAll.Image"), System.Drawing.Image)
        Me.mnuSelectAll.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuSelectAll.Name = "mnuSelectAll"
        Me.mnuSelectAll.Size = New System.Drawing.Size(181, 22)
        Me.mnuSelectAll.Text = "Select All"
        Me.mnuCPreview.Image = CType(resources.GetObject("mnuCPreview.Image"), System.Drawing.Image)
        Me.mnuCPreview.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCPreview.Name = "mnuCPreview"
        Me.mnuCPreview.Size = New System.Drawing.Size(181, 22)
        Me.mnuCPreview.Text = "Preview Panel Type(s)"
        Me.mnuDelete.Image = CType(resources.GetObject("mnuDelete.Image"), System.Drawing.Image)
        Me.mnuDelete.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuDelete.Name = "mnuDelete"
        Me.mnuDelete.Size = New System.Drawing.Size(181, 22)
        Me.mnuDelete.Text = "Delete"
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(178, 6)
        Me.mnuRefresh.Image = CType(resources.GetObject("mnuRefresh.Image"), System.Drawing.Image)
        Me.mnuRefresh.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuRefresh.Name = "mnuRefresh"
        Me.mnuRefresh.Size = New System.Drawing.Size(181, 22)
        Me.mnuRefresh.Text = "Refresh"
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuView, Me.mnuOptions, Me.mnuHelp})
        Me.mnuMain.Location = New System.Drawing.Point(0, 0)
        Me.mnuMain.Name = "mnuMain"
        Me.mnuMain.Size = New System.Drawing.Size(857, 24)
        Me.mnuMain.TabIndex = 97
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuNew, Me.mnuOpen, Me.mnuImport, Me.mnuSave, Me.mnuSaveAs, Me.ToolStripSeparator1, Me.mnuPrintPreview, Me.mnuPrint, Me.ToolStripSeparator2, Me.mnuClose})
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
        Me.mnuPrintPreview.Text = "Preview Panel Type"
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
        Me.mnuRemoveAll.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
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
        Me.TabG_12.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_12.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TabG_12.Enabled = False
        Me.TabG_12.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_12.FlatAppearance.BorderSize = 2
        Me.TabG_12.Location = New System.Drawing.Point(645, 34)
        Me.TabG_12.Name = "TabG_12"
        Me.TabG_12.Size = New System.Drawing.Size(65, 30)
        Me.TabG_12.TabIndex = 46
        Me.TabG_12.Tag = "12"
        Me.ToolTip.SetToolTip(Me.TabG_12, "Special Eements")
        Me.TabG_12.UseVisualStyleBackColor = True
        Me.TabG_11.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_11.BackgroundImage = CType(resources.GetObject("TabG_11.BackgroundImage"), System.Drawing.Image)
        Me.TabG_11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_11.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_11.FlatAppearance.BorderSize = 2
        Me.TabG_11.Location = New System.Drawing.Point(579, 4)
        Me.TabG_11.Name = "TabG_11"
        Me.TabG_11.Size = New System.Drawing.Size(65, 30)
        Me.TabG_11.TabIndex = 45
        Me.TabG_11.Tag = "11"
        Me.ToolTip.SetToolTip(Me.TabG_11, "Glazed/Open Elements")
        Me.TabG_11.UseVisualStyleBackColor = True
        Me.TabG_2.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_2.BackgroundImage = CType(resources.GetObject("TabG_2.BackgroundImage"), System.Drawing.Image)
        Me.TabG_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_2.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_2.FlatAppearance.BorderSize = 2
        Me.TabG_2.Location = New System.Drawing.Point(447, 34)
        Me.TabG_2.Name = "TabG_2"
        Me.TabG_2.Size = New System.Drawing.Size(65, 30)
        Me.TabG_2.TabIndex = 44
        Me.TabG_2.Tag = "2"
        Me.ToolTip.SetToolTip(Me.TabG_2, "Accessory Elements")
        Me.TabG_2.UseVisualStyleBackColor = True
        Me.TabG_1.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_1.BackgroundImage = CType(resources.GetObject("TabG_1.BackgroundImage"), System.Drawing.Image)
        Me.TabG_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_1.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_1.FlatAppearance.BorderSize = 2
        Me.TabG_1.Location = New System.Drawing.Point(381, 4)
        Me.TabG_1.Name = "TabG_1"
        Me.TabG_1.Size = New System.Drawing.Size(65, 30)
        Me.TabG_1.TabIndex = 3
        Me.TabG_1.Tag = "1"
        Me.ToolTip.SetToolTip(Me.TabG_1, "Tackable Elements")
        Me.TabG_1.UseVisualStyleBackColor = True
        Me.TabG_9.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_9.BackgroundImage = CType(resources.GetObject("TabG_9.BackgroundImage"), System.Drawing.Image)
        Me.TabG_9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_9.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_9.FlatAppearance.BorderSize = 2
        Me.TabG_9.Location = New System.Drawing.Point(645, 4)
        Me.TabG_9.Name = "TabG_9"
        Me.TabG_9.Size = New System.Drawing.Size(65, 30)
        Me.TabG_9.TabIndex = 42
        Me.TabG_9.Tag = "9"
        Me.ToolTip.SetToolTip(Me.TabG_9, "Baseboard Elements")
        Me.TabG_9.UseVisualStyleBackColor = True
        Me.TabG_6.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_6.BackColor = System.Drawing.SystemColors.Control
        Me.TabG_6.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_6.FlatAppearance.BorderSize = 2
        Me.TabG_6.Image = CType(resources.GetObject("TabG_6.Image"), System.Drawing.Image)
        Me.TabG_6.Location = New System.Drawing.Point(675, 226)
        Me.TabG_6.Name = "TabG_6"
        Me.TabG_6.Size = New System.Drawing.Size(35, 72)
        Me.TabG_6.TabIndex = 31
        Me.TabG_6.Tag = "6"
        Me.ToolTip.SetToolTip(Me.TabG_6, "Pnael Add-On Modular")
        Me.TabG_6.UseVisualStyleBackColor = False
        Me.TabG_7.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_7.BackColor = System.Drawing.SystemColors.Control
        Me.TabG_7.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_7.FlatAppearance.BorderSize = 2
        Me.TabG_7.Image = CType(resources.GetObject("TabG_7.Image"), System.Drawing.Image)
        Me.TabG_7.Location = New System.Drawing.Point(675, 364)
        Me.TabG_7.Name = "TabG_7"
        Me.TabG_7.Size = New System.Drawing.Size(35, 72)
        Me.TabG_7.TabIndex = 15
        Me.TabG_7.Tag = "7"
        Me.ToolTip.SetToolTip(Me.TabG_7, "Door")
        Me.TabG_7.UseVisualStyleBackColor = False
        Me.TabG_7.Visible = False
        Me.TabG_5.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_5.BackColor = System.Drawing.SystemColors.Control
        Me.TabG_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabG_5.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_5.FlatAppearance.BorderSize = 2
        Me.TabG_5.Image = CType(resources.GetObject("TabG_5.Image"), System.Drawing.Image)
        Me.TabG_5.Location = New System.Drawing.Point(675, 88)
        Me.TabG_5.Name = "TabG_5"
        Me.TabG_5.Size = New System.Drawing.Size(35, 72)
        Me.TabG_5.TabIndex = 14
        Me.TabG_5.Tag = "5"
        Me.ToolTip.SetToolTip(Me.TabG_5, "Base Panel Frame")
        Me.TabG_5.UseVisualStyleBackColor = False
        Me.TabG_4.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_4.BackgroundImage = CType(resources.GetObject("TabG_4.BackgroundImage"), System.Drawing.Image)
        Me.TabG_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_4.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_4.FlatAppearance.BorderSize = 2
        Me.TabG_4.Location = New System.Drawing.Point(447, 4)
        Me.TabG_4.Name = "TabG_4"
        Me.TabG_4.Size = New System.Drawing.Size(65, 30)
        Me.TabG_4.TabIndex = 11
        Me.TabG_4.Tag = "4"
        Me.ToolTip.SetToolTip(Me.TabG_4, "Access Door/Power/Communications  Elements")
        Me.TabG_4.UseVisualStyleBackColor = True
        Me.TabG_0.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_0.BackgroundImage = CType(resources.GetObject("TabG_0.BackgroundImage"), System.Drawing.Image)
        Me.TabG_0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_0.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_0.FlatAppearance.BorderSize = 2
        Me.TabG_0.Location = New System.Drawing.Point(513, 4)
        Me.TabG_0.Name = "TabG_0"
        Me.TabG_0.Size = New System.Drawing.Size(65, 30)
        Me.TabG_0.TabIndex = 10
        Me.TabG_0.Tag = "0"
        Me.ToolTip.SetToolTip(Me.TabG_0, "Wood/Laminate Elements")
        Me.TabG_0.UseVisualStyleBackColor = True
        Me.TabG_10.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_10.BackgroundImage = CType(resources.GetObject("TabG_10.BackgroundImage"), System.Drawing.Image)
        Me.TabG_10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_10.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_10.FlatAppearance.BorderSize = 2
        Me.TabG_10.Location = New System.Drawing.Point(513, 34)
        Me.TabG_10.Name = "TabG_10"
        Me.TabG_10.Size = New System.Drawing.Size(65, 30)
        Me.TabG_10.TabIndex = 10
        Me.TabG_10.Tag = "10"
        Me.ToolTip.SetToolTip(Me.TabG_10, "Perforated Elements")
        Me.TabG_10.UseVisualStyleBackColor = True
        Me.TabG_8.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_8.BackgroundImage = CType(resources.GetObject("TabG_8.BackgroundImage"), System.Drawing.Image)
        Me.TabG_8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_8.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_8.FlatAppearance.BorderSize = 2
        Me.TabG_8.Location = New System.Drawing.Point(579, 34)
        Me.TabG_8.Name = "TabG_8"
        Me.TabG_8.Size = New System.Drawing.Size(65, 30)
        Me.TabG_8.TabIndex = 5
        Me.TabG_8.Tag = "8"
        Me.ToolTip.SetToolTip(Me.TabG_8, "Architectural Elements")
        Me.TabG_8.UseVisualStyleBackColor = True
        Me.TabG_3.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_3.BackgroundImage = CType(resources.GetObject("TabG_3.BackgroundImage"), System.Drawing.Image)
        Me.TabG_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_3.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_3.FlatAppearance.BorderSize = 2
        Me.TabG_3.Location = New System.Drawing.Point(381, 34)
        Me.TabG_3.Name = "TabG_3"
        Me.TabG_3.Size = New System.Drawing.Size(65, 30)
        Me.TabG_3.TabIndex = 4
        Me.TabG_3.Tag = "3"
        Me.ToolTip.SetToolTip(Me.TabG_3, "Whiteboard Elements")
        Me.TabG_3.UseVisualStyleBackColor = True
        Me.pnlGroup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlGroup.Controls.Add(Me.fraPanelInfo)
        Me.pnlGroup.Controls.Add(Me.TabG_12)
        Me.pnlGroup.Controls.Add(Me.TabG_11)
        Me.pnlGroup.Controls.Add(Me.TabG_2)
        Me.pnlGroup.Controls.Add(Me.TabG_1)
        Me.pnlGroup.Controls.Add(Me.TabG_9)
        Me.pnlGroup.Controls.Add(Me.TabG_6)
        Me.pnlGroup.Controls.Add(Me.fraSave)
        Me.pnlGroup.Controls.Add(Me.TabG_7)
        Me.pnlGroup.Controls.Add(Me.TabG_5)
        Me.pnlGroup.Controls.Add(Me.TabG_4)
        Me.pnlGroup.Controls.Add(Me.TabG_0)
        Me.pnlGroup.Controls.Add(Me.TabG_10)
        Me.pnlGroup.Controls.Add(Me.TabG_8)
        Me.pnlGroup.Controls.Add(Me.TabG_3)
        Me.pnlGroup.Controls.Add(Me.pnlDesign)
        Me.pnlGroup.Controls.Add(Me.Label1)
        Me.pnlGroup.Controls.Add(Me.Tab_Page11)
        Me.pnlGroup.Controls.Add(Me.Tab_Page0)
        Me.pnlGroup.Controls.Add(Me.Tab_Page2)
        Me.pnlGroup.Controls.Add(Me.Tab_Page3)
        Me.pnlGroup.Controls.Add(Me.Tab_Page9)
        Me.pnlGroup.Controls.Add(Me.Tab_Page5)
        Me.pnlGroup.Controls.Add(Me.Tab_Page7)
        Me.pnlGroup.Controls.Add(Me.Tab_Page10)
        Me.pnlGroup.Controls.Add(Me.Tab_Page12)
        Me.pnlGroup.Controls.Add(Me.Tab_Page8)
        Me.pnlGroup.Controls.Add(Me.Tab_Page1)
        Me.pnlGroup.Controls.Add(Me.Tab_Page6)
        Me.pnlGroup.Controls.Add(Me.Tab_Page4)
        Me.pnlGroup.Location = New System.Drawing.Point(0, 51)
        Me.pnlGroup.Name = "pnlGroup"
        Me.pnlGroup.Size = New System.Drawing.Size(857, 443)
        Me.pnlGroup.TabIndex = 100
        Me.fraPanelInfo.Controls.Add(Me.lstPanelPartnumber)
        Me.fraPanelInfo.Controls.Add(Me.pnlTileProperty)
        Me.fraPanelInfo.Controls.Add(Me.Label65)
        Me.fraPanelInfo.Controls.Add(Me.txtTag2)
        Me.fraPanelInfo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraPanelInfo.Location = New System.Drawing.Point(718, 373)
        Me.fraPanelInfo.Name = "fraPanelInfo"
        Me.fraPanelInfo.Size = New System.Drawing.Size(135, 230)
        Me.fraPanelInfo.TabIndex = 63
        Me.fraPanelInfo.TabStop = False
        Me.fraPanelInfo.Text = "Panel Information"
        Me.lstPanelPartnumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstPanelPartnumber.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstPanelPartnumber.FormattingEnabled = True
        Me.lstPanelPartnumber.ItemHeight = 12
        Me.lstPanelPartnumber.Location = New System.Drawing.Point(2, 190)
        Me.lstPanelPartnumber.Name = "lstPanelPartnumber"
        Me.lstPanelPartnumber.Size = New System.Drawing.Size(130, 38)
        Me.lstPanelPartnumber.TabIndex = 6
        Me.lstPanelPartnumber.TabStop = False
        Me.pnlTileProperty.BackColor = System.Drawing.Color.White
        Me.pnlTileProperty.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlTileProperty.Controls.Add(Me.lblPropPanelPartnum)
        Me.pnlTileProperty.Controls.Add(Me.lblPropPanelColor)
        Me.pnlTileProperty.Controls.Add(Me.lblPropPanelLocation)
        Me.pnlTileProperty.Controls.Add(Me.lblPropPanelWidth)
        Me.pnlTileProperty.Controls.Add(Me.lblPropPanelHeight)
        Me.pnlTileProperty.Controls.Add(Me.lblPropPanelLevel)
        Me.pnlTileProperty.Controls.Add(Me.lblPropPanelSide)
        Me.pnlTileProperty.Controls.Add(Me.lblPropPanelType)
        Me.pnlTileProperty.Controls.Add(Me.Label71)
        Me.pnlTileProperty.Controls.Add(Me.Label72)
        Me.pnlTileProperty.Controls.Add(Me.Label73)
        Me.pnlTileProperty.Controls.Add(Me.Label74)
        Me.pnlTileProperty.Controls.Add(Me.Label70)
        Me.pnlTileProperty.Controls.Add(Me.Label69)
        Me.pnlTileProperty.Controls.Add(Me.Label68)
        Me.pnlTileProperty.Controls.Add(Me.Label67)
        Me.pnlTileProperty.Controls.Add(Me.Label66)
        Me.pnlTileProperty.ForeColor = System.Drawing.Color.Black
        Me.pnlTileProperty.Location = New System.Drawing.Point(2, 49)
        Me.pnlTileProperty.Name = "pnlTileProperty"
        Me.pnlTileProperty.Size = New System.Drawing.Size(130, 138)
        Me.pnlTileProperty.TabIndex = 5
        Me.lblPropPanelPartnum.AutoSize = True
        Me.lblPropPanelPartnum.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPropPanelPartnum.Location = New System.Drawing.Point(47, 119)
        Me.lblPropPanelPartnum.Name = "lblPropPanelPartnum"
        Me.lblPropPanelPartnum.Size = New System.Drawing.Size(40, 12)
        Me.lblPropPanelPartnum.TabIndex = 16
        Me.lblPropPanelPartnum.Text = "#######"
        Me.lblPropPanelColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.lblPropPanelColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPropPanelColor.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPropPanelColor.Location = New System.Drawing.Point(47, 103)
        Me.lblPropPanelColor.Name = "lblPropPanelColor"
        Me.lblPropPanelColor.Size = New System.Drawing.Size(70, 14)
        Me.lblPropPanelColor.TabIndex = 15
        Me.lblPropPanelColor.Text = "                      "
        Me.lblPropPanelLocation.AutoSize = True
        Me.lblPropPanelLocation.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPropPanelLocation.Location = New System.Drawing.Point(47, 89)
        Me.lblPropPanelLocation.Name = "lblPropPanelLocation"
        Me.lblPropPanelLocation.Size = New System.Drawing.Size(52, 12)
        Me.lblPropPanelLocation.TabIndex = 14
        Me.lblPropPanelLocation.Text = "Base frame"
        Me.lblPropPanelWidth.AutoSize = True
        Me.lblPropPanelWidth.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPropPanelWidth.ForeColor = System.Drawing.Color.Gray
        Me.lblPropPanelWidth.Location = New System.Drawing.Point(47, 75)
        Me.lblPropPanelWidth.Name = "lblPropPanelWidth"
        Me.lblPropPanelWidth.Size = New System.Drawing.Size(15, 12)
        Me.lblPropPanelWidth.TabIndex = 13
        Me.lblPropPanelWidth.Text = "xx"
        Me.lblPropPanelHeight.AutoSize = True
        Me.lblPropPanelHeight.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPropPanelHeight.Location = New System.Drawing.Point(47, 61)
        Me.lblPropPanelHeight.Name = "lblPropPanelHeight"
        Me.lblPropPanelHeight.Size = New System.Drawing.Size(15, 12)
        Me.lblPropPanelHeight.TabIndex = 12
        Me.lblPropPanelHeight.Text = "32"
        Me.lblPropPanelLevel.AutoSize = True
        Me.lblPropPanelLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPropPanelLevel.Location = New System.Drawing.Point(47, 47)
        Me.lblPropPanelLevel.Name = "lblPropPanelLevel"
        Me.lblPropPanelLevel.Size = New System.Drawing.Size(10, 12)
        Me.lblPropPanelLevel.TabIndex = 11
        Me.lblPropPanelLevel.Text = "2"
        Me.lblPropPanelSide.AutoSize = True
        Me.lblPropPanelSide.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPropPanelSide.Location = New System.Drawing.Point(47, 33)
        Me.lblPropPanelSide.Name = "lblPropPanelSide"
        Me.lblPropPanelSide.Size = New System.Drawing.Size(37, 12)
        Me.lblPropPanelSide.TabIndex = 10
        Me.lblPropPanelSide.Text = "Outside"
        Me.lblPropPanelType.AutoSize = True
        Me.lblPropPanelType.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPropPanelType.Location = New System.Drawing.Point(47, 19)
        Me.lblPropPanelType.Name = "lblPropPanelType"
        Me.lblPropPanelType.Size = New System.Drawing.Size(42, 12)
        Me.lblPropPanelType.TabIndex = 9
        Me.lblPropPanelType.Text = "Tackable"
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(17, 117)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(26, 12)
        Me.Label71.TabIndex = 8
        Me.Label71.Text = "PN#:"
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(13, 103)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(30, 12)
        Me.Label72.TabIndex = 7
        Me.Label72.Text = "Color:"
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.Location = New System.Drawing.Point(0, 89)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(43, 12)
        Me.Label73.TabIndex = 6
        Me.Label73.Text = "Location:"
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(12, 75)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(32, 12)
        Me.Label74.TabIndex = 5
        Me.Label74.Text = "Width:"
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(11, 61)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(30, 12)
        Me.Label70.TabIndex = 4
        Me.Label70.Text = "Hight:"
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(10, 47)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(31, 12)
        Me.Label69.TabIndex = 3
        Me.Label69.Text = "Level:"
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(10, 33)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(26, 12)
        Me.Label68.TabIndex = 2
        Me.Label68.Text = "Side:"
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(10, 19)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(28, 12)
        Me.Label67.TabIndex = 1
        Me.Label67.Text = "Type:"
        Me.Label66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(-1, -1)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(131, 20)
        Me.Label66.TabIndex = 0
        Me.Label66.Text = "Element Properties"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(7, 12)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(49, 14)
        Me.Label65.TabIndex = 4
        Me.Label65.Text = "sif Tag 2"
        Me.txtTag2.BackColor = System.Drawing.Color.White
        Me.txtTag2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTag2.Location = New System.Drawing.Point(2, 26)
        Me.txtTag2.MaxLength = 20
        Me.txtTag2.Name = "txtTag2"
        Me.txtTag2.Size = New System.Drawing.Size(130, 20)
        Me.txtTag2.TabIndex = 100
        Me.fraSave.Controls.Add(Me.txtPanelTypeDescription)
        Me.fraSave.Controls.Add(Me.Label127)
        Me.fraSave.Controls.Add(Me.Label64)
        Me.fraSave.Controls.Add(Me.lstTypesList)
        Me.fraSave.Controls.Add(Me.cboTypes)
        Me.fraSave.Controls.Add(Me.btnSaveType)
        Me.fraSave.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraSave.Location = New System.Drawing.Point(716, 4)
        Me.fraSave.Name = "fraSave"
        Me.fraSave.Size = New System.Drawing.Size(135, 374)
        Me.fraSave.TabIndex = 29
        Me.fraSave.TabStop = False
        Me.fraSave.Text = "Save Panel Type"
        Me.txtPanelTypeDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPanelTypeDescription.Location = New System.Drawing.Point(2, 64)
        Me.txtPanelTypeDescription.Name = "txtPanelTypeDescription"
        Me.txtPanelTypeDescription.Size = New System.Drawing.Size(130, 20)
        Me.txtPanelTypeDescription.TabIndex = 65
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(6, 50)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(117, 14)
        Me.Label127.TabIndex = 66
        Me.Label127.Text = "Panel Type Description"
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
        Me.lstTypesList.Size = New System.Drawing.Size(130, 282)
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
        Me.pnlDesign.BackColor = System.Drawing.Color.White
        Me.pnlDesign.ContextMenuStrip = Me.mnuPopupPanel
        Me.pnlDesign.Controls.Add(Me.pnlType)
        Me.pnlDesign.Controls.Add(Me.lblPanelType)
        Me.pnlDesign.Controls.Add(Me.picHeightBox)
        Me.pnlDesign.Location = New System.Drawing.Point(8, 8)
        Me.pnlDesign.Name = "pnlDesign"
        Me.pnlDesign.Size = New System.Drawing.Size(362, 420)
        Me.pnlDesign.TabIndex = 2
        Me.pnlType.BackColor = System.Drawing.Color.White
        Me.pnlType.ContextMenuStrip = Me.mnuPopupPanel
        Me.pnlType.Controls.Add(Me.pnlTopTrim)
        Me.pnlType.Controls.Add(Me.pnlLabel0)
        Me.pnlType.Controls.Add(Me.pnlLabel4)
        Me.pnlType.Controls.Add(Me.pnlLabel1)
        Me.pnlType.Controls.Add(Me.pnlLabel2)
    End Sub
End Class
