Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Friend WithEvents Ex_FullHeightSolid1 As Global.QUALALIN.TDIPAD
    Friend WithEvents Ex_FullHeightSolid0 As Global.QUALALIN.TDIPAD
    Friend WithEvents Ex_Metal9 As Global.QUALALIN.TDIPAD
    Friend WithEvents Ex_Metal8 As Global.QUALALIN.TDIPAD
    Friend WithEvents Ex_Metal7 As Global.QUALALIN.TDIPAD
    Friend WithEvents Ex_Metal6 As Global.QUALALIN.TDIPAD
    Friend WithEvents Ex_Metal5 As Global.QUALALIN.TDIPAD
    Friend WithEvents Ex_Metal4 As Global.QUALALIN.TDIPAD
    Friend WithEvents Ex_Metal3 As Global.QUALALIN.TDIPAD
    Friend WithEvents Ex_Metal2 As Global.QUALALIN.TDIPAD
    Friend WithEvents Ex_Metal1 As Global.QUALALIN.TDIPAD
    Friend WithEvents Ex_Metal0 As Global.QUALALIN.TDIPAD
    Friend WithEvents Ex_MetalPowerL4 As Global.QUALALIN.TDIPAD
    Friend WithEvents Ex_MetalPowerL3 As Global.QUALALIN.TDIPAD
    Friend WithEvents Ex_MetalPowerL2 As Global.QUALALIN.TDIPAD
    Friend WithEvents Ex_MetalPowerL1 As Global.QUALALIN.TDIPAD
    Friend WithEvents Ex_MetalPowerL0 As Global.QUALALIN.TDIPAD
    Friend WithEvents Ex_MetalPowerIntL4 As Global.QUALALIN.TDIPAD
    Friend WithEvents Ex_MetalPowerIntL3 As Global.QUALALIN.TDIPAD
    Friend WithEvents Ex_MetalPowerIntL2 As Global.QUALALIN.TDIPAD
    Friend WithEvents Ex_MetalPowerIntL1 As Global.QUALALIN.TDIPAD
    Friend WithEvents Ex_MetalPowerIntL0 As Global.QUALALIN.TDIPAD
    Friend WithEvents Ex_TackD6 As Global.QUALALIN.TDIPAD
    Friend WithEvents Ex_TackD5 As Global.QUALALIN.TDIPAD
    Friend WithEvents Ex_TackD4 As Global.QUALALIN.TDIPAD
    Friend WithEvents Ex_TackD3 As Global.QUALALIN.TDIPAD
    Friend WithEvents Ex_TackD2 As Global.QUALALIN.TDIPAD

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Me.Ex_FullHeightSolid1.Complete = False
        Me.Ex_FullHeightSolid1.Imported = False
        Me.Ex_FullHeightSolid1.Index = 0
        Me.Ex_FullHeightSolid1.InternationalPowerCutOut = Global.QUALALIN.TDIPAD.InternationalPowerCutOuts.None
        Me.Ex_FullHeightSolid1.Level = 0
        Me.Ex_FullHeightSolid1.Location = New System.Drawing.Point(140, 57)
        Me.Ex_FullHeightSolid1.Name = "Ex_FullHeightSolid1"
        Me.Ex_FullHeightSolid1.PanelLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_FullHeightSolid1.PartNumber = Nothing
        Me.Ex_FullHeightSolid1.Picture = Nothing
        Me.Ex_FullHeightSolid1.Place_Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_FullHeightSolid1.Placeable = Global.QUALALIN.DragButton.PlacementConstants.Place_Default
        Me.Ex_FullHeightSolid1.Placed = False
        Me.Ex_FullHeightSolid1.PlacedLeft = 0
        Me.Ex_FullHeightSolid1.PlacedLevel = 0
        Me.Ex_FullHeightSolid1.PlacedLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_FullHeightSolid1.PlacedTop = 0
        Me.Ex_FullHeightSolid1.PowerCommOrientation = Global.QUALALIN.TDIPAD.PowerCommOrientations.N
        Me.Ex_FullHeightSolid1.PowerOutletConfiguration = Global.QUALALIN.TDIPAD.PowerOutletConfigurations.None
        Me.Ex_FullHeightSolid1.Size = New System.Drawing.Size(116, 123)
        Me.Ex_FullHeightSolid1.StackOnLevel = 0
        Me.Ex_FullHeightSolid1.TabIndex = 160
        Me.Ex_FullHeightSolid1.Tag = "14"
        Me.Ex_FullHeightSolid1.TileBottom = 0
        Me.Ex_FullHeightSolid1.TileHeight = Global.QUALALIN.TDIPAD.TileHeights.TH_41
        Me.Ex_FullHeightSolid1.Type = Global.QUALALIN.TDIPAD.TileTypes.FullHeightSolidD
        Me.Ex_FullHeightSolid1.VeritcalPosition = 0
        Me.Ex_FullHeightSolid1.VertPowerCommOrientation = Global.QUALALIN.TDIPAD.VertPowerCommOrientations.N
        Me.Ex_FullHeightSolid1.WhiteboardTrayOption = Global.QUALALIN.TDIPAD.WhiteboardTrayOptions.N
        '
        'Ex_FullHeightSolid0
        '
        Me.Ex_FullHeightSolid0.ACADColor = "999"
        Me.Ex_FullHeightSolid0.BackColor = System.Drawing.Color.FromArgb(128, 64, 0)
        Me.Ex_FullHeightSolid0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_FullHeightSolid0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_FullHeightSolid0.ButtonColor = System.Drawing.Color.FromArgb(128, 64, 0)
        Me.Ex_FullHeightSolid0.Caption = "Full-Height Solid"
        Me.Ex_FullHeightSolid0.Complete = False
        Me.Ex_FullHeightSolid0.Imported = False
        Me.Ex_FullHeightSolid0.Index = 0
        Me.Ex_FullHeightSolid0.InternationalPowerCutOut = Global.QUALALIN.TDIPAD.InternationalPowerCutOuts.None
        Me.Ex_FullHeightSolid0.Level = 0
        Me.Ex_FullHeightSolid0.Location = New System.Drawing.Point(10, 57)
        Me.Ex_FullHeightSolid0.Name = "Ex_FullHeightSolid0"
        Me.Ex_FullHeightSolid0.PanelLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_FullHeightSolid0.PartNumber = Nothing
        Me.Ex_FullHeightSolid0.Picture = Nothing
        Me.Ex_FullHeightSolid0.Place_Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_FullHeightSolid0.Placeable = Global.QUALALIN.DragButton.PlacementConstants.Place_Default
        Me.Ex_FullHeightSolid0.Placed = False
        Me.Ex_FullHeightSolid0.PlacedLeft = 0
        Me.Ex_FullHeightSolid0.PlacedLevel = 0
        Me.Ex_FullHeightSolid0.PlacedLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_FullHeightSolid0.PlacedTop = 0
        Me.Ex_FullHeightSolid0.PowerCommOrientation = Global.QUALALIN.TDIPAD.PowerCommOrientations.N
        Me.Ex_FullHeightSolid0.PowerOutletConfiguration = Global.QUALALIN.TDIPAD.PowerOutletConfigurations.None
        Me.Ex_FullHeightSolid0.Size = New System.Drawing.Size(116, 105)
        Me.Ex_FullHeightSolid0.StackOnLevel = 0
        Me.Ex_FullHeightSolid0.TabIndex = 159
        Me.Ex_FullHeightSolid0.Tag = "13"
        Me.Ex_FullHeightSolid0.TileBottom = 0
        Me.Ex_FullHeightSolid0.TileHeight = Global.QUALALIN.TDIPAD.TileHeights.TH_35
        Me.Ex_FullHeightSolid0.Type = Global.QUALALIN.TDIPAD.TileTypes.FullHeightSolidD
        Me.Ex_FullHeightSolid0.VeritcalPosition = 0
        Me.Ex_FullHeightSolid0.VertPowerCommOrientation = Global.QUALALIN.TDIPAD.VertPowerCommOrientations.N
        Me.Ex_FullHeightSolid0.WhiteboardTrayOption = Global.QUALALIN.TDIPAD.WhiteboardTrayOptions.N
        '
        'Ex_Metal9
        '
        Me.Ex_Metal9.ACADColor = "999"
        Me.Ex_Metal9.BackColor = System.Drawing.Color.FromArgb(165, 136, 135)
        Me.Ex_Metal9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Metal9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Metal9.ButtonColor = System.Drawing.Color.FromArgb(165, 136, 135)
        Me.Ex_Metal9.Caption = ""
        Me.Ex_Metal9.Complete = False
        Me.Ex_Metal9.Imported = False
        Me.Ex_Metal9.Index = 0
        Me.Ex_Metal9.InternationalPowerCutOut = Global.QUALALIN.TDIPAD.InternationalPowerCutOuts.None
        Me.Ex_Metal9.Level = 0
        Me.Ex_Metal9.Location = New System.Drawing.Point(140, 366)
        Me.Ex_Metal9.Name = "Ex_Metal9"
        Me.Ex_Metal9.PanelLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_Metal9.PartNumber = Nothing
        Me.Ex_Metal9.Picture = Nothing
        Me.Ex_Metal9.Place_Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_Metal9.Placeable = Global.QUALALIN.DragButton.PlacementConstants.Place_Default
        Me.Ex_Metal9.Placed = False
        Me.Ex_Metal9.PlacedLeft = 0
        Me.Ex_Metal9.PlacedLevel = 0
        Me.Ex_Metal9.PlacedLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_Metal9.PlacedTop = 0
        Me.Ex_Metal9.PowerCommOrientation = Global.QUALALIN.TDIPAD.PowerCommOrientations.N
        Me.Ex_Metal9.PowerOutletConfiguration = Global.QUALALIN.TDIPAD.PowerOutletConfigurations.None
        Me.Ex_Metal9.Size = New System.Drawing.Size(116, 111)
        Me.Ex_Metal9.StackOnLevel = 0
        Me.Ex_Metal9.TabIndex = 160
        Me.Ex_Metal9.Tag = "12"
        Me.Ex_Metal9.TileBottom = 0
        Me.Ex_Metal9.TileHeight = Global.QUALALIN.TDIPAD.TileHeights.TH_37
        Me.Ex_Metal9.Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_Metal9.VeritcalPosition = 0
        Me.Ex_Metal9.VertPowerCommOrientation = Global.QUALALIN.TDIPAD.VertPowerCommOrientations.N
        Me.Ex_Metal9.WhiteboardTrayOption = Global.QUALALIN.TDIPAD.WhiteboardTrayOptions.N
        '
        'Ex_Metal8
        '
        Me.Ex_Metal8.ACADColor = "999"
        Me.Ex_Metal8.BackColor = System.Drawing.Color.FromArgb(165, 136, 135)
        Me.Ex_Metal8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Metal8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Metal8.ButtonColor = System.Drawing.Color.FromArgb(165, 136, 135)
        Me.Ex_Metal8.Caption = ""
        Me.Ex_Metal8.Complete = False
        Me.Ex_Metal8.Imported = False
        Me.Ex_Metal8.Index = 0
        Me.Ex_Metal8.InternationalPowerCutOut = Global.QUALALIN.TDIPAD.InternationalPowerCutOuts.None
        Me.Ex_Metal8.Level = 0
        Me.Ex_Metal8.Location = New System.Drawing.Point(140, 208)
        Me.Ex_Metal8.Name = "Ex_Metal8"
        Me.Ex_Metal8.PanelLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_Metal8.PartNumber = Nothing
        Me.Ex_Metal8.Picture = Nothing
        Me.Ex_Metal8.Place_Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_Metal8.Placeable = Global.QUALALIN.DragButton.PlacementConstants.Place_Default
        Me.Ex_Metal8.Placed = False
        Me.Ex_Metal8.PlacedLeft = 0
        Me.Ex_Metal8.PlacedLevel = 0
        Me.Ex_Metal8.PlacedLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_Metal8.PlacedTop = 0
        Me.Ex_Metal8.PowerCommOrientation = Global.QUALALIN.TDIPAD.PowerCommOrientations.N
        Me.Ex_Metal8.PowerOutletConfiguration = Global.QUALALIN.TDIPAD.PowerOutletConfigurations.None
        Me.Ex_Metal8.Size = New System.Drawing.Size(116, 90)
        Me.Ex_Metal8.StackOnLevel = 0
        Me.Ex_Metal8.TabIndex = 159
        Me.Ex_Metal8.Tag = "11"
        Me.Ex_Metal8.TileBottom = 0
        Me.Ex_Metal8.TileHeight = Global.QUALALIN.TDIPAD.TileHeights.TH_30
        Me.Ex_Metal8.Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_Metal8.VeritcalPosition = 0
        Me.Ex_Metal8.VertPowerCommOrientation = Global.QUALALIN.TDIPAD.VertPowerCommOrientations.N
        Me.Ex_Metal8.WhiteboardTrayOption = Global.QUALALIN.TDIPAD.WhiteboardTrayOptions.N
        '
        'Ex_Metal7
        '
        Me.Ex_Metal7.ACADColor = "999"
        Me.Ex_Metal7.BackColor = System.Drawing.Color.FromArgb(165, 136, 135)
        Me.Ex_Metal7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Metal7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Metal7.ButtonColor = System.Drawing.Color.FromArgb(165, 136, 135)
        Me.Ex_Metal7.Caption = ""
        Me.Ex_Metal7.Complete = False
        Me.Ex_Metal7.Imported = False
        Me.Ex_Metal7.Index = 0
        Me.Ex_Metal7.InternationalPowerCutOut = Global.QUALALIN.TDIPAD.InternationalPowerCutOuts.None
        Me.Ex_Metal7.Level = 0
        Me.Ex_Metal7.Location = New System.Drawing.Point(140, 57)
        Me.Ex_Metal7.Name = "Ex_Metal7"
        Me.Ex_Metal7.PanelLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_Metal7.PartNumber = Nothing
        Me.Ex_Metal7.Picture = Nothing
        Me.Ex_Metal7.Place_Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_Metal7.Placeable = Global.QUALALIN.DragButton.PlacementConstants.Place_Default
        Me.Ex_Metal7.Placed = False
        Me.Ex_Metal7.PlacedLeft = 0
        Me.Ex_Metal7.PlacedLevel = 0
        Me.Ex_Metal7.PlacedLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_Metal7.PlacedTop = 0
        Me.Ex_Metal7.PowerCommOrientation = Global.QUALALIN.TDIPAD.PowerCommOrientations.N
        Me.Ex_Metal7.PowerOutletConfiguration = Global.QUALALIN.TDIPAD.PowerOutletConfigurations.None
        Me.Ex_Metal7.Size = New System.Drawing.Size(116, 84)
        Me.Ex_Metal7.StackOnLevel = 0
        Me.Ex_Metal7.TabIndex = 158
        Me.Ex_Metal7.Tag = "9"
        Me.Ex_Metal7.TileBottom = 0
        Me.Ex_Metal7.TileHeight = Global.QUALALIN.TDIPAD.TileHeights.TH_28
        Me.Ex_Metal7.Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_Metal7.VeritcalPosition = 0
        Me.Ex_Metal7.VertPowerCommOrientation = Global.QUALALIN.TDIPAD.VertPowerCommOrientations.N
        Me.Ex_Metal7.WhiteboardTrayOption = Global.QUALALIN.TDIPAD.WhiteboardTrayOptions.N
        '
        'Ex_Metal6
        '
        Me.Ex_Metal6.ACADColor = "999"
        Me.Ex_Metal6.BackColor = System.Drawing.Color.FromArgb(165, 136, 135)
        Me.Ex_Metal6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Metal6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Metal6.ButtonColor = System.Drawing.Color.FromArgb(165, 136, 135)
        Me.Ex_Metal6.Caption = ""
        Me.Ex_Metal6.Complete = False
        Me.Ex_Metal6.Imported = False
        Me.Ex_Metal6.Index = 0
        Me.Ex_Metal6.InternationalPowerCutOut = Global.QUALALIN.TDIPAD.InternationalPowerCutOuts.None
        Me.Ex_Metal6.Level = 0
        Me.Ex_Metal6.Location = New System.Drawing.Point(10, 405)
        Me.Ex_Metal6.Name = "Ex_Metal6"
        Me.Ex_Metal6.PanelLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_Metal6.PartNumber = Nothing
        Me.Ex_Metal6.Picture = Nothing
        Me.Ex_Metal6.Place_Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_Metal6.Placeable = Global.QUALALIN.DragButton.PlacementConstants.Place_Default
        Me.Ex_Metal6.Placed = False
        Me.Ex_Metal6.PlacedLeft = 0
        Me.Ex_Metal6.PlacedLevel = 0
        Me.Ex_Metal6.PlacedLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_Metal6.PlacedTop = 0
        Me.Ex_Metal6.PowerCommOrientation = Global.QUALALIN.TDIPAD.PowerCommOrientations.N
        Me.Ex_Metal6.PowerOutletConfiguration = Global.QUALALIN.TDIPAD.PowerOutletConfigurations.None
        Me.Ex_Metal6.Size = New System.Drawing.Size(116, 72)
        Me.Ex_Metal6.StackOnLevel = 0
        Me.Ex_Metal6.TabIndex = 157
        Me.Ex_Metal6.Tag = "8"
        Me.Ex_Metal6.TileBottom = 0
        Me.Ex_Metal6.TileHeight = Global.QUALALIN.TDIPAD.TileHeights.TH_24
        Me.Ex_Metal6.Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_Metal6.VeritcalPosition = 0
        Me.Ex_Metal6.VertPowerCommOrientation = Global.QUALALIN.TDIPAD.VertPowerCommOrientations.N
        Me.Ex_Metal6.WhiteboardTrayOption = Global.QUALALIN.TDIPAD.WhiteboardTrayOptions.N
        '
        'Ex_Metal5
        '
        Me.Ex_Metal5.ACADColor = "999"
        Me.Ex_Metal5.BackColor = System.Drawing.Color.FromArgb(165, 136, 135)
        Me.Ex_Metal5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Metal5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Metal5.ButtonColor = System.Drawing.Color.FromArgb(165, 136, 135)
        Me.Ex_Metal5.Caption = ""
        Me.Ex_Metal5.Complete = False
        Me.Ex_Metal5.Imported = False
        Me.Ex_Metal5.Index = 0
        Me.Ex_Metal5.InternationalPowerCutOut = Global.QUALALIN.TDIPAD.InternationalPowerCutOuts.None
        Me.Ex_Metal5.Level = 0
        Me.Ex_Metal5.Location = New System.Drawing.Point(10, 317)
        Me.Ex_Metal5.Name = "Ex_Metal5"
        Me.Ex_Metal5.PanelLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_Metal5.PartNumber = Nothing
        Me.Ex_Metal5.Picture = Nothing
        Me.Ex_Metal5.Place_Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_Metal5.Placeable = Global.QUALALIN.DragButton.PlacementConstants.Place_Default
        Me.Ex_Metal5.Placed = False
        Me.Ex_Metal5.PlacedLeft = 0
        Me.Ex_Metal5.PlacedLevel = 0
        Me.Ex_Metal5.PlacedLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_Metal5.PlacedTop = 0
        Me.Ex_Metal5.PowerCommOrientation = Global.QUALALIN.TDIPAD.PowerCommOrientations.N
        Me.Ex_Metal5.PowerOutletConfiguration = Global.QUALALIN.TDIPAD.PowerOutletConfigurations.None
        Me.Ex_Metal5.Size = New System.Drawing.Size(116, 66)
        Me.Ex_Metal5.StackOnLevel = 0
        Me.Ex_Metal5.TabIndex = 156
        Me.Ex_Metal5.Tag = "6"
        Me.Ex_Metal5.TileBottom = 0
        Me.Ex_Metal5.TileHeight = Global.QUALALIN.TDIPAD.TileHeights.TH_22
        Me.Ex_Metal5.Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_Metal5.VeritcalPosition = 0
        Me.Ex_Metal5.VertPowerCommOrientation = Global.QUALALIN.TDIPAD.VertPowerCommOrientations.N
        Me.Ex_Metal5.WhiteboardTrayOption = Global.QUALALIN.TDIPAD.WhiteboardTrayOptions.N
        '
        'Ex_Metal4
        '
        Me.Ex_Metal4.ACADColor = "999"
        Me.Ex_Metal4.BackColor = System.Drawing.Color.FromArgb(165, 136, 135)
        Me.Ex_Metal4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Metal4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Metal4.ButtonColor = System.Drawing.Color.FromArgb(165, 136, 135)
        Me.Ex_Metal4.Caption = ""
        Me.Ex_Metal4.Complete = False
        Me.Ex_Metal4.Imported = False
        Me.Ex_Metal4.Index = 0
        Me.Ex_Metal4.InternationalPowerCutOut = Global.QUALALIN.TDIPAD.InternationalPowerCutOuts.None
        Me.Ex_Metal4.Level = 0
        Me.Ex_Metal4.Location = New System.Drawing.Point(10, 250)
        Me.Ex_Metal4.Name = "Ex_Metal4"
        Me.Ex_Metal4.PanelLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_Metal4.PartNumber = Nothing
        Me.Ex_Metal4.Picture = Nothing
        Me.Ex_Metal4.Place_Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_Metal4.Placeable = Global.QUALALIN.DragButton.PlacementConstants.Place_Default
        Me.Ex_Metal4.Placed = False
        Me.Ex_Metal4.PlacedLeft = 0
        Me.Ex_Metal4.PlacedLevel = 0
        Me.Ex_Metal4.PlacedLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_Metal4.PlacedTop = 0
        Me.Ex_Metal4.PowerCommOrientation = Global.QUALALIN.TDIPAD.PowerCommOrientations.N
        Me.Ex_Metal4.PowerOutletConfiguration = Global.QUALALIN.TDIPAD.PowerOutletConfigurations.None
        Me.Ex_Metal4.Size = New System.Drawing.Size(116, 45)
        Me.Ex_Metal4.StackOnLevel = 0
        Me.Ex_Metal4.TabIndex = 155
        Me.Ex_Metal4.Tag = "5"
        Me.Ex_Metal4.TileBottom = 0
        Me.Ex_Metal4.TileHeight = Global.QUALALIN.TDIPAD.TileHeights.TH_15
        Me.Ex_Metal4.Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_Metal4.VeritcalPosition = 0
        Me.Ex_Metal4.VertPowerCommOrientation = Global.QUALALIN.TDIPAD.VertPowerCommOrientations.N
        Me.Ex_Metal4.WhiteboardTrayOption = Global.QUALALIN.TDIPAD.WhiteboardTrayOptions.N
        '
        'Ex_Metal3
        '
        Me.Ex_Metal3.ACADColor = "999"
        Me.Ex_Metal3.BackColor = System.Drawing.Color.FromArgb(165, 136, 135)
        Me.Ex_Metal3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Metal3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Metal3.ButtonColor = System.Drawing.Color.FromArgb(165, 136, 135)
        Me.Ex_Metal3.Caption = ""
        Me.Ex_Metal3.Complete = False
        Me.Ex_Metal3.Imported = False
        Me.Ex_Metal3.Index = 0
        Me.Ex_Metal3.InternationalPowerCutOut = Global.QUALALIN.TDIPAD.InternationalPowerCutOuts.None
        Me.Ex_Metal3.Level = 0
        Me.Ex_Metal3.Location = New System.Drawing.Point(10, 189)
        Me.Ex_Metal3.Name = "Ex_Metal3"
        Me.Ex_Metal3.PanelLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_Metal3.PartNumber = Nothing
        Me.Ex_Metal3.Picture = Nothing
        Me.Ex_Metal3.Place_Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_Metal3.Placeable = Global.QUALALIN.DragButton.PlacementConstants.Place_Default
        Me.Ex_Metal3.Placed = False
        Me.Ex_Metal3.PlacedLeft = 0
        Me.Ex_Metal3.PlacedLevel = 0
        Me.Ex_Metal3.PlacedLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_Metal3.PlacedTop = 0
        Me.Ex_Metal3.PowerCommOrientation = Global.QUALALIN.TDIPAD.PowerCommOrientations.N
        Me.Ex_Metal3.PowerOutletConfiguration = Global.QUALALIN.TDIPAD.PowerOutletConfigurations.None
        Me.Ex_Metal3.Size = New System.Drawing.Size(116, 39)
        Me.Ex_Metal3.StackOnLevel = 0
        Me.Ex_Metal3.TabIndex = 154
        Me.Ex_Metal3.Tag = "4"
        Me.Ex_Metal3.TileBottom = 0
        Me.Ex_Metal3.TileHeight = Global.QUALALIN.TDIPAD.TileHeights.TH_13
        Me.Ex_Metal3.Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_Metal3.VeritcalPosition = 0
        Me.Ex_Metal3.VertPowerCommOrientation = Global.QUALALIN.TDIPAD.VertPowerCommOrientations.N
        Me.Ex_Metal3.WhiteboardTrayOption = Global.QUALALIN.TDIPAD.WhiteboardTrayOptions.N
        '
        'Ex_Metal2
        '
        Me.Ex_Metal2.ACADColor = "999"
        Me.Ex_Metal2.BackColor = System.Drawing.Color.FromArgb(165, 136, 135)
        Me.Ex_Metal2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Metal2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Metal2.ButtonColor = System.Drawing.Color.FromArgb(165, 136, 135)
        Me.Ex_Metal2.Caption = ""
        Me.Ex_Metal2.Complete = False
        Me.Ex_Metal2.Imported = False
        Me.Ex_Metal2.Index = 0
        Me.Ex_Metal2.InternationalPowerCutOut = Global.QUALALIN.TDIPAD.InternationalPowerCutOuts.None
        Me.Ex_Metal2.Level = 0
        Me.Ex_Metal2.Location = New System.Drawing.Point(10, 140)
        Me.Ex_Metal2.Name = "Ex_Metal2"
        Me.Ex_Metal2.PanelLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_Metal2.PartNumber = Nothing
        Me.Ex_Metal2.Picture = Nothing
        Me.Ex_Metal2.Place_Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_Metal2.Placeable = Global.QUALALIN.DragButton.PlacementConstants.Place_Default
        Me.Ex_Metal2.Placed = False
        Me.Ex_Metal2.PlacedLeft = 0
        Me.Ex_Metal2.PlacedLevel = 0
        Me.Ex_Metal2.PlacedLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_Metal2.PlacedTop = 0
        Me.Ex_Metal2.PowerCommOrientation = Global.QUALALIN.TDIPAD.PowerCommOrientations.N
        Me.Ex_Metal2.PowerOutletConfiguration = Global.QUALALIN.TDIPAD.PowerOutletConfigurations.None
        Me.Ex_Metal2.Size = New System.Drawing.Size(116, 27)
        Me.Ex_Metal2.StackOnLevel = 0
        Me.Ex_Metal2.TabIndex = 153
        Me.Ex_Metal2.Tag = "3"
        Me.Ex_Metal2.TileBottom = 0
        Me.Ex_Metal2.TileHeight = Global.QUALALIN.TDIPAD.TileHeights.TH_9
        Me.Ex_Metal2.Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_Metal2.VeritcalPosition = 0
        Me.Ex_Metal2.VertPowerCommOrientation = Global.QUALALIN.TDIPAD.VertPowerCommOrientations.N
        Me.Ex_Metal2.WhiteboardTrayOption = Global.QUALALIN.TDIPAD.WhiteboardTrayOptions.N
        '
        'Ex_Metal1
        '
        Me.Ex_Metal1.ACADColor = "999"
        Me.Ex_Metal1.BackColor = System.Drawing.Color.FromArgb(165, 136, 135)
        Me.Ex_Metal1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Metal1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Metal1.ButtonColor = System.Drawing.Color.FromArgb(165, 136, 135)
        Me.Ex_Metal1.Caption = ""
        Me.Ex_Metal1.Complete = False
        Me.Ex_Metal1.Imported = False
        Me.Ex_Metal1.Index = 0
        Me.Ex_Metal1.InternationalPowerCutOut = Global.QUALALIN.TDIPAD.InternationalPowerCutOuts.None
        Me.Ex_Metal1.Level = 0
        Me.Ex_Metal1.Location = New System.Drawing.Point(10, 97)
        Me.Ex_Metal1.Name = "Ex_Metal1"
        Me.Ex_Metal1.PanelLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_Metal1.PartNumber = Nothing
        Me.Ex_Metal1.Picture = Nothing
        Me.Ex_Metal1.Place_Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_Metal1.Placeable = Global.QUALALIN.DragButton.PlacementConstants.Place_Default
        Me.Ex_Metal1.Placed = False
        Me.Ex_Metal1.PlacedLeft = 0
        Me.Ex_Metal1.PlacedLevel = 0
        Me.Ex_Metal1.PlacedLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_Metal1.PlacedTop = 0
        Me.Ex_Metal1.PowerCommOrientation = Global.QUALALIN.TDIPAD.PowerCommOrientations.N
        Me.Ex_Metal1.PowerOutletConfiguration = Global.QUALALIN.TDIPAD.PowerOutletConfigurations.None
        Me.Ex_Metal1.Size = New System.Drawing.Size(116, 21)
        Me.Ex_Metal1.StackOnLevel = 0
        Me.Ex_Metal1.TabIndex = 152
        Me.Ex_Metal1.Tag = "2"
        Me.Ex_Metal1.TileBottom = 0
        Me.Ex_Metal1.TileHeight = Global.QUALALIN.TDIPAD.TileHeights.TH_7
        Me.Ex_Metal1.Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_Metal1.VeritcalPosition = 0
        Me.Ex_Metal1.VertPowerCommOrientation = Global.QUALALIN.TDIPAD.VertPowerCommOrientations.N
        Me.Ex_Metal1.WhiteboardTrayOption = Global.QUALALIN.TDIPAD.WhiteboardTrayOptions.N
        '
        'Ex_Metal0
        '
        Me.Ex_Metal0.ACADColor = "999"
        Me.Ex_Metal0.BackColor = System.Drawing.Color.FromArgb(165, 136, 135)
        Me.Ex_Metal0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_Metal0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_Metal0.ButtonColor = System.Drawing.Color.FromArgb(165, 136, 135)
        Me.Ex_Metal0.Caption = ""
        Me.Ex_Metal0.Complete = False
        Me.Ex_Metal0.Imported = False
        Me.Ex_Metal0.Index = 0
        Me.Ex_Metal0.InternationalPowerCutOut = Global.QUALALIN.TDIPAD.InternationalPowerCutOuts.None
        Me.Ex_Metal0.Level = 0
        Me.Ex_Metal0.Location = New System.Drawing.Point(10, 57)
        Me.Ex_Metal0.Name = "Ex_Metal0"
        Me.Ex_Metal0.PanelLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_Metal0.PartNumber = Nothing
        Me.Ex_Metal0.Picture = Nothing
        Me.Ex_Metal0.Place_Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_Metal0.Placeable = Global.QUALALIN.DragButton.PlacementConstants.Place_Default
        Me.Ex_Metal0.Placed = False
        Me.Ex_Metal0.PlacedLeft = 0
        Me.Ex_Metal0.PlacedLevel = 0
        Me.Ex_Metal0.PlacedLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_Metal0.PlacedTop = 0
        Me.Ex_Metal0.PowerCommOrientation = Global.QUALALIN.TDIPAD.PowerCommOrientations.N
        Me.Ex_Metal0.PowerOutletConfiguration = Global.QUALALIN.TDIPAD.PowerOutletConfigurations.None
        Me.Ex_Metal0.Size = New System.Drawing.Size(116, 18)
        Me.Ex_Metal0.StackOnLevel = 0
        Me.Ex_Metal0.TabIndex = 151
        Me.Ex_Metal0.Tag = "1"
        Me.Ex_Metal0.TileBottom = 0
        Me.Ex_Metal0.TileHeight = Global.QUALALIN.TDIPAD.TileHeights.TH_6
        Me.Ex_Metal0.Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_Metal0.VeritcalPosition = 0
        Me.Ex_Metal0.VertPowerCommOrientation = Global.QUALALIN.TDIPAD.VertPowerCommOrientations.N
        Me.Ex_Metal0.WhiteboardTrayOption = Global.QUALALIN.TDIPAD.WhiteboardTrayOptions.N
        '
        'Ex_MetalPowerL4
        '
        Me.Ex_MetalPowerL4.ACADColor = "999"
        Me.Ex_MetalPowerL4.BackColor = System.Drawing.Color.FromArgb(165, 136, 135)
        Me.Ex_MetalPowerL4.BackgroundImage = CType(Global.QUALALIN.My.Resources.Resources.MetalPower37, System.Drawing.Image)
        Me.Ex_MetalPowerL4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_MetalPowerL4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_MetalPowerL4.ButtonColor = System.Drawing.Color.FromArgb(165, 136, 135)
        Me.Ex_MetalPowerL4.Caption = ""
        Me.Ex_MetalPowerL4.Complete = False
        Me.Ex_MetalPowerL4.Imported = False
        Me.Ex_MetalPowerL4.Index = 0
        Me.Ex_MetalPowerL4.InternationalPowerCutOut = Global.QUALALIN.TDIPAD.InternationalPowerCutOuts.None
        Me.Ex_MetalPowerL4.Level = 0
        Me.Ex_MetalPowerL4.Location = New System.Drawing.Point(140, 192)
        Me.Ex_MetalPowerL4.Name = "Ex_MetalPowerL4"
        Me.Ex_MetalPowerL4.PanelLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_MetalPowerL4.PartNumber = Nothing
        Me.Ex_MetalPowerL4.Picture = Global.QUALALIN.My.Resources.Resources.MetalPower37
        Me.Ex_MetalPowerL4.Place_Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_MetalPowerL4.Placeable = Global.QUALALIN.DragButton.PlacementConstants.Place_Default
        Me.Ex_MetalPowerL4.Placed = False
        Me.Ex_MetalPowerL4.PlacedLeft = 0
        Me.Ex_MetalPowerL4.PlacedLevel = 0
        Me.Ex_MetalPowerL4.PlacedLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_MetalPowerL4.PlacedTop = 0
        Me.Ex_MetalPowerL4.PowerCommOrientation = Global.QUALALIN.TDIPAD.PowerCommOrientations.N
        Me.Ex_MetalPowerL4.PowerOutletConfiguration = Global.QUALALIN.TDIPAD.PowerOutletConfigurations.None
        Me.Ex_MetalPowerL4.Size = New System.Drawing.Size(116, 111)
        Me.Ex_MetalPowerL4.StackOnLevel = 0
        Me.Ex_MetalPowerL4.TabIndex = 204
        Me.Ex_MetalPowerL4.Tag = "12"
        Me.Ex_MetalPowerL4.TileBottom = 0
        Me.Ex_MetalPowerL4.TileHeight = Global.QUALALIN.TDIPAD.TileHeights.TH_37
        Me.Ex_MetalPowerL4.Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_MetalPowerL4.VeritcalPosition = 0
        Me.Ex_MetalPowerL4.VertPowerCommOrientation = Global.QUALALIN.TDIPAD.VertPowerCommOrientations.N
        Me.Ex_MetalPowerL4.WhiteboardTrayOption = Global.QUALALIN.TDIPAD.WhiteboardTrayOptions.N
        '
        'Ex_MetalPowerL3
        '
        Me.Ex_MetalPowerL3.ACADColor = "999"
        Me.Ex_MetalPowerL3.BackColor = System.Drawing.Color.FromArgb(165, 136, 135)
        Me.Ex_MetalPowerL3.BackgroundImage = CType(Global.QUALALIN.My.Resources.Resources.MetalPower28, System.Drawing.Image)
        Me.Ex_MetalPowerL3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_MetalPowerL3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_MetalPowerL3.ButtonColor = System.Drawing.Color.FromArgb(165, 136, 135)
        Me.Ex_MetalPowerL3.Caption = ""
        Me.Ex_MetalPowerL3.Complete = False
        Me.Ex_MetalPowerL3.Imported = False
        Me.Ex_MetalPowerL3.Index = 0
        Me.Ex_MetalPowerL3.InternationalPowerCutOut = Global.QUALALIN.TDIPAD.InternationalPowerCutOuts.None
        Me.Ex_MetalPowerL3.Level = 0
        Me.Ex_MetalPowerL3.Location = New System.Drawing.Point(140, 57)
        Me.Ex_MetalPowerL3.Name = "Ex_MetalPowerL3"
        Me.Ex_MetalPowerL3.PanelLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_MetalPowerL3.PartNumber = Nothing
        Me.Ex_MetalPowerL3.Picture = Global.QUALALIN.My.Resources.Resources.MetalPower28
        Me.Ex_MetalPowerL3.Place_Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_MetalPowerL3.Placeable = Global.QUALALIN.DragButton.PlacementConstants.Place_Default
        Me.Ex_MetalPowerL3.Placed = False
        Me.Ex_MetalPowerL3.PlacedLeft = 0
        Me.Ex_MetalPowerL3.PlacedLevel = 0
        Me.Ex_MetalPowerL3.PlacedLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_MetalPowerL3.PlacedTop = 0
        Me.Ex_MetalPowerL3.PowerCommOrientation = Global.QUALALIN.TDIPAD.PowerCommOrientations.N
        Me.Ex_MetalPowerL3.PowerOutletConfiguration = Global.QUALALIN.TDIPAD.PowerOutletConfigurations.None
        Me.Ex_MetalPowerL3.Size = New System.Drawing.Size(116, 84)
        Me.Ex_MetalPowerL3.StackOnLevel = 0
        Me.Ex_MetalPowerL3.TabIndex = 203
        Me.Ex_MetalPowerL3.Tag = "9"
        Me.Ex_MetalPowerL3.TileBottom = 0
        Me.Ex_MetalPowerL3.TileHeight = Global.QUALALIN.TDIPAD.TileHeights.TH_28
        Me.Ex_MetalPowerL3.Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_MetalPowerL3.VeritcalPosition = 0
        Me.Ex_MetalPowerL3.VertPowerCommOrientation = Global.QUALALIN.TDIPAD.VertPowerCommOrientations.N
        Me.Ex_MetalPowerL3.WhiteboardTrayOption = Global.QUALALIN.TDIPAD.WhiteboardTrayOptions.N
        '
        'Ex_MetalPowerL2
        '
        Me.Ex_MetalPowerL2.ACADColor = "999"
        Me.Ex_MetalPowerL2.BackColor = System.Drawing.Color.FromArgb(165, 136, 135)
        Me.Ex_MetalPowerL2.BackgroundImage = CType(Global.QUALALIN.My.Resources.Resources.MetalPower22, System.Drawing.Image)
        Me.Ex_MetalPowerL2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_MetalPowerL2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_MetalPowerL2.ButtonColor = System.Drawing.Color.FromArgb(165, 136, 135)
        Me.Ex_MetalPowerL2.Caption = ""
        Me.Ex_MetalPowerL2.Complete = False
        Me.Ex_MetalPowerL2.Imported = False
        Me.Ex_MetalPowerL2.Index = 0
        Me.Ex_MetalPowerL2.InternationalPowerCutOut = Global.QUALALIN.TDIPAD.InternationalPowerCutOuts.None
        Me.Ex_MetalPowerL2.Level = 0
        Me.Ex_MetalPowerL2.Location = New System.Drawing.Point(10, 237)
        Me.Ex_MetalPowerL2.Name = "Ex_MetalPowerL2"
        Me.Ex_MetalPowerL2.PanelLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_MetalPowerL2.PartNumber = Nothing
        Me.Ex_MetalPowerL2.Picture = Global.QUALALIN.My.Resources.Resources.MetalPower22
        Me.Ex_MetalPowerL2.Place_Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_MetalPowerL2.Placeable = Global.QUALALIN.DragButton.PlacementConstants.Place_Default
        Me.Ex_MetalPowerL2.Placed = False
        Me.Ex_MetalPowerL2.PlacedLeft = 0
        Me.Ex_MetalPowerL2.PlacedLevel = 0
        Me.Ex_MetalPowerL2.PlacedLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_MetalPowerL2.PlacedTop = 0
        Me.Ex_MetalPowerL2.PowerCommOrientation = Global.QUALALIN.TDIPAD.PowerCommOrientations.N
        Me.Ex_MetalPowerL2.PowerOutletConfiguration = Global.QUALALIN.TDIPAD.PowerOutletConfigurations.None
        Me.Ex_MetalPowerL2.Size = New System.Drawing.Size(116, 66)
        Me.Ex_MetalPowerL2.StackOnLevel = 0
        Me.Ex_MetalPowerL2.TabIndex = 202
        Me.Ex_MetalPowerL2.Tag = "6"
        Me.Ex_MetalPowerL2.TileBottom = 0
        Me.Ex_MetalPowerL2.TileHeight = Global.QUALALIN.TDIPAD.TileHeights.TH_22
        Me.Ex_MetalPowerL2.Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_MetalPowerL2.VeritcalPosition = 0
        Me.Ex_MetalPowerL2.VertPowerCommOrientation = Global.QUALALIN.TDIPAD.VertPowerCommOrientations.N
        Me.Ex_MetalPowerL2.WhiteboardTrayOption = Global.QUALALIN.TDIPAD.WhiteboardTrayOptions.N
        '
        'Ex_MetalPowerL1
        '
        Me.Ex_MetalPowerL1.ACADColor = "999"
        Me.Ex_MetalPowerL1.BackColor = System.Drawing.Color.FromArgb(165, 136, 135)
        Me.Ex_MetalPowerL1.BackgroundImage = CType(Global.QUALALIN.My.Resources.Resources.MetalPower13, System.Drawing.Image)
        Me.Ex_MetalPowerL1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_MetalPowerL1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_MetalPowerL1.ButtonColor = System.Drawing.Color.FromArgb(165, 136, 135)
        Me.Ex_MetalPowerL1.Caption = ""
        Me.Ex_MetalPowerL1.Complete = False
        Me.Ex_MetalPowerL1.Imported = False
        Me.Ex_MetalPowerL1.Index = 0
        Me.Ex_MetalPowerL1.InternationalPowerCutOut = Global.QUALALIN.TDIPAD.InternationalPowerCutOuts.None
        Me.Ex_MetalPowerL1.Level = 0
        Me.Ex_MetalPowerL1.Location = New System.Drawing.Point(10, 138)
        Me.Ex_MetalPowerL1.Name = "Ex_MetalPowerL1"
        Me.Ex_MetalPowerL1.PanelLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_MetalPowerL1.PartNumber = Nothing
        Me.Ex_MetalPowerL1.Picture = Global.QUALALIN.My.Resources.Resources.MetalPower13
        Me.Ex_MetalPowerL1.Place_Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_MetalPowerL1.Placeable = Global.QUALALIN.DragButton.PlacementConstants.Place_Default
        Me.Ex_MetalPowerL1.Placed = False
        Me.Ex_MetalPowerL1.PlacedLeft = 0
        Me.Ex_MetalPowerL1.PlacedLevel = 0
        Me.Ex_MetalPowerL1.PlacedLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_MetalPowerL1.PlacedTop = 0
        Me.Ex_MetalPowerL1.PowerCommOrientation = Global.QUALALIN.TDIPAD.PowerCommOrientations.N
        Me.Ex_MetalPowerL1.PowerOutletConfiguration = Global.QUALALIN.TDIPAD.PowerOutletConfigurations.None
        Me.Ex_MetalPowerL1.Size = New System.Drawing.Size(116, 39)
        Me.Ex_MetalPowerL1.StackOnLevel = 0
        Me.Ex_MetalPowerL1.TabIndex = 201
        Me.Ex_MetalPowerL1.Tag = "4"
        Me.Ex_MetalPowerL1.TileBottom = 0
        Me.Ex_MetalPowerL1.TileHeight = Global.QUALALIN.TDIPAD.TileHeights.TH_13
        Me.Ex_MetalPowerL1.Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_MetalPowerL1.VeritcalPosition = 0
        Me.Ex_MetalPowerL1.VertPowerCommOrientation = Global.QUALALIN.TDIPAD.VertPowerCommOrientations.N
        Me.Ex_MetalPowerL1.WhiteboardTrayOption = Global.QUALALIN.TDIPAD.WhiteboardTrayOptions.N
        '
        'Ex_MetalPowerL0
        '
        Me.Ex_MetalPowerL0.ACADColor = "999"
        Me.Ex_MetalPowerL0.BackColor = System.Drawing.Color.FromArgb(165, 136, 135)
        Me.Ex_MetalPowerL0.BackgroundImage = CType(Global.QUALALIN.My.Resources.Resources.MetalPower7, System.Drawing.Image)
        Me.Ex_MetalPowerL0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_MetalPowerL0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_MetalPowerL0.ButtonColor = System.Drawing.Color.FromArgb(165, 136, 135)
        Me.Ex_MetalPowerL0.Caption = ""
        Me.Ex_MetalPowerL0.Complete = False
        Me.Ex_MetalPowerL0.Imported = False
        Me.Ex_MetalPowerL0.Index = 0
        Me.Ex_MetalPowerL0.InternationalPowerCutOut = Global.QUALALIN.TDIPAD.InternationalPowerCutOuts.None
        Me.Ex_MetalPowerL0.Level = 0
        Me.Ex_MetalPowerL0.Location = New System.Drawing.Point(10, 57)
        Me.Ex_MetalPowerL0.Name = "Ex_MetalPowerL0"
        Me.Ex_MetalPowerL0.PanelLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_MetalPowerL0.PartNumber = Nothing
        Me.Ex_MetalPowerL0.Picture = Global.QUALALIN.My.Resources.Resources.MetalPower7
        Me.Ex_MetalPowerL0.Place_Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_MetalPowerL0.Placeable = Global.QUALALIN.DragButton.PlacementConstants.Place_Default
        Me.Ex_MetalPowerL0.Placed = False
        Me.Ex_MetalPowerL0.PlacedLeft = 0
        Me.Ex_MetalPowerL0.PlacedLevel = 0
        Me.Ex_MetalPowerL0.PlacedLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_MetalPowerL0.PlacedTop = 0
        Me.Ex_MetalPowerL0.PowerCommOrientation = Global.QUALALIN.TDIPAD.PowerCommOrientations.N
        Me.Ex_MetalPowerL0.PowerOutletConfiguration = Global.QUALALIN.TDIPAD.PowerOutletConfigurations.None
        Me.Ex_MetalPowerL0.Size = New System.Drawing.Size(116, 21)
        Me.Ex_MetalPowerL0.StackOnLevel = 0
        Me.Ex_MetalPowerL0.TabIndex = 200
        Me.Ex_MetalPowerL0.Tag = "2"
        Me.Ex_MetalPowerL0.TileBottom = 0
        Me.Ex_MetalPowerL0.TileHeight = Global.QUALALIN.TDIPAD.TileHeights.TH_7
        Me.Ex_MetalPowerL0.Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_MetalPowerL0.VeritcalPosition = 0
        Me.Ex_MetalPowerL0.VertPowerCommOrientation = Global.QUALALIN.TDIPAD.VertPowerCommOrientations.N
        Me.Ex_MetalPowerL0.WhiteboardTrayOption = Global.QUALALIN.TDIPAD.WhiteboardTrayOptions.N
        '
        'Ex_MetalPowerIntL4
        '
        Me.Ex_MetalPowerIntL4.ACADColor = "999"
        Me.Ex_MetalPowerIntL4.BackColor = System.Drawing.Color.FromArgb(165, 136, 135)
        Me.Ex_MetalPowerIntL4.BackgroundImage = CType(Global.QUALALIN.My.Resources.Resources.MetalPowerInt37, System.Drawing.Image)
        Me.Ex_MetalPowerIntL4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_MetalPowerIntL4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_MetalPowerIntL4.ButtonColor = System.Drawing.Color.FromArgb(165, 136, 135)
        Me.Ex_MetalPowerIntL4.Caption = ""
        Me.Ex_MetalPowerIntL4.Complete = False
        Me.Ex_MetalPowerIntL4.Imported = False
        Me.Ex_MetalPowerIntL4.Index = 0
        Me.Ex_MetalPowerIntL4.InternationalPowerCutOut = Global.QUALALIN.TDIPAD.InternationalPowerCutOuts.None
        Me.Ex_MetalPowerIntL4.Level = 0
        Me.Ex_MetalPowerIntL4.Location = New System.Drawing.Point(140, 192)
        Me.Ex_MetalPowerIntL4.Name = "Ex_MetalPowerIntL4"
        Me.Ex_MetalPowerIntL4.PanelLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_MetalPowerIntL4.PartNumber = Nothing
        Me.Ex_MetalPowerIntL4.Picture = Global.QUALALIN.My.Resources.Resources.MetalPowerInt37
        Me.Ex_MetalPowerIntL4.Place_Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_MetalPowerIntL4.Placeable = Global.QUALALIN.DragButton.PlacementConstants.Place_Default
        Me.Ex_MetalPowerIntL4.Placed = False
        Me.Ex_MetalPowerIntL4.PlacedLeft = 0
        Me.Ex_MetalPowerIntL4.PlacedLevel = 0
        Me.Ex_MetalPowerIntL4.PlacedLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_MetalPowerIntL4.PlacedTop = 0
        Me.Ex_MetalPowerIntL4.PowerCommOrientation = Global.QUALALIN.TDIPAD.PowerCommOrientations.N
        Me.Ex_MetalPowerIntL4.PowerOutletConfiguration = Global.QUALALIN.TDIPAD.PowerOutletConfigurations.None
        Me.Ex_MetalPowerIntL4.Size = New System.Drawing.Size(116, 111)
        Me.Ex_MetalPowerIntL4.StackOnLevel = 0
        Me.Ex_MetalPowerIntL4.TabIndex = 204
        Me.Ex_MetalPowerIntL4.Tag = "12"
        Me.Ex_MetalPowerIntL4.TileBottom = 0
        Me.Ex_MetalPowerIntL4.TileHeight = Global.QUALALIN.TDIPAD.TileHeights.TH_37
        Me.Ex_MetalPowerIntL4.Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_MetalPowerIntL4.VeritcalPosition = 0
        Me.Ex_MetalPowerIntL4.VertPowerCommOrientation = Global.QUALALIN.TDIPAD.VertPowerCommOrientations.N
        Me.Ex_MetalPowerIntL4.WhiteboardTrayOption = Global.QUALALIN.TDIPAD.WhiteboardTrayOptions.N
        '
        'Ex_MetalPowerIntL3
        '
        Me.Ex_MetalPowerIntL3.ACADColor = "999"
        Me.Ex_MetalPowerIntL3.BackColor = System.Drawing.Color.FromArgb(165, 136, 135)
        Me.Ex_MetalPowerIntL3.BackgroundImage = CType(Global.QUALALIN.My.Resources.Resources.MetalPowerInt28, System.Drawing.Image)
        Me.Ex_MetalPowerIntL3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_MetalPowerIntL3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_MetalPowerIntL3.ButtonColor = System.Drawing.Color.FromArgb(165, 136, 135)
        Me.Ex_MetalPowerIntL3.Caption = ""
        Me.Ex_MetalPowerIntL3.Complete = False
        Me.Ex_MetalPowerIntL3.Imported = False
        Me.Ex_MetalPowerIntL3.Index = 0
        Me.Ex_MetalPowerIntL3.InternationalPowerCutOut = Global.QUALALIN.TDIPAD.InternationalPowerCutOuts.None
        Me.Ex_MetalPowerIntL3.Level = 0
        Me.Ex_MetalPowerIntL3.Location = New System.Drawing.Point(140, 57)
        Me.Ex_MetalPowerIntL3.Name = "Ex_MetalPowerIntL3"
        Me.Ex_MetalPowerIntL3.PanelLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_MetalPowerIntL3.PartNumber = Nothing
        Me.Ex_MetalPowerIntL3.Picture = Global.QUALALIN.My.Resources.Resources.MetalPowerInt28
        Me.Ex_MetalPowerIntL3.Place_Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_MetalPowerIntL3.Placeable = Global.QUALALIN.DragButton.PlacementConstants.Place_Default
        Me.Ex_MetalPowerIntL3.Placed = False
        Me.Ex_MetalPowerIntL3.PlacedLeft = 0
        Me.Ex_MetalPowerIntL3.PlacedLevel = 0
        Me.Ex_MetalPowerIntL3.PlacedLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_MetalPowerIntL3.PlacedTop = 0
        Me.Ex_MetalPowerIntL3.PowerCommOrientation = Global.QUALALIN.TDIPAD.PowerCommOrientations.N
        Me.Ex_MetalPowerIntL3.PowerOutletConfiguration = Global.QUALALIN.TDIPAD.PowerOutletConfigurations.None
        Me.Ex_MetalPowerIntL3.Size = New System.Drawing.Size(116, 84)
        Me.Ex_MetalPowerIntL3.StackOnLevel = 0
        Me.Ex_MetalPowerIntL3.TabIndex = 203
        Me.Ex_MetalPowerIntL3.Tag = "9"
        Me.Ex_MetalPowerIntL3.TileBottom = 0
        Me.Ex_MetalPowerIntL3.TileHeight = Global.QUALALIN.TDIPAD.TileHeights.TH_28
        Me.Ex_MetalPowerIntL3.Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_MetalPowerIntL3.VeritcalPosition = 0
        Me.Ex_MetalPowerIntL3.VertPowerCommOrientation = Global.QUALALIN.TDIPAD.VertPowerCommOrientations.N
        Me.Ex_MetalPowerIntL3.WhiteboardTrayOption = Global.QUALALIN.TDIPAD.WhiteboardTrayOptions.N
        '
        'Ex_MetalPowerIntL2
        '
        Me.Ex_MetalPowerIntL2.ACADColor = "999"
        Me.Ex_MetalPowerIntL2.BackColor = System.Drawing.Color.FromArgb(165, 136, 135)
        Me.Ex_MetalPowerIntL2.BackgroundImage = CType(Global.QUALALIN.My.Resources.Resources.MetalPowerInt22, System.Drawing.Image)
        Me.Ex_MetalPowerIntL2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_MetalPowerIntL2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_MetalPowerIntL2.ButtonColor = System.Drawing.Color.FromArgb(165, 136, 135)
        Me.Ex_MetalPowerIntL2.Caption = ""
        Me.Ex_MetalPowerIntL2.Complete = False
        Me.Ex_MetalPowerIntL2.Imported = False
        Me.Ex_MetalPowerIntL2.Index = 0
        Me.Ex_MetalPowerIntL2.InternationalPowerCutOut = Global.QUALALIN.TDIPAD.InternationalPowerCutOuts.None
        Me.Ex_MetalPowerIntL2.Level = 0
        Me.Ex_MetalPowerIntL2.Location = New System.Drawing.Point(10, 237)
        Me.Ex_MetalPowerIntL2.Name = "Ex_MetalPowerIntL2"
        Me.Ex_MetalPowerIntL2.PanelLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_MetalPowerIntL2.PartNumber = Nothing
        Me.Ex_MetalPowerIntL2.Picture = Global.QUALALIN.My.Resources.Resources.MetalPowerInt22
        Me.Ex_MetalPowerIntL2.Place_Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_MetalPowerIntL2.Placeable = Global.QUALALIN.DragButton.PlacementConstants.Place_Default
        Me.Ex_MetalPowerIntL2.Placed = False
        Me.Ex_MetalPowerIntL2.PlacedLeft = 0
        Me.Ex_MetalPowerIntL2.PlacedLevel = 0
        Me.Ex_MetalPowerIntL2.PlacedLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_MetalPowerIntL2.PlacedTop = 0
        Me.Ex_MetalPowerIntL2.PowerCommOrientation = Global.QUALALIN.TDIPAD.PowerCommOrientations.N
        Me.Ex_MetalPowerIntL2.PowerOutletConfiguration = Global.QUALALIN.TDIPAD.PowerOutletConfigurations.None
        Me.Ex_MetalPowerIntL2.Size = New System.Drawing.Size(116, 66)
        Me.Ex_MetalPowerIntL2.StackOnLevel = 0
        Me.Ex_MetalPowerIntL2.TabIndex = 202
        Me.Ex_MetalPowerIntL2.Tag = "6"
        Me.Ex_MetalPowerIntL2.TileBottom = 0
        Me.Ex_MetalPowerIntL2.TileHeight = Global.QUALALIN.TDIPAD.TileHeights.TH_22
        Me.Ex_MetalPowerIntL2.Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_MetalPowerIntL2.VeritcalPosition = 0
        Me.Ex_MetalPowerIntL2.VertPowerCommOrientation = Global.QUALALIN.TDIPAD.VertPowerCommOrientations.N
        Me.Ex_MetalPowerIntL2.WhiteboardTrayOption = Global.QUALALIN.TDIPAD.WhiteboardTrayOptions.N
        '
        'Ex_MetalPowerIntL1
        '
        Me.Ex_MetalPowerIntL1.ACADColor = "999"
        Me.Ex_MetalPowerIntL1.BackColor = System.Drawing.Color.FromArgb(165, 136, 135)
        Me.Ex_MetalPowerIntL1.BackgroundImage = CType(Global.QUALALIN.My.Resources.Resources.MetalPowerInt13, System.Drawing.Image)
        Me.Ex_MetalPowerIntL1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_MetalPowerIntL1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_MetalPowerIntL1.ButtonColor = System.Drawing.Color.FromArgb(165, 136, 135)
        Me.Ex_MetalPowerIntL1.Caption = ""
        Me.Ex_MetalPowerIntL1.Complete = False
        Me.Ex_MetalPowerIntL1.Imported = False
        Me.Ex_MetalPowerIntL1.Index = 0
        Me.Ex_MetalPowerIntL1.InternationalPowerCutOut = Global.QUALALIN.TDIPAD.InternationalPowerCutOuts.None
        Me.Ex_MetalPowerIntL1.Level = 0
        Me.Ex_MetalPowerIntL1.Location = New System.Drawing.Point(10, 138)
        Me.Ex_MetalPowerIntL1.Name = "Ex_MetalPowerIntL1"
        Me.Ex_MetalPowerIntL1.PanelLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_MetalPowerIntL1.PartNumber = Nothing
        Me.Ex_MetalPowerIntL1.Picture = Global.QUALALIN.My.Resources.Resources.MetalPowerInt13
        Me.Ex_MetalPowerIntL1.Place_Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_MetalPowerIntL1.Placeable = Global.QUALALIN.DragButton.PlacementConstants.Place_Default
        Me.Ex_MetalPowerIntL1.Placed = False
        Me.Ex_MetalPowerIntL1.PlacedLeft = 0
        Me.Ex_MetalPowerIntL1.PlacedLevel = 0
        Me.Ex_MetalPowerIntL1.PlacedLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_MetalPowerIntL1.PlacedTop = 0
        Me.Ex_MetalPowerIntL1.PowerCommOrientation = Global.QUALALIN.TDIPAD.PowerCommOrientations.N
        Me.Ex_MetalPowerIntL1.PowerOutletConfiguration = Global.QUALALIN.TDIPAD.PowerOutletConfigurations.None
        Me.Ex_MetalPowerIntL1.Size = New System.Drawing.Size(116, 39)
        Me.Ex_MetalPowerIntL1.StackOnLevel = 0
        Me.Ex_MetalPowerIntL1.TabIndex = 201
        Me.Ex_MetalPowerIntL1.Tag = "4"
        Me.Ex_MetalPowerIntL1.TileBottom = 0
        Me.Ex_MetalPowerIntL1.TileHeight = Global.QUALALIN.TDIPAD.TileHeights.TH_13
        Me.Ex_MetalPowerIntL1.Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_MetalPowerIntL1.VeritcalPosition = 0
        Me.Ex_MetalPowerIntL1.VertPowerCommOrientation = Global.QUALALIN.TDIPAD.VertPowerCommOrientations.N
        Me.Ex_MetalPowerIntL1.WhiteboardTrayOption = Global.QUALALIN.TDIPAD.WhiteboardTrayOptions.N
        '
        'Ex_MetalPowerIntL0
        '
        Me.Ex_MetalPowerIntL0.ACADColor = "999"
        Me.Ex_MetalPowerIntL0.BackColor = System.Drawing.Color.FromArgb(165, 136, 135)
        Me.Ex_MetalPowerIntL0.BackgroundImage = CType(Global.QUALALIN.My.Resources.Resources.MetalPowerInt7, System.Drawing.Image)
        Me.Ex_MetalPowerIntL0.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_MetalPowerIntL0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Ex_MetalPowerIntL0.ButtonColor = System.Drawing.Color.FromArgb(165, 136, 135)
        Me.Ex_MetalPowerIntL0.Caption = ""
        Me.Ex_MetalPowerIntL0.Complete = False
        Me.Ex_MetalPowerIntL0.Imported = False
        Me.Ex_MetalPowerIntL0.Index = 0
        Me.Ex_MetalPowerIntL0.InternationalPowerCutOut = Global.QUALALIN.TDIPAD.InternationalPowerCutOuts.None
        Me.Ex_MetalPowerIntL0.Level = 0
        Me.Ex_MetalPowerIntL0.Location = New System.Drawing.Point(10, 57)
        Me.Ex_MetalPowerIntL0.Name = "Ex_MetalPowerIntL0"
        Me.Ex_MetalPowerIntL0.PanelLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_MetalPowerIntL0.PartNumber = Nothing
        Me.Ex_MetalPowerIntL0.Picture = Global.QUALALIN.My.Resources.Resources.MetalPowerInt7
        Me.Ex_MetalPowerIntL0.Place_Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_MetalPowerIntL0.Placeable = Global.QUALALIN.DragButton.PlacementConstants.Place_Default
        Me.Ex_MetalPowerIntL0.Placed = False
        Me.Ex_MetalPowerIntL0.PlacedLeft = 0
        Me.Ex_MetalPowerIntL0.PlacedLevel = 0
        Me.Ex_MetalPowerIntL0.PlacedLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_MetalPowerIntL0.PlacedTop = 0
        Me.Ex_MetalPowerIntL0.PowerCommOrientation = Global.QUALALIN.TDIPAD.PowerCommOrientations.N
        Me.Ex_MetalPowerIntL0.PowerOutletConfiguration = Global.QUALALIN.TDIPAD.PowerOutletConfigurations.None
        Me.Ex_MetalPowerIntL0.Size = New System.Drawing.Size(116, 21)
        Me.Ex_MetalPowerIntL0.StackOnLevel = 0
        Me.Ex_MetalPowerIntL0.TabIndex = 200
        Me.Ex_MetalPowerIntL0.Tag = "2"
        Me.Ex_MetalPowerIntL0.TileBottom = 0
        Me.Ex_MetalPowerIntL0.TileHeight = Global.QUALALIN.TDIPAD.TileHeights.TH_7
        Me.Ex_MetalPowerIntL0.Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_MetalPowerIntL0.VeritcalPosition = 0
        Me.Ex_MetalPowerIntL0.VertPowerCommOrientation = Global.QUALALIN.TDIPAD.VertPowerCommOrientations.N
        Me.Ex_MetalPowerIntL0.WhiteboardTrayOption = Global.QUALALIN.TDIPAD.WhiteboardTrayOptions.N
        '
        'Ex_TackD6
        '
        Me.Ex_TackD6.ACADColor = "999"
        Me.Ex_TackD6.BackColor = System.Drawing.Color.FromArgb(104, 152, 208)
        Me.Ex_TackD6.BackgroundImage = CType(Global.QUALALIN.My.Resources.Resources.TackableFrame37, System.Drawing.Image)
        Me.Ex_TackD6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_TackD6.ButtonColor = System.Drawing.Color.FromArgb(104, 152, 208)
        Me.Ex_TackD6.Caption = ""
        Me.Ex_TackD6.Complete = False
        Me.Ex_TackD6.Imported = False
        Me.Ex_TackD6.Index = 0
        Me.Ex_TackD6.InternationalPowerCutOut = Global.QUALALIN.TDIPAD.InternationalPowerCutOuts.None
        Me.Ex_TackD6.Level = 0
        Me.Ex_TackD6.Location = New System.Drawing.Point(140, 276)
        Me.Ex_TackD6.Name = "Ex_TackD6"
        Me.Ex_TackD6.PanelLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_TackD6.PartNumber = Nothing
        Me.Ex_TackD6.Picture = Global.QUALALIN.My.Resources.Resources.TackableFrame37
        Me.Ex_TackD6.Place_Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_TackD6.Placeable = Global.QUALALIN.DragButton.PlacementConstants.Place_Default
        Me.Ex_TackD6.Placed = False
        Me.Ex_TackD6.PlacedLeft = 0
        Me.Ex_TackD6.PlacedLevel = 0
        Me.Ex_TackD6.PlacedLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_TackD6.PlacedTop = 0
        Me.Ex_TackD6.PowerCommOrientation = Global.QUALALIN.TDIPAD.PowerCommOrientations.N
        Me.Ex_TackD6.PowerOutletConfiguration = Global.QUALALIN.TDIPAD.PowerOutletConfigurations.None
        Me.Ex_TackD6.Size = New System.Drawing.Size(116, 111)
        Me.Ex_TackD6.StackOnLevel = 0
        Me.Ex_TackD6.TabIndex = 160
        Me.Ex_TackD6.Tag = "12"
        Me.Ex_TackD6.TileBottom = 0
        Me.Ex_TackD6.TileHeight = Global.QUALALIN.TDIPAD.TileHeights.TH_37
        Me.Ex_TackD6.Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_TackD6.VeritcalPosition = 0
        Me.Ex_TackD6.VertPowerCommOrientation = Global.QUALALIN.TDIPAD.VertPowerCommOrientations.N
        Me.Ex_TackD6.WhiteboardTrayOption = Global.QUALALIN.TDIPAD.WhiteboardTrayOptions.N
        '
        'Ex_TackD5
        '
        Me.Ex_TackD5.ACADColor = "999"
        Me.Ex_TackD5.BackColor = System.Drawing.Color.FromArgb(104, 152, 208)
        Me.Ex_TackD5.BackgroundImage = CType(Global.QUALALIN.My.Resources.Resources.TackableFrame30, System.Drawing.Image)
        Me.Ex_TackD5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_TackD5.ButtonColor = System.Drawing.Color.FromArgb(104, 152, 208)
        Me.Ex_TackD5.Caption = ""
        Me.Ex_TackD5.Complete = False
        Me.Ex_TackD5.Imported = False
        Me.Ex_TackD5.Index = 0
        Me.Ex_TackD5.InternationalPowerCutOut = Global.QUALALIN.TDIPAD.InternationalPowerCutOuts.None
        Me.Ex_TackD5.Level = 0
        Me.Ex_TackD5.Location = New System.Drawing.Point(140, 57)
        Me.Ex_TackD5.Name = "Ex_TackD5"
        Me.Ex_TackD5.PanelLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_TackD5.PartNumber = Nothing
        Me.Ex_TackD5.Picture = Global.QUALALIN.My.Resources.Resources.TackableFrame30
        Me.Ex_TackD5.Place_Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_TackD5.Placeable = Global.QUALALIN.DragButton.PlacementConstants.Place_Default
        Me.Ex_TackD5.Placed = False
        Me.Ex_TackD5.PlacedLeft = 0
        Me.Ex_TackD5.PlacedLevel = 0
        Me.Ex_TackD5.PlacedLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_TackD5.PlacedTop = 0
        Me.Ex_TackD5.PowerCommOrientation = Global.QUALALIN.TDIPAD.PowerCommOrientations.N
        Me.Ex_TackD5.PowerOutletConfiguration = Global.QUALALIN.TDIPAD.PowerOutletConfigurations.None
        Me.Ex_TackD5.Size = New System.Drawing.Size(116, 90)
        Me.Ex_TackD5.StackOnLevel = 0
        Me.Ex_TackD5.TabIndex = 159
        Me.Ex_TackD5.Tag = "11"
        Me.Ex_TackD5.TileBottom = 0
        Me.Ex_TackD5.TileHeight = Global.QUALALIN.TDIPAD.TileHeights.TH_30
        Me.Ex_TackD5.Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_TackD5.VeritcalPosition = 0
        Me.Ex_TackD5.VertPowerCommOrientation = Global.QUALALIN.TDIPAD.VertPowerCommOrientations.N
        Me.Ex_TackD5.WhiteboardTrayOption = Global.QUALALIN.TDIPAD.WhiteboardTrayOptions.N
        '
        'Ex_TackD4
        '
        Me.Ex_TackD4.ACADColor = "999"
        Me.Ex_TackD4.BackColor = System.Drawing.Color.FromArgb(104, 152, 208)
        Me.Ex_TackD4.BackgroundImage = CType(Global.QUALALIN.My.Resources.Resources.TackableFrame24, System.Drawing.Image)
        Me.Ex_TackD4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_TackD4.ButtonColor = System.Drawing.Color.FromArgb(104, 152, 208)
        Me.Ex_TackD4.Caption = ""
        Me.Ex_TackD4.Complete = False
        Me.Ex_TackD4.Imported = False
        Me.Ex_TackD4.Index = 0
        Me.Ex_TackD4.InternationalPowerCutOut = Global.QUALALIN.TDIPAD.InternationalPowerCutOuts.None
        Me.Ex_TackD4.Level = 0
        Me.Ex_TackD4.Location = New System.Drawing.Point(10, 314)
        Me.Ex_TackD4.Name = "Ex_TackD4"
        Me.Ex_TackD4.PanelLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_TackD4.PartNumber = Nothing
        Me.Ex_TackD4.Picture = Global.QUALALIN.My.Resources.Resources.TackableFrame24
        Me.Ex_TackD4.Place_Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_TackD4.Placeable = Global.QUALALIN.DragButton.PlacementConstants.Place_Default
        Me.Ex_TackD4.Placed = False
        Me.Ex_TackD4.PlacedLeft = 0
        Me.Ex_TackD4.PlacedLevel = 0
        Me.Ex_TackD4.PlacedLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_TackD4.PlacedTop = 0
        Me.Ex_TackD4.PowerCommOrientation = Global.QUALALIN.TDIPAD.PowerCommOrientations.N
        Me.Ex_TackD4.PowerOutletConfiguration = Global.QUALALIN.TDIPAD.PowerOutletConfigurations.None
        Me.Ex_TackD4.Size = New System.Drawing.Size(116, 72)
        Me.Ex_TackD4.StackOnLevel = 0
        Me.Ex_TackD4.TabIndex = 157
        Me.Ex_TackD4.Tag = "8"
        Me.Ex_TackD4.TileBottom = 0
        Me.Ex_TackD4.TileHeight = Global.QUALALIN.TDIPAD.TileHeights.TH_24
        Me.Ex_TackD4.Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_TackD4.VeritcalPosition = 0
        Me.Ex_TackD4.VertPowerCommOrientation = Global.QUALALIN.TDIPAD.VertPowerCommOrientations.N
        Me.Ex_TackD4.WhiteboardTrayOption = Global.QUALALIN.TDIPAD.WhiteboardTrayOptions.N
        '
        'Ex_TackD3
        '
        Me.Ex_TackD3.ACADColor = "999"
        Me.Ex_TackD3.BackColor = System.Drawing.Color.FromArgb(104, 152, 208)
        Me.Ex_TackD3.BackgroundImage = CType(Global.QUALALIN.My.Resources.Resources.TackableFrame22, System.Drawing.Image)
        Me.Ex_TackD3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Ex_TackD3.ButtonColor = System.Drawing.Color.FromArgb(104, 152, 208)
        Me.Ex_TackD3.Caption = ""
        Me.Ex_TackD3.Complete = False
        Me.Ex_TackD3.Imported = False
        Me.Ex_TackD3.Index = 0
        Me.Ex_TackD3.InternationalPowerCutOut = Global.QUALALIN.TDIPAD.InternationalPowerCutOuts.None
        Me.Ex_TackD3.Level = 0
        Me.Ex_TackD3.Location = New System.Drawing.Point(15, 228)
        Me.Ex_TackD3.Name = "Ex_TackD3"
        Me.Ex_TackD3.PanelLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_TackD3.PartNumber = Nothing
        Me.Ex_TackD3.Picture = Global.QUALALIN.My.Resources.Resources.TackableFrame22
        Me.Ex_TackD3.Place_Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_TackD3.Placeable = Global.QUALALIN.DragButton.PlacementConstants.Place_Default
        Me.Ex_TackD3.Placed = False
        Me.Ex_TackD3.PlacedLeft = 0
        Me.Ex_TackD3.PlacedLevel = 0
        Me.Ex_TackD3.PlacedLocation = Global.QUALALIN.TDIPAD.PanelLocations.PanelOutside
        Me.Ex_TackD3.PlacedTop = 0
        Me.Ex_TackD3.PowerCommOrientation = Global.QUALALIN.TDIPAD.PowerCommOrientations.N
        Me.Ex_TackD3.PowerOutletConfiguration = Global.QUALALIN.TDIPAD.PowerOutletConfigurations.None
        Me.Ex_TackD3.Size = New System.Drawing.Size(116, 66)
        Me.Ex_TackD3.StackOnLevel = 0
        Me.Ex_TackD3.TabIndex = 156
        Me.Ex_TackD3.Tag = "6"
        Me.Ex_TackD3.TileBottom = 0
        Me.Ex_TackD3.TileHeight = Global.QUALALIN.TDIPAD.TileHeights.TH_22
        Me.Ex_TackD3.Type = Global.QUALALIN.TDIPAD.TileTypes.None_PT
        Me.Ex_TackD3.VeritcalPosition = 0
        Me.Ex_TackD3.VertPowerCommOrientation = Global.QUALALIN.TDIPAD.VertPowerCommOrientations.N
        Me.Ex_TackD3.WhiteboardTrayOption = Global.QUALALIN.TDIPAD.WhiteboardTrayOptions.N
        '
        'Ex_TackD2
        '
        Me.Ex_TackD2.ACADColor = "999"
        Me.Ex_TackD2.BackColor = System.Drawing.Color.FromArgb(104, 152, 208)
        Me.Ex_TackD2.BackgroundImage = CType(Global.QUALALIN.My.Resources.Resources.TackableFrame15, System.Drawing.Image)
    End Sub
End Class
