Imports System.ComponentModel

Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'Ex_WoodCorridor1
        '
        Me.Ex_WoodCorridor1.Location = New System.Drawing.Point(18, 98)
        Me.Ex_WoodCorridor1.Name = "Ex_WoodCorridor1"
        Me.Ex_WoodCorridor1.PanelLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_WoodCorridor1.PartNumber = Nothing
        Me.Ex_WoodCorridor1.Patterns = MELNORA_EuroPad.TilePatterns.None
        Me.Ex_WoodCorridor1.Picture = Nothing
        Me.Ex_WoodCorridor1.Place_Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_WoodCorridor1.Placeable = MELNORA_EuroPad.PlacementConstants.Place_Default
        Me.Ex_WoodCorridor1.Placed = False
        Me.Ex_WoodCorridor1.PlacedLeft = 0
        Me.Ex_WoodCorridor1.PlacedLevel = 0
        Me.Ex_WoodCorridor1.PlacedLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_WoodCorridor1.PlacedTop = 0
        Me.Ex_WoodCorridor1.PowerConfiguration = MELNORA_EuroPad.PowerConfigurations.None
        Me.Ex_WoodCorridor1.Size = New System.Drawing.Size(115, 28)
        Me.Ex_WoodCorridor1.StackOnLevel = 0
        Me.Ex_WoodCorridor1.TabIndex = 87
        Me.Ex_WoodCorridor1.Tag = "1"
        Me.Ex_WoodCorridor1.TileBottom = 0
        Me.Ex_WoodCorridor1.TileFrameStyle = MELNORA_EuroPad.TileFrameStyles.N
        Me.Ex_WoodCorridor1.TileHeight = MELNORA_EuroPad.TileHeights.TH_23
        Me.Ex_WoodCorridor1.Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_WoodCorridor1.VeritcalPosition = 0
        Me.Ex_WoodCorridor1.WhiteBoardOption = MELNORA_EuroPad.WhiteBoardOptions.None
        '
        'Ex_WoodCorridor0
        '
        Me.Ex_WoodCorridor0.ACADColor = "999"
        Me.Ex_WoodCorridor0.BackColor = System.Drawing.Color.White
        Me.Ex_WoodCorridor0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_WoodCorridor0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_WoodCorridor0.ButtonColor = System.Drawing.Color.White
        Me.Ex_WoodCorridor0.Caption = ""
        Me.Ex_WoodCorridor0.Complete = False
        Me.Ex_WoodCorridor0.FinishStyle = MELNORA_EuroPad.TileFinishStyles.None
        Me.Ex_WoodCorridor0.GlazingFinish = MELNORA_EuroPad.GlazingFinishStyles.None
        Me.Ex_WoodCorridor0.Imported = False
        Me.Ex_WoodCorridor0.Index = 0
        Me.Ex_WoodCorridor0.InterationalPowerConfiguration = MELNORA_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_WoodCorridor0.Level = 0
        Me.Ex_WoodCorridor0.Location = New System.Drawing.Point(18, 31)
        Me.Ex_WoodCorridor0.Name = "Ex_WoodCorridor0"
        Me.Ex_WoodCorridor0.PanelLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_WoodCorridor0.PartNumber = Nothing
        Me.Ex_WoodCorridor0.Patterns = MELNORA_EuroPad.TilePatterns.None
        Me.Ex_WoodCorridor0.Picture = Nothing
        Me.Ex_WoodCorridor0.Place_Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_WoodCorridor0.Placeable = MELNORA_EuroPad.PlacementConstants.Place_Default
        Me.Ex_WoodCorridor0.Placed = False
        Me.Ex_WoodCorridor0.PlacedLeft = 0
        Me.Ex_WoodCorridor0.PlacedLevel = 0
        Me.Ex_WoodCorridor0.PlacedLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_WoodCorridor0.PlacedTop = 0
        Me.Ex_WoodCorridor0.PowerConfiguration = MELNORA_EuroPad.PowerConfigurations.None
        Me.Ex_WoodCorridor0.Size = New System.Drawing.Size(115, 18)
        Me.Ex_WoodCorridor0.StackOnLevel = 0
        Me.Ex_WoodCorridor0.TabIndex = 86
        Me.Ex_WoodCorridor0.Tag = "0"
        Me.Ex_WoodCorridor0.TileBottom = 0
        Me.Ex_WoodCorridor0.TileFrameStyle = MELNORA_EuroPad.TileFrameStyles.N
        Me.Ex_WoodCorridor0.TileHeight = MELNORA_EuroPad.TileHeights.TH_15
        Me.Ex_WoodCorridor0.Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_WoodCorridor0.VeritcalPosition = 0
        Me.Ex_WoodCorridor0.WhiteBoardOption = MELNORA_EuroPad.WhiteBoardOptions.None
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.BackColor = System.Drawing.Color.Transparent
        Me.Label227.Location = New System.Drawing.Point(50, 130)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(50, 13)
        Me.Label227.TabIndex = 84
        Me.Label227.Text = "23cm  H "
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.BackColor = System.Drawing.Color.Transparent
        Me.Label185.Location = New System.Drawing.Point(33, 7)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(216, 13)
        Me.Label185.TabIndex = 52
        Me.Label185.Text = "Wood Elements - Corridor Width (MKEWDC)"
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.BackColor = System.Drawing.Color.Transparent
        Me.Label186.Location = New System.Drawing.Point(52, 52)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(47, 13)
        Me.Label186.TabIndex = 24
        Me.Label186.Text = "15cm  H"
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.BackColor = System.Drawing.Color.Transparent
        Me.Label183.Location = New System.Drawing.Point(52, 234)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(47, 13)
        Me.Label183.TabIndex = 53
        Me.Label183.Text = "38cm  H"
        '
        'Tab_Page3
        '
        Me.Tab_Page3.Controls.Add(Me.TabPage18)
        Me.Tab_Page3.Controls.Add(Me.TabPage1)
        Me.Tab_Page3.Location = New System.Drawing.Point(376, 62)
        Me.Tab_Page3.Name = "Tab_Page3"
        Me.Tab_Page3.Padding = New System.Drawing.Point(46, 3)
        Me.Tab_Page3.SelectedIndex = 0
        Me.Tab_Page3.ShowToolTips = True
        Me.Tab_Page3.Size = New System.Drawing.Size(293, 375)
        Me.Tab_Page3.TabIndex = 77
        Me.Tab_Page3.TabStop = False
        Me.Tab_Page3.Tag = "3"
        '
        'TabPage18
        '
        Me.TabPage18.BackColor = System.Drawing.Color.White
        Me.TabPage18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage18.Controls.Add(Me.Ex_Whiteboard10)
        Me.TabPage18.Controls.Add(Me.Ex_Whiteboard6)
        Me.TabPage18.Controls.Add(Me.Ex_Whiteboard8)
        Me.TabPage18.Controls.Add(Me.Ex_Whiteboard5)
        Me.TabPage18.Controls.Add(Me.Ex_Whiteboard3)
        Me.TabPage18.Controls.Add(Me.Ex_Whiteboard2)
        Me.TabPage18.Controls.Add(Me.Label242)
        Me.TabPage18.Controls.Add(Me.Label243)
        Me.TabPage18.Controls.Add(Me.Label241)
        Me.TabPage18.Controls.Add(Me.Label180)
        Me.TabPage18.Controls.Add(Me.Label58)
        Me.TabPage18.Controls.Add(Me.Label59)
        Me.TabPage18.Controls.Add(Me.Label172)
        Me.TabPage18.Location = New System.Drawing.Point(4, 22)
        Me.TabPage18.Name = "TabPage18"
        Me.TabPage18.Size = New System.Drawing.Size(285, 349)
        Me.TabPage18.TabIndex = 1
        Me.TabPage18.Text = "MKEWNT"
        Me.TabPage18.ToolTipText = "Whiteboard With Tray (MKEWNT)"
        '
        'Ex_Whiteboard10
        '
        Me.Ex_Whiteboard10.ACADColor = "999"
        Me.Ex_Whiteboard10.BackColor = System.Drawing.Color.White
        Me.Ex_Whiteboard10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Whiteboard10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Whiteboard10.ButtonColor = System.Drawing.Color.White
        Me.Ex_Whiteboard10.Caption = ""
        Me.Ex_Whiteboard10.Complete = False
        Me.Ex_Whiteboard10.FinishStyle = MELNORA_EuroPad.TileFinishStyles.None
        Me.Ex_Whiteboard10.GlazingFinish = MELNORA_EuroPad.GlazingFinishStyles.None
        Me.Ex_Whiteboard10.Imported = False
        Me.Ex_Whiteboard10.Index = 0
        Me.Ex_Whiteboard10.InterationalPowerConfiguration = MELNORA_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Whiteboard10.Level = 0
        Me.Ex_Whiteboard10.Location = New System.Drawing.Point(149, 198)
        Me.Ex_Whiteboard10.Name = "Ex_Whiteboard10"
        Me.Ex_Whiteboard10.PanelLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Whiteboard10.PartNumber = Nothing
        Me.Ex_Whiteboard10.Patterns = MELNORA_EuroPad.TilePatterns.None
        Me.Ex_Whiteboard10.Picture = Nothing
        Me.Ex_Whiteboard10.Place_Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_Whiteboard10.Placeable = MELNORA_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Whiteboard10.Placed = False
        Me.Ex_Whiteboard10.PlacedLeft = 0
        Me.Ex_Whiteboard10.PlacedLevel = 0
        Me.Ex_Whiteboard10.PlacedLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Whiteboard10.PlacedTop = 0
        Me.Ex_Whiteboard10.PowerConfiguration = MELNORA_EuroPad.PowerConfigurations.None
        Me.Ex_Whiteboard10.Size = New System.Drawing.Size(115, 108)
        Me.Ex_Whiteboard10.StackOnLevel = 0
        Me.Ex_Whiteboard10.TabIndex = 124
        Me.Ex_Whiteboard10.Tag = "10"
        Me.Ex_Whiteboard10.TileBottom = 0
        Me.Ex_Whiteboard10.TileFrameStyle = MELNORA_EuroPad.TileFrameStyles.N
        Me.Ex_Whiteboard10.TileHeight = MELNORA_EuroPad.TileHeights.TH_91
        Me.Ex_Whiteboard10.Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_Whiteboard10.VeritcalPosition = 0
        Me.Ex_Whiteboard10.WhiteBoardOption = MELNORA_EuroPad.WhiteBoardOptions.None
        '
        'Ex_Whiteboard6
        '
        Me.Ex_Whiteboard6.ACADColor = "999"
        Me.Ex_Whiteboard6.BackColor = System.Drawing.Color.White
        Me.Ex_Whiteboard6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Whiteboard6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Whiteboard6.ButtonColor = System.Drawing.Color.White
        Me.Ex_Whiteboard6.Caption = ""
        Me.Ex_Whiteboard6.Complete = False
        Me.Ex_Whiteboard6.FinishStyle = MELNORA_EuroPad.TileFinishStyles.None
        Me.Ex_Whiteboard6.GlazingFinish = MELNORA_EuroPad.GlazingFinishStyles.None
        Me.Ex_Whiteboard6.Imported = False
        Me.Ex_Whiteboard6.Index = 0
        Me.Ex_Whiteboard6.InterationalPowerConfiguration = MELNORA_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Whiteboard6.Level = 0
        Me.Ex_Whiteboard6.Location = New System.Drawing.Point(149, 101)
        Me.Ex_Whiteboard6.Name = "Ex_Whiteboard6"
        Me.Ex_Whiteboard6.PanelLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Whiteboard6.PartNumber = Nothing
        Me.Ex_Whiteboard6.Patterns = MELNORA_EuroPad.TilePatterns.None
        Me.Ex_Whiteboard6.Picture = Nothing
        Me.Ex_Whiteboard6.Place_Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_Whiteboard6.Placeable = MELNORA_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Whiteboard6.Placed = False
        Me.Ex_Whiteboard6.PlacedLeft = 0
        Me.Ex_Whiteboard6.PlacedLevel = 0
        Me.Ex_Whiteboard6.PlacedLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Whiteboard6.PlacedTop = 0
        Me.Ex_Whiteboard6.PowerConfiguration = MELNORA_EuroPad.PowerConfigurations.None
        Me.Ex_Whiteboard6.Size = New System.Drawing.Size(115, 72)
        Me.Ex_Whiteboard6.StackOnLevel = 0
        Me.Ex_Whiteboard6.TabIndex = 123
        Me.Ex_Whiteboard6.Tag = "6"
        Me.Ex_Whiteboard6.TileBottom = 0
        Me.Ex_Whiteboard6.TileFrameStyle = MELNORA_EuroPad.TileFrameStyles.N
        Me.Ex_Whiteboard6.TileHeight = MELNORA_EuroPad.TileHeights.TH_61
        Me.Ex_Whiteboard6.Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_Whiteboard6.VeritcalPosition = 0
        Me.Ex_Whiteboard6.WhiteBoardOption = MELNORA_EuroPad.WhiteBoardOptions.None
        '
        'Ex_Whiteboard8
        '
        Me.Ex_Whiteboard8.ACADColor = "999"
        Me.Ex_Whiteboard8.BackColor = System.Drawing.Color.White
        Me.Ex_Whiteboard8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Whiteboard8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Whiteboard8.ButtonColor = System.Drawing.Color.White
        Me.Ex_Whiteboard8.Caption = ""
        Me.Ex_Whiteboard8.Complete = False
        Me.Ex_Whiteboard8.FinishStyle = MELNORA_EuroPad.TileFinishStyles.None
        Me.Ex_Whiteboard8.GlazingFinish = MELNORA_EuroPad.GlazingFinishStyles.None
        Me.Ex_Whiteboard8.Imported = False
        Me.Ex_Whiteboard8.Index = 0
        Me.Ex_Whiteboard8.InterationalPowerConfiguration = MELNORA_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Whiteboard8.Level = 0
        Me.Ex_Whiteboard8.Location = New System.Drawing.Point(18, 216)
        Me.Ex_Whiteboard8.Name = "Ex_Whiteboard8"
        Me.Ex_Whiteboard8.PanelLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Whiteboard8.PartNumber = Nothing
        Me.Ex_Whiteboard8.Patterns = MELNORA_EuroPad.TilePatterns.None
        Me.Ex_Whiteboard8.Picture = Nothing
        Me.Ex_Whiteboard8.Place_Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_Whiteboard8.Placeable = MELNORA_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Whiteboard8.Placed = False
        Me.Ex_Whiteboard8.PlacedLeft = 0
        Me.Ex_Whiteboard8.PlacedLevel = 0
        Me.Ex_Whiteboard8.PlacedLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Whiteboard8.PlacedTop = 0
        Me.Ex_Whiteboard8.PowerConfiguration = MELNORA_EuroPad.PowerConfigurations.None
        Me.Ex_Whiteboard8.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Whiteboard8.StackOnLevel = 0
        Me.Ex_Whiteboard8.TabIndex = 122
        Me.Ex_Whiteboard8.Tag = "8"
        Me.Ex_Whiteboard8.TileBottom = 0
        Me.Ex_Whiteboard8.TileFrameStyle = MELNORA_EuroPad.TileFrameStyles.N
        Me.Ex_Whiteboard8.TileHeight = MELNORA_EuroPad.TileHeights.TH_76
        Me.Ex_Whiteboard8.Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_Whiteboard8.VeritcalPosition = 0
        Me.Ex_Whiteboard8.WhiteBoardOption = MELNORA_EuroPad.WhiteBoardOptions.None
        '
        'Ex_Whiteboard5
        '
        Me.Ex_Whiteboard5.ACADColor = "999"
        Me.Ex_Whiteboard5.BackColor = System.Drawing.Color.White
        Me.Ex_Whiteboard5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Whiteboard5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Whiteboard5.ButtonColor = System.Drawing.Color.White
        Me.Ex_Whiteboard5.Caption = ""
        Me.Ex_Whiteboard5.Complete = False
        Me.Ex_Whiteboard5.FinishStyle = MELNORA_EuroPad.TileFinishStyles.None
        Me.Ex_Whiteboard5.GlazingFinish = MELNORA_EuroPad.GlazingFinishStyles.None
        Me.Ex_Whiteboard5.Imported = False
        Me.Ex_Whiteboard5.Index = 0
        Me.Ex_Whiteboard5.InterationalPowerConfiguration = MELNORA_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Whiteboard5.Level = 0
        Me.Ex_Whiteboard5.Location = New System.Drawing.Point(18, 110)
        Me.Ex_Whiteboard5.Name = "Ex_Whiteboard5"
        Me.Ex_Whiteboard5.PanelLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Whiteboard5.PartNumber = Nothing
        Me.Ex_Whiteboard5.Patterns = MELNORA_EuroPad.TilePatterns.None
        Me.Ex_Whiteboard5.Picture = Nothing
        Me.Ex_Whiteboard5.Place_Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_Whiteboard5.Placeable = MELNORA_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Whiteboard5.Placed = False
        Me.Ex_Whiteboard5.PlacedLeft = 0
        Me.Ex_Whiteboard5.PlacedLevel = 0
        Me.Ex_Whiteboard5.PlacedLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Whiteboard5.PlacedTop = 0
        Me.Ex_Whiteboard5.PowerConfiguration = MELNORA_EuroPad.PowerConfigurations.None
        Me.Ex_Whiteboard5.Size = New System.Drawing.Size(115, 63)
        Me.Ex_Whiteboard5.StackOnLevel = 0
        Me.Ex_Whiteboard5.TabIndex = 121
        Me.Ex_Whiteboard5.Tag = "5"
        Me.Ex_Whiteboard5.TileBottom = 0
        Me.Ex_Whiteboard5.TileFrameStyle = MELNORA_EuroPad.TileFrameStyles.N
        Me.Ex_Whiteboard5.TileHeight = MELNORA_EuroPad.TileHeights.TH_53
        Me.Ex_Whiteboard5.Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_Whiteboard5.VeritcalPosition = 0
        Me.Ex_Whiteboard5.WhiteBoardOption = MELNORA_EuroPad.WhiteBoardOptions.None
        '
        'Ex_Whiteboard3
        '
        Me.Ex_Whiteboard3.ACADColor = "999"
        Me.Ex_Whiteboard3.BackColor = System.Drawing.Color.White
        Me.Ex_Whiteboard3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Whiteboard3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Whiteboard3.ButtonColor = System.Drawing.Color.White
        Me.Ex_Whiteboard3.Caption = ""
        Me.Ex_Whiteboard3.Complete = False
        Me.Ex_Whiteboard3.FinishStyle = MELNORA_EuroPad.TileFinishStyles.None
        Me.Ex_Whiteboard3.GlazingFinish = MELNORA_EuroPad.GlazingFinishStyles.None
        Me.Ex_Whiteboard3.Imported = False
        Me.Ex_Whiteboard3.Index = 0
        Me.Ex_Whiteboard3.InterationalPowerConfiguration = MELNORA_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Whiteboard3.Level = 0
        Me.Ex_Whiteboard3.Location = New System.Drawing.Point(149, 31)
        Me.Ex_Whiteboard3.Name = "Ex_Whiteboard3"
        Me.Ex_Whiteboard3.PanelLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Whiteboard3.PartNumber = Nothing
        Me.Ex_Whiteboard3.Patterns = MELNORA_EuroPad.TilePatterns.None
        Me.Ex_Whiteboard3.Picture = Nothing
        Me.Ex_Whiteboard3.Place_Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_Whiteboard3.Placeable = MELNORA_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Whiteboard3.Placed = False
        Me.Ex_Whiteboard3.PlacedLeft = 0
        Me.Ex_Whiteboard3.PlacedLevel = 0
        Me.Ex_Whiteboard3.PlacedLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Whiteboard3.PlacedTop = 0
        Me.Ex_Whiteboard3.PowerConfiguration = MELNORA_EuroPad.PowerConfigurations.None
        Me.Ex_Whiteboard3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Whiteboard3.StackOnLevel = 0
        Me.Ex_Whiteboard3.TabIndex = 120
        Me.Ex_Whiteboard3.Tag = "3"
        Me.Ex_Whiteboard3.TileBottom = 0
        Me.Ex_Whiteboard3.TileFrameStyle = MELNORA_EuroPad.TileFrameStyles.N
        Me.Ex_Whiteboard3.TileHeight = MELNORA_EuroPad.TileHeights.TH_38
        Me.Ex_Whiteboard3.Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_Whiteboard3.VeritcalPosition = 0
        Me.Ex_Whiteboard3.WhiteBoardOption = MELNORA_EuroPad.WhiteBoardOptions.None
        '
        'Ex_Whiteboard2
        '
        Me.Ex_Whiteboard2.ACADColor = "999"
        Me.Ex_Whiteboard2.BackColor = System.Drawing.Color.White
        Me.Ex_Whiteboard2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Whiteboard2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Whiteboard2.ButtonColor = System.Drawing.Color.White
        Me.Ex_Whiteboard2.Caption = ""
        Me.Ex_Whiteboard2.Complete = False
        Me.Ex_Whiteboard2.FinishStyle = MELNORA_EuroPad.TileFinishStyles.None
        Me.Ex_Whiteboard2.GlazingFinish = MELNORA_EuroPad.GlazingFinishStyles.None
        Me.Ex_Whiteboard2.Imported = False
        Me.Ex_Whiteboard2.Index = 0
        Me.Ex_Whiteboard2.InterationalPowerConfiguration = MELNORA_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Whiteboard2.Level = 0
        Me.Ex_Whiteboard2.Location = New System.Drawing.Point(18, 31)
        Me.Ex_Whiteboard2.Name = "Ex_Whiteboard2"
        Me.Ex_Whiteboard2.PanelLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Whiteboard2.PartNumber = Nothing
        Me.Ex_Whiteboard2.Patterns = MELNORA_EuroPad.TilePatterns.None
        Me.Ex_Whiteboard2.Picture = Nothing
        Me.Ex_Whiteboard2.Place_Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_Whiteboard2.Placeable = MELNORA_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Whiteboard2.Placed = False
        Me.Ex_Whiteboard2.PlacedLeft = 0
        Me.Ex_Whiteboard2.PlacedLevel = 0
        Me.Ex_Whiteboard2.PlacedLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Whiteboard2.PlacedTop = 0
        Me.Ex_Whiteboard2.PowerConfiguration = MELNORA_EuroPad.PowerConfigurations.None
        Me.Ex_Whiteboard2.Size = New System.Drawing.Size(115, 36)
        Me.Ex_Whiteboard2.StackOnLevel = 0
        Me.Ex_Whiteboard2.TabIndex = 119
        Me.Ex_Whiteboard2.Tag = "2"
        Me.Ex_Whiteboard2.TileBottom = 0
        Me.Ex_Whiteboard2.TileFrameStyle = MELNORA_EuroPad.TileFrameStyles.N
        Me.Ex_Whiteboard2.TileHeight = MELNORA_EuroPad.TileHeights.TH_30
        Me.Ex_Whiteboard2.Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_Whiteboard2.VeritcalPosition = 0
        Me.Ex_Whiteboard2.WhiteBoardOption = MELNORA_EuroPad.WhiteBoardOptions.None
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.BackColor = System.Drawing.Color.Transparent
        Me.Label242.Location = New System.Drawing.Point(52, 178)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(47, 13)
        Me.Label242.TabIndex = 94
        Me.Label242.Text = "53cm  H"
        '
        'Label243
        '
        Me.Label243.AutoSize = True
        Me.Label243.BackColor = System.Drawing.Color.Transparent
        Me.Label243.Location = New System.Drawing.Point(52, 69)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(47, 13)
        Me.Label243.TabIndex = 92
        Me.Label243.Text = "30cm  H"
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.BackColor = System.Drawing.Color.Transparent
        Me.Label241.Location = New System.Drawing.Point(183, 311)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(47, 13)
        Me.Label241.TabIndex = 90
        Me.Label241.Text = "91cm  H"
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.BackColor = System.Drawing.Color.Transparent
        Me.Label180.Location = New System.Drawing.Point(57, 7)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(169, 13)
        Me.Label180.TabIndex = 79
        Me.Label180.Text = "Whiteboard With Tray (MKEWNT)"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Location = New System.Drawing.Point(183, 178)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(47, 13)
        Me.Label58.TabIndex = 77
        Me.Label58.Text = "61cm  H"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Location = New System.Drawing.Point(52, 311)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(47, 13)
        Me.Label59.TabIndex = 75
        Me.Label59.Text = "76cm  H"
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.BackColor = System.Drawing.Color.Transparent
        Me.Label172.Location = New System.Drawing.Point(183, 81)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(47, 13)
        Me.Label172.TabIndex = 73
        Me.Label172.Text = "38cm  H"
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage1.Controls.Add(Me.Ex_WhiteboardNO10)
        Me.TabPage1.Controls.Add(Me.Ex_WhiteboardNO6)
        Me.TabPage1.Controls.Add(Me.Ex_WhiteboardNO8)
        Me.TabPage1.Controls.Add(Me.Ex_WhiteboardNO5)
        Me.TabPage1.Controls.Add(Me.Ex_WhiteboardNO3)
        Me.TabPage1.Controls.Add(Me.Ex_WhiteboardNO2)
        Me.TabPage1.Controls.Add(Me.Label240)
        Me.TabPage1.Controls.Add(Me.Label239)
        Me.TabPage1.Controls.Add(Me.Label238)
        Me.TabPage1.Controls.Add(Me.Label19)
        Me.TabPage1.Controls.Add(Me.Label176)
        Me.TabPage1.Controls.Add(Me.Label18)
        Me.TabPage1.Controls.Add(Me.Label60)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(285, 349)
        Me.TabPage1.TabIndex = 2
        Me.TabPage1.Text = "MKEWNN"
        Me.TabPage1.ToolTipText = "Whiteboard No Tray (MKEWNN)"
        '
        'Ex_WhiteboardNO10
        '
        Me.Ex_WhiteboardNO10.ACADColor = "999"
        Me.Ex_WhiteboardNO10.BackColor = System.Drawing.Color.White
        Me.Ex_WhiteboardNO10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_WhiteboardNO10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_WhiteboardNO10.ButtonColor = System.Drawing.Color.White
        Me.Ex_WhiteboardNO10.Caption = ""
        Me.Ex_WhiteboardNO10.Complete = False
        Me.Ex_WhiteboardNO10.FinishStyle = MELNORA_EuroPad.TileFinishStyles.None
        Me.Ex_WhiteboardNO10.GlazingFinish = MELNORA_EuroPad.GlazingFinishStyles.None
        Me.Ex_WhiteboardNO10.Imported = False
        Me.Ex_WhiteboardNO10.Index = 0
        Me.Ex_WhiteboardNO10.InterationalPowerConfiguration = MELNORA_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_WhiteboardNO10.Level = 0
        Me.Ex_WhiteboardNO10.Location = New System.Drawing.Point(149, 200)
        Me.Ex_WhiteboardNO10.Name = "Ex_WhiteboardNO10"
        Me.Ex_WhiteboardNO10.PanelLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_WhiteboardNO10.PartNumber = Nothing
        Me.Ex_WhiteboardNO10.Patterns = MELNORA_EuroPad.TilePatterns.None
        Me.Ex_WhiteboardNO10.Picture = Nothing
        Me.Ex_WhiteboardNO10.Place_Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_WhiteboardNO10.Placeable = MELNORA_EuroPad.PlacementConstants.Place_Default
        Me.Ex_WhiteboardNO10.Placed = False
        Me.Ex_WhiteboardNO10.PlacedLeft = 0
        Me.Ex_WhiteboardNO10.PlacedLevel = 0
        Me.Ex_WhiteboardNO10.PlacedLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_WhiteboardNO10.PlacedTop = 0
        Me.Ex_WhiteboardNO10.PowerConfiguration = MELNORA_EuroPad.PowerConfigurations.None
        Me.Ex_WhiteboardNO10.Size = New System.Drawing.Size(115, 108)
        Me.Ex_WhiteboardNO10.StackOnLevel = 0
        Me.Ex_WhiteboardNO10.TabIndex = 130
        Me.Ex_WhiteboardNO10.Tag = "10"
        Me.Ex_WhiteboardNO10.TileBottom = 0
        Me.Ex_WhiteboardNO10.TileFrameStyle = MELNORA_EuroPad.TileFrameStyles.N
        Me.Ex_WhiteboardNO10.TileHeight = MELNORA_EuroPad.TileHeights.TH_91
        Me.Ex_WhiteboardNO10.Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_WhiteboardNO10.VeritcalPosition = 0
        Me.Ex_WhiteboardNO10.WhiteBoardOption = MELNORA_EuroPad.WhiteBoardOptions.None
        '
        'Ex_WhiteboardNO6
        '
        Me.Ex_WhiteboardNO6.ACADColor = "999"
        Me.Ex_WhiteboardNO6.BackColor = System.Drawing.Color.White
        Me.Ex_WhiteboardNO6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_WhiteboardNO6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_WhiteboardNO6.ButtonColor = System.Drawing.Color.White
        Me.Ex_WhiteboardNO6.Caption = ""
        Me.Ex_WhiteboardNO6.Complete = False
        Me.Ex_WhiteboardNO6.FinishStyle = MELNORA_EuroPad.TileFinishStyles.None
        Me.Ex_WhiteboardNO6.GlazingFinish = MELNORA_EuroPad.GlazingFinishStyles.None
        Me.Ex_WhiteboardNO6.Imported = False
        Me.Ex_WhiteboardNO6.Index = 0
        Me.Ex_WhiteboardNO6.InterationalPowerConfiguration = MELNORA_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_WhiteboardNO6.Level = 0
        Me.Ex_WhiteboardNO6.Location = New System.Drawing.Point(149, 101)
        Me.Ex_WhiteboardNO6.Name = "Ex_WhiteboardNO6"
        Me.Ex_WhiteboardNO6.PanelLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_WhiteboardNO6.PartNumber = Nothing
        Me.Ex_WhiteboardNO6.Patterns = MELNORA_EuroPad.TilePatterns.None
        Me.Ex_WhiteboardNO6.Picture = Nothing
        Me.Ex_WhiteboardNO6.Place_Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_WhiteboardNO6.Placeable = MELNORA_EuroPad.PlacementConstants.Place_Default
        Me.Ex_WhiteboardNO6.Placed = False
        Me.Ex_WhiteboardNO6.PlacedLeft = 0
        Me.Ex_WhiteboardNO6.PlacedLevel = 0
        Me.Ex_WhiteboardNO6.PlacedLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_WhiteboardNO6.PlacedTop = 0
        Me.Ex_WhiteboardNO6.PowerConfiguration = MELNORA_EuroPad.PowerConfigurations.None
        Me.Ex_WhiteboardNO6.Size = New System.Drawing.Size(115, 72)
        Me.Ex_WhiteboardNO6.StackOnLevel = 0
        Me.Ex_WhiteboardNO6.TabIndex = 129
        Me.Ex_WhiteboardNO6.Tag = "6"
        Me.Ex_WhiteboardNO6.TileBottom = 0
        Me.Ex_WhiteboardNO6.TileFrameStyle = MELNORA_EuroPad.TileFrameStyles.N
        Me.Ex_WhiteboardNO6.TileHeight = MELNORA_EuroPad.TileHeights.TH_61
        Me.Ex_WhiteboardNO6.Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_WhiteboardNO6.VeritcalPosition = 0
        Me.Ex_WhiteboardNO6.WhiteBoardOption = MELNORA_EuroPad.WhiteBoardOptions.None
        '
        'Ex_WhiteboardNO8
        '
        Me.Ex_WhiteboardNO8.ACADColor = "999"
        Me.Ex_WhiteboardNO8.BackColor = System.Drawing.Color.White
        Me.Ex_WhiteboardNO8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_WhiteboardNO8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_WhiteboardNO8.ButtonColor = System.Drawing.Color.White
        Me.Ex_WhiteboardNO8.Caption = ""
        Me.Ex_WhiteboardNO8.Complete = False
        Me.Ex_WhiteboardNO8.FinishStyle = MELNORA_EuroPad.TileFinishStyles.None
        Me.Ex_WhiteboardNO8.GlazingFinish = MELNORA_EuroPad.GlazingFinishStyles.None
        Me.Ex_WhiteboardNO8.Imported = False
        Me.Ex_WhiteboardNO8.Index = 0
        Me.Ex_WhiteboardNO8.InterationalPowerConfiguration = MELNORA_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_WhiteboardNO8.Level = 0
        Me.Ex_WhiteboardNO8.Location = New System.Drawing.Point(18, 218)
        Me.Ex_WhiteboardNO8.Name = "Ex_WhiteboardNO8"
        Me.Ex_WhiteboardNO8.PanelLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_WhiteboardNO8.PartNumber = Nothing
        Me.Ex_WhiteboardNO8.Patterns = MELNORA_EuroPad.TilePatterns.None
        Me.Ex_WhiteboardNO8.Picture = Nothing
        Me.Ex_WhiteboardNO8.Place_Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_WhiteboardNO8.Placeable = MELNORA_EuroPad.PlacementConstants.Place_Default
        Me.Ex_WhiteboardNO8.Placed = False
        Me.Ex_WhiteboardNO8.PlacedLeft = 0
        Me.Ex_WhiteboardNO8.PlacedLevel = 0
        Me.Ex_WhiteboardNO8.PlacedLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_WhiteboardNO8.PlacedTop = 0
        Me.Ex_WhiteboardNO8.PowerConfiguration = MELNORA_EuroPad.PowerConfigurations.None
        Me.Ex_WhiteboardNO8.Size = New System.Drawing.Size(115, 90)
        Me.Ex_WhiteboardNO8.StackOnLevel = 0
        Me.Ex_WhiteboardNO8.TabIndex = 128
        Me.Ex_WhiteboardNO8.Tag = "8"
        Me.Ex_WhiteboardNO8.TileBottom = 0
        Me.Ex_WhiteboardNO8.TileFrameStyle = MELNORA_EuroPad.TileFrameStyles.N
        Me.Ex_WhiteboardNO8.TileHeight = MELNORA_EuroPad.TileHeights.TH_76
        Me.Ex_WhiteboardNO8.Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_WhiteboardNO8.VeritcalPosition = 0
        Me.Ex_WhiteboardNO8.WhiteBoardOption = MELNORA_EuroPad.WhiteBoardOptions.None
        '
        'Ex_WhiteboardNO5
        '
        Me.Ex_WhiteboardNO5.ACADColor = "999"
        Me.Ex_WhiteboardNO5.BackColor = System.Drawing.Color.White
        Me.Ex_WhiteboardNO5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_WhiteboardNO5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_WhiteboardNO5.ButtonColor = System.Drawing.Color.White
        Me.Ex_WhiteboardNO5.Caption = ""
        Me.Ex_WhiteboardNO5.Complete = False
        Me.Ex_WhiteboardNO5.FinishStyle = MELNORA_EuroPad.TileFinishStyles.None
        Me.Ex_WhiteboardNO5.GlazingFinish = MELNORA_EuroPad.GlazingFinishStyles.None
        Me.Ex_WhiteboardNO5.Imported = False
        Me.Ex_WhiteboardNO5.Index = 0
        Me.Ex_WhiteboardNO5.InterationalPowerConfiguration = MELNORA_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_WhiteboardNO5.Level = 0
        Me.Ex_WhiteboardNO5.Location = New System.Drawing.Point(18, 110)
        Me.Ex_WhiteboardNO5.Name = "Ex_WhiteboardNO5"
        Me.Ex_WhiteboardNO5.PanelLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_WhiteboardNO5.PartNumber = Nothing
        Me.Ex_WhiteboardNO5.Patterns = MELNORA_EuroPad.TilePatterns.None
        Me.Ex_WhiteboardNO5.Picture = Nothing
        Me.Ex_WhiteboardNO5.Place_Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_WhiteboardNO5.Placeable = MELNORA_EuroPad.PlacementConstants.Place_Default
        Me.Ex_WhiteboardNO5.Placed = False
        Me.Ex_WhiteboardNO5.PlacedLeft = 0
        Me.Ex_WhiteboardNO5.PlacedLevel = 0
        Me.Ex_WhiteboardNO5.PlacedLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_WhiteboardNO5.PlacedTop = 0
        Me.Ex_WhiteboardNO5.PowerConfiguration = MELNORA_EuroPad.PowerConfigurations.None
        Me.Ex_WhiteboardNO5.Size = New System.Drawing.Size(115, 63)
        Me.Ex_WhiteboardNO5.StackOnLevel = 0
        Me.Ex_WhiteboardNO5.TabIndex = 127
        Me.Ex_WhiteboardNO5.Tag = "5"
        Me.Ex_WhiteboardNO5.TileBottom = 0
        Me.Ex_WhiteboardNO5.TileFrameStyle = MELNORA_EuroPad.TileFrameStyles.N
        Me.Ex_WhiteboardNO5.TileHeight = MELNORA_EuroPad.TileHeights.TH_53
        Me.Ex_WhiteboardNO5.Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_WhiteboardNO5.VeritcalPosition = 0
        Me.Ex_WhiteboardNO5.WhiteBoardOption = MELNORA_EuroPad.WhiteBoardOptions.None
        '
        'Ex_WhiteboardNO3
        '
        Me.Ex_WhiteboardNO3.ACADColor = "999"
        Me.Ex_WhiteboardNO3.BackColor = System.Drawing.Color.White
        Me.Ex_WhiteboardNO3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_WhiteboardNO3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_WhiteboardNO3.ButtonColor = System.Drawing.Color.White
        Me.Ex_WhiteboardNO3.Caption = ""
        Me.Ex_WhiteboardNO3.Complete = False
        Me.Ex_WhiteboardNO3.FinishStyle = MELNORA_EuroPad.TileFinishStyles.None
        Me.Ex_WhiteboardNO3.GlazingFinish = MELNORA_EuroPad.GlazingFinishStyles.None
        Me.Ex_WhiteboardNO3.Imported = False
        Me.Ex_WhiteboardNO3.Index = 0
        Me.Ex_WhiteboardNO3.InterationalPowerConfiguration = MELNORA_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_WhiteboardNO3.Level = 0
        Me.Ex_WhiteboardNO3.Location = New System.Drawing.Point(149, 31)
        Me.Ex_WhiteboardNO3.Name = "Ex_WhiteboardNO3"
        Me.Ex_WhiteboardNO3.PanelLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_WhiteboardNO3.PartNumber = Nothing
        Me.Ex_WhiteboardNO3.Patterns = MELNORA_EuroPad.TilePatterns.None
        Me.Ex_WhiteboardNO3.Picture = Nothing
        Me.Ex_WhiteboardNO3.Place_Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_WhiteboardNO3.Placeable = MELNORA_EuroPad.PlacementConstants.Place_Default
        Me.Ex_WhiteboardNO3.Placed = False
        Me.Ex_WhiteboardNO3.PlacedLeft = 0
        Me.Ex_WhiteboardNO3.PlacedLevel = 0
        Me.Ex_WhiteboardNO3.PlacedLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_WhiteboardNO3.PlacedTop = 0
        Me.Ex_WhiteboardNO3.PowerConfiguration = MELNORA_EuroPad.PowerConfigurations.None
        Me.Ex_WhiteboardNO3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_WhiteboardNO3.StackOnLevel = 0
        Me.Ex_WhiteboardNO3.TabIndex = 126
        Me.Ex_WhiteboardNO3.Tag = "3"
        Me.Ex_WhiteboardNO3.TileBottom = 0
        Me.Ex_WhiteboardNO3.TileFrameStyle = MELNORA_EuroPad.TileFrameStyles.N
        Me.Ex_WhiteboardNO3.TileHeight = MELNORA_EuroPad.TileHeights.TH_38
        Me.Ex_WhiteboardNO3.Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_WhiteboardNO3.VeritcalPosition = 0
        Me.Ex_WhiteboardNO3.WhiteBoardOption = MELNORA_EuroPad.WhiteBoardOptions.None
        '
        'Ex_WhiteboardNO2
        '
        Me.Ex_WhiteboardNO2.ACADColor = "999"
        Me.Ex_WhiteboardNO2.BackColor = System.Drawing.Color.White
        Me.Ex_WhiteboardNO2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_WhiteboardNO2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_WhiteboardNO2.ButtonColor = System.Drawing.Color.White
        Me.Ex_WhiteboardNO2.Caption = ""
        Me.Ex_WhiteboardNO2.Complete = False
        Me.Ex_WhiteboardNO2.FinishStyle = MELNORA_EuroPad.TileFinishStyles.None
        Me.Ex_WhiteboardNO2.GlazingFinish = MELNORA_EuroPad.GlazingFinishStyles.None
        Me.Ex_WhiteboardNO2.Imported = False
        Me.Ex_WhiteboardNO2.Index = 0
        Me.Ex_WhiteboardNO2.InterationalPowerConfiguration = MELNORA_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_WhiteboardNO2.Level = 0
        Me.Ex_WhiteboardNO2.Location = New System.Drawing.Point(18, 31)
        Me.Ex_WhiteboardNO2.Name = "Ex_WhiteboardNO2"
        Me.Ex_WhiteboardNO2.PanelLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_WhiteboardNO2.PartNumber = Nothing
        Me.Ex_WhiteboardNO2.Patterns = MELNORA_EuroPad.TilePatterns.None
        Me.Ex_WhiteboardNO2.Picture = Nothing
        Me.Ex_WhiteboardNO2.Place_Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_WhiteboardNO2.Placeable = MELNORA_EuroPad.PlacementConstants.Place_Default
        Me.Ex_WhiteboardNO2.Placed = False
        Me.Ex_WhiteboardNO2.PlacedLeft = 0
        Me.Ex_WhiteboardNO2.PlacedLevel = 0
        Me.Ex_WhiteboardNO2.PlacedLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_WhiteboardNO2.PlacedTop = 0
        Me.Ex_WhiteboardNO2.PowerConfiguration = MELNORA_EuroPad.PowerConfigurations.None
        Me.Ex_WhiteboardNO2.Size = New System.Drawing.Size(115, 36)
        Me.Ex_WhiteboardNO2.StackOnLevel = 0
        Me.Ex_WhiteboardNO2.TabIndex = 125
        Me.Ex_WhiteboardNO2.Tag = "2"
        Me.Ex_WhiteboardNO2.TileBottom = 0
        Me.Ex_WhiteboardNO2.TileFrameStyle = MELNORA_EuroPad.TileFrameStyles.N
        Me.Ex_WhiteboardNO2.TileHeight = MELNORA_EuroPad.TileHeights.TH_30
        Me.Ex_WhiteboardNO2.Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_WhiteboardNO2.VeritcalPosition = 0
        Me.Ex_WhiteboardNO2.WhiteBoardOption = MELNORA_EuroPad.WhiteBoardOptions.None
        '
        'Label240
        '
        Me.Label240.AutoSize = True
        Me.Label240.BackColor = System.Drawing.Color.Transparent
        Me.Label240.Location = New System.Drawing.Point(183, 311)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(47, 13)
        Me.Label240.TabIndex = 88
        Me.Label240.Text = "91cm  H"
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.BackColor = System.Drawing.Color.Transparent
        Me.Label239.Location = New System.Drawing.Point(52, 178)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(47, 13)
        Me.Label239.TabIndex = 86
        Me.Label239.Text = "53cm  H"
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.BackColor = System.Drawing.Color.Transparent
        Me.Label238.Location = New System.Drawing.Point(52, 69)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(47, 13)
        Me.Label238.TabIndex = 84
        Me.Label238.Text = "30cm  H"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Location = New System.Drawing.Point(183, 81)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(47, 13)
        Me.Label19.TabIndex = 30
        Me.Label19.Text = "38cm  H"
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.BackColor = System.Drawing.Color.Transparent
        Me.Label176.Location = New System.Drawing.Point(60, 7)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(162, 13)
        Me.Label176.TabIndex = 78
        Me.Label176.Text = "Whiteboard No Tray (MKEWNN)"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Location = New System.Drawing.Point(52, 311)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(47, 13)
        Me.Label18.TabIndex = 32
        Me.Label18.Text = "76cm  H"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Location = New System.Drawing.Point(183, 178)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(47, 13)
        Me.Label60.TabIndex = 71
        Me.Label60.Text = "61cm  H"
        '
        'Tab_Page11
        '
        Me.Tab_Page11.Controls.Add(Me.TabPage24)
        Me.Tab_Page11.Controls.Add(Me.TabPage4)
        Me.Tab_Page11.Controls.Add(Me.TabPage13)
        Me.Tab_Page11.Location = New System.Drawing.Point(376, 62)
        Me.Tab_Page11.Name = "Tab_Page11"
        Me.Tab_Page11.Padding = New System.Drawing.Point(27, 3)
        Me.Tab_Page11.SelectedIndex = 0
        Me.Tab_Page11.ShowToolTips = True
        Me.Tab_Page11.Size = New System.Drawing.Size(293, 375)
        Me.Tab_Page11.TabIndex = 80
        Me.Tab_Page11.TabStop = False
        Me.Tab_Page11.Tag = "11"
        '
        'TabPage24
        '
        Me.TabPage24.AutoScrollMargin = New System.Drawing.Size(17, 0)
        Me.TabPage24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage24.Controls.Add(Me.Ex_Glazed6)
        Me.TabPage24.Controls.Add(Me.Ex_Glazed8)
        Me.TabPage24.Controls.Add(Me.Ex_Glazed5)
        Me.TabPage24.Controls.Add(Me.Ex_Glazed3)
        Me.TabPage24.Controls.Add(Me.Ex_Glazed2)
        Me.TabPage24.Controls.Add(Me.Label13)
        Me.TabPage24.Controls.Add(Me.Label12)
        Me.TabPage24.Controls.Add(Me.Label157)
        Me.TabPage24.Controls.Add(Me.Label55)
        Me.TabPage24.Controls.Add(Me.Label54)
        Me.TabPage24.Controls.Add(Me.Label53)
        Me.TabPage24.Location = New System.Drawing.Point(4, 22)
        Me.TabPage24.Name = "TabPage24"
        Me.TabPage24.Size = New System.Drawing.Size(285, 349)
        Me.TabPage24.TabIndex = 1
        Me.TabPage24.Text = "MKETS"
        Me.TabPage24.ToolTipText = "Glazed Elements (MKETS)"
        Me.TabPage24.UseVisualStyleBackColor = True
        '
        'Ex_Glazed6
        '
        Me.Ex_Glazed6.ACADColor = "999"
        Me.Ex_Glazed6.BackColor = System.Drawing.Color.White
        Me.Ex_Glazed6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Glazed6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Glazed6.ButtonColor = System.Drawing.Color.White
        Me.Ex_Glazed6.Caption = ""
        Me.Ex_Glazed6.Complete = False
        Me.Ex_Glazed6.FinishStyle = MELNORA_EuroPad.TileFinishStyles.None
        Me.Ex_Glazed6.GlazingFinish = MELNORA_EuroPad.GlazingFinishStyles.None
        Me.Ex_Glazed6.Imported = False
        Me.Ex_Glazed6.Index = 0
        Me.Ex_Glazed6.InterationalPowerConfiguration = MELNORA_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Glazed6.Level = 0
        Me.Ex_Glazed6.Location = New System.Drawing.Point(149, 119)
        Me.Ex_Glazed6.Name = "Ex_Glazed6"
        Me.Ex_Glazed6.PanelLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Glazed6.PartNumber = Nothing
        Me.Ex_Glazed6.Patterns = MELNORA_EuroPad.TilePatterns.None
        Me.Ex_Glazed6.Picture = Nothing
        Me.Ex_Glazed6.Place_Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_Glazed6.Placeable = MELNORA_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Glazed6.Placed = False
        Me.Ex_Glazed6.PlacedLeft = 0
        Me.Ex_Glazed6.PlacedLevel = 0
        Me.Ex_Glazed6.PlacedLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Glazed6.PlacedTop = 0
        Me.Ex_Glazed6.PowerConfiguration = MELNORA_EuroPad.PowerConfigurations.None
        Me.Ex_Glazed6.Size = New System.Drawing.Size(115, 72)
        Me.Ex_Glazed6.StackOnLevel = 0
        Me.Ex_Glazed6.TabIndex = 123
        Me.Ex_Glazed6.Tag = "6"
        Me.Ex_Glazed6.TileBottom = 0
        Me.Ex_Glazed6.TileFrameStyle = MELNORA_EuroPad.TileFrameStyles.N
        Me.Ex_Glazed6.TileHeight = MELNORA_EuroPad.TileHeights.TH_61
        Me.Ex_Glazed6.Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_Glazed6.VeritcalPosition = 0
        Me.Ex_Glazed6.WhiteBoardOption = MELNORA_EuroPad.WhiteBoardOptions.None
        '
        'Ex_Glazed8
        '
        Me.Ex_Glazed8.ACADColor = "999"
        Me.Ex_Glazed8.BackColor = System.Drawing.Color.White
        Me.Ex_Glazed8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Glazed8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Glazed8.ButtonColor = System.Drawing.Color.White
        Me.Ex_Glazed8.Caption = ""
        Me.Ex_Glazed8.Complete = False
        Me.Ex_Glazed8.FinishStyle = MELNORA_EuroPad.TileFinishStyles.None
        Me.Ex_Glazed8.GlazingFinish = MELNORA_EuroPad.GlazingFinishStyles.None
        Me.Ex_Glazed8.Imported = False
        Me.Ex_Glazed8.Index = 0
        Me.Ex_Glazed8.InterationalPowerConfiguration = MELNORA_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Glazed8.Level = 0
        Me.Ex_Glazed8.Location = New System.Drawing.Point(18, 216)
        Me.Ex_Glazed8.Name = "Ex_Glazed8"
        Me.Ex_Glazed8.PanelLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Glazed8.PartNumber = Nothing
        Me.Ex_Glazed8.Patterns = MELNORA_EuroPad.TilePatterns.None
        Me.Ex_Glazed8.Picture = Nothing
        Me.Ex_Glazed8.Place_Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_Glazed8.Placeable = MELNORA_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Glazed8.Placed = False
        Me.Ex_Glazed8.PlacedLeft = 0
        Me.Ex_Glazed8.PlacedLevel = 0
        Me.Ex_Glazed8.PlacedLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Glazed8.PlacedTop = 0
        Me.Ex_Glazed8.PowerConfiguration = MELNORA_EuroPad.PowerConfigurations.None
        Me.Ex_Glazed8.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Glazed8.StackOnLevel = 0
        Me.Ex_Glazed8.TabIndex = 122
        Me.Ex_Glazed8.Tag = "8"
        Me.Ex_Glazed8.TileBottom = 0
        Me.Ex_Glazed8.TileFrameStyle = MELNORA_EuroPad.TileFrameStyles.N
        Me.Ex_Glazed8.TileHeight = MELNORA_EuroPad.TileHeights.TH_76
        Me.Ex_Glazed8.Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_Glazed8.VeritcalPosition = 0
        Me.Ex_Glazed8.WhiteBoardOption = MELNORA_EuroPad.WhiteBoardOptions.None
        '
        'Ex_Glazed5
        '
        Me.Ex_Glazed5.ACADColor = "999"
        Me.Ex_Glazed5.BackColor = System.Drawing.Color.White
        Me.Ex_Glazed5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Glazed5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Glazed5.ButtonColor = System.Drawing.Color.White
        Me.Ex_Glazed5.Caption = ""
        Me.Ex_Glazed5.Complete = False
        Me.Ex_Glazed5.FinishStyle = MELNORA_EuroPad.TileFinishStyles.None
        Me.Ex_Glazed5.GlazingFinish = MELNORA_EuroPad.GlazingFinishStyles.None
        Me.Ex_Glazed5.Imported = False
        Me.Ex_Glazed5.Index = 0
        Me.Ex_Glazed5.InterationalPowerConfiguration = MELNORA_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Glazed5.Level = 0
        Me.Ex_Glazed5.Location = New System.Drawing.Point(18, 119)
        Me.Ex_Glazed5.Name = "Ex_Glazed5"
        Me.Ex_Glazed5.PanelLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Glazed5.PartNumber = Nothing
        Me.Ex_Glazed5.Patterns = MELNORA_EuroPad.TilePatterns.None
        Me.Ex_Glazed5.Picture = Nothing
        Me.Ex_Glazed5.Place_Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_Glazed5.Placeable = MELNORA_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Glazed5.Placed = False
        Me.Ex_Glazed5.PlacedLeft = 0
        Me.Ex_Glazed5.PlacedLevel = 0
        Me.Ex_Glazed5.PlacedLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Glazed5.PlacedTop = 0
        Me.Ex_Glazed5.PowerConfiguration = MELNORA_EuroPad.PowerConfigurations.None
        Me.Ex_Glazed5.Size = New System.Drawing.Size(115, 63)
        Me.Ex_Glazed5.StackOnLevel = 0
        Me.Ex_Glazed5.TabIndex = 121
        Me.Ex_Glazed5.Tag = "5"
        Me.Ex_Glazed5.TileBottom = 0
        Me.Ex_Glazed5.TileFrameStyle = MELNORA_EuroPad.TileFrameStyles.N
        Me.Ex_Glazed5.TileHeight = MELNORA_EuroPad.TileHeights.TH_53
        Me.Ex_Glazed5.Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_Glazed5.VeritcalPosition = 0
        Me.Ex_Glazed5.WhiteBoardOption = MELNORA_EuroPad.WhiteBoardOptions.None
        '
        'Ex_Glazed3
        '
        Me.Ex_Glazed3.ACADColor = "999"
        Me.Ex_Glazed3.BackColor = System.Drawing.Color.White
        Me.Ex_Glazed3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Glazed3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Glazed3.ButtonColor = System.Drawing.Color.White
        Me.Ex_Glazed3.Caption = ""
        Me.Ex_Glazed3.Complete = False
        Me.Ex_Glazed3.FinishStyle = MELNORA_EuroPad.TileFinishStyles.None
        Me.Ex_Glazed3.GlazingFinish = MELNORA_EuroPad.GlazingFinishStyles.None
        Me.Ex_Glazed3.Imported = False
        Me.Ex_Glazed3.Index = 0
        Me.Ex_Glazed3.InterationalPowerConfiguration = MELNORA_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Glazed3.Level = 0
        Me.Ex_Glazed3.Location = New System.Drawing.Point(149, 50)
        Me.Ex_Glazed3.Name = "Ex_Glazed3"
        Me.Ex_Glazed3.PanelLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Glazed3.PartNumber = Nothing
        Me.Ex_Glazed3.Patterns = MELNORA_EuroPad.TilePatterns.None
        Me.Ex_Glazed3.Picture = Nothing
        Me.Ex_Glazed3.Place_Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_Glazed3.Placeable = MELNORA_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Glazed3.Placed = False
        Me.Ex_Glazed3.PlacedLeft = 0
        Me.Ex_Glazed3.PlacedLevel = 0
        Me.Ex_Glazed3.PlacedLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Glazed3.PlacedTop = 0
        Me.Ex_Glazed3.PowerConfiguration = MELNORA_EuroPad.PowerConfigurations.None
        Me.Ex_Glazed3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Glazed3.StackOnLevel = 0
        Me.Ex_Glazed3.TabIndex = 120
        Me.Ex_Glazed3.Tag = "3"
        Me.Ex_Glazed3.TileBottom = 0
        Me.Ex_Glazed3.TileFrameStyle = MELNORA_EuroPad.TileFrameStyles.N
        Me.Ex_Glazed3.TileHeight = MELNORA_EuroPad.TileHeights.TH_38
        Me.Ex_Glazed3.Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_Glazed3.VeritcalPosition = 0
        Me.Ex_Glazed3.WhiteBoardOption = MELNORA_EuroPad.WhiteBoardOptions.None
        '
        'Ex_Glazed2
        '
        Me.Ex_Glazed2.ACADColor = "999"
        Me.Ex_Glazed2.BackColor = System.Drawing.Color.White
        Me.Ex_Glazed2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Glazed2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Glazed2.ButtonColor = System.Drawing.Color.White
        Me.Ex_Glazed2.Caption = ""
        Me.Ex_Glazed2.Complete = False
        Me.Ex_Glazed2.FinishStyle = MELNORA_EuroPad.TileFinishStyles.None
        Me.Ex_Glazed2.GlazingFinish = MELNORA_EuroPad.GlazingFinishStyles.None
        Me.Ex_Glazed2.Imported = False
        Me.Ex_Glazed2.Index = 0
        Me.Ex_Glazed2.InterationalPowerConfiguration = MELNORA_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Glazed2.Level = 0
        Me.Ex_Glazed2.Location = New System.Drawing.Point(18, 50)
        Me.Ex_Glazed2.Name = "Ex_Glazed2"
        Me.Ex_Glazed2.PanelLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Glazed2.PartNumber = Nothing
        Me.Ex_Glazed2.Patterns = MELNORA_EuroPad.TilePatterns.None
        Me.Ex_Glazed2.Picture = Nothing
        Me.Ex_Glazed2.Place_Type = MELNORA_EuroPad.TileTypes.None_PT
        Me.Ex_Glazed2.Placeable = MELNORA_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Glazed2.Placed = False
        Me.Ex_Glazed2.PlacedLeft = 0
        Me.Ex_Glazed2.PlacedLevel = 0
        Me.Ex_Glazed2.PlacedLocation = MELNORA_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Glazed2.PlacedTop = 0
        Me.Ex_Glazed2.PowerConfiguration = MELNORA_EuroPad.PowerConfigurations.None
        Me.Ex_Glazed2.Size = New System.Drawing.Size(115, 36)
        Me.Ex_Glazed2.StackOnLevel = 0
        Me.Ex_Glazed2.TabIndex = 119
        Me.Ex_Glazed2.Tag = "2"
        Me.Ex_Glazed2.TileBottom = 0
        Me.Ex_Glazed2.TileFrameStyle = MELNORA_EuroPad.TileFrameStyles.N
        Me.Ex_Glazed2.TileHeight = MELNORA_EuroPad.TileHeights.TH_30
    End Sub

End Class
