Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        'mnuRefresh
        Me.mnuRefresh.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuRefresh.Name = "mnuRefresh"
        Me.mnuRefresh.Size = New System.Drawing.Size(181, 22)
        Me.mnuRefresh.Text = "Refresh"

        'MnuToolBar
        '
        Me.MnuToolBar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MnuToolBar.AutoSize = False

        Me.MnuToolBar.Dock = System.Windows.Forms.DockStyle.None
        Me.MnuToolBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btNew, Me.btOpen, Me.btSave, Me.btSaveAs, Me.ToolStripSeparator13, Me.btPrint, Me.btPrintPreview, Me.ToolStripSeparator14, Me.btPN, Me.btGraphic, Me.btCatalogView, Me.ToolStripSeparator15, Me.btOnTop, Me.btStatus, Me.btToolTip, Me.ToolStripSeparator16, Me.btHelp, Me.btExit})
        Me.MnuToolBar.Location = New System.Drawing.Point(0, 25)
        Me.MnuToolBar.Name = "MnuToolBar"
        Me.MnuToolBar.Size = New System.Drawing.Size(1504, 25)
        Me.MnuToolBar.TabIndex = 84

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
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(6, 25)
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
        'mnuPopupPanel
        '
        Me.mnuPopupPanel.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuCPanel, Me.mnuCatalogView_Panel, Me.mnuCSpecial, Me.mnuCRemoveSpecial, Me.ToolStripSeparator10, Me.mnuCRemoveTop, Me.mnuCRemoveAll, Me.mnuCClearAll, Me.ToolStripSeparator8, Me.mnuCMatch, Me.ToolStripSeparator9, Me.mnuCProperties})
        Me.mnuPopupPanel.Name = "mnuPopupPanel"
        Me.mnuPopupPanel.Size = New System.Drawing.Size(229, 220)
        '
        'mnuCPanel
        '
        Me.mnuCPanel.Image = CType(resources.GetObject("mnuCPanel.Image"), System.Drawing.Image)
        Me.mnuCPanel.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCPanel.Name = "mnuCPanel"
        Me.mnuCPanel.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.mnuCPanel.Size = New System.Drawing.Size(228, 22)
        Me.mnuCPanel.Text = "Panel Options"
        '
        'mnuCatalogView_Panel
        '
        Me.mnuCatalogView_Panel.Image = CType(resources.GetObject("mnuCatalogView_Panel.Image"), System.Drawing.Image)
        Me.mnuCatalogView_Panel.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCatalogView_Panel.Name = "mnuCatalogView_Panel"
        Me.mnuCatalogView_Panel.Size = New System.Drawing.Size(228, 22)
        Me.mnuCatalogView_Panel.Text = "Catalog View"
        '
        'mnuCSpecial
        '
        Me.mnuCSpecial.Image = CType(resources.GetObject("mnuCSpecial.Image"), System.Drawing.Image)
        Me.mnuCSpecial.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCSpecial.Name = "mnuCSpecial"
        Me.mnuCSpecial.Size = New System.Drawing.Size(228, 22)
        Me.mnuCSpecial.Text = "Make Special"
        '
        'mnuCRemoveSpecial
        '
        Me.mnuCRemoveSpecial.Image = CType(resources.GetObject("mnuCRemoveSpecial.Image"), System.Drawing.Image)
        Me.mnuCRemoveSpecial.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCRemoveSpecial.Name = "mnuCRemoveSpecial"
        Me.mnuCRemoveSpecial.Size = New System.Drawing.Size(228, 22)
        Me.mnuCRemoveSpecial.Text = "Remove Special"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(225, 6)
        '
        'mnuCRemoveTop
        '
        Me.mnuCRemoveTop.Image = CType(resources.GetObject("mnuCRemoveTop.Image"), System.Drawing.Image)
        Me.mnuCRemoveTop.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCRemoveTop.Name = "mnuCRemoveTop"
        Me.mnuCRemoveTop.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.mnuCRemoveTop.Size = New System.Drawing.Size(228, 22)
        Me.mnuCRemoveTop.Text = "Remove Top Add-On"
        '
        'mnuCRemoveAll
        '
        Me.mnuCRemoveAll.Image = CType(resources.GetObject("mnuCRemoveAll.Image"), System.Drawing.Image)
        Me.mnuCRemoveAll.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCRemoveAll.Name = "mnuCRemoveAll"
        Me.mnuCRemoveAll.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.mnuCRemoveAll.Size = New System.Drawing.Size(228, 22)
        Me.mnuCRemoveAll.Text = "Remove All Add-On"
        '
        'mnuCClearAll
        '
        Me.mnuCClearAll.Image = CType(resources.GetObject("mnuCClearAll.Image"), System.Drawing.Image)
        Me.mnuCClearAll.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCClearAll.Name = "mnuCClearAll"
        Me.mnuCClearAll.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.mnuCClearAll.Size = New System.Drawing.Size(228, 22)
        Me.mnuCClearAll.Text = "Clear All Elements"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(225, 6)
        '
        'mnuCMatch
        '
        Me.mnuCMatch.Image = CType(resources.GetObject("mnuCMatch.Image"), System.Drawing.Image)
        Me.mnuCMatch.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCMatch.Name = "mnuCMatch"
        Me.mnuCMatch.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.mnuCMatch.Size = New System.Drawing.Size(228, 22)
        Me.mnuCMatch.Text = "Match Inside to Outside"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(225, 6)
        '
        'mnuCProperties
        '
        Me.mnuCProperties.Image = CType(resources.GetObject("mnuCProperties.Image"), System.Drawing.Image)
        Me.mnuCProperties.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCProperties.Name = "mnuCProperties"
        Me.mnuCProperties.Size = New System.Drawing.Size(228, 22)
        Me.mnuCProperties.Text = "Properties"
        '
        'TabG_11
        '
        Me.TabG_11.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_11.BackgroundImage = CType(resources.GetObject("TabG_11.BackgroundImage"), System.Drawing.Image)
        Me.TabG_11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_11.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_11.FlatAppearance.BorderSize = 2
        Me.TabG_11.Location = New System.Drawing.Point(581, 33)
        Me.TabG_11.Name = "TabG_11"
        Me.TabG_11.Size = New System.Drawing.Size(65, 30)
        Me.TabG_11.TabIndex = 45
        Me.TabG_11.Tag = "11"
        Me.ToolTip.SetToolTip(Me.TabG_11, "Glazed/Open Elements")
        Me.TabG_11.UseVisualStyleBackColor = True
        '
        ' TabG_2
        '
        Me.TabG_2.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_2.BackgroundImage = CType(resources.GetObject("TabG_2.BackgroundImage"), System.Drawing.Image)
        Me.TabG_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_2.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_2.FlatAppearance.BorderSize = 2
        Me.TabG_2.Location = New System.Drawing.Point(449, 33)
        Me.TabG_2.Name = "TabG_2"
        Me.TabG_2.Size = New System.Drawing.Size(65, 30)
        Me.TabG_2.TabIndex = 44
        Me.TabG_2.Tag = "2"
        Me.ToolTip.SetToolTip(Me.TabG_2, "Accessory / Grill Elements")
        Me.TabG_2.UseVisualStyleBackColor = True
        '
        ' TabG_1
        '
        Me.TabG_1.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_1.BackgroundImage = CType(resources.GetObject("TabG_1.BackgroundImage"), System.Drawing.Image)
        Me.TabG_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_1.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_1.FlatAppearance.BorderSize = 2
        Me.TabG_1.Location = New System.Drawing.Point(383, 3)
        Me.TabG_1.Name = "TabG_1"
        Me.TabG_1.Size = New System.Drawing.Size(65, 30)
        Me.TabG_1.TabIndex = 3
        Me.TabG_1.Tag = "1"
        Me.ToolTip.SetToolTip(Me.TabG_1, "Acoustic Elements")
        Me.TabG_1.UseVisualStyleBackColor = True
        '
        ' TabG_9
        '
        Me.TabG_9.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_9.BackgroundImage = CType(resources.GetObject("TabG_9.BackgroundImage"), System.Drawing.Image)
        Me.TabG_9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_9.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_9.FlatAppearance.BorderSize = 2
        Me.TabG_9.Location = New System.Drawing.Point(515, 3)
        Me.TabG_9.Name = "TabG_9"
        Me.TabG_9.Size = New System.Drawing.Size(65, 30)
        Me.TabG_9.TabIndex = 42
        Me.TabG_9.Tag = "9"
        Me.ToolTip.SetToolTip(Me.TabG_9, "Tackable Elements")
        Me.TabG_9.UseVisualStyleBackColor = True
        '
        ' TabG_6
        '
        Me.TabG_6.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_6.BackColor = System.Drawing.SystemColors.Control
        Me.TabG_6.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_6.FlatAppearance.BorderSize = 2
        Me.TabG_6.Image = CType(resources.GetObject("TabG_6.Image"), System.Drawing.Image)
        Me.TabG_6.Location = New System.Drawing.Point(677, 225)
        Me.TabG_6.Name = "TabG_6"
        Me.TabG_6.Size = New System.Drawing.Size(35, 72)
        Me.TabG_6.TabIndex = 31
        Me.TabG_6.Tag = "6"
        Me.ToolTip.SetToolTip(Me.TabG_6, "Add-On Panel")
        Me.TabG_6.UseVisualStyleBackColor = False
        '
        ' TabG_7
        '
        Me.TabG_7.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_7.BackColor = System.Drawing.SystemColors.Control
        Me.TabG_7.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_7.FlatAppearance.BorderSize = 2
        Me.TabG_7.Image = CType(resources.GetObject("TabG_7.Image"), System.Drawing.Image)
        Me.TabG_7.Location = New System.Drawing.Point(677, 363)
        Me.TabG_7.Name = "TabG_7"
        Me.TabG_7.Size = New System.Drawing.Size(35, 72)
        Me.TabG_7.TabIndex = 15
        Me.TabG_7.Tag = "7"
        Me.ToolTip.SetToolTip(Me.TabG_7, "Door")
        Me.TabG_7.UseVisualStyleBackColor = False
        Me.TabG_7.Visible = False
        '
        ' TabG_5
        '
        Me.TabG_5.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_5.BackColor = System.Drawing.SystemColors.Control
        Me.TabG_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabG_5.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_5.FlatAppearance.BorderSize = 2
        Me.TabG_5.Image = CType(resources.GetObject("TabG_5.Image"), System.Drawing.Image)
        Me.TabG_5.Location = New System.Drawing.Point(677, 87)
        Me.TabG_5.Name = "TabG_5"
        Me.TabG_5.Size = New System.Drawing.Size(35, 72)
        Me.TabG_5.TabIndex = 14
        Me.TabG_5.Tag = "5"
        Me.ToolTip.SetToolTip(Me.TabG_5, "Base Panel")
        Me.TabG_5.UseVisualStyleBackColor = False
        '
        ' TabG_4
        '
        Me.TabG_4.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_4.Enabled = False
        Me.TabG_4.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_4.FlatAppearance.BorderSize = 2
        Me.TabG_4.Location = New System.Drawing.Point(647, 33)
        Me.TabG_4.Name = "TabG_4"
        Me.TabG_4.Size = New System.Drawing.Size(65, 30)
        Me.TabG_4.TabIndex = 11
        Me.TabG_4.Tag = "4"
        Me.ToolTip.SetToolTip(Me.TabG_4, "Special Elements")
        Me.TabG_4.UseVisualStyleBackColor = True
        '
        ' TabG_0
        '
        Me.TabG_0.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_0.BackgroundImage = CType(resources.GetObject("TabG_0.BackgroundImage"), System.Drawing.Image)
        Me.TabG_0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_0.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_0.FlatAppearance.BorderSize = 2
        Me.TabG_0.Location = New System.Drawing.Point(647, 3)
        Me.TabG_0.Name = "TabG_0"
        Me.TabG_0.Size = New System.Drawing.Size(65, 30)
        Me.TabG_0.TabIndex = 10
        Me.TabG_0.Tag = "0"
        Me.ToolTip.SetToolTip(Me.TabG_0, "Flintwood Elements")
        Me.TabG_0.UseVisualStyleBackColor = True
        '
        ' TabG_10
        '
        Me.TabG_10.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_10.BackgroundImage = CType(resources.GetObject("TabG_10.BackgroundImage"), System.Drawing.Image)
        Me.TabG_10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_10.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_10.FlatAppearance.BorderSize = 2
        Me.TabG_10.Location = New System.Drawing.Point(449, 3)
        Me.TabG_10.Name = "TabG_10"
        Me.TabG_10.Size = New System.Drawing.Size(65, 30)
        Me.TabG_10.TabIndex = 10
        Me.TabG_10.Tag = "10"
        Me.ToolTip.SetToolTip(Me.TabG_10, "Acoustic Square Profile Elements")
        Me.TabG_10.UseVisualStyleBackColor = True
        '
        ' TabG_8
        '
        Me.TabG_8.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_8.BackgroundImage = CType(resources.GetObject("TabG_8.BackgroundImage"), System.Drawing.Image)
        Me.TabG_8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_8.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_8.FlatAppearance.BorderSize = 2
        Me.TabG_8.Location = New System.Drawing.Point(515, 33)
        Me.TabG_8.Name = "TabG_8"
        Me.TabG_8.Size = New System.Drawing.Size(65, 30)
        Me.TabG_8.TabIndex = 5
        Me.TabG_8.Tag = "8"
        Me.ToolTip.SetToolTip(Me.TabG_8, "Architectural Elements")
        Me.TabG_8.UseVisualStyleBackColor = True
        '
        ' TabG_3
        '
        Me.TabG_3.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_3.BackgroundImage = CType(resources.GetObject("TabG_3.BackgroundImage"), System.Drawing.Image)
        Me.TabG_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_3.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_3.FlatAppearance.BorderSize = 2
        Me.TabG_3.Location = New System.Drawing.Point(383, 33)
        Me.TabG_3.Name = "TabG_3"
        Me.TabG_3.Size = New System.Drawing.Size(65, 30)
        Me.TabG_3.TabIndex = 4
        Me.TabG_3.Tag = "3"
        Me.ToolTip.SetToolTip(Me.TabG_3, "Whiteboard Elements")
        Me.TabG_3.UseVisualStyleBackColor = True
        '
        ' TabG_12
        '
        Me.TabG_12.Appearance = System.Windows.Forms.Appearance.Button
        Me.TabG_12.BackgroundImage = CType(resources.GetObject("TabG_12.BackgroundImage"), System.Drawing.Image)
        Me.TabG_12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabG_12.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TabG_12.FlatAppearance.BorderColor = System.Drawing.Color.Purple
        Me.TabG_12.FlatAppearance.BorderSize = 2
        Me.TabG_12.Location = New System.Drawing.Point(581, 3)
        Me.TabG_12.Name = "TabG_12"
        Me.TabG_12.Size = New System.Drawing.Size(65, 30)
        Me.TabG_12.TabIndex = 46
        Me.TabG_12.Tag = "12"
        Me.ToolTip.SetToolTip(Me.TabG_12, "Access Door/Power/Communications Elements")
        Me.TabG_12.UseVisualStyleBackColor = True
        '
        ' mnuPopupTile
        '
        Me.mnuPopupTile.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTileColor, Me.mnuCatalogView_Tile, Me.mnuMakeSpecials, Me.munRemoveSpecials, Me.ToolStripSeparator3, Me.mnuInsertTile, Me.mnuDeleteTile, Me.mnuInput, Me.ToolStripSeparator11, Me.mnuTileProperties})
        Me.mnuPopupTile.Name = "mnuPopupTile"
        Me.mnuPopupTile.Size = New System.Drawing.Size(174, 192)
        '
        ' mnuTileColor
        '
        Me.mnuTileColor.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTileToDefault, Me.mnuDefaultToTile, Me.ToolStripSeparator12, Me.mnuEditColor})
        Me.mnuTileColor.Image = CType(resources.GetObject("mnuTileColor.Image"), System.Drawing.Image)
        Me.mnuTileColor.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTileColor.Name = "mnuTileColor"
        Me.mnuTileColor.Size = New System.Drawing.Size(173, 22)
        Me.mnuTileColor.Text = "Edit Color"
        '
        ' mnuTileToDefault
        '
        Me.mnuTileToDefault.Image = CType(resources.GetObject("mnuTileToDefault.Image"), System.Drawing.Image)
        Me.mnuTileToDefault.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTileToDefault.Name = "mnuTileToDefault"
        Me.mnuTileToDefault.Size = New System.Drawing.Size(188, 22)
        Me.mnuTileToDefault.Text = "Set Tile to Default Color"
        '
        ' mnuDefaultToTile
        '
        Me.mnuDefaultToTile.Image = CType(resources.GetObject("mnuDefaultToTile.Image"), System.Drawing.Image)
        Me.mnuDefaultToTile.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuDefaultToTile.Name = "mnuDefaultToTile"
        Me.mnuDefaultToTile.Size = New System.Drawing.Size(188, 22)
        Me.mnuDefaultToTile.Text = "Set Default to Tile Color"
        '
        ' ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(185, 6)
        '
        ' mnuEditColor
        '
        Me.mnuEditColor.Image = CType(resources.GetObject("mnuEditColor.Image"), System.Drawing.Image)
        Me.mnuEditColor.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuEditColor.Name = "mnuEditColor"
        Me.mnuEditColor.Size = New System.Drawing.Size(188, 22)
        Me.mnuEditColor.Text = "Edit Color"
        '
        ' mnuCatalogView_Tile
        '
        Me.mnuCatalogView_Tile.Image = CType(resources.GetObject("mnuCatalogView_Tile.Image"), System.Drawing.Image)
        Me.mnuCatalogView_Tile.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuCatalogView_Tile.Name = "mnuCatalogView_Tile"
        Me.mnuCatalogView_Tile.Size = New System.Drawing.Size(173, 22)
        Me.mnuCatalogView_Tile.Text = "Catalog View"
        '
        ' mnuMakeSpecials
        '
        Me.mnuMakeSpecials.Image = CType(resources.GetObject("mnuMakeSpecials.Image"), System.Drawing.Image)
        Me.mnuMakeSpecials.Name = "mnuMakeSpecials"
        Me.mnuMakeSpecials.Size = New System.Drawing.Size(173, 22)
        Me.mnuMakeSpecials.Text = "Make Specials"
        '
        ' munRemoveSpecials
        '
        Me.munRemoveSpecials.Image = CType(resources.GetObject("munRemoveSpecials.Image"), System.Drawing.Image)
        Me.munRemoveSpecials.ImageTransparentColor = System.Drawing.Color.White
        Me.munRemoveSpecials.Name = "munRemoveSpecials"
        Me.munRemoveSpecials.Size = New System.Drawing.Size(173, 22)
        Me.munRemoveSpecials.Text = "Remove Special"
        '
        ' ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(170, 6)
        '
        ' mnuInsertTile
        '
        Me.mnuInsertTile.Image = CType(resources.GetObject("mnuInsertTile.Image"), System.Drawing.Image)
        Me.mnuInsertTile.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuInsertTile.Name = "mnuInsertTile"
        Me.mnuInsertTile.Size = New System.Drawing.Size(173, 22)
        Me.mnuInsertTile.Text = "Copy/Insert Element"
        '
        ' mnuDeleteTile
        '
        Me.mnuDeleteTile.Image = CType(resources.GetObject("mnuDeleteTile.Image"), System.Drawing.Image)
        Me.mnuDeleteTile.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuDeleteTile.Name = "mnuDeleteTile"
        Me.mnuDeleteTile.Size = New System.Drawing.Size(173, 22)
        Me.mnuDeleteTile.Text = "Delete Element"
        '
        ' mnuInput
        '
        Me.mnuInput.Name = "mnuInput"
        Me.mnuInput.Size = New System.Drawing.Size(173, 22)
        Me.mnuInput.Text = "Input Special Name"
        Me.mnuInput.Visible = False
        '
        ' ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(170, 6)
        '
        ' mnuTileProperties
        '
        Me.mnuTileProperties.Image = CType(resources.GetObject("mnuTileProperties.Image"), System.Drawing.Image)
        Me.mnuTileProperties.ImageTransparentColor = System.Drawing.Color.White
        Me.mnuTileProperties.Name = "mnuTileProperties"
        Me.mnuTileProperties.Size = New System.Drawing.Size(173, 22)
        Me.mnuTileProperties.Text = "Properties"
        '
        ' StatusBar
        '
        Me.StatusBar.AllowMerge = False
        Me.StatusBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel0, Me.ToolStripStatusLabel7, Me.ToolStripStatusLabel8, Me.picStatusBarColor})
        Me.StatusBar.Location = New System.Drawing.Point(0, 503)
        Me.StatusBar.Name = "StatusBar"
        Me.StatusBar.Size = New System.Drawing.Size(856, 24)
        Me.StatusBar.SizingGrip = False
        Me.StatusBar.Stretch = False
        Me.StatusBar.TabIndex = 85
        '
        ' ToolStripStatusLabel0
        '
        Me.ToolStripStatusLabel0.AutoSize = False
        Me.ToolStripStatusLabel0.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel0.Image = CType(resources.GetObject("ToolStripStatusLabel0.Image"), System.Drawing.Image)
        Me.ToolStripStatusLabel0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripStatusLabel0.Name = "ToolStripStatusLabel0"
        Me.ToolStripStatusLabel0.Size = New System.Drawing.Size(600, 19)
        Me.ToolStripStatusLabel0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        ' ToolStripStatusLabel7
        '
        Me.ToolStripStatusLabel7.AutoSize = False
        Me.ToolStripStatusLabel7.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripStatusLabel7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripStatusLabel7.Name = "ToolStripStatusLabel7"
        Me.ToolStripStatusLabel7.Size = New System.Drawing.Size(100, 19)
        Me.ToolStripStatusLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        ' ToolStripStatusLabel8
        '
        Me.ToolStripStatusLabel8.AutoSize = False
        Me.ToolStripStatusLabel8.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.ToolStripStatusLabel8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripStatusLabel8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripStatusLabel8.Name = "ToolStripStatusLabel8"
        Me.ToolStripStatusLabel8.Size = New System.Drawing.Size(135, 19)
        '
        ' picStatusBarColor
        '
        Me.picStatusBarColor.AutoSize = False
        Me.picStatusBarColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.picStatusBarColor.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.picStatusBarColor.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.picStatusBarColor.Name = "picStatusBarColor"
        Me.picStatusBarColor.Size = New System.Drawing.Size(20, 19)
        Me.picStatusBarColor.ToolTipText = "Default Fabric Color"
        '
        'pnlGroup
        '
        Me.pnlGroup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlGroup.AutoSize = True
        Me.pnlGroup.BackColor = System.Drawing.Color.Transparent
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
        Me.pnlGroup.Controls.Add(Me.TabG_12)
        Me.pnlGroup.Controls.Add(Me.fraPanelInfo)
        Me.pnlGroup.Controls.Add(Me.Tab_Page6)
        Me.pnlGroup.Controls.Add(Me.Tab_Page8)
        Me.pnlGroup.Controls.Add(Me.Tab_Page11)
        Me.pnlGroup.Controls.Add(Me.Tab_Page3)
        Me.pnlGroup.Controls.Add(Me.Tab_Page12)
        Me.pnlGroup.Controls.Add(Me.Tab_Page9)
        Me.pnlGroup.Controls.Add(Me.Tab_Page10)
        Me.pnlGroup.Controls.Add(Me.Tab_Page7)
        Me.pnlGroup.Controls.Add(Me.Tab_Page5)
        Me.pnlGroup.Controls.Add(Me.Tab_Page4)
        Me.pnlGroup.Controls.Add(Me.Tab_Page1)
        Me.pnlGroup.Controls.Add(Me.Tab_Page2)
        Me.pnlGroup.Controls.Add(Me.Tab_Page0)
        Me.pnlGroup.Location = New System.Drawing.Point(0, 50)
        Me.pnlGroup.Name = "pnlGroup"
        Me.pnlGroup.Size = New System.Drawing.Size(857, 441)
        Me.pnlGroup.TabIndex = 115
        '
        'fraSave
        '
        Me.fraSave.Controls.Add(Me.txtPanelTypeDescription)
        Me.fraSave.Controls.Add(Me.Label64)
        Me.fraSave.Controls.Add(Me.lstTypesList)
        Me.fraSave.Controls.Add(Me.cboTypes)
        Me.fraSave.Controls.Add(Me.btnSaveType)
        Me.fraSave.Controls.Add(Me.Label127)
        Me.fraSave.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fraSave.Location = New System.Drawing.Point(718, 3)
        Me.fraSave.Name = "fraSave"
        Me.fraSave.Size = New System.Drawing.Size(135, 203)
        Me.fraSave.TabIndex = 29
        Me.fraSave.TabStop = False
        Me.fraSave.Text = "Save Panel Type"
        '
        ' txtPanelTypeDescription
        '
        Me.txtPanelTypeDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPanelTypeDescription.Location = New System.Drawing.Point(2, 64)
        Me.txtPanelTypeDescription.Name = "txtPanelTypeDescription"
        Me.txtPanelTypeDescription.Size = New System.Drawing.Size(130, 20)
        Me.txtPanelTypeDescription.TabIndex = 2
        '
        ' Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(6, 13)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(90, 14)
        Me.Label64.TabIndex = 3
        Me.Label64.Text = "Panel Type Name"
        '
        ' lstTypesList
        '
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
        '
        ' cboTypes
        '
        Me.cboTypes.FormattingEnabled = True
        Me.cboTypes.Location = New System.Drawing.Point(2, 27)
        Me.cboTypes.MaxLength = 20
        Me.cboTypes.Name = "cboTypes"
        Me.cboTypes.Size = New System.Drawing.Size(105, 22)
        Me.cboTypes.TabIndex = 1
        '
        ' btnSaveType
        '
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
        '
        ' Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(6, 50)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(117, 14)
        Me.Label127.TabIndex = 5
        Me.Label127.Text = "Panel Type Description"
        '
        'pnlDesign
        '
        Me.pnlDesign.BackColor = System.Drawing.Color.White
        Me.pnlDesign.Controls.Add(Me.pnlType)
        Me.pnlDesign.Controls.Add(Me.picHeightBox)
        Me.pnlDesign.Controls.Add(Me.lblPanelType)
        Me.pnlDesign.Location = New System.Drawing.Point(8, 8)
        Me.pnlDesign.Name = "pnlDesign"
        Me.pnlDesign.Size = New System.Drawing.Size(362, 420)
        Me.pnlDesign.TabIndex = 2
        '
        'pnlType
        '
        Me.pnlType.BackColor = System.Drawing.Color.White
        Me.pnlType.ContextMenuStrip = Me.mnuPopupPanel
        Me.pnlType.Controls.Add(Me.pnlTopTrim)
        Me.pnlType.Controls.Add(Me.pnlLablel4)
        Me.pnlType.Controls.Add(Me.pnlLablel3)
        Me.pnlType.Controls.Add(Me.pnlLablel2)
        Me.pnlType.Controls.Add(Me.pnlSideLabel)
        Me.pnlType.Controls.Add(Me.pnlLablel1)
        Me.pnlType.Controls.Add(Me.OutsidePanel_raceway)
        Me.pnlType.Controls.Add(Me.pnlLablel0)
        Me.pnlType.Controls.Add(Me.OutsidePanel_1)
        Me.pnlType.Controls.Add(Me.OutsidePanel_2)
        Me.pnlType.Controls.Add(Me.OutsidePanel_3)
        Me.pnlType.Controls.Add(Me.OutsidePanel_4)
        Me.pnlType.Controls.Add(Me.InsidePanel_4)
        Me.pnlType.Controls.Add(Me.InsidePanel_2)
        Me.pnlType.Controls.Add(Me.InsidePanel_1)
        Me.pnlType.Controls.Add(Me.InsidePanel_3)
        Me.pnlType.Controls.Add(Me.InsidePanel_raceway)
        Me.pnlType.Controls.Add(Me.InsidePanel_0)
        Me.pnlType.Controls.Add(Me.OutsidePanel_0)
        Me.pnlType.Location = New System.Drawing.Point(35, 95)
        Me.pnlType.Name = "pnlType"
        Me.pnlType.Size = New System.Drawing.Size(325, 322)
        Me.pnlType.TabIndex = 183
        '
        'pnlTopTrim
        '
        Me.pnlTopTrim.BackColor = System.Drawing.Color.Transparent
        Me.pnlTopTrim.Controls.Add(Me.lblTopTrimText)
        Me.pnlTopTrim.Controls.Add(Me.lblToptrim)
        Me.pnlTopTrim.Controls.Add(Me.picTopTrimOption)
        Me.pnlTopTrim.Location = New System.Drawing.Point(0, 0)
        Me.pnlTopTrim.Name = "pnlTopTrim"
        Me.pnlTopTrim.Size = New System.Drawing.Size(244, 16)
        Me.pnlTopTrim.TabIndex = 186
        Me.pnlTopTrim.Visible = False
        '
        ' lblTopTrimText
        '
        Me.lblTopTrimText.AutoSize = True
        Me.lblTopTrimText.BackColor = System.Drawing.Color.Transparent
        Me.lblTopTrimText.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTopTrimText.ForeColor = System.Drawing.Color.Black
        Me.lblTopTrimText.Location = New System.Drawing.Point(2, 1)
        Me.lblTopTrimText.Name = "lblTopTrimText"
        Me.lblTopTrimText.Size = New System.Drawing.Size(48, 14)
        Me.lblTopTrimText.TabIndex = 171
        Me.lblTopTrimText.Text = "Top Trim"
        Me.lblTopTrimText.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        ' lblToptrim
        '
        Me.lblToptrim.AutoSize = True
        Me.lblToptrim.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblToptrim.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblToptrim.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblToptrim.Location = New System.Drawing.Point(130, 1)
        Me.lblToptrim.Name = "lblToptrim"
        Me.lblToptrim.Size = New System.Drawing.Size(14, 14)
        Me.lblToptrim.TabIndex = 169
        Me.lblToptrim.Text = "N"
        '
        ' picTopTrimOption
        '
        Me.picTopTrimOption.BackColor = System.Drawing.Color.Transparent
        Me.picTopTrimOption.ContextMenuStrip = Me.mnuPopupPanel
        Me.picTopTrimOption.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picTopTrimOption.Location = New System.Drawing.Point(216, 2)
        Me.picTopTrimOption.Name = "picTopTrimOption"
        Me.picTopTrimOption.Size = New System.Drawing.Size(11, 11)
        Me.picTopTrimOption.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picTopTrimOption.TabIndex = 182
        Me.picTopTrimOption.TabStop = False
        Me.picTopTrimOption.Tag = "0"
        '
        'pnlLablel4
        '
        Me.pnlLablel4.Controls.Add(Me.lblPanelOut4)
        Me.pnlLablel4.Controls.Add(Me.outsidePic_4)
        Me.pnlLablel4.Location = New System.Drawing.Point(244, 187)
        Me.pnlLablel4.Name = "pnlLablel4"
        Me.pnlLablel4.Size = New System.Drawing.Size(80, 16)
        Me.pnlLablel4.TabIndex = 192
        Me.pnlLablel4.Tag = "4"
        Me.pnlLablel4.Visible = False
        '
        ' lblPanelOut4
        '
        Me.lblPanelOut4.AutoSize = True
        Me.lblPanelOut4.BackColor = System.Drawing.Color.Transparent
        Me.lblPanelOut4.ContextMenuStrip = Me.mnuPopupPanel
        Me.lblPanelOut4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPanelOut4.ForeColor = System.Drawing.Color.Black
        Me.lblPanelOut4.Location = New System.Drawing.Point(1, 1)
        Me.lblPanelOut4.Name = "lblPanelOut4"
        Me.lblPanelOut4.Size = New System.Drawing.Size(51, 14)
        Me.lblPanelOut4.TabIndex = 177
        Me.lblPanelOut4.Tag = "4"
        Me.lblPanelOut4.Text = "Add - On"
        Me.lblPanelOut4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        ' outsidePic_4
        '
        Me.outsidePic_4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.outsidePic_4.BackColor = System.Drawing.Color.Transparent
        Me.outsidePic_4.ContextMenuStrip = Me.mnuPopupPanel
        Me.outsidePic_4.Location = New System.Drawing.Point(66, 2)
        Me.outsidePic_4.Name = "outsidePic_4"
        Me.outsidePic_4.Size = New System.Drawing.Size(11, 11)
        Me.outsidePic_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.outsidePic_4.TabIndex = 181
        Me.outsidePic_4.TabStop = False
        Me.outsidePic_4.Tag = "4"
        '
        'pnlLablel3
        '
        Me.pnlLablel3.Controls.Add(Me.lblPanelOut3)
        Me.pnlLablel3.Controls.Add(Me.outsidePic_3)
        Me.pnlLablel3.Location = New System.Drawing.Point(244, 208)
        Me.pnlLablel3.Name = "pnlLablel3"
        Me.pnlLablel3.Size = New System.Drawing.Size(80, 16)
        Me.pnlLablel3.TabIndex = 191
        Me.pnlLablel3.Tag = "3"
        Me.pnlLablel3.Visible = False
        '
        ' lblPanelOut3
        '
        Me.lblPanelOut3.AutoSize = True
        Me.lblPanelOut3.BackColor = System.Drawing.Color.Transparent
        Me.lblPanelOut3.ContextMenuStrip = Me.mnuPopupPanel
        Me.lblPanelOut3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPanelOut3.ForeColor = System.Drawing.Color.Black
        Me.lblPanelOut3.Location = New System.Drawing.Point(1, 1)
        Me.lblPanelOut3.Name = "lblPanelOut3"
        Me.lblPanelOut3.Size = New System.Drawing.Size(51, 14)
        Me.lblPanelOut3.TabIndex = 177
        Me.lblPanelOut3.Tag = "3"
        Me.lblPanelOut3.Text = "Add - On"
        Me.lblPanelOut3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        ' outsidePic_3
        '
        Me.outsidePic_3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.outsidePic_3.BackColor = System.Drawing.Color.Transparent
        Me.outsidePic_3.ContextMenuStrip = Me.mnuPopupPanel
        Me.outsidePic_3.Location = New System.Drawing.Point(66, 2)
        Me.outsidePic_3.Name = "outsidePic_3"
        Me.outsidePic_3.Size = New System.Drawing.Size(11, 11)
        Me.outsidePic_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.outsidePic_3.TabIndex = 182
        Me.outsidePic_3.TabStop = False
        Me.outsidePic_3.Tag = "3"
        '
        'pnlLablel2
        '
        Me.pnlLablel2.Controls.Add(Me.lblPanelOut2)
        Me.pnlLablel2.Controls.Add(Me.outsidePic_2)
        Me.pnlLablel2.Location = New System.Drawing.Point(244, 228)
        Me.pnlLablel2.Name = "pnlLablel2"
        Me.pnlLablel2.Size = New System.Drawing.Size(80, 16)
        Me.pnlLablel2.TabIndex = 190
        Me.pnlLablel2.Tag = "2"
        Me.pnlLablel2.Visible = False
        '
        ' lblPanelOut2
        '
        Me.lblPanelOut2.AutoSize = True
        Me.lblPanelOut2.BackColor = System.Drawing.Color.Transparent
        Me.lblPanelOut2.ContextMenuStrip = Me.mnuPopupPanel
        Me.lblPanelOut2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPanelOut2.ForeColor = System.Drawing.Color.Black
        Me.lblPanelOut2.Location = New System.Drawing.Point(1, 1)
        Me.lblPanelOut2.Name = "lblPanelOut2"
        Me.lblPanelOut2.Size = New System.Drawing.Size(51, 14)
        Me.lblPanelOut2.TabIndex = 177
        Me.lblPanelOut2.Tag = "2"
        Me.lblPanelOut2.Text = "Add - On"
        Me.lblPanelOut2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        ' outsidePic_2
        '
        Me.outsidePic_2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.outsidePic_2.BackColor = System.Drawing.Color.Transparent
        Me.outsidePic_2.ContextMenuStrip = Me.mnuPopupPanel
        Me.outsidePic_2.Location = New System.Drawing.Point(66, 2)
        Me.outsidePic_2.Name = "outsidePic_2"
        Me.outsidePic_2.Size = New System.Drawing.Size(11, 11)
        Me.outsidePic_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.outsidePic_2.TabIndex = 181
        Me.outsidePic_2.TabStop = False
        Me.outsidePic_2.Tag = "2"
        '
        'pnlSideLabel
        '
        Me.pnlSideLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlSideLabel.Controls.Add(Me.lblOutside)
        Me.pnlSideLabel.Controls.Add(Me.lblInside)
        Me.pnlSideLabel.Controls.Add(Me.lblDoorSwing)
        Me.pnlSideLabel.Location = New System.Drawing.Point(0, 306)
        Me.pnlSideLabel.Name = "pnlSideLabel"
        Me.pnlSideLabel.Size = New System.Drawing.Size(244, 16)
        Me.pnlSideLabel.TabIndex = 185
        '
        ' lblOutside
        '
        Me.lblOutside.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblOutside.AutoSize = True
        Me.lblOutside.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutside.ForeColor = System.Drawing.Color.Black
        Me.lblOutside.Location = New System.Drawing.Point(30, 1)
        Me.lblOutside.Name = "lblOutside"
        Me.lblOutside.Size = New System.Drawing.Size(44, 14)
        Me.lblOutside.TabIndex = 7
        Me.lblOutside.Text = "Outside"
        '
        ' lblInside
        '
        Me.lblInside.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblInside.AutoSize = True
        Me.lblInside.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInside.ForeColor = System.Drawing.Color.Black
        Me.lblInside.Location = New System.Drawing.Point(168, 1)
        Me.lblInside.Name = "lblInside"
        Me.lblInside.Size = New System.Drawing.Size(35, 14)
        Me.lblInside.TabIndex = 8
        Me.lblInside.Text = "Inside"
        '
        ' lblDoorSwing
        '
        Me.lblDoorSwing.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDoorSwing.AutoSize = True
        Me.lblDoorSwing.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblDoorSwing.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDoorSwing.ForeColor = System.Drawing.Color.Fuchsia
        Me.lblDoorSwing.Location = New System.Drawing.Point(114, 1)
        Me.lblDoorSwing.Name = "lblDoorSwing"
        Me.lblDoorSwing.Size = New System.Drawing.Size(14, 14)
        Me.lblDoorSwing.TabIndex = 170
        Me.lblDoorSwing.Text = "L"
        Me.lblDoorSwing.Visible = False
        '
        'pnlLablel1
        '
        Me.pnlLablel1.Controls.Add(Me.lblPanelOut1)
        Me.pnlLablel1.Controls.Add(Me.outsidePic_1)
        Me.pnlLablel1.Location = New System.Drawing.Point(244, 247)
        Me.pnlLablel1.Name = "pnlLablel1"
        Me.pnlLablel1.Size = New System.Drawing.Size(80, 16)
        Me.pnlLablel1.TabIndex = 189
        Me.pnlLablel1.Tag = "1"
        Me.pnlLablel1.Visible = False
        '
        ' lblPanelOut1
        '
        Me.lblPanelOut1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPanelOut1.AutoSize = True
        Me.lblPanelOut1.BackColor = System.Drawing.Color.Transparent
        Me.lblPanelOut1.ContextMenuStrip = Me.mnuPopupPanel
        Me.lblPanelOut1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPanelOut1.ForeColor = System.Drawing.Color.Black
        Me.lblPanelOut1.Location = New System.Drawing.Point(1, 1)
        Me.lblPanelOut1.Name = "lblPanelOut1"
        Me.lblPanelOut1.Size = New System.Drawing.Size(51, 14)
        Me.lblPanelOut1.TabIndex = 177
        Me.lblPanelOut1.Tag = "1"
        Me.lblPanelOut1.Text = "Add - On"
        Me.lblPanelOut1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        ' outsidePic_1
        '
        Me.outsidePic_1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.outsidePic_1.BackColor = System.Drawing.Color.Transparent
        Me.outsidePic_1.ContextMenuStrip = Me.mnuPopupPanel
        Me.outsidePic_1.Location = New System.Drawing.Point(66, 2)
        Me.outsidePic_1.Name = "outsidePic_1"
        Me.outsidePic_1.Size = New System.Drawing.Size(11, 11)
        Me.outsidePic_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.outsidePic_1.TabIndex = 181
    End Sub
End Class
