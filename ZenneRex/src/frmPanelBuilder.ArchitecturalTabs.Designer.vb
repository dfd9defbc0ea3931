Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'Ex_Architectural6
        '
        Me.Ex_Architectural6.Location = New System.Drawing.Point(149, 119)
        Me.Ex_Architectural6.Name = "Ex_Architectural6"
        Me.Ex_Architectural6.PanelLocation = ZenneRex.TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Architectural6.PartNumber = Nothing
        Me.Ex_Architectural6.Patterns = ZenneRex.TLE_EuroPad.TilePatterns.None
        Me.Ex_Architectural6.Picture = Nothing
        Me.Ex_Architectural6.Place_Type = ZenneRex.TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Architectural6.Placeable = ZenneRex.TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Architectural6.Placed = False
        Me.Ex_Architectural6.PlacedLeft = 0
        Me.Ex_Architectural6.PlacedLevel = 0
        Me.Ex_Architectural6.PlacedLocation = ZenneRex.TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Architectural6.PlacedTop = 0
        Me.Ex_Architectural6.PowerConfiguration = ZenneRex.TLE_EuroPad.PowerConfigurations.None
        Me.Ex_Architectural6.Size = New System.Drawing.Size(115, 72)
        Me.Ex_Architectural6.StackOnLevel = 0
        Me.Ex_Architectural6.TabIndex = 110
        Me.Ex_Architectural6.Tag = "6"
        Me.Ex_Architectural6.TileBottom = 0
        Me.Ex_Architectural6.TileFrameStyle = ZenneRex.TLE_EuroPad.TileFrameStyles.N
        Me.Ex_Architectural6.TileHeight = ZenneRex.TLE_EuroPad.TileHeights.TH_61
        Me.Ex_Architectural6.Type = ZenneRex.TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Architectural6.VeritcalPosition = 0
        Me.Ex_Architectural6.WhiteBoardOption = ZenneRex.TLE_EuroPad.WhiteBoardOptions.None
        '
        'Ex_Architectural5
        '
        Me.Ex_Architectural5.ACADColor = "999"
        Me.Ex_Architectural5.BackColor = System.Drawing.Color.White
        Me.Ex_Architectural5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Architectural5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural5.ButtonColor = System.Drawing.Color.White
        Me.Ex_Architectural5.Caption = ""
        Me.Ex_Architectural5.Complete = False
        Me.Ex_Architectural5.FinishStyle = ZenneRex.TLE_EuroPad.TileFinishStyles.None
        Me.Ex_Architectural5.GlazingFinish = ZenneRex.TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_Architectural5.Imported = False
        Me.Ex_Architectural5.Index = 0
        Me.Ex_Architectural5.InterationalPowerConfiguration = ZenneRex.TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Architectural5.Level = 0
        Me.Ex_Architectural5.Location = New System.Drawing.Point(149, 31)
        Me.Ex_Architectural5.Name = "Ex_Architectural5"
        Me.Ex_Architectural5.PanelLocation = ZenneRex.TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Architectural5.PartNumber = Nothing
        Me.Ex_Architectural5.Patterns = ZenneRex.TLE_EuroPad.TilePatterns.None
        Me.Ex_Architectural5.Picture = Nothing
        Me.Ex_Architectural5.Place_Type = ZenneRex.TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Architectural5.Placeable = ZenneRex.TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Architectural5.Placed = False
        Me.Ex_Architectural5.PlacedLeft = 0
        Me.Ex_Architectural5.PlacedLevel = 0
        Me.Ex_Architectural5.PlacedLocation = ZenneRex.TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Architectural5.PlacedTop = 0
        Me.Ex_Architectural5.PowerConfiguration = ZenneRex.TLE_EuroPad.PowerConfigurations.None
        Me.Ex_Architectural5.Size = New System.Drawing.Size(115, 63)
        Me.Ex_Architectural5.StackOnLevel = 0
        Me.Ex_Architectural5.TabIndex = 109
        Me.Ex_Architectural5.Tag = "5"
        Me.Ex_Architectural5.TileBottom = 0
        Me.Ex_Architectural5.TileFrameStyle = ZenneRex.TLE_EuroPad.TileFrameStyles.N
        Me.Ex_Architectural5.TileHeight = ZenneRex.TLE_EuroPad.TileHeights.TH_53
        Me.Ex_Architectural5.Type = ZenneRex.TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Architectural5.VeritcalPosition = 0
        Me.Ex_Architectural5.WhiteBoardOption = ZenneRex.TLE_EuroPad.WhiteBoardOptions.None
        '
        'Ex_Architectural2
        '
        Me.Ex_Architectural2.ACADColor = "999"
        Me.Ex_Architectural2.BackColor = System.Drawing.Color.White
        Me.Ex_Architectural2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Architectural2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural2.ButtonColor = System.Drawing.Color.White
        Me.Ex_Architectural2.Caption = ""
        Me.Ex_Architectural2.Complete = False
        Me.Ex_Architectural2.FinishStyle = ZenneRex.TLE_EuroPad.TileFinishStyles.None
        Me.Ex_Architectural2.GlazingFinish = ZenneRex.TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_Architectural2.Imported = False
        Me.Ex_Architectural2.Index = 0
        Me.Ex_Architectural2.InterationalPowerConfiguration = ZenneRex.TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Architectural2.Level = 0
        Me.Ex_Architectural2.Location = New System.Drawing.Point(18, 172)
        Me.Ex_Architectural2.Name = "Ex_Architectural2"
        Me.Ex_Architectural2.PanelLocation = ZenneRex.TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Architectural2.PartNumber = Nothing
        Me.Ex_Architectural2.Patterns = ZenneRex.TLE_EuroPad.TilePatterns.None
        Me.Ex_Architectural2.Picture = Nothing
        Me.Ex_Architectural2.Place_Type = ZenneRex.TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Architectural2.Placeable = ZenneRex.TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Architectural2.Placed = False
        Me.Ex_Architectural2.PlacedLeft = 0
        Me.Ex_Architectural2.PlacedLevel = 0
        Me.Ex_Architectural2.PlacedLocation = ZenneRex.TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Architectural2.PlacedTop = 0
        Me.Ex_Architectural2.PowerConfiguration = ZenneRex.TLE_EuroPad.PowerConfigurations.None
        Me.Ex_Architectural2.Size = New System.Drawing.Size(115, 36)
        Me.Ex_Architectural2.StackOnLevel = 0
        Me.Ex_Architectural2.TabIndex = 108
        Me.Ex_Architectural2.Tag = "2"
        Me.Ex_Architectural2.TileBottom = 0
        Me.Ex_Architectural2.TileFrameStyle = ZenneRex.TLE_EuroPad.TileFrameStyles.N
        Me.Ex_Architectural2.TileHeight = ZenneRex.TLE_EuroPad.TileHeights.TH_30
        Me.Ex_Architectural2.Type = ZenneRex.TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Architectural2.VeritcalPosition = 0
        Me.Ex_Architectural2.WhiteBoardOption = ZenneRex.TLE_EuroPad.WhiteBoardOptions.None
        '
        'Ex_Architectural3
        '
        Me.Ex_Architectural3.ACADColor = "999"
        Me.Ex_Architectural3.BackColor = System.Drawing.Color.White
        Me.Ex_Architectural3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Architectural3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural3.ButtonColor = System.Drawing.Color.White
        Me.Ex_Architectural3.Caption = ""
        Me.Ex_Architectural3.Complete = False
        Me.Ex_Architectural3.FinishStyle = ZenneRex.TLE_EuroPad.TileFinishStyles.None
        Me.Ex_Architectural3.GlazingFinish = ZenneRex.TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_Architectural3.Imported = False
        Me.Ex_Architectural3.Index = 0
        Me.Ex_Architectural3.InterationalPowerConfiguration = ZenneRex.TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Architectural3.Level = 0
        Me.Ex_Architectural3.Location = New System.Drawing.Point(18, 259)
        Me.Ex_Architectural3.Name = "Ex_Architectural3"
        Me.Ex_Architectural3.PanelLocation = ZenneRex.TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Architectural3.PartNumber = Nothing
        Me.Ex_Architectural3.Patterns = ZenneRex.TLE_EuroPad.TilePatterns.None
        Me.Ex_Architectural3.Picture = Nothing
        Me.Ex_Architectural3.Place_Type = ZenneRex.TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Architectural3.Placeable = ZenneRex.TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Architectural3.Placed = False
        Me.Ex_Architectural3.PlacedLeft = 0
        Me.Ex_Architectural3.PlacedLevel = 0
        Me.Ex_Architectural3.PlacedLocation = ZenneRex.TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Architectural3.PlacedTop = 0
        Me.Ex_Architectural3.PowerConfiguration = ZenneRex.TLE_EuroPad.PowerConfigurations.None
        Me.Ex_Architectural3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Architectural3.StackOnLevel = 0
        Me.Ex_Architectural3.TabIndex = 107
        Me.Ex_Architectural3.Tag = "3"
        Me.Ex_Architectural3.TileBottom = 0
        Me.Ex_Architectural3.TileFrameStyle = ZenneRex.TLE_EuroPad.TileFrameStyles.N
        Me.Ex_Architectural3.TileHeight = ZenneRex.TLE_EuroPad.TileHeights.TH_38
        Me.Ex_Architectural3.Type = ZenneRex.TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Architectural3.VeritcalPosition = 0
        Me.Ex_Architectural3.WhiteBoardOption = ZenneRex.TLE_EuroPad.WhiteBoardOptions.None
        '
        'Ex_Architectural1
        '
        Me.Ex_Architectural1.ACADColor = "999"
        Me.Ex_Architectural1.BackColor = System.Drawing.Color.White
        Me.Ex_Architectural1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Architectural1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural1.ButtonColor = System.Drawing.Color.White
        Me.Ex_Architectural1.Caption = ""
        Me.Ex_Architectural1.Complete = False
        Me.Ex_Architectural1.FinishStyle = ZenneRex.TLE_EuroPad.TileFinishStyles.None
        Me.Ex_Architectural1.GlazingFinish = ZenneRex.TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_Architectural1.Imported = False
        Me.Ex_Architectural1.Index = 0
        Me.Ex_Architectural1.InterationalPowerConfiguration = ZenneRex.TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Architectural1.Level = 0
        Me.Ex_Architectural1.Location = New System.Drawing.Point(18, 96)
        Me.Ex_Architectural1.Name = "Ex_Architectural1"
        Me.Ex_Architectural1.PanelLocation = ZenneRex.TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Architectural1.PartNumber = Nothing
        Me.Ex_Architectural1.Patterns = ZenneRex.TLE_EuroPad.TilePatterns.None
        Me.Ex_Architectural1.Picture = Nothing
        Me.Ex_Architectural1.Place_Type = ZenneRex.TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Architectural1.Placeable = ZenneRex.TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Architectural1.Placed = False
        Me.Ex_Architectural1.PlacedLeft = 0
        Me.Ex_Architectural1.PlacedLevel = 0
        Me.Ex_Architectural1.PlacedLocation = ZenneRex.TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Architectural1.PlacedTop = 0
        Me.Ex_Architectural1.PowerConfiguration = ZenneRex.TLE_EuroPad.PowerConfigurations.None
        Me.Ex_Architectural1.Size = New System.Drawing.Size(115, 28)
        Me.Ex_Architectural1.StackOnLevel = 0
        Me.Ex_Architectural1.TabIndex = 106
        Me.Ex_Architectural1.Tag = "1"
        Me.Ex_Architectural1.TileBottom = 0
        Me.Ex_Architectural1.TileFrameStyle = ZenneRex.TLE_EuroPad.TileFrameStyles.N
        Me.Ex_Architectural1.TileHeight = ZenneRex.TLE_EuroPad.TileHeights.TH_23
        Me.Ex_Architectural1.Type = ZenneRex.TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Architectural1.VeritcalPosition = 0
        Me.Ex_Architectural1.WhiteBoardOption = ZenneRex.TLE_EuroPad.WhiteBoardOptions.None
        '
        'Ex_Architectural0
        '
        Me.Ex_Architectural0.ACADColor = "999"
        Me.Ex_Architectural0.BackColor = System.Drawing.Color.White
        Me.Ex_Architectural0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Architectural0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural0.ButtonColor = System.Drawing.Color.White
        Me.Ex_Architectural0.Caption = ""
        Me.Ex_Architectural0.Complete = False
        Me.Ex_Architectural0.FinishStyle = ZenneRex.TLE_EuroPad.TileFinishStyles.None
        Me.Ex_Architectural0.GlazingFinish = ZenneRex.TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_Architectural0.Imported = False
        Me.Ex_Architectural0.Index = 0
        Me.Ex_Architectural0.InterationalPowerConfiguration = ZenneRex.TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Architectural0.Level = 0
        Me.Ex_Architectural0.Location = New System.Drawing.Point(18, 31)
        Me.Ex_Architectural0.Name = "Ex_Architectural0"
        Me.Ex_Architectural0.PanelLocation = ZenneRex.TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Architectural0.PartNumber = Nothing
        Me.Ex_Architectural0.Patterns = ZenneRex.TLE_EuroPad.TilePatterns.None
        Me.Ex_Architectural0.Picture = Nothing
        Me.Ex_Architectural0.Place_Type = ZenneRex.TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Architectural0.Placeable = ZenneRex.TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Architectural0.Placed = False
        Me.Ex_Architectural0.PlacedLeft = 0
        Me.Ex_Architectural0.PlacedLevel = 0
        Me.Ex_Architectural0.PlacedLocation = ZenneRex.TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Architectural0.PlacedTop = 0
        Me.Ex_Architectural0.PowerConfiguration = ZenneRex.TLE_EuroPad.PowerConfigurations.None
        Me.Ex_Architectural0.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Architectural0.StackOnLevel = 0
        Me.Ex_Architectural0.TabIndex = 105
        Me.Ex_Architectural0.Tag = "0"
        Me.Ex_Architectural0.TileBottom = 0
        Me.Ex_Architectural0.TileFrameStyle = ZenneRex.TLE_EuroPad.TileFrameStyles.N
        Me.Ex_Architectural0.TileHeight = ZenneRex.TLE_EuroPad.TileHeights.TH_15
        Me.Ex_Architectural0.Type = ZenneRex.TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Architectural0.VeritcalPosition = 0
        Me.Ex_Architectural0.WhiteBoardOption = ZenneRex.TLE_EuroPad.WhiteBoardOptions.None
        '
        'Label245
        '
        Me.Label245.AutoSize = True
        Me.Label245.BackColor = System.Drawing.Color.Transparent
        Me.Label245.Location = New System.Drawing.Point(52, 214)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(47, 13)
        Me.Label245.TabIndex = 95
        Me.Label245.Text = "30cm  H"
        '
        'Label246
        '
        Me.Label246.AutoSize = True
        Me.Label246.BackColor = System.Drawing.Color.Transparent
        Me.Label246.Location = New System.Drawing.Point(50, 129)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(50, 13)
        Me.Label246.TabIndex = 93
        Me.Label246.Text = "23cm  H "
        Me.Label246.Visible = False
        '
        'Label244
        '
        Me.Label244.AutoSize = True
        Me.Label244.BackColor = System.Drawing.Color.Transparent
        Me.Label244.Location = New System.Drawing.Point(183, 95)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(47, 13)
        Me.Label244.TabIndex = 91
        Me.Label244.Text = "53cm  H"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Location = New System.Drawing.Point(65, 7)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(152, 13)
        Me.Label76.TabIndex = 89
        Me.Label76.Text = "Architectural Elements (MKER)"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Location = New System.Drawing.Point(314, 142)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(47, 13)
        Me.Label77.TabIndex = 88
        Me.Label77.Text = "91cm  H"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Location = New System.Drawing.Point(311, 311)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(53, 13)
        Me.Label78.TabIndex = 86
        Me.Label78.Text = "114cm  H"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Location = New System.Drawing.Point(183, 311)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(47, 13)
        Me.Label79.TabIndex = 84
        Me.Label79.Text = "76cm  H"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Location = New System.Drawing.Point(183, 192)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(47, 13)
        Me.Label80.TabIndex = 82
        Me.Label80.Text = "61cm  H"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Location = New System.Drawing.Point(52, 311)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(47, 13)
        Me.Label81.TabIndex = 80
        Me.Label81.Text = "38cm  H"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.Location = New System.Drawing.Point(50, 52)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(50, 13)
        Me.Label82.TabIndex = 78
        Me.Label82.Text = "15cm  H "
        '
        'TabPage26
        '
        Me.TabPage26.AutoScroll = True
        Me.TabPage26.AutoScrollMargin = New System.Drawing.Size(13, 0)
        Me.TabPage26.BackColor = System.Drawing.Color.White
        Me.TabPage26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage26.Controls.Add(Me.Ex_Architectural_corridor12)
        Me.TabPage26.Controls.Add(Me.Ex_Architectural_corridor10)
        Me.TabPage26.Controls.Add(Me.Ex_Architectural_corridor8)
        Me.TabPage26.Controls.Add(Me.Ex_Architectural_corridor6)
        Me.TabPage26.Controls.Add(Me.Ex_Architectural_corridor5)
        Me.TabPage26.Controls.Add(Me.Ex_Architectural_corridor2)
        Me.TabPage26.Controls.Add(Me.Ex_Architectural_corridor3)
        Me.TabPage26.Controls.Add(Me.Ex_Architectural_corridor1)
        Me.TabPage26.Controls.Add(Me.Ex_Architectural_corridor0)
        Me.TabPage26.Controls.Add(Me.Label247)
        Me.TabPage26.Controls.Add(Me.Label248)
        Me.TabPage26.Controls.Add(Me.Label249)
        Me.TabPage26.Controls.Add(Me.Label83)
        Me.TabPage26.Controls.Add(Me.Label84)
        Me.TabPage26.Controls.Add(Me.Label85)
        Me.TabPage26.Controls.Add(Me.Label86)
        Me.TabPage26.Controls.Add(Me.Label87)
        Me.TabPage26.Controls.Add(Me.Label88)
        Me.TabPage26.Controls.Add(Me.Label89)
        Me.TabPage26.Controls.Add(Me.Label126)
        Me.TabPage26.Controls.Add(Me.Label125)
        Me.TabPage26.Controls.Add(Me.PictureBox3)
        Me.TabPage26.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabPage26.Location = New System.Drawing.Point(4, 22)
        Me.TabPage26.Name = "TabPage26"
        Me.TabPage26.Size = New System.Drawing.Size(285, 349)
        Me.TabPage26.TabIndex = 1
        Me.TabPage26.Text = "MKERC"
        Me.TabPage26.ToolTipText = "Architectural Elements - Corridor Width (MKERC)"
        '
        'Ex_Architectural_corridor12
        '
        Me.Ex_Architectural_corridor12.ACADColor = "999"
        Me.Ex_Architectural_corridor12.BackColor = System.Drawing.Color.White
        Me.Ex_Architectural_corridor12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Architectural_corridor12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural_corridor12.ButtonColor = System.Drawing.Color.White
        Me.Ex_Architectural_corridor12.Caption = ""
        Me.Ex_Architectural_corridor12.Complete = False
        Me.Ex_Architectural_corridor12.FinishStyle = ZenneRex.TLE_EuroPad.TileFinishStyles.None
        Me.Ex_Architectural_corridor12.GlazingFinish = ZenneRex.TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_Architectural_corridor12.Imported = False
        Me.Ex_Architectural_corridor12.Index = 0
        Me.Ex_Architectural_corridor12.InterationalPowerConfiguration = ZenneRex.TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Architectural_corridor12.Level = 0
        Me.Ex_Architectural_corridor12.Location = New System.Drawing.Point(280, 169)
        Me.Ex_Architectural_corridor12.Name = "Ex_Architectural_corridor12"
        Me.Ex_Architectural_corridor12.PanelLocation = ZenneRex.TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Architectural_corridor12.PartNumber = Nothing
        Me.Ex_Architectural_corridor12.Patterns = ZenneRex.TLE_EuroPad.TilePatterns.None
        Me.Ex_Architectural_corridor12.Picture = Nothing
        Me.Ex_Architectural_corridor12.Place_Type = ZenneRex.TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Architectural_corridor12.Placeable = ZenneRex.TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Architectural_corridor12.Placed = False
        Me.Ex_Architectural_corridor12.PlacedLeft = 0
        Me.Ex_Architectural_corridor12.PlacedLevel = 0
        Me.Ex_Architectural_corridor12.PlacedLocation = ZenneRex.TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Architectural_corridor12.PlacedTop = 0
        Me.Ex_Architectural_corridor12.PowerConfiguration = ZenneRex.TLE_EuroPad.PowerConfigurations.None
        Me.Ex_Architectural_corridor12.Size = New System.Drawing.Size(115, 135)
        Me.Ex_Architectural_corridor12.StackOnLevel = 0
        Me.Ex_Architectural_corridor12.TabIndex = 122
        Me.Ex_Architectural_corridor12.Tag = "12"
        Me.Ex_Architectural_corridor12.TileBottom = 0
        Me.Ex_Architectural_corridor12.TileFrameStyle = ZenneRex.TLE_EuroPad.TileFrameStyles.N
        Me.Ex_Architectural_corridor12.TileHeight = ZenneRex.TLE_EuroPad.TileHeights.TH_114
        Me.Ex_Architectural_corridor12.Type = ZenneRex.TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Architectural_corridor12.VeritcalPosition = 0
        Me.Ex_Architectural_corridor12.WhiteBoardOption = ZenneRex.TLE_EuroPad.WhiteBoardOptions.None
        '
        'Ex_Architectural_corridor10
        '
        Me.Ex_Architectural_corridor10.ACADColor = "999"
        Me.Ex_Architectural_corridor10.BackColor = System.Drawing.Color.White
        Me.Ex_Architectural_corridor10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Architectural_corridor10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural_corridor10.ButtonColor = System.Drawing.Color.White
        Me.Ex_Architectural_corridor10.Caption = ""
        Me.Ex_Architectural_corridor10.Complete = False
        Me.Ex_Architectural_corridor10.FinishStyle = ZenneRex.TLE_EuroPad.TileFinishStyles.None
        Me.Ex_Architectural_corridor10.GlazingFinish = ZenneRex.TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_Architectural_corridor10.Imported = False
        Me.Ex_Architectural_corridor10.Index = 0
        Me.Ex_Architectural_corridor10.InterationalPowerConfiguration = ZenneRex.TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Architectural_corridor10.Level = 0
        Me.Ex_Architectural_corridor10.Location = New System.Drawing.Point(280, 31)
        Me.Ex_Architectural_corridor10.Name = "Ex_Architectural_corridor10"
        Me.Ex_Architectural_corridor10.PanelLocation = ZenneRex.TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Architectural_corridor10.PartNumber = Nothing
        Me.Ex_Architectural_corridor10.Patterns = ZenneRex.TLE_EuroPad.TilePatterns.None
        Me.Ex_Architectural_corridor10.Picture = Nothing
        Me.Ex_Architectural_corridor10.Place_Type = ZenneRex.TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Architectural_corridor10.Placeable = ZenneRex.TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Architectural_corridor10.Placed = False
        Me.Ex_Architectural_corridor10.PlacedLeft = 0
        Me.Ex_Architectural_corridor10.PlacedLevel = 0
        Me.Ex_Architectural_corridor10.PlacedLocation = ZenneRex.TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Architectural_corridor10.PlacedTop = 0
        Me.Ex_Architectural_corridor10.PowerConfiguration = ZenneRex.TLE_EuroPad.PowerConfigurations.None
        Me.Ex_Architectural_corridor10.Size = New System.Drawing.Size(115, 108)
        Me.Ex_Architectural_corridor10.StackOnLevel = 0
        Me.Ex_Architectural_corridor10.TabIndex = 121
        Me.Ex_Architectural_corridor10.Tag = "10"
        Me.Ex_Architectural_corridor10.TileBottom = 0
        Me.Ex_Architectural_corridor10.TileFrameStyle = ZenneRex.TLE_EuroPad.TileFrameStyles.N
        Me.Ex_Architectural_corridor10.TileHeight = ZenneRex.TLE_EuroPad.TileHeights.TH_91
        Me.Ex_Architectural_corridor10.Type = ZenneRex.TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Architectural_corridor10.VeritcalPosition = 0
        Me.Ex_Architectural_corridor10.WhiteBoardOption = ZenneRex.TLE_EuroPad.WhiteBoardOptions.None
        '
        'Ex_Architectural_corridor8
        '
        Me.Ex_Architectural_corridor8.ACADColor = "999"
        Me.Ex_Architectural_corridor8.BackColor = System.Drawing.Color.White
        Me.Ex_Architectural_corridor8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Architectural_corridor8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural_corridor8.ButtonColor = System.Drawing.Color.White
        Me.Ex_Architectural_corridor8.Caption = ""
        Me.Ex_Architectural_corridor8.Complete = False
        Me.Ex_Architectural_corridor8.FinishStyle = ZenneRex.TLE_EuroPad.TileFinishStyles.None
        Me.Ex_Architectural_corridor8.GlazingFinish = ZenneRex.TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_Architectural_corridor8.Imported = False
        Me.Ex_Architectural_corridor8.Index = 0
        Me.Ex_Architectural_corridor8.InterationalPowerConfiguration = ZenneRex.TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Architectural_corridor8.Level = 0
        Me.Ex_Architectural_corridor8.Location = New System.Drawing.Point(149, 214)
        Me.Ex_Architectural_corridor8.Name = "Ex_Architectural_corridor8"
        Me.Ex_Architectural_corridor8.PanelLocation = ZenneRex.TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Architectural_corridor8.PartNumber = Nothing
        Me.Ex_Architectural_corridor8.Patterns = ZenneRex.TLE_EuroPad.TilePatterns.None
        Me.Ex_Architectural_corridor8.Picture = Nothing
        Me.Ex_Architectural_corridor8.Place_Type = ZenneRex.TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Architectural_corridor8.Placeable = ZenneRex.TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Architectural_corridor8.Placed = False
        Me.Ex_Architectural_corridor8.PlacedLeft = 0
        Me.Ex_Architectural_corridor8.PlacedLevel = 0
        Me.Ex_Architectural_corridor8.PlacedLocation = ZenneRex.TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Architectural_corridor8.PlacedTop = 0
        Me.Ex_Architectural_corridor8.PowerConfiguration = ZenneRex.TLE_EuroPad.PowerConfigurations.None
        Me.Ex_Architectural_corridor8.Size = New System.Drawing.Size(115, 90)
        Me.Ex_Architectural_corridor8.StackOnLevel = 0
        Me.Ex_Architectural_corridor8.TabIndex = 120
        Me.Ex_Architectural_corridor8.Tag = "8"
        Me.Ex_Architectural_corridor8.TileBottom = 0
        Me.Ex_Architectural_corridor8.TileFrameStyle = ZenneRex.TLE_EuroPad.TileFrameStyles.N
        Me.Ex_Architectural_corridor8.TileHeight = ZenneRex.TLE_EuroPad.TileHeights.TH_76
        Me.Ex_Architectural_corridor8.Type = ZenneRex.TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Architectural_corridor8.VeritcalPosition = 0
        Me.Ex_Architectural_corridor8.WhiteBoardOption = ZenneRex.TLE_EuroPad.WhiteBoardOptions.None
        '
        'Ex_Architectural_corridor6
        '
        Me.Ex_Architectural_corridor6.ACADColor = "999"
        Me.Ex_Architectural_corridor6.BackColor = System.Drawing.Color.White
        Me.Ex_Architectural_corridor6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Architectural_corridor6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural_corridor6.ButtonColor = System.Drawing.Color.White
        Me.Ex_Architectural_corridor6.Caption = ""
        Me.Ex_Architectural_corridor6.Complete = False
        Me.Ex_Architectural_corridor6.FinishStyle = ZenneRex.TLE_EuroPad.TileFinishStyles.None
        Me.Ex_Architectural_corridor6.GlazingFinish = ZenneRex.TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_Architectural_corridor6.Imported = False
        Me.Ex_Architectural_corridor6.Index = 0
        Me.Ex_Architectural_corridor6.InterationalPowerConfiguration = ZenneRex.TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Architectural_corridor6.Level = 0
        Me.Ex_Architectural_corridor6.Location = New System.Drawing.Point(149, 119)
        Me.Ex_Architectural_corridor6.Name = "Ex_Architectural_corridor6"
        Me.Ex_Architectural_corridor6.PanelLocation = ZenneRex.TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Architectural_corridor6.PartNumber = Nothing
        Me.Ex_Architectural_corridor6.Patterns = ZenneRex.TLE_EuroPad.TilePatterns.None
        Me.Ex_Architectural_corridor6.Picture = Nothing
        Me.Ex_Architectural_corridor6.Place_Type = ZenneRex.TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Architectural_corridor6.Placeable = ZenneRex.TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Architectural_corridor6.Placed = False
        Me.Ex_Architectural_corridor6.PlacedLeft = 0
        Me.Ex_Architectural_corridor6.PlacedLevel = 0
        Me.Ex_Architectural_corridor6.PlacedLocation = ZenneRex.TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Architectural_corridor6.PlacedTop = 0
        Me.Ex_Architectural_corridor6.PowerConfiguration = ZenneRex.TLE_EuroPad.PowerConfigurations.None
        Me.Ex_Architectural_corridor6.Size = New System.Drawing.Size(115, 72)
        Me.Ex_Architectural_corridor6.StackOnLevel = 0
        Me.Ex_Architectural_corridor6.TabIndex = 119
        Me.Ex_Architectural_corridor6.Tag = "6"
        Me.Ex_Architectural_corridor6.TileBottom = 0
        Me.Ex_Architectural_corridor6.TileFrameStyle = ZenneRex.TLE_EuroPad.TileFrameStyles.N
        Me.Ex_Architectural_corridor6.TileHeight = ZenneRex.TLE_EuroPad.TileHeights.TH_61
        Me.Ex_Architectural_corridor6.Type = ZenneRex.TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Architectural_corridor6.VeritcalPosition = 0
        Me.Ex_Architectural_corridor6.WhiteBoardOption = ZenneRex.TLE_EuroPad.WhiteBoardOptions.None
        '
        'Ex_Architectural_corridor5
        '
        Me.Ex_Architectural_corridor5.ACADColor = "999"
        Me.Ex_Architectural_corridor5.BackColor = System.Drawing.Color.White
        Me.Ex_Architectural_corridor5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Architectural_corridor5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural_corridor5.ButtonColor = System.Drawing.Color.White
        Me.Ex_Architectural_corridor5.Caption = ""
        Me.Ex_Architectural_corridor5.Complete = False
        Me.Ex_Architectural_corridor5.FinishStyle = ZenneRex.TLE_EuroPad.TileFinishStyles.None
        Me.Ex_Architectural_corridor5.GlazingFinish = ZenneRex.TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_Architectural_corridor5.Imported = False
        Me.Ex_Architectural_corridor5.Index = 0
        Me.Ex_Architectural_corridor5.InterationalPowerConfiguration = ZenneRex.TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Architectural_corridor5.Level = 0
        Me.Ex_Architectural_corridor5.Location = New System.Drawing.Point(149, 31)
        Me.Ex_Architectural_corridor5.Name = "Ex_Architectural_corridor5"
        Me.Ex_Architectural_corridor5.PanelLocation = ZenneRex.TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Architectural_corridor5.PartNumber = Nothing
        Me.Ex_Architectural_corridor5.Patterns = ZenneRex.TLE_EuroPad.TilePatterns.None
        Me.Ex_Architectural_corridor5.Picture = Nothing
        Me.Ex_Architectural_corridor5.Place_Type = ZenneRex.TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Architectural_corridor5.Placeable = ZenneRex.TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Architectural_corridor5.Placed = False
        Me.Ex_Architectural_corridor5.PlacedLeft = 0
        Me.Ex_Architectural_corridor5.PlacedLevel = 0
        Me.Ex_Architectural_corridor5.PlacedLocation = ZenneRex.TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Architectural_corridor5.PlacedTop = 0
        Me.Ex_Architectural_corridor5.PowerConfiguration = ZenneRex.TLE_EuroPad.PowerConfigurations.None
        Me.Ex_Architectural_corridor5.Size = New System.Drawing.Size(115, 63)
        Me.Ex_Architectural_corridor5.StackOnLevel = 0
        Me.Ex_Architectural_corridor5.TabIndex = 118
        Me.Ex_Architectural_corridor5.Tag = "5"
        Me.Ex_Architectural_corridor5.TileBottom = 0
        Me.Ex_Architectural_corridor5.TileFrameStyle = ZenneRex.TLE_EuroPad.TileFrameStyles.N
        Me.Ex_Architectural_corridor5.TileHeight = ZenneRex.TLE_EuroPad.TileHeights.TH_53
        Me.Ex_Architectural_corridor5.Type = ZenneRex.TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Architectural_corridor5.VeritcalPosition = 0
        Me.Ex_Architectural_corridor5.WhiteBoardOption = ZenneRex.TLE_EuroPad.WhiteBoardOptions.None
        '
        'Ex_Architectural_corridor2
        '
        Me.Ex_Architectural_corridor2.ACADColor = "999"
        Me.Ex_Architectural_corridor2.BackColor = System.Drawing.Color.White
        Me.Ex_Architectural_corridor2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Architectural_corridor2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural_corridor2.ButtonColor = System.Drawing.Color.White
        Me.Ex_Architectural_corridor2.Caption = ""
        Me.Ex_Architectural_corridor2.Complete = False
        Me.Ex_Architectural_corridor2.FinishStyle = ZenneRex.TLE_EuroPad.TileFinishStyles.None
        Me.Ex_Architectural_corridor2.GlazingFinish = ZenneRex.TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_Architectural_corridor2.Imported = False
        Me.Ex_Architectural_corridor2.Index = 0
        Me.Ex_Architectural_corridor2.InterationalPowerConfiguration = ZenneRex.TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Architectural_corridor2.Level = 0
        Me.Ex_Architectural_corridor2.Location = New System.Drawing.Point(18, 172)
        Me.Ex_Architectural_corridor2.Name = "Ex_Architectural_corridor2"
        Me.Ex_Architectural_corridor2.PanelLocation = ZenneRex.TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Architectural_corridor2.PartNumber = Nothing
        Me.Ex_Architectural_corridor2.Patterns = ZenneRex.TLE_EuroPad.TilePatterns.None
        Me.Ex_Architectural_corridor2.Picture = Nothing
        Me.Ex_Architectural_corridor2.Place_Type = ZenneRex.TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Architectural_corridor2.Placeable = ZenneRex.TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Architectural_corridor2.Placed = False
        Me.Ex_Architectural_corridor2.PlacedLeft = 0
        Me.Ex_Architectural_corridor2.PlacedLevel = 0
        Me.Ex_Architectural_corridor2.PlacedLocation = ZenneRex.TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Architectural_corridor2.PlacedTop = 0
        Me.Ex_Architectural_corridor2.PowerConfiguration = ZenneRex.TLE_EuroPad.PowerConfigurations.None
        Me.Ex_Architectural_corridor2.Size = New System.Drawing.Size(115, 36)
        Me.Ex_Architectural_corridor2.StackOnLevel = 0
        Me.Ex_Architectural_corridor2.TabIndex = 117
        Me.Ex_Architectural_corridor2.Tag = "2"
        Me.Ex_Architectural_corridor2.TileBottom = 0
        Me.Ex_Architectural_corridor2.TileFrameStyle = ZenneRex.TLE_EuroPad.TileFrameStyles.N
        Me.Ex_Architectural_corridor2.TileHeight = ZenneRex.TLE_EuroPad.TileHeights.TH_30
        Me.Ex_Architectural_corridor2.Type = ZenneRex.TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Architectural_corridor2.VeritcalPosition = 0
        Me.Ex_Architectural_corridor2.WhiteBoardOption = ZenneRex.TLE_EuroPad.WhiteBoardOptions.None
        '
        'Ex_Architectural_corridor3
        '
        Me.Ex_Architectural_corridor3.ACADColor = "999"
        Me.Ex_Architectural_corridor3.BackColor = System.Drawing.Color.White
        Me.Ex_Architectural_corridor3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Architectural_corridor3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural_corridor3.ButtonColor = System.Drawing.Color.White
        Me.Ex_Architectural_corridor3.Caption = ""
        Me.Ex_Architectural_corridor3.Complete = False
        Me.Ex_Architectural_corridor3.FinishStyle = ZenneRex.TLE_EuroPad.TileFinishStyles.None
        Me.Ex_Architectural_corridor3.GlazingFinish = ZenneRex.TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_Architectural_corridor3.Imported = False
        Me.Ex_Architectural_corridor3.Index = 0
        Me.Ex_Architectural_corridor3.InterationalPowerConfiguration = ZenneRex.TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Architectural_corridor3.Level = 0
        Me.Ex_Architectural_corridor3.Location = New System.Drawing.Point(18, 259)
        Me.Ex_Architectural_corridor3.Name = "Ex_Architectural_corridor3"
        Me.Ex_Architectural_corridor3.PanelLocation = ZenneRex.TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Architectural_corridor3.PartNumber = Nothing
        Me.Ex_Architectural_corridor3.Patterns = ZenneRex.TLE_EuroPad.TilePatterns.None
        Me.Ex_Architectural_corridor3.Picture = Nothing
        Me.Ex_Architectural_corridor3.Place_Type = ZenneRex.TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Architectural_corridor3.Placeable = ZenneRex.TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Architectural_corridor3.Placed = False
        Me.Ex_Architectural_corridor3.PlacedLeft = 0
        Me.Ex_Architectural_corridor3.PlacedLevel = 0
        Me.Ex_Architectural_corridor3.PlacedLocation = ZenneRex.TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Architectural_corridor3.PlacedTop = 0
        Me.Ex_Architectural_corridor3.PowerConfiguration = ZenneRex.TLE_EuroPad.PowerConfigurations.None
        Me.Ex_Architectural_corridor3.Size = New System.Drawing.Size(115, 45)
        Me.Ex_Architectural_corridor3.StackOnLevel = 0
        Me.Ex_Architectural_corridor3.TabIndex = 116
        Me.Ex_Architectural_corridor3.Tag = "3"
        Me.Ex_Architectural_corridor3.TileBottom = 0
        Me.Ex_Architectural_corridor3.TileFrameStyle = ZenneRex.TLE_EuroPad.TileFrameStyles.N
        Me.Ex_Architectural_corridor3.TileHeight = ZenneRex.TLE_EuroPad.TileHeights.TH_38
        Me.Ex_Architectural_corridor3.Type = ZenneRex.TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Architectural_corridor3.VeritcalPosition = 0
        Me.Ex_Architectural_corridor3.WhiteBoardOption = ZenneRex.TLE_EuroPad.WhiteBoardOptions.None
        '
        'Ex_Architectural_corridor1
        '
        Me.Ex_Architectural_corridor1.ACADColor = "999"
        Me.Ex_Architectural_corridor1.BackColor = System.Drawing.Color.White
        Me.Ex_Architectural_corridor1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Architectural_corridor1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural_corridor1.ButtonColor = System.Drawing.Color.White
        Me.Ex_Architectural_corridor1.Caption = ""
        Me.Ex_Architectural_corridor1.Complete = False
        Me.Ex_Architectural_corridor1.FinishStyle = ZenneRex.TLE_EuroPad.TileFinishStyles.None
        Me.Ex_Architectural_corridor1.GlazingFinish = ZenneRex.TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_Architectural_corridor1.Imported = False
        Me.Ex_Architectural_corridor1.Index = 0
        Me.Ex_Architectural_corridor1.InterationalPowerConfiguration = ZenneRex.TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Architectural_corridor1.Level = 0
        Me.Ex_Architectural_corridor1.Location = New System.Drawing.Point(18, 96)
        Me.Ex_Architectural_corridor1.Name = "Ex_Architectural_corridor1"
        Me.Ex_Architectural_corridor1.PanelLocation = ZenneRex.TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Architectural_corridor1.PartNumber = Nothing
        Me.Ex_Architectural_corridor1.Patterns = ZenneRex.TLE_EuroPad.TilePatterns.None
        Me.Ex_Architectural_corridor1.Picture = Nothing
        Me.Ex_Architectural_corridor1.Place_Type = ZenneRex.TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Architectural_corridor1.Placeable = ZenneRex.TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Architectural_corridor1.Placed = False
        Me.Ex_Architectural_corridor1.PlacedLeft = 0
        Me.Ex_Architectural_corridor1.PlacedLevel = 0
        Me.Ex_Architectural_corridor1.PlacedLocation = ZenneRex.TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Architectural_corridor1.PlacedTop = 0
        Me.Ex_Architectural_corridor1.PowerConfiguration = ZenneRex.TLE_EuroPad.PowerConfigurations.None
        Me.Ex_Architectural_corridor1.Size = New System.Drawing.Size(115, 28)
        Me.Ex_Architectural_corridor1.StackOnLevel = 0
        Me.Ex_Architectural_corridor1.TabIndex = 115
        Me.Ex_Architectural_corridor1.Tag = "1"
        Me.Ex_Architectural_corridor1.TileBottom = 0
        Me.Ex_Architectural_corridor1.TileFrameStyle = ZenneRex.TLE_EuroPad.TileFrameStyles.N
        Me.Ex_Architectural_corridor1.TileHeight = ZenneRex.TLE_EuroPad.TileHeights.TH_23
        Me.Ex_Architectural_corridor1.Type = ZenneRex.TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Architectural_corridor1.VeritcalPosition = 0
        Me.Ex_Architectural_corridor1.WhiteBoardOption = ZenneRex.TLE_EuroPad.WhiteBoardOptions.None
        '
        'Ex_Architectural_corridor0
        '
        Me.Ex_Architectural_corridor0.ACADColor = "999"
        Me.Ex_Architectural_corridor0.BackColor = System.Drawing.Color.White
        Me.Ex_Architectural_corridor0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Architectural_corridor0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Architectural_corridor0.ButtonColor = System.Drawing.Color.White
        Me.Ex_Architectural_corridor0.Caption = ""
        Me.Ex_Architectural_corridor0.Complete = False
        Me.Ex_Architectural_corridor0.FinishStyle = ZenneRex.TLE_EuroPad.TileFinishStyles.None
        Me.Ex_Architectural_corridor0.GlazingFinish = ZenneRex.TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_Architectural_corridor0.Imported = False
        Me.Ex_Architectural_corridor0.Index = 0
        Me.Ex_Architectural_corridor0.InterationalPowerConfiguration = ZenneRex.TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_Architectural_corridor0.Level = 0
        Me.Ex_Architectural_corridor0.Location = New System.Drawing.Point(18, 31)
        Me.Ex_Architectural_corridor0.Name = "Ex_Architectural_corridor0"
        Me.Ex_Architectural_corridor0.PanelLocation = ZenneRex.TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Architectural_corridor0.PartNumber = Nothing
        Me.Ex_Architectural_corridor0.Patterns = ZenneRex.TLE_EuroPad.TilePatterns.None
        Me.Ex_Architectural_corridor0.Picture = Nothing
        Me.Ex_Architectural_corridor0.Place_Type = ZenneRex.TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Architectural_corridor0.Placeable = ZenneRex.TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_Architectural_corridor0.Placed = False
        Me.Ex_Architectural_corridor0.PlacedLeft = 0
        Me.Ex_Architectural_corridor0.PlacedLevel = 0
        Me.Ex_Architectural_corridor0.PlacedLocation = ZenneRex.TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_Architectural_corridor0.PlacedTop = 0
        Me.Ex_Architectural_corridor0.PowerConfiguration = ZenneRex.TLE_EuroPad.PowerConfigurations.None
        Me.Ex_Architectural_corridor0.Size = New System.Drawing.Size(115, 18)
        Me.Ex_Architectural_corridor0.StackOnLevel = 0
        Me.Ex_Architectural_corridor0.TabIndex = 114
        Me.Ex_Architectural_corridor0.Tag = "0"
        Me.Ex_Architectural_corridor0.TileBottom = 0
        Me.Ex_Architectural_corridor0.TileFrameStyle = ZenneRex.TLE_EuroPad.TileFrameStyles.N
        Me.Ex_Architectural_corridor0.TileHeight = ZenneRex.TLE_EuroPad.TileHeights.TH_15
        Me.Ex_Architectural_corridor0.Type = ZenneRex.TLE_EuroPad.TileTypes.None_PT
        Me.Ex_Architectural_corridor0.VeritcalPosition = 0
        Me.Ex_Architectural_corridor0.WhiteBoardOption = ZenneRex.TLE_EuroPad.WhiteBoardOptions.None
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.BackColor = System.Drawing.Color.Transparent
        Me.Label247.Location = New System.Drawing.Point(52, 214)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(47, 13)
        Me.Label247.TabIndex = 100
        Me.Label247.Text = "30cm  H"
        '
        'Label248
        '
        Me.Label248.AutoSize = True
        Me.Label248.BackColor = System.Drawing.Color.Transparent
        Me.Label248.Location = New System.Drawing.Point(50, 129)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(50, 13)
        Me.Label248.TabIndex = 99
        Me.Label248.Text = "23cm  H "
        Me.Label248.Visible = False
        '
        'Label249
        '
        Me.Label249.AutoSize = True
        Me.Label249.BackColor = System.Drawing.Color.Transparent
        Me.Label249.Location = New System.Drawing.Point(183, 95)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(47, 13)
        Me.Label249.TabIndex = 97
        Me.Label249.Text = "53cm  H"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.BackColor = System.Drawing.Color.Transparent
        Me.Label83.Location = New System.Drawing.Point(24, 7)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(235, 13)
        Me.Label83.TabIndex = 89
        Me.Label83.Text = "Architectural Elements - Corridor Width (MKERC)"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Location = New System.Drawing.Point(314, 142)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(47, 13)
        Me.Label84.TabIndex = 88
        Me.Label84.Text = "91cm  H"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.Location = New System.Drawing.Point(311, 311)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(53, 13)
        Me.Label85.TabIndex = 86
        Me.Label85.Text = "114cm  H"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.Location = New System.Drawing.Point(183, 311)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(47, 13)
        Me.Label86.TabIndex = 84
        Me.Label86.Text = "76cm  H"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.BackColor = System.Drawing.Color.Transparent
        Me.Label87.Location = New System.Drawing.Point(183, 192)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(47, 13)
        Me.Label87.TabIndex = 82
        Me.Label87.Text = "61cm  H"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.BackColor = System.Drawing.Color.Transparent
        Me.Label88.Location = New System.Drawing.Point(52, 311)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(47, 13)
        Me.Label88.TabIndex = 80
        Me.Label88.Text = "38cm  H"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.BackColor = System.Drawing.Color.Transparent
        Me.Label89.Location = New System.Drawing.Point(50, 52)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(50, 13)
        Me.Label89.TabIndex = 78
        Me.Label89.Text = "15cm  H "
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.BackColor = System.Drawing.Color.Transparent
        Me.Label126.Location = New System.Drawing.Point(224, -205)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(47, 13)
        Me.Label126.TabIndex = 71
        Me.Label126.Text = "91cm  H"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.BackColor = System.Drawing.Color.Transparent
        Me.Label125.Location = New System.Drawing.Point(224, -408)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(47, 13)
        Me.Label125.TabIndex = 69
        Me.Label125.Text = "76cm  H"
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(183, -501)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(115, 90)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 68
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Tag = "4"
        '
        'Tab_Page13
        '
        Me.Tab_Page13.Controls.Add(Me.TabPage9)
        Me.Tab_Page13.Controls.Add(Me.TabPage10)
        Me.Tab_Page13.Controls.Add(Me.TabPage12)
        Me.Tab_Page13.Location = New System.Drawing.Point(376, 62)
        Me.Tab_Page13.Name = "Tab_Page13"
        Me.Tab_Page13.Padding = New System.Drawing.Point(23, 3)
        Me.Tab_Page13.SelectedIndex = 0
        Me.Tab_Page13.ShowToolTips = True
        Me.Tab_Page13.Size = New System.Drawing.Size(293, 375)
        Me.Tab_Page13.TabIndex = 85
        Me.Tab_Page13.TabStop = False
        Me.Tab_Page13.Tag = "13"
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.White
        Me.TabPage9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage9.Controls.Add(Me.Ex_DoubleGlazed6)
        Me.TabPage9.Controls.Add(Me.Ex_DoubleGlazed8)
        Me.TabPage9.Controls.Add(Me.Ex_DoubleGlazed5)
        Me.TabPage9.Controls.Add(Me.Ex_DoubleGlazed3)
        Me.TabPage9.Controls.Add(Me.Ex_DoubleGlazed2)
        Me.TabPage9.Controls.Add(Me.Label158)
        Me.TabPage9.Controls.Add(Me.Label159)
        Me.TabPage9.Controls.Add(Me.Label160)
        Me.TabPage9.Controls.Add(Me.Label161)
        Me.TabPage9.Controls.Add(Me.Label162)
        Me.TabPage9.Controls.Add(Me.Label163)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(285, 349)
        Me.TabPage9.TabIndex = 4
        Me.TabPage9.Tag = "v"
        Me.TabPage9.Text = "MKETDS"
        Me.TabPage9.ToolTipText = "Double Glazed Elements  (MKETDS)"
        '
        'Ex_DoubleGlazed6
        '
        Me.Ex_DoubleGlazed6.ACADColor = "999"
        Me.Ex_DoubleGlazed6.BackColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazed6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_DoubleGlazed6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_DoubleGlazed6.ButtonColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazed6.Caption = ""
        Me.Ex_DoubleGlazed6.Complete = False
        Me.Ex_DoubleGlazed6.FinishStyle = ZenneRex.TLE_EuroPad.TileFinishStyles.None
        Me.Ex_DoubleGlazed6.GlazingFinish = ZenneRex.TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_DoubleGlazed6.Imported = False
        Me.Ex_DoubleGlazed6.Index = 0
        Me.Ex_DoubleGlazed6.InterationalPowerConfiguration = ZenneRex.TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_DoubleGlazed6.Level = 0
        Me.Ex_DoubleGlazed6.Location = New System.Drawing.Point(149, 119)
        Me.Ex_DoubleGlazed6.Name = "Ex_DoubleGlazed6"
        Me.Ex_DoubleGlazed6.PanelLocation = ZenneRex.TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazed6.PartNumber = Nothing
        Me.Ex_DoubleGlazed6.Patterns = ZenneRex.TLE_EuroPad.TilePatterns.None
        Me.Ex_DoubleGlazed6.Picture = Nothing
        Me.Ex_DoubleGlazed6.Place_Type = ZenneRex.TLE_EuroPad.TileTypes.None_PT
        Me.Ex_DoubleGlazed6.Placeable = ZenneRex.TLE_EuroPad.PlacementConstants.Place_Default
        Me.Ex_DoubleGlazed6.Placed = False
        Me.Ex_DoubleGlazed6.PlacedLeft = 0
        Me.Ex_DoubleGlazed6.PlacedLevel = 0
        Me.Ex_DoubleGlazed6.PlacedLocation = ZenneRex.TLE_EuroPad.PanelLocations.PanelOutside
        Me.Ex_DoubleGlazed6.PlacedTop = 0
        Me.Ex_DoubleGlazed6.PowerConfiguration = ZenneRex.TLE_EuroPad.PowerConfigurations.None
        Me.Ex_DoubleGlazed6.Size = New System.Drawing.Size(115, 72)
        Me.Ex_DoubleGlazed6.StackOnLevel = 0
        Me.Ex_DoubleGlazed6.TabIndex = 113
        Me.Ex_DoubleGlazed6.Tag = "6"
        Me.Ex_DoubleGlazed6.TileBottom = 0
        Me.Ex_DoubleGlazed6.TileFrameStyle = ZenneRex.TLE_EuroPad.TileFrameStyles.N
        Me.Ex_DoubleGlazed6.TileHeight = ZenneRex.TLE_EuroPad.TileHeights.TH_61
        Me.Ex_DoubleGlazed6.Type = ZenneRex.TLE_EuroPad.TileTypes.None_PT
        Me.Ex_DoubleGlazed6.VeritcalPosition = 0
        Me.Ex_DoubleGlazed6.WhiteBoardOption = ZenneRex.TLE_EuroPad.WhiteBoardOptions.None
        '
        'Ex_DoubleGlazed8
        '
        Me.Ex_DoubleGlazed8.ACADColor = "999"
        Me.Ex_DoubleGlazed8.BackColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazed8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Ex_DoubleGlazed8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_DoubleGlazed8.ButtonColor = System.Drawing.Color.White
        Me.Ex_DoubleGlazed8.Caption = ""
        Me.Ex_DoubleGlazed8.Complete = False
        Me.Ex_DoubleGlazed8.FinishStyle = ZenneRex.TLE_EuroPad.TileFinishStyles.None
        Me.Ex_DoubleGlazed8.GlazingFinish = ZenneRex.TLE_EuroPad.GlazingFinishStyles.None
        Me.Ex_DoubleGlazed8.Imported = False
        Me.Ex_DoubleGlazed8.Index = 0
        Me.Ex_DoubleGlazed8.InterationalPowerConfiguration = ZenneRex.TLE_EuroPad.InternationalPowerConfigurations.None
        Me.Ex_DoubleGlazed8.Level = 0
    End Sub
End Class
