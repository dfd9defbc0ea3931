Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form


#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        '
        'Ex_Fabric1
        '
        Me.Ex_Fabric1.Size = New System.Drawing.Size(115, 28)
        Me.Ex_Fabric1.StackOnLevel = 0
        Me.Ex_Fabric1.TabIndex = 106
        Me.Ex_Fabric1.Tag = "1"
        Me.Ex_Fabric1.TileBottom = 0
        Me.Ex_Fabric1.TileFrameStyle = TLE_EuroPad.TileFrameStyles.N
        Me.Ex_Fabric1.TileHeight = TLE_EuroPad.TileHeights.TH_23
        Me.Ex_Fabric1.Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Fabric1.VeritcalPosition = 0
        Me.Ex_Fabric1.WhiteBoardOption = TLE_EuroPad.WhiteBoardOptions.None
        '
        'Ex_Fabric0
        '
        Me.Ex_Fabric0.ACADColor = "999"
        Me.Ex_Fabric0.BackColor = System.Drawing.Color.FromArgb(CType(104, Byte), CType(152, Byte), CType(208, Byte))
        Me.Ex_Fabric0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric0.ButtonColor = System.Drawing.Color.FromArgb(CType(104, Byte), CType(152, Byte), CType(208, Byte))
        Me.Ex_Fabric0.Caption = ""
        Me.Ex_Fabric0.Complete = False
        Me.Ex_Fabric0.FinishStyle = TLE_EuroPad.TileFinishStyles.None
        Me.Ex_Fabric0.GlazingFinish = TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_Fabric0.Imported = False
        Me.Ex_Fabric0.Index = 0
        Me.Ex_Fabric0.InterationalPowerConfiguration = TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Fabric0.Level = 0
        Me.Ex_Fabric0.Location = New System.Drawing.Point(18, 31)
        Me.Ex_Fabric0.Name = "Ex_Fabric0"
        Me.Ex_Fabric0.PanelLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Fabric0.PartNumber = Nothing
        Me.Ex_Fabric0.Patterns = TLE_EuroPad.TilePatterns.None
        Me.Ex_Fabric0.Picture = Nothing
        Me.Ex_Fabric0.Place_Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Fabric0.Placeable = TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Fabric0.Placed = False
        Me.Ex_Fabric0.PlacedLeft = 0
        Me.Ex_Fabric0.PlacedLevel = 0
        Me.Ex_Fabric0.PlacedLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Fabric0.PlacedTop = 0
        Me.Ex_Fabric0.PowerConfiguration = TLE_EuroPad.PowerConfigurations.None
        Me.Ex_Fabric0.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Fabric0.StackOnLevel = 0
        Me.Ex_Fabric0.TabIndex = 105
        Me.Ex_Fabric0.Tag = "0"
        Me.Ex_Fabric0.TileBottom = 0
        Me.Ex_Fabric0.TileFrameStyle = TLE_EuroPad.TileFrameStyles.N
        Me.Ex_Fabric0.TileHeight = TLE_EuroPad.TileHeights.TH_15
        Me.Ex_Fabric0.Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Fabric0.VeritcalPosition = 0
        Me.Ex_Fabric0.WhiteBoardOption = TLE_EuroPad.WhiteBoardOptions.None
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.BackColor = System.Drawing.Color.Transparent
        Me.Label201.Location = New System.Drawing.Point(52, 214)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(47, 13)
        Me.Label201.TabIndex = 82
        Me.Label201.Text = "30cm  H"
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.BackColor = System.Drawing.Color.Transparent
        Me.Label202.Location = New System.Drawing.Point(50, 129)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(50, 13)
        Me.Label202.TabIndex = 80
        Me.Label202.Text = "23cm  H "
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.BackColor = System.Drawing.Color.Transparent
        Me.Label200.Location = New System.Drawing.Point(183, 95)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(47, 13)
        Me.Label200.TabIndex = 78
        Me.Label200.Text = "53cm  H"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Location = New System.Drawing.Point(80, 7)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(122, 13)
        Me.Label28.TabIndex = 76
        Me.Label28.Text = "Fabric Elements (MKEN)"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Location = New System.Drawing.Point(314, 143)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(47, 13)
        Me.Label29.TabIndex = 75
        Me.Label29.Text = "91cm  H"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.BackColor = System.Drawing.Color.Transparent
        Me.Label129.Location = New System.Drawing.Point(311, 311)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(53, 13)
        Me.Label129.TabIndex = 73
        Me.Label129.Text = "114cm  H"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.BackColor = System.Drawing.Color.Transparent
        Me.Label130.Location = New System.Drawing.Point(183, 311)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(47, 13)
        Me.Label130.TabIndex = 71
        Me.Label130.Text = "76cm  H"
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.BackColor = System.Drawing.Color.Transparent
        Me.Label131.Location = New System.Drawing.Point(183, 192)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(47, 13)
        Me.Label131.TabIndex = 69
        Me.Label131.Text = "61cm  H"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.BackColor = System.Drawing.Color.Transparent
        Me.Label135.Location = New System.Drawing.Point(52, 311)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(47, 13)
        Me.Label135.TabIndex = 67
        Me.Label135.Text = "38cm  H"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.BackColor = System.Drawing.Color.Transparent
        Me.Label143.Location = New System.Drawing.Point(50, 52)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(50, 13)
        Me.Label143.TabIndex = 65
        Me.Label143.Text = "15cm  H "
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.AutoScrollMargin = New System.Drawing.Size(13, 0)
        Me.TabPage2.BackColor = System.Drawing.Color.White
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage2.Controls.Add(Me.Ex_Fabric_Corridor12)
        Me.TabPage2.Controls.Add(Me.Ex_Fabric_Corridor10)
        Me.TabPage2.Controls.Add(Me.Ex_Fabric_Corridor8)
        Me.TabPage2.Controls.Add(Me.Ex_Fabric_Corridor6)
        Me.TabPage2.Controls.Add(Me.Ex_Fabric_Corridor5)
        Me.TabPage2.Controls.Add(Me.Ex_Fabric_Corridor2)
        Me.TabPage2.Controls.Add(Me.Ex_Fabric_Corridor3)
        Me.TabPage2.Controls.Add(Me.Ex_Fabric_Corridor1)
        Me.TabPage2.Controls.Add(Me.Ex_Fabric_Corridor0)
        Me.TabPage2.Controls.Add(Me.Label204)
        Me.TabPage2.Controls.Add(Me.Label223)
        Me.TabPage2.Controls.Add(Me.Label203)
        Me.TabPage2.Controls.Add(Me.Label109)
        Me.TabPage2.Controls.Add(Me.Label110)
        Me.TabPage2.Controls.Add(Me.Label144)
        Me.TabPage2.Controls.Add(Me.Label145)
        Me.TabPage2.Controls.Add(Me.Label146)
        Me.TabPage2.Controls.Add(Me.Label147)
        Me.TabPage2.Controls.Add(Me.Label148)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(285, 349)
        Me.TabPage2.TabIndex = 2
        Me.TabPage2.Text = "MKENC"
        Me.TabPage2.ToolTipText = "Fabric Elements - Corridor Width (MKENC)"
        '
        'Ex_Fabric_Corridor12
        '
        Me.Ex_Fabric_Corridor12.ACADColor = "999"
        Me.Ex_Fabric_Corridor12.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_Corridor12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric_Corridor12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric_Corridor12.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_Corridor12.Caption = ""
        Me.Ex_Fabric_Corridor12.Complete = False
        Me.Ex_Fabric_Corridor12.FinishStyle = TLE_EuroPad.TileFinishStyles.None
        Me.Ex_Fabric_Corridor12.GlazingFinish = TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_Fabric_Corridor12.Imported = False
        Me.Ex_Fabric_Corridor12.Index = 0
        Me.Ex_Fabric_Corridor12.InterationalPowerConfiguration = TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Fabric_Corridor12.Level = 0
        Me.Ex_Fabric_Corridor12.Location = New System.Drawing.Point(280, 171)
        Me.Ex_Fabric_Corridor12.Name = "Ex_Fabric_Corridor12"
        Me.Ex_Fabric_Corridor12.PanelLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Fabric_Corridor12.PartNumber = Nothing
        Me.Ex_Fabric_Corridor12.Patterns = TLE_EuroPad.TilePatterns.None
        Me.Ex_Fabric_Corridor12.Picture = Nothing
        Me.Ex_Fabric_Corridor12.Place_Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Fabric_Corridor12.Placeable = TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Fabric_Corridor12.Placed = False
        Me.Ex_Fabric_Corridor12.PlacedLeft = 0
        Me.Ex_Fabric_Corridor12.PlacedLevel = 0
        Me.Ex_Fabric_Corridor12.PlacedLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Fabric_Corridor12.PlacedTop = 0
        Me.Ex_Fabric_Corridor12.PowerConfiguration = TLE_EuroPad.PowerConfigurations.None
        Me.Ex_Fabric_Corridor12.Size = New System.Drawing.Size(115, 135)
        Me.Ex_Fabric_Corridor12.StackOnLevel = 0
        Me.Ex_Fabric_Corridor12.TabIndex = 122
        Me.Ex_Fabric_Corridor12.Tag = "12"
        Me.Ex_Fabric_Corridor12.TileBottom = 0
        Me.Ex_Fabric_Corridor12.TileFrameStyle = TLE_EuroPad.TileFrameStyles.N
        Me.Ex_Fabric_Corridor12.TileHeight = TLE_EuroPad.TileHeights.TH_114
        Me.Ex_Fabric_Corridor12.Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Fabric_Corridor12.VeritcalPosition = 0
        Me.Ex_Fabric_Corridor12.WhiteBoardOption = TLE_EuroPad.WhiteBoardOptions.None
        '
        'Ex_Fabric_Corridor10
        '
        Me.Ex_Fabric_Corridor10.ACADColor = "999"
        Me.Ex_Fabric_Corridor10.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_Corridor10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric_Corridor10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric_Corridor10.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_Corridor10.Caption = ""
        Me.Ex_Fabric_Corridor10.Complete = False
        Me.Ex_Fabric_Corridor10.FinishStyle = TLE_EuroPad.TileFinishStyles.None
        Me.Ex_Fabric_Corridor10.GlazingFinish = TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_Fabric_Corridor10.Imported = False
        Me.Ex_Fabric_Corridor10.Index = 0
        Me.Ex_Fabric_Corridor10.InterationalPowerConfiguration = TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Fabric_Corridor10.Level = 0
        Me.Ex_Fabric_Corridor10.Location = New System.Drawing.Point(280, 31)
        Me.Ex_Fabric_Corridor10.Name = "Ex_Fabric_Corridor10"
        Me.Ex_Fabric_Corridor10.PanelLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Fabric_Corridor10.PartNumber = Nothing
        Me.Ex_Fabric_Corridor10.Patterns = TLE_EuroPad.TilePatterns.None
        Me.Ex_Fabric_Corridor10.Picture = Nothing
        Me.Ex_Fabric_Corridor10.Place_Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Fabric_Corridor10.Placeable = TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Fabric_Corridor10.Placed = False
        Me.Ex_Fabric_Corridor10.PlacedLeft = 0
        Me.Ex_Fabric_Corridor10.PlacedLevel = 0
        Me.Ex_Fabric_Corridor10.PlacedLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Fabric_Corridor10.PlacedTop = 0
        Me.Ex_Fabric_Corridor10.PowerConfiguration = TLE_EuroPad.PowerConfigurations.None
        Me.Ex_Fabric_Corridor10.Size = New System.Drawing.Size(115, 108)
        Me.Ex_Fabric_Corridor10.StackOnLevel = 0
        Me.Ex_Fabric_Corridor10.TabIndex = 121
        Me.Ex_Fabric_Corridor10.Tag = "10"
        Me.Ex_Fabric_Corridor10.TileBottom = 0
        Me.Ex_Fabric_Corridor10.TileFrameStyle = TLE_EuroPad.TileFrameStyles.N
        Me.Ex_Fabric_Corridor10.TileHeight = TLE_EuroPad.TileHeights.TH_91
        Me.Ex_Fabric_Corridor10.Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Fabric_Corridor10.VeritcalPosition = 0
        Me.Ex_Fabric_Corridor10.WhiteBoardOption = TLE_EuroPad.WhiteBoardOptions.None
        '
        'Ex_Fabric_Corridor8
        '
        Me.Ex_Fabric_Corridor8.ACADColor = "999"
        Me.Ex_Fabric_Corridor8.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_Corridor8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric_Corridor8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric_Corridor8.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_Corridor8.Caption = ""
        Me.Ex_Fabric_Corridor8.Complete = False
        Me.Ex_Fabric_Corridor8.FinishStyle = TLE_EuroPad.TileFinishStyles.None
        Me.Ex_Fabric_Corridor8.GlazingFinish = TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_Fabric_Corridor8.Imported = False
        Me.Ex_Fabric_Corridor8.Index = 0
        Me.Ex_Fabric_Corridor8.InterationalPowerConfiguration = TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Fabric_Corridor8.Level = 0
        Me.Ex_Fabric_Corridor8.Location = New System.Drawing.Point(149, 216)
        Me.Ex_Fabric_Corridor8.Name = "Ex_Fabric_Corridor8"
        Me.Ex_Fabric_Corridor8.PanelLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Fabric_Corridor8.PartNumber = Nothing
        Me.Ex_Fabric_Corridor8.Patterns = TLE_EuroPad.TilePatterns.None
        Me.Ex_Fabric_Corridor8.Picture = Nothing
        Me.Ex_Fabric_Corridor8.Place_Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Fabric_Corridor8.Placeable = TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Fabric_Corridor8.Placed = False
        Me.Ex_Fabric_Corridor8.PlacedLeft = 0
        Me.Ex_Fabric_Corridor8.PlacedLevel = 0
        Me.Ex_Fabric_Corridor8.PlacedLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Fabric_Corridor8.PlacedTop = 0
        Me.Ex_Fabric_Corridor8.PowerConfiguration = TLE_EuroPad.PowerConfigurations.None
        Me.Ex_Fabric_Corridor8.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Fabric_Corridor8.StackOnLevel = 0
        Me.Ex_Fabric_Corridor8.TabIndex = 120
        Me.Ex_Fabric_Corridor8.Tag = "8"
        Me.Ex_Fabric_Corridor8.TileBottom = 0
        Me.Ex_Fabric_Corridor8.TileFrameStyle = TLE_EuroPad.TileFrameStyles.N
        Me.Ex_Fabric_Corridor8.TileHeight = TLE_EuroPad.TileHeights.TH_76
        Me.Ex_Fabric_Corridor8.Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Fabric_Corridor8.VeritcalPosition = 0
        Me.Ex_Fabric_Corridor8.WhiteBoardOption = TLE_EuroPad.WhiteBoardOptions.None
        '
        'Ex_Fabric_Corridor6
        '
        Me.Ex_Fabric_Corridor6.ACADColor = "999"
        Me.Ex_Fabric_Corridor6.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_Corridor6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric_Corridor6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric_Corridor6.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_Corridor6.Caption = ""
        Me.Ex_Fabric_Corridor6.Complete = False
        Me.Ex_Fabric_Corridor6.FinishStyle = TLE_EuroPad.TileFinishStyles.None
        Me.Ex_Fabric_Corridor6.GlazingFinish = TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_Fabric_Corridor6.Imported = False
        Me.Ex_Fabric_Corridor6.Index = 0
        Me.Ex_Fabric_Corridor6.InterationalPowerConfiguration = TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Fabric_Corridor6.Level = 0
        Me.Ex_Fabric_Corridor6.Location = New System.Drawing.Point(149, 119)
        Me.Ex_Fabric_Corridor6.Name = "Ex_Fabric_Corridor6"
        Me.Ex_Fabric_Corridor6.PanelLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Fabric_Corridor6.PartNumber = Nothing
        Me.Ex_Fabric_Corridor6.Patterns = TLE_EuroPad.TilePatterns.None
        Me.Ex_Fabric_Corridor6.Picture = Nothing
        Me.Ex_Fabric_Corridor6.Place_Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Fabric_Corridor6.Placeable = TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Fabric_Corridor6.Placed = False
        Me.Ex_Fabric_Corridor6.PlacedLeft = 0
        Me.Ex_Fabric_Corridor6.PlacedLevel = 0
        Me.Ex_Fabric_Corridor6.PlacedLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Fabric_Corridor6.PlacedTop = 0
        Me.Ex_Fabric_Corridor6.PowerConfiguration = TLE_EuroPad.PowerConfigurations.None
        Me.Ex_Fabric_Corridor6.Size = New System.Drawing.Size(115, 72)
        Me.Ex_Fabric_Corridor6.StackOnLevel = 0
        Me.Ex_Fabric_Corridor6.TabIndex = 119
        Me.Ex_Fabric_Corridor6.Tag = "6"
        Me.Ex_Fabric_Corridor6.TileBottom = 0
        Me.Ex_Fabric_Corridor6.TileFrameStyle = TLE_EuroPad.TileFrameStyles.N
        Me.Ex_Fabric_Corridor6.TileHeight = TLE_EuroPad.TileHeights.TH_61
        Me.Ex_Fabric_Corridor6.Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Fabric_Corridor6.VeritcalPosition = 0
        Me.Ex_Fabric_Corridor6.WhiteBoardOption = TLE_EuroPad.WhiteBoardOptions.None
        '
        'Ex_Fabric_Corridor5
        '
        Me.Ex_Fabric_Corridor5.ACADColor = "999"
        Me.Ex_Fabric_Corridor5.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_Corridor5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric_Corridor5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric_Corridor5.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_Corridor5.Caption = ""
        Me.Ex_Fabric_Corridor5.Complete = False
        Me.Ex_Fabric_Corridor5.FinishStyle = TLE_EuroPad.TileFinishStyles.None
        Me.Ex_Fabric_Corridor5.GlazingFinish = TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_Fabric_Corridor5.Imported = False
        Me.Ex_Fabric_Corridor5.Index = 0
        Me.Ex_Fabric_Corridor5.InterationalPowerConfiguration = TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Fabric_Corridor5.Level = 0
        Me.Ex_Fabric_Corridor5.Location = New System.Drawing.Point(149, 31)
        Me.Ex_Fabric_Corridor5.Name = "Ex_Fabric_Corridor5"
        Me.Ex_Fabric_Corridor5.PanelLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Fabric_Corridor5.PartNumber = Nothing
        Me.Ex_Fabric_Corridor5.Patterns = TLE_EuroPad.TilePatterns.None
        Me.Ex_Fabric_Corridor5.Picture = Nothing
        Me.Ex_Fabric_Corridor5.Place_Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Fabric_Corridor5.Placeable = TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Fabric_Corridor5.Placed = False
        Me.Ex_Fabric_Corridor5.PlacedLeft = 0
        Me.Ex_Fabric_Corridor5.PlacedLevel = 0
        Me.Ex_Fabric_Corridor5.PlacedLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Fabric_Corridor5.PlacedTop = 0
        Me.Ex_Fabric_Corridor5.PowerConfiguration = TLE_EuroPad.PowerConfigurations.None
        Me.Ex_Fabric_Corridor5.Size = New System.Drawing.Size(115, 63)
        Me.Ex_Fabric_Corridor5.StackOnLevel = 0
        Me.Ex_Fabric_Corridor5.TabIndex = 118
        Me.Ex_Fabric_Corridor5.Tag = "5"
        Me.Ex_Fabric_Corridor5.TileBottom = 0
        Me.Ex_Fabric_Corridor5.TileFrameStyle = TLE_EuroPad.TileFrameStyles.N
        Me.Ex_Fabric_Corridor5.TileHeight = TLE_EuroPad.TileHeights.TH_53
        Me.Ex_Fabric_Corridor5.Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Fabric_Corridor5.VeritcalPosition = 0
        Me.Ex_Fabric_Corridor5.WhiteBoardOption = TLE_EuroPad.WhiteBoardOptions.None
        '
        'Ex_Fabric_Corridor2
        '
        Me.Ex_Fabric_Corridor2.ACADColor = "999"
        Me.Ex_Fabric_Corridor2.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_Corridor2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric_Corridor2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric_Corridor2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_Corridor2.Caption = ""
        Me.Ex_Fabric_Corridor2.Complete = False
        Me.Ex_Fabric_Corridor2.FinishStyle = TLE_EuroPad.TileFinishStyles.None
        Me.Ex_Fabric_Corridor2.GlazingFinish = TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_Fabric_Corridor2.Imported = False
        Me.Ex_Fabric_Corridor2.Index = 0
        Me.Ex_Fabric_Corridor2.InterationalPowerConfiguration = TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Fabric_Corridor2.Level = 0
        Me.Ex_Fabric_Corridor2.Location = New System.Drawing.Point(18, 174)
        Me.Ex_Fabric_Corridor2.Name = "Ex_Fabric_Corridor2"
        Me.Ex_Fabric_Corridor2.PanelLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Fabric_Corridor2.PartNumber = Nothing
        Me.Ex_Fabric_Corridor2.Patterns = TLE_EuroPad.TilePatterns.None
        Me.Ex_Fabric_Corridor2.Picture = Nothing
        Me.Ex_Fabric_Corridor2.Place_Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Fabric_Corridor2.Placeable = TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Fabric_Corridor2.Placed = False
        Me.Ex_Fabric_Corridor2.PlacedLeft = 0
        Me.Ex_Fabric_Corridor2.PlacedLevel = 0
        Me.Ex_Fabric_Corridor2.PlacedLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Fabric_Corridor2.PlacedTop = 0
        Me.Ex_Fabric_Corridor2.PowerConfiguration = TLE_EuroPad.PowerConfigurations.None
        Me.Ex_Fabric_Corridor2.Size = New System.Drawing.Size(115, 36)
        Me.Ex_Fabric_Corridor2.StackOnLevel = 0
        Me.Ex_Fabric_Corridor2.TabIndex = 117
        Me.Ex_Fabric_Corridor2.Tag = "2"
        Me.Ex_Fabric_Corridor2.TileBottom = 0
        Me.Ex_Fabric_Corridor2.TileFrameStyle = TLE_EuroPad.TileFrameStyles.N
        Me.Ex_Fabric_Corridor2.TileHeight = TLE_EuroPad.TileHeights.TH_30
        Me.Ex_Fabric_Corridor2.Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Fabric_Corridor2.VeritcalPosition = 0
        Me.Ex_Fabric_Corridor2.WhiteBoardOption = TLE_EuroPad.WhiteBoardOptions.None
        '
        'Ex_Fabric_Corridor3
        '
        Me.Ex_Fabric_Corridor3.ACADColor = "999"
        Me.Ex_Fabric_Corridor3.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_Corridor3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric_Corridor3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric_Corridor3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_Corridor3.Caption = ""
        Me.Ex_Fabric_Corridor3.Complete = False
        Me.Ex_Fabric_Corridor3.FinishStyle = TLE_EuroPad.TileFinishStyles.None
        Me.Ex_Fabric_Corridor3.GlazingFinish = TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_Fabric_Corridor3.Imported = False
        Me.Ex_Fabric_Corridor3.Index = 0
        Me.Ex_Fabric_Corridor3.InterationalPowerConfiguration = TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Fabric_Corridor3.Level = 0
        Me.Ex_Fabric_Corridor3.Location = New System.Drawing.Point(18, 261)
        Me.Ex_Fabric_Corridor3.Name = "Ex_Fabric_Corridor3"
        Me.Ex_Fabric_Corridor3.PanelLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Fabric_Corridor3.PartNumber = Nothing
        Me.Ex_Fabric_Corridor3.Patterns = TLE_EuroPad.TilePatterns.None
        Me.Ex_Fabric_Corridor3.Picture = Nothing
        Me.Ex_Fabric_Corridor3.Place_Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Fabric_Corridor3.Placeable = TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Fabric_Corridor3.Placed = False
        Me.Ex_Fabric_Corridor3.PlacedLeft = 0
        Me.Ex_Fabric_Corridor3.PlacedLevel = 0
        Me.Ex_Fabric_Corridor3.PlacedLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Fabric_Corridor3.PlacedTop = 0
        Me.Ex_Fabric_Corridor3.PowerConfiguration = TLE_EuroPad.PowerConfigurations.None
        Me.Ex_Fabric_Corridor3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Fabric_Corridor3.StackOnLevel = 0
        Me.Ex_Fabric_Corridor3.TabIndex = 116
        Me.Ex_Fabric_Corridor3.Tag = "3"
        Me.Ex_Fabric_Corridor3.TileBottom = 0
        Me.Ex_Fabric_Corridor3.TileFrameStyle = TLE_EuroPad.TileFrameStyles.N
        Me.Ex_Fabric_Corridor3.TileHeight = TLE_EuroPad.TileHeights.TH_38
        Me.Ex_Fabric_Corridor3.Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Fabric_Corridor3.VeritcalPosition = 0
        Me.Ex_Fabric_Corridor3.WhiteBoardOption = TLE_EuroPad.WhiteBoardOptions.None
        '
        'Ex_Fabric_Corridor1
        '
        Me.Ex_Fabric_Corridor1.ACADColor = "999"
        Me.Ex_Fabric_Corridor1.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_Corridor1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric_Corridor1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric_Corridor1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_Corridor1.Caption = ""
        Me.Ex_Fabric_Corridor1.Complete = False
        Me.Ex_Fabric_Corridor1.FinishStyle = TLE_EuroPad.TileFinishStyles.None
        Me.Ex_Fabric_Corridor1.GlazingFinish = TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_Fabric_Corridor1.Imported = False
        Me.Ex_Fabric_Corridor1.Index = 0
        Me.Ex_Fabric_Corridor1.InterationalPowerConfiguration = TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Fabric_Corridor1.Level = 0
        Me.Ex_Fabric_Corridor1.Location = New System.Drawing.Point(18, 98)
        Me.Ex_Fabric_Corridor1.Name = "Ex_Fabric_Corridor1"
        Me.Ex_Fabric_Corridor1.PanelLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Fabric_Corridor1.PartNumber = Nothing
        Me.Ex_Fabric_Corridor1.Patterns = TLE_EuroPad.TilePatterns.None
        Me.Ex_Fabric_Corridor1.Picture = Nothing
        Me.Ex_Fabric_Corridor1.Place_Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Fabric_Corridor1.Placeable = TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Fabric_Corridor1.Placed = False
        Me.Ex_Fabric_Corridor1.PlacedLeft = 0
        Me.Ex_Fabric_Corridor1.PlacedLevel = 0
        Me.Ex_Fabric_Corridor1.PlacedLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Fabric_Corridor1.PlacedTop = 0
        Me.Ex_Fabric_Corridor1.PowerConfiguration = TLE_EuroPad.PowerConfigurations.None
        Me.Ex_Fabric_Corridor1.Size = New System.Drawing.Size(115, 28)
        Me.Ex_Fabric_Corridor1.StackOnLevel = 0
        Me.Ex_Fabric_Corridor1.TabIndex = 115
        Me.Ex_Fabric_Corridor1.Tag = "1"
        Me.Ex_Fabric_Corridor1.TileBottom = 0
        Me.Ex_Fabric_Corridor1.TileFrameStyle = TLE_EuroPad.TileFrameStyles.N
        Me.Ex_Fabric_Corridor1.TileHeight = TLE_EuroPad.TileHeights.TH_23
        Me.Ex_Fabric_Corridor1.Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Fabric_Corridor1.VeritcalPosition = 0
        Me.Ex_Fabric_Corridor1.WhiteBoardOption = TLE_EuroPad.WhiteBoardOptions.None
        '
        'Ex_Fabric_Corridor0
        '
        Me.Ex_Fabric_Corridor0.ACADColor = "999"
        Me.Ex_Fabric_Corridor0.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_Corridor0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Fabric_Corridor0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Fabric_Corridor0.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_Fabric_Corridor0.Caption = ""
        Me.Ex_Fabric_Corridor0.Complete = False
        Me.Ex_Fabric_Corridor0.FinishStyle = TLE_EuroPad.TileFinishStyles.None
        Me.Ex_Fabric_Corridor0.GlazingFinish = TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_Fabric_Corridor0.Imported = False
        Me.Ex_Fabric_Corridor0.Index = 0
        Me.Ex_Fabric_Corridor0.InterationalPowerConfiguration = TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Fabric_Corridor0.Level = 0
        Me.Ex_Fabric_Corridor0.Location = New System.Drawing.Point(18, 31)
        Me.Ex_Fabric_Corridor0.Name = "Ex_Fabric_Corridor0"
        Me.Ex_Fabric_Corridor0.PanelLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Fabric_Corridor0.PartNumber = Nothing
        Me.Ex_Fabric_Corridor0.Patterns = TLE_EuroPad.TilePatterns.None
        Me.Ex_Fabric_Corridor0.Picture = Nothing
        Me.Ex_Fabric_Corridor0.Place_Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Fabric_Corridor0.Placeable = TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Fabric_Corridor0.Placed = False
        Me.Ex_Fabric_Corridor0.PlacedLeft = 0
        Me.Ex_Fabric_Corridor0.PlacedLevel = 0
        Me.Ex_Fabric_Corridor0.PlacedLocation = TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Fabric_Corridor0.PlacedTop = 0
        Me.Ex_Fabric_Corridor0.PowerConfiguration = TLE_EuroPad.PowerConfigurations.None
        Me.Ex_Fabric_Corridor0.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Fabric_Corridor0.StackOnLevel = 0
        Me.Ex_Fabric_Corridor0.TabIndex = 114
        Me.Ex_Fabric_Corridor0.Tag = "0"
        Me.Ex_Fabric_Corridor0.TileBottom = 0
        Me.Ex_Fabric_Corridor0.TileFrameStyle = TLE_EuroPad.TileFrameStyles.N
        Me.Ex_Fabric_Corridor0.TileHeight = TLE_EuroPad.TileHeights.TH_15
        Me.Ex_Fabric_Corridor0.Type = TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Fabric_Corridor0.VeritcalPosition = 0
        Me.Ex_Fabric_Corridor0.WhiteBoardOption = TLE_EuroPad.WhiteBoardOptions.None
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.BackColor = System.Drawing.Color.Transparent
        Me.Label204.Location = New System.Drawing.Point(52, 214)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(47, 13)
        Me.Label204.TabIndex = 82
        Me.Label204.Text = "30cm  H"
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.BackColor = System.Drawing.Color.Transparent
        Me.Label223.Location = New System.Drawing.Point(50, 129)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(50, 13)
        Me.Label223.TabIndex = 80
        Me.Label223.Text = "23cm  H "
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.BackColor = System.Drawing.Color.Transparent
        Me.Label203.Location = New System.Drawing.Point(183, 95)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(47, 13)
        Me.Label203.TabIndex = 78
        Me.Label203.Text = "53cm  H"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.BackColor = System.Drawing.Color.Transparent
        Me.Label109.Location = New System.Drawing.Point(39, 7)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(205, 13)
        Me.Label109.TabIndex = 76
        Me.Label109.Text = "Fabric Elements - Corridor Width (MKENC)"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.BackColor = System.Drawing.Color.Transparent
        Me.Label110.Location = New System.Drawing.Point(314, 143)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(47, 13)
        Me.Label110.TabIndex = 75
        Me.Label110.Text = "91cm  H"
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.BackColor = System.Drawing.Color.Transparent
        Me.Label144.Location = New System.Drawing.Point(311, 311)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(53, 13)
        Me.Label144.TabIndex = 73
        Me.Label144.Text = "114cm  H"
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.BackColor = System.Drawing.Color.Transparent
        Me.Label145.Location = New System.Drawing.Point(183, 311)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(47, 13)
        Me.Label145.TabIndex = 71
        Me.Label145.Text = "76cm  H"
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.BackColor = System.Drawing.Color.Transparent
        Me.Label146.Location = New System.Drawing.Point(183, 192)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(47, 13)
        Me.Label146.TabIndex = 69
        Me.Label146.Text = "61cm  H"
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.BackColor = System.Drawing.Color.Transparent
        Me.Label147.Location = New System.Drawing.Point(52, 311)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(47, 13)
        Me.Label147.TabIndex = 67
        Me.Label147.Text = "38cm  H"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.BackColor = System.Drawing.Color.Transparent
        Me.Label148.Location = New System.Drawing.Point(50, 52)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(50, 13)
        Me.Label148.TabIndex = 65
        Me.Label148.Text = "15cm  H "
        '
        'Tab_Page12
        '
        Me.Tab_Page12.Controls.Add(Me.TabPage17)
        Me.Tab_Page12.Controls.Add(Me.TabPage6)
        Me.Tab_Page12.Controls.Add(Me.TabPage7)
        Me.Tab_Page12.Location = New System.Drawing.Point(376, 62)
        Me.Tab_Page12.Name = "Tab_Page12"
        Me.Tab_Page12.Padding = New System.Drawing.Point(21, 3)
        Me.Tab_Page12.SelectedIndex = 0
        Me.Tab_Page12.ShowToolTips = True
        Me.Tab_Page12.Size = New System.Drawing.Size(293, 375)
        Me.Tab_Page12.TabIndex = 73
        Me.Tab_Page12.TabStop = False
        Me.Tab_Page12.Tag = "12"
        '
        'TabPage17
        '
        Me.TabPage17.BackColor = System.Drawing.Color.White
        Me.TabPage17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage17.Controls.Add(Me.Label50)
        Me.TabPage17.Controls.Add(Me.Ex_DoubleArchGlazed15)
        Me.TabPage17.Controls.Add(Me.Label75)
        Me.TabPage17.Controls.Add(Me.Ex_DoubleArchGlazed30)
        Me.TabPage17.Controls.Add(Me.Label63)
        Me.TabPage17.Controls.Add(Me.Label62)
        Me.TabPage17.Controls.Add(Me.Ex_DoubleArchGlazed24)
        Me.TabPage17.Location = New System.Drawing.Point(4, 22)
        Me.TabPage17.Name = "TabPage17"
        Me.TabPage17.Size = New System.Drawing.Size(285, 349)
        Me.TabPage17.TabIndex = 2
        Me.TabPage17.Text = "MKEGDS"
        Me.TabPage17.ToolTipText = "Double Architectural Glazed Elements (MKEGDS)"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Location = New System.Drawing.Point(21, 7)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(240, 13)
        Me.Label50.TabIndex = 81
        Me.Label50.Text = "Double Architectural Glazed Elements (MKEGDS)"
        '
        'Ex_DoubleArchGlazed15
        '
        Me.Ex_DoubleArchGlazed15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_DoubleArchGlazed15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_DoubleArchGlazed15.Image = CType(resources.GetObject("Ex_DoubleArchGlazed15.Image"), System.Drawing.Image)
        Me.Ex_DoubleArchGlazed15.Location = New System.Drawing.Point(18, 50)
        Me.Ex_DoubleArchGlazed15.Name = "Ex_DoubleArchGlazed15"
        Me.Ex_DoubleArchGlazed15.Size = New System.Drawing.Size(115, 45)
        Me.Ex_DoubleArchGlazed15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_DoubleArchGlazed15.TabIndex = 69
        Me.Ex_DoubleArchGlazed15.TabStop = False
        Me.Ex_DoubleArchGlazed15.Tag = "3"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = System.Drawing.Color.Transparent
        Me.Label75.Location = New System.Drawing.Point(52, 95)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(47, 13)
        Me.Label75.TabIndex = 70
        Me.Label75.Text = "38cm  H"
        '
        'Ex_DoubleArchGlazed30
        '
        Me.Ex_DoubleArchGlazed30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_DoubleArchGlazed30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_DoubleArchGlazed30.Image = CType(resources.GetObject("Ex_DoubleArchGlazed30.Image"), System.Drawing.Image)
        Me.Ex_DoubleArchGlazed30.Location = New System.Drawing.Point(18, 216)
        Me.Ex_DoubleArchGlazed30.Name = "Ex_DoubleArchGlazed30"
        Me.Ex_DoubleArchGlazed30.Size = New System.Drawing.Size(115, 90)
        Me.Ex_DoubleArchGlazed30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_DoubleArchGlazed30.TabIndex = 73
        Me.Ex_DoubleArchGlazed30.TabStop = False
        Me.Ex_DoubleArchGlazed30.Tag = "8"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Location = New System.Drawing.Point(52, 195)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(47, 13)
        Me.Label63.TabIndex = 72
        Me.Label63.Text = "61cm  H"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Location = New System.Drawing.Point(52, 311)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(47, 13)
        Me.Label62.TabIndex = 74
        Me.Label62.Text = "76cm  H"
        '
        'Ex_DoubleArchGlazed24
        '
        Me.Ex_DoubleArchGlazed24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_DoubleArchGlazed24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_DoubleArchGlazed24.Image = CType(resources.GetObject("Ex_DoubleArchGlazed24.Image"), System.Drawing.Image)
        Me.Ex_DoubleArchGlazed24.Location = New System.Drawing.Point(18, 119)
        Me.Ex_DoubleArchGlazed24.Name = "Ex_DoubleArchGlazed24"
        Me.Ex_DoubleArchGlazed24.Size = New System.Drawing.Size(115, 72)
        Me.Ex_DoubleArchGlazed24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_DoubleArchGlazed24.TabIndex = 71
        Me.Ex_DoubleArchGlazed24.TabStop = False
        Me.Ex_DoubleArchGlazed24.Tag = "6"
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.White
        Me.TabPage6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage6.Controls.Add(Me.Ex_DoubleArchGlazedSymmetric15)
        Me.TabPage6.Controls.Add(Me.Label61)
        Me.TabPage6.Controls.Add(Me.Ex_DoubleArchGlazedSymmetric30)
        Me.TabPage6.Controls.Add(Me.Ex_DoubleArchGlazedSymmetric24)
        Me.TabPage6.Controls.Add(Me.Label51)
        Me.TabPage6.Controls.Add(Me.Label47)
        Me.TabPage6.Controls.Add(Me.Label52)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(285, 349)
        Me.TabPage6.TabIndex = 3
        Me.TabPage6.Text = "MKEGDW"
        Me.TabPage6.ToolTipText = "Symmetric Dounble Architectural Glazed Elements (MKEGDW)"
        '
        'Ex_DoubleArchGlazedSymmetric15
        '
        Me.Ex_DoubleArchGlazedSymmetric15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_DoubleArchGlazedSymmetric15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_DoubleArchGlazedSymmetric15.Image = CType(resources.GetObject("Ex_DoubleArchGlazedSymmetric15.Image"), System.Drawing.Image)
        Me.Ex_DoubleArchGlazedSymmetric15.Location = New System.Drawing.Point(18, 50)
        Me.Ex_DoubleArchGlazedSymmetric15.Name = "Ex_DoubleArchGlazedSymmetric15"
        Me.Ex_DoubleArchGlazedSymmetric15.Size = New System.Drawing.Size(115, 45)
        Me.Ex_DoubleArchGlazedSymmetric15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_DoubleArchGlazedSymmetric15.TabIndex = 75
        Me.Ex_DoubleArchGlazedSymmetric15.TabStop = False
        Me.Ex_DoubleArchGlazedSymmetric15.Tag = "3"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Location = New System.Drawing.Point(52, 95)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(47, 13)
        Me.Label61.TabIndex = 76
        Me.Label61.Text = "38cm  H"
        '
        'Ex_DoubleArchGlazedSymmetric30
        '
        Me.Ex_DoubleArchGlazedSymmetric30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_DoubleArchGlazedSymmetric30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_DoubleArchGlazedSymmetric30.Image = CType(resources.GetObject("Ex_DoubleArchGlazedSymmetric30.Image"), System.Drawing.Image)
        Me.Ex_DoubleArchGlazedSymmetric30.Location = New System.Drawing.Point(18, 216)
        Me.Ex_DoubleArchGlazedSymmetric30.Name = "Ex_DoubleArchGlazedSymmetric30"
        Me.Ex_DoubleArchGlazedSymmetric30.Size = New System.Drawing.Size(115, 90)
        Me.Ex_DoubleArchGlazedSymmetric30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_DoubleArchGlazedSymmetric30.TabIndex = 79
        Me.Ex_DoubleArchGlazedSymmetric30.TabStop = False
        Me.Ex_DoubleArchGlazedSymmetric30.Tag = "8"
        '
        'Ex_DoubleArchGlazedSymmetric24
        '
        Me.Ex_DoubleArchGlazedSymmetric24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_DoubleArchGlazedSymmetric24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_DoubleArchGlazedSymmetric24.Image = CType(resources.GetObject("Ex_DoubleArchGlazedSymmetric24.Image"), System.Drawing.Image)
        Me.Ex_DoubleArchGlazedSymmetric24.Location = New System.Drawing.Point(18, 119)
        Me.Ex_DoubleArchGlazedSymmetric24.Name = "Ex_DoubleArchGlazedSymmetric24"
        Me.Ex_DoubleArchGlazedSymmetric24.Size = New System.Drawing.Size(115, 72)
        Me.Ex_DoubleArchGlazedSymmetric24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Ex_DoubleArchGlazedSymmetric24.TabIndex = 77
        Me.Ex_DoubleArchGlazedSymmetric24.TabStop = False
        Me.Ex_DoubleArchGlazedSymmetric24.Tag = "6"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Location = New System.Drawing.Point(52, 311)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(47, 13)
        Me.Label51.TabIndex = 80
        Me.Label51.Text = "76cm  H"
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Location = New System.Drawing.Point(22, 7)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(242, 28)
        Me.Label47.TabIndex = 83
        Me.Label47.Text = "Symmetric Dounble Architectural Glazed Elements                                 (" & _
            "MKEGDW)"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Location = New System.Drawing.Point(52, 195)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(47, 13)
        Me.Label52.TabIndex = 78
        Me.Label52.Text = "61cm  H"
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.White
        Me.TabPage7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage7.Controls.Add(Me.Label142)
        Me.TabPage7.Controls.Add(Me.Ex_ArchDoubleGlazedCorridor15)
        Me.TabPage7.Controls.Add(Me.Ex_ArchDoubleGlazedCorridor24)
        Me.TabPage7.Controls.Add(Me.Ex_ArchDoubleGlazedCorridor30)
        Me.TabPage7.Controls.Add(Me.Label141)
        Me.TabPage7.Controls.Add(Me.Label103)
    End Sub

#End Region


End Class
