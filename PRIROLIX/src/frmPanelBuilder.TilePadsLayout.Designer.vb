Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        Me.TabPage1.Controls.Add(Me.Label123)
        Me.TabPage1.Controls.Add(Me.Label125)
        Me.TabPage1.Controls.Add(Me.Ex_Power9)
        Me.TabPage1.Controls.Add(Me.Label124)
        Me.TabPage1.Controls.Add(Me.Ex_Power8)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.Ex_Power7)
        Me.TabPage1.Controls.Add(Me.Ex_Power6)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(284, 349)
        Me.TabPage1.TabIndex = 2
        Me.TabPage1.Text = "International"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.BackColor = System.Drawing.Color.Transparent
        Me.Label167.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.Location = New System.Drawing.Point(57, 9)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(182, 13)
        Me.Label167.TabIndex = 72
        Me.Label167.Text = "Internatioinal Power/Communications"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.BackColor = System.Drawing.Color.Transparent
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label122.Location = New System.Drawing.Point(47, 40)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(50, 13)
        Me.Label122.TabIndex = 71
        Me.Label122.Text = "VTPCNB"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.BackColor = System.Drawing.Color.Transparent
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label123.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label123.Location = New System.Drawing.Point(181, 40)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(51, 13)
        Me.Label123.TabIndex = 70
        Me.Label123.Text = "VTPCND"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.BackColor = System.Drawing.Color.Transparent
        Me.Label125.Location = New System.Drawing.Point(28, 187)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(89, 13)
        Me.Label125.TabIndex = 68
        Me.Label125.Text = "15""  H (1 cut-out)"
        '
        'Ex_Power9
        '
        Me.Ex_Power9.Image = CType(resources.GetObject("Ex_Power9.Image"), System.Drawing.Image)
        Me.Ex_Power9.Location = New System.Drawing.Point(15, 140)
        Me.Ex_Power9.Name = "Ex_Power9"
        Me.Ex_Power9.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Power9.TabIndex = 67
        Me.Ex_Power9.TabStop = False
        Me.Ex_Power9.Tag = "1"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.BackColor = System.Drawing.Color.Transparent
        Me.Label124.Location = New System.Drawing.Point(162, 187)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(89, 13)
        Me.Label124.TabIndex = 66
        Me.Label124.Text = "15""  H (1 cut-out)"
        '
        'Ex_Power8
        '
        Me.Ex_Power8.Image = CType(resources.GetObject("Ex_Power8.Image"), System.Drawing.Image)
        Me.Ex_Power8.Location = New System.Drawing.Point(149, 140)
        Me.Ex_Power8.Name = "Ex_Power8"
        Me.Ex_Power8.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Power8.TabIndex = 65
        Me.Ex_Power8.TabStop = False
        Me.Ex_Power8.Tag = "1"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(27, 114)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(91, 13)
        Me.Label4.TabIndex = 62
        Me.Label4.Text = "15""  H(2 cut-outs)"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(159, 114)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(94, 13)
        Me.Label9.TabIndex = 60
        Me.Label9.Text = "15""  H (2 cut-outs)"
        '
        'Ex_Power7
        '
        Me.Ex_Power7.Image = CType(resources.GetObject("Ex_Power7.Image"), System.Drawing.Image)
        Me.Ex_Power7.Location = New System.Drawing.Point(15, 67)
        Me.Ex_Power7.Name = "Ex_Power7"
        Me.Ex_Power7.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Power7.TabIndex = 61
        Me.Ex_Power7.TabStop = False
        Me.Ex_Power7.Tag = "1"
        '
        'Ex_Power6
        '
        Me.Ex_Power6.Image = CType(resources.GetObject("Ex_Power6.Image"), System.Drawing.Image)
        Me.Ex_Power6.Location = New System.Drawing.Point(149, 67)
        Me.Ex_Power6.Name = "Ex_Power6"
        Me.Ex_Power6.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Power6.TabIndex = 59
        Me.Ex_Power6.TabStop = False
        Me.Ex_Power6.Tag = "1"
        '
        'TabPage3
        '
        Me.TabPage3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage3.Controls.Add(Me.Label173)
        Me.TabPage3.Controls.Add(Me.Label166)
        Me.TabPage3.Controls.Add(Me.Label162)
        Me.TabPage3.Controls.Add(Me.Label163)
        Me.TabPage3.Controls.Add(Me.Label131)
        Me.TabPage3.Controls.Add(Me.Ex_AccessDoor3)
        Me.TabPage3.Controls.Add(Me.Ex_AccessDoor4)
        Me.TabPage3.Controls.Add(Me.Label132)
        Me.TabPage3.Controls.Add(Me.Label41)
        Me.TabPage3.Controls.Add(Me.Ex_AccessDoor1)
        Me.TabPage3.Controls.Add(Me.Ex_AccessDoor2)
        Me.TabPage3.Controls.Add(Me.Label40)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(284, 349)
        Me.TabPage3.TabIndex = 3
        Me.TabPage3.Text = "Access Door"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.BackColor = System.Drawing.Color.Transparent
        Me.Label173.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label173.Location = New System.Drawing.Point(186, 42)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(37, 13)
        Me.Label173.TabIndex = 71
        Me.Label173.Text = "TADD"
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.BackColor = System.Drawing.Color.Transparent
        Me.Label166.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.Location = New System.Drawing.Point(74, 9)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(145, 13)
        Me.Label166.TabIndex = 70
        Me.Label166.Text = "Access Door Single / Double"
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.BackColor = System.Drawing.Color.Transparent
        Me.Label162.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label162.Location = New System.Drawing.Point(54, 42)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(36, 13)
        Me.Label162.TabIndex = 69
        Me.Label162.Text = "TADS"
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.BackColor = System.Drawing.Color.Transparent
        Me.Label163.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label163.Location = New System.Drawing.Point(42, 237)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(61, 13)
        Me.Label163.TabIndex = 68
        Me.Label163.Text = "Solid (TCD)"
        Me.Label163.Visible = False
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.BackColor = System.Drawing.Color.Transparent
        Me.Label131.Location = New System.Drawing.Point(187, 313)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(51, 13)
        Me.Label131.TabIndex = 28
        Me.Label131.Text = "6"" TCDD"
        Me.Label131.Visible = False
        '
        'Ex_AccessDoor3
        '
        Me.Ex_AccessDoor3.Image = CType(resources.GetObject("Ex_AccessDoor3.Image"), System.Drawing.Image)
        Me.Ex_AccessDoor3.Location = New System.Drawing.Point(17, 262)
        Me.Ex_AccessDoor3.Name = "Ex_AccessDoor3"
        Me.Ex_AccessDoor3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_AccessDoor3.TabIndex = 25
        Me.Ex_AccessDoor3.TabStop = False
        Me.Ex_AccessDoor3.Tag = "1"
        Me.Ex_AccessDoor3.Visible = False
        '
        'Ex_AccessDoor4
        '
        Me.Ex_AccessDoor4.Image = CType(resources.GetObject("Ex_AccessDoor4.Image"), System.Drawing.Image)
        Me.Ex_AccessDoor4.Location = New System.Drawing.Point(151, 266)
        Me.Ex_AccessDoor4.Name = "Ex_AccessDoor4"
        Me.Ex_AccessDoor4.Size = New System.Drawing.Size(115, 45)
        Me.Ex_AccessDoor4.TabIndex = 27
        Me.Ex_AccessDoor4.TabStop = False
        Me.Ex_AccessDoor4.Tag = "1"
        Me.Ex_AccessDoor4.Visible = False
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.BackColor = System.Drawing.Color.Transparent
        Me.Label132.Location = New System.Drawing.Point(49, 309)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(50, 13)
        Me.Label132.TabIndex = 26
        Me.Label132.Text = "6"" TCDS"
        Me.Label132.Visible = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Location = New System.Drawing.Point(56, 114)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(32, 13)
        Me.Label41.TabIndex = 24
        Me.Label41.Text = "6""  H"
        '
        'Ex_AccessDoor1
        '
        Me.Ex_AccessDoor1.Image = CType(resources.GetObject("Ex_AccessDoor1.Image"), System.Drawing.Image)
        Me.Ex_AccessDoor1.Location = New System.Drawing.Point(147, 67)
        Me.Ex_AccessDoor1.Name = "Ex_AccessDoor1"
        Me.Ex_AccessDoor1.Size = New System.Drawing.Size(115, 45)
        Me.Ex_AccessDoor1.TabIndex = 21
        Me.Ex_AccessDoor1.TabStop = False
        Me.Ex_AccessDoor1.Tag = "1"
        '
        'Ex_AccessDoor2
        '
        Me.Ex_AccessDoor2.Image = CType(resources.GetObject("Ex_AccessDoor2.Image"), System.Drawing.Image)
        Me.Ex_AccessDoor2.Location = New System.Drawing.Point(15, 67)
        Me.Ex_AccessDoor2.Name = "Ex_AccessDoor2"
        Me.Ex_AccessDoor2.Size = New System.Drawing.Size(115, 45)
        Me.Ex_AccessDoor2.TabIndex = 23
        Me.Ex_AccessDoor2.TabStop = False
        Me.Ex_AccessDoor2.Tag = "1"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Location = New System.Drawing.Point(188, 114)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(32, 13)
        Me.Label40.TabIndex = 22
        Me.Label40.Text = "6""  H"
        '
        'Tstpad13
        '
        Me.Tstpad13.ACADColor = "999"
        Me.Tstpad13.AccessDoorFinish = TSTPAD.TileAccessDoorFinish.None
        Me.Tstpad13.AccessDoorStyle = TSTPAD.TileAccessDoorStyles.None
        Me.Tstpad13.ArchitecturalStyles = TSTPAD.TileArchitecturalStyles.None
        Me.Tstpad13.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tstpad13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tstpad13.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tstpad13.Caption = "Acoustic"
        Me.Tstpad13.Complete = False
        Me.Tstpad13.ContextMenuStrip = Me.mnuPopupTile
        Me.Tstpad13.FinishStyle = TSTPAD.TileFinishStyles.None
        Me.Tstpad13.GlazingStyles = TSTPAD.TileGlazingStyles.None
        Me.Tstpad13.Imported = False
        Me.Tstpad13.Index = 0
        Me.Tstpad13.Level = 0
        Me.Tstpad13.Location = New System.Drawing.Point(41, 549)
        Me.Tstpad13.Name = "Tstpad13"
        Me.Tstpad13.PanelLocation = TSTPAD.PanelLocations.PanelOutside
        Me.Tstpad13.PartNumber = Nothing
        Me.Tstpad13.Patterns = TSTPAD.TilePatterns.None
        Me.Tstpad13.Picture = Nothing
        Me.Tstpad13.Place_Type = TSTPAD.TileTypes.None_PT
        Me.Tstpad13.Placeable = TSTPAD.PlacementConstants.Place_Default
        Me.Tstpad13.Placed = False
        Me.Tstpad13.PlacedLeft = 0
        Me.Tstpad13.PlacedLevel = 0
        Me.Tstpad13.PlacedLocation = TSTPAD.PanelLocations.PanelOutside
        Me.Tstpad13.PlacedTop = 0
        Me.Tstpad13.PowerApplication = TSTPAD.TilePowerApplications.None
        Me.Tstpad13.PowerCutOut = TSTPAD.PowerCutOuts.One_Cut_Out
        Me.Tstpad13.Size = New System.Drawing.Size(115, 18)
        Me.Tstpad13.StackOnLevel = 0
        Me.Tstpad13.TabIndex = 112
        Me.Tstpad13.Tag = "Fabric"
        Me.Tstpad13.TileBottom = 0
        Me.Tstpad13.TileHeight = TSTPAD.TileHeights.TH_6
        Me.Tstpad13.Type = TSTPAD.TileTypes.Acoustic
        Me.Tstpad13.VeritcalPosition = 0
        Me.Tstpad13.Visible = False
        Me.Tstpad13.WhiteBoardOption = TSTPAD.WhiteBoardOptions.None
        '
        'Tstpad14
        '
        Me.Tstpad14.ACADColor = "999"
        Me.Tstpad14.AccessDoorFinish = TSTPAD.TileAccessDoorFinish.None
        Me.Tstpad14.AccessDoorStyle = TSTPAD.TileAccessDoorStyles.None
        Me.Tstpad14.ArchitecturalStyles = TSTPAD.TileArchitecturalStyles.None
        Me.Tstpad14.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tstpad14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tstpad14.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tstpad14.Caption = "Acoustic"
        Me.Tstpad14.Complete = False
        Me.Tstpad14.ContextMenuStrip = Me.mnuPopupTile
        Me.Tstpad14.FinishStyle = TSTPAD.TileFinishStyles.None
        Me.Tstpad14.GlazingStyles = TSTPAD.TileGlazingStyles.None
        Me.Tstpad14.Imported = False
        Me.Tstpad14.Index = 0
        Me.Tstpad14.Level = 0
        Me.Tstpad14.Location = New System.Drawing.Point(41, 549)
        Me.Tstpad14.Name = "Tstpad14"
        Me.Tstpad14.PanelLocation = TSTPAD.PanelLocations.PanelOutside
        Me.Tstpad14.PartNumber = Nothing
        Me.Tstpad14.Patterns = TSTPAD.TilePatterns.None
        Me.Tstpad14.Picture = Nothing
        Me.Tstpad14.Place_Type = TSTPAD.TileTypes.None_PT
        Me.Tstpad14.Placeable = TSTPAD.PlacementConstants.Place_Default
        Me.Tstpad14.Placed = False
        Me.Tstpad14.PlacedLeft = 0
        Me.Tstpad14.PlacedLevel = 0
        Me.Tstpad14.PlacedLocation = TSTPAD.PanelLocations.PanelOutside
        Me.Tstpad14.PlacedTop = 0
        Me.Tstpad14.PowerApplication = TSTPAD.TilePowerApplications.None
        Me.Tstpad14.PowerCutOut = TSTPAD.PowerCutOuts.One_Cut_Out
        Me.Tstpad14.Size = New System.Drawing.Size(115, 18)
        Me.Tstpad14.StackOnLevel = 0
        Me.Tstpad14.TabIndex = 111
        Me.Tstpad14.Tag = "Fabric"
        Me.Tstpad14.TileBottom = 0
        Me.Tstpad14.TileHeight = TSTPAD.TileHeights.TH_6
        Me.Tstpad14.Type = TSTPAD.TileTypes.Acoustic
        Me.Tstpad14.VeritcalPosition = 0
        Me.Tstpad14.Visible = False
        Me.Tstpad14.WhiteBoardOption = TSTPAD.WhiteBoardOptions.None
        '
        'Tstpad12
        '
        Me.Tstpad12.ACADColor = "999"
        Me.Tstpad12.AccessDoorFinish = TSTPAD.TileAccessDoorFinish.None
        Me.Tstpad12.AccessDoorStyle = TSTPAD.TileAccessDoorStyles.None
        Me.Tstpad12.ArchitecturalStyles = TSTPAD.TileArchitecturalStyles.None
        Me.Tstpad12.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tstpad12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tstpad12.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tstpad12.Caption = "Acoustic"
        Me.Tstpad12.Complete = False
        Me.Tstpad12.ContextMenuStrip = Me.mnuPopupTile
        Me.Tstpad12.FinishStyle = TSTPAD.TileFinishStyles.None
        Me.Tstpad12.GlazingStyles = TSTPAD.TileGlazingStyles.None
        Me.Tstpad12.Imported = False
        Me.Tstpad12.Index = 0
        Me.Tstpad12.Level = 0
        Me.Tstpad12.Location = New System.Drawing.Point(41, 549)
        Me.Tstpad12.Name = "Tstpad12"
        Me.Tstpad12.PanelLocation = TSTPAD.PanelLocations.PanelOutside
        Me.Tstpad12.PartNumber = Nothing
        Me.Tstpad12.Patterns = TSTPAD.TilePatterns.None
        Me.Tstpad12.Picture = Nothing
        Me.Tstpad12.Place_Type = TSTPAD.TileTypes.None_PT
        Me.Tstpad12.Placeable = TSTPAD.PlacementConstants.Place_Default
        Me.Tstpad12.Placed = False
        Me.Tstpad12.PlacedLeft = 0
        Me.Tstpad12.PlacedLevel = 0
        Me.Tstpad12.PlacedLocation = TSTPAD.PanelLocations.PanelOutside
        Me.Tstpad12.PlacedTop = 0
        Me.Tstpad12.PowerApplication = TSTPAD.TilePowerApplications.None
        Me.Tstpad12.PowerCutOut = TSTPAD.PowerCutOuts.One_Cut_Out
        Me.Tstpad12.Size = New System.Drawing.Size(115, 18)
        Me.Tstpad12.StackOnLevel = 0
        Me.Tstpad12.TabIndex = 113
        Me.Tstpad12.Tag = "Fabric"
        Me.Tstpad12.TileBottom = 0
        Me.Tstpad12.TileHeight = TSTPAD.TileHeights.TH_6
        Me.Tstpad12.Type = TSTPAD.TileTypes.Acoustic
        Me.Tstpad12.VeritcalPosition = 0
        Me.Tstpad12.Visible = False
        Me.Tstpad12.WhiteBoardOption = TSTPAD.WhiteBoardOptions.None
        '
        'Tstpad0
        '
        Me.Tstpad0.ACADColor = "999"
        Me.Tstpad0.AccessDoorFinish = TSTPAD.TileAccessDoorFinish.None
        Me.Tstpad0.AccessDoorStyle = TSTPAD.TileAccessDoorStyles.None
        Me.Tstpad0.ArchitecturalStyles = TSTPAD.TileArchitecturalStyles.None
        Me.Tstpad0.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tstpad0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tstpad0.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tstpad0.Caption = "Acoustic"
        Me.Tstpad0.Complete = False
        Me.Tstpad0.ContextMenuStrip = Me.mnuPopupTile
        Me.Tstpad0.FinishStyle = TSTPAD.TileFinishStyles.None
        Me.Tstpad0.GlazingStyles = TSTPAD.TileGlazingStyles.None
        Me.Tstpad0.Imported = False
        Me.Tstpad0.Index = 0
        Me.Tstpad0.Level = 0
        Me.Tstpad0.Location = New System.Drawing.Point(41, 549)
        Me.Tstpad0.Name = "Tstpad0"
        Me.Tstpad0.PanelLocation = TSTPAD.PanelLocations.PanelOutside
        Me.Tstpad0.PartNumber = Nothing
        Me.Tstpad0.Patterns = TSTPAD.TilePatterns.None
        Me.Tstpad0.Picture = Nothing
        Me.Tstpad0.Place_Type = TSTPAD.TileTypes.None_PT
        Me.Tstpad0.Placeable = TSTPAD.PlacementConstants.Place_Default
        Me.Tstpad0.Placed = False
        Me.Tstpad0.PlacedLeft = 0
        Me.Tstpad0.PlacedLevel = 0
        Me.Tstpad0.PlacedLocation = TSTPAD.PanelLocations.PanelOutside
        Me.Tstpad0.PlacedTop = 0
        Me.Tstpad0.PowerApplication = TSTPAD.TilePowerApplications.None
        Me.Tstpad0.PowerCutOut = TSTPAD.PowerCutOuts.One_Cut_Out
        Me.Tstpad0.Size = New System.Drawing.Size(115, 18)
        Me.Tstpad0.StackOnLevel = 0
        Me.Tstpad0.TabIndex = 110
        Me.Tstpad0.Tag = "Fabric"
        Me.Tstpad0.TileBottom = 0
        Me.Tstpad0.TileHeight = TSTPAD.TileHeights.TH_6
        Me.Tstpad0.Type = TSTPAD.TileTypes.Acoustic
        Me.Tstpad0.VeritcalPosition = 0
        Me.Tstpad0.Visible = False
        Me.Tstpad0.WhiteBoardOption = TSTPAD.WhiteBoardOptions.None
        '
        'Tstpad6
        '
        Me.Tstpad6.ACADColor = "999"
        Me.Tstpad6.AccessDoorFinish = TSTPAD.TileAccessDoorFinish.None
        Me.Tstpad6.AccessDoorStyle = TSTPAD.TileAccessDoorStyles.None
        Me.Tstpad6.ArchitecturalStyles = TSTPAD.TileArchitecturalStyles.None
        Me.Tstpad6.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tstpad6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tstpad6.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tstpad6.Caption = "Acoustic"
        Me.Tstpad6.Complete = False
        Me.Tstpad6.ContextMenuStrip = Me.mnuPopupTile
        Me.Tstpad6.FinishStyle = TSTPAD.TileFinishStyles.None
        Me.Tstpad6.GlazingStyles = TSTPAD.TileGlazingStyles.None
        Me.Tstpad6.Imported = False
        Me.Tstpad6.Index = 0
        Me.Tstpad6.Level = 0
        Me.Tstpad6.Location = New System.Drawing.Point(41, 549)
        Me.Tstpad6.Name = "Tstpad6"
        Me.Tstpad6.PanelLocation = TSTPAD.PanelLocations.PanelOutside
        Me.Tstpad6.PartNumber = Nothing
        Me.Tstpad6.Patterns = TSTPAD.TilePatterns.None
        Me.Tstpad6.Picture = Nothing
        Me.Tstpad6.Place_Type = TSTPAD.TileTypes.None_PT
        Me.Tstpad6.Placeable = TSTPAD.PlacementConstants.Place_Default
        Me.Tstpad6.Placed = False
        Me.Tstpad6.PlacedLeft = 0
        Me.Tstpad6.PlacedLevel = 0
        Me.Tstpad6.PlacedLocation = TSTPAD.PanelLocations.PanelOutside
        Me.Tstpad6.PlacedTop = 0
        Me.Tstpad6.PowerApplication = TSTPAD.TilePowerApplications.None
        Me.Tstpad6.PowerCutOut = TSTPAD.PowerCutOuts.One_Cut_Out
        Me.Tstpad6.Size = New System.Drawing.Size(115, 18)
        Me.Tstpad6.StackOnLevel = 0
        Me.Tstpad6.TabIndex = 109
        Me.Tstpad6.Tag = "Fabric"
        Me.Tstpad6.TileBottom = 0
        Me.Tstpad6.TileHeight = TSTPAD.TileHeights.TH_6
        Me.Tstpad6.Type = TSTPAD.TileTypes.Acoustic
        Me.Tstpad6.VeritcalPosition = 0
        Me.Tstpad6.Visible = False
        Me.Tstpad6.WhiteBoardOption = TSTPAD.WhiteBoardOptions.None
        '
        'Tstpad11
        '
        Me.Tstpad11.ACADColor = "999"
        Me.Tstpad11.AccessDoorFinish = TSTPAD.TileAccessDoorFinish.None
        Me.Tstpad11.AccessDoorStyle = TSTPAD.TileAccessDoorStyles.None
        Me.Tstpad11.ArchitecturalStyles = TSTPAD.TileArchitecturalStyles.None
        Me.Tstpad11.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tstpad11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tstpad11.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tstpad11.Caption = "Acoustic"
        Me.Tstpad11.Complete = False
        Me.Tstpad11.ContextMenuStrip = Me.mnuPopupTile
        Me.Tstpad11.FinishStyle = TSTPAD.TileFinishStyles.None
        Me.Tstpad11.GlazingStyles = TSTPAD.TileGlazingStyles.None
        Me.Tstpad11.Imported = False
        Me.Tstpad11.Index = 0
        Me.Tstpad11.Level = 0
        Me.Tstpad11.Location = New System.Drawing.Point(41, 549)
        Me.Tstpad11.Name = "Tstpad11"
        Me.Tstpad11.PanelLocation = TSTPAD.PanelLocations.PanelOutside
        Me.Tstpad11.PartNumber = Nothing
        Me.Tstpad11.Patterns = TSTPAD.TilePatterns.None
        Me.Tstpad11.Picture = Nothing
        Me.Tstpad11.Place_Type = TSTPAD.TileTypes.None_PT
        Me.Tstpad11.Placeable = TSTPAD.PlacementConstants.Place_Default
        Me.Tstpad11.Placed = False
        Me.Tstpad11.PlacedLeft = 0
        Me.Tstpad11.PlacedLevel = 0
        Me.Tstpad11.PlacedLocation = TSTPAD.PanelLocations.PanelOutside
        Me.Tstpad11.PlacedTop = 0
        Me.Tstpad11.PowerApplication = TSTPAD.TilePowerApplications.None
        Me.Tstpad11.PowerCutOut = TSTPAD.PowerCutOuts.One_Cut_Out
        Me.Tstpad11.Size = New System.Drawing.Size(115, 18)
        Me.Tstpad11.StackOnLevel = 0
        Me.Tstpad11.TabIndex = 114
        Me.Tstpad11.Tag = "Fabric"
        Me.Tstpad11.TileBottom = 0
        Me.Tstpad11.TileHeight = TSTPAD.TileHeights.TH_6
        Me.Tstpad11.Type = TSTPAD.TileTypes.Acoustic
        Me.Tstpad11.VeritcalPosition = 0
        Me.Tstpad11.Visible = False
        Me.Tstpad11.WhiteBoardOption = TSTPAD.WhiteBoardOptions.None
        '
        'Tstpad7
        '
        Me.Tstpad7.ACADColor = "999"
        Me.Tstpad7.AccessDoorFinish = TSTPAD.TileAccessDoorFinish.None
        Me.Tstpad7.AccessDoorStyle = TSTPAD.TileAccessDoorStyles.None
        Me.Tstpad7.ArchitecturalStyles = TSTPAD.TileArchitecturalStyles.None
        Me.Tstpad7.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tstpad7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tstpad7.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tstpad7.Caption = "Acoustic"
        Me.Tstpad7.Complete = False
        Me.Tstpad7.ContextMenuStrip = Me.mnuPopupTile
        Me.Tstpad7.FinishStyle = TSTPAD.TileFinishStyles.None
        Me.Tstpad7.GlazingStyles = TSTPAD.TileGlazingStyles.None
        Me.Tstpad7.Imported = False
        Me.Tstpad7.Index = 0
        Me.Tstpad7.Level = 0
        Me.Tstpad7.Location = New System.Drawing.Point(41, 549)
        Me.Tstpad7.Name = "Tstpad7"
        Me.Tstpad7.PanelLocation = TSTPAD.PanelLocations.PanelOutside
        Me.Tstpad7.PartNumber = Nothing
        Me.Tstpad7.Patterns = TSTPAD.TilePatterns.None
        Me.Tstpad7.Picture = Nothing
        Me.Tstpad7.Place_Type = TSTPAD.TileTypes.None_PT
        Me.Tstpad7.Placeable = TSTPAD.PlacementConstants.Place_Default
        Me.Tstpad7.Placed = False
        Me.Tstpad7.PlacedLeft = 0
        Me.Tstpad7.PlacedLevel = 0
        Me.Tstpad7.PlacedLocation = TSTPAD.PanelLocations.PanelOutside
        Me.Tstpad7.PlacedTop = 0
        Me.Tstpad7.PowerApplication = TSTPAD.TilePowerApplications.None
        Me.Tstpad7.PowerCutOut = TSTPAD.PowerCutOuts.One_Cut_Out
        Me.Tstpad7.Size = New System.Drawing.Size(115, 18)
        Me.Tstpad7.StackOnLevel = 0
        Me.Tstpad7.TabIndex = 108
        Me.Tstpad7.Tag = "Fabric"
        Me.Tstpad7.TileBottom = 0
        Me.Tstpad7.TileHeight = TSTPAD.TileHeights.TH_6
        Me.Tstpad7.Type = TSTPAD.TileTypes.Acoustic
        Me.Tstpad7.VeritcalPosition = 0
        Me.Tstpad7.Visible = False
        Me.Tstpad7.WhiteBoardOption = TSTPAD.WhiteBoardOptions.None
        '
        'Tstpad8
        '
        Me.Tstpad8.ACADColor = "999"
        Me.Tstpad8.AccessDoorFinish = TSTPAD.TileAccessDoorFinish.None
        Me.Tstpad8.AccessDoorStyle = TSTPAD.TileAccessDoorStyles.None
        Me.Tstpad8.ArchitecturalStyles = TSTPAD.TileArchitecturalStyles.None
        Me.Tstpad8.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tstpad8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tstpad8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tstpad8.Caption = "Acoustic"
        Me.Tstpad8.Complete = False
        Me.Tstpad8.ContextMenuStrip = Me.mnuPopupTile
        Me.Tstpad8.FinishStyle = TSTPAD.TileFinishStyles.None
        Me.Tstpad8.GlazingStyles = TSTPAD.TileGlazingStyles.None
        Me.Tstpad8.Imported = False
        Me.Tstpad8.Index = 0
        Me.Tstpad8.Level = 0
        Me.Tstpad8.Location = New System.Drawing.Point(41, 549)
        Me.Tstpad8.Name = "Tstpad8"
        Me.Tstpad8.PanelLocation = TSTPAD.PanelLocations.PanelOutside
        Me.Tstpad8.PartNumber = Nothing
        Me.Tstpad8.Patterns = TSTPAD.TilePatterns.None
        Me.Tstpad8.Picture = Nothing
        Me.Tstpad8.Place_Type = TSTPAD.TileTypes.None_PT
        Me.Tstpad8.Placeable = TSTPAD.PlacementConstants.Place_Default
        Me.Tstpad8.Placed = False
        Me.Tstpad8.PlacedLeft = 0
        Me.Tstpad8.PlacedLevel = 0
        Me.Tstpad8.PlacedLocation = TSTPAD.PanelLocations.PanelOutside
        Me.Tstpad8.PlacedTop = 0
        Me.Tstpad8.PowerApplication = TSTPAD.TilePowerApplications.None
        Me.Tstpad8.PowerCutOut = TSTPAD.PowerCutOuts.One_Cut_Out
        Me.Tstpad8.Size = New System.Drawing.Size(115, 18)
        Me.Tstpad8.StackOnLevel = 0
        Me.Tstpad8.TabIndex = 107
        Me.Tstpad8.Tag = "Fabric"
        Me.Tstpad8.TileBottom = 0
        Me.Tstpad8.TileHeight = TSTPAD.TileHeights.TH_6
        Me.Tstpad8.Type = TSTPAD.TileTypes.Acoustic
        Me.Tstpad8.VeritcalPosition = 0
        Me.Tstpad8.Visible = False
        Me.Tstpad8.WhiteBoardOption = TSTPAD.WhiteBoardOptions.None
        '
        'Tstpad9
        '
        Me.Tstpad9.ACADColor = "999"
        Me.Tstpad9.AccessDoorFinish = TSTPAD.TileAccessDoorFinish.None
        Me.Tstpad9.AccessDoorStyle = TSTPAD.TileAccessDoorStyles.None
        Me.Tstpad9.ArchitecturalStyles = TSTPAD.TileArchitecturalStyles.None
        Me.Tstpad9.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tstpad9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tstpad9.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tstpad9.Caption = "Acoustic"
        Me.Tstpad9.Complete = False
        Me.Tstpad9.ContextMenuStrip = Me.mnuPopupTile
        Me.Tstpad9.FinishStyle = TSTPAD.TileFinishStyles.None
        Me.Tstpad9.GlazingStyles = TSTPAD.TileGlazingStyles.None
        Me.Tstpad9.Imported = False
        Me.Tstpad9.Index = 0
        Me.Tstpad9.Level = 0
        Me.Tstpad9.Location = New System.Drawing.Point(41, 549)
        Me.Tstpad9.Name = "Tstpad9"
        Me.Tstpad9.PanelLocation = TSTPAD.PanelLocations.PanelOutside
        Me.Tstpad9.PartNumber = Nothing
        Me.Tstpad9.Patterns = TSTPAD.TilePatterns.None
        Me.Tstpad9.Picture = Nothing
        Me.Tstpad9.Place_Type = TSTPAD.TileTypes.None_PT
        Me.Tstpad9.Placeable = TSTPAD.PlacementConstants.Place_Default
        Me.Tstpad9.Placed = False
        Me.Tstpad9.PlacedLeft = 0
        Me.Tstpad9.PlacedLevel = 0
        Me.Tstpad9.PlacedLocation = TSTPAD.PanelLocations.PanelOutside
        Me.Tstpad9.PlacedTop = 0
        Me.Tstpad9.PowerApplication = TSTPAD.TilePowerApplications.None
        Me.Tstpad9.PowerCutOut = TSTPAD.PowerCutOuts.One_Cut_Out
        Me.Tstpad9.Size = New System.Drawing.Size(115, 18)
        Me.Tstpad9.StackOnLevel = 0
        Me.Tstpad9.TabIndex = 106
        Me.Tstpad9.Tag = "Fabric"
        Me.Tstpad9.TileBottom = 0
        Me.Tstpad9.TileHeight = TSTPAD.TileHeights.TH_6
        Me.Tstpad9.Type = TSTPAD.TileTypes.Acoustic
        Me.Tstpad9.VeritcalPosition = 0
        Me.Tstpad9.Visible = False
        Me.Tstpad9.WhiteBoardOption = TSTPAD.WhiteBoardOptions.None
        '
        'Tstpad10
        '
        Me.Tstpad10.ACADColor = "999"
        Me.Tstpad10.AccessDoorFinish = TSTPAD.TileAccessDoorFinish.None
        Me.Tstpad10.AccessDoorStyle = TSTPAD.TileAccessDoorStyles.None
        Me.Tstpad10.ArchitecturalStyles = TSTPAD.TileArchitecturalStyles.None
        Me.Tstpad10.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tstpad10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tstpad10.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tstpad10.Caption = "Acoustic"
        Me.Tstpad10.Complete = False
        Me.Tstpad10.ContextMenuStrip = Me.mnuPopupTile
        Me.Tstpad10.FinishStyle = TSTPAD.TileFinishStyles.None
        Me.Tstpad10.GlazingStyles = TSTPAD.TileGlazingStyles.None
        Me.Tstpad10.Imported = False
        Me.Tstpad10.Index = 0
        Me.Tstpad10.Level = 0
        Me.Tstpad10.Location = New System.Drawing.Point(41, 549)
        Me.Tstpad10.Name = "Tstpad10"
        Me.Tstpad10.PanelLocation = TSTPAD.PanelLocations.PanelOutside
        Me.Tstpad10.PartNumber = Nothing
        Me.Tstpad10.Patterns = TSTPAD.TilePatterns.None
        Me.Tstpad10.Picture = Nothing
        Me.Tstpad10.Place_Type = TSTPAD.TileTypes.None_PT
        Me.Tstpad10.Placeable = TSTPAD.PlacementConstants.Place_Default
        Me.Tstpad10.Placed = False
        Me.Tstpad10.PlacedLeft = 0
        Me.Tstpad10.PlacedLevel = 0
        Me.Tstpad10.PlacedLocation = TSTPAD.PanelLocations.PanelOutside
        Me.Tstpad10.PlacedTop = 0
        Me.Tstpad10.PowerApplication = TSTPAD.TilePowerApplications.None
        Me.Tstpad10.PowerCutOut = TSTPAD.PowerCutOuts.One_Cut_Out
        Me.Tstpad10.Size = New System.Drawing.Size(115, 18)
        Me.Tstpad10.StackOnLevel = 0
        Me.Tstpad10.TabIndex = 105
        Me.Tstpad10.Tag = "Fabric"
        Me.Tstpad10.TileBottom = 0
        Me.Tstpad10.TileHeight = TSTPAD.TileHeights.TH_6
        Me.Tstpad10.Type = TSTPAD.TileTypes.Acoustic
        Me.Tstpad10.VeritcalPosition = 0
        Me.Tstpad10.Visible = False
        Me.Tstpad10.WhiteBoardOption = TSTPAD.WhiteBoardOptions.None
        '
        'Tstpad5
        '
        Me.Tstpad5.ACADColor = "999"
        Me.Tstpad5.AccessDoorFinish = TSTPAD.TileAccessDoorFinish.None
        Me.Tstpad5.AccessDoorStyle = TSTPAD.TileAccessDoorStyles.None
        Me.Tstpad5.ArchitecturalStyles = TSTPAD.TileArchitecturalStyles.None
        Me.Tstpad5.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tstpad5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tstpad5.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tstpad5.Caption = "Acoustic"
        Me.Tstpad5.Complete = False
        Me.Tstpad5.ContextMenuStrip = Me.mnuPopupTile
        Me.Tstpad5.FinishStyle = TSTPAD.TileFinishStyles.None
        Me.Tstpad5.GlazingStyles = TSTPAD.TileGlazingStyles.None
        Me.Tstpad5.Imported = False
        Me.Tstpad5.Index = 0
        Me.Tstpad5.Level = 0
        Me.Tstpad5.Location = New System.Drawing.Point(41, 549)
        Me.Tstpad5.Name = "Tstpad5"
        Me.Tstpad5.PanelLocation = TSTPAD.PanelLocations.PanelOutside
        Me.Tstpad5.PartNumber = Nothing
        Me.Tstpad5.Patterns = TSTPAD.TilePatterns.None
        Me.Tstpad5.Picture = Nothing
        Me.Tstpad5.Place_Type = TSTPAD.TileTypes.None_PT
        Me.Tstpad5.Placeable = TSTPAD.PlacementConstants.Place_Default
        Me.Tstpad5.Placed = False
        Me.Tstpad5.PlacedLeft = 0
        Me.Tstpad5.PlacedLevel = 0
        Me.Tstpad5.PlacedLocation = TSTPAD.PanelLocations.PanelOutside
        Me.Tstpad5.PlacedTop = 0
        Me.Tstpad5.PowerApplication = TSTPAD.TilePowerApplications.None
        Me.Tstpad5.PowerCutOut = TSTPAD.PowerCutOuts.One_Cut_Out
        Me.Tstpad5.Size = New System.Drawing.Size(115, 18)
        Me.Tstpad5.StackOnLevel = 0
        Me.Tstpad5.TabIndex = 104
        Me.Tstpad5.Tag = "Fabric"
        Me.Tstpad5.TileBottom = 0
        Me.Tstpad5.TileHeight = TSTPAD.TileHeights.TH_6
        Me.Tstpad5.Type = TSTPAD.TileTypes.Acoustic
        Me.Tstpad5.VeritcalPosition = 0
        Me.Tstpad5.Visible = False
        Me.Tstpad5.WhiteBoardOption = TSTPAD.WhiteBoardOptions.None
        '
        'Tstpad4
        '
        Me.Tstpad4.ACADColor = "999"
        Me.Tstpad4.AccessDoorFinish = TSTPAD.TileAccessDoorFinish.None
        Me.Tstpad4.AccessDoorStyle = TSTPAD.TileAccessDoorStyles.None
        Me.Tstpad4.ArchitecturalStyles = TSTPAD.TileArchitecturalStyles.None
        Me.Tstpad4.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tstpad4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tstpad4.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tstpad4.Caption = "Acoustic"
        Me.Tstpad4.Complete = False
        Me.Tstpad4.ContextMenuStrip = Me.mnuPopupTile
        Me.Tstpad4.FinishStyle = TSTPAD.TileFinishStyles.None
        Me.Tstpad4.GlazingStyles = TSTPAD.TileGlazingStyles.None
        Me.Tstpad4.Imported = False
        Me.Tstpad4.Index = 0
        Me.Tstpad4.Level = 0
        Me.Tstpad4.Location = New System.Drawing.Point(41, 549)
        Me.Tstpad4.Name = "Tstpad4"
        Me.Tstpad4.PanelLocation = TSTPAD.PanelLocations.PanelOutside
        Me.Tstpad4.PartNumber = Nothing
        Me.Tstpad4.Patterns = TSTPAD.TilePatterns.None
        Me.Tstpad4.Picture = Nothing
        Me.Tstpad4.Place_Type = TSTPAD.TileTypes.None_PT
        Me.Tstpad4.Placeable = TSTPAD.PlacementConstants.Place_Default
        Me.Tstpad4.Placed = False
        Me.Tstpad4.PlacedLeft = 0
        Me.Tstpad4.PlacedLevel = 0
        Me.Tstpad4.PlacedLocation = TSTPAD.PanelLocations.PanelOutside
        Me.Tstpad4.PlacedTop = 0
        Me.Tstpad4.PowerApplication = TSTPAD.TilePowerApplications.None
        Me.Tstpad4.PowerCutOut = TSTPAD.PowerCutOuts.One_Cut_Out
        Me.Tstpad4.Size = New System.Drawing.Size(115, 18)
        Me.Tstpad4.StackOnLevel = 0
        Me.Tstpad4.TabIndex = 103
        Me.Tstpad4.Tag = "Fabric"
        Me.Tstpad4.TileBottom = 0
        Me.Tstpad4.TileHeight = TSTPAD.TileHeights.TH_6
        Me.Tstpad4.Type = TSTPAD.TileTypes.Acoustic
        Me.Tstpad4.VeritcalPosition = 0
        Me.Tstpad4.Visible = False
        Me.Tstpad4.WhiteBoardOption = TSTPAD.WhiteBoardOptions.None
        '
        'Tstpad3
        '
        Me.Tstpad3.ACADColor = "999"
        Me.Tstpad3.AccessDoorFinish = TSTPAD.TileAccessDoorFinish.None
        Me.Tstpad3.AccessDoorStyle = TSTPAD.TileAccessDoorStyles.None
        Me.Tstpad3.ArchitecturalStyles = TSTPAD.TileArchitecturalStyles.None
        Me.Tstpad3.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tstpad3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tstpad3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tstpad3.Caption = "Acoustic"
        Me.Tstpad3.Complete = False
        Me.Tstpad3.ContextMenuStrip = Me.mnuPopupTile
        Me.Tstpad3.FinishStyle = TSTPAD.TileFinishStyles.None
        Me.Tstpad3.GlazingStyles = TSTPAD.TileGlazingStyles.None
        Me.Tstpad3.Imported = False
        Me.Tstpad3.Index = 0
        Me.Tstpad3.Level = 0
        Me.Tstpad3.Location = New System.Drawing.Point(41, 549)
        Me.Tstpad3.Name = "Tstpad3"
        Me.Tstpad3.PanelLocation = TSTPAD.PanelLocations.PanelOutside
        Me.Tstpad3.PartNumber = Nothing
        Me.Tstpad3.Patterns = TSTPAD.TilePatterns.None
        Me.Tstpad3.Picture = Nothing
        Me.Tstpad3.Place_Type = TSTPAD.TileTypes.None_PT
        Me.Tstpad3.Placeable = TSTPAD.PlacementConstants.Place_Default
        Me.Tstpad3.Placed = False
        Me.Tstpad3.PlacedLeft = 0
        Me.Tstpad3.PlacedLevel = 0
        Me.Tstpad3.PlacedLocation = TSTPAD.PanelLocations.PanelOutside
        Me.Tstpad3.PlacedTop = 0
        Me.Tstpad3.PowerApplication = TSTPAD.TilePowerApplications.None
        Me.Tstpad3.PowerCutOut = TSTPAD.PowerCutOuts.One_Cut_Out
        Me.Tstpad3.Size = New System.Drawing.Size(115, 18)
        Me.Tstpad3.StackOnLevel = 0
        Me.Tstpad3.TabIndex = 102
        Me.Tstpad3.Tag = "Fabric"
        Me.Tstpad3.TileBottom = 0
        Me.Tstpad3.TileHeight = TSTPAD.TileHeights.TH_6
        Me.Tstpad3.Type = TSTPAD.TileTypes.Acoustic
        Me.Tstpad3.VeritcalPosition = 0
        Me.Tstpad3.Visible = False
        Me.Tstpad3.WhiteBoardOption = TSTPAD.WhiteBoardOptions.None
        '
        'Tstpad2
        '
        Me.Tstpad2.ACADColor = "999"
        Me.Tstpad2.AccessDoorFinish = TSTPAD.TileAccessDoorFinish.None
        Me.Tstpad2.AccessDoorStyle = TSTPAD.TileAccessDoorStyles.None
        Me.Tstpad2.ArchitecturalStyles = TSTPAD.TileArchitecturalStyles.None
        Me.Tstpad2.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tstpad2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tstpad2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tstpad2.Caption = "Acoustic"
        Me.Tstpad2.Complete = False
        Me.Tstpad2.ContextMenuStrip = Me.mnuPopupTile
        Me.Tstpad2.FinishStyle = TSTPAD.TileFinishStyles.None
        Me.Tstpad2.GlazingStyles = TSTPAD.TileGlazingStyles.None
        Me.Tstpad2.Imported = False
        Me.Tstpad2.Index = 0
        Me.Tstpad2.Level = 0
        Me.Tstpad2.Location = New System.Drawing.Point(41, 549)
        Me.Tstpad2.Name = "Tstpad2"
        Me.Tstpad2.PanelLocation = TSTPAD.PanelLocations.PanelOutside
        Me.Tstpad2.PartNumber = Nothing
        Me.Tstpad2.Patterns = TSTPAD.TilePatterns.None
        Me.Tstpad2.Picture = Nothing
        Me.Tstpad2.Place_Type = TSTPAD.TileTypes.None_PT
        Me.Tstpad2.Placeable = TSTPAD.PlacementConstants.Place_Default
        Me.Tstpad2.Placed = False
        Me.Tstpad2.PlacedLeft = 0
        Me.Tstpad2.PlacedLevel = 0
        Me.Tstpad2.PlacedLocation = TSTPAD.PanelLocations.PanelOutside
        Me.Tstpad2.PlacedTop = 0
        Me.Tstpad2.PowerApplication = TSTPAD.TilePowerApplications.None
        Me.Tstpad2.PowerCutOut = TSTPAD.PowerCutOuts.One_Cut_Out
        Me.Tstpad2.Size = New System.Drawing.Size(115, 18)
        Me.Tstpad2.StackOnLevel = 0
        Me.Tstpad2.TabIndex = 101
        Me.Tstpad2.Tag = "Fabric"
        Me.Tstpad2.TileBottom = 0
        Me.Tstpad2.TileHeight = TSTPAD.TileHeights.TH_6
        Me.Tstpad2.Type = TSTPAD.TileTypes.Acoustic
        Me.Tstpad2.VeritcalPosition = 0
        Me.Tstpad2.Visible = False
        Me.Tstpad2.WhiteBoardOption = TSTPAD.WhiteBoardOptions.None
        '
        'Tstpad1
        '
        Me.Tstpad1.ACADColor = "999"
        Me.Tstpad1.AccessDoorFinish = TSTPAD.TileAccessDoorFinish.None
        Me.Tstpad1.AccessDoorStyle = TSTPAD.TileAccessDoorStyles.None
        Me.Tstpad1.ArchitecturalStyles = TSTPAD.TileArchitecturalStyles.None
        Me.Tstpad1.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tstpad1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Tstpad1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Tstpad1.Caption = "Acoustic"
        Me.Tstpad1.Complete = False
        Me.Tstpad1.ContextMenuStrip = Me.mnuPopupTile
        Me.Tstpad1.FinishStyle = TSTPAD.TileFinishStyles.None
        Me.Tstpad1.GlazingStyles = TSTPAD.TileGlazingStyles.None
        Me.Tstpad1.Imported = False
        Me.Tstpad1.Index = 0
        Me.Tstpad1.Level = 0
        Me.Tstpad1.Location = New System.Drawing.Point(41, 549)
        Me.Tstpad1.Name = "Tstpad1"
        Me.Tstpad1.PanelLocation = TSTPAD.PanelLocations.PanelOutside
        Me.Tstpad1.PartNumber = Nothing
        Me.Tstpad1.Patterns = TSTPAD.TilePatterns.None
        Me.Tstpad1.Picture = Nothing
        Me.Tstpad1.Place_Type = TSTPAD.TileTypes.None_PT
        Me.Tstpad1.Placeable = TSTPAD.PlacementConstants.Place_Default
        Me.Tstpad1.Placed = False
        Me.Tstpad1.PlacedLeft = 0
        Me.Tstpad1.PlacedLevel = 0
        Me.Tstpad1.PlacedLocation = TSTPAD.PanelLocations.PanelOutside
        Me.Tstpad1.PlacedTop = 0
        Me.Tstpad1.PowerApplication = TSTPAD.TilePowerApplications.None
        Me.Tstpad1.PowerCutOut = TSTPAD.PowerCutOuts.One_Cut_Out
        Me.Tstpad1.Size = New System.Drawing.Size(115, 18)
        Me.Tstpad1.StackOnLevel = 0
        Me.Tstpad1.TabIndex = 0
        Me.Tstpad1.Tag = "Fabric"
        Me.Tstpad1.TileBottom = 0
        Me.Tstpad1.TileHeight = TSTPAD.TileHeights.TH_6
        Me.Tstpad1.Type = TSTPAD.TileTypes.Acoustic
        Me.Tstpad1.VeritcalPosition = 0
        Me.Tstpad1.Visible = False
        Me.Tstpad1.WhiteBoardOption = TSTPAD.WhiteBoardOptions.None

    End Sub
End Class
