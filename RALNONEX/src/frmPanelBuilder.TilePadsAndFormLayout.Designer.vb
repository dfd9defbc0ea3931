Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Tag = "New"
        Me.ToolStripButton1.ToolTipText = "New panel type"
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
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.White
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Tag = "SaveAs"
        Me.ToolStripButton4.Text = "ToolStripButton1"
        Me.ToolStripButton4.ToolTipText = "Save As"
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        Me.btPrintpreview.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btPrintpreview.Image = CType(resources.GetObject("btPrintpreview.Image"), System.Drawing.Image)
        Me.btPrintpreview.ImageTransparentColor = System.Drawing.Color.White
        Me.btPrintpreview.Name = "btPrintpreview"
        Me.btPrintpreview.Size = New System.Drawing.Size(23, 22)
        Me.btPrintpreview.Tag = "Preview"
        Me.btPrintpreview.Text = "Preview Panel Type"
        Me.btPrintpreview.ToolTipText = "Preview Panel Type"
        Me.btPrint.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btPrint.Image = CType(resources.GetObject("btPrint.Image"), System.Drawing.Image)
        Me.btPrint.ImageTransparentColor = System.Drawing.Color.White
        Me.btPrint.Name = "btPrint"
        Me.btPrint.Size = New System.Drawing.Size(23, 22)
        Me.btPrint.Tag = "Print"
        Me.btPrint.ToolTipText = "Print.."
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(6, 25)
        Me.btPN.Checked = True
        Me.btPN.CheckState = System.Windows.Forms.CheckState.Checked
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
        Me.btGraphic.ToolTipText = "Show Graphic"
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(6, 25)
        Me.btCatalogView.Checked = True
        Me.btCatalogView.CheckState = System.Windows.Forms.CheckState.Checked
        Me.btCatalogView.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btCatalogView.Image = CType(resources.GetObject("btCatalogView.Image"), System.Drawing.Image)
        Me.btCatalogView.ImageTransparentColor = System.Drawing.Color.White
        Me.btCatalogView.Name = "btCatalogView"
        Me.btCatalogView.Size = New System.Drawing.Size(23, 22)
        Me.btCatalogView.Tag = "Catalog"
        Me.btOnTop.Checked = True
        Me.btOnTop.CheckState = System.Windows.Forms.CheckState.Checked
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
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(6, 25)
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
        Me.StatusBar.AllowMerge = False
        Me.StatusBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel0, Me.ToolStripStatusLabel7, Me.ToolStripStatusLabel8, Me.picStatusBarColor})
        Me.StatusBar.Location = New System.Drawing.Point(0, 534)
        Me.StatusBar.Name = "StatusBar"
        Me.StatusBar.Size = New System.Drawing.Size(802, 24)
        Me.StatusBar.SizingGrip = False
        Me.StatusBar.Stretch = False
        Me.StatusBar.TabIndex = 168
        Me.ToolStripStatusLabel0.AutoSize = False
        Me.ToolStripStatusLabel0.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel0.Image = CType(resources.GetObject("ToolStripStatusLabel0.Image"), System.Drawing.Image)
        Me.ToolStripStatusLabel0.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripStatusLabel0.Name = "ToolStripStatusLabel0"
        Me.ToolStripStatusLabel0.Size = New System.Drawing.Size(540, 19)
        Me.ToolStripStatusLabel0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripStatusLabel7.AutoSize = False
        Me.ToolStripStatusLabel7.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripStatusLabel7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripStatusLabel7.Name = "ToolStripStatusLabel7"
        Me.ToolStripStatusLabel7.Size = New System.Drawing.Size(100, 19)
        Me.ToolStripStatusLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripStatusLabel8.AutoSize = False
        Me.ToolStripStatusLabel8.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripStatusLabel8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripStatusLabel8.Name = "ToolStripStatusLabel8"
        Me.ToolStripStatusLabel8.Size = New System.Drawing.Size(140, 19)
        Me.picStatusBarColor.AutoSize = False
        Me.picStatusBarColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.picStatusBarColor.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.picStatusBarColor.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.picStatusBarColor.Name = "picStatusBarColor"
        Me.picStatusBarColor.Size = New System.Drawing.Size(20, 19)
        Me.picStatusBarColor.ToolTipText = "Default Fabric Color"
        Me.Riepad16.AConfiguration = RIEPAD.AccessoryConfigurations.None
        Me.Riepad16.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Riepad16.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Riepad16.Caption = "Fabric"
        Me.Riepad16.Complete = False
        Me.Riepad16.ContextMenuStrip = Me.mnuPopupTile
        Me.Riepad16.Imported = False
        Me.Riepad16.Index = 0
        Me.Riepad16.Level = 0
        Me.Riepad16.Location = New System.Drawing.Point(742, 587)
        Me.Riepad16.Name = "Riepad16"
        Me.Riepad16.PanelLocation = RIEPAD.PanelLocations.Panel2sides
        Me.Riepad16.PartNumber = Nothing
        Me.Riepad16.Picture = Nothing
        Me.Riepad16.Place_Type = RIEPAD.Types.None_PT
        Me.Riepad16.Placeable = RIEPAD.PlacementConstants.Place_Default
        Me.Riepad16.Placed = False
        Me.Riepad16.PlacedColor = System.Drawing.Color.Empty
        Me.Riepad16.PlacedLeft = 0
        Me.Riepad16.PlacedLevel = 0
        Me.Riepad16.PlacedLocation = RIEPAD.PanelLocations.Panel2sides
        Me.Riepad16.PlacedTop = 0
        Me.Riepad16.ServiceBeamPower = RIEPAD.ServiceBeamPowerOptions.NP
        Me.Riepad16.Size = New System.Drawing.Size(115, 24)
        Me.Riepad16.StackOnLevel = 0
        Me.Riepad16.TabIndex = 189
        Me.Riepad16.Tag = "Fabric"
        Me.Riepad16.TileHeight = RIEPAD.Heights.TH_6
        Me.Riepad16.Type = RIEPAD.Types.Fabric
        Me.Riepad16.VeritcalPosition = 0
        Me.Riepad16.Visible = False
        Me.Riepad16.WConfiguration = RIEPAD.WhiteboardConfigurations.None
        Me.Riepad17.AConfiguration = RIEPAD.AccessoryConfigurations.None
        Me.Riepad17.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Riepad17.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Riepad17.Caption = "Fabric"
        Me.Riepad17.Complete = False
        Me.Riepad17.ContextMenuStrip = Me.mnuPopupTile
        Me.Riepad17.Imported = False
        Me.Riepad17.Index = 0
        Me.Riepad17.Level = 0
        Me.Riepad17.Location = New System.Drawing.Point(742, 587)
        Me.Riepad17.Name = "Riepad17"
        Me.Riepad17.PanelLocation = RIEPAD.PanelLocations.Panel2sides
        Me.Riepad17.PartNumber = Nothing
        Me.Riepad17.Picture = Nothing
        Me.Riepad17.Place_Type = RIEPAD.Types.None_PT
        Me.Riepad17.Placeable = RIEPAD.PlacementConstants.Place_Default
        Me.Riepad17.Placed = False
        Me.Riepad17.PlacedColor = System.Drawing.Color.Empty
        Me.Riepad17.PlacedLeft = 0
        Me.Riepad17.PlacedLevel = 0
        Me.Riepad17.PlacedLocation = RIEPAD.PanelLocations.Panel2sides
        Me.Riepad17.PlacedTop = 0
        Me.Riepad17.ServiceBeamPower = RIEPAD.ServiceBeamPowerOptions.NP
        Me.Riepad17.Size = New System.Drawing.Size(115, 24)
        Me.Riepad17.StackOnLevel = 0
        Me.Riepad17.TabIndex = 188
        Me.Riepad17.Tag = "Fabric"
        Me.Riepad17.TileHeight = RIEPAD.Heights.TH_6
        Me.Riepad17.Type = RIEPAD.Types.Fabric
        Me.Riepad17.VeritcalPosition = 0
        Me.Riepad17.Visible = False
        Me.Riepad17.WConfiguration = RIEPAD.WhiteboardConfigurations.None
        Me.Riepad18.AConfiguration = RIEPAD.AccessoryConfigurations.None
        Me.Riepad18.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Riepad18.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Riepad18.Caption = "Fabric"
        Me.Riepad18.Complete = False
        Me.Riepad18.ContextMenuStrip = Me.mnuPopupTile
        Me.Riepad18.Imported = False
        Me.Riepad18.Index = 0
        Me.Riepad18.Level = 0
        Me.Riepad18.Location = New System.Drawing.Point(742, 587)
        Me.Riepad18.Name = "Riepad18"
        Me.Riepad18.PanelLocation = RIEPAD.PanelLocations.Panel2sides
        Me.Riepad18.PartNumber = Nothing
        Me.Riepad18.Picture = Nothing
        Me.Riepad18.Place_Type = RIEPAD.Types.None_PT
        Me.Riepad18.Placeable = RIEPAD.PlacementConstants.Place_Default
        Me.Riepad18.Placed = False
        Me.Riepad18.PlacedColor = System.Drawing.Color.Empty
        Me.Riepad18.PlacedLeft = 0
        Me.Riepad18.PlacedLevel = 0
        Me.Riepad18.PlacedLocation = RIEPAD.PanelLocations.Panel2sides
        Me.Riepad18.PlacedTop = 0
        Me.Riepad18.ServiceBeamPower = RIEPAD.ServiceBeamPowerOptions.NP
        Me.Riepad18.Size = New System.Drawing.Size(115, 24)
        Me.Riepad18.StackOnLevel = 0
        Me.Riepad18.TabIndex = 187
        Me.Riepad18.Tag = "Fabric"
        Me.Riepad18.TileHeight = RIEPAD.Heights.TH_6
        Me.Riepad18.Type = RIEPAD.Types.Fabric
        Me.Riepad18.VeritcalPosition = 0
        Me.Riepad18.Visible = False
        Me.Riepad18.WConfiguration = RIEPAD.WhiteboardConfigurations.None
        Me.Riepad19.AConfiguration = RIEPAD.AccessoryConfigurations.None
        Me.Riepad19.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Riepad19.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Riepad19.Caption = "Fabric"
        Me.Riepad19.Complete = False
        Me.Riepad19.ContextMenuStrip = Me.mnuPopupTile
        Me.Riepad19.Imported = False
        Me.Riepad19.Index = 0
        Me.Riepad19.Level = 0
        Me.Riepad19.Location = New System.Drawing.Point(742, 587)
        Me.Riepad19.Name = "Riepad19"
        Me.Riepad19.PanelLocation = RIEPAD.PanelLocations.Panel2sides
        Me.Riepad19.PartNumber = Nothing
        Me.Riepad19.Picture = Nothing
        Me.Riepad19.Place_Type = RIEPAD.Types.None_PT
        Me.Riepad19.Placeable = RIEPAD.PlacementConstants.Place_Default
        Me.Riepad19.Placed = False
        Me.Riepad19.PlacedColor = System.Drawing.Color.Empty
        Me.Riepad19.PlacedLeft = 0
        Me.Riepad19.PlacedLevel = 0
        Me.Riepad19.PlacedLocation = RIEPAD.PanelLocations.Panel2sides
        Me.Riepad19.PlacedTop = 0
        Me.Riepad19.ServiceBeamPower = RIEPAD.ServiceBeamPowerOptions.NP
        Me.Riepad19.Size = New System.Drawing.Size(115, 24)
        Me.Riepad19.StackOnLevel = 0
        Me.Riepad19.TabIndex = 186
        Me.Riepad19.Tag = "Fabric"
        Me.Riepad19.TileHeight = RIEPAD.Heights.TH_6
        Me.Riepad19.Type = RIEPAD.Types.Fabric
        Me.Riepad19.VeritcalPosition = 0
        Me.Riepad19.Visible = False
        Me.Riepad19.WConfiguration = RIEPAD.WhiteboardConfigurations.None
        Me.Riepad8.AConfiguration = RIEPAD.AccessoryConfigurations.None
        Me.Riepad8.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Riepad8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Riepad8.Caption = "Fabric"
        Me.Riepad8.Complete = False
        Me.Riepad8.ContextMenuStrip = Me.mnuPopupTile
        Me.Riepad8.Imported = False
        Me.Riepad8.Index = 0
        Me.Riepad8.Level = 0
        Me.Riepad8.Location = New System.Drawing.Point(742, 587)
        Me.Riepad8.Name = "Riepad8"
        Me.Riepad8.PanelLocation = RIEPAD.PanelLocations.Panel2sides
        Me.Riepad8.PartNumber = Nothing
        Me.Riepad8.Picture = Nothing
        Me.Riepad8.Place_Type = RIEPAD.Types.None_PT
        Me.Riepad8.Placeable = RIEPAD.PlacementConstants.Place_Default
        Me.Riepad8.Placed = False
        Me.Riepad8.PlacedColor = System.Drawing.Color.Empty
        Me.Riepad8.PlacedLeft = 0
        Me.Riepad8.PlacedLevel = 0
        Me.Riepad8.PlacedLocation = RIEPAD.PanelLocations.Panel2sides
        Me.Riepad8.PlacedTop = 0
        Me.Riepad8.ServiceBeamPower = RIEPAD.ServiceBeamPowerOptions.NP
        Me.Riepad8.Size = New System.Drawing.Size(115, 24)
        Me.Riepad8.StackOnLevel = 0
        Me.Riepad8.TabIndex = 185
        Me.Riepad8.Tag = "Fabric"
        Me.Riepad8.TileHeight = RIEPAD.Heights.TH_6
        Me.Riepad8.Type = RIEPAD.Types.Fabric
        Me.Riepad8.VeritcalPosition = 0
        Me.Riepad8.Visible = False
        Me.Riepad8.WConfiguration = RIEPAD.WhiteboardConfigurations.None
        Me.Riepad9.AConfiguration = RIEPAD.AccessoryConfigurations.None
        Me.Riepad9.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Riepad9.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Riepad9.Caption = "Fabric"
        Me.Riepad9.Complete = False
        Me.Riepad9.ContextMenuStrip = Me.mnuPopupTile
        Me.Riepad9.Imported = False
        Me.Riepad9.Index = 0
        Me.Riepad9.Level = 0
        Me.Riepad9.Location = New System.Drawing.Point(742, 587)
        Me.Riepad9.Name = "Riepad9"
        Me.Riepad9.PanelLocation = RIEPAD.PanelLocations.Panel2sides
        Me.Riepad9.PartNumber = Nothing
        Me.Riepad9.Picture = Nothing
        Me.Riepad9.Place_Type = RIEPAD.Types.None_PT
        Me.Riepad9.Placeable = RIEPAD.PlacementConstants.Place_Default
        Me.Riepad9.Placed = False
        Me.Riepad9.PlacedColor = System.Drawing.Color.Empty
        Me.Riepad9.PlacedLeft = 0
        Me.Riepad9.PlacedLevel = 0
        Me.Riepad9.PlacedLocation = RIEPAD.PanelLocations.Panel2sides
        Me.Riepad9.PlacedTop = 0
        Me.Riepad9.ServiceBeamPower = RIEPAD.ServiceBeamPowerOptions.NP
        Me.Riepad9.Size = New System.Drawing.Size(115, 24)
        Me.Riepad9.StackOnLevel = 0
        Me.Riepad9.TabIndex = 184
        Me.Riepad9.Tag = "Fabric"
        Me.Riepad9.TileHeight = RIEPAD.Heights.TH_6
        Me.Riepad9.Type = RIEPAD.Types.Fabric
        Me.Riepad9.VeritcalPosition = 0
        Me.Riepad9.Visible = False
        Me.Riepad9.WConfiguration = RIEPAD.WhiteboardConfigurations.None
        Me.Riepad20.AConfiguration = RIEPAD.AccessoryConfigurations.None
        Me.Riepad20.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Riepad20.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Riepad20.Caption = "Fabric"
        Me.Riepad20.Complete = False
        Me.Riepad20.ContextMenuStrip = Me.mnuPopupTile
        Me.Riepad20.Imported = False
        Me.Riepad20.Index = 0
        Me.Riepad20.Level = 0
        Me.Riepad20.Location = New System.Drawing.Point(742, 587)
        Me.Riepad20.Name = "Riepad20"
        Me.Riepad20.PanelLocation = RIEPAD.PanelLocations.Panel2sides
        Me.Riepad20.PartNumber = Nothing
        Me.Riepad20.Picture = Nothing
        Me.Riepad20.Place_Type = RIEPAD.Types.None_PT
        Me.Riepad20.Placeable = RIEPAD.PlacementConstants.Place_Default
        Me.Riepad20.Placed = False
        Me.Riepad20.PlacedColor = System.Drawing.Color.Empty
        Me.Riepad20.PlacedLeft = 0
        Me.Riepad20.PlacedLevel = 0
        Me.Riepad20.PlacedLocation = RIEPAD.PanelLocations.Panel2sides
        Me.Riepad20.PlacedTop = 0
        Me.Riepad20.ServiceBeamPower = RIEPAD.ServiceBeamPowerOptions.NP
        Me.Riepad20.Size = New System.Drawing.Size(115, 24)
        Me.Riepad20.StackOnLevel = 0
        Me.Riepad20.TabIndex = 190
        Me.Riepad20.Tag = "Fabric"
        Me.Riepad20.TileHeight = RIEPAD.Heights.TH_6
        Me.Riepad20.Type = RIEPAD.Types.Fabric
        Me.Riepad20.VeritcalPosition = 0
        Me.Riepad20.Visible = False
        Me.Riepad20.WConfiguration = RIEPAD.WhiteboardConfigurations.None
        Me.Riepad10.AConfiguration = RIEPAD.AccessoryConfigurations.None
        Me.Riepad10.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Riepad10.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Riepad10.Caption = "Fabric"
        Me.Riepad10.Complete = False
        Me.Riepad10.ContextMenuStrip = Me.mnuPopupTile
        Me.Riepad10.Imported = False
        Me.Riepad10.Index = 0
        Me.Riepad10.Level = 0
        Me.Riepad10.Location = New System.Drawing.Point(742, 587)
        Me.Riepad10.Name = "Riepad10"
        Me.Riepad10.PanelLocation = RIEPAD.PanelLocations.Panel2sides
        Me.Riepad10.PartNumber = Nothing
        Me.Riepad10.Picture = Nothing
        Me.Riepad10.Place_Type = RIEPAD.Types.None_PT
        Me.Riepad10.Placeable = RIEPAD.PlacementConstants.Place_Default
        Me.Riepad10.Placed = False
        Me.Riepad10.PlacedColor = System.Drawing.Color.Empty
        Me.Riepad10.PlacedLeft = 0
        Me.Riepad10.PlacedLevel = 0
        Me.Riepad10.PlacedLocation = RIEPAD.PanelLocations.Panel2sides
        Me.Riepad10.PlacedTop = 0
        Me.Riepad10.ServiceBeamPower = RIEPAD.ServiceBeamPowerOptions.NP
        Me.Riepad10.Size = New System.Drawing.Size(115, 24)
        Me.Riepad10.StackOnLevel = 0
        Me.Riepad10.TabIndex = 183
        Me.Riepad10.Tag = "Fabric"
        Me.Riepad10.TileHeight = RIEPAD.Heights.TH_6
        Me.Riepad10.Type = RIEPAD.Types.Fabric
        Me.Riepad10.VeritcalPosition = 0
        Me.Riepad10.Visible = False
        Me.Riepad10.WConfiguration = RIEPAD.WhiteboardConfigurations.None
        Me.Riepad11.AConfiguration = RIEPAD.AccessoryConfigurations.None
        Me.Riepad11.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Riepad11.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Riepad11.Caption = "Fabric"
        Me.Riepad11.Complete = False
        Me.Riepad11.ContextMenuStrip = Me.mnuPopupTile
        Me.Riepad11.Imported = False
        Me.Riepad11.Index = 0
        Me.Riepad11.Level = 0
        Me.Riepad11.Location = New System.Drawing.Point(742, 587)
        Me.Riepad11.Name = "Riepad11"
        Me.Riepad11.PanelLocation = RIEPAD.PanelLocations.Panel2sides
        Me.Riepad11.PartNumber = Nothing
        Me.Riepad11.Picture = Nothing
        Me.Riepad11.Place_Type = RIEPAD.Types.None_PT
        Me.Riepad11.Placeable = RIEPAD.PlacementConstants.Place_Default
        Me.Riepad11.Placed = False
        Me.Riepad11.PlacedColor = System.Drawing.Color.Empty
        Me.Riepad11.PlacedLeft = 0
        Me.Riepad11.PlacedLevel = 0
        Me.Riepad11.PlacedLocation = RIEPAD.PanelLocations.Panel2sides
        Me.Riepad11.PlacedTop = 0
        Me.Riepad11.ServiceBeamPower = RIEPAD.ServiceBeamPowerOptions.NP
        Me.Riepad11.Size = New System.Drawing.Size(115, 24)
        Me.Riepad11.StackOnLevel = 0
        Me.Riepad11.TabIndex = 182
        Me.Riepad11.Tag = "Fabric"
        Me.Riepad11.TileHeight = RIEPAD.Heights.TH_6
        Me.Riepad11.Type = RIEPAD.Types.Fabric
        Me.Riepad11.VeritcalPosition = 0
        Me.Riepad11.Visible = False
        Me.Riepad11.WConfiguration = RIEPAD.WhiteboardConfigurations.None
        Me.Riepad12.AConfiguration = RIEPAD.AccessoryConfigurations.None
        Me.Riepad12.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Riepad12.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Riepad12.Caption = "Fabric"
        Me.Riepad12.Complete = False
        Me.Riepad12.ContextMenuStrip = Me.mnuPopupTile
        Me.Riepad12.Imported = False
        Me.Riepad12.Index = 0
        Me.Riepad12.Level = 0
        Me.Riepad12.Location = New System.Drawing.Point(742, 587)
        Me.Riepad12.Name = "Riepad12"
        Me.Riepad12.PanelLocation = RIEPAD.PanelLocations.Panel2sides
        Me.Riepad12.PartNumber = Nothing
        Me.Riepad12.Picture = Nothing
        Me.Riepad12.Place_Type = RIEPAD.Types.None_PT
        Me.Riepad12.Placeable = RIEPAD.PlacementConstants.Place_Default
        Me.Riepad12.Placed = False
        Me.Riepad12.PlacedColor = System.Drawing.Color.Empty
        Me.Riepad12.PlacedLeft = 0
        Me.Riepad12.PlacedLevel = 0
        Me.Riepad12.PlacedLocation = RIEPAD.PanelLocations.Panel2sides
        Me.Riepad12.PlacedTop = 0
        Me.Riepad12.ServiceBeamPower = RIEPAD.ServiceBeamPowerOptions.NP
        Me.Riepad12.Size = New System.Drawing.Size(115, 24)
        Me.Riepad12.StackOnLevel = 0
        Me.Riepad12.TabIndex = 181
        Me.Riepad12.Tag = "Fabric"
        Me.Riepad12.TileHeight = RIEPAD.Heights.TH_6
        Me.Riepad12.Type = RIEPAD.Types.Fabric
        Me.Riepad12.VeritcalPosition = 0
        Me.Riepad12.Visible = False
        Me.Riepad12.WConfiguration = RIEPAD.WhiteboardConfigurations.None
        Me.Riepad13.AConfiguration = RIEPAD.AccessoryConfigurations.None
        Me.Riepad13.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Riepad13.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Riepad13.Caption = "Fabric"
        Me.Riepad13.Complete = False
        Me.Riepad13.ContextMenuStrip = Me.mnuPopupTile
        Me.Riepad13.Imported = False
        Me.Riepad13.Index = 0
        Me.Riepad13.Level = 0
        Me.Riepad13.Location = New System.Drawing.Point(742, 587)
        Me.Riepad13.Name = "Riepad13"
        Me.Riepad13.PanelLocation = RIEPAD.PanelLocations.Panel2sides
        Me.Riepad13.PartNumber = Nothing
        Me.Riepad13.Picture = Nothing
        Me.Riepad13.Place_Type = RIEPAD.Types.None_PT
        Me.Riepad13.Placeable = RIEPAD.PlacementConstants.Place_Default
        Me.Riepad13.Placed = False
        Me.Riepad13.PlacedColor = System.Drawing.Color.Empty
        Me.Riepad13.PlacedLeft = 0
        Me.Riepad13.PlacedLevel = 0
        Me.Riepad13.PlacedLocation = RIEPAD.PanelLocations.Panel2sides
        Me.Riepad13.PlacedTop = 0
        Me.Riepad13.ServiceBeamPower = RIEPAD.ServiceBeamPowerOptions.NP
        Me.Riepad13.Size = New System.Drawing.Size(115, 24)
        Me.Riepad13.StackOnLevel = 0
        Me.Riepad13.TabIndex = 180
        Me.Riepad13.Tag = "Fabric"
        Me.Riepad13.TileHeight = RIEPAD.Heights.TH_6
        Me.Riepad13.Type = RIEPAD.Types.Fabric
        Me.Riepad13.VeritcalPosition = 0
        Me.Riepad13.Visible = False
        Me.Riepad13.WConfiguration = RIEPAD.WhiteboardConfigurations.None
        Me.Riepad14.AConfiguration = RIEPAD.AccessoryConfigurations.None
        Me.Riepad14.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Riepad14.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Riepad14.Caption = "Fabric"
        Me.Riepad14.Complete = False
        Me.Riepad14.ContextMenuStrip = Me.mnuPopupTile
        Me.Riepad14.Imported = False
        Me.Riepad14.Index = 0
        Me.Riepad14.Level = 0
        Me.Riepad14.Location = New System.Drawing.Point(742, 587)
        Me.Riepad14.Name = "Riepad14"
        Me.Riepad14.PanelLocation = RIEPAD.PanelLocations.Panel2sides
        Me.Riepad14.PartNumber = Nothing
        Me.Riepad14.Picture = Nothing
        Me.Riepad14.Place_Type = RIEPAD.Types.None_PT
        Me.Riepad14.Placeable = RIEPAD.PlacementConstants.Place_Default
        Me.Riepad14.Placed = False
        Me.Riepad14.PlacedColor = System.Drawing.Color.Empty
        Me.Riepad14.PlacedLeft = 0
        Me.Riepad14.PlacedLevel = 0
        Me.Riepad14.PlacedLocation = RIEPAD.PanelLocations.Panel2sides
        Me.Riepad14.PlacedTop = 0
        Me.Riepad14.ServiceBeamPower = RIEPAD.ServiceBeamPowerOptions.NP
        Me.Riepad14.Size = New System.Drawing.Size(115, 24)
        Me.Riepad14.StackOnLevel = 0
        Me.Riepad14.TabIndex = 179
        Me.Riepad14.Tag = "Fabric"
        Me.Riepad14.TileHeight = RIEPAD.Heights.TH_6
        Me.Riepad14.Type = RIEPAD.Types.Fabric
        Me.Riepad14.VeritcalPosition = 0
        Me.Riepad14.Visible = False
        Me.Riepad14.WConfiguration = RIEPAD.WhiteboardConfigurations.None
        Me.Riepad15.AConfiguration = RIEPAD.AccessoryConfigurations.None
        Me.Riepad15.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Riepad15.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Riepad15.Caption = "Fabric"
        Me.Riepad15.Complete = False
        Me.Riepad15.ContextMenuStrip = Me.mnuPopupTile
        Me.Riepad15.Imported = False
        Me.Riepad15.Index = 0
        Me.Riepad15.Level = 0
        Me.Riepad15.Location = New System.Drawing.Point(742, 587)
        Me.Riepad15.Name = "Riepad15"
        Me.Riepad15.PanelLocation = RIEPAD.PanelLocations.Panel2sides
        Me.Riepad15.PartNumber = Nothing
        Me.Riepad15.Picture = Nothing
        Me.Riepad15.Place_Type = RIEPAD.Types.None_PT
        Me.Riepad15.Placeable = RIEPAD.PlacementConstants.Place_Default
        Me.Riepad15.Placed = False
        Me.Riepad15.PlacedColor = System.Drawing.Color.Empty
        Me.Riepad15.PlacedLeft = 0
        Me.Riepad15.PlacedLevel = 0
        Me.Riepad15.PlacedLocation = RIEPAD.PanelLocations.Panel2sides
        Me.Riepad15.PlacedTop = 0
        Me.Riepad15.ServiceBeamPower = RIEPAD.ServiceBeamPowerOptions.NP
        Me.Riepad15.Size = New System.Drawing.Size(115, 24)
        Me.Riepad15.StackOnLevel = 0
        Me.Riepad15.TabIndex = 178
        Me.Riepad15.Tag = "Fabric"
        Me.Riepad15.TileHeight = RIEPAD.Heights.TH_6
        Me.Riepad15.Type = RIEPAD.Types.Fabric
        Me.Riepad15.VeritcalPosition = 0
        Me.Riepad15.Visible = False
        Me.Riepad15.WConfiguration = RIEPAD.WhiteboardConfigurations.None
        Me.Riepad4.AConfiguration = RIEPAD.AccessoryConfigurations.None
        Me.Riepad4.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Riepad4.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Riepad4.Caption = "Fabric"
        Me.Riepad4.Complete = False
        Me.Riepad4.ContextMenuStrip = Me.mnuPopupTile
        Me.Riepad4.Imported = False
        Me.Riepad4.Index = 0
        Me.Riepad4.Level = 0
        Me.Riepad4.Location = New System.Drawing.Point(742, 587)
        Me.Riepad4.Name = "Riepad4"
        Me.Riepad4.PanelLocation = RIEPAD.PanelLocations.Panel2sides
        Me.Riepad4.PartNumber = Nothing
        Me.Riepad4.Picture = Nothing
        Me.Riepad4.Place_Type = RIEPAD.Types.None_PT
        Me.Riepad4.Placeable = RIEPAD.PlacementConstants.Place_Default
        Me.Riepad4.Placed = False
        Me.Riepad4.PlacedColor = System.Drawing.Color.Empty
        Me.Riepad4.PlacedLeft = 0
        Me.Riepad4.PlacedLevel = 0
        Me.Riepad4.PlacedLocation = RIEPAD.PanelLocations.Panel2sides
        Me.Riepad4.PlacedTop = 0
        Me.Riepad4.ServiceBeamPower = RIEPAD.ServiceBeamPowerOptions.NP
        Me.Riepad4.Size = New System.Drawing.Size(115, 24)
        Me.Riepad4.StackOnLevel = 0
        Me.Riepad4.TabIndex = 176
        Me.Riepad4.Tag = "Fabric"
        Me.Riepad4.TileHeight = RIEPAD.Heights.TH_6
        Me.Riepad4.Type = RIEPAD.Types.Fabric
        Me.Riepad4.VeritcalPosition = 0
        Me.Riepad4.Visible = False
        Me.Riepad4.WConfiguration = RIEPAD.WhiteboardConfigurations.None
        Me.Riepad5.AConfiguration = RIEPAD.AccessoryConfigurations.None
        Me.Riepad5.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Riepad5.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Riepad5.Caption = "Fabric"
        Me.Riepad5.Complete = False
        Me.Riepad5.ContextMenuStrip = Me.mnuPopupTile
        Me.Riepad5.Imported = False
        Me.Riepad5.Index = 0
        Me.Riepad5.Level = 0
        Me.Riepad5.Location = New System.Drawing.Point(742, 587)
        Me.Riepad5.Name = "Riepad5"
        Me.Riepad5.PanelLocation = RIEPAD.PanelLocations.Panel2sides
        Me.Riepad5.PartNumber = Nothing
        Me.Riepad5.Picture = Nothing
        Me.Riepad5.Place_Type = RIEPAD.Types.None_PT
        Me.Riepad5.Placeable = RIEPAD.PlacementConstants.Place_Default
        Me.Riepad5.Placed = False
        Me.Riepad5.PlacedColor = System.Drawing.Color.Empty
        Me.Riepad5.PlacedLeft = 0
        Me.Riepad5.PlacedLevel = 0
        Me.Riepad5.PlacedLocation = RIEPAD.PanelLocations.Panel2sides
        Me.Riepad5.PlacedTop = 0
        Me.Riepad5.ServiceBeamPower = RIEPAD.ServiceBeamPowerOptions.NP
        Me.Riepad5.Size = New System.Drawing.Size(115, 24)
        Me.Riepad5.StackOnLevel = 0
        Me.Riepad5.TabIndex = 175
        Me.Riepad5.Tag = "Fabric"
        Me.Riepad5.TileHeight = RIEPAD.Heights.TH_6
        Me.Riepad5.Type = RIEPAD.Types.Fabric
        Me.Riepad5.VeritcalPosition = 0
        Me.Riepad5.Visible = False
        Me.Riepad5.WConfiguration = RIEPAD.WhiteboardConfigurations.None
        Me.Riepad6.AConfiguration = RIEPAD.AccessoryConfigurations.None
        Me.Riepad6.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Riepad6.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Riepad6.Caption = "Fabric"
        Me.Riepad6.Complete = False
        Me.Riepad6.ContextMenuStrip = Me.mnuPopupTile
        Me.Riepad6.Imported = False
        Me.Riepad6.Index = 0
        Me.Riepad6.Level = 0
        Me.Riepad6.Location = New System.Drawing.Point(742, 587)
        Me.Riepad6.Name = "Riepad6"
        Me.Riepad6.PanelLocation = RIEPAD.PanelLocations.Panel2sides
        Me.Riepad6.PartNumber = Nothing
        Me.Riepad6.Picture = Nothing
        Me.Riepad6.Place_Type = RIEPAD.Types.None_PT
        Me.Riepad6.Placeable = RIEPAD.PlacementConstants.Place_Default
        Me.Riepad6.Placed = False
        Me.Riepad6.PlacedColor = System.Drawing.Color.Empty
        Me.Riepad6.PlacedLeft = 0
        Me.Riepad6.PlacedLevel = 0
        Me.Riepad6.PlacedLocation = RIEPAD.PanelLocations.Panel2sides
        Me.Riepad6.PlacedTop = 0
        Me.Riepad6.ServiceBeamPower = RIEPAD.ServiceBeamPowerOptions.NP
        Me.Riepad6.Size = New System.Drawing.Size(115, 24)
        Me.Riepad6.StackOnLevel = 0
        Me.Riepad6.TabIndex = 174
        Me.Riepad6.Tag = "Fabric"
        Me.Riepad6.TileHeight = RIEPAD.Heights.TH_6
        Me.Riepad6.Type = RIEPAD.Types.Fabric
        Me.Riepad6.VeritcalPosition = 0
        Me.Riepad6.Visible = False
        Me.Riepad6.WConfiguration = RIEPAD.WhiteboardConfigurations.None
        Me.Riepad7.AConfiguration = RIEPAD.AccessoryConfigurations.None
        Me.Riepad7.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Riepad7.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Riepad7.Caption = "Fabric"
        Me.Riepad7.Complete = False
        Me.Riepad7.ContextMenuStrip = Me.mnuPopupTile
        Me.Riepad7.Imported = False
        Me.Riepad7.Index = 0
        Me.Riepad7.Level = 0
        Me.Riepad7.Location = New System.Drawing.Point(742, 587)
        Me.Riepad7.Name = "Riepad7"
        Me.Riepad7.PanelLocation = RIEPAD.PanelLocations.Panel2sides
        Me.Riepad7.PartNumber = Nothing
        Me.Riepad7.Picture = Nothing
        Me.Riepad7.Place_Type = RIEPAD.Types.None_PT
        Me.Riepad7.Placeable = RIEPAD.PlacementConstants.Place_Default
        Me.Riepad7.Placed = False
        Me.Riepad7.PlacedColor = System.Drawing.Color.Empty
        Me.Riepad7.PlacedLeft = 0
        Me.Riepad7.PlacedLevel = 0
        Me.Riepad7.PlacedLocation = RIEPAD.PanelLocations.Panel2sides
        Me.Riepad7.PlacedTop = 0
        Me.Riepad7.ServiceBeamPower = RIEPAD.ServiceBeamPowerOptions.NP
        Me.Riepad7.Size = New System.Drawing.Size(115, 24)
        Me.Riepad7.StackOnLevel = 0
        Me.Riepad7.TabIndex = 173
        Me.Riepad7.Tag = "Fabric"
        Me.Riepad7.TileHeight = RIEPAD.Heights.TH_6
        Me.Riepad7.Type = RIEPAD.Types.Fabric
        Me.Riepad7.VeritcalPosition = 0
        Me.Riepad7.Visible = False
        Me.Riepad7.WConfiguration = RIEPAD.WhiteboardConfigurations.None
        Me.Riepad3.AConfiguration = RIEPAD.AccessoryConfigurations.None
        Me.Riepad3.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Riepad3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Riepad3.Caption = "Fabric"
        Me.Riepad3.Complete = False
        Me.Riepad3.ContextMenuStrip = Me.mnuPopupTile
        Me.Riepad3.Imported = False
        Me.Riepad3.Index = 0
        Me.Riepad3.Level = 0
        Me.Riepad3.Location = New System.Drawing.Point(742, 587)
        Me.Riepad3.Name = "Riepad3"
        Me.Riepad3.PanelLocation = RIEPAD.PanelLocations.Panel2sides
        Me.Riepad3.PartNumber = Nothing
        Me.Riepad3.Picture = Nothing
        Me.Riepad3.Place_Type = RIEPAD.Types.None_PT
        Me.Riepad3.Placeable = RIEPAD.PlacementConstants.Place_Default
        Me.Riepad3.Placed = False
        Me.Riepad3.PlacedColor = System.Drawing.Color.Empty
        Me.Riepad3.PlacedLeft = 0
        Me.Riepad3.PlacedLevel = 0
        Me.Riepad3.PlacedLocation = RIEPAD.PanelLocations.Panel2sides
        Me.Riepad3.PlacedTop = 0
        Me.Riepad3.ServiceBeamPower = RIEPAD.ServiceBeamPowerOptions.NP
        Me.Riepad3.Size = New System.Drawing.Size(115, 24)
        Me.Riepad3.StackOnLevel = 0
        Me.Riepad3.TabIndex = 172
        Me.Riepad3.Tag = "Fabric"
        Me.Riepad3.TileHeight = RIEPAD.Heights.TH_6
        Me.Riepad3.Type = RIEPAD.Types.Fabric
        Me.Riepad3.VeritcalPosition = 0
        Me.Riepad3.Visible = False
        Me.Riepad3.WConfiguration = RIEPAD.WhiteboardConfigurations.None
        Me.Riepad2.AConfiguration = RIEPAD.AccessoryConfigurations.None
        Me.Riepad2.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Riepad2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Riepad2.Caption = "Fabric"
        Me.Riepad2.Complete = False
        Me.Riepad2.ContextMenuStrip = Me.mnuPopupTile
        Me.Riepad2.Imported = False
        Me.Riepad2.Index = 0
        Me.Riepad2.Level = 0
        Me.Riepad2.Location = New System.Drawing.Point(742, 587)
        Me.Riepad2.Name = "Riepad2"
        Me.Riepad2.PanelLocation = RIEPAD.PanelLocations.Panel2sides
        Me.Riepad2.PartNumber = Nothing
        Me.Riepad2.Picture = Nothing
        Me.Riepad2.Place_Type = RIEPAD.Types.None_PT
        Me.Riepad2.Placeable = RIEPAD.PlacementConstants.Place_Default
        Me.Riepad2.Placed = False
        Me.Riepad2.PlacedColor = System.Drawing.Color.Empty
        Me.Riepad2.PlacedLeft = 0
        Me.Riepad2.PlacedLevel = 0
        Me.Riepad2.PlacedLocation = RIEPAD.PanelLocations.Panel2sides
        Me.Riepad2.PlacedTop = 0
        Me.Riepad2.ServiceBeamPower = RIEPAD.ServiceBeamPowerOptions.NP
        Me.Riepad2.Size = New System.Drawing.Size(115, 24)
        Me.Riepad2.StackOnLevel = 0
        Me.Riepad2.TabIndex = 171
        Me.Riepad2.Tag = "Fabric"
        Me.Riepad2.TileHeight = RIEPAD.Heights.TH_6
        Me.Riepad2.Type = RIEPAD.Types.Fabric
        Me.Riepad2.VeritcalPosition = 0
        Me.Riepad2.Visible = False
        Me.Riepad2.WConfiguration = RIEPAD.WhiteboardConfigurations.None
        Me.Riepad1.AConfiguration = RIEPAD.AccessoryConfigurations.None
        Me.Riepad1.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Riepad1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Riepad1.Caption = "Fabric"
        Me.Riepad1.Complete = False
        Me.Riepad1.ContextMenuStrip = Me.mnuPopupTile
        Me.Riepad1.Imported = False
        Me.Riepad1.Index = 0
        Me.Riepad1.Level = 0
        Me.Riepad1.Location = New System.Drawing.Point(742, 587)
        Me.Riepad1.Name = "Riepad1"
        Me.Riepad1.PanelLocation = RIEPAD.PanelLocations.Panel2sides
        Me.Riepad1.PartNumber = Nothing
        Me.Riepad1.Picture = Nothing
        Me.Riepad1.Place_Type = RIEPAD.Types.None_PT
        Me.Riepad1.Placeable = RIEPAD.PlacementConstants.Place_Default
        Me.Riepad1.Placed = False
        Me.Riepad1.PlacedColor = System.Drawing.Color.Empty
        Me.Riepad1.PlacedLeft = 0
        Me.Riepad1.PlacedLevel = 0
        Me.Riepad1.PlacedLocation = RIEPAD.PanelLocations.Panel2sides
        Me.Riepad1.PlacedTop = 0
        Me.Riepad1.ServiceBeamPower = RIEPAD.ServiceBeamPowerOptions.NP
        Me.Riepad1.Size = New System.Drawing.Size(115, 24)
        Me.Riepad1.StackOnLevel = 0
        Me.Riepad1.TabIndex = 170
        Me.Riepad1.Tag = "Fabric"
        Me.Riepad1.TileHeight = RIEPAD.Heights.TH_6
        Me.Riepad1.Type = RIEPAD.Types.Fabric
        Me.Riepad1.VeritcalPosition = 0
        Me.Riepad1.Visible = False
        Me.Riepad1.WConfiguration = RIEPAD.WhiteboardConfigurations.None
        Me.Riepad0.AConfiguration = RIEPAD.AccessoryConfigurations.None
        Me.Riepad0.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Riepad0.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Riepad0.Caption = "Fabric"
        Me.Riepad0.Complete = False
        Me.Riepad0.ContextMenuStrip = Me.mnuPopupTile
        Me.Riepad0.Imported = False
        Me.Riepad0.Index = 0
        Me.Riepad0.Level = 0
        Me.Riepad0.Location = New System.Drawing.Point(742, 587)
        Me.Riepad0.Name = "Riepad0"
        Me.Riepad0.PanelLocation = RIEPAD.PanelLocations.Panel2sides
        Me.Riepad0.PartNumber = Nothing
        Me.Riepad0.Picture = Nothing
        Me.Riepad0.Place_Type = RIEPAD.Types.None_PT
        Me.Riepad0.Placeable = RIEPAD.PlacementConstants.Place_Default
        Me.Riepad0.Placed = False
        Me.Riepad0.PlacedColor = System.Drawing.Color.Empty
        Me.Riepad0.PlacedLeft = 0
        Me.Riepad0.PlacedLevel = 0
        Me.Riepad0.PlacedLocation = RIEPAD.PanelLocations.Panel2sides
        Me.Riepad0.PlacedTop = 0
        Me.Riepad0.ServiceBeamPower = RIEPAD.ServiceBeamPowerOptions.NP
        Me.Riepad0.Size = New System.Drawing.Size(115, 24)
        Me.Riepad0.StackOnLevel = 0
        Me.Riepad0.TabIndex = 169
        Me.Riepad0.Tag = "Fabric"
        Me.Riepad0.TileHeight = RIEPAD.Heights.TH_6
        Me.Riepad0.Type = RIEPAD.Types.Fabric
        Me.Riepad0.VeritcalPosition = 0
        Me.Riepad0.Visible = False
        Me.Riepad0.WConfiguration = RIEPAD.WhiteboardConfigurations.None
        '
        'frmPanelBuilder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(802, 558)
        Me.Controls.Add(Me.Riepad16)
        Me.Controls.Add(Me.Riepad17)
        Me.Controls.Add(Me.Riepad18)
        Me.Controls.Add(Me.Riepad19)
        Me.Controls.Add(Me.Riepad8)
        Me.Controls.Add(Me.Riepad9)
        Me.Controls.Add(Me.Riepad20)
        Me.Controls.Add(Me.Riepad10)
        Me.Controls.Add(Me.Riepad11)
        Me.Controls.Add(Me.Riepad12)
        Me.Controls.Add(Me.Riepad13)
        Me.Controls.Add(Me.Riepad14)
        Me.Controls.Add(Me.Riepad15)
        Me.Controls.Add(Me.Riepad4)
        Me.Controls.Add(Me.Riepad5)
        Me.Controls.Add(Me.Riepad6)
        Me.Controls.Add(Me.Riepad7)
        Me.Controls.Add(Me.Riepad3)
        Me.Controls.Add(Me.Riepad2)
        Me.Controls.Add(Me.Riepad1)
        Me.Controls.Add(Me.StatusBar)
        Me.Controls.Add(Me.Riepad0)
        Me.Controls.Add(Me.mnuMain)
        Me.Controls.Add(Me.MnuToolBar)
        Me.Controls.Add(Me.pnlGroup)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frmPanelBuilder"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmPanelBuilder"
        Me.TopMost = True
        Me.pnlGroup.ResumeLayout(False)
        Me.pnlDesign.ResumeLayout(False)
        Me.pnlType.ResumeLayout(False)
        Me.pnlType.PerformLayout()
        Me.OutsidePanel_1.ResumeLayout(False)
        CType(Me.outsidePic_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mnuPopupPanel.ResumeLayout(False)
        Me.InsidePanel_0.ResumeLayout(False)
        CType(Me.outsidePic_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OutsidePanel_0.ResumeLayout(False)
        Me.picHeightBox.ResumeLayout(False)
        Me.picHeightBox.PerformLayout()
        Me.fraPanelInfo.ResumeLayout(False)
        Me.fraPanelInfo.PerformLayout()
        Me.pnlTileProperty.ResumeLayout(False)
        Me.pnlTileProperty.PerformLayout()
        Me.fraSave.ResumeLayout(False)
        Me.fraSave.PerformLayout()
        Me.mnuPopup_File.ResumeLayout(False)
        Me.Tab_Page8.ResumeLayout(False)
        Me.tbElevatedPanelWall.ResumeLayout(False)
        Me.tbElevatedPanelWall.PerformLayout()
        CType(Me.Ex_ScreenAssembly4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_ScreenAssembly1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_ScreenAssembly2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_ScreenAssembly3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_ScreenAssembly0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page7.ResumeLayout(False)
        Me.tabSingleGlazed.ResumeLayout(False)
        Me.tabSingleGlazed.PerformLayout()
        CType(Me.ex_Translucent6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ex_Translucent9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ex_Translucent8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ex_Translucent7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ex_Translucent5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ex_Translucent4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page4.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.Ex_Membrane9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Membrane8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Membrane7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Membrane6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Membrane5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Membrane4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page1.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.Ex_Fabric8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Fabric7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Fabric6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Fabric5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Fabric4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Fabric3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page3.ResumeLayout(False)
        Me.TabPage18.ResumeLayout(False)
        Me.TabPage18.PerformLayout()
        CType(Me.Ex_Whiteboard6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Whiteboard5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Whiteboard4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page2.ResumeLayout(False)
        Me.TabPage16.ResumeLayout(False)
        Me.TabPage16.PerformLayout()
        CType(Me.Ex_Accessory5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Accessory4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page5.ResumeLayout(False)
        Me.TabPage25.ResumeLayout(False)
        Me.TabPage25.PerformLayout()
        CType(Me.Ex_Metal4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Metal3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page9.ResumeLayout(False)
        Me.TabPage15.ResumeLayout(False)
        Me.TabPage15.PerformLayout()
        CType(Me.Ex_ClampOn1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_ClampOn0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page0.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.Ex_Laminate4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Laminate3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page6.ResumeLayout(False)
        Me.TabPage17.ResumeLayout(False)
        Me.TabPage17.PerformLayout()
        CType(Me.Ex_Beam0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        CType(Me.Ex_SBeam2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_SBeam1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_SBeam3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        Me.mnuPopupTile.ResumeLayout(False)
        Me.MnuToolBar.ResumeLayout(False)
        Me.MnuToolBar.PerformLayout()
        Me.StatusBar.ResumeLayout(False)
        Me.StatusBar.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
