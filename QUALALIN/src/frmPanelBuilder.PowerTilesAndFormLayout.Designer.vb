Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPanelBuilder))
        '
        'Ex_TackPowerIntL0
        '
        Me.Ex_TackPowerIntL0.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_TackPowerIntL0.BackgroundImage = My.Resources.Resources.FabricPower7Intl
        Me.Ex_TackPowerIntL0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_TackPowerIntL0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_TackPowerIntL0.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_TackPowerIntL0.Caption = "Tackable Int. Power"
        Me.Ex_TackPowerIntL0.Complete = False
        Me.Ex_TackPowerIntL0.Imported = False
        Me.Ex_TackPowerIntL0.Index = 0
        Me.Ex_TackPowerIntL0.InternationalPowerCutOut = TDIPAD.InternationalPowerCutOuts.None
        Me.Ex_TackPowerIntL0.Level = 0
        Me.Ex_TackPowerIntL0.Location = New System.Drawing.Point(10, 57)
        Me.Ex_TackPowerIntL0.Name = "Ex_TackPowerIntL0"
        Me.Ex_TackPowerIntL0.PanelLocation = TDIPAD.PanelLocations.PanelOutside
        Me.Ex_TackPowerIntL0.PartNumber = Nothing
        Me.Ex_TackPowerIntL0.Picture = My.Resources.Resources.FabricPower7Intl
        Me.Ex_TackPowerIntL0.Place_Type = TDIPAD.TileTypes.None_PT
        Me.Ex_TackPowerIntL0.Placeable = DragButton.PlacementConstants.Place_Default
        Me.Ex_TackPowerIntL0.Placed = False
        Me.Ex_TackPowerIntL0.PlacedLeft = 0
        Me.Ex_TackPowerIntL0.PlacedLevel = 0
        Me.Ex_TackPowerIntL0.PlacedLocation = TDIPAD.PanelLocations.PanelOutside
        Me.Ex_TackPowerIntL0.PlacedTop = 0
        Me.Ex_TackPowerIntL0.PowerCommOrientation = TDIPAD.PowerCommOrientations.N
        Me.Ex_TackPowerIntL0.PowerOutletConfiguration = TDIPAD.PowerOutletConfigurations.None
        Me.Ex_TackPowerIntL0.Size = New System.Drawing.Size(116, 21)
        Me.Ex_TackPowerIntL0.StackOnLevel = 0
        Me.Ex_TackPowerIntL0.TabIndex = 199
        Me.Ex_TackPowerIntL0.Tag = "2"
        Me.Ex_TackPowerIntL0.TileBottom = 0
        Me.Ex_TackPowerIntL0.TileHeight = TDIPAD.TileHeights.TH_7
        Me.Ex_TackPowerIntL0.Type = TDIPAD.TileTypes.TackablePowerIntL
        Me.Ex_TackPowerIntL0.VeritcalPosition = 0
        Me.Ex_TackPowerIntL0.VertPowerCommOrientation = TDIPAD.VertPowerCommOrientations.N
        Me.Ex_TackPowerIntL0.WhiteboardTrayOption = TDIPAD.WhiteboardTrayOptions.N
        '
        'Ex_SolidPowerD4
        '
        Me.Ex_SolidPowerD4.ACADColor = "999"
        Me.Ex_SolidPowerD4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Ex_SolidPowerD4.BackgroundImage = My.Resources.Resources.SolidPower37
        Me.Ex_SolidPowerD4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_SolidPowerD4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_SolidPowerD4.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Ex_SolidPowerD4.Caption = "Solid Power"
        Me.Ex_SolidPowerD4.Complete = False
        Me.Ex_SolidPowerD4.Imported = False
        Me.Ex_SolidPowerD4.Index = 0
        Me.Ex_SolidPowerD4.InternationalPowerCutOut = TDIPAD.InternationalPowerCutOuts.None
        Me.Ex_SolidPowerD4.Level = 0
        Me.Ex_SolidPowerD4.Location = New System.Drawing.Point(140, 192)
        Me.Ex_SolidPowerD4.Name = "Ex_SolidPowerD4"
        Me.Ex_SolidPowerD4.PanelLocation = TDIPAD.PanelLocations.PanelOutside
        Me.Ex_SolidPowerD4.PartNumber = Nothing
        Me.Ex_SolidPowerD4.Picture = My.Resources.Resources.SolidPower37
        Me.Ex_SolidPowerD4.Place_Type = TDIPAD.TileTypes.None_PT
        Me.Ex_SolidPowerD4.Placeable = DragButton.PlacementConstants.Place_Default
        Me.Ex_SolidPowerD4.Placed = False
        Me.Ex_SolidPowerD4.PlacedLeft = 0
        Me.Ex_SolidPowerD4.PlacedLevel = 0
        Me.Ex_SolidPowerD4.PlacedLocation = TDIPAD.PanelLocations.PanelOutside
        Me.Ex_SolidPowerD4.PlacedTop = 0
        Me.Ex_SolidPowerD4.PowerCommOrientation = TDIPAD.PowerCommOrientations.N
        Me.Ex_SolidPowerD4.PowerOutletConfiguration = TDIPAD.PowerOutletConfigurations.None
        Me.Ex_SolidPowerD4.Size = New System.Drawing.Size(116, 111)
        Me.Ex_SolidPowerD4.StackOnLevel = 0
        Me.Ex_SolidPowerD4.TabIndex = 214
        Me.Ex_SolidPowerD4.Tag = "12"
        Me.Ex_SolidPowerD4.TileBottom = 0
        Me.Ex_SolidPowerD4.TileHeight = TDIPAD.TileHeights.TH_37
        Me.Ex_SolidPowerD4.Type = TDIPAD.TileTypes.SolidPowerD
        Me.Ex_SolidPowerD4.VeritcalPosition = 0
        Me.Ex_SolidPowerD4.VertPowerCommOrientation = TDIPAD.VertPowerCommOrientations.N
        Me.Ex_SolidPowerD4.WhiteboardTrayOption = TDIPAD.WhiteboardTrayOptions.N
        '
        'Ex_SolidPowerD3
        '
        Me.Ex_SolidPowerD3.ACADColor = "999"
        Me.Ex_SolidPowerD3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Ex_SolidPowerD3.BackgroundImage = My.Resources.Resources.SolidPower28
        Me.Ex_SolidPowerD3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_SolidPowerD3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_SolidPowerD3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Ex_SolidPowerD3.Caption = "Solid Power"
        Me.Ex_SolidPowerD3.Complete = False
        Me.Ex_SolidPowerD3.Imported = False
        Me.Ex_SolidPowerD3.Index = 0
        Me.Ex_SolidPowerD3.InternationalPowerCutOut = TDIPAD.InternationalPowerCutOuts.None
        Me.Ex_SolidPowerD3.Level = 0
        Me.Ex_SolidPowerD3.Location = New System.Drawing.Point(140, 57)
        Me.Ex_SolidPowerD3.Name = "Ex_SolidPowerD3"
        Me.Ex_SolidPowerD3.PanelLocation = TDIPAD.PanelLocations.PanelOutside
        Me.Ex_SolidPowerD3.PartNumber = Nothing
        Me.Ex_SolidPowerD3.Picture = My.Resources.Resources.SolidPower28
        Me.Ex_SolidPowerD3.Place_Type = TDIPAD.TileTypes.None_PT
        Me.Ex_SolidPowerD3.Placeable = DragButton.PlacementConstants.Place_Default
        Me.Ex_SolidPowerD3.Placed = False
        Me.Ex_SolidPowerD3.PlacedLeft = 0
        Me.Ex_SolidPowerD3.PlacedLevel = 0
        Me.Ex_SolidPowerD3.PlacedLocation = TDIPAD.PanelLocations.PanelOutside
        Me.Ex_SolidPowerD3.PlacedTop = 0
        Me.Ex_SolidPowerD3.PowerCommOrientation = TDIPAD.PowerCommOrientations.N
        Me.Ex_SolidPowerD3.PowerOutletConfiguration = TDIPAD.PowerOutletConfigurations.None
        Me.Ex_SolidPowerD3.Size = New System.Drawing.Size(116, 84)
        Me.Ex_SolidPowerD3.StackOnLevel = 0
        Me.Ex_SolidPowerD3.TabIndex = 213
        Me.Ex_SolidPowerD3.Tag = "9"
        Me.Ex_SolidPowerD3.TileBottom = 0
        Me.Ex_SolidPowerD3.TileHeight = TDIPAD.TileHeights.TH_28
        Me.Ex_SolidPowerD3.Type = TDIPAD.TileTypes.SolidPowerD
        Me.Ex_SolidPowerD3.VeritcalPosition = 0
        Me.Ex_SolidPowerD3.VertPowerCommOrientation = TDIPAD.VertPowerCommOrientations.N
        Me.Ex_SolidPowerD3.WhiteboardTrayOption = TDIPAD.WhiteboardTrayOptions.N
        '
        'Ex_SolidPowerD2
        '
        Me.Ex_SolidPowerD2.ACADColor = "999"
        Me.Ex_SolidPowerD2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Ex_SolidPowerD2.BackgroundImage = My.Resources.Resources.SolidPower22
        Me.Ex_SolidPowerD2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_SolidPowerD2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_SolidPowerD2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Ex_SolidPowerD2.Caption = "Solid Power"
        Me.Ex_SolidPowerD2.Complete = False
        Me.Ex_SolidPowerD2.Imported = False
        Me.Ex_SolidPowerD2.Index = 0
        Me.Ex_SolidPowerD2.InternationalPowerCutOut = TDIPAD.InternationalPowerCutOuts.None
        Me.Ex_SolidPowerD2.Level = 0
        Me.Ex_SolidPowerD2.Location = New System.Drawing.Point(10, 237)
        Me.Ex_SolidPowerD2.Name = "Ex_SolidPowerD2"
        Me.Ex_SolidPowerD2.PanelLocation = TDIPAD.PanelLocations.PanelOutside
        Me.Ex_SolidPowerD2.PartNumber = Nothing
        Me.Ex_SolidPowerD2.Picture = My.Resources.Resources.SolidPower22
        Me.Ex_SolidPowerD2.Place_Type = TDIPAD.TileTypes.None_PT
        Me.Ex_SolidPowerD2.Placeable = DragButton.PlacementConstants.Place_Default
        Me.Ex_SolidPowerD2.Placed = False
        Me.Ex_SolidPowerD2.PlacedLeft = 0
        Me.Ex_SolidPowerD2.PlacedLevel = 0
        Me.Ex_SolidPowerD2.PlacedLocation = TDIPAD.PanelLocations.PanelOutside
        Me.Ex_SolidPowerD2.PlacedTop = 0
        Me.Ex_SolidPowerD2.PowerCommOrientation = TDIPAD.PowerCommOrientations.N
        Me.Ex_SolidPowerD2.PowerOutletConfiguration = TDIPAD.PowerOutletConfigurations.None
        Me.Ex_SolidPowerD2.Size = New System.Drawing.Size(116, 66)
        Me.Ex_SolidPowerD2.StackOnLevel = 0
        Me.Ex_SolidPowerD2.TabIndex = 212
        Me.Ex_SolidPowerD2.Tag = "6"
        Me.Ex_SolidPowerD2.TileBottom = 0
        Me.Ex_SolidPowerD2.TileHeight = TDIPAD.TileHeights.TH_22
        Me.Ex_SolidPowerD2.Type = TDIPAD.TileTypes.SolidPowerD
        Me.Ex_SolidPowerD2.VeritcalPosition = 0
        Me.Ex_SolidPowerD2.VertPowerCommOrientation = TDIPAD.VertPowerCommOrientations.N
        Me.Ex_SolidPowerD2.WhiteboardTrayOption = TDIPAD.WhiteboardTrayOptions.N
        '
        'Ex_SolidPowerD1
        '
        Me.Ex_SolidPowerD1.ACADColor = "999"
        Me.Ex_SolidPowerD1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Ex_SolidPowerD1.BackgroundImage = My.Resources.Resources.SolidPower13
        Me.Ex_SolidPowerD1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_SolidPowerD1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_SolidPowerD1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Ex_SolidPowerD1.Caption = "Solid Power"
        Me.Ex_SolidPowerD1.Complete = False
        Me.Ex_SolidPowerD1.Imported = False
        Me.Ex_SolidPowerD1.Index = 0
        Me.Ex_SolidPowerD1.InternationalPowerCutOut = TDIPAD.InternationalPowerCutOuts.None
        Me.Ex_SolidPowerD1.Level = 0
        Me.Ex_SolidPowerD1.Location = New System.Drawing.Point(10, 138)
        Me.Ex_SolidPowerD1.Name = "Ex_SolidPowerD1"
        Me.Ex_SolidPowerD1.PanelLocation = TDIPAD.PanelLocations.PanelOutside
        Me.Ex_SolidPowerD1.PartNumber = Nothing
        Me.Ex_SolidPowerD1.Picture = My.Resources.Resources.SolidPower13
        Me.Ex_SolidPowerD1.Place_Type = TDIPAD.TileTypes.None_PT
        Me.Ex_SolidPowerD1.Placeable = DragButton.PlacementConstants.Place_Default
        Me.Ex_SolidPowerD1.Placed = False
        Me.Ex_SolidPowerD1.PlacedLeft = 0
        Me.Ex_SolidPowerD1.PlacedLevel = 0
        Me.Ex_SolidPowerD1.PlacedLocation = TDIPAD.PanelLocations.PanelOutside
        Me.Ex_SolidPowerD1.PlacedTop = 0
        Me.Ex_SolidPowerD1.PowerCommOrientation = TDIPAD.PowerCommOrientations.N
        Me.Ex_SolidPowerD1.PowerOutletConfiguration = TDIPAD.PowerOutletConfigurations.None
        Me.Ex_SolidPowerD1.Size = New System.Drawing.Size(116, 39)
        Me.Ex_SolidPowerD1.StackOnLevel = 0
        Me.Ex_SolidPowerD1.TabIndex = 211
        Me.Ex_SolidPowerD1.Tag = "4"
        Me.Ex_SolidPowerD1.TileBottom = 0
        Me.Ex_SolidPowerD1.TileHeight = TDIPAD.TileHeights.TH_13
        Me.Ex_SolidPowerD1.Type = TDIPAD.TileTypes.SolidPowerD
        Me.Ex_SolidPowerD1.VeritcalPosition = 0
        Me.Ex_SolidPowerD1.VertPowerCommOrientation = TDIPAD.VertPowerCommOrientations.N
        Me.Ex_SolidPowerD1.WhiteboardTrayOption = TDIPAD.WhiteboardTrayOptions.N
        '
        'Ex_SolidPowerD0
        '
        Me.Ex_SolidPowerD0.ACADColor = "999"
        Me.Ex_SolidPowerD0.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Ex_SolidPowerD0.BackgroundImage = My.Resources.Resources.SolidPower7
        Me.Ex_SolidPowerD0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_SolidPowerD0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_SolidPowerD0.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Ex_SolidPowerD0.Caption = "Solid Power"
        Me.Ex_SolidPowerD0.Complete = False
        Me.Ex_SolidPowerD0.Imported = False
        Me.Ex_SolidPowerD0.Index = 0
        Me.Ex_SolidPowerD0.InternationalPowerCutOut = TDIPAD.InternationalPowerCutOuts.None
        Me.Ex_SolidPowerD0.Level = 0
        Me.Ex_SolidPowerD0.Location = New System.Drawing.Point(10, 57)
        Me.Ex_SolidPowerD0.Name = "Ex_SolidPowerD0"
        Me.Ex_SolidPowerD0.PanelLocation = TDIPAD.PanelLocations.PanelOutside
        Me.Ex_SolidPowerD0.PartNumber = Nothing
        Me.Ex_SolidPowerD0.Picture = My.Resources.Resources.SolidPower7
        Me.Ex_SolidPowerD0.Place_Type = TDIPAD.TileTypes.None_PT
        Me.Ex_SolidPowerD0.Placeable = DragButton.PlacementConstants.Place_Default
        Me.Ex_SolidPowerD0.Placed = False
        Me.Ex_SolidPowerD0.PlacedLeft = 0
        Me.Ex_SolidPowerD0.PlacedLevel = 0
        Me.Ex_SolidPowerD0.PlacedLocation = TDIPAD.PanelLocations.PanelOutside
        Me.Ex_SolidPowerD0.PlacedTop = 0
        Me.Ex_SolidPowerD0.PowerCommOrientation = TDIPAD.PowerCommOrientations.N
        Me.Ex_SolidPowerD0.PowerOutletConfiguration = TDIPAD.PowerOutletConfigurations.None
        Me.Ex_SolidPowerD0.Size = New System.Drawing.Size(116, 21)
        Me.Ex_SolidPowerD0.StackOnLevel = 0
        Me.Ex_SolidPowerD0.TabIndex = 210
        Me.Ex_SolidPowerD0.Tag = "2"
        Me.Ex_SolidPowerD0.TileBottom = 0
        Me.Ex_SolidPowerD0.TileHeight = TDIPAD.TileHeights.TH_7
        Me.Ex_SolidPowerD0.Type = TDIPAD.TileTypes.SolidPowerD
        Me.Ex_SolidPowerD0.VeritcalPosition = 0
        Me.Ex_SolidPowerD0.VertPowerCommOrientation = TDIPAD.VertPowerCommOrientations.N
        Me.Ex_SolidPowerD0.WhiteboardTrayOption = TDIPAD.WhiteboardTrayOptions.N
        '
        'Ex_SolidPowerIntD4
        '
        Me.Ex_SolidPowerIntD4.ACADColor = "999"
        Me.Ex_SolidPowerIntD4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Ex_SolidPowerIntD4.BackgroundImage = My.Resources.Resources.SolidPowerInt37
        Me.Ex_SolidPowerIntD4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_SolidPowerIntD4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_SolidPowerIntD4.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Ex_SolidPowerIntD4.Caption = "Solid Int. Power"
        Me.Ex_SolidPowerIntD4.Complete = False
        Me.Ex_SolidPowerIntD4.Imported = False
        Me.Ex_SolidPowerIntD4.Index = 0
        Me.Ex_SolidPowerIntD4.InternationalPowerCutOut = TDIPAD.InternationalPowerCutOuts.None
        Me.Ex_SolidPowerIntD4.Level = 0
        Me.Ex_SolidPowerIntD4.Location = New System.Drawing.Point(140, 192)
        Me.Ex_SolidPowerIntD4.Name = "Ex_SolidPowerIntD4"
        Me.Ex_SolidPowerIntD4.PanelLocation = TDIPAD.PanelLocations.PanelOutside
        Me.Ex_SolidPowerIntD4.PartNumber = Nothing
        Me.Ex_SolidPowerIntD4.Picture = My.Resources.Resources.SolidPowerInt37
        Me.Ex_SolidPowerIntD4.Place_Type = TDIPAD.TileTypes.None_PT
        Me.Ex_SolidPowerIntD4.Placeable = DragButton.PlacementConstants.Place_Default
        Me.Ex_SolidPowerIntD4.Placed = False
        Me.Ex_SolidPowerIntD4.PlacedLeft = 0
        Me.Ex_SolidPowerIntD4.PlacedLevel = 0
        Me.Ex_SolidPowerIntD4.PlacedLocation = TDIPAD.PanelLocations.PanelOutside
        Me.Ex_SolidPowerIntD4.PlacedTop = 0
        Me.Ex_SolidPowerIntD4.PowerCommOrientation = TDIPAD.PowerCommOrientations.N
        Me.Ex_SolidPowerIntD4.PowerOutletConfiguration = TDIPAD.PowerOutletConfigurations.None
        Me.Ex_SolidPowerIntD4.Size = New System.Drawing.Size(116, 111)
        Me.Ex_SolidPowerIntD4.StackOnLevel = 0
        Me.Ex_SolidPowerIntD4.TabIndex = 214
        Me.Ex_SolidPowerIntD4.Tag = "12"
        Me.Ex_SolidPowerIntD4.TileBottom = 0
        Me.Ex_SolidPowerIntD4.TileHeight = TDIPAD.TileHeights.TH_37
        Me.Ex_SolidPowerIntD4.Type = TDIPAD.TileTypes.SolidPowerIntD
        Me.Ex_SolidPowerIntD4.VeritcalPosition = 0
        Me.Ex_SolidPowerIntD4.VertPowerCommOrientation = TDIPAD.VertPowerCommOrientations.N
        Me.Ex_SolidPowerIntD4.WhiteboardTrayOption = TDIPAD.WhiteboardTrayOptions.N
        '
        'Ex_SolidPowerIntD3
        '
        Me.Ex_SolidPowerIntD3.ACADColor = "999"
        Me.Ex_SolidPowerIntD3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Ex_SolidPowerIntD3.BackgroundImage = My.Resources.Resources.SolidPowerInt28
        Me.Ex_SolidPowerIntD3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_SolidPowerIntD3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_SolidPowerIntD3.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Ex_SolidPowerIntD3.Caption = "Solid Int. Power"
        Me.Ex_SolidPowerIntD3.Complete = False
        Me.Ex_SolidPowerIntD3.Imported = False
        Me.Ex_SolidPowerIntD3.Index = 0
        Me.Ex_SolidPowerIntD3.InternationalPowerCutOut = TDIPAD.InternationalPowerCutOuts.None
        Me.Ex_SolidPowerIntD3.Level = 0
        Me.Ex_SolidPowerIntD3.Location = New System.Drawing.Point(140, 57)
        Me.Ex_SolidPowerIntD3.Name = "Ex_SolidPowerIntD3"
        Me.Ex_SolidPowerIntD3.PanelLocation = TDIPAD.PanelLocations.PanelOutside
        Me.Ex_SolidPowerIntD3.PartNumber = Nothing
        Me.Ex_SolidPowerIntD3.Picture = My.Resources.Resources.SolidPowerInt28
        Me.Ex_SolidPowerIntD3.Place_Type = TDIPAD.TileTypes.None_PT
        Me.Ex_SolidPowerIntD3.Placeable = DragButton.PlacementConstants.Place_Default
        Me.Ex_SolidPowerIntD3.Placed = False
        Me.Ex_SolidPowerIntD3.PlacedLeft = 0
        Me.Ex_SolidPowerIntD3.PlacedLevel = 0
        Me.Ex_SolidPowerIntD3.PlacedLocation = TDIPAD.PanelLocations.PanelOutside
        Me.Ex_SolidPowerIntD3.PlacedTop = 0
        Me.Ex_SolidPowerIntD3.PowerCommOrientation = TDIPAD.PowerCommOrientations.N
        Me.Ex_SolidPowerIntD3.PowerOutletConfiguration = TDIPAD.PowerOutletConfigurations.None
        Me.Ex_SolidPowerIntD3.Size = New System.Drawing.Size(116, 84)
        Me.Ex_SolidPowerIntD3.StackOnLevel = 0
        Me.Ex_SolidPowerIntD3.TabIndex = 213
        Me.Ex_SolidPowerIntD3.Tag = "9"
        Me.Ex_SolidPowerIntD3.TileBottom = 0
        Me.Ex_SolidPowerIntD3.TileHeight = TDIPAD.TileHeights.TH_28
        Me.Ex_SolidPowerIntD3.Type = TDIPAD.TileTypes.SolidPowerIntD
        Me.Ex_SolidPowerIntD3.VeritcalPosition = 0
        Me.Ex_SolidPowerIntD3.VertPowerCommOrientation = TDIPAD.VertPowerCommOrientations.N
        Me.Ex_SolidPowerIntD3.WhiteboardTrayOption = TDIPAD.WhiteboardTrayOptions.N
        '
        'Ex_SolidPowerIntD2
        '
        Me.Ex_SolidPowerIntD2.ACADColor = "999"
        Me.Ex_SolidPowerIntD2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Ex_SolidPowerIntD2.BackgroundImage = My.Resources.Resources.SolidPowerInt22
        Me.Ex_SolidPowerIntD2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_SolidPowerIntD2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_SolidPowerIntD2.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Ex_SolidPowerIntD2.Caption = "Solid Int. Power"
        Me.Ex_SolidPowerIntD2.Complete = False
        Me.Ex_SolidPowerIntD2.Imported = False
        Me.Ex_SolidPowerIntD2.Index = 0
        Me.Ex_SolidPowerIntD2.InternationalPowerCutOut = TDIPAD.InternationalPowerCutOuts.None
        Me.Ex_SolidPowerIntD2.Level = 0
        Me.Ex_SolidPowerIntD2.Location = New System.Drawing.Point(10, 237)
        Me.Ex_SolidPowerIntD2.Name = "Ex_SolidPowerIntD2"
        Me.Ex_SolidPowerIntD2.PanelLocation = TDIPAD.PanelLocations.PanelOutside
        Me.Ex_SolidPowerIntD2.PartNumber = Nothing
        Me.Ex_SolidPowerIntD2.Picture = My.Resources.Resources.SolidPowerInt22
        Me.Ex_SolidPowerIntD2.Place_Type = TDIPAD.TileTypes.None_PT
        Me.Ex_SolidPowerIntD2.Placeable = DragButton.PlacementConstants.Place_Default
        Me.Ex_SolidPowerIntD2.Placed = False
        Me.Ex_SolidPowerIntD2.PlacedLeft = 0
        Me.Ex_SolidPowerIntD2.PlacedLevel = 0
        Me.Ex_SolidPowerIntD2.PlacedLocation = TDIPAD.PanelLocations.PanelOutside
        Me.Ex_SolidPowerIntD2.PlacedTop = 0
        Me.Ex_SolidPowerIntD2.PowerCommOrientation = TDIPAD.PowerCommOrientations.N
        Me.Ex_SolidPowerIntD2.PowerOutletConfiguration = TDIPAD.PowerOutletConfigurations.None
        Me.Ex_SolidPowerIntD2.Size = New System.Drawing.Size(116, 66)
        Me.Ex_SolidPowerIntD2.StackOnLevel = 0
        Me.Ex_SolidPowerIntD2.TabIndex = 212
        Me.Ex_SolidPowerIntD2.Tag = "6"
        Me.Ex_SolidPowerIntD2.TileBottom = 0
        Me.Ex_SolidPowerIntD2.TileHeight = TDIPAD.TileHeights.TH_22
        Me.Ex_SolidPowerIntD2.Type = TDIPAD.TileTypes.SolidPowerIntD
        Me.Ex_SolidPowerIntD2.VeritcalPosition = 0
        Me.Ex_SolidPowerIntD2.VertPowerCommOrientation = TDIPAD.VertPowerCommOrientations.N
        Me.Ex_SolidPowerIntD2.WhiteboardTrayOption = TDIPAD.WhiteboardTrayOptions.N
        '
        'Ex_SolidPowerIntD1
        '
        Me.Ex_SolidPowerIntD1.ACADColor = "999"
        Me.Ex_SolidPowerIntD1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Ex_SolidPowerIntD1.BackgroundImage = My.Resources.Resources.SolidPowerInt13
        Me.Ex_SolidPowerIntD1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_SolidPowerIntD1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_SolidPowerIntD1.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Ex_SolidPowerIntD1.Caption = "Solid Int. Power"
        Me.Ex_SolidPowerIntD1.Complete = False
        Me.Ex_SolidPowerIntD1.Imported = False
        Me.Ex_SolidPowerIntD1.Index = 0
        Me.Ex_SolidPowerIntD1.InternationalPowerCutOut = TDIPAD.InternationalPowerCutOuts.None
        Me.Ex_SolidPowerIntD1.Level = 0
        Me.Ex_SolidPowerIntD1.Location = New System.Drawing.Point(10, 138)
        Me.Ex_SolidPowerIntD1.Name = "Ex_SolidPowerIntD1"
        Me.Ex_SolidPowerIntD1.PanelLocation = TDIPAD.PanelLocations.PanelOutside
        Me.Ex_SolidPowerIntD1.PartNumber = Nothing
        Me.Ex_SolidPowerIntD1.Picture = My.Resources.Resources.SolidPowerInt13
        Me.Ex_SolidPowerIntD1.Place_Type = TDIPAD.TileTypes.None_PT
        Me.Ex_SolidPowerIntD1.Placeable = DragButton.PlacementConstants.Place_Default
        Me.Ex_SolidPowerIntD1.Placed = False
        Me.Ex_SolidPowerIntD1.PlacedLeft = 0
        Me.Ex_SolidPowerIntD1.PlacedLevel = 0
        Me.Ex_SolidPowerIntD1.PlacedLocation = TDIPAD.PanelLocations.PanelOutside
        Me.Ex_SolidPowerIntD1.PlacedTop = 0
        Me.Ex_SolidPowerIntD1.PowerCommOrientation = TDIPAD.PowerCommOrientations.N
        Me.Ex_SolidPowerIntD1.PowerOutletConfiguration = TDIPAD.PowerOutletConfigurations.None
        Me.Ex_SolidPowerIntD1.Size = New System.Drawing.Size(116, 39)
        Me.Ex_SolidPowerIntD1.StackOnLevel = 0
        Me.Ex_SolidPowerIntD1.TabIndex = 211
        Me.Ex_SolidPowerIntD1.Tag = "4"
        Me.Ex_SolidPowerIntD1.TileBottom = 0
        Me.Ex_SolidPowerIntD1.TileHeight = TDIPAD.TileHeights.TH_13
        Me.Ex_SolidPowerIntD1.Type = TDIPAD.TileTypes.SolidPowerIntD
        Me.Ex_SolidPowerIntD1.VeritcalPosition = 0
        Me.Ex_SolidPowerIntD1.VertPowerCommOrientation = TDIPAD.VertPowerCommOrientations.N
        Me.Ex_SolidPowerIntD1.WhiteboardTrayOption = TDIPAD.WhiteboardTrayOptions.N
        '
        'Ex_SolidPowerIntD0
        '
        Me.Ex_SolidPowerIntD0.ACADColor = "999"
        Me.Ex_SolidPowerIntD0.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Ex_SolidPowerIntD0.BackgroundImage = My.Resources.Resources.SolidPowerInt7
        Me.Ex_SolidPowerIntD0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_SolidPowerIntD0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_SolidPowerIntD0.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Ex_SolidPowerIntD0.Caption = "Solid Int. Power"
        Me.Ex_SolidPowerIntD0.Complete = False
        Me.Ex_SolidPowerIntD0.Imported = False
        Me.Ex_SolidPowerIntD0.Index = 0
        Me.Ex_SolidPowerIntD0.InternationalPowerCutOut = TDIPAD.InternationalPowerCutOuts.None
        Me.Ex_SolidPowerIntD0.Level = 0
        Me.Ex_SolidPowerIntD0.Location = New System.Drawing.Point(10, 57)
        Me.Ex_SolidPowerIntD0.Name = "Ex_SolidPowerIntD0"
        Me.Ex_SolidPowerIntD0.PanelLocation = TDIPAD.PanelLocations.PanelOutside
        Me.Ex_SolidPowerIntD0.PartNumber = Nothing
        Me.Ex_SolidPowerIntD0.Picture = My.Resources.Resources.SolidPowerInt7
        Me.Ex_SolidPowerIntD0.Place_Type = TDIPAD.TileTypes.None_PT
        Me.Ex_SolidPowerIntD0.Placeable = DragButton.PlacementConstants.Place_Default
        Me.Ex_SolidPowerIntD0.Placed = False
        Me.Ex_SolidPowerIntD0.PlacedLeft = 0
        Me.Ex_SolidPowerIntD0.PlacedLevel = 0
        Me.Ex_SolidPowerIntD0.PlacedLocation = TDIPAD.PanelLocations.PanelOutside
        Me.Ex_SolidPowerIntD0.PlacedTop = 0
        Me.Ex_SolidPowerIntD0.PowerCommOrientation = TDIPAD.PowerCommOrientations.N
        Me.Ex_SolidPowerIntD0.PowerOutletConfiguration = TDIPAD.PowerOutletConfigurations.None
        Me.Ex_SolidPowerIntD0.Size = New System.Drawing.Size(116, 21)
        Me.Ex_SolidPowerIntD0.StackOnLevel = 0
        Me.Ex_SolidPowerIntD0.TabIndex = 210
        Me.Ex_SolidPowerIntD0.Tag = "2"
        Me.Ex_SolidPowerIntD0.TileBottom = 0
        Me.Ex_SolidPowerIntD0.TileHeight = TDIPAD.TileHeights.TH_7
        Me.Ex_SolidPowerIntD0.Type = TDIPAD.TileTypes.SolidPowerIntD
        Me.Ex_SolidPowerIntD0.VeritcalPosition = 0
        Me.Ex_SolidPowerIntD0.VertPowerCommOrientation = TDIPAD.VertPowerCommOrientations.N
        Me.Ex_SolidPowerIntD0.WhiteboardTrayOption = TDIPAD.WhiteboardTrayOptions.N
        '
        'Ex_MBaseFeedL0
        '
        Me.Ex_MBaseFeedL0.ACADColor = "999"
        Me.Ex_MBaseFeedL0.BackColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.Ex_MBaseFeedL0.BackgroundImage = My.Resources.Resources.MetalBaseFeed6
        Me.Ex_MBaseFeedL0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_MBaseFeedL0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_MBaseFeedL0.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(165, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.Ex_MBaseFeedL0.Caption = "Metal BaseFeed"
        Me.Ex_MBaseFeedL0.Complete = False
        Me.Ex_MBaseFeedL0.Imported = False
        Me.Ex_MBaseFeedL0.Index = 0
        Me.Ex_MBaseFeedL0.InternationalPowerCutOut = TDIPAD.InternationalPowerCutOuts.None
        Me.Ex_MBaseFeedL0.Level = 0
        Me.Ex_MBaseFeedL0.Location = New System.Drawing.Point(140, 57)
        Me.Ex_MBaseFeedL0.Name = "Ex_MBaseFeedL0"
        Me.Ex_MBaseFeedL0.PanelLocation = TDIPAD.PanelLocations.PanelOutside
        Me.Ex_MBaseFeedL0.PartNumber = Nothing
        Me.Ex_MBaseFeedL0.Picture = My.Resources.Resources.MetalBaseFeed6
        Me.Ex_MBaseFeedL0.Place_Type = TDIPAD.TileTypes.None_PT
        Me.Ex_MBaseFeedL0.Placeable = DragButton.PlacementConstants.Place_Default
        Me.Ex_MBaseFeedL0.Placed = False
        Me.Ex_MBaseFeedL0.PlacedLeft = 0
        Me.Ex_MBaseFeedL0.PlacedLevel = 0
        Me.Ex_MBaseFeedL0.PlacedLocation = TDIPAD.PanelLocations.PanelOutside
        Me.Ex_MBaseFeedL0.PlacedTop = 0
        Me.Ex_MBaseFeedL0.PowerCommOrientation = TDIPAD.PowerCommOrientations.N
        Me.Ex_MBaseFeedL0.PowerOutletConfiguration = TDIPAD.PowerOutletConfigurations.None
        Me.Ex_MBaseFeedL0.Size = New System.Drawing.Size(116, 18)
        Me.Ex_MBaseFeedL0.StackOnLevel = 0
        Me.Ex_MBaseFeedL0.TabIndex = 191
        Me.Ex_MBaseFeedL0.Tag = "1"
        Me.Ex_MBaseFeedL0.TileBottom = 0
        Me.Ex_MBaseFeedL0.TileHeight = TDIPAD.TileHeights.TH_6
        Me.Ex_MBaseFeedL0.Type = TDIPAD.TileTypes.MetalBaseFeedL
        Me.Ex_MBaseFeedL0.VeritcalPosition = 0
        Me.Ex_MBaseFeedL0.VertPowerCommOrientation = TDIPAD.VertPowerCommOrientations.N
        Me.Ex_MBaseFeedL0.WhiteboardTrayOption = TDIPAD.WhiteboardTrayOptions.N
        '
        'Ex_FBaseFeedL0
        '
        Me.Ex_FBaseFeedL0.ACADColor = "999"
        Me.Ex_FBaseFeedL0.BackColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_FBaseFeedL0.BackgroundImage = My.Resources.Resources.FabricBaseFeed6
        Me.Ex_FBaseFeedL0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_FBaseFeedL0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_FBaseFeedL0.ButtonColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(152, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.Ex_FBaseFeedL0.Caption = "Fabric BaseFeed"
        Me.Ex_FBaseFeedL0.Complete = False
        Me.Ex_FBaseFeedL0.Imported = False
        Me.Ex_FBaseFeedL0.Index = 0
        Me.Ex_FBaseFeedL0.InternationalPowerCutOut = TDIPAD.InternationalPowerCutOuts.None
        Me.Ex_FBaseFeedL0.Level = 0
        Me.Ex_FBaseFeedL0.Location = New System.Drawing.Point(10, 57)
        Me.Ex_FBaseFeedL0.Name = "Ex_FBaseFeedL0"
        Me.Ex_FBaseFeedL0.PanelLocation = TDIPAD.PanelLocations.PanelOutside
        Me.Ex_FBaseFeedL0.PartNumber = Nothing
        Me.Ex_FBaseFeedL0.Picture = My.Resources.Resources.FabricBaseFeed6
        Me.Ex_FBaseFeedL0.Place_Type = TDIPAD.TileTypes.None_PT
        Me.Ex_FBaseFeedL0.Placeable = DragButton.PlacementConstants.Place_Default
        Me.Ex_FBaseFeedL0.Placed = False
        Me.Ex_FBaseFeedL0.PlacedLeft = 0
        Me.Ex_FBaseFeedL0.PlacedLevel = 0
        Me.Ex_FBaseFeedL0.PlacedLocation = TDIPAD.PanelLocations.PanelOutside
        Me.Ex_FBaseFeedL0.PlacedTop = 0
        Me.Ex_FBaseFeedL0.PowerCommOrientation = TDIPAD.PowerCommOrientations.N
        Me.Ex_FBaseFeedL0.PowerOutletConfiguration = TDIPAD.PowerOutletConfigurations.None
        Me.Ex_FBaseFeedL0.Size = New System.Drawing.Size(116, 18)
        Me.Ex_FBaseFeedL0.StackOnLevel = 0
        Me.Ex_FBaseFeedL0.TabIndex = 171
        Me.Ex_FBaseFeedL0.Tag = "1"
        Me.Ex_FBaseFeedL0.TileBottom = 0
        Me.Ex_FBaseFeedL0.TileHeight = TDIPAD.TileHeights.TH_6
        Me.Ex_FBaseFeedL0.Type = TDIPAD.TileTypes.FabricBaseFeedL
        Me.Ex_FBaseFeedL0.VeritcalPosition = 0
        Me.Ex_FBaseFeedL0.VertPowerCommOrientation = TDIPAD.VertPowerCommOrientations.N
        Me.Ex_FBaseFeedL0.WhiteboardTrayOption = TDIPAD.WhiteboardTrayOptions.N
        '
        'MarkOutside_3
        '
        Me.MarkOutside_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MarkOutside_3.BackColor = System.Drawing.Color.Black
        Me.MarkOutside_3.Location = New System.Drawing.Point(0, 65)
        Me.MarkOutside_3.Name = "MarkOutside_3"
        Me.MarkOutside_3.Size = New System.Drawing.Size(10, 1)
        Me.MarkOutside_3.TabIndex = 192
        '
        'MarkOutside_2
        '
        Me.MarkOutside_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MarkOutside_2.BackColor = System.Drawing.Color.Black
        Me.MarkOutside_2.Location = New System.Drawing.Point(0, 92)
        Me.MarkOutside_2.Name = "MarkOutside_2"
        Me.MarkOutside_2.Size = New System.Drawing.Size(10, 1)
        Me.MarkOutside_2.TabIndex = 191
        '
        'MarkOutside_1
        '
        Me.MarkOutside_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MarkOutside_1.BackColor = System.Drawing.Color.Black
        Me.MarkOutside_1.Location = New System.Drawing.Point(0, 110)
        Me.MarkOutside_1.Name = "MarkOutside_1"
        Me.MarkOutside_1.Size = New System.Drawing.Size(10, 1)
        Me.MarkOutside_1.TabIndex = 190
        '
        'MarkInside_3
        '
        Me.MarkInside_3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MarkInside_3.BackColor = System.Drawing.Color.Black
        Me.MarkInside_3.Location = New System.Drawing.Point(0, 65)
        Me.MarkInside_3.Name = "MarkInside_3"
        Me.MarkInside_3.Size = New System.Drawing.Size(10, 1)
        Me.MarkInside_3.TabIndex = 195
        '
        'MarkInside_2
        '
        Me.MarkInside_2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MarkInside_2.BackColor = System.Drawing.Color.Black
        Me.MarkInside_2.Location = New System.Drawing.Point(0, 92)
        Me.MarkInside_2.Name = "MarkInside_2"
        Me.MarkInside_2.Size = New System.Drawing.Size(10, 1)
        Me.MarkInside_2.TabIndex = 194
        '
        'MarkInside_1
        '
        Me.MarkInside_1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.MarkInside_1.BackColor = System.Drawing.Color.Black
        Me.MarkInside_1.Location = New System.Drawing.Point(0, 110)
        Me.MarkInside_1.Name = "MarkInside_1"
        Me.MarkInside_1.Size = New System.Drawing.Size(10, 1)
        Me.MarkInside_1.TabIndex = 193
        '
        'frmPanelBuilder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(795, 519)
        Me.Controls.Add(Me.TDIPAD0)
        Me.Controls.Add(Me.Tdipad13)
        Me.Controls.Add(Me.Tdipad14)
        Me.Controls.Add(Me.Tdipad9)
        Me.Controls.Add(Me.Tdipad10)
        Me.Controls.Add(Me.Tdipad11)
        Me.Controls.Add(Me.Tdipad12)
        Me.Controls.Add(Me.Tdipad5)
        Me.Controls.Add(Me.Tdipad6)
        Me.Controls.Add(Me.Tdipad7)
        Me.Controls.Add(Me.Tdipad8)
        Me.Controls.Add(Me.Tdipad3)
        Me.Controls.Add(Me.Tdipad4)
        Me.Controls.Add(Me.Tdipad2)
        Me.Controls.Add(Me.Tdipad1)
        Me.Controls.Add(Me.pnlGroup)
        Me.Controls.Add(Me.MnuToolBar)
        Me.Controls.Add(Me.StatusBar)
        Me.Controls.Add(Me.mnuMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "frmPanelBuilder"
        Me.Text = "frmPanelBuilder"
        Me.TopMost = True
        Me.MnuToolBar.ResumeLayout(False)
        Me.MnuToolBar.PerformLayout()
        Me.mnuPopup_File.ResumeLayout(False)
        Me.StatusBar.ResumeLayout(False)
        Me.StatusBar.PerformLayout()
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        Me.mnuPopupPanel.ResumeLayout(False)
        Me.mnuPopupTile.ResumeLayout(False)
        Me.pnlGroup.ResumeLayout(False)
        Me.fraSave.ResumeLayout(False)
        Me.fraSave.PerformLayout()
        Me.pnlDesign.ResumeLayout(False)
        Me.pnlType.ResumeLayout(False)
        Me.pnlType.PerformLayout()
        CType(Me.outsidePic_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OutsidePanel_1.ResumeLayout(False)
        CType(Me.outsidePic_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InsidePanel_0.ResumeLayout(False)
        Me.OutsidePanel_0.ResumeLayout(False)
        CType(Me.picTopTrimOption, System.ComponentModel.ISupportInitialize).EndInit()
        Me.picHeightBox.ResumeLayout(False)
        Me.picHeightBox.PerformLayout()
        Me.fraPanelInfo.ResumeLayout(False)
        Me.fraPanelInfo.PerformLayout()
        Me.pnlTileProperty.ResumeLayout(False)
        Me.pnlTileProperty.PerformLayout()
        Me.Tab_Page7.ResumeLayout(False)
        Me.tabSingleGlazedD.ResumeLayout(False)
        Me.tabSingleGlazedD.PerformLayout()
        Me.tabDoubleGlazedD.ResumeLayout(False)
        Me.tabDoubleGlazedD.PerformLayout()
        Me.tabSingleGlazedL.ResumeLayout(False)
        Me.tabSingleGlazedL.PerformLayout()
        Me.tabDoubleGlazedL.ResumeLayout(False)
        Me.tabDoubleGlazedL.PerformLayout()
        Me.Tab_Page3.ResumeLayout(False)
        Me.TabPage18.ResumeLayout(False)
        Me.TabPage18.PerformLayout()
        Me.TabPage21.ResumeLayout(False)
        Me.TabPage21.PerformLayout()
        Me.Tab_Page10.ResumeLayout(False)
        Me.TabPage13.ResumeLayout(False)
        Me.TabPage13.PerformLayout()
        CType(Me.Ex_AddOnWinSgl_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_AddOnWinSgl_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_AddOnWinSgl_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_AddOnWinSgl_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_AddOnWinSgl_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_AddOnWinSgl_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.Ex_AddOnWinDbl_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_AddOnWinDbl_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_AddOnWinDbl_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_AddOnWinDbl_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_AddOnWinDbl_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_AddOnWinDbl_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page0.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage20.ResumeLayout(False)
        Me.TabPage20.PerformLayout()
        Me.Tab_Page5.ResumeLayout(False)
        Me.TabPage25.ResumeLayout(False)
        Me.TabPage25.PerformLayout()
        Me.Tab_Page8.ResumeLayout(False)
        Me.TabPage14.ResumeLayout(False)
        Me.TabPage14.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.Tab_Page13.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        CType(Me.Ex_ElevatedWindow3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_ElevatedWindow1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_ElevatedWindow0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_ElevatedWindow2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage12.PerformLayout()
        CType(Me.Ex_ElevatedDblWindow3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_ElevatedDblWindow1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_ElevatedDblWindow0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_ElevatedDblWindow2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page9.ResumeLayout(False)
        Me.tbElevatedPanelWall.ResumeLayout(False)
        Me.tbElevatedPanelWall.PerformLayout()
        CType(Me.Ex_Elevated_Wall3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Elevated_Wall1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Elevated_Wall2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Elevated_Wall0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbFlushPanelWall.ResumeLayout(False)
        Me.tbFlushPanelWall.PerformLayout()
        CType(Me.Ex_Flush_Wall3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Flush_Wall1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Flush_Wall0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Flush_Wall2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbConvertiblePanelWall.ResumeLayout(False)
        Me.tbConvertiblePanelWall.PerformLayout()
        CType(Me.Ex_Convertible_Wall3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Convertible_Wall1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Convertible_Wall0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_Convertible_Wall2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page11.ResumeLayout(False)
        Me.TabPage15.ResumeLayout(False)
        Me.TabPage15.PerformLayout()
        CType(Me.Ex_FlushSglWindow3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_FlushSglWindow1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_FlushSglWindow0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_FlushSglWindow2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        CType(Me.Ex_FlushDblWindow3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_FlushDblWindow1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_FlushDblWindow0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ex_FlushDblWindow2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Tab_Page1.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage19.ResumeLayout(False)
        Me.TabPage19.PerformLayout()
        Me.Tab_Page2.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.TabPage16.ResumeLayout(False)
        Me.TabPage16.PerformLayout()
        Me.Ex_IntPowerComm.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.Tab_Page6.ResumeLayout(False)
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        Me.TabPage17.ResumeLayout(False)
        Me.TabPage17.PerformLayout()
        Me.Tab_Page12.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
