Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: the following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()

        Me.Ex_Glazed2.Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Glazed2.VeritcalPosition = 0
        Me.Ex_Glazed2.WhiteBoardOption = TLE_EuroPad.WhiteBoardOptions.None
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(52, 185)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(47, 13)
        Me.Label13.TabIndex = 72
        Me.Label13.Text = "53cm  H"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(52, 90)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(47, 13)
        Me.Label12.TabIndex = 70
        Me.Label12.Text = "30cm  H"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Location = New System.Drawing.Point(183, 95)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(47, 13)
        Me.Label55.TabIndex = 55
        Me.Label55.Text = "38cm  H"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Location = New System.Drawing.Point(183, 195)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(47, 13)
        Me.Label54.TabIndex = 57
        Me.Label54.Text = "61cm  H"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Location = New System.Drawing.Point(52, 311)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(47, 13)
        Me.Label53.TabIndex = 59
        Me.Label53.Text = "76cm  H"
        '
        'TabPage4
        '
        Me.TabPage4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage4.Controls.Add(Me.Ex_GlazedSymmetric6)
        Me.TabPage4.Controls.Add(Me.Ex_GlazedSymmetric8)
        Me.TabPage4.Controls.Add(Me.Ex_GlazedSymmetric5)
        Me.TabPage4.Controls.Add(Me.Ex_GlazedSymmetric3)
        Me.TabPage4.Controls.Add(Me.Ex_GlazedSymmetric2)
        Me.TabPage4.Controls.Add(Me.Label120)
        Me.TabPage4.Controls.Add(Me.Label119)
        Me.TabPage4.Controls.Add(Me.Label156)
        Me.TabPage4.Controls.Add(Me.Label56)
        Me.TabPage4.Controls.Add(Me.Label154)
        Me.TabPage4.Controls.Add(Me.Label153)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(285, 349)
        Me.TabPage4.TabIndex = 2
        Me.TabPage4.Text = "MKETW"
        Me.TabPage4.ToolTipText = "Symmetric Glazed Elements (MKETW)"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'Ex_GlazedSymmetric6
        '
        Me.Ex_GlazedSymmetric6.ACADColor = "999"
        Me.Ex_GlazedSymmetric6.BackColor = System.Drawing.Color.White
        Me.Ex_GlazedSymmetric6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_GlazedSymmetric6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_GlazedSymmetric6.ButtonColor = System.Drawing.Color.White
        Me.Ex_GlazedSymmetric6.Caption = ""
        Me.Ex_GlazedSymmetric6.Complete = False
        Me.Ex_GlazedSymmetric6.FinishStyle = TLE_EuroPad.TileFinishStyles.None
        Me.Ex_GlazedSymmetric6.GlazingFinish = TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_GlazedSymmetric6.Imported = False
        Me.Ex_GlazedSymmetric6.Index = 0
        Me.Ex_GlazedSymmetric6.InterationalPowerConfiguration = TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_GlazedSymmetric6.Level = 0
        Me.Ex_GlazedSymmetric6.Location = New System.Drawing.Point(149, 119)
        Me.Ex_GlazedSymmetric6.Name = "Ex_GlazedSymmetric6"
        Me.Ex_GlazedSymmetric6.PanelLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_GlazedSymmetric6.PartNumber = Nothing
        Me.Ex_GlazedSymmetric6.Patterns = TLE_EuroPad.TilePatterns.None
        Me.Ex_GlazedSymmetric6.Picture = Nothing
        Me.Ex_GlazedSymmetric6.Place_Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_GlazedSymmetric6.Placeable = TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_GlazedSymmetric6.Placed = False
        Me.Ex_GlazedSymmetric6.PlacedLeft = 0
        Me.Ex_GlazedSymmetric6.PlacedLevel = 0
        Me.Ex_GlazedSymmetric6.PlacedLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_GlazedSymmetric6.PlacedTop = 0
        Me.Ex_GlazedSymmetric6.PowerConfiguration = TLE_EuroPad.PowerConfigurations.None
        Me.Ex_GlazedSymmetric6.Size = New System.Drawing.Size(115, 72)
        Me.Ex_GlazedSymmetric6.StackOnLevel = 0
        Me.Ex_GlazedSymmetric6.TabIndex = 128
        Me.Ex_GlazedSymmetric6.Tag = "6"
        Me.Ex_GlazedSymmetric6.TileBottom = 0
        Me.Ex_GlazedSymmetric6.TileFrameStyle = TLE_EuroPad.TileFrameStyles.N
        Me.Ex_GlazedSymmetric6.TileHeight = TLE_EuroPad.TileHeights.TH_61
        Me.Ex_GlazedSymmetric6.Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_GlazedSymmetric6.VeritcalPosition = 0
        Me.Ex_GlazedSymmetric6.WhiteBoardOption = TLE_EuroPad.WhiteBoardOptions.None
        '
        'Ex_GlazedSymmetric8
        '
        Me.Ex_GlazedSymmetric8.ACADColor = "999"
        Me.Ex_GlazedSymmetric8.BackColor = System.Drawing.Color.White
        Me.Ex_GlazedSymmetric8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_GlazedSymmetric8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_GlazedSymmetric8.ButtonColor = System.Drawing.Color.White
        Me.Ex_GlazedSymmetric8.Caption = ""
        Me.Ex_GlazedSymmetric8.Complete = False
        Me.Ex_GlazedSymmetric8.FinishStyle = TLE_EuroPad.TileFinishStyles.None
        Me.Ex_GlazedSymmetric8.GlazingFinish = TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_GlazedSymmetric8.Imported = False
        Me.Ex_GlazedSymmetric8.Index = 0
        Me.Ex_GlazedSymmetric8.InterationalPowerConfiguration = TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_GlazedSymmetric8.Level = 0
        Me.Ex_GlazedSymmetric8.Location = New System.Drawing.Point(18, 216)
        Me.Ex_GlazedSymmetric8.Name = "Ex_GlazedSymmetric8"
        Me.Ex_GlazedSymmetric8.PanelLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_GlazedSymmetric8.PartNumber = Nothing
        Me.Ex_GlazedSymmetric8.Patterns = TLE_EuroPad.TilePatterns.None
        Me.Ex_GlazedSymmetric8.Picture = Nothing
        Me.Ex_GlazedSymmetric8.Place_Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_GlazedSymmetric8.Placeable = TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_GlazedSymmetric8.Placed = False
        Me.Ex_GlazedSymmetric8.PlacedLeft = 0
        Me.Ex_GlazedSymmetric8.PlacedLevel = 0
        Me.Ex_GlazedSymmetric8.PlacedLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_GlazedSymmetric8.PlacedTop = 0
        Me.Ex_GlazedSymmetric8.PowerConfiguration = TLE_EuroPad.PowerConfigurations.None
        Me.Ex_GlazedSymmetric8.Size = New System.Drawing.Size(115, 90)
        Me.Ex_GlazedSymmetric8.StackOnLevel = 0
        Me.Ex_GlazedSymmetric8.TabIndex = 127
        Me.Ex_GlazedSymmetric8.Tag = "8"
        Me.Ex_GlazedSymmetric8.TileBottom = 0
        Me.Ex_GlazedSymmetric8.TileFrameStyle = TLE_EuroPad.TileFrameStyles.N
        Me.Ex_GlazedSymmetric8.TileHeight = TLE_EuroPad.TileHeights.TH_76
        Me.Ex_GlazedSymmetric8.Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_GlazedSymmetric8.VeritcalPosition = 0
        Me.Ex_GlazedSymmetric8.WhiteBoardOption = TLE_EuroPad.WhiteBoardOptions.None
        '
        'Ex_GlazedSymmetric5
        '
        Me.Ex_GlazedSymmetric5.ACADColor = "999"
        Me.Ex_GlazedSymmetric5.BackColor = System.Drawing.Color.White
        Me.Ex_GlazedSymmetric5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_GlazedSymmetric5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_GlazedSymmetric5.ButtonColor = System.Drawing.Color.White
        Me.Ex_GlazedSymmetric5.Caption = ""
        Me.Ex_GlazedSymmetric5.Complete = False
        Me.Ex_GlazedSymmetric5.FinishStyle = TLE_EuroPad.TileFinishStyles.None
        Me.Ex_GlazedSymmetric5.GlazingFinish = TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_GlazedSymmetric5.Imported = False
        Me.Ex_GlazedSymmetric5.Index = 0
        Me.Ex_GlazedSymmetric5.InterationalPowerConfiguration = TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_GlazedSymmetric5.Level = 0
        Me.Ex_GlazedSymmetric5.Location = New System.Drawing.Point(18, 119)
        Me.Ex_GlazedSymmetric5.Name = "Ex_GlazedSymmetric5"
        Me.Ex_GlazedSymmetric5.PanelLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_GlazedSymmetric5.PartNumber = Nothing
        Me.Ex_GlazedSymmetric5.Patterns = TLE_EuroPad.TilePatterns.None
        Me.Ex_GlazedSymmetric5.Picture = Nothing
        Me.Ex_GlazedSymmetric5.Place_Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_GlazedSymmetric5.Placeable = TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_GlazedSymmetric5.Placed = False
        Me.Ex_GlazedSymmetric5.PlacedLeft = 0
        Me.Ex_GlazedSymmetric5.PlacedLevel = 0
        Me.Ex_GlazedSymmetric5.PlacedLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_GlazedSymmetric5.PlacedTop = 0
        Me.Ex_GlazedSymmetric5.PowerConfiguration = TLE_EuroPad.PowerConfigurations.None
        Me.Ex_GlazedSymmetric5.Size = New System.Drawing.Size(115, 63)
        Me.Ex_GlazedSymmetric5.StackOnLevel = 0
        Me.Ex_GlazedSymmetric5.TabIndex = 126
        Me.Ex_GlazedSymmetric5.Tag = "5"
        Me.Ex_GlazedSymmetric5.TileBottom = 0
        Me.Ex_GlazedSymmetric5.TileFrameStyle = TLE_EuroPad.TileFrameStyles.N
        Me.Ex_GlazedSymmetric5.TileHeight = TLE_EuroPad.TileHeights.TH_53
        Me.Ex_GlazedSymmetric5.Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_GlazedSymmetric5.VeritcalPosition = 0
        Me.Ex_GlazedSymmetric5.WhiteBoardOption = TLE_EuroPad.WhiteBoardOptions.None
        '
        'Ex_GlazedSymmetric3
        '
        Me.Ex_GlazedSymmetric3.ACADColor = "999"
        Me.Ex_GlazedSymmetric3.BackColor = System.Drawing.Color.White
        Me.Ex_GlazedSymmetric3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_GlazedSymmetric3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_GlazedSymmetric3.ButtonColor = System.Drawing.Color.White
        Me.Ex_GlazedSymmetric3.Caption = ""
        Me.Ex_GlazedSymmetric3.Complete = False
        Me.Ex_GlazedSymmetric3.FinishStyle = TLE_EuroPad.TileFinishStyles.None
        Me.Ex_GlazedSymmetric3.GlazingFinish = TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_GlazedSymmetric3.Imported = False
        Me.Ex_GlazedSymmetric3.Index = 0
        Me.Ex_GlazedSymmetric3.InterationalPowerConfiguration = TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_GlazedSymmetric3.Level = 0
        Me.Ex_GlazedSymmetric3.Location = New System.Drawing.Point(149, 50)
        Me.Ex_GlazedSymmetric3.Name = "Ex_GlazedSymmetric3"
        Me.Ex_GlazedSymmetric3.PanelLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_GlazedSymmetric3.PartNumber = Nothing
        Me.Ex_GlazedSymmetric3.Patterns = TLE_EuroPad.TilePatterns.None
        Me.Ex_GlazedSymmetric3.Picture = Nothing
        Me.Ex_GlazedSymmetric3.Place_Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_GlazedSymmetric3.Placeable = TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_GlazedSymmetric3.Placed = False
        Me.Ex_GlazedSymmetric3.PlacedLeft = 0
        Me.Ex_GlazedSymmetric3.PlacedLevel = 0
        Me.Ex_GlazedSymmetric3.PlacedLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_GlazedSymmetric3.PlacedTop = 0
        Me.Ex_GlazedSymmetric3.PowerConfiguration = TLE_EuroPad.PowerConfigurations.None
        Me.Ex_GlazedSymmetric3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_GlazedSymmetric3.StackOnLevel = 0
        Me.Ex_GlazedSymmetric3.TabIndex = 125
        Me.Ex_GlazedSymmetric3.Tag = "3"
        Me.Ex_GlazedSymmetric3.TileBottom = 0
        Me.Ex_GlazedSymmetric3.TileFrameStyle = TLE_EuroPad.TileFrameStyles.N
        Me.Ex_GlazedSymmetric3.TileHeight = TLE_EuroPad.TileHeights.TH_38
        Me.Ex_GlazedSymmetric3.Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_GlazedSymmetric3.VeritcalPosition = 0
        Me.Ex_GlazedSymmetric3.WhiteBoardOption = TLE_EuroPad.WhiteBoardOptions.None
        '
        'Ex_GlazedSymmetric2
        '
        Me.Ex_GlazedSymmetric2.ACADColor = "999"
        Me.Ex_GlazedSymmetric2.BackColor = System.Drawing.Color.White
        Me.Ex_GlazedSymmetric2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_GlazedSymmetric2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_GlazedSymmetric2.ButtonColor = System.Drawing.Color.White
        Me.Ex_GlazedSymmetric2.Caption = ""
        Me.Ex_GlazedSymmetric2.Complete = False
        Me.Ex_GlazedSymmetric2.FinishStyle = TLE_EuroPad.TileFinishStyles.None
        Me.Ex_GlazedSymmetric2.GlazingFinish = TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_GlazedSymmetric2.Imported = False
        Me.Ex_GlazedSymmetric2.Index = 0
        Me.Ex_GlazedSymmetric2.InterationalPowerConfiguration = TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_GlazedSymmetric2.Level = 0
        Me.Ex_GlazedSymmetric2.Location = New System.Drawing.Point(18, 50)
        Me.Ex_GlazedSymmetric2.Name = "Ex_GlazedSymmetric2"
        Me.Ex_GlazedSymmetric2.PanelLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_GlazedSymmetric2.PartNumber = Nothing
        Me.Ex_GlazedSymmetric2.Patterns = TLE_EuroPad.TilePatterns.None
        Me.Ex_GlazedSymmetric2.Picture = Nothing
        Me.Ex_GlazedSymmetric2.Place_Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_GlazedSymmetric2.Placeable = TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_GlazedSymmetric2.Placed = False
        Me.Ex_GlazedSymmetric2.PlacedLeft = 0
        Me.Ex_GlazedSymmetric2.PlacedLevel = 0
        Me.Ex_GlazedSymmetric2.PlacedLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_GlazedSymmetric2.PlacedTop = 0
        Me.Ex_GlazedSymmetric2.PowerConfiguration = TLE_EuroPad.PowerConfigurations.None
        Me.Ex_GlazedSymmetric2.Size = New System.Drawing.Size(115, 36)
        Me.Ex_GlazedSymmetric2.StackOnLevel = 0
        Me.Ex_GlazedSymmetric2.TabIndex = 124
        Me.Ex_GlazedSymmetric2.Tag = "2"
        Me.Ex_GlazedSymmetric2.TileBottom = 0
        Me.Ex_GlazedSymmetric2.TileFrameStyle = TLE_EuroPad.TileFrameStyles.N
        Me.Ex_GlazedSymmetric2.TileHeight = TLE_EuroPad.TileHeights.TH_30
        Me.Ex_GlazedSymmetric2.Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_GlazedSymmetric2.VeritcalPosition = 0
        Me.Ex_GlazedSymmetric2.WhiteBoardOption = TLE_EuroPad.WhiteBoardOptions.None
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.BackColor = System.Drawing.Color.Transparent
        Me.Label120.Location = New System.Drawing.Point(52, 185)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(47, 13)
        Me.Label120.TabIndex = 71
        Me.Label120.Text = "53cm  H"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.BackColor = System.Drawing.Color.Transparent
        Me.Label119.Location = New System.Drawing.Point(52, 90)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(47, 13)
        Me.Label119.TabIndex = 69
        Me.Label119.Text = "30cm  H"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.BackColor = System.Drawing.Color.Transparent
        Me.Label156.Location = New System.Drawing.Point(48, 7)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(187, 13)
        Me.Label156.TabIndex = 67
        Me.Label156.Text = "Symmetric Glazed Elements (MKETW)"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Location = New System.Drawing.Point(52, 311)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(47, 13)
        Me.Label56.TabIndex = 65
        Me.Label56.Text = "76cm  H"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.BackColor = System.Drawing.Color.Transparent
        Me.Label154.Location = New System.Drawing.Point(183, 95)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(47, 13)
        Me.Label154.TabIndex = 61
        Me.Label154.Text = "38cm  H"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.BackColor = System.Drawing.Color.Transparent
        Me.Label153.Location = New System.Drawing.Point(183, 195)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(47, 13)
        Me.Label153.TabIndex = 63
        Me.Label153.Text = "61cm  H"
        '
        'TabPage13
        '
        Me.TabPage13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage13.Controls.Add(Me.Ex_GlasedCorridor6)
        Me.TabPage13.Controls.Add(Me.Ex_GlasedCorridor8)
        Me.TabPage13.Controls.Add(Me.Ex_GlasedCorridor5)
        Me.TabPage13.Controls.Add(Me.Ex_GlasedCorridor3)
        Me.TabPage13.Controls.Add(Me.Ex_GlasedCorridor2)
        Me.TabPage13.Controls.Add(Me.Label118)
        Me.TabPage13.Controls.Add(Me.Label117)
        Me.TabPage13.Controls.Add(Me.Label168)
        Me.TabPage13.Controls.Add(Me.Label164)
        Me.TabPage13.Controls.Add(Me.Label169)
        Me.TabPage13.Controls.Add(Me.Label170)
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Size = New System.Drawing.Size(285, 349)
        Me.TabPage13.TabIndex = 3
        Me.TabPage13.Text = "MKETCW"
        Me.TabPage13.ToolTipText = "Symmetric Glazed Elements - Corridor (MKETCW)"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'Ex_GlasedCorridor6
        '
        Me.Ex_GlasedCorridor6.ACADColor = "999"
        Me.Ex_GlasedCorridor6.BackColor = System.Drawing.Color.White
        Me.Ex_GlasedCorridor6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_GlasedCorridor6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_GlasedCorridor6.ButtonColor = System.Drawing.Color.White
        Me.Ex_GlasedCorridor6.Caption = ""
        Me.Ex_GlasedCorridor6.Complete = False
        Me.Ex_GlasedCorridor6.FinishStyle = TLE_EuroPad.TileFinishStyles.None
        Me.Ex_GlasedCorridor6.GlazingFinish = TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_GlasedCorridor6.Imported = False
        Me.Ex_GlasedCorridor6.Index = 0
        Me.Ex_GlasedCorridor6.InterationalPowerConfiguration = TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_GlasedCorridor6.Level = 0
        Me.Ex_GlasedCorridor6.Location = New System.Drawing.Point(149, 119)
        Me.Ex_GlasedCorridor6.Name = "Ex_GlasedCorridor6"
        Me.Ex_GlasedCorridor6.PanelLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_GlasedCorridor6.PartNumber = Nothing
        Me.Ex_GlasedCorridor6.Patterns = TLE_EuroPad.TilePatterns.None
        Me.Ex_GlasedCorridor6.Picture = Nothing
        Me.Ex_GlasedCorridor6.Place_Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_GlasedCorridor6.Placeable = TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_GlasedCorridor6.Placed = False
        Me.Ex_GlasedCorridor6.PlacedLeft = 0
        Me.Ex_GlasedCorridor6.PlacedLevel = 0
        Me.Ex_GlasedCorridor6.PlacedLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_GlasedCorridor6.PlacedTop = 0
        Me.Ex_GlasedCorridor6.PowerConfiguration = TLE_EuroPad.PowerConfigurations.None
        Me.Ex_GlasedCorridor6.Size = New System.Drawing.Size(115, 72)
        Me.Ex_GlasedCorridor6.StackOnLevel = 0
        Me.Ex_GlasedCorridor6.TabIndex = 133
        Me.Ex_GlasedCorridor6.Tag = "6"
        Me.Ex_GlasedCorridor6.TileBottom = 0
        Me.Ex_GlasedCorridor6.TileFrameStyle = TLE_EuroPad.TileFrameStyles.N
        Me.Ex_GlasedCorridor6.TileHeight = TLE_EuroPad.TileHeights.TH_61
        Me.Ex_GlasedCorridor6.Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_GlasedCorridor6.VeritcalPosition = 0
        Me.Ex_GlasedCorridor6.WhiteBoardOption = TLE_EuroPad.WhiteBoardOptions.None
        '
        'Ex_GlasedCorridor8
        '
        Me.Ex_GlasedCorridor8.ACADColor = "999"
        Me.Ex_GlasedCorridor8.BackColor = System.Drawing.Color.White
        Me.Ex_GlasedCorridor8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_GlasedCorridor8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_GlasedCorridor8.ButtonColor = System.Drawing.Color.White
        Me.Ex_GlasedCorridor8.Caption = ""
        Me.Ex_GlasedCorridor8.Complete = False
        Me.Ex_GlasedCorridor8.FinishStyle = TLE_EuroPad.TileFinishStyles.None
        Me.Ex_GlasedCorridor8.GlazingFinish = TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_GlasedCorridor8.Imported = False
        Me.Ex_GlasedCorridor8.Index = 0
        Me.Ex_GlasedCorridor8.InterationalPowerConfiguration = TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_GlasedCorridor8.Level = 0
        Me.Ex_GlasedCorridor8.Location = New System.Drawing.Point(18, 216)
        Me.Ex_GlasedCorridor8.Name = "Ex_GlasedCorridor8"
        Me.Ex_GlasedCorridor8.PanelLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_GlasedCorridor8.PartNumber = Nothing
        Me.Ex_GlasedCorridor8.Patterns = TLE_EuroPad.TilePatterns.None
        Me.Ex_GlasedCorridor8.Picture = Nothing
        Me.Ex_GlasedCorridor8.Place_Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_GlasedCorridor8.Placeable = TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_GlasedCorridor8.Placed = False
        Me.Ex_GlasedCorridor8.PlacedLeft = 0
        Me.Ex_GlasedCorridor8.PlacedLevel = 0
        Me.Ex_GlasedCorridor8.PlacedLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_GlasedCorridor8.PlacedTop = 0
        Me.Ex_GlasedCorridor8.PowerConfiguration = TLE_EuroPad.PowerConfigurations.None
        Me.Ex_GlasedCorridor8.Size = New System.Drawing.Size(115, 90)
        Me.Ex_GlasedCorridor8.StackOnLevel = 0
        Me.Ex_GlasedCorridor8.TabIndex = 132
        Me.Ex_GlasedCorridor8.Tag = "8"
        Me.Ex_GlasedCorridor8.TileBottom = 0
        Me.Ex_GlasedCorridor8.TileFrameStyle = TLE_EuroPad.TileFrameStyles.N
        Me.Ex_GlasedCorridor8.TileHeight = TLE_EuroPad.TileHeights.TH_76
        Me.Ex_GlasedCorridor8.Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_GlasedCorridor8.VeritcalPosition = 0
        Me.Ex_GlasedCorridor8.WhiteBoardOption = TLE_EuroPad.WhiteBoardOptions.None
        '
        'Ex_GlasedCorridor5
        '
        Me.Ex_GlasedCorridor5.ACADColor = "999"
        Me.Ex_GlasedCorridor5.BackColor = System.Drawing.Color.White
        Me.Ex_GlasedCorridor5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_GlasedCorridor5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_GlasedCorridor5.ButtonColor = System.Drawing.Color.White
        Me.Ex_GlasedCorridor5.Caption = ""
        Me.Ex_GlasedCorridor5.Complete = False
        Me.Ex_GlasedCorridor5.FinishStyle = TLE_EuroPad.TileFinishStyles.None
        Me.Ex_GlasedCorridor5.GlazingFinish = TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_GlasedCorridor5.Imported = False
        Me.Ex_GlasedCorridor5.Index = 0
        Me.Ex_GlasedCorridor5.InterationalPowerConfiguration = TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_GlasedCorridor5.Level = 0
        Me.Ex_GlasedCorridor5.Location = New System.Drawing.Point(18, 119)
        Me.Ex_GlasedCorridor5.Name = "Ex_GlasedCorridor5"
        Me.Ex_GlasedCorridor5.PanelLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_GlasedCorridor5.PartNumber = Nothing
        Me.Ex_GlasedCorridor5.Patterns = TLE_EuroPad.TilePatterns.None
        Me.Ex_GlasedCorridor5.Picture = Nothing
        Me.Ex_GlasedCorridor5.Place_Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_GlasedCorridor5.Placeable = TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_GlasedCorridor5.Placed = False
        Me.Ex_GlasedCorridor5.PlacedLeft = 0
        Me.Ex_GlasedCorridor5.PlacedLevel = 0
        Me.Ex_GlasedCorridor5.PlacedLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_GlasedCorridor5.PlacedTop = 0
        Me.Ex_GlasedCorridor5.PowerConfiguration = TLE_EuroPad.PowerConfigurations.None
        Me.Ex_GlasedCorridor5.Size = New System.Drawing.Size(115, 63)
        Me.Ex_GlasedCorridor5.StackOnLevel = 0
        Me.Ex_GlasedCorridor5.TabIndex = 131
        Me.Ex_GlasedCorridor5.Tag = "5"
        Me.Ex_GlasedCorridor5.TileBottom = 0
        Me.Ex_GlasedCorridor5.TileFrameStyle = TLE_EuroPad.TileFrameStyles.N
        Me.Ex_GlasedCorridor5.TileHeight = TLE_EuroPad.TileHeights.TH_53
        Me.Ex_GlasedCorridor5.Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_GlasedCorridor5.VeritcalPosition = 0
        Me.Ex_GlasedCorridor5.WhiteBoardOption = TLE_EuroPad.WhiteBoardOptions.None
        '
        'Ex_GlasedCorridor3
        '
        Me.Ex_GlasedCorridor3.ACADColor = "999"
        Me.Ex_GlasedCorridor3.BackColor = System.Drawing.Color.White
        Me.Ex_GlasedCorridor3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_GlasedCorridor3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_GlasedCorridor3.ButtonColor = System.Drawing.Color.White
        Me.Ex_GlasedCorridor3.Caption = ""
        Me.Ex_GlasedCorridor3.Complete = False
        Me.Ex_GlasedCorridor3.FinishStyle = TLE_EuroPad.TileFinishStyles.None
        Me.Ex_GlasedCorridor3.GlazingFinish = TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_GlasedCorridor3.Imported = False
        Me.Ex_GlasedCorridor3.Index = 0
        Me.Ex_GlasedCorridor3.InterationalPowerConfiguration = TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_GlasedCorridor3.Level = 0
        Me.Ex_GlasedCorridor3.Location = New System.Drawing.Point(149, 50)
        Me.Ex_GlasedCorridor3.Name = "Ex_GlasedCorridor3"
        Me.Ex_GlasedCorridor3.PanelLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_GlasedCorridor3.PartNumber = Nothing
        Me.Ex_GlasedCorridor3.Patterns = TLE_EuroPad.TilePatterns.None
        Me.Ex_GlasedCorridor3.Picture = Nothing
        Me.Ex_GlasedCorridor3.Place_Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_GlasedCorridor3.Placeable = TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_GlasedCorridor3.Placed = False
        Me.Ex_GlasedCorridor3.PlacedLeft = 0
        Me.Ex_GlasedCorridor3.PlacedLevel = 0
        Me.Ex_GlasedCorridor3.PlacedLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_GlasedCorridor3.PlacedTop = 0
        Me.Ex_GlasedCorridor3.PowerConfiguration = TLE_EuroPad.PowerConfigurations.None
        Me.Ex_GlasedCorridor3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_GlasedCorridor3.StackOnLevel = 0
        Me.Ex_GlasedCorridor3.TabIndex = 130
        Me.Ex_GlasedCorridor3.Tag = "3"
        Me.Ex_GlasedCorridor3.TileBottom = 0
        Me.Ex_GlasedCorridor3.TileFrameStyle = TLE_EuroPad.TileFrameStyles.N
        Me.Ex_GlasedCorridor3.TileHeight = TLE_EuroPad.TileHeights.TH_38
        Me.Ex_GlasedCorridor3.Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_GlasedCorridor3.VeritcalPosition = 0
        Me.Ex_GlasedCorridor3.WhiteBoardOption = TLE_EuroPad.WhiteBoardOptions.None
        '
        'Ex_GlasedCorridor2
        '
        Me.Ex_GlasedCorridor2.ACADColor = "999"
        Me.Ex_GlasedCorridor2.BackColor = System.Drawing.Color.White
        Me.Ex_GlasedCorridor2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_GlasedCorridor2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_GlasedCorridor2.ButtonColor = System.Drawing.Color.White
        Me.Ex_GlasedCorridor2.Caption = ""
        Me.Ex_GlasedCorridor2.Complete = False
        Me.Ex_GlasedCorridor2.FinishStyle = TLE_EuroPad.TileFinishStyles.None
        Me.Ex_GlasedCorridor2.GlazingFinish = TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_GlasedCorridor2.Imported = False
        Me.Ex_GlasedCorridor2.Index = 0
        Me.Ex_GlasedCorridor2.InterationalPowerConfiguration = TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_GlasedCorridor2.Level = 0
        Me.Ex_GlasedCorridor2.Location = New System.Drawing.Point(18, 50)
        Me.Ex_GlasedCorridor2.Name = "Ex_GlasedCorridor2"
        Me.Ex_GlasedCorridor2.PanelLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_GlasedCorridor2.PartNumber = Nothing
        Me.Ex_GlasedCorridor2.Patterns = TLE_EuroPad.TilePatterns.None
        Me.Ex_GlasedCorridor2.Picture = Nothing
        Me.Ex_GlasedCorridor2.Place_Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_GlasedCorridor2.Placeable = TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_GlasedCorridor2.Placed = False
        Me.Ex_GlasedCorridor2.PlacedLeft = 0
        Me.Ex_GlasedCorridor2.PlacedLevel = 0
        Me.Ex_GlasedCorridor2.PlacedLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_GlasedCorridor2.PlacedTop = 0
        Me.Ex_GlasedCorridor2.PowerConfiguration = TLE_EuroPad.PowerConfigurations.None
        Me.Ex_GlasedCorridor2.Size = New System.Drawing.Size(115, 36)
        Me.Ex_GlasedCorridor2.StackOnLevel = 0
        Me.Ex_GlasedCorridor2.TabIndex = 129
        Me.Ex_GlasedCorridor2.Tag = "2"
        Me.Ex_GlasedCorridor2.TileBottom = 0
        Me.Ex_GlasedCorridor2.TileFrameStyle = TLE_EuroPad.TileFrameStyles.N
        Me.Ex_GlasedCorridor2.TileHeight = TLE_EuroPad.TileHeights.TH_30
        Me.Ex_GlasedCorridor2.Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_GlasedCorridor2.VeritcalPosition = 0
        Me.Ex_GlasedCorridor2.WhiteBoardOption = TLE_EuroPad.WhiteBoardOptions.None
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.BackColor = System.Drawing.Color.Transparent
        Me.Label118.Location = New System.Drawing.Point(52, 185)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(47, 13)
        Me.Label118.TabIndex = 100
        Me.Label118.Text = "53cm  H"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.BackColor = System.Drawing.Color.Transparent
        Me.Label117.Location = New System.Drawing.Point(52, 90)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(47, 13)
        Me.Label117.TabIndex = 98
        Me.Label117.Text = "30cm  H"
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.BackColor = System.Drawing.Color.Transparent
        Me.Label168.Location = New System.Drawing.Point(52, 311)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(47, 13)
        Me.Label168.TabIndex = 89
        Me.Label168.Text = "76cm  H"
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.BackColor = System.Drawing.Color.Transparent
        Me.Label164.Location = New System.Drawing.Point(22, 7)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(239, 13)
        Me.Label164.TabIndex = 96
        Me.Label164.Text = "Symmetric Glazed Elements - Corridor (MKETCW)"
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.BackColor = System.Drawing.Color.Transparent
        Me.Label169.Location = New System.Drawing.Point(183, 195)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(47, 13)
        Me.Label169.TabIndex = 87
        Me.Label169.Text = "61cm  H"
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.BackColor = System.Drawing.Color.Transparent
        Me.Label170.Location = New System.Drawing.Point(183, 95)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(47, 13)
        Me.Label170.TabIndex = 85
        Me.Label170.Text = "38cm  H"
        '
        'Tab_Page2
        '
        Me.Tab_Page2.Controls.Add(Me.TabPage14)
        Me.Tab_Page2.Location = New System.Drawing.Point(376, 62)
        Me.Tab_Page2.Name = "Tab_Page2"
        Me.Tab_Page2.Padding = New System.Drawing.Point(127, 3)
        Me.Tab_Page2.SelectedIndex = 0
        Me.Tab_Page2.Size = New System.Drawing.Size(293, 375)
        Me.Tab_Page2.TabIndex = 76
        Me.Tab_Page2.TabStop = False
        Me.Tab_Page2.Tag = "2"
        '
        'TabPage14
        '
        Me.TabPage14.BackColor = System.Drawing.Color.White
        Me.TabPage14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage14.Controls.Add(Me.Ex_Accessory3)
        Me.TabPage14.Controls.Add(Me.Ex_Accessory2)
        Me.TabPage14.Controls.Add(Me.Ex_Accessory0)
        Me.TabPage14.Controls.Add(Me.Label257)
        Me.TabPage14.Controls.Add(Me.Label237)
        Me.TabPage14.Controls.Add(Me.Label11)
        Me.TabPage14.Controls.Add(Me.Label177)
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Size = New System.Drawing.Size(285, 349)
        Me.TabPage14.TabIndex = 1
        Me.TabPage14.Text = "MKEL"
        '
        'Ex_Accessory3
        '
        Me.Ex_Accessory3.ACADColor = "999"
        Me.Ex_Accessory3.BackColor = System.Drawing.Color.White
        Me.Ex_Accessory3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Accessory3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Accessory3.ButtonColor = System.Drawing.Color.White
        Me.Ex_Accessory3.Caption = ""
        Me.Ex_Accessory3.Complete = False
        Me.Ex_Accessory3.FinishStyle = TLE_EuroPad.TileFinishStyles.None
        Me.Ex_Accessory3.GlazingFinish = TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_Accessory3.Imported = False
        Me.Ex_Accessory3.Index = 0
        Me.Ex_Accessory3.InterationalPowerConfiguration = TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Accessory3.Level = 0
        Me.Ex_Accessory3.Location = New System.Drawing.Point(18, 183)
        Me.Ex_Accessory3.Name = "Ex_Accessory3"
        Me.Ex_Accessory3.PanelLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Accessory3.PartNumber = Nothing
        Me.Ex_Accessory3.Patterns = TLE_EuroPad.TilePatterns.None
        Me.Ex_Accessory3.Picture = Nothing
        Me.Ex_Accessory3.Place_Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Accessory3.Placeable = TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Accessory3.Placed = False
        Me.Ex_Accessory3.PlacedLeft = 0
        Me.Ex_Accessory3.PlacedLevel = 0
        Me.Ex_Accessory3.PlacedLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Accessory3.PlacedTop = 0
        Me.Ex_Accessory3.PowerConfiguration = TLE_EuroPad.PowerConfigurations.None
        Me.Ex_Accessory3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Accessory3.StackOnLevel = 0
        Me.Ex_Accessory3.TabIndex = 99
        Me.Ex_Accessory3.Tag = "3"
        Me.Ex_Accessory3.TileBottom = 0
        Me.Ex_Accessory3.TileFrameStyle = TLE_EuroPad.TileFrameStyles.N
        Me.Ex_Accessory3.TileHeight = TLE_EuroPad.TileHeights.TH_38
        Me.Ex_Accessory3.Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Accessory3.VeritcalPosition = 0
        Me.Ex_Accessory3.WhiteBoardOption = TLE_EuroPad.WhiteBoardOptions.None
        '
        'Ex_Accessory2
        '
        Me.Ex_Accessory2.ACADColor = "999"
        Me.Ex_Accessory2.BackColor = System.Drawing.Color.White
        Me.Ex_Accessory2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Accessory2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Accessory2.ButtonColor = System.Drawing.Color.White
        Me.Ex_Accessory2.Caption = ""
        Me.Ex_Accessory2.Complete = False
        Me.Ex_Accessory2.FinishStyle = TLE_EuroPad.TileFinishStyles.None
        Me.Ex_Accessory2.GlazingFinish = TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_Accessory2.Imported = False
        Me.Ex_Accessory2.Index = 0
        Me.Ex_Accessory2.InterationalPowerConfiguration = TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Accessory2.Level = 0
        Me.Ex_Accessory2.Location = New System.Drawing.Point(18, 98)
        Me.Ex_Accessory2.Name = "Ex_Accessory2"
        Me.Ex_Accessory2.PanelLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Accessory2.PartNumber = Nothing
        Me.Ex_Accessory2.Patterns = TLE_EuroPad.TilePatterns.None
        Me.Ex_Accessory2.Picture = Nothing
        Me.Ex_Accessory2.Place_Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Accessory2.Placeable = TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Accessory2.Placed = False
        Me.Ex_Accessory2.PlacedLeft = 0
        Me.Ex_Accessory2.PlacedLevel = 0
        Me.Ex_Accessory2.PlacedLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Accessory2.PlacedTop = 0
        Me.Ex_Accessory2.PowerConfiguration = TLE_EuroPad.PowerConfigurations.None
        Me.Ex_Accessory2.Size = New System.Drawing.Size(115, 36)
        Me.Ex_Accessory2.StackOnLevel = 0
        Me.Ex_Accessory2.TabIndex = 98
        Me.Ex_Accessory2.Tag = "2"
        Me.Ex_Accessory2.TileBottom = 0
        Me.Ex_Accessory2.TileFrameStyle = TLE_EuroPad.TileFrameStyles.N
        Me.Ex_Accessory2.TileHeight = TLE_EuroPad.TileHeights.TH_30
        Me.Ex_Accessory2.Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Accessory2.VeritcalPosition = 0
        Me.Ex_Accessory2.WhiteBoardOption = TLE_EuroPad.WhiteBoardOptions.None
        '
        'Ex_Accessory0
        '
        Me.Ex_Accessory0.ACADColor = "999"
        Me.Ex_Accessory0.BackColor = System.Drawing.Color.White
        Me.Ex_Accessory0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Accessory0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Accessory0.ButtonColor = System.Drawing.Color.White
        Me.Ex_Accessory0.Caption = ""
        Me.Ex_Accessory0.Complete = False
        Me.Ex_Accessory0.FinishStyle = TLE_EuroPad.TileFinishStyles.None
        Me.Ex_Accessory0.GlazingFinish = TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_Accessory0.Imported = False
        Me.Ex_Accessory0.Index = 0
        Me.Ex_Accessory0.InterationalPowerConfiguration = TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Accessory0.Level = 0
        Me.Ex_Accessory0.Location = New System.Drawing.Point(18, 31)
        Me.Ex_Accessory0.Name = "Ex_Accessory0"
        Me.Ex_Accessory0.PanelLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Accessory0.PartNumber = Nothing
        Me.Ex_Accessory0.Patterns = TLE_EuroPad.TilePatterns.None
        Me.Ex_Accessory0.Picture = Nothing
        Me.Ex_Accessory0.Place_Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Accessory0.Placeable = TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Accessory0.Placed = False
        Me.Ex_Accessory0.PlacedLeft = 0
        Me.Ex_Accessory0.PlacedLevel = 0
        Me.Ex_Accessory0.PlacedLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Accessory0.PlacedTop = 0
        Me.Ex_Accessory0.PowerConfiguration = TLE_EuroPad.PowerConfigurations.None
        Me.Ex_Accessory0.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Accessory0.StackOnLevel = 0
        Me.Ex_Accessory0.TabIndex = 97
        Me.Ex_Accessory0.Tag = "0"
        Me.Ex_Accessory0.TileBottom = 0
        Me.Ex_Accessory0.TileFrameStyle = TLE_EuroPad.TileFrameStyles.N
        Me.Ex_Accessory0.TileHeight = TLE_EuroPad.TileHeights.TH_15
        Me.Ex_Accessory0.Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Accessory0.VeritcalPosition = 0
        Me.Ex_Accessory0.WhiteBoardOption = TLE_EuroPad.WhiteBoardOptions.None
        '
        'Label257
        '
        Me.Label257.AutoSize = True
        Me.Label257.BackColor = System.Drawing.Color.Transparent
        Me.Label257.Location = New System.Drawing.Point(72, 7)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(138, 13)
        Me.Label257.TabIndex = 96
        Me.Label257.Text = "Accessory  Element (MKEL)"
        '
        'Label237
        '
        Me.Label237.AutoSize = True
        Me.Label237.BackColor = System.Drawing.Color.Transparent
        Me.Label237.Location = New System.Drawing.Point(50, 137)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(47, 13)
        Me.Label237.TabIndex = 95
        Me.Label237.Text = "30cm  H"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(52, 52)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(50, 13)
        Me.Label11.TabIndex = 93
        Me.Label11.Text = "15cm  H "
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.BackColor = System.Drawing.Color.Transparent
        Me.Label177.Location = New System.Drawing.Point(52, 234)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(47, 13)
        Me.Label177.TabIndex = 91
        Me.Label177.Text = "38cm  H"
        '
        'Tab_Page9
        '
        Me.Tab_Page9.Controls.Add(Me.TabPage25)
        Me.Tab_Page9.Controls.Add(Me.TabPage26)
        Me.Tab_Page9.Location = New System.Drawing.Point(376, 62)
        Me.Tab_Page9.Name = "Tab_Page9"
        Me.Tab_Page9.Padding = New System.Drawing.Point(55, 3)
        Me.Tab_Page9.SelectedIndex = 0
        Me.Tab_Page9.ShowToolTips = True
        Me.Tab_Page9.Size = New System.Drawing.Size(293, 375)
        Me.Tab_Page9.TabIndex = 81
        Me.Tab_Page9.TabStop = False
        Me.Tab_Page9.Tag = "9"
        '
        'TabPage25
        '
        Me.TabPage25.AutoScroll = True
        Me.TabPage25.AutoScrollMargin = New System.Drawing.Size(13, 0)
        Me.TabPage25.BackColor = System.Drawing.Color.White
        Me.TabPage25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage25.Controls.Add(Me.Ex_Architectural12)
        Me.TabPage25.Controls.Add(Me.Ex_Architectural10)
        Me.TabPage25.Controls.Add(Me.Ex_Architectural8)
        Me.TabPage25.Controls.Add(Me.Ex_Architectural6)
        Me.TabPage25.Controls.Add(Me.Ex_Architectural5)
        Me.TabPage25.Controls.Add(Me.Ex_Architectural2)
        Me.TabPage25.Controls.Add(Me.Ex_Architectural3)
        Me.TabPage25.Controls.Add(Me.Ex_Architectural1)
        Me.TabPage25.Controls.Add(Me.Ex_Architectural0)
        Me.TabPage25.Controls.Add(Me.Label245)
        Me.TabPage25.Controls.Add(Me.Label246)
        Me.TabPage25.Controls.Add(Me.Label244)
        Me.TabPage25.Controls.Add(Me.Label76)
        Me.TabPage25.Controls.Add(Me.Label77)
        Me.TabPage25.Controls.Add(Me.Label78)
        Me.TabPage25.Controls.Add(Me.Label79)
        Me.TabPage25.Controls.Add(Me.Label80)
        Me.TabPage25.Controls.Add(Me.Label81)
        Me.TabPage25.Controls.Add(Me.Label82)
        Me.TabPage25.Location = New System.Drawing.Point(4, 22)
        Me.TabPage25.Name = "TabPage25"
        Me.TabPage25.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage25.Size = New System.Drawing.Size(285, 349)
        Me.TabPage25.TabIndex = 0
        Me.TabPage25.Text = "MKER"
        Me.TabPage25.ToolTipText = "Architectural Elements (MKER)"
        '
        'Ex_Architectural12
        '
        Me.Ex_Architectural12.ACADColor = "999"
        Me.Ex_Architectural12.BackColor = System.Drawing.Color.White
        Me.Ex_Architectural12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Architectural12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural12.ButtonColor = System.Drawing.Color.White
        Me.Ex_Architectural12.Caption = ""
        Me.Ex_Architectural12.Complete = False
        Me.Ex_Architectural12.FinishStyle = TLE_EuroPad.TileFinishStyles.None
        Me.Ex_Architectural12.GlazingFinish = TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_Architectural12.Imported = False
        Me.Ex_Architectural12.Index = 0
        Me.Ex_Architectural12.InterationalPowerConfiguration = TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Architectural12.Level = 0
        Me.Ex_Architectural12.Location = New System.Drawing.Point(280, 169)
        Me.Ex_Architectural12.Name = "Ex_Architectural12"
        Me.Ex_Architectural12.PanelLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Architectural12.PartNumber = Nothing
        Me.Ex_Architectural12.Patterns = TLE_EuroPad.TilePatterns.None
        Me.Ex_Architectural12.Picture = Nothing
        Me.Ex_Architectural12.Place_Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Architectural12.Placeable = TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Architectural12.Placed = False
        Me.Ex_Architectural12.PlacedLeft = 0
        Me.Ex_Architectural12.PlacedLevel = 0
        Me.Ex_Architectural12.PlacedLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Architectural12.PlacedTop = 0
        Me.Ex_Architectural12.PowerConfiguration = TLE_EuroPad.PowerConfigurations.None
        Me.Ex_Architectural12.Size = New System.Drawing.Size(115, 135)
        Me.Ex_Architectural12.StackOnLevel = 0
        Me.Ex_Architectural12.TabIndex = 113
        Me.Ex_Architectural12.Tag = "12"
        Me.Ex_Architectural12.TileBottom = 0
        Me.Ex_Architectural12.TileFrameStyle = TLE_EuroPad.TileFrameStyles.N
        Me.Ex_Architectural12.TileHeight = TLE_EuroPad.TileHeights.TH_114
        Me.Ex_Architectural12.Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Architectural12.VeritcalPosition = 0
        Me.Ex_Architectural12.WhiteBoardOption = TLE_EuroPad.WhiteBoardOptions.None
        '
        'Ex_Architectural10
        '
        Me.Ex_Architectural10.ACADColor = "999"
        Me.Ex_Architectural10.BackColor = System.Drawing.Color.White
        Me.Ex_Architectural10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Architectural10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural10.ButtonColor = System.Drawing.Color.White
        Me.Ex_Architectural10.Caption = ""
        Me.Ex_Architectural10.Complete = False
        Me.Ex_Architectural10.FinishStyle = TLE_EuroPad.TileFinishStyles.None
        Me.Ex_Architectural10.GlazingFinish = TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_Architectural10.Imported = False
        Me.Ex_Architectural10.Index = 0
        Me.Ex_Architectural10.InterationalPowerConfiguration = TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Architectural10.Level = 0
        Me.Ex_Architectural10.Location = New System.Drawing.Point(280, 31)
        Me.Ex_Architectural10.Name = "Ex_Architectural10"
        Me.Ex_Architectural10.PanelLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Architectural10.PartNumber = Nothing
        Me.Ex_Architectural10.Patterns = TLE_EuroPad.TilePatterns.None
        Me.Ex_Architectural10.Picture = Nothing
        Me.Ex_Architectural10.Place_Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Architectural10.Placeable = TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Architectural10.Placed = False
        Me.Ex_Architectural10.PlacedLeft = 0
        Me.Ex_Architectural10.PlacedLevel = 0
        Me.Ex_Architectural10.PlacedLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Architectural10.PlacedTop = 0
        Me.Ex_Architectural10.PowerConfiguration = TLE_EuroPad.PowerConfigurations.None
        Me.Ex_Architectural10.Size = New System.Drawing.Size(115, 108)
        Me.Ex_Architectural10.StackOnLevel = 0
        Me.Ex_Architectural10.TabIndex = 112
        Me.Ex_Architectural10.Tag = "10"
        Me.Ex_Architectural10.TileBottom = 0
        Me.Ex_Architectural10.TileFrameStyle = TLE_EuroPad.TileFrameStyles.N
        Me.Ex_Architectural10.TileHeight = TLE_EuroPad.TileHeights.TH_91
        Me.Ex_Architectural10.Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Architectural10.VeritcalPosition = 0
        Me.Ex_Architectural10.WhiteBoardOption = TLE_EuroPad.WhiteBoardOptions.None
        '
        'Ex_Architectural8
        '
        Me.Ex_Architectural8.ACADColor = "999"
        Me.Ex_Architectural8.BackColor = System.Drawing.Color.White
        Me.Ex_Architectural8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Architectural8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural8.ButtonColor = System.Drawing.Color.White
        Me.Ex_Architectural8.Caption = ""
        Me.Ex_Architectural8.Complete = False
        Me.Ex_Architectural8.FinishStyle = TLE_EuroPad.TileFinishStyles.None
        Me.Ex_Architectural8.GlazingFinish = TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_Architectural8.Imported = False
        Me.Ex_Architectural8.Index = 0
        Me.Ex_Architectural8.InterationalPowerConfiguration = TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Architectural8.Level = 0
        Me.Ex_Architectural8.Location = New System.Drawing.Point(149, 214)
        Me.Ex_Architectural8.Name = "Ex_Architectural8"
        Me.Ex_Architectural8.PanelLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Architectural8.PartNumber = Nothing
        Me.Ex_Architectural8.Patterns = TLE_EuroPad.TilePatterns.None
        Me.Ex_Architectural8.Picture = Nothing
        Me.Ex_Architectural8.Place_Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Architectural8.Placeable = TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Architectural8.Placed = False
        Me.Ex_Architectural8.PlacedLeft = 0
        Me.Ex_Architectural8.PlacedLevel = 0
        Me.Ex_Architectural8.PlacedLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Architectural8.PlacedTop = 0
        Me.Ex_Architectural8.PowerConfiguration = TLE_EuroPad.PowerConfigurations.None
        Me.Ex_Architectural8.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Architectural8.StackOnLevel = 0
        Me.Ex_Architectural8.TabIndex = 111
        Me.Ex_Architectural8.Tag = "8"
        Me.Ex_Architectural8.TileBottom = 0
        Me.Ex_Architectural8.TileFrameStyle = TLE_EuroPad.TileFrameStyles.N
        Me.Ex_Architectural8.TileHeight = TLE_EuroPad.TileHeights.TH_76
        Me.Ex_Architectural8.Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Architectural8.VeritcalPosition = 0
        Me.Ex_Architectural8.WhiteBoardOption = TLE_EuroPad.WhiteBoardOptions.None
        '
        'Ex_Architectural6
        '
        Me.Ex_Architectural6.ACADColor = "999"
        Me.Ex_Architectural6.BackColor = System.Drawing.Color.White
        Me.Ex_Architectural6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Architectural6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural6.ButtonColor = System.Drawing.Color.White
        Me.Ex_Architectural6.Caption = ""
        Me.Ex_Architectural6.Complete = False
        Me.Ex_Architectural6.FinishStyle = TLE_EuroPad.TileFinishStyles.None
        Me.Ex_Architectural6.GlazingFinish = TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_Architectural6.Imported = False
        Me.Ex_Architectural6.Index = 0
        Me.Ex_Architectural6.InterationalPowerConfiguration = TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Architectural6.Level = 0
    End Sub
End Class
