Imports System.Data.OleDb
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form


    Private Function CheckTilePlacedOnFloorFlushPanel(ByVal index As Integer) As Boolean

        ' Only the tile height picks the rule set; panel type, panel height, stacking level and
        ' glazing are looked at only inside the branches that need them. A height with no Case
        ' below reaches End Function without a Return, so the function yields False and such a
        ' tile is always refused.
        Dim m_tileHeight As TLEPAD.TileHeights = cTile(index).TileHeight

        Select Case m_tileHeight

            Case TLEPAD.TileHeights.TH_5 ' Baseboard Tile 10" High
                ' Some heights go straight to their own checker, which gets just the index and
                ' reads the tile itself. Others also get StackOnLevel, so the checker can tell a
                ' floor-level tile from one stacked on another.
                Return CheckBaseboardPlacement(index) ' 10-Inch Baseboard 2 High Tile Placement Rules - 1.0041.04
            Case TLEPAD.TileHeights.TH_6 ' 6" High Heaters and Panel Doors for High Voltage (117v) Only.
                Return Check6HeightTilePlacement(index) ' 6-Inch High Tile Placement Rules - 1.0053.01
            Case TLEPAD.TileHeights.TH_9 ' Baseboard Tile 15" High (6 is already a "Bottom_Tiles_Only",)
                ' A StackOnLevel above zero marks the tile as stacked on a lower level. Such a
                ' tile goes to the add-on checker, which is passed that level; zero or less uses
                ' the base placement checker.
                If cTile(index).StackOnLevel > 0 Then
                    Return Check9HeightTilePlacement_AddOn(index, cTile(index).StackOnLevel) ' 15-Inch Baseboard 1&2 Only Tile Placement Rules - 1.0110.02
                Else
                    Return Check9HeightTilePlacement(index) ' 15-Inch Baseboard 1&2 Only Tile Placement Rules - 1.0110.02
                End If
            Case TLEPAD.TileHeights.TH_12 ' 12" High Tile
                ' StackOnLevel is passed even when it is zero, so the 12-inch checker must handle
                ' both floor-level and stacked tiles itself.
                Return Check12HeightTilePlacement(index, cTile(index).StackOnLevel) ' 12-Inch High Tile Placement Rules - 1.0052.02
            Case TLEPAD.TileHeights.TH_15 '15" High Tile (6 already done, Must note "Top_Tiles_Only")
                If cTile(index).StackOnLevel > 0 Then
                    Return Check15HeightTilePlacement_AddOn(index, cTile(index).StackOnLevel) ' 15-Inch High Tile 2 or 3 Tile High Add On Level Placement Rules - 1.0054.02
                Else
                    ' Floor-level 15-inch tiles are judged inline here, and only against
                    ' cPanel(0). If the panel type is none of the four tested below, the If
                    ' chain falls through and the function returns False.
                    If cPanel(0).Type = cTLEPanel.PanelTypes.Standard Then
                        ' On a Standard panel, only the PH_51 height allows a floor-level 15-inch
                        ' tile; every other Standard height is refused outright.
                        If cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_51 Then
                            ' The window is half-open: a Top equal to Tile_Level2 passes, but a
                            ' Top equal to Tile_Level1 - 3 fails.
                            If cTile(index).Top >= Tile_Level2 And cTile(index).Top < Tile_Level1 - 3 Then
                                Return True
                            Else
                                Return False
                            End If
                        Else
                            Return False
                        End If
                    ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.SegmentedRail Then
                        ' Both SegmentedRail tests share the upper bound Tile_Level2 - 3. Together
                        ' they accept any Top at or above the lower of Tile_Level3 and
                        ' Tile_Level4, and below that bound.
                        If cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level2 - 3 Then
                            Return True
                        End If
                        If cTile(index).Top >= Tile_Level4 And cTile(index).Top < Tile_Level2 - 3 Then
                            Return True
                        End If
                        Return False
                    ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Semi_Segmented Then
                        If cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level1 - 3 Then
                            Return True
                        Else
                            Return False
                        End If
                    ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Segmented Then
                        ' Segmented panels have only a lower bound on Top. PH_42 needs Tile_Level2
                        ' - 3 and PH_30 needs Tile_Level1 - 3; every other Segmented height
                        ' accepts the tile at any position.
                        Select Case cPanel(0).pHeight
                            Case cTLEPanel.PanelHeights.PH_42
                                If cTile(index).Top >= Tile_Level2 - 3 Then
                                    Return True
                                Else
                                    Return False
                                End If
                            Case cTLEPanel.PanelHeights.PH_30
                                If cTile(index).Top >= Tile_Level1 - 3 Then
                                    Return True
                                Else
                                    Return False
                                End If
                            Case Else
                                Return True
                        End Select
                    End If
                End If
            Case TLEPAD.TileHeights.TH_20
                Return Check20HeightTilePlacement(index)
            Case TLEPAD.TileHeights.TH_21 '21" High Tile  Tiles must be placed at Base Wall Level 3 or on another 21h tile for short straight panels 42 and shorter
                Return Check21HeightTilePlacement(index, cTile(index).StackOnLevel) ' 21-Inch High Tile Add On Placement Rules - 1.0068.01
            Case TLEPAD.TileHeights.TH_24 ' 24" High Tile
                Return Check24HeightTilePlacement(index, cTile(index).StackOnLevel) ' 24-Inch High Tile Placement Rules - 1.0051.02
            Case TLEPAD.TileHeights.TH_29
                Return Check29HeightTilePlacement(index) ' 10-Inch Baseboard 3 High Tile Placement Rules - 1.0041.05
            Case TLEPAD.TileHeights.TH_30  '30" High Tile
                If cTile(index).StackOnLevel > 0 Then
                    ' From here on the branch reads the collections through mDeclare and indexes
                    ' them directly, but it still judges against panel 0 only.
                    Return Check30HeightTilePlacement_AddOn(index, cTile(index).StackOnLevel) ' 30-Inch High Tile Add On Placement Rules - 1.0051.05
                ElseIf mDeclare.cPanel(0).Type = cTLEPanel.PanelTypes.Standard Then
                    ' On a Standard panel, a PH_66 height passes if either test holds. Any height
                    ' whose enum value exceeds 73 passes only on the Top test, and any other
                    ' height falls out of the Select and returns False.
                    Select Case mDeclare.cPanel(0).pHeight
                        Case cTLEPanel.PanelHeights.PH_66
                            ' The two tests use a 6-unit margin on either side of Tile_Level1, one
                            ' on the tile's Bottom and one on its Top. A tile passes if its Bottom
                            ' is at most Tile_Level1 + 6 or its Top is at least Tile_Level1 - 6.
                            If mDeclare.cTile(index).Bottom <= mDeclare.Tile_Level1 + 6 Then Return True
                            If mDeclare.cTile(index).Top >= mDeclare.Tile_Level1 - 6 Then Return True
                        Case Is > 73
                            If mDeclare.cTile(index).Top >= mDeclare.Tile_Level1 - 6 Then Return True
                    End Select
                ElseIf mDeclare.cPanel(0).Type = cTLEPanel.PanelTypes.Semi_Segmented Then
                    ' This test comes before the glazing check, so on Semi_Segmented panels any
                    ' tile type, glazed included, passes once its Top reaches Tile_Level1.
                    If mDeclare.cTile(index).Top >= mDeclare.Tile_Level1 Then Return True
                    ' Start level is Tile_Level3 for Semi_Segmented
                    If mDeclare.cTile(index).Top >= mDeclare.Tile_Level3 And _
                            mDeclare.cTile(index).Top < mDeclare.Tile_Level2 - 22.5 Then
                        ' Inside the lower window, which runs from Tile_Level3 up to but not
                        ' including Tile_Level2 - 22.5, only non-glazed tiles pass. The same eight
                        ' glazed types are listed again in the Segmented and SegmentedRail
                        ' branches, so the three lists must be kept in step.
                        Select Case mDeclare.cTile(index).Type
                            Case TLEPAD.TileTypes.Glazed, TLEPAD.TileTypes.Glazed_Corridor, _
                                TLEPAD.TileTypes.Double_Glazed, TLEPAD.TileTypes.Double_Glazed_Corridor, _
                                TLEPAD.TileTypes.Architectural_Glazed, TLEPAD.TileTypes.Architectural_Glazed_Corridor, _
                                TLEPAD.TileTypes.Double_Architectural_Glazed, TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor
                                Return False
                            Case Else
                                Return True
                        End Select
                    Else
                        Return False
                    End If
                ElseIf mDeclare.cPanel(0).Type = cTLEPanel.PanelTypes.Segmented Then
                    ' The panel height is tested twice: first to refuse PH_30 for every tile type,
                    ' and then, after the glazing check, to pick the bound that Top must strictly
                    ' exceed.
                    Select Case mDeclare.cPanel(0).pHeight
                        Case cTLEPanel.PanelHeights.PH_30
                            Return False ' Cannot place tile on 30h Segmented short panel. TLE6000-9000 1.322
                        Case Else
                            Select Case mDeclare.cTile(index).Type
                                Case TLEPAD.TileTypes.Glazed, TLEPAD.TileTypes.Glazed_Corridor, _
                                    TLEPAD.TileTypes.Double_Glazed, TLEPAD.TileTypes.Double_Glazed_Corridor, _
                                    TLEPAD.TileTypes.Architectural_Glazed, TLEPAD.TileTypes.Architectural_Glazed_Corridor, _
                                    TLEPAD.TileTypes.Double_Architectural_Glazed, TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor
                                    Return False
                                Case Else
                                    Select Case mDeclare.cPanel(0).pHeight
                                        Case cTLEPanel.PanelHeights.PH_36, cTLEPanel.PanelHeights.PH_42
                                            ' The comparison is strict, so a tile whose Top equals
                                            ' Tile_Level2 exactly is refused here. The 15-inch
                                            ' Segmented rule uses >= instead.
                                            If mDeclare.cTile(index).Top > mDeclare.Tile_Level2 Then
                                                Return True
                                            Else
                                                Return False
                                            End If
                                        Case cTLEPanel.PanelHeights.PH_51
                                            If mDeclare.cTile(index).Top > mDeclare.Tile_Level3 Then
                                                Return True
                                            Else
                                                Return False
                                            End If
                                        Case cTLEPanel.PanelHeights.PH_66
                                            If mDeclare.cTile(index).Top > mDeclare.Tile_Level4 Then
                                                Return True
                                            Else
                                                Return False
                                            End If
                                        ' Segmented heights other than PH_30, PH_36, PH_42, PH_51
                                        ' and PH_66 refuse non-glazed tiles too, so a new panel
                                        ' height needs its own Case here.
                                        Case Else
                                            Return False
                                    End Select
                            End Select
                    End Select
                ElseIf mDeclare.cPanel(0).Type = cTLEPanel.PanelTypes.SegmentedRail Then
                    ' SegmentedRail refuses every glazed type first. Non-glazed tiles must then
                    ' fall strictly inside one of two open windows, with the Top above the lower
                    ' level and below the margin under the next level.
                    Select Case mDeclare.cTile(index).Type
                        Case TLEPAD.TileTypes.Glazed, TLEPAD.TileTypes.Glazed_Corridor, _
                            TLEPAD.TileTypes.Double_Glazed, TLEPAD.TileTypes.Double_Glazed_Corridor, _
                            TLEPAD.TileTypes.Architectural_Glazed, TLEPAD.TileTypes.Architectural_Glazed_Corridor, _
                            TLEPAD.TileTypes.Double_Architectural_Glazed, TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor
                            Return False
                        Case Else
                            ' The first window runs from Tile_Level2 to Tile_Level1 - 3. Both ends
                            ' are excluded, so a Top equal to either limit fails.
                            If mDeclare.cTile(index).Top > mDeclare.Tile_Level2 And _
                                    mDeclare.cTile(index).Top < mDeclare.Tile_Level1 - 3 Then
                                Return True
                            ElseIf mDeclare.cTile(index).Top > mDeclare.Tile_Level4 And _
                                    mDeclare.cTile(index).Top < mDeclare.Tile_Level3 - 18 Then
                                Return True
                            Else
                                Return False
                            End If
                    End Select
                End If
            Case TLEPAD.TileHeights.TH_35
                ' The 10-inch baseboard stack heights (TH_29, TH_35, TH_41, TH_45) and TH_36 each
                ' go to their own checker with only the index. None of them is given StackOnLevel.
                Return Check35HeightTilePlacement(index) ' 10-Inch Baseboard 4 High Tile Placement Rules - 1.0041.06
            Case TLEPAD.TileHeights.TH_36
                Return Check36HeightTilePlacement(index) ' 36-Inch High Tile Placement Rules - 1.0057.02
            Case TLEPAD.TileHeights.TH_41
                Return Check41HeightTilePlacement(index) ' 10-Inch Baseboard 5 High Tile Placement Rules - 1.0041.07
            Case TLEPAD.TileHeights.TH_45
                Return Check45HeightTilePlacement(index) ' 10-Inch Baseboard 6 High Tile Placement Rules - 1.0041.08
        End Select

    End Function


End Class
