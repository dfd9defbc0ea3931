Option Strict Off
Option Explicit On

Imports PRIROLIX.TSTPAD
Imports System.Drawing
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'design




    ''' <summary>
    ''' Chooses the tile's picture from its type and, for some types, its pattern, style, finish,
    ''' power application, cut-out count or height. Unplaced tiles are skipped. A placed tile whose
    ''' combination matches no branch keeps whatever picture it already had. For example, an
    ''' Architectural_Glazed tile with the Louvered pattern and TileHeight TH_30 gets
    ''' Glazed_Louvered30; at any other height it gets Glazed_Louvered15.
    ''' </summary>
    Private Sub AssignTileImage(ByVal Index As Integer)
        With cTile(Index)
            If cTile(Index).Placed = True Then
                If boolViewImgOnTile = True Then
                    Select Case cTile(Index).Type
                        Case TSTPAD.TileTypes.Wood_Power
                            cTile(Index).Picture = My.Resources.Power_Wood
                        Case TSTPAD.TileTypes.Wood_Power_Comm
                            cTile(Index).Picture = My.Resources.Power_Comm_Wood
                        Case TSTPAD.TileTypes.Perforated
                            .Picture = My.Resources.Perforated15
                        Case TSTPAD.TileTypes.Architectural
                            ' Only styles E and P, each with the SquareCollective or SquareSolo
                            ' pattern, have an image; any other style or pattern leaves the
                            ' picture unchanged.
                            If cTile(Index).ArchitecturalStyles = TSTPAD.TileArchitecturalStyles.E Then
                                If cTile(Index).Patterns = TSTPAD.TilePatterns.SquareCollective Then
                                    .Picture = My.Resources.Architectural_Square_E30
                                ElseIf cTile(Index).Patterns = TSTPAD.TilePatterns.SquareSolo Then
                                    .Picture = My.Resources.Architectural_Square_Solo_Emb30
                                End If
                            ElseIf cTile(Index).ArchitecturalStyles = TSTPAD.TileArchitecturalStyles.P Then
                                If cTile(Index).Patterns = TSTPAD.TilePatterns.SquareCollective Then
                                    .Picture = My.Resources.Architectural_Square30
                                ElseIf cTile(Index).Patterns = TSTPAD.TilePatterns.SquareSolo Then
                                    .Picture = My.Resources.Architectural_Square_Solo_30
                                End If
                            End If
                        Case TSTPAD.TileTypes.Laminate
                            .Picture = My.Resources.Laminate
                        Case TSTPAD.TileTypes.BaseBoard
                            ' Finish F reuses the wood image and finish L reuses the laminate
                            ' image, so these baseboards look like the matching full tiles.
                            If .FinishStyle = TSTPAD.TileFinishStyles.F Then
                                .Picture = My.Resources.wood
                            ElseIf .FinishStyle = TSTPAD.TileFinishStyles.L Then
                                .Picture = My.Resources.Laminate
                            ElseIf .FinishStyle = TSTPAD.TileFinishStyles.M Then
                                .Picture = My.Resources.Baseboard_Mica6
                            End If
                        ' Power and Power_AD share the same images, and applications B and D
                        ' always get the two-cut-out pictures. An application other than A, B or D
                        ' leaves the picture unchanged.
                        Case TSTPAD.TileTypes.Power, TSTPAD.TileTypes.Power_AD
                            If .PowerApplication = TSTPAD.TilePowerApplications.A Then
                                .Picture = My.Resources.powerA
                            ElseIf .PowerApplication = TSTPAD.TilePowerApplications.B Then
                                .Picture = My.Resources.powerB2
                            ElseIf .PowerApplication = TSTPAD.TilePowerApplications.D Then
                                .Picture = My.Resources.powerD2
                            End If
                        Case TSTPAD.TileTypes.International_P_Comm
                            If .PowerApplication = TSTPAD.TilePowerApplications.B Then
                                ' Only Two_Cut_Out selects the two-cut-out image; any other
                                ' cut-out value falls to the single-cut-out picture.
                                If .PowerCutOut = TSTPAD.PowerCutOuts.Two_Cut_Out Then
                                    .Picture = My.Resources.powerB2
                                Else
                                    .Picture = My.Resources.PowerB1
                                End If
                            ElseIf .PowerApplication = TSTPAD.TilePowerApplications.D Then
                                If .PowerCutOut = TSTPAD.PowerCutOuts.Two_Cut_Out Then
                                    .Picture = My.Resources.powerD2
                                Else
                                    .Picture = My.Resources.PowerD1
                                End If
                            End If
                        ' Front and back glazed variants share images, so both faces of a glazed
                        ' opening look alike.
                        Case TSTPAD.TileTypes.Architectural_Glazed, TSTPAD.TileTypes.Architectural_Glazed_Back
                            Select Case .Patterns
                                Case TSTPAD.TilePatterns.Louvered
                                    ' Only TH_30 gets the 30 image; every other height falls to
                                    ' the 15 variant. The same rule is used for the other glazed
                                    ' and open cases below.
                                    If .TileHeight = TSTPAD.TileHeights.TH_30 Then
                                        .Picture = My.Resources.Glazed_Louvered30
                                    Else
                                        .Picture = My.Resources.Glazed_Louvered15
                                    End If
                                Case TSTPAD.TilePatterns.SquareCollective
                                    If .TileHeight = TSTPAD.TileHeights.TH_30 Then

                                        .Picture = My.Resources.Glazed_Square_coll30

                                    Else
                                        .Picture = My.Resources.Glazed_Square_colll15
                                    End If
                                Case TSTPAD.TilePatterns.SquarePortal
                                    If .TileHeight = TSTPAD.TileHeights.TH_30 Then
                                        .Picture = My.Resources.Glazed_Square_Portal30
                                    Else
                                        .Picture = My.Resources.Glazed_Square_Portal15
                                    End If
                                Case TSTPAD.TilePatterns.SquareSolo
                                    If .TileHeight = TSTPAD.TileHeights.TH_30 Then
                                        .Picture = My.Resources.Glazed_Square_solo
                                    Else
                                        .Picture = My.Resources.Glazed_Square_solo15
                                    End If
                            End Select
                        Case TSTPAD.TileTypes.Access_Door
                            If .AccessDoorStyle = TSTPAD.TileAccessDoorStyles.D Then
                                .Picture = My.Resources.AccessDoubleDoor
                            Else
                                .Picture = My.Resources.Accessdoor
                            End If
                        Case TSTPAD.TileTypes.Acoustic
                            cTile(Index).Picture = My.Resources.Fabric
                        Case TSTPAD.TileTypes.Tackable
                            cTile(Index).Picture = My.Resources.Tackable
                        Case TSTPAD.TileTypes.Accessory
                            cTile(Index).Picture = My.Resources.accessory
                        Case TSTPAD.TileTypes.Glazed, TSTPAD.TileTypes.Glazed_Back
                            If .TileHeight = TSTPAD.TileHeights.TH_30 Then
                                cTile(Index).Picture = My.Resources.Glazed30
                            Else
                                cTile(Index).Picture = My.Resources.Glazed
                            End If
                        Case TSTPAD.TileTypes.Open, TSTPAD.TileTypes.Open_Back
                            If .TileHeight = TSTPAD.TileHeights.TH_30 Then
                                cTile(Index).Picture = My.Resources.Open30
                            Else
                                cTile(Index).Picture = My.Resources.Open15
                            End If
                        Case TSTPAD.TileTypes.Whiteboard
                            cTile(Index).Picture = My.Resources.Whiteboard
                        Case TSTPAD.TileTypes.Wood
                            cTile(Index).Picture = My.Resources.wood
                        Case TSTPAD.TileTypes.Special
                            cTile(Index).Picture = My.Resources.Special

                    End Select
                Else
                    ' With images switched off, placed tiles lose their picture; unplaced tiles
                    ' keep theirs, because of the Placed test above.
                    cTile(Index).Picture = Nothing
                End If
            End If
        End With
    End Sub
    ''' <summary>
    ''' Walks the fixed tile range 0 to 14, the same range the overlap and opposite-side searches
    ''' use.
    ''' </summary>
    Private Sub AssignAllTileImage()
        Dim I As Integer
        For I = 0 To 14
            AssignTileImage(I)
        Next
    End Sub

    ''' <summary>
    ''' The colour is reset to black first, so a label that was red for a special panel returns to
    ''' black once the special is cleared. With part numbers on, index 0 always shows the plain
    ''' PartNumber, and indices above 0 show the upper-cased special number in red when flagged.
    ''' With part numbers off, the label shows the panel type name.
    ''' </summary>
    Private Sub AssignPanelPartnumber(ByVal I As Integer)

        lblpanelpartnumber(I).ForeColor = Color.Black
        If boolViewPartNumber = True Then
            If I > 0 Then
                If cPanel(I).Special.special = True Then
                    lblpanelpartnumber(I).ForeColor = Color.Red
                    lblpanelpartnumber(I).Text = UCase(cPanel(I).Special.sPartnumber)
                Else
                    lblpanelpartnumber(I).Text = cPanel(I).PartNumber
                End If
            Else
                lblpanelpartnumber(I).Text = cPanel(I).PartNumber
            End If
        Else
            lblpanelpartnumber(I).Text = cPanel(I).Type.ToString
        End If
        ' The top trim is refreshed on every panel label update, so AssignAllPartNumber refreshes
        ' it five times.
        AssignToptrimPartnumber()

    End Sub

    ''' <summary>
    ''' Always reads cPanel(0), whichever panel label triggered the call.
    ''' </summary>
    Private Sub AssignToptrimPartnumber()
        If cPanel(0).SpecialTopTrim.special = True Then
            lblTopTrim.Text = cPanel(0).SpecialTopTrim.sPartnumber
            lblTopTrim.ForeColor = Color.Red
        Else
            lblTopTrim.Text = cPanel(0).TopTrimPartnumber
            lblTopTrim.ForeColor = Color.Black

        End If
    End Sub
    ''' <summary>
    ''' Tile labels 0 to 14 are refreshed first, then panel labels 0 to 4, each of which also
    ''' refreshes the top trim.
    ''' </summary>
    Private Sub AssignAllPartNumber()
        Dim i As Integer
        For i = 0 To 14
            AssignTilePartnumber(i)
        Next
        For i = 0 To 4
            AssignPanelPartnumber(i)
        Next
    End Sub
    ''' <summary>
    ''' Sets Left from the chosen face and Top from the level constant, then records the placement.
    ''' Level 0 is only for baseboards: any other tile at level 0 leaves through Exit Sub before
    ''' anything is recorded, so it stays unplaced and the status bar is untouched. A level outside
    ''' 0 to 7, or a location that is neither inside nor outside, moves nothing, but the tile is
    ''' still recorded as placed at its current coordinates.
    ''' </summary>
    Sub SnapTileIntoPlace(ByVal Index As Integer, ByVal TileLocation As PanelLocations)
        Dim i As Integer
        With cTile(Index)
            If (TileLocation = PanelLocations.PanelInside) Then
                Select Case .Level
                    Case 0
                        If .Type = TileTypes.BaseBoard Then
                            .Left = insidePanelLeft
                            .Top = Tile_Level0
                        Else
                            Exit Sub
                        End If
                    Case 1
                        .Left = insidePanelLeft
                        .Top = Tile_Level1
                    Case 2
                        .Left = insidePanelLeft
                        .Top = Tile_Level2
                    Case 3
                        .Left = insidePanelLeft
                        .Top = Tile_Level3
                    Case 4
                        .Left = insidePanelLeft
                        .Top = Tile_Level4
                    Case 5
                        .Left = insidePanelLeft
                        .Top = Tile_Level5
                    Case 6
                        .Left = insidePanelLeft
                        .Top = Tile_Level6
                    Case 7
                        .Left = insidePanelLeft
                        .Top = Tile_Level7
                End Select
            ElseIf (TileLocation = PanelLocations.PanelOutside) Then
                Select Case .Level
                    Case 0
                        If .Type = TileTypes.BaseBoard Then
                            .Left = outsidePanelLeft
                            .Top = Tile_Level0
                        Else
                            Exit Sub
                        End If
                    Case 1
                        .Left = outsidePanelLeft
                        .Top = Tile_Level1
                    Case 2
                        .Left = outsidePanelLeft
                        .Top = Tile_Level2
                    Case 3
                        .Left = outsidePanelLeft
                        .Top = Tile_Level3
                    Case 4
                        .Left = outsidePanelLeft
                        .Top = Tile_Level4
                    Case 5
                        .Left = outsidePanelLeft
                        .Top = Tile_Level5
                    Case 6
                        .Left = outsidePanelLeft
                        .Top = Tile_Level6
                    Case 7
                        .Left = outsidePanelLeft
                        .Top = Tile_Level7
                End Select
            End If
            ' From here on the tile counts as Placed, so CheckIfTileOverTile and
            ' FindTile_OppositeSide_Index treat it as an obstacle for other tiles.
            .Placeable = PlacementConstants.Place_Default
            .Placed = True
            .Place_Type = .Type
            .PlacedLeft = .Left
            .PlacedTop = .Top
            .PlacedLevel = .Level
            ' When cPanel(0) is PT_None, the vertical position is one below the level: level 3
            ' gives 2; otherwise level 3 stays 3. This matches the switch to cPanel(1) in
            ' CheckIf_OK_ToPlaceTile.
            .VeritcalPosition = IIf(cPanel(0).Type = cTSTPanel.PanelTypes.PT_None, .Level - 1, .Level)
            .PlacedLocation = .PanelLocation
            .ACADColor = cColor.FindACAD_Color(.ButtonColor)
            ' The part number is found only after type, level and location are recorded; the label
            ' and image are refreshed afterwards so they show the new values.
            .PartNumber = FindPartNumber_Tile(Index, ConvertTileHeight_TH_STR(.TileHeight), .Specials.sWidth)
            .StackOnLevel = CheckTileStackOnLevel(Index)
            .BringToFront()
            .Visible = True
            AssignTilePartnumber(Index)
            AssignTileImage(Index)
        End With
        ' The face and level readouts set by CheckIf_OK_ToPlaceTile no longer apply once the tile
        ' has snapped.
        With StatusBar
            .Items.Item(1).Text = ""
            .Items.Item(2).Text = ""
        End With
    End Sub
    ''' <summary>
    ''' Marks the tile not placeable and resets its face to Panel2sides and its level to 0. The red
    ''' icon is drawn only if it is not already showing.
    ''' </summary>
    Private Sub CanNotPlace(ByVal Index As Integer)
        cTile(Index).Placeable = PlacementConstants.Place_NotOK
        cTile(Index).PanelLocation = PanelLocations.Panel2sides
        cTile(Index).Level = 0
        With StatusBar
            .Items.Item(2).Text = ""
            .Items.Item(1).Text = ""
            If IconRed = False Then
                Status_Text_Icon("", My.Resources.Button_Red)
                IconRed = True
                IconGreen = False
            End If
        End With
    End Sub
    ''' <summary>
    ''' Refreshes StackOnLevel, then runs the checks in a fixed order: reference panel visible,
    ''' CheckTilePlacement, the open or glazed back rule, then overlap. The first failure calls
    ''' PlaceResultFalse and returns False. On success it records the face, derives the level from
    ''' Top, shows both in the status bar and switches the icon to green.
    ''' </summary>
    Private Function CheckIf_OK_ToPlaceTile(ByVal Index As Integer, ByVal Location As PanelLocations) As Boolean
        cTile(Index).StackOnLevel = CheckTileStackOnLevel(Index)


        Dim I As Integer
        I = 0
        ' When panel 0 is PT_None, panel 1 is the one that must be visible.
        If cPanel(0).Type = cTSTPanel.PanelTypes.PT_None Then
            I = 1
        End If


        If cPanel(I).Visible = False Then
            PlaceResultFalse(Index)
            CheckIf_OK_ToPlaceTile = False
        ElseIf CheckTilePlacement(Index) = False Then
            PlaceResultFalse(Index)
            CheckIf_OK_ToPlaceTile = False
        ElseIf CheckPlaceOpenGlazedTile(Index) = True Then
            PlaceResultFalse(Index)
            CheckIf_OK_ToPlaceTile = False
        ElseIf CheckIfTileOverTile(Index) = True Then
            PlaceResultFalse(Index)
            CheckIf_OK_ToPlaceTile = False
            Exit Function
        Else
            cTile(Index).PanelLocation = Location
            If cTile(Index).PanelLocation = PanelLocations.PanelInside Then
                ' The status text is written only when it changes, so repeated checks on the same
                ' face do not rewrite it.
                If StatusBar.Items.Item(1).Text <> "Inside" Then
                    StatusBar.Items.Item(1).Text = "Inside"
                End If
            ElseIf cTile(Index).PanelLocation = PanelLocations.PanelOutside Then
                If StatusBar.Items.Item(1).Text <> "Outside" Then
                    StatusBar.Items.Item(1).Text = "Outside"
                End If
            End If

            ' The level comes from the tile's current Top, so it follows where the tile is now
            ' rather than any earlier placement.
            cTile(Index).Level = CheckTileLevel(cTile(Index).Top)

            With StatusBar
                .Items.Item(2).Text = CStr(cTile(Index).Level)

                If IconGreen = False Then
                    Status_Text_Icon("", My.Resources.Button_Green)
                    IconGreen = True
                    IconRed = False
                End If
            End With
            CheckIf_OK_ToPlaceTile = True
        End If
    End Function

    ''' <summary>
    ''' Compares the tile against every other placed tile. The vertical spans count as overlapping
    ''' in three cases: the top lies inside the other tile, the bottom lies inside it, or the tile
    ''' covers it. The first two cases allow 3 pixels at the edge. Example: the other tile has Top
    ''' 100 and Height 50 (span 100 to 150); a moving tile with Top 147 overlaps, while Top 148 does
    ''' not. Horizontally, one of the tile's own left or right edges must fall inside the other
    ''' tile's span, with the edges inclusive. With no hit the result stays False, the Boolean
    ''' default.
    ''' </summary>
    Private Function CheckIfTileOverTile(ByVal Index As Integer) As Boolean
        Dim i As Integer
        Dim L1 As Integer
        Dim L2 As Integer
        Dim T1 As Integer
        Dim T2 As Integer
        Dim l11 As Integer, l21 As Integer, T11 As Integer, t21 As Integer

        For i = 0 To 14
            If i <> Index Then
                If cTile(i).Placed Then
                    l11 = cTile(i).Left
                    l21 = cTile(i).Left + cTile(i).Width
                    T11 = cTile(i).Top
                    t21 = cTile(i).Top + cTile(i).Height
                    L1 = cTile(Index).Left
                    L2 = cTile(Index).Left + cTile(Index).Width
                    T1 = cTile(Index).Top
                    T2 = cTile(Index).Top + cTile(Index).Height
                    If (T1 >= T11 And T1 <= (t21 - 3)) Then
                        If L1 >= l11 And L1 <= l21 Then
                            CheckIfTileOverTile = True
                            Exit Function
                        ElseIf L2 <= l21 And L2 >= l11 Then
                            CheckIfTileOverTile = True
                            Exit Function
                        End If
                    ElseIf T2 >= T11 + 3 And T2 <= t21 Then
                        If L1 >= l11 And L1 <= l21 Then
                            CheckIfTileOverTile = True
                            Exit Function
                        ElseIf L2 <= l21 And L2 >= l11 Then
                            CheckIfTileOverTile = True
                            Exit Function
                        End If
                    ElseIf (T1 <= T11 And T2 >= t21) Then
                        If L1 >= l11 And L1 <= l21 Then
                            CheckIfTileOverTile = True
                            Exit Function
                        ElseIf L2 <= l21 And L2 >= l11 Then
                            CheckIfTileOverTile = True
                            Exit Function
                        End If
                    End If
                End If
            End If
        Next
    End Function

    ''' <summary>
    ''' Returns the first other placed tile whose vertical span meets this tile's span, using Top
    ''' and Height only; Left and face are not compared. Example: the other tile spans 100 to 150
    ''' and this tile has Top 120 and Height 20 (120 to 140), which matches the second case. The
    ''' three cases also catch a span straddling the other's bottom or ending inside it, with a 3
    ''' pixel tolerance.
    ''' </summary>
    Private Function FindTile_OppositeSide_Index(ByVal Index As Integer) As Integer
        Dim i As Integer
        Dim T1 As Integer
        Dim T2 As Integer

        For i = 0 To 14
            If i <> Index Then
                If cTile(i).Placed Then
                    Dim t11, t21 As Integer
                    t11 = cTile(Index).Top
                    t21 = cTile(Index).Top + cTile(Index).Height
                    T1 = cTile(i).Top
                    T2 = cTile(i).Top + cTile(i).Height
                    If t11 <= (T2 - 3) And t21 >= T2 Then
                        FindTile_OppositeSide_Index = i
                        Exit Function
                    ElseIf t11 >= T1 And t21 <= T2 Then
                        FindTile_OppositeSide_Index = i
                        Exit Function
                    ElseIf t21 >= T1 + 3 And t21 <= T2 Then
                        FindTile_OppositeSide_Index = i
                        Exit Function
                    End If
                End If
            End If
        Next
        FindTile_OppositeSide_Index = 100 ' not found ,since Max index <15 
    End Function

    ''' <summary>
    ''' A return of True means the placement is blocked. Only the front types Glazed, Open and
    ''' Architectural_Glazed are tested; every other type returns the default False. A front tile is
    ''' blocked when its right edge runs past the outside panel limit, or when the vertically
    ''' overlapping tile found is not one of the three back types. Any back type is accepted, not
    ''' only the matching one, and a tile with no overlapping tile passes.
    ''' </summary>
    Private Function CheckPlaceOpenGlazedTile(ByVal Index As Integer) As Boolean
        Dim OppositeTileIndex As Integer
        OppositeTileIndex = FindTile_OppositeSide_Index(Index)
        Select Case cTile(Index).Type
            Case TileTypes.Glazed, TileTypes.Open, TileTypes.Architectural_Glazed
                ' Example: Outsidepanel(0) has Left 200 and Width 300, and panelLeft is 10, so the
                ' limit is 513. A tile with Left 400 and Width 114 ends at 514 and is blocked.
                If cTile(Index).Left + cTile(Index).Width > Outsidepanel(0).Left + Outsidepanel(0).Width + panelLeft + 3 Then
                    CheckPlaceOpenGlazedTile = True
                    Exit Function
                Else
                    If OppositeTileIndex <> 100 Then
                        If cTile(OppositeTileIndex).Type <> TileTypes.Glazed_Back And cTile(OppositeTileIndex).Type <> TileTypes.Open_Back And cTile(OppositeTileIndex).Type <> TileTypes.Architectural_Glazed_Back Then
                            CheckPlaceOpenGlazedTile = True


                            Exit Function
                        End If
                    End If

                End If
        End Select

    End Function

End Class
