Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        '
        'Ex_DoubleGlazed8
        '
        Me.Ex_DoubleGlazed8.Location = New System.Drawing.Point(18, 216)
        Me.Ex_DoubleGlazed8.Name = "Ex_DoubleGlazed8"
        Me.Ex_DoubleGlazed8.PanelLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazed8.PartNumber = Nothing
        Me.Ex_DoubleGlazed8.Patterns = MELNORA_EuroPad.TilePatterns.None
        Me.Ex_DoubleGlazed8.Picture = Nothing
        Me.Ex_DoubleGlazed8.Place_Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_DoubleGlazed8.Placeable = MELNORA_EuroPad.PlacementConstants.Place_Default
        Me.Ex_DoubleGlazed8.Placed = False
        Me.Ex_DoubleGlazed8.PlacedLeft = 0
        Me.Ex_DoubleGlazed8.PlacedLevel = 0
        Me.Ex_DoubleGlazed8.PlacedLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazed8.PlacedTop = 0
        Me.Ex_DoubleGlazed8.PowerConfiguration = MELNORA_EuroPad.PowerConfigurations.None
        Me.Ex_DoubleGlazed8.Size = New System.Drawing.Size(115, 90)
        Me.Ex_DoubleGlazed8.StackOnLevel = 0
        Me.Ex_DoubleGlazed8.TabIndex = 112
        Me.Ex_DoubleGlazed8.Tag = "8"
        Me.Ex_DoubleGlazed8.TileBottom = 0
        Me.Ex_DoubleGlazed8.TileFrameStyle = MELNORA_EuroPad.TileFrameStyles.N
        Me.Ex_DoubleGlazed8.TileHeight = MELNORA_EuroPad.TileHeights.TH_76
        Me.Ex_DoubleGlazed8.Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_DoubleGlazed8.VeritcalPosition = 0
        Me.Ex_DoubleGlazed8.WhiteBoardOption = MELNORA_EuroPad.WhiteBoardOptions.None
        '
        'Ex_DoubleGlazed5
        '
        Me.Ex_DoubleGlazed5.ACADColor = "999"
        Me.Ex_DoubleGlazed5.BackColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazed5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_DoubleGlazed5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_DoubleGlazed5.ButtonColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazed5.Caption = ""
        Me.Ex_DoubleGlazed5.Complete = False
        Me.Ex_DoubleGlazed5.FinishStyle = MELNORA_EuroPad.TileFinishStyles.None
        Me.Ex_DoubleGlazed5.GlazingFinish = MELNORA_EuroPad.GlazingFinishStyles.None
        Me.Ex_DoubleGlazed5.Imported = False
        Me.Ex_DoubleGlazed5.Index = 0
        Me.Ex_DoubleGlazed5.InterationalPowerConfiguration = MELNORA_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_DoubleGlazed5.Level = 0
        Me.Ex_DoubleGlazed5.Location = New System.Drawing.Point(18, 119)
        Me.Ex_DoubleGlazed5.Name = "Ex_DoubleGlazed5"
        Me.Ex_DoubleGlazed5.PanelLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazed5.PartNumber = Nothing
        Me.Ex_DoubleGlazed5.Patterns = MELNORA_EuroPad.TilePatterns.None
        Me.Ex_DoubleGlazed5.Picture = Nothing
        Me.Ex_DoubleGlazed5.Place_Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_DoubleGlazed5.Placeable = MELNORA_EuroPad.PlacementConstants.Place_Default
        Me.Ex_DoubleGlazed5.Placed = False
        Me.Ex_DoubleGlazed5.PlacedLeft = 0
        Me.Ex_DoubleGlazed5.PlacedLevel = 0
        Me.Ex_DoubleGlazed5.PlacedLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazed5.PlacedTop = 0
        Me.Ex_DoubleGlazed5.PowerConfiguration = MELNORA_EuroPad.PowerConfigurations.None
        Me.Ex_DoubleGlazed5.Size = New System.Drawing.Size(115, 63)
        Me.Ex_DoubleGlazed5.StackOnLevel = 0
        Me.Ex_DoubleGlazed5.TabIndex = 111
        Me.Ex_DoubleGlazed5.Tag = "5"
        Me.Ex_DoubleGlazed5.TileBottom = 0
        Me.Ex_DoubleGlazed5.TileFrameStyle = MELNORA_EuroPad.TileFrameStyles.N
        Me.Ex_DoubleGlazed5.TileHeight = MELNORA_EuroPad.TileHeights.TH_53
        Me.Ex_DoubleGlazed5.Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_DoubleGlazed5.VeritcalPosition = 0
        Me.Ex_DoubleGlazed5.WhiteBoardOption = MELNORA_EuroPad.WhiteBoardOptions.None
        '
        'Ex_DoubleGlazed3
        '
        Me.Ex_DoubleGlazed3.ACADColor = "999"
        Me.Ex_DoubleGlazed3.BackColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazed3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_DoubleGlazed3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_DoubleGlazed3.ButtonColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazed3.Caption = ""
        Me.Ex_DoubleGlazed3.Complete = False
        Me.Ex_DoubleGlazed3.FinishStyle = MELNORA_EuroPad.TileFinishStyles.None
        Me.Ex_DoubleGlazed3.GlazingFinish = MELNORA_EuroPad.GlazingFinishStyles.None
        Me.Ex_DoubleGlazed3.Imported = False
        Me.Ex_DoubleGlazed3.Index = 0
        Me.Ex_DoubleGlazed3.InterationalPowerConfiguration = MELNORA_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_DoubleGlazed3.Level = 0
        Me.Ex_DoubleGlazed3.Location = New System.Drawing.Point(149, 50)
        Me.Ex_DoubleGlazed3.Name = "Ex_DoubleGlazed3"
        Me.Ex_DoubleGlazed3.PanelLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazed3.PartNumber = Nothing
        Me.Ex_DoubleGlazed3.Patterns = MELNORA_EuroPad.TilePatterns.None
        Me.Ex_DoubleGlazed3.Picture = Nothing
        Me.Ex_DoubleGlazed3.Place_Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_DoubleGlazed3.Placeable = MELNORA_EuroPad.PlacementConstants.Place_Default
        Me.Ex_DoubleGlazed3.Placed = False
        Me.Ex_DoubleGlazed3.PlacedLeft = 0
        Me.Ex_DoubleGlazed3.PlacedLevel = 0
        Me.Ex_DoubleGlazed3.PlacedLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazed3.PlacedTop = 0
        Me.Ex_DoubleGlazed3.PowerConfiguration = MELNORA_EuroPad.PowerConfigurations.None
        Me.Ex_DoubleGlazed3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_DoubleGlazed3.StackOnLevel = 0
        Me.Ex_DoubleGlazed3.TabIndex = 110
        Me.Ex_DoubleGlazed3.Tag = "3"
        Me.Ex_DoubleGlazed3.TileBottom = 0
        Me.Ex_DoubleGlazed3.TileFrameStyle = MELNORA_EuroPad.TileFrameStyles.N
        Me.Ex_DoubleGlazed3.TileHeight = MELNORA_EuroPad.TileHeights.TH_38
        Me.Ex_DoubleGlazed3.Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_DoubleGlazed3.VeritcalPosition = 0
        Me.Ex_DoubleGlazed3.WhiteBoardOption = MELNORA_EuroPad.WhiteBoardOptions.None
        '
        'Ex_DoubleGlazed2
        '
        Me.Ex_DoubleGlazed2.ACADColor = "999"
        Me.Ex_DoubleGlazed2.BackColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazed2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_DoubleGlazed2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_DoubleGlazed2.ButtonColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazed2.Caption = ""
        Me.Ex_DoubleGlazed2.Complete = False
        Me.Ex_DoubleGlazed2.FinishStyle = MELNORA_EuroPad.TileFinishStyles.None
        Me.Ex_DoubleGlazed2.GlazingFinish = MELNORA_EuroPad.GlazingFinishStyles.None
        Me.Ex_DoubleGlazed2.Imported = False
        Me.Ex_DoubleGlazed2.Index = 0
        Me.Ex_DoubleGlazed2.InterationalPowerConfiguration = MELNORA_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_DoubleGlazed2.Level = 0
        Me.Ex_DoubleGlazed2.Location = New System.Drawing.Point(18, 50)
        Me.Ex_DoubleGlazed2.Name = "Ex_DoubleGlazed2"
        Me.Ex_DoubleGlazed2.PanelLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazed2.PartNumber = Nothing
        Me.Ex_DoubleGlazed2.Patterns = MELNORA_EuroPad.TilePatterns.None
        Me.Ex_DoubleGlazed2.Picture = Nothing
        Me.Ex_DoubleGlazed2.Place_Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_DoubleGlazed2.Placeable = MELNORA_EuroPad.PlacementConstants.Place_Default
        Me.Ex_DoubleGlazed2.Placed = False
        Me.Ex_DoubleGlazed2.PlacedLeft = 0
        Me.Ex_DoubleGlazed2.PlacedLevel = 0
        Me.Ex_DoubleGlazed2.PlacedLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazed2.PlacedTop = 0
        Me.Ex_DoubleGlazed2.PowerConfiguration = MELNORA_EuroPad.PowerConfigurations.None
        Me.Ex_DoubleGlazed2.Size = New System.Drawing.Size(115, 36)
        Me.Ex_DoubleGlazed2.StackOnLevel = 0
        Me.Ex_DoubleGlazed2.TabIndex = 109
        Me.Ex_DoubleGlazed2.Tag = "2"
        Me.Ex_DoubleGlazed2.TileBottom = 0
        Me.Ex_DoubleGlazed2.TileFrameStyle = MELNORA_EuroPad.TileFrameStyles.N
        Me.Ex_DoubleGlazed2.TileHeight = MELNORA_EuroPad.TileHeights.TH_30
        Me.Ex_DoubleGlazed2.Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_DoubleGlazed2.VeritcalPosition = 0
        Me.Ex_DoubleGlazed2.WhiteBoardOption = MELNORA_EuroPad.WhiteBoardOptions.None
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.BackColor = System.Drawing.Color.Transparent
        Me.Label158.Location = New System.Drawing.Point(52, 185)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(47, 13)
        Me.Label158.TabIndex = 108
        Me.Label158.Text = "53cm  H"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.BackColor = System.Drawing.Color.Transparent
        Me.Label159.Location = New System.Drawing.Point(52, 90)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(47, 13)
        Me.Label159.TabIndex = 106
        Me.Label159.Text = "30cm  H"
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.BackColor = System.Drawing.Color.Transparent
        Me.Label160.Location = New System.Drawing.Point(52, 311)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(47, 13)
        Me.Label160.TabIndex = 104
        Me.Label160.Text = "76cm  H"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.BackColor = System.Drawing.Color.Transparent
        Me.Label161.Location = New System.Drawing.Point(51, 7)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(180, 13)
        Me.Label161.TabIndex = 98
        Me.Label161.Text = "Double Glazed Elements  (MKETDS)"
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.BackColor = System.Drawing.Color.Transparent
        Me.Label162.Location = New System.Drawing.Point(183, 95)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(47, 13)
        Me.Label162.TabIndex = 100
        Me.Label162.Text = "38cm  H"
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.BackColor = System.Drawing.Color.Transparent
        Me.Label163.Location = New System.Drawing.Point(183, 195)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(47, 13)
        Me.Label163.TabIndex = 102
        Me.Label163.Text = "61cm  H"
        '
        'TabPage10
        '
        Me.TabPage10.BackColor = System.Drawing.Color.White
        Me.TabPage10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage10.Controls.Add(Me.Ex_DoubleGlazedSym6)
        Me.TabPage10.Controls.Add(Me.Ex_DoubleGlazedSym8)
        Me.TabPage10.Controls.Add(Me.Ex_DoubleGlazedSym5)
        Me.TabPage10.Controls.Add(Me.Ex_DoubleGlazedSym3)
        Me.TabPage10.Controls.Add(Me.Ex_DoubleGlazedSym2)
        Me.TabPage10.Controls.Add(Me.Label171)
        Me.TabPage10.Controls.Add(Me.Label173)
        Me.TabPage10.Controls.Add(Me.Label174)
        Me.TabPage10.Controls.Add(Me.Label175)
        Me.TabPage10.Controls.Add(Me.Label178)
        Me.TabPage10.Controls.Add(Me.Label179)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(285, 349)
        Me.TabPage10.TabIndex = 5
        Me.TabPage10.Text = "MKETDW"
        Me.TabPage10.ToolTipText = "Symmetric Double Glazed Elements (MKETDW)"
        '
        'Ex_DoubleGlazedSym6
        '
        Me.Ex_DoubleGlazedSym6.ACADColor = "999"
        Me.Ex_DoubleGlazedSym6.BackColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazedSym6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_DoubleGlazedSym6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_DoubleGlazedSym6.ButtonColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazedSym6.Caption = ""
        Me.Ex_DoubleGlazedSym6.Complete = False
        Me.Ex_DoubleGlazedSym6.FinishStyle = MELNORA_EuroPad.TileFinishStyles.None
        Me.Ex_DoubleGlazedSym6.GlazingFinish = MELNORA_EuroPad.GlazingFinishStyles.None
        Me.Ex_DoubleGlazedSym6.Imported = False
        Me.Ex_DoubleGlazedSym6.Index = 0
        Me.Ex_DoubleGlazedSym6.InterationalPowerConfiguration = MELNORA_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_DoubleGlazedSym6.Level = 0
        Me.Ex_DoubleGlazedSym6.Location = New System.Drawing.Point(149, 119)
        Me.Ex_DoubleGlazedSym6.Name = "Ex_DoubleGlazedSym6"
        Me.Ex_DoubleGlazedSym6.PanelLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazedSym6.PartNumber = Nothing
        Me.Ex_DoubleGlazedSym6.Patterns = MELNORA_EuroPad.TilePatterns.None
        Me.Ex_DoubleGlazedSym6.Picture = Nothing
        Me.Ex_DoubleGlazedSym6.Place_Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_DoubleGlazedSym6.Placeable = MELNORA_EuroPad.PlacementConstants.Place_Default
        Me.Ex_DoubleGlazedSym6.Placed = False
        Me.Ex_DoubleGlazedSym6.PlacedLeft = 0
        Me.Ex_DoubleGlazedSym6.PlacedLevel = 0
        Me.Ex_DoubleGlazedSym6.PlacedLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazedSym6.PlacedTop = 0
        Me.Ex_DoubleGlazedSym6.PowerConfiguration = MELNORA_EuroPad.PowerConfigurations.None
        Me.Ex_DoubleGlazedSym6.Size = New System.Drawing.Size(115, 72)
        Me.Ex_DoubleGlazedSym6.StackOnLevel = 0
        Me.Ex_DoubleGlazedSym6.TabIndex = 121
        Me.Ex_DoubleGlazedSym6.Tag = "6"
        Me.Ex_DoubleGlazedSym6.TileBottom = 0
        Me.Ex_DoubleGlazedSym6.TileFrameStyle = MELNORA_EuroPad.TileFrameStyles.N
        Me.Ex_DoubleGlazedSym6.TileHeight = MELNORA_EuroPad.TileHeights.TH_61
        Me.Ex_DoubleGlazedSym6.Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_DoubleGlazedSym6.VeritcalPosition = 0
        Me.Ex_DoubleGlazedSym6.WhiteBoardOption = MELNORA_EuroPad.WhiteBoardOptions.None
        '
        'Ex_DoubleGlazedSym8
        '
        Me.Ex_DoubleGlazedSym8.ACADColor = "999"
        Me.Ex_DoubleGlazedSym8.BackColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazedSym8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_DoubleGlazedSym8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_DoubleGlazedSym8.ButtonColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazedSym8.Caption = ""
        Me.Ex_DoubleGlazedSym8.Complete = False
        Me.Ex_DoubleGlazedSym8.FinishStyle = MELNORA_EuroPad.TileFinishStyles.None
        Me.Ex_DoubleGlazedSym8.GlazingFinish = MELNORA_EuroPad.GlazingFinishStyles.None
        Me.Ex_DoubleGlazedSym8.Imported = False
        Me.Ex_DoubleGlazedSym8.Index = 0
        Me.Ex_DoubleGlazedSym8.InterationalPowerConfiguration = MELNORA_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_DoubleGlazedSym8.Level = 0
        Me.Ex_DoubleGlazedSym8.Location = New System.Drawing.Point(18, 216)
        Me.Ex_DoubleGlazedSym8.Name = "Ex_DoubleGlazedSym8"
        Me.Ex_DoubleGlazedSym8.PanelLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazedSym8.PartNumber = Nothing
        Me.Ex_DoubleGlazedSym8.Patterns = MELNORA_EuroPad.TilePatterns.None
        Me.Ex_DoubleGlazedSym8.Picture = Nothing
        Me.Ex_DoubleGlazedSym8.Place_Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_DoubleGlazedSym8.Placeable = MELNORA_EuroPad.PlacementConstants.Place_Default
        Me.Ex_DoubleGlazedSym8.Placed = False
        Me.Ex_DoubleGlazedSym8.PlacedLeft = 0
        Me.Ex_DoubleGlazedSym8.PlacedLevel = 0
        Me.Ex_DoubleGlazedSym8.PlacedLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazedSym8.PlacedTop = 0
        Me.Ex_DoubleGlazedSym8.PowerConfiguration = MELNORA_EuroPad.PowerConfigurations.None
        Me.Ex_DoubleGlazedSym8.Size = New System.Drawing.Size(115, 90)
        Me.Ex_DoubleGlazedSym8.StackOnLevel = 0
        Me.Ex_DoubleGlazedSym8.TabIndex = 120
        Me.Ex_DoubleGlazedSym8.Tag = "8"
        Me.Ex_DoubleGlazedSym8.TileBottom = 0
        Me.Ex_DoubleGlazedSym8.TileFrameStyle = MELNORA_EuroPad.TileFrameStyles.N
        Me.Ex_DoubleGlazedSym8.TileHeight = MELNORA_EuroPad.TileHeights.TH_76
        Me.Ex_DoubleGlazedSym8.Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_DoubleGlazedSym8.VeritcalPosition = 0
        Me.Ex_DoubleGlazedSym8.WhiteBoardOption = MELNORA_EuroPad.WhiteBoardOptions.None
        '
        'Ex_DoubleGlazedSym5
        '
        Me.Ex_DoubleGlazedSym5.ACADColor = "999"
        Me.Ex_DoubleGlazedSym5.BackColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazedSym5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_DoubleGlazedSym5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_DoubleGlazedSym5.ButtonColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazedSym5.Caption = ""
        Me.Ex_DoubleGlazedSym5.Complete = False
        Me.Ex_DoubleGlazedSym5.FinishStyle = MELNORA_EuroPad.TileFinishStyles.None
        Me.Ex_DoubleGlazedSym5.GlazingFinish = MELNORA_EuroPad.GlazingFinishStyles.None
        Me.Ex_DoubleGlazedSym5.Imported = False
        Me.Ex_DoubleGlazedSym5.Index = 0
        Me.Ex_DoubleGlazedSym5.InterationalPowerConfiguration = MELNORA_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_DoubleGlazedSym5.Level = 0
        Me.Ex_DoubleGlazedSym5.Location = New System.Drawing.Point(18, 119)
        Me.Ex_DoubleGlazedSym5.Name = "Ex_DoubleGlazedSym5"
        Me.Ex_DoubleGlazedSym5.PanelLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazedSym5.PartNumber = Nothing
        Me.Ex_DoubleGlazedSym5.Patterns = MELNORA_EuroPad.TilePatterns.None
        Me.Ex_DoubleGlazedSym5.Picture = Nothing
        Me.Ex_DoubleGlazedSym5.Place_Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_DoubleGlazedSym5.Placeable = MELNORA_EuroPad.PlacementConstants.Place_Default
        Me.Ex_DoubleGlazedSym5.Placed = False
        Me.Ex_DoubleGlazedSym5.PlacedLeft = 0
        Me.Ex_DoubleGlazedSym5.PlacedLevel = 0
        Me.Ex_DoubleGlazedSym5.PlacedLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazedSym5.PlacedTop = 0
        Me.Ex_DoubleGlazedSym5.PowerConfiguration = MELNORA_EuroPad.PowerConfigurations.None
        Me.Ex_DoubleGlazedSym5.Size = New System.Drawing.Size(115, 63)
        Me.Ex_DoubleGlazedSym5.StackOnLevel = 0
        Me.Ex_DoubleGlazedSym5.TabIndex = 119
        Me.Ex_DoubleGlazedSym5.Tag = "5"
        Me.Ex_DoubleGlazedSym5.TileBottom = 0
        Me.Ex_DoubleGlazedSym5.TileFrameStyle = MELNORA_EuroPad.TileFrameStyles.N
        Me.Ex_DoubleGlazedSym5.TileHeight = MELNORA_EuroPad.TileHeights.TH_53
        Me.Ex_DoubleGlazedSym5.Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_DoubleGlazedSym5.VeritcalPosition = 0
        Me.Ex_DoubleGlazedSym5.WhiteBoardOption = MELNORA_EuroPad.WhiteBoardOptions.None
        '
        'Ex_DoubleGlazedSym3
        '
        Me.Ex_DoubleGlazedSym3.ACADColor = "999"
        Me.Ex_DoubleGlazedSym3.BackColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazedSym3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_DoubleGlazedSym3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_DoubleGlazedSym3.ButtonColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazedSym3.Caption = ""
        Me.Ex_DoubleGlazedSym3.Complete = False
        Me.Ex_DoubleGlazedSym3.FinishStyle = MELNORA_EuroPad.TileFinishStyles.None
        Me.Ex_DoubleGlazedSym3.GlazingFinish = MELNORA_EuroPad.GlazingFinishStyles.None
        Me.Ex_DoubleGlazedSym3.Imported = False
        Me.Ex_DoubleGlazedSym3.Index = 0
        Me.Ex_DoubleGlazedSym3.InterationalPowerConfiguration = MELNORA_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_DoubleGlazedSym3.Level = 0
        Me.Ex_DoubleGlazedSym3.Location = New System.Drawing.Point(149, 50)
        Me.Ex_DoubleGlazedSym3.Name = "Ex_DoubleGlazedSym3"
        Me.Ex_DoubleGlazedSym3.PanelLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazedSym3.PartNumber = Nothing
        Me.Ex_DoubleGlazedSym3.Patterns = MELNORA_EuroPad.TilePatterns.None
        Me.Ex_DoubleGlazedSym3.Picture = Nothing
        Me.Ex_DoubleGlazedSym3.Place_Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_DoubleGlazedSym3.Placeable = MELNORA_EuroPad.PlacementConstants.Place_Default
        Me.Ex_DoubleGlazedSym3.Placed = False
        Me.Ex_DoubleGlazedSym3.PlacedLeft = 0
        Me.Ex_DoubleGlazedSym3.PlacedLevel = 0
        Me.Ex_DoubleGlazedSym3.PlacedLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazedSym3.PlacedTop = 0
        Me.Ex_DoubleGlazedSym3.PowerConfiguration = MELNORA_EuroPad.PowerConfigurations.None
        Me.Ex_DoubleGlazedSym3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_DoubleGlazedSym3.StackOnLevel = 0
        Me.Ex_DoubleGlazedSym3.TabIndex = 118
        Me.Ex_DoubleGlazedSym3.Tag = "3"
        Me.Ex_DoubleGlazedSym3.TileBottom = 0
        Me.Ex_DoubleGlazedSym3.TileFrameStyle = MELNORA_EuroPad.TileFrameStyles.N
        Me.Ex_DoubleGlazedSym3.TileHeight = MELNORA_EuroPad.TileHeights.TH_38
        Me.Ex_DoubleGlazedSym3.Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_DoubleGlazedSym3.VeritcalPosition = 0
        Me.Ex_DoubleGlazedSym3.WhiteBoardOption = MELNORA_EuroPad.WhiteBoardOptions.None
        '
        'Ex_DoubleGlazedSym2
        '
        Me.Ex_DoubleGlazedSym2.ACADColor = "999"
        Me.Ex_DoubleGlazedSym2.BackColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazedSym2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_DoubleGlazedSym2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_DoubleGlazedSym2.ButtonColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazedSym2.Caption = ""
        Me.Ex_DoubleGlazedSym2.Complete = False
        Me.Ex_DoubleGlazedSym2.FinishStyle = MELNORA_EuroPad.TileFinishStyles.None
        Me.Ex_DoubleGlazedSym2.GlazingFinish = MELNORA_EuroPad.GlazingFinishStyles.None
        Me.Ex_DoubleGlazedSym2.Imported = False
        Me.Ex_DoubleGlazedSym2.Index = 0
        Me.Ex_DoubleGlazedSym2.InterationalPowerConfiguration = MELNORA_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_DoubleGlazedSym2.Level = 0
        Me.Ex_DoubleGlazedSym2.Location = New System.Drawing.Point(18, 50)
        Me.Ex_DoubleGlazedSym2.Name = "Ex_DoubleGlazedSym2"
        Me.Ex_DoubleGlazedSym2.PanelLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazedSym2.PartNumber = Nothing
        Me.Ex_DoubleGlazedSym2.Patterns = MELNORA_EuroPad.TilePatterns.None
        Me.Ex_DoubleGlazedSym2.Picture = Nothing
        Me.Ex_DoubleGlazedSym2.Place_Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_DoubleGlazedSym2.Placeable = MELNORA_EuroPad.PlacementConstants.Place_Default
        Me.Ex_DoubleGlazedSym2.Placed = False
        Me.Ex_DoubleGlazedSym2.PlacedLeft = 0
        Me.Ex_DoubleGlazedSym2.PlacedLevel = 0
        Me.Ex_DoubleGlazedSym2.PlacedLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazedSym2.PlacedTop = 0
        Me.Ex_DoubleGlazedSym2.PowerConfiguration = MELNORA_EuroPad.PowerConfigurations.None
        Me.Ex_DoubleGlazedSym2.Size = New System.Drawing.Size(115, 36)
        Me.Ex_DoubleGlazedSym2.StackOnLevel = 0
        Me.Ex_DoubleGlazedSym2.TabIndex = 117
        Me.Ex_DoubleGlazedSym2.Tag = "2"
        Me.Ex_DoubleGlazedSym2.TileBottom = 0
        Me.Ex_DoubleGlazedSym2.TileFrameStyle = MELNORA_EuroPad.TileFrameStyles.N
        Me.Ex_DoubleGlazedSym2.TileHeight = MELNORA_EuroPad.TileHeights.TH_30
        Me.Ex_DoubleGlazedSym2.Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_DoubleGlazedSym2.VeritcalPosition = 0
        Me.Ex_DoubleGlazedSym2.WhiteBoardOption = MELNORA_EuroPad.WhiteBoardOptions.None
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.BackColor = System.Drawing.Color.Transparent
        Me.Label171.Location = New System.Drawing.Point(52, 185)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(47, 13)
        Me.Label171.TabIndex = 116
        Me.Label171.Text = "53cm  H"
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.BackColor = System.Drawing.Color.Transparent
        Me.Label173.Location = New System.Drawing.Point(25, 7)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(232, 13)
        Me.Label173.TabIndex = 112
        Me.Label173.Text = "Symmetric Double Glazed Elements (MKETDW)"
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.BackColor = System.Drawing.Color.Transparent
        Me.Label174.Location = New System.Drawing.Point(52, 90)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(47, 13)
        Me.Label174.TabIndex = 114
        Me.Label174.Text = "30cm  H"
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.BackColor = System.Drawing.Color.Transparent
        Me.Label175.Location = New System.Drawing.Point(183, 95)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(47, 13)
        Me.Label175.TabIndex = 106
        Me.Label175.Text = "38cm  H"
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.BackColor = System.Drawing.Color.Transparent
        Me.Label178.Location = New System.Drawing.Point(183, 195)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(47, 13)
        Me.Label178.TabIndex = 108
        Me.Label178.Text = "61cm  H"
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.BackColor = System.Drawing.Color.Transparent
        Me.Label179.Location = New System.Drawing.Point(52, 311)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(47, 13)
        Me.Label179.TabIndex = 110
        Me.Label179.Text = "76cm  H"
        '
        'TabPage12
        '
        Me.TabPage12.BackColor = System.Drawing.Color.White
        Me.TabPage12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage12.Controls.Add(Me.Ex_DoubleGlazedCorridor6)
        Me.TabPage12.Controls.Add(Me.Ex_DoubleGlazedCorridor8)
        Me.TabPage12.Controls.Add(Me.Ex_DoubleGlazedCorridor5)
        Me.TabPage12.Controls.Add(Me.Ex_DoubleGlazedCorridor3)
        Me.TabPage12.Controls.Add(Me.Ex_DoubleGlazedCorridor2)
        Me.TabPage12.Controls.Add(Me.Label181)
        Me.TabPage12.Controls.Add(Me.Label182)
        Me.TabPage12.Controls.Add(Me.Label189)
        Me.TabPage12.Controls.Add(Me.Label190)
        Me.TabPage12.Controls.Add(Me.Label191)
        Me.TabPage12.Controls.Add(Me.Label198)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(285, 349)
        Me.TabPage12.TabIndex = 6
        Me.TabPage12.Text = "MKETDCW"
        Me.TabPage12.ToolTipText = "Symmetric Double  Glazed Elements - Corridor Width (MKETDCW)"
        '
        'Ex_DoubleGlazedCorridor6
        '
        Me.Ex_DoubleGlazedCorridor6.ACADColor = "999"
        Me.Ex_DoubleGlazedCorridor6.BackColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazedCorridor6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_DoubleGlazedCorridor6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_DoubleGlazedCorridor6.ButtonColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazedCorridor6.Caption = ""
        Me.Ex_DoubleGlazedCorridor6.Complete = False
        Me.Ex_DoubleGlazedCorridor6.FinishStyle = MELNORA_EuroPad.TileFinishStyles.None
        Me.Ex_DoubleGlazedCorridor6.GlazingFinish = MELNORA_EuroPad.GlazingFinishStyles.None
        Me.Ex_DoubleGlazedCorridor6.Imported = False
        Me.Ex_DoubleGlazedCorridor6.Index = 0
        Me.Ex_DoubleGlazedCorridor6.InterationalPowerConfiguration = MELNORA_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_DoubleGlazedCorridor6.Level = 0
        Me.Ex_DoubleGlazedCorridor6.Location = New System.Drawing.Point(149, 119)
        Me.Ex_DoubleGlazedCorridor6.Name = "Ex_DoubleGlazedCorridor6"
        Me.Ex_DoubleGlazedCorridor6.PanelLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazedCorridor6.PartNumber = Nothing
        Me.Ex_DoubleGlazedCorridor6.Patterns = MELNORA_EuroPad.TilePatterns.None
        Me.Ex_DoubleGlazedCorridor6.Picture = Nothing
        Me.Ex_DoubleGlazedCorridor6.Place_Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_DoubleGlazedCorridor6.Placeable = MELNORA_EuroPad.PlacementConstants.Place_Default
        Me.Ex_DoubleGlazedCorridor6.Placed = False
        Me.Ex_DoubleGlazedCorridor6.PlacedLeft = 0
        Me.Ex_DoubleGlazedCorridor6.PlacedLevel = 0
        Me.Ex_DoubleGlazedCorridor6.PlacedLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazedCorridor6.PlacedTop = 0
        Me.Ex_DoubleGlazedCorridor6.PowerConfiguration = MELNORA_EuroPad.PowerConfigurations.None
        Me.Ex_DoubleGlazedCorridor6.Size = New System.Drawing.Size(115, 72)
        Me.Ex_DoubleGlazedCorridor6.StackOnLevel = 0
        Me.Ex_DoubleGlazedCorridor6.TabIndex = 118
        Me.Ex_DoubleGlazedCorridor6.Tag = "6"
        Me.Ex_DoubleGlazedCorridor6.TileBottom = 0
        Me.Ex_DoubleGlazedCorridor6.TileFrameStyle = MELNORA_EuroPad.TileFrameStyles.N
        Me.Ex_DoubleGlazedCorridor6.TileHeight = MELNORA_EuroPad.TileHeights.TH_61
        Me.Ex_DoubleGlazedCorridor6.Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_DoubleGlazedCorridor6.VeritcalPosition = 0
        Me.Ex_DoubleGlazedCorridor6.WhiteBoardOption = MELNORA_EuroPad.WhiteBoardOptions.None
        '
        'Ex_DoubleGlazedCorridor8
        '
        Me.Ex_DoubleGlazedCorridor8.ACADColor = "999"
        Me.Ex_DoubleGlazedCorridor8.BackColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazedCorridor8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_DoubleGlazedCorridor8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_DoubleGlazedCorridor8.ButtonColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazedCorridor8.Caption = ""
        Me.Ex_DoubleGlazedCorridor8.Complete = False
        Me.Ex_DoubleGlazedCorridor8.FinishStyle = MELNORA_EuroPad.TileFinishStyles.None
        Me.Ex_DoubleGlazedCorridor8.GlazingFinish = MELNORA_EuroPad.GlazingFinishStyles.None
        Me.Ex_DoubleGlazedCorridor8.Imported = False
        Me.Ex_DoubleGlazedCorridor8.Index = 0
        Me.Ex_DoubleGlazedCorridor8.InterationalPowerConfiguration = MELNORA_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_DoubleGlazedCorridor8.Level = 0
        Me.Ex_DoubleGlazedCorridor8.Location = New System.Drawing.Point(18, 216)
        Me.Ex_DoubleGlazedCorridor8.Name = "Ex_DoubleGlazedCorridor8"
        Me.Ex_DoubleGlazedCorridor8.PanelLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazedCorridor8.PartNumber = Nothing
        Me.Ex_DoubleGlazedCorridor8.Patterns = MELNORA_EuroPad.TilePatterns.None
        Me.Ex_DoubleGlazedCorridor8.Picture = Nothing
        Me.Ex_DoubleGlazedCorridor8.Place_Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_DoubleGlazedCorridor8.Placeable = MELNORA_EuroPad.PlacementConstants.Place_Default
        Me.Ex_DoubleGlazedCorridor8.Placed = False
        Me.Ex_DoubleGlazedCorridor8.PlacedLeft = 0
        Me.Ex_DoubleGlazedCorridor8.PlacedLevel = 0
        Me.Ex_DoubleGlazedCorridor8.PlacedLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazedCorridor8.PlacedTop = 0
        Me.Ex_DoubleGlazedCorridor8.PowerConfiguration = MELNORA_EuroPad.PowerConfigurations.None
        Me.Ex_DoubleGlazedCorridor8.Size = New System.Drawing.Size(115, 90)
        Me.Ex_DoubleGlazedCorridor8.StackOnLevel = 0
        Me.Ex_DoubleGlazedCorridor8.TabIndex = 117
        Me.Ex_DoubleGlazedCorridor8.Tag = "8"
        Me.Ex_DoubleGlazedCorridor8.TileBottom = 0
        Me.Ex_DoubleGlazedCorridor8.TileFrameStyle = MELNORA_EuroPad.TileFrameStyles.N
        Me.Ex_DoubleGlazedCorridor8.TileHeight = MELNORA_EuroPad.TileHeights.TH_76
        Me.Ex_DoubleGlazedCorridor8.Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_DoubleGlazedCorridor8.VeritcalPosition = 0
        Me.Ex_DoubleGlazedCorridor8.WhiteBoardOption = MELNORA_EuroPad.WhiteBoardOptions.None
        '
        'Ex_DoubleGlazedCorridor5
        '
        Me.Ex_DoubleGlazedCorridor5.ACADColor = "999"
        Me.Ex_DoubleGlazedCorridor5.BackColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazedCorridor5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_DoubleGlazedCorridor5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_DoubleGlazedCorridor5.ButtonColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazedCorridor5.Caption = ""
        Me.Ex_DoubleGlazedCorridor5.Complete = False
        Me.Ex_DoubleGlazedCorridor5.FinishStyle = MELNORA_EuroPad.TileFinishStyles.None
        Me.Ex_DoubleGlazedCorridor5.GlazingFinish = MELNORA_EuroPad.GlazingFinishStyles.None
        Me.Ex_DoubleGlazedCorridor5.Imported = False
        Me.Ex_DoubleGlazedCorridor5.Index = 0
        Me.Ex_DoubleGlazedCorridor5.InterationalPowerConfiguration = MELNORA_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_DoubleGlazedCorridor5.Level = 0
        Me.Ex_DoubleGlazedCorridor5.Location = New System.Drawing.Point(18, 119)
        Me.Ex_DoubleGlazedCorridor5.Name = "Ex_DoubleGlazedCorridor5"
        Me.Ex_DoubleGlazedCorridor5.PanelLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazedCorridor5.PartNumber = Nothing
        Me.Ex_DoubleGlazedCorridor5.Patterns = MELNORA_EuroPad.TilePatterns.None
        Me.Ex_DoubleGlazedCorridor5.Picture = Nothing
        Me.Ex_DoubleGlazedCorridor5.Place_Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_DoubleGlazedCorridor5.Placeable = MELNORA_EuroPad.PlacementConstants.Place_Default
        Me.Ex_DoubleGlazedCorridor5.Placed = False
        Me.Ex_DoubleGlazedCorridor5.PlacedLeft = 0
        Me.Ex_DoubleGlazedCorridor5.PlacedLevel = 0
        Me.Ex_DoubleGlazedCorridor5.PlacedLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazedCorridor5.PlacedTop = 0
        Me.Ex_DoubleGlazedCorridor5.PowerConfiguration = MELNORA_EuroPad.PowerConfigurations.None
        Me.Ex_DoubleGlazedCorridor5.Size = New System.Drawing.Size(115, 63)
        Me.Ex_DoubleGlazedCorridor5.StackOnLevel = 0
        Me.Ex_DoubleGlazedCorridor5.TabIndex = 116
        Me.Ex_DoubleGlazedCorridor5.Tag = "5"
        Me.Ex_DoubleGlazedCorridor5.TileBottom = 0
        Me.Ex_DoubleGlazedCorridor5.TileFrameStyle = MELNORA_EuroPad.TileFrameStyles.N
        Me.Ex_DoubleGlazedCorridor5.TileHeight = MELNORA_EuroPad.TileHeights.TH_53
        Me.Ex_DoubleGlazedCorridor5.Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_DoubleGlazedCorridor5.VeritcalPosition = 0
        Me.Ex_DoubleGlazedCorridor5.WhiteBoardOption = MELNORA_EuroPad.WhiteBoardOptions.None
        '
        'Ex_DoubleGlazedCorridor3
        '
        Me.Ex_DoubleGlazedCorridor3.ACADColor = "999"
        Me.Ex_DoubleGlazedCorridor3.BackColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazedCorridor3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_DoubleGlazedCorridor3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_DoubleGlazedCorridor3.ButtonColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazedCorridor3.Caption = ""
        Me.Ex_DoubleGlazedCorridor3.Complete = False
        Me.Ex_DoubleGlazedCorridor3.FinishStyle = MELNORA_EuroPad.TileFinishStyles.None
        Me.Ex_DoubleGlazedCorridor3.GlazingFinish = MELNORA_EuroPad.GlazingFinishStyles.None
        Me.Ex_DoubleGlazedCorridor3.Imported = False
        Me.Ex_DoubleGlazedCorridor3.Index = 0
        Me.Ex_DoubleGlazedCorridor3.InterationalPowerConfiguration = MELNORA_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_DoubleGlazedCorridor3.Level = 0
        Me.Ex_DoubleGlazedCorridor3.Location = New System.Drawing.Point(149, 50)
        Me.Ex_DoubleGlazedCorridor3.Name = "Ex_DoubleGlazedCorridor3"
        Me.Ex_DoubleGlazedCorridor3.PanelLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazedCorridor3.PartNumber = Nothing
        Me.Ex_DoubleGlazedCorridor3.Patterns = MELNORA_EuroPad.TilePatterns.None
        Me.Ex_DoubleGlazedCorridor3.Picture = Nothing
        Me.Ex_DoubleGlazedCorridor3.Place_Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_DoubleGlazedCorridor3.Placeable = MELNORA_EuroPad.PlacementConstants.Place_Default
        Me.Ex_DoubleGlazedCorridor3.Placed = False
        Me.Ex_DoubleGlazedCorridor3.PlacedLeft = 0
        Me.Ex_DoubleGlazedCorridor3.PlacedLevel = 0
        Me.Ex_DoubleGlazedCorridor3.PlacedLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazedCorridor3.PlacedTop = 0
        Me.Ex_DoubleGlazedCorridor3.PowerConfiguration = MELNORA_EuroPad.PowerConfigurations.None
        Me.Ex_DoubleGlazedCorridor3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_DoubleGlazedCorridor3.StackOnLevel = 0
        Me.Ex_DoubleGlazedCorridor3.TabIndex = 115
        Me.Ex_DoubleGlazedCorridor3.Tag = "3"
        Me.Ex_DoubleGlazedCorridor3.TileBottom = 0
        Me.Ex_DoubleGlazedCorridor3.TileFrameStyle = MELNORA_EuroPad.TileFrameStyles.N
        Me.Ex_DoubleGlazedCorridor3.TileHeight = MELNORA_EuroPad.TileHeights.TH_38
        Me.Ex_DoubleGlazedCorridor3.Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_DoubleGlazedCorridor3.VeritcalPosition = 0
        Me.Ex_DoubleGlazedCorridor3.WhiteBoardOption = MELNORA_EuroPad.WhiteBoardOptions.None
        '
        'Ex_DoubleGlazedCorridor2
        '
        Me.Ex_DoubleGlazedCorridor2.ACADColor = "999"
        Me.Ex_DoubleGlazedCorridor2.BackColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazedCorridor2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_DoubleGlazedCorridor2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_DoubleGlazedCorridor2.ButtonColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazedCorridor2.Caption = ""
        Me.Ex_DoubleGlazedCorridor2.Complete = False
        Me.Ex_DoubleGlazedCorridor2.FinishStyle = MELNORA_EuroPad.TileFinishStyles.None
        Me.Ex_DoubleGlazedCorridor2.GlazingFinish = MELNORA_EuroPad.GlazingFinishStyles.None
        Me.Ex_DoubleGlazedCorridor2.Imported = False
        Me.Ex_DoubleGlazedCorridor2.Index = 0
        Me.Ex_DoubleGlazedCorridor2.InterationalPowerConfiguration = MELNORA_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_DoubleGlazedCorridor2.Level = 0
        Me.Ex_DoubleGlazedCorridor2.Location = New System.Drawing.Point(18, 50)
        Me.Ex_DoubleGlazedCorridor2.Name = "Ex_DoubleGlazedCorridor2"
        Me.Ex_DoubleGlazedCorridor2.PanelLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazedCorridor2.PartNumber = Nothing
        Me.Ex_DoubleGlazedCorridor2.Patterns = MELNORA_EuroPad.TilePatterns.None
        Me.Ex_DoubleGlazedCorridor2.Picture = Nothing
        Me.Ex_DoubleGlazedCorridor2.Place_Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_DoubleGlazedCorridor2.Placeable = MELNORA_EuroPad.PlacementConstants.Place_Default
        Me.Ex_DoubleGlazedCorridor2.Placed = False
        Me.Ex_DoubleGlazedCorridor2.PlacedLeft = 0
        Me.Ex_DoubleGlazedCorridor2.PlacedLevel = 0
        Me.Ex_DoubleGlazedCorridor2.PlacedLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazedCorridor2.PlacedTop = 0
        Me.Ex_DoubleGlazedCorridor2.PowerConfiguration = MELNORA_EuroPad.PowerConfigurations.None
        Me.Ex_DoubleGlazedCorridor2.Size = New System.Drawing.Size(115, 36)
        Me.Ex_DoubleGlazedCorridor2.StackOnLevel = 0
        Me.Ex_DoubleGlazedCorridor2.TabIndex = 114
        Me.Ex_DoubleGlazedCorridor2.Tag = "2"
        Me.Ex_DoubleGlazedCorridor2.TileBottom = 0
        Me.Ex_DoubleGlazedCorridor2.TileFrameStyle = MELNORA_EuroPad.TileFrameStyles.N
        Me.Ex_DoubleGlazedCorridor2.TileHeight = MELNORA_EuroPad.TileHeights.TH_30
        Me.Ex_DoubleGlazedCorridor2.Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_DoubleGlazedCorridor2.VeritcalPosition = 0
        Me.Ex_DoubleGlazedCorridor2.WhiteBoardOption = MELNORA_EuroPad.WhiteBoardOptions.None
        '
        'Label181
        '
        Me.Label181.BackColor = System.Drawing.Color.Transparent
        Me.Label181.Location = New System.Drawing.Point(48, 7)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(185, 33)
        Me.Label181.TabIndex = 99
        Me.Label181.Text = "Symmetric Double  Glazed Elements -        Corridor Width (MKETDCW)"
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.BackColor = System.Drawing.Color.Transparent
        Me.Label182.Location = New System.Drawing.Point(52, 185)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(47, 13)
        Me.Label182.TabIndex = 103
        Me.Label182.Text = "53cm  H"
        Me.Label182.UseWaitCursor = True
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.BackColor = System.Drawing.Color.Transparent
        Me.Label189.Location = New System.Drawing.Point(52, 311)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(47, 13)
        Me.Label189.TabIndex = 95
        Me.Label189.Text = "76cm  H"
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.BackColor = System.Drawing.Color.Transparent
        Me.Label190.Location = New System.Drawing.Point(52, 90)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(47, 13)
        Me.Label190.TabIndex = 101
        Me.Label190.Text = "30cm  H"
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.BackColor = System.Drawing.Color.Transparent
        Me.Label191.Location = New System.Drawing.Point(183, 195)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(47, 13)
        Me.Label191.TabIndex = 93
        Me.Label191.Text = "61cm  H"
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.BackColor = System.Drawing.Color.Transparent
        Me.Label198.Location = New System.Drawing.Point(183, 95)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(47, 13)
        Me.Label198.TabIndex = 91
        Me.Label198.Text = "38cm  H"
        '
        'Tab_Page7
        '
        Me.Tab_Page7.Controls.Add(Me.TabPage15)
        Me.Tab_Page7.Location = New System.Drawing.Point(376, 62)
        Me.Tab_Page7.Name = "Tab_Page7"
        Me.Tab_Page7.Padding = New System.Drawing.Point(117, 3)
        Me.Tab_Page7.SelectedIndex = 0
        Me.Tab_Page7.Size = New System.Drawing.Size(293, 375)
        Me.Tab_Page7.TabIndex = 71
        Me.Tab_Page7.TabStop = False
        Me.Tab_Page7.Tag = "7"
        '
        'TabPage15
        '
        Me.TabPage15.BackColor = System.Drawing.Color.White
        Me.TabPage15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage15.Controls.Add(Me.Label14)
        Me.TabPage15.Controls.Add(Me.Ex_Door)
        Me.TabPage15.Controls.Add(Me.PanelOptions2)
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(285, 349)
        Me.TabPage15.TabIndex = 0
        Me.TabPage15.Text = "Door Panel"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(114, 234)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(55, 29)
        Me.Label14.TabIndex = 66
        Me.Label14.Text = "81"" H"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Ex_Door
        '
        Me.Ex_Door.Location = New System.Drawing.Point(113, 83)
        Me.Ex_Door.Name = "Ex_Door"
        Me.Ex_Door.Size = New System.Drawing.Size(56, 150)
        Me.Ex_Door.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Ex_Door.TabIndex = 65
        Me.Ex_Door.TabStop = False
        Me.Ex_Door.Tag = ""
        '
        'PanelOptions2
        '
        Me.PanelOptions2.Location = New System.Drawing.Point(266, 0)
        Me.PanelOptions2.Name = "PanelOptions2"
        Me.PanelOptions2.Size = New System.Drawing.Size(17, 16)
        Me.PanelOptions2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PanelOptions2.TabIndex = 57
        Me.PanelOptions2.TabStop = False
        Me.PanelOptions2.Tag = "2"
        '
        'Tab_Page8
        '
        Me.Tab_Page8.Controls.Add(Me.TabPage20)
        Me.Tab_Page8.Controls.Add(Me.TabPage23)
        Me.Tab_Page8.Controls.Add(Me.TabPage27)
        Me.Tab_Page8.Location = New System.Drawing.Point(376, 62)
        Me.Tab_Page8.Name = "Tab_Page8"
        Me.Tab_Page8.Padding = New System.Drawing.Point(26, 3)
        Me.Tab_Page8.SelectedIndex = 0
        Me.Tab_Page8.ShowToolTips = True
        Me.Tab_Page8.Size = New System.Drawing.Size(293, 375)
        Me.Tab_Page8.TabIndex = 0
        Me.Tab_Page8.Tag = "8"
        '
        'TabPage20
        '
        Me.TabPage20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage20.Controls.Add(Me.Label30)
        Me.TabPage20.Controls.Add(Me.Ex_ArchGlazed24)
        Me.TabPage20.Controls.Add(Me.Ex_ArchGlazed15)
        Me.TabPage20.Controls.Add(Me.Label46)
        Me.TabPage20.Controls.Add(Me.Label42)
        Me.TabPage20.Controls.Add(Me.Ex_ArchGlazed30)
        Me.TabPage20.Controls.Add(Me.Label41)
        Me.TabPage20.Location = New System.Drawing.Point(4, 22)
        Me.TabPage20.Name = "TabPage20"
        Me.TabPage20.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage20.Size = New System.Drawing.Size(285, 349)
        Me.TabPage20.TabIndex = 0
        Me.TabPage20.Text = "MKEGS"
        Me.TabPage20.ToolTipText = "Architectural Glazed Elements (MKEGS)"
        Me.TabPage20.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Location = New System.Drawing.Point(44, 7)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(195, 13)
        Me.Label30.TabIndex = 68
        Me.Label30.Text = "Architectural Glazed Elements (MKEGS)"
        '
        'Ex_ArchGlazed24
        '
        Me.Ex_ArchGlazed24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_ArchGlazed24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_ArchGlazed24.Image = CType(resources.GetObject("Ex_ArchGlazed24.Image"), System.Drawing.Image)
        Me.Ex_ArchGlazed24.Location = New System.Drawing.Point(18, 119)
        Me.Ex_ArchGlazed24.Name = "Ex_ArchGlazed24"
        Me.Ex_ArchGlazed24.Size = New System.Drawing.Size(115, 72)
        Me.Ex_ArchGlazed24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_ArchGlazed24.TabIndex = 56
        Me.Ex_ArchGlazed24.TabStop = False
        Me.Ex_ArchGlazed24.Tag = "6"
        '
        'Ex_ArchGlazed15
        '
        Me.Ex_ArchGlazed15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_ArchGlazed15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_ArchGlazed15.Image = CType(resources.GetObject("Ex_ArchGlazed15.Image"), System.Drawing.Image)
        Me.Ex_ArchGlazed15.Location = New System.Drawing.Point(18, 50)
        Me.Ex_ArchGlazed15.Name = "Ex_ArchGlazed15"
        Me.Ex_ArchGlazed15.Size = New System.Drawing.Size(115, 45)
        Me.Ex_ArchGlazed15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_ArchGlazed15.TabIndex = 54
        Me.Ex_ArchGlazed15.TabStop = False
        Me.Ex_ArchGlazed15.Tag = "3"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Location = New System.Drawing.Point(52, 95)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(47, 13)
        Me.Label46.TabIndex = 55
        Me.Label46.Text = "38cm  H"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Location = New System.Drawing.Point(52, 195)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(47, 13)
        Me.Label42.TabIndex = 57
        Me.Label42.Text = "61cm  H"
        '
        'Ex_ArchGlazed30
        '
        Me.Ex_ArchGlazed30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_ArchGlazed30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_ArchGlazed30.Image = CType(resources.GetObject("Ex_ArchGlazed30.Image"), System.Drawing.Image)
        Me.Ex_ArchGlazed30.Location = New System.Drawing.Point(18, 216)
        Me.Ex_ArchGlazed30.Name = "Ex_ArchGlazed30"
        Me.Ex_ArchGlazed30.Size = New System.Drawing.Size(115, 90)
        Me.Ex_ArchGlazed30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_ArchGlazed30.TabIndex = 58
        Me.Ex_ArchGlazed30.TabStop = False
        Me.Ex_ArchGlazed30.Tag = "8"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Location = New System.Drawing.Point(52, 311)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(47, 13)
        Me.Label41.TabIndex = 59
        Me.Label41.Text = "76cm  H"
        '
        'TabPage23
        '
        Me.TabPage23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage23.Controls.Add(Me.Label33)
        Me.TabPage23.Controls.Add(Me.Label38)
        Me.TabPage23.Controls.Add(Me.Ex_ArchGlazedSymmetric30)
        Me.TabPage23.Controls.Add(Me.Label39)
        Me.TabPage23.Controls.Add(Me.Ex_ArchGlazedSymmetric24)
        Me.TabPage23.Controls.Add(Me.Label40)
        Me.TabPage23.Controls.Add(Me.Ex_ArchGlazedSymmetric15)
        Me.TabPage23.Location = New System.Drawing.Point(4, 22)
        Me.TabPage23.Name = "TabPage23"
        Me.TabPage23.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage23.Size = New System.Drawing.Size(285, 349)
        Me.TabPage23.TabIndex = 1
        Me.TabPage23.Text = "MKEGW"
        Me.TabPage23.ToolTipText = "Symmetric Architectural Glazed Elements (MKEGW)"
        Me.TabPage23.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Location = New System.Drawing.Point(16, 7)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(250, 13)
        Me.Label33.TabIndex = 67
    End Sub

End Class
