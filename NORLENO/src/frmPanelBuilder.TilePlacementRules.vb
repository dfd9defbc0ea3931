Imports NORLENO.TLEPAD

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "----- Application Support Functions -----"
    ''' <summary>
    ''' Marks the tile Place_NotOK, resets the side to Panel2sides and the level to 0, and blanks
    ''' both status items. The red icon is only loaded when IconRed is False, so calling this again
    ''' and again does not reload the resource.
    ''' </summary>
    Private Sub CanNotPlace(ByVal Index As Integer)
        'If placement is 'not OK' erase the level and location, change Status Bar and icon for feedback
        With cTile(Index)
            .Placeable = PlacementConstants.Place_NotOK : .PanelLocation = PanelLocations.Panel2sides : .Level = 0
        End With
        With StatusBar
            .Items(2).Text = "" : .Items(1).Text = ""
            If IconRed = False Then
                ' Clearing IconGreen makes sure the next successful check in
                ' CheckIf_OK_ToPlaceTile draws the green icon again.
                Status_Text_Icon(StatusBar, "", My.Resources.Button_Red) : IconRed = True : IconGreen = False
            End If
        End With

    End Sub
    '
    Private Function CheckIf_OK_ToPlaceTile(ByVal Index As Integer, ByVal Location As PanelLocations) As Boolean
        'Checks to see if tile is placeable and returns True or False
        cTile(Index).StackOnLevel = CheckTileStackOnLevel(Index)
        'Can't place on an invisible panel
        Dim p As Integer = 0
        ' StackOnLevel is worked out above before any test because CheckTilePlacement passes it to
        ' the 24, 30 and 15 add-on checks. With a PT_None base panel the visibility test uses
        ' index 1 instead of 0.
        If cPanel(0).Type = cTLEPanel.PanelTypes.PT_None Then p = 1
        ' Or evaluates both sides. Placement is refused if either face at index p is hidden.
        If Outsidepanel(p).Visible = False Or Insidepanel(p).Visible = False Then
            ' PlaceResultFalse resets only the side, the level and the two status texts. Unlike
            ' CanNotPlace, it leaves Placeable and the icon unchanged.
            PlaceResultFalse(Index) : Return False
        End If
        '
        If CheckPlaceOpenGlazedTile(Index) = True Then
            ' The tests run in a fixed order: the glazed rule, then overlap, then the panel rules.
            ' The first failure ends the call, so only that test's status message is shown.
            PlaceResultFalse(Index) 'Error message displayed for Glazed tile 
            Return False
        End If
        'Check to see whether tile is on top of another tile
        If CheckIfTileOverTile(Index) Then
            PlaceResultFalse(Index)
            Return False
        End If
        'Check if tile is place-able
        If CheckTilePlacement(Index) = False Then
            PlaceResultFalse(Index)
            Return False
        End If

        'Find panel Inside or Outside and Display result 
        cTile(Index).PanelLocation = Location
        ' The side is stored for every value. Only Inside and Outside change Items(1), so any
        ' other value leaves the previous text. Comparing the text first means it is written only
        ' when it differs.
        If cTile(Index).PanelLocation = PanelLocations.PanelInside Then
            If StatusBar.Items(1).Text <> "Inside" Then StatusBar.Items(1).Text = "Inside"
        ElseIf cTile(Index).PanelLocation = PanelLocations.PanelOutside Then
            If StatusBar.Items(1).Text <> "Outside" Then StatusBar.Items(1).Text = "Outside"
        End If

        'If all test passed, take the level and display result in the status bar and set the icon
        cTile(Index).Level = CheckTileLevel(cTile(Index).Top)
        With StatusBar
            ' CInt rounds the level to a whole number, with halves going to the even neighbour.
            ' The result is then converted implicitly to the item's text.
            .Items(2).Text = CInt(cTile(Index).Level)
            If IconGreen = False Then
                ' The green icon is loaded only when it is not already showing. This mirrors the
                ' red-icon guard in CanNotPlace.
                Status_Text_Icon(StatusBar, "", My.Resources.Button_Green)
                IconGreen = True : IconRed = False
            End If
        End With
        Return True 'Tile is placeable
    End Function
    '
    Private Function CheckIfTileOverTile(ByVal Index As Integer) As Boolean
        'Function checks if placing tile overlaps on another tile can be placed on the panel
        For i As Integer = 0 To 7 + 7
            ' Scans cTile indexes 0 through 14. It skips the tile being placed and any tile not
            ' yet Placed, so only committed tiles can block.
            If i <> Index AndAlso cTile(i).Placed = True Then
                ' Edges are Left and Top plus Width and Height. T1 is the placed tile and T2 is
                ' the one being moved.
                Dim T1_Left As Integer = cTile(i).Left() : Dim T1_Right As Integer = cTile(i).Left() + cTile(i).Width()
                Dim T1_Top As Integer = cTile(i).Top() : Dim T1_Bottom As Integer = cTile(i).Top() + cTile(i).Height()
                Dim T2_Left As Integer = cTile(Index).Left() : Dim T2_Right As Integer = cTile(Index).Left() + cTile(Index).Width()
                Dim T2_Top As Integer = cTile(Index).Top() : Dim T2_Bottom As Integer = cTile(Index).Top() + cTile(Index).Height()
                'Check if new Tile is over another tile
                If T2_Top >= T1_Top And T2_Top <= T1_Bottom - 3 Then 'Check to see if T2 is Top-Left corner of T1 then check
                    ' The horizontal spans are inclusive at both ends. Example: T1 has Left 0 and
                    ' Width 40, so its Right is 40. A T2 with Left 40 still counts as overlapping
                    ' once the vertical test has passed.
                    If T2_Left >= T1_Left And T2_Left <= T1_Right Then Return True 'If yes, dectected as tile over tile, return True
                    If T2_Right <= T1_Right And T2_Right >= T1_Left Then Return True 'Check remaining conditions
                    If T2_Left <= T1_Left And T2_Right >= T1_Right Then Return True
                ElseIf T2_Bottom >= T1_Top + 3 And T2_Bottom <= T1_Bottom Then  'Check to see if T2 bottom-left corner is on T1
                    If T2_Left >= T1_Left And T2_Left <= T1_Right Then Return True
                    If T2_Right <= T1_Right And T2_Right >= T1_Left Then Return True
                    If T2_Left <= T1_Left And T2_Right >= T1_Right Then Return True
                ElseIf T2_Top <= T1_Top And T2_Bottom >= T1_Bottom Then 'Check to see if T2 completely surround T1
                    If T2_Left >= T1_Left And T2_Left <= T1_Right Then Return True
                    If T2_Right <= T1_Right And T2_Right >= T1_Left Then Return True
                    If T2_Left <= T1_Left And T2_Right >= T1_Right Then Return True
                End If
            End If
        Next
        '
        Return False
    End Function
    '
    Private Function CheckPlaceOpenGlazedTile(ByVal Index As Integer) As Boolean
        'Checks if an unglazed Back Glass tile placed such that it covers a part of a Glazed tile on the other side
        Dim back_index As Integer = FindTile_OppositeSide_Index(Index)      'Find if there is a tile on the other side
        '
        Select Case cTile(Index).Type
            ' A True result here means placement is blocked, which is the reverse of
            ' CheckTilePlacement. Only the eight front glazed types are tested. back_index is
            ' looked up for every type.
            Case TileTypes.Double_Glazed, TileTypes.Double_Glazed_Corridor, TileTypes.Glazed, _
                 TileTypes.Glazed_Corridor, TileTypes.Double_Architectural_Glazed, TileTypes.Double_Architectural_Glazed_Corridor, _
                 TileTypes.Architectural_Glazed, TileTypes.Architectural_Glazed_Corridor 'Glazed tile, check locations
                ' The tile's right edge may not pass the outside panel's right edge plus panelLeft
                ' plus 3. Example: with Left 10, Width 200 and panelLeft 5, the limit is 218. A
                ' tile with Left 190 and Width 30 reaches 220 and is refused.
                If cTile(Index).Left + cTile(Index).Width > Outsidepanel(0).Left + Outsidepanel(0).Width + panelLeft + 3 Then
                    Status_Text_Icon(StatusBar, "Glazed tile cannot be placed on inside frame.", My.Resources.Button_Red)
                    Return True 'Glazed tile cannot be placed on inside frame of the panel
                End If
                '
                If back_index <> 100 Then   'There is a tile on the other side
                    ' Any value of back_index other than 100 is used directly as an index into
                    ' cTile. The opposite tile must be one of the eight matching Back glazed
                    ' types, and any other type blocks placement. And evaluates every comparison.
                    If cTile(back_index).Type <> TileTypes.Glazed_Back And _
                        cTile(back_index).Type <> TileTypes.Glazed_Corridor_Back And _
                        cTile(back_index).Type <> TileTypes.Double_Glazed_Back And _
                        cTile(back_index).Type <> TileTypes.Double_Glaze_Corridor_Back And _
                        cTile(back_index).Type <> TileTypes.Architectural_Glazed_Back And _
                        cTile(back_index).Type <> TileTypes.Architectural_Glazed_Corridor_Back And _
                        cTile(back_index).Type <> TileTypes.Double_Architectural_Glazed_Back And _
                        cTile(back_index).Type <> TileTypes.Double_Architectural_Glazed_Corridor_Back Then
                        Status_Text_Icon(StatusBar, "Glazed tile cannot placed on the side of another tile.", My.Resources.Button_Red)
                        Return True 'Back Glazed tile cannot be placed on the tile on other side
                    End If
                End If
            ' Non-glazed tiles, and glazed tiles that pass both tests, reach the end of the
            ' function without a Return. The function then gives False, which lets the tile be
            ' placed.
            Case Else
        End Select
        '
    End Function
    '
    Private Function CheckTilePlacement(ByVal index As Integer) As Boolean
        'Check whether the tile can be placed
        If cPanel(0).Type = cTLEPanel.PanelTypes.PT_None Then
            ' Used when the base panel type is PT_None. Select Case takes the first case that
            ' matches, so heights above 90 or at most 18 are refused before any named height is
            ' compared.
            Select Case cTile(index).TileHeight
                Case Is > 90
                    Return False
                Case Is <= 18
                    Return False
                Case TileHeights.TH_24
                    ' StackOnLevel was set by CheckIf_OK_ToPlaceTile just before this call. The
                    ' add-on checks use it to choose which Outsidepanel to measure.
                    Return Check24HeightTilePlacement(index, cTile(index).StackOnLevel)
                Case TileHeights.TH_30
                    Return Check30HeightTilePlacement_AddOn(index, cTile(index).StackOnLevel)
                Case TileHeights.TH_15
                    Return Check15HeightTilePlacement_AddOn(index, cTile(index).StackOnLevel)
                Case TileHeights.TH_20, TileHeights.TH_26
                    Return False
                Case Else
                    Return True
            End Select
        Else
            ' Otherwise the base panel's frame style picks the rule function. Each branch returns
            ' that function's result unchanged.
            If cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.W Then
                Return CheckTilePlacedOnConventionalPanel(index)
            ElseIf cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.U Then
                Return CheckTilePlacedOnUnversal(index)
            ElseIf cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.E Then
                If CheckTilePlacedOnElevatedPanel(index) = True Then
                    Return True
                Else : Return False
                End If
            ElseIf cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.H Then
                If CheckTilePlacedOnHightCapacityElevatedPanel(index) = True Then
                    Return True
                Else : Return False
                End If
            ElseIf cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.X Then
                If CheckTilePlacedOnFloorFlushPanel(index) = True Then
                    Return True
                Else : Return False
                End If
            ElseIf cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.Y Then
                If CheckTilePlacedOnHighCapacityFloorFlushPanel(index) = True Then
                    Return True
                Else : Return False
                End If
            End If
        End If
        ' Reached only when the frame style is none of W, U, E, H, X or Y.
        Return False
    End Function
#End Region
    '
#Region "--- Tile Placement Checking Functions ---"
    ''' <summary>
    ''' Shared reset for every failed test in CheckIf_OK_ToPlaceTile. Any red message comes from
    ''' whichever check called Status_Text_Icon before this.
    ''' </summary>
    Private Sub PlaceResultFalse(ByVal Index As Integer)
        cTile(Index).PanelLocation = PanelLocations.Panel2sides : cTile(Index).Level = 0
        StatusBar.Items(1).Text = "" : StatusBar.Items(2).Text = ""
    End Sub
    '
    Private Function CheckBaseboardPlacement(ByVal index As Integer) As Boolean
        ' A smaller Top is higher on screen. A tile may start at most 3 units above
        ' BaseBoardLevel. Example: with BaseBoardLevel 300, Top 297 passes and Top 296 is refused.
        If cTile(index).Top < BaseBoardLevel - 3 Then   'error
            Status_Text_Icon(StatusBar, "Only can be placed at base level of then Floor Flush Panel.", My.Resources.Button_Red)
            Return False
        End If
        Return True
    End Function
    '
    Private Function Check6HeightTilePlacement(ByVal Index As Integer) As Boolean
        ' Only tiles on the base panel (StackOnLevel 0) qualify. The tile's top must be at or
        ' below one level line, and its bottom may pass the next line by at most 3. Which pair of
        ' lines applies depends on the panel height and type.
        If cTile(Index).StackOnLevel = 0 Then
            'Tile is placed on base panel
            If cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_42 Then
                'Panel Hight = 42
                If cPanel(0).Type = cTLEPanel.PanelTypes.Standard Then
                    'Panel type = Standard
                    If cTile(Index).Top >= Tile_Level2 And cTile(Index).Bottom <= Tile_Level1 + 3 Then Return True
                    ' Example: if Tile_Level2 were 100 and Tile_Level1 were 150, a Standard-panel
                    ' tile spanning 100 to 153 passes, while one ending at 154 is refused.
                    Return False
                ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Segmented Then
                    'Panel Type = Segmented
                    If cTile(Index).Top >= Tile_Level3 And cTile(Index).Bottom <= Tile_Level2 + 3 Then Return True
                    Return False
                ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.SegmentedRail Then
                    'panel type = SegmentedRail
                    If cTile(Index).Top >= Tile_Level3 And cTile(Index).Bottom <= Tile_Level1 + 3 Then Return True
                    Return False
                End If
            ElseIf cPanel(0).pHeight >= 91 Then
                If cPanel(0).Type = cTLEPanel.PanelTypes.SegmentedRail Then
                    If cTile(Index).Top >= Tile_Level2 And cTile(Index).Bottom <= Tile_Level1 + 3 Then Return True
                    Return False
                Else : Return False
                End If
            Else
                Return False
            End If
        Else
            Return False
        End If
    End Function
    '
    Private Function Check9HeightTilePlacement(ByVal Index As Integer) As Boolean
        ' Accepts only a Segmented panel of height PH_30. The tile's top must be at or below
        ' Tile_Level2 and strictly more than 9 units above Tile_Level1. Any other case ends
        ' without a Return and gives False.
        If cPanel(0).Type = cTLEPanel.PanelTypes.Segmented And cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_30 Then
            If cTile(Index).Top >= Tile_Level2 And cTile(Index).Top < Tile_Level1 - 9.0 Then Return True
        End If

    End Function
    '
    Private Function Check24HeightTilePlacement(ByVal index As Integer, ByVal SL As Short) As Boolean
        ' Base Level is either attached Add-On Panel or Base Panel
        If SL > 0 Then 'Attach Add-On Panel
            ' po is the add-on panel's top in tile coordinates and Lv is its bottom. When a real
            ' base panel exists, Lv is pulled up by 18. The tile's Top must fall in the range [po,
            ' Lv).
            Dim po As Integer = Outsidepanel(SL).Top + panelTop, Lv As Integer = _
                po + Outsidepanel(SL).Height
            If cPanel(0).Type <> cTLEPanel.PanelTypes.PT_None Then Lv -= 18
            'Place Acoustic, Fabric, Wood, International, Metal_PowerComm on Symmetric Panel only
            If cTile(index).Height = Outsidepanel(SL).Height Then
                If cTile(index).Top >= po And cTile(index).Top < Lv Then
                    Select Case cTile(index).Type
                        Case TileTypes.Acoustic_PowerComm, TileTypes.Fabric_PowerComm, _
                            TileTypes.Wood_PowerComm, TileTypes.International_PowerComm, _
                            TileTypes.Metal_PowerComm
                            ' PowerComm tiles on an add-on panel need a Symmetric add-on.
                            If cPanel(SL).Type = cTLEPanel.PanelTypes.Symmetric Then Return True
                            Return False
                        Case TileTypes.Glazed, TileTypes.Double_Glazed, TileTypes.Architectural_Glazed, _
                            TileTypes.Double_Architectural_Glazed
                            ' Glazed tiles with frame style W need a Symmetric add-on. Any other
                            ' frame style is accepted whatever the add-on type.
                            If cTile(index).TileFrameStyle = TileFrameStyles.W Then
                                If cPanel(SL).Type = cTLEPanel.PanelTypes.Symmetric Then Return True
                                Status_Text_Icon(StatusBar, "Only can be applied to 24 height Symmetric Add-On Panel(KPOW).", My.Resources.Button_Red)
                                Return False
                            Else : Return True
                            End If
                        Case TileTypes.Glazed_Corridor, TileTypes.Double_Glazed_Corridor, _
                            TileTypes.Architectural_Glazed_Corridor, TileTypes.Double_Architectural_Glazed_Corridor
                            ' Corridor glazed tiles are refused on Non_Symmetric with a message
                            ' and accepted on Symmetric. Any other add-on type gives False,
                            ' without a message.
                            If cPanel(SL).Type = cTLEPanel.PanelTypes.Non_Symmetric Then
                                Status_Text_Icon(StatusBar, "Only can be applied to 24 height Symmetric Add-On Panel(KPOW).", My.Resources.Button_Red)
                                Return False
                            ElseIf cPanel(SL).Type = cTLEPanel.PanelTypes.Symmetric Then
                                Return True
                            End If
                        Case Else
                            ' Every other tile type is accepted once its Top lies within the
                            ' add-on's range.
                            Return True
                    End Select

                Else : Return False
                End If
            End If
        Else
            'No Add-ON on top of Base-Panel. Base-Panel can be Conventional, Universal, Elevated or Hight Capacity Elevated
            If cPanel(0).Type = cTLEPanel.PanelTypes.SegmentedRail Then
                'Base Level is at the top of the Base Panel
                If cTile(index).Type = TileTypes.Architectural_Glazed Or _
                    cTile(index).Type = TileTypes.Architectural_Glazed_Corridor Or _
                    cTile(index).Type = TileTypes.Double_Architectural_Glazed Or _
                    cTile(index).Type = TileTypes.Double_Architectural_Glazed_Corridor Or _
                    cTile(index).Type = TileTypes.Double_Glazed Or _
                    cTile(index).Type = TileTypes.Double_Glazed_Corridor Or _
                    cTile(index).Type = TileTypes.Glazed Or _
                    cTile(index).Type = TileTypes.Glazed_Corridor Then Return False
                ' On a SegmentedRail base, all eight glazed types are refused first. Other tiles
                ' pass when their top is at or below Tile_Level1.
                If cTile(index).Top >= Tile_Level1 Then Return True
                Return False
            ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Standard Then
                ' On a Standard base only PH_30 is handled, and other heights give False. The type
                ' list here refuses all eight glazed types before the Top
                ' test.
                If cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_30 Then
                    'Base Level is at the top of the Base Panel
                    If cTile(index).Type = TileTypes.Architectural_Glazed Or _
                        cTile(index).Type = TileTypes.Architectural_Glazed_Corridor Or _
                        cTile(index).Type = TileTypes.Glazed Or _
                        cTile(index).Type = TileTypes.Glazed_Corridor Or _
                        cTile(index).Type = TileTypes.Double_Architectural_Glazed Or _
                        cTile(index).Type = TileTypes.Double_Architectural_Glazed_Corridor Or _
                        cTile(index).Type = TileTypes.Double_Glazed Or _
                        cTile(index).Type = TileTypes.Double_Glazed_Corridor Then Return False
                    ' The same Top rule as the SegmentedRail branch above.
                    If cTile(index).Top >= Tile_Level1 Then Return True
                    Return False
                End If
            ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Segmented Then
                If cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_30 Then
                    'Base Level is at the top of the Base Panel
                    If cTile(index).Type = TileTypes.Architectural_Glazed Or _
                        cTile(index).Type = TileTypes.Architectural_Glazed_Corridor Or _
                        cTile(index).Type = TileTypes.Glazed Or _
                        cTile(index).Type = TileTypes.Glazed_Corridor Or _
                        cTile(index).Type = TileTypes.Double_Architectural_Glazed Or _
                        cTile(index).Type = TileTypes.Double_Architectural_Glazed_Corridor Or _
                        cTile(index).Type = TileTypes.Double_Glazed Or _
                        cTile(index).Type = TileTypes.Double_Glazed_Corridor Then Return False

                    ' A Segmented PH_30 base uses the same band as Check9HeightTilePlacement: at
                    ' or below Tile_Level2 and strictly more than 9 above Tile_Level1.
                    If cTile(index).Top >= Tile_Level2 And cTile(index).Top < Tile_Level1 - 9.0 Then Return True
                    Return False
                End If
            End If
        End If

    End Function
    '
    Private Function Check45HeightTilePlacement(ByVal index As Integer) As Boolean
        ' Only base-panel tiles qualify. Each panel type and height uses its own level line, and
        ' some comparisons are strict (>) while others include equality (>=).
        If cTile(index).StackOnLevel = 0 Then
            If cPanel(0).Type = cTLEPanel.PanelTypes.Standard Then
                If cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_51 Then
                    If cTile(index).Top > Tile_Level2 Then Return True
                    Return False
                End If
            ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Semi_Segmented Then
                ' Semi_Segmented takes no height test, so any panel height uses Tile_Level2.
                If cTile(index).Top >= Tile_Level2 Then Return True
                Return False
            ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Segmented Then
                If cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_51 Then
                    If cTile(index).Top > Tile_Level3 Then Return True
                    Return False
                ElseIf cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_66 Then
                    ' A Segmented PH_66 panel uses Tile_Level4. Any other Segmented height ends
                    ' without a Return and gives False.
                    If cTile(index).Top > Tile_Level4 Then Return True
                    Return False
                End If
            ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.SegmentedRail Then
                'Base Level is at the top of base panel
                If cPanel(0).pHeight >= 135 Then
                    ' A SegmentedRail base needs pHeight of 135 or more. The top must lie between
                    ' Tile_Level3 and 3 units above Tile_Level2.
                    If cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level2 - 3 Then Return True
                    Return False
                End If
            End If
        Else 'Stack on level (1)
            ' Tiles stacked on an add-on level are never accepted as height 45.
            Return False
        End If
    End Function
    '
    Private Function Check36HeightTilePlacement(ByVal index As Integer) As Boolean
        ' Only base-panel tiles are judged, and only on PH_42 or PH_66 panels. Other heights end
        ' without a Return and give False.
        If cTile(index).StackOnLevel = 0 Then
            'Tile is placed on base panel
            If cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_42 Then
                If cPanel(0).Type = cTLEPanel.PanelTypes.Standard Then
                    If cTile(index).Top >= Tile_Level2 And cTile(index).Top < Tile_Level1 - 3 Then
                        ' On a Standard PH_42 panel, the top must be at or below Tile_Level2 and
                        ' more than 3 above Tile_Level1. Acoustic and Metal PowerComm tiles are
                        ' then refused on Y, U and H frames. Fabric_PowerComm is not in this list.
                        If cTile(index).Type = TileTypes.Acoustic_PowerComm Or cTile(index).Type = _
                            TileTypes.Metal_PowerComm Then
                            If cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.Y Or _
                                cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.U Or _
                                    cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.H Then Return False Else Return True
                        Else : Return True
                        End If
                    Else : Return False
                    End If
                ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.SegmentedRail Then
                    If cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level2 - 3 Then
                        ' On a SegmentedRail PH_42 panel, the band is Level3 to Level2. PowerComm
                        ' tiles pass only on E, W, U, X and Y frames, so H refuses them.
                        If cTile(index).Type = TileTypes.Acoustic_PowerComm Or cTile(index).Type = _
                            TileTypes.Fabric_PowerComm Or cTile(index).Type = TileTypes.Metal_PowerComm Then
                            If cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.E Or _
                                cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.W Or _
                                    cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.U Or _
                                    cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.X Or _
                                    cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.Y Then Return True Else Return False
                        Else : Return True
                        End If
                    Else : Return False
                    End If
                ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Segmented Then
                    ' A Segmented PH_42 panel has no position test. Only the PowerComm frame rule
                    ' applies, allowing W, E and X.
                    If cTile(index).Type = TileTypes.Acoustic_PowerComm Or cTile(index).Type = _
                        TileTypes.Fabric_PowerComm Or cTile(index).Type = TileTypes.Metal_PowerComm Then
                        If cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.W Or _
                            cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.E Or _
                                cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.X Then Return True Else Return False
                    Else : Return True
                    End If
                Else : Return False
                End If
            ElseIf cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_66 Then
                ' A PH_66 panel handles only SegmentedRail. PowerComm tiles in the Level4 to
                ' Level3 band are always refused there.
                If cPanel(0).Type = cTLEPanel.PanelTypes.SegmentedRail Then
                    If cTile(index).Top >= Tile_Level4 And cTile(index).Top < Tile_Level3 - 3 Then
                        If cTile(index).Type = TileTypes.Acoustic_PowerComm Or cTile(index).Type = _
                            TileTypes.Fabric_PowerComm Or cTile(index).Type = TileTypes.Metal_PowerComm Then Return False Else Return True
                    Else : Return False
                    End If
                End If
            End If
        Else : Return False
        End If
    End Function
    '
    Private Function Check9HeightTilePlacement_AddOn(ByVal index As Integer, ByVal sl As Short) As Boolean
        ' Uses the same po and Lv range as the 24 and 30 add-on checks. PowerComm tiles, including
        ' International, are decided by the add-on's symmetry alone, without testing Top.
        If sl > 0 Then 'Attach Add-On Panel
            Dim po As Integer = Outsidepanel(sl).Top + panelTop, Lv As Integer = _
                po + Outsidepanel(sl).Height
            If cPanel(0).Type <> cTLEPanel.PanelTypes.PT_None Then Lv -= 18
            If cTile(index).Height = Outsidepanel(sl).Height Then
                If cTile(index).Type = TileTypes.Metal_PowerComm Or cTile(index).Type = _
                    TileTypes.Acoustic_PowerComm Or cTile(index).Type = TileTypes.Fabric_PowerComm Or _
                    cTile(index).Type = TileTypes.International_PowerComm Then
                    If cPanel(sl).Type = cTLEPanel.PanelTypes.Symmetric Then Return True Else Return False
                ElseIf cTile(index).Top >= po And cTile(index).Top < Lv Then
                    Return True
                End If
            End If
        End If
    End Function
    '
    Private Function Check30HeightTilePlacement_AddOn(ByVal index As Integer, ByVal sl As Short) As Boolean
        ' Follows the structure of Check24HeightTilePlacement for an add-on panel. Wood and
        ' Wood_Corridor join the Symmetric-only list, and the status messages differ.
        If sl > 0 Then 'Attach Add-On Panel
            Dim po As Integer = Outsidepanel(sl).Top + panelTop, Lv As Integer = _
                po + Outsidepanel(sl).Height
            If cPanel(0).Type <> cTLEPanel.PanelTypes.PT_None Then Lv -= 18
            If cTile(index).Height = Outsidepanel(sl).Height Then
                If cTile(index).Top >= po And cTile(index).Top < Lv Then
                    Select Case cTile(index).Type
                        Case TileTypes.Wood, TileTypes.Wood_Corridor, TileTypes.Acoustic_PowerComm, _
                            TileTypes.Fabric_PowerComm, TileTypes.Wood_PowerComm, TileTypes.International_PowerComm, _
                            TileTypes.Metal_PowerComm
                            If cPanel(sl).Type = cTLEPanel.PanelTypes.Symmetric Then Return True
                            Return False
                        Case TileTypes.Glazed, TileTypes.Double_Glazed, TileTypes.Architectural_Glazed, _
                            TileTypes.Double_Architectural_Glazed
                            If cTile(index).TileFrameStyle = TileFrameStyles.W Then
                                If cPanel(sl).Type = cTLEPanel.PanelTypes.Symmetric Then Return True
                                ' Glazed tiles with frame style W on a non-Symmetric add-on are
                                ' refused with this message. Other frame styles skip the test.
                                Status_Text_Icon(StatusBar, "Cannot be applied to 30 hight No-symmetric Add-On Panel(KPOF).", My.Resources.Button_Red)
                                Return False
                            Else : Return True
                            End If
                        Case TileTypes.Glazed_Corridor, TileTypes.Double_Glazed_Corridor, _
                            TileTypes.Architectural_Glazed_Corridor, TileTypes.Double_Architectural_Glazed_Corridor
                            ' Corridor glazed tiles follow the same three-way result as the
                            ' 24-height check: Non_Symmetric is refused with a message, Symmetric
                            ' is accepted, and any other type gives False.
                            If cPanel(sl).Type = cTLEPanel.PanelTypes.Non_Symmetric Then
                                Status_Text_Icon(StatusBar, "Cannot be applied to 30 hight No-symmetric Add-On Panel(KPOF).", My.Resources.Button_Red)
                                Return False
                            ElseIf cPanel(sl).Type = cTLEPanel.PanelTypes.Symmetric Then
                                Return True
                            End If
                        Case Else
                            Return True
                    End Select
                End If
            End If
        End If
    End Function
#End Region

End Class
