Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()

        '
        'Tospad7
        '
        Me.Tospad7.Patterns = TOSPAD.TilePatterns.None
        Me.Tospad7.Picture = Nothing
        Me.Tospad7.Place_Type = TOSPAD.TileTypes.Acoustic
        Me.Tospad7.Placeable = TOSPAD.PlacementConstants.Place_Default
        Me.Tospad7.Placed = False
        Me.Tospad7.PlacedLeft = 0
        Me.Tospad7.PlacedLevel = 0
        Me.Tospad7.PlacedLocation = TOSPAD.PanelLocations.PanelOutside
        Me.Tospad7.PlacedTop = 0
        Me.Tospad7.Size = New System.Drawing.Size(115, 18)
        Me.Tospad7.StackOnLevel = 0
        Me.Tospad7.TabIndex = 136
        Me.Tospad7.TabStop = False
        Me.Tospad7.Tag = "Fabric"
        Me.Tospad7.TileBottom = 0
        Me.Tospad7.TileHeight = TOSPAD.TileHeights.TH_6
        Me.Tospad7.Type = TOSPAD.TileTypes.Acoustic
        Me.Tospad7.VeritcalPosition = 0
        Me.Tospad7.Visible = False
        Me.Tospad7.WhiteBoardOption = TOSPAD.WhiteBoardOptions.None
        '
        'Tospad4
        '
        Me.Tospad4.ACADColor = "999"
        Me.Tospad4.ArchitecturalStyles = TOSPAD.TileArchitecturalStyles.None
        Me.Tospad4.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tospad4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tospad4.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tospad4.Caption = "Acoustic"
        Me.Tospad4.Complete = False
        Me.Tospad4.ContextMenuStrip = Me.mnuPopupTile
        Me.Tospad4.FinishStyle = TOSPAD.TileFinishStyles.None
        Me.Tospad4.GlazingStyles = TOSPAD.TileGlazingStyles.None
        Me.Tospad4.Imported = False
        Me.Tospad4.Index = 0
        Me.Tospad4.Level = 0
        Me.Tospad4.Location = New System.Drawing.Point(710, 520)
        Me.Tospad4.Name = "Tospad4"
        Me.Tospad4.PanelLocation = TOSPAD.PanelLocations.PanelOutside
        Me.Tospad4.PartNumber = Nothing
        Me.Tospad4.Patterns = TOSPAD.TilePatterns.None
        Me.Tospad4.Picture = Nothing
        Me.Tospad4.Place_Type = TOSPAD.TileTypes.Acoustic
        Me.Tospad4.Placeable = TOSPAD.PlacementConstants.Place_Default
        Me.Tospad4.Placed = False
        Me.Tospad4.PlacedLeft = 0
        Me.Tospad4.PlacedLevel = 0
        Me.Tospad4.PlacedLocation = TOSPAD.PanelLocations.PanelOutside
        Me.Tospad4.PlacedTop = 0
        Me.Tospad4.Size = New System.Drawing.Size(115, 18)
        Me.Tospad4.StackOnLevel = 0
        Me.Tospad4.TabIndex = 135
        Me.Tospad4.TabStop = False
        Me.Tospad4.Tag = "Fabric"
        Me.Tospad4.TileBottom = 0
        Me.Tospad4.TileHeight = TOSPAD.TileHeights.TH_6
        Me.Tospad4.Type = TOSPAD.TileTypes.Acoustic
        Me.Tospad4.VeritcalPosition = 0
        Me.Tospad4.Visible = False
        Me.Tospad4.WhiteBoardOption = TOSPAD.WhiteBoardOptions.None
        '
        'Tospad5
        '
        Me.Tospad5.ACADColor = "999"
        Me.Tospad5.ArchitecturalStyles = TOSPAD.TileArchitecturalStyles.None
        Me.Tospad5.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tospad5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tospad5.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tospad5.Caption = "Acoustic"
        Me.Tospad5.Complete = False
        Me.Tospad5.ContextMenuStrip = Me.mnuPopupTile
        Me.Tospad5.FinishStyle = TOSPAD.TileFinishStyles.None
        Me.Tospad5.GlazingStyles = TOSPAD.TileGlazingStyles.None
        Me.Tospad5.Imported = False
        Me.Tospad5.Index = 0
        Me.Tospad5.Level = 0
        Me.Tospad5.Location = New System.Drawing.Point(710, 520)
        Me.Tospad5.Name = "Tospad5"
        Me.Tospad5.PanelLocation = TOSPAD.PanelLocations.PanelOutside
        Me.Tospad5.PartNumber = Nothing
        Me.Tospad5.Patterns = TOSPAD.TilePatterns.None
        Me.Tospad5.Picture = Nothing
        Me.Tospad5.Place_Type = TOSPAD.TileTypes.Acoustic
        Me.Tospad5.Placeable = TOSPAD.PlacementConstants.Place_Default
        Me.Tospad5.Placed = False
        Me.Tospad5.PlacedLeft = 0
        Me.Tospad5.PlacedLevel = 0
        Me.Tospad5.PlacedLocation = TOSPAD.PanelLocations.PanelOutside
        Me.Tospad5.PlacedTop = 0
        Me.Tospad5.Size = New System.Drawing.Size(115, 18)
        Me.Tospad5.StackOnLevel = 0
        Me.Tospad5.TabIndex = 134
        Me.Tospad5.TabStop = False
        Me.Tospad5.Tag = "Fabric"
        Me.Tospad5.TileBottom = 0
        Me.Tospad5.TileHeight = TOSPAD.TileHeights.TH_6
        Me.Tospad5.Type = TOSPAD.TileTypes.Acoustic
        Me.Tospad5.VeritcalPosition = 0
        Me.Tospad5.Visible = False
        Me.Tospad5.WhiteBoardOption = TOSPAD.WhiteBoardOptions.None
        '
        'Tospad2
        '
        Me.Tospad2.ACADColor = "999"
        Me.Tospad2.ArchitecturalStyles = TOSPAD.TileArchitecturalStyles.None
        Me.Tospad2.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tospad2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tospad2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tospad2.Caption = "Acoustic"
        Me.Tospad2.Complete = False
        Me.Tospad2.ContextMenuStrip = Me.mnuPopupTile
        Me.Tospad2.FinishStyle = TOSPAD.TileFinishStyles.None
        Me.Tospad2.GlazingStyles = TOSPAD.TileGlazingStyles.None
        Me.Tospad2.Imported = False
        Me.Tospad2.Index = 0
        Me.Tospad2.Level = 0
        Me.Tospad2.Location = New System.Drawing.Point(710, 520)
        Me.Tospad2.Name = "Tospad2"
        Me.Tospad2.PanelLocation = TOSPAD.PanelLocations.PanelOutside
        Me.Tospad2.PartNumber = Nothing
        Me.Tospad2.Patterns = TOSPAD.TilePatterns.None
        Me.Tospad2.Picture = Nothing
        Me.Tospad2.Place_Type = TOSPAD.TileTypes.Acoustic
        Me.Tospad2.Placeable = TOSPAD.PlacementConstants.Place_Default
        Me.Tospad2.Placed = False
        Me.Tospad2.PlacedLeft = 0
        Me.Tospad2.PlacedLevel = 0
        Me.Tospad2.PlacedLocation = TOSPAD.PanelLocations.PanelOutside
        Me.Tospad2.PlacedTop = 0
        Me.Tospad2.Size = New System.Drawing.Size(115, 18)
        Me.Tospad2.StackOnLevel = 0
        Me.Tospad2.TabIndex = 133
        Me.Tospad2.TabStop = False
        Me.Tospad2.Tag = "Fabric"
        Me.Tospad2.TileBottom = 0
        Me.Tospad2.TileHeight = TOSPAD.TileHeights.TH_6
        Me.Tospad2.Type = TOSPAD.TileTypes.Acoustic
        Me.Tospad2.VeritcalPosition = 0
        Me.Tospad2.Visible = False
        Me.Tospad2.WhiteBoardOption = TOSPAD.WhiteBoardOptions.None
        '
        'Tospad3
        '
        Me.Tospad3.ACADColor = "999"
        Me.Tospad3.ArchitecturalStyles = TOSPAD.TileArchitecturalStyles.None
        Me.Tospad3.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tospad3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tospad3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tospad3.Caption = "Acoustic"
        Me.Tospad3.Complete = False
        Me.Tospad3.ContextMenuStrip = Me.mnuPopupTile
        Me.Tospad3.FinishStyle = TOSPAD.TileFinishStyles.None
        Me.Tospad3.GlazingStyles = TOSPAD.TileGlazingStyles.None
        Me.Tospad3.Imported = False
        Me.Tospad3.Index = 0
        Me.Tospad3.Level = 0
        Me.Tospad3.Location = New System.Drawing.Point(710, 520)
        Me.Tospad3.Name = "Tospad3"
        Me.Tospad3.PanelLocation = TOSPAD.PanelLocations.PanelOutside
        Me.Tospad3.PartNumber = Nothing
        Me.Tospad3.Patterns = TOSPAD.TilePatterns.None
        Me.Tospad3.Picture = Nothing
        Me.Tospad3.Place_Type = TOSPAD.TileTypes.Acoustic
        Me.Tospad3.Placeable = TOSPAD.PlacementConstants.Place_Default
        Me.Tospad3.Placed = False
        Me.Tospad3.PlacedLeft = 0
        Me.Tospad3.PlacedLevel = 0
        Me.Tospad3.PlacedLocation = TOSPAD.PanelLocations.PanelOutside
        Me.Tospad3.PlacedTop = 0
        Me.Tospad3.Size = New System.Drawing.Size(115, 18)
        Me.Tospad3.StackOnLevel = 0
        Me.Tospad3.TabIndex = 132
        Me.Tospad3.TabStop = False
        Me.Tospad3.Tag = "Fabric"
        Me.Tospad3.TileBottom = 0
        Me.Tospad3.TileHeight = TOSPAD.TileHeights.TH_6
        Me.Tospad3.Type = TOSPAD.TileTypes.Acoustic
        Me.Tospad3.VeritcalPosition = 0
        Me.Tospad3.Visible = False
        Me.Tospad3.WhiteBoardOption = TOSPAD.WhiteBoardOptions.None
        '
        'Tospad1
        '
        Me.Tospad1.ACADColor = "999"
        Me.Tospad1.ArchitecturalStyles = TOSPAD.TileArchitecturalStyles.None
        Me.Tospad1.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tospad1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tospad1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tospad1.Caption = "Acoustic"
        Me.Tospad1.Complete = False
        Me.Tospad1.ContextMenuStrip = Me.mnuPopupTile
        Me.Tospad1.FinishStyle = TOSPAD.TileFinishStyles.None
        Me.Tospad1.GlazingStyles = TOSPAD.TileGlazingStyles.None
        Me.Tospad1.Imported = False
        Me.Tospad1.Index = 0
        Me.Tospad1.Level = 0
        Me.Tospad1.Location = New System.Drawing.Point(710, 520)
        Me.Tospad1.Name = "Tospad1"
        Me.Tospad1.PanelLocation = TOSPAD.PanelLocations.PanelOutside
        Me.Tospad1.PartNumber = Nothing
        Me.Tospad1.Patterns = TOSPAD.TilePatterns.None
        Me.Tospad1.Picture = Nothing
        Me.Tospad1.Place_Type = TOSPAD.TileTypes.Acoustic
        Me.Tospad1.Placeable = TOSPAD.PlacementConstants.Place_Default
        Me.Tospad1.Placed = False
        Me.Tospad1.PlacedLeft = 0
        Me.Tospad1.PlacedLevel = 0
        Me.Tospad1.PlacedLocation = TOSPAD.PanelLocations.PanelOutside
        Me.Tospad1.PlacedTop = 0
        Me.Tospad1.Size = New System.Drawing.Size(115, 18)
        Me.Tospad1.StackOnLevel = 0
        Me.Tospad1.TabIndex = 131
        Me.Tospad1.TabStop = False
        Me.Tospad1.Tag = "Fabric"
        Me.Tospad1.TileBottom = 0
        Me.Tospad1.TileHeight = TOSPAD.TileHeights.TH_6
        Me.Tospad1.Type = TOSPAD.TileTypes.Acoustic
        Me.Tospad1.VeritcalPosition = 0
        Me.Tospad1.Visible = False
        Me.Tospad1.WhiteBoardOption = TOSPAD.WhiteBoardOptions.None
        '
        'Tospad0
        '
        Me.Tospad0.ACADColor = "999"
        Me.Tospad0.ArchitecturalStyles = TOSPAD.TileArchitecturalStyles.None
        Me.Tospad0.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tospad0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tospad0.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tospad0.Caption = "Acoustic"
        Me.Tospad0.Complete = False
        Me.Tospad0.ContextMenuStrip = Me.mnuPopupTile
        Me.Tospad0.FinishStyle = TOSPAD.TileFinishStyles.None
        Me.Tospad0.GlazingStyles = TOSPAD.TileGlazingStyles.None
        Me.Tospad0.Imported = False
        Me.Tospad0.Index = 0
        Me.Tospad0.Level = 0
        Me.Tospad0.Location = New System.Drawing.Point(710, 520)
        Me.Tospad0.Name = "Tospad0"
        Me.Tospad0.PanelLocation = TOSPAD.PanelLocations.PanelOutside
        Me.Tospad0.PartNumber = Nothing
        Me.Tospad0.Patterns = TOSPAD.TilePatterns.None
        Me.Tospad0.Picture = Nothing
        Me.Tospad0.Place_Type = TOSPAD.TileTypes.Acoustic
        Me.Tospad0.Placeable = TOSPAD.PlacementConstants.Place_Default
        Me.Tospad0.Placed = False
        Me.Tospad0.PlacedLeft = 0
        Me.Tospad0.PlacedLevel = 0
        Me.Tospad0.PlacedLocation = TOSPAD.PanelLocations.PanelOutside
        Me.Tospad0.PlacedTop = 0
        Me.Tospad0.Size = New System.Drawing.Size(115, 18)
        Me.Tospad0.StackOnLevel = 0
        Me.Tospad0.TabIndex = 130
        Me.Tospad0.TabStop = False
        Me.Tospad0.Tag = "Fabric"
        Me.Tospad0.TileBottom = 0
        Me.Tospad0.TileHeight = TOSPAD.TileHeights.TH_6
        Me.Tospad0.Type = TOSPAD.TileTypes.Acoustic
        Me.Tospad0.VeritcalPosition = 0
        Me.Tospad0.Visible = False
        Me.Tospad0.WhiteBoardOption = TOSPAD.WhiteBoardOptions.None
        '
        'frmPanelBuilder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(856, 527)
        Me.Controls.Add(Me.Tospad14)
        Me.Controls.Add(Me.Tospad12)
        Me.Controls.Add(Me.Tospad13)
        Me.Controls.Add(Me.Tospad10)
        Me.Controls.Add(Me.Tospad11)
        Me.Controls.Add(Me.Tospad8)
        Me.Controls.Add(Me.Tospad9)
        Me.Controls.Add(Me.Tospad6)
        Me.Controls.Add(Me.Tospad7)
        Me.Controls.Add(Me.Tospad4)
        Me.Controls.Add(Me.Tospad5)
        Me.Controls.Add(Me.Tospad2)
        Me.Controls.Add(Me.Tospad3)
        Me.Controls.Add(Me.Tospad1)
        Me.Controls.Add(Me.Tospad0)
        Me.Controls.Add(Me.pnlGroup)
        Me.Controls.Add(Me.mnuMain)
        Me.Controls.Add(Me.MnuToolBar)
        Me.Controls.Add(Me.StatusBar)
        Me.KeyPreview = True
        Me.Name = "frmPanelBuilder"
        Me.Text = "frmPanelBuilder"
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        Me.mnuPopup_File.ResumeLayout(False)
        Me.MnuToolBar.ResumeLayout(False)
        Me.MnuToolBar.PerformLayout()
        Me.mnuPopupPanel.ResumeLayout(False)
        Me.mnuPopupTile.ResumeLayout(False)
        Me.StatusBar.ResumeLayout(False)
        Me.StatusBar.PerformLayout()
        Me.pnlGroup.ResumeLayout(False)
        Me.fraSave.ResumeLayout(False)
        Me.fraSave.PerformLayout()
        Me.pnlDesign.ResumeLayout(False)
        Me.pnlType.ResumeLayout(False)
        Me.pnlType.PerformLayout()
        Me.pnlTopTrim.ResumeLayout(False)
        Me.pnlTopTrim.PerformLayout()
        CType(Me.picTopTrimOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLablel4.ResumeLayout(False)
        Me.pnlLablel4.PerformLayout()
        CType(Me.outsidePic_4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLablel3.ResumeLayout(False)
        Me.pnlLablel3.PerformLayout()
        CType(Me.outsidePic_3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlLablel2.ResumeLayout(False)
        Me.pnlLablel2.PerformLayout()
        CType(Me.outsidePic_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSideLabel.ResumeLayout(False)
        Me.pnlSideLabel.PerformLayout()
        Me.pnlLablel1.ResumeLayout(False)
        Me.pnlLablel1.PerformLayout()
        CType(Me.outsidePic_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OutsidePanel_raceway.ResumeLayout(False)
        Me.pnlLablel0.ResumeLayout(False)
        Me.pnlLablel0.PerformLayout()
        CType(Me.outsidePic_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InsidePanel_raceway.ResumeLayout(False)
        Me.InsidePanel_0.ResumeLayout(False)
        Me.InsideR.ResumeLayout(False)
        Me.OutsidePanel_0.ResumeLayout(False)
        Me.OutsideR.ResumeLayout(False)
        Me.picHeightBox.ResumeLayout(False)
        Me.picHeightBox.PerformLayout()
        Me.fraPanelInfo.ResumeLayout(False)
        Me.fraPanelInfo.PerformLayout()
        Me.pnlTileProperty.ResumeLayout(False)
        Me.pnlTileProperty.PerformLayout()
        Me.Tab_Page6.ResumeLayout(False)
        Me.TabPage13.ResumeLayout(False)
        Me.pnlAddOn.ResumeLayout(False)
        Me.pnlAddOn.PerformLayout()
        CType(Me.Ex_AddFrame_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_AddFrame_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_AddFrame_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_AddFrame_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_AddFrame_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page8.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        CType(Me.Ex_Architectural8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Architectural7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Architectural6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Architectural5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page11.ResumeLayout(False)
        Me.TabPage19.ResumeLayout(False)
        Me.TabPage19.PerformLayout()
        CType(Me.Ex_Glazed1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Glazed5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage20.ResumeLayout(False)
        Me.TabPage20.PerformLayout()
        CType(Me.Ex_Glazed8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Glazed4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Glazed7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Glazed6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Glazed3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Glazed2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage22.ResumeLayout(False)
        Me.TabPage22.PerformLayout()
        CType(Me.Ex_Open, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page3.ResumeLayout(False)
        Me.TabPage18.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.Ex_Whiteboard1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Whiteboard2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        CType(Me.Ex_Whiteboard3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Whiteboard4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        CType(Me.Ex_Whiteboard5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Whiteboard6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage12.PerformLayout()
        CType(Me.Ex_Whiteboard7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Whiteboard8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page12.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.Ex_ArchitecturalAccessDoor4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_AccessSplitDoor0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_AccessDoor0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_ArchitecturalAccessDoor2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        CType(Me.Ex_Power4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Power1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Power2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Power3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage17.ResumeLayout(False)
        Me.TabPage17.PerformLayout()
        CType(Me.Ex_AccessCover0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page9.ResumeLayout(False)
        Me.TabPage25.ResumeLayout(False)
        Me.TabPage25.PerformLayout()
        CType(Me.Ex_Tackable6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Tackable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Tackable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Tackable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Tackable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Tackable1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage26.ResumeLayout(False)
        Me.TabPage26.PerformLayout()
        CType(Me.Ex_Tackable12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Tackable11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Tackable10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Tackable9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Tackable8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Tackable7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page10.ResumeLayout(False)
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        CType(Me.Ex_Acoustic_SquarePro0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Acoustic_SquarePro7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Acoustic_SquarePro1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Acoustic_SquarePro2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Acoustic_SquarePro6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Acoustic_SquarePro4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.Ex_AcousticBase_SquarePro5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_AcousticBase_SquarePro3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page7.ResumeLayout(False)
        Me.TabPage15.ResumeLayout(False)
        Me.TabPage15.PerformLayout()
        CType(Me.Ex_Door, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelOptions2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page5.ResumeLayout(False)
        Me.tbPower.ResumeLayout(False)
        Me.tbPower.PerformLayout()
        CType(Me.Ex_BaseFrame_P_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_BaseFrame_P_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_BaseFrame_P_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_BaseFrame_P_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_BaseFrame_P_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_BaseFrame_P_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_BaseFrame_P_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelOptions1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbModular.ResumeLayout(False)
        Me.tbModular.PerformLayout()
        CType(Me.Paneloptions3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_BaseFrame_MP_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_BaseFrame_MP_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_BaseFrame_MP_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_BaseFrame_MP_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbSuper.ResumeLayout(False)
        Me.tbSuper.PerformLayout()
        CType(Me.Paneloptions0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_BaseFrame_S_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_BaseFrame_S_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_BaseFrame_S_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_BaseFrame_S_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page4.ResumeLayout(False)
        Me.TabPage24.ResumeLayout(False)
        Me.TabPage24.PerformLayout()
        CType(Me.Ex_Special6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Special7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Special5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Special4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Special3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Special2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Special1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Specia0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page1.ResumeLayout(False)
        Me.Acoustic.ResumeLayout(False)
        Me.Acoustic.PerformLayout()
        CType(Me.Ex_Acoustic7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Acoustic6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Acoustic4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Acoustic3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Acoustic2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Acoustic1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Acoustic0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ABase.ResumeLayout(False)
        Me.ABase.PerformLayout()
        CType(Me.Ex_Acoustic_Base3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Acoustic_Base5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page2.ResumeLayout(False)
        Me.TabPage14.ResumeLayout(False)
        Me.TabPage14.PerformLayout()
        CType(Me.Ex_Accessory1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Accessory0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.Ex_Grill1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Grill3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page0.ResumeLayout(False)
        Me.TabPage21.ResumeLayout(False)
        Me.TabPage21.PerformLayout()
        CType(Me.Ex_Flintwoo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Flintwood1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Flintwood0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
