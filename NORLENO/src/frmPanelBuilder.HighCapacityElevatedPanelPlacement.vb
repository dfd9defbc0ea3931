Option Strict Off
Option Explicit On
Imports NORLENO.TLEPAD
Partial Public Class frmPanelBuilder
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Decides whether the tile at cTile(index) may stay where it sits on the panel in cPanel(0),
	''' returning True to accept it. Baseboard and floor-flush tiles, and any tile height without a
	''' branch, come back False because the function's return value is never set for them. Tiles 6,
	''' 12, 21, 24, 36 and 45 high, plus 9, 15 and 30 high when stacked on a level above zero, are
	''' handed to the matching height helpers; only unstacked 15- and 30-high tiles are judged here.
	''' Those checks branch on panel type, then on panel height or tile type, then on frame style,
	''' and finally test the tile's Top against bands built from Tile_Level1 to Tile_Level4, less
	''' fixed offsets of 3, 18 or 22.5. Some rejections on Semi_Segmented and Segmented panels show
	''' a red status-bar message through Status_Text_Icon; all other rejections are silent.
	''' </summary>
	Private Function CheckTilePlacedOnHightCapacityElevatedPanel(ByVal index As Integer) As Boolean

        ' Baseboard and floor-flush tiles, corridor versions included, fail this test and leave
        ' the function with VB's default False, so this function never accepts them. Because And
        ' does not short-circuit, every comparison is evaluated for every tile.
        If cTile(index).Type <> TileTypes.BaseBoard And cTile(index).Type <> TileTypes.Architectural_FloorFlush And cTile(index).Type <> TileTypes.Fabric_FloorFlush And cTile(index).Type <> TileTypes.Acoustic_FloorFlush And _
            cTile(index).Type <> TileTypes.BaseBoard_Corridor And cTile(index).Type <> TileTypes.Architectural_FloorFlush_Corridor And cTile(index).Type <> TileTypes.Fabric_FloorFlush_Corridor And cTile(index).Type <> TileTypes.Acoustic_FloorFlush_Corridor Then

            ' A TileHeight with no Case below leaves the result unset, so the caller gets False.
            Select Case cTile(index).TileHeight

                Case TileHeights.TH_6

                    ' Six-high tiles are judged entirely by the helper, which receives only the
                    ' index and not the stacking level.
                    CheckTilePlacedOnHightCapacityElevatedPanel = Check6HeightTilePlacement(index)

                Case TileHeights.TH_9

                ' A StackOnLevel above zero sends the tile to the add-on helper along with that
                ' level; zero or less uses the base-level check.
                If cTile(index).StackOnLevel > 0 Then
                    CheckTilePlacedOnHightCapacityElevatedPanel = Check9HeightTilePlacement_AddOn(index, cTile(index).StackOnLevel)
                Else
                    CheckTilePlacedOnHightCapacityElevatedPanel = Check9HeightTilePlacement(index)
                End If

                Case TileHeights.TH_12

                    ' The 12-high helper receives StackOnLevel whatever its value, including zero,
                    ' so base and stacked placement are decided in the same call.
                    CheckTilePlacedOnHightCapacityElevatedPanel = Check12HeightTilePlacement(index, cTile(index).StackOnLevel)


                Case TileHeights.TH_15

                ' Only unstacked 15-high tiles reach the panel-type rules below. A panel type
                ' other than Standard, SegmentedRail, Semi_Segmented or Segmented matches none of
                ' the branches, and the function returns False.
                If cTile(index).StackOnLevel > 0 Then
                    CheckTilePlacedOnHightCapacityElevatedPanel = Check15HeightTilePlacement_AddOn(index, cTile(index).StackOnLevel)
                Else

                    ' Use the configurations below for a 51" standard enclosure, when basing the panel off a power commodity tile.
                    ' If a non-power commodity tile is selected, only it's allowed placement will execute.
                    If cPanel(0).Type = cTLEPanel.PanelTypes.Standard Then
                        ' On a Standard panel the tile type is tested before the panel height, so
                        ' the types rejected in the first Case fail on every height.
                        Select Case cTile(index).Type

                            ' Do not allow Power Commodity Tiles to be placed on bottom level IF the user has defined panel with Power Comm Tile & Glazed Extrusion Filler Tile
                            Case TileTypes.Acoustic_PowerComm, TileTypes.Fabric_PowerComm, TileTypes.Wood_PowerComm, TileTypes.International_PowerComm, TileTypes.Glazed_Corridor, _
                            TileTypes.Double_Glazed_Corridor, TileTypes.Architectural_Glazed_Corridor, TileTypes.Double_Architectural_Glazed_Corridor, TileTypes.Metal_PowerComm
                                ' Wood_PowerComm is in this list, but the SegmentedRail lists
                                ' below leave it out, so on those panels it falls through to the
                                ' generic Case Else checks.
                                CheckTilePlacedOnHightCapacityElevatedPanel = False

                            Case Else
                            ' Only a 51-high Standard panel can hold an unstacked 15-high tile;
                            ' every other height is rejected further down, with no message.
                            If cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_51 Then

                                Select Case cTile(index).Type
                                    Case TileTypes.Glazed, TileTypes.Double_Glazed, TileTypes.Architectural_Glazed, TileTypes.Double_Architectural_Glazed

                                        ' A glazed tile with frame style W is refused outright;
                                        ' any other frame style gets the same band as non-glazed
                                        ' tiles.
                                        If cTile(index).TileFrameStyle = TileFrameStyles.W Then
                                            CheckTilePlacedOnHightCapacityElevatedPanel = False

                                        Else
                                            ' The band is open at the bottom and closed at the
                                            ' top: Top must be strictly greater than Tile_Level2
                                            ' and no more than Tile_Level1 - 18. For example, with
                                            ' Tile_Level2 at 60 and Tile_Level1 at 100, tops 61
                                            ' through 82 pass, while 60 and 83 fail.
                                            If cTile(index).Top > Tile_Level2 And cTile(index).Top <= Tile_Level1 - 18 Then
                                                CheckTilePlacedOnHightCapacityElevatedPanel = True
                                            Else
                                                CheckTilePlacedOnHightCapacityElevatedPanel = False
                                            End If
                                        End If

                                    Case Else

                                        ' This is the same band as the non-W glazed branch, so on
                                        ' this panel both branches accept exactly the same
                                        ' positions.
                                        If cTile(index).Top > Tile_Level2 And cTile(index).Top <= Tile_Level1 - 18 Then
                                            CheckTilePlacedOnHightCapacityElevatedPanel = True
                                        Else
                                            CheckTilePlacedOnHightCapacityElevatedPanel = False
                                        End If

                                End Select
                            Else
                                ' Standard panels of any height other than 51 reject the tile here
                                ' without a status message.
                                CheckTilePlacedOnHightCapacityElevatedPanel = False
                            End If


                        End Select
                        ' Use the configurations below for a 51" segmented rail standard enclosure, when basing the panel off a power commodity tile.
                    ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.SegmentedRail Then

                        ' A SegmentedRail panel has rules only for heights 51 and 66; any other
                        ' height drops out of this Select and returns False.
                        Select Case cPanel(0).pHeight
                            Case cTLEPanel.PanelHeights.PH_51




                                Select Case cTile(index).Type
                                    ' Corridor glazed tiles cannot sit on a 51-high rail panel at
                                    ' any position.
                                    Case TileTypes.Glazed_Corridor, TileTypes.Double_Glazed_Corridor, TileTypes.Architectural_Glazed_Corridor, TileTypes.Double_Architectural_Glazed_Corridor
                                        CheckTilePlacedOnHightCapacityElevatedPanel = False


                                    ' Wood_PowerComm is not in this list, so a wood power tile is
                                    ' judged by the Case Else band instead.
                                    Case TileTypes.Acoustic_PowerComm, TileTypes.Fabric_PowerComm, TileTypes.International_PowerComm, TileTypes.Metal_PowerComm

                                        ' On a panel with frame style H the power tile is refused.
                                        ' On any other frame style it is accepted without any
                                        ' check of Top.
                                        If cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.H Then
                                            CheckTilePlacedOnHightCapacityElevatedPanel = False
                                        Else
                                            CheckTilePlacedOnHightCapacityElevatedPanel = True
                                        End If


                                    Case TileTypes.Glazed, TileTypes.Double_Glazed, TileTypes.Architectural_Glazed, TileTypes.Double_Architectural_Glazed

                                        If cTile(index).TileFrameStyle = TileFrameStyles.W Then
                                            CheckTilePlacedOnHightCapacityElevatedPanel = False
                                        Else

                                            ' Here the lower bound is inclusive and the upper
                                            ' bound exclusive: Top from Tile_Level3 up to, but not
                                            ' including, Tile_Level2 - 18. With Tile_Level3 at 20
                                            ' and Tile_Level2 at 60, Top 20 through 41 passes and
                                            ' 42 fails. The bounds use Tile_Level3 and
                                            ' Tile_Level2, whereas the Standard panel band uses
                                            ' Tile_Level2 and Tile_Level1.
                                            If cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level2 - 18 Then
                                                CheckTilePlacedOnHightCapacityElevatedPanel = True
                                            Else
                                                CheckTilePlacedOnHightCapacityElevatedPanel = False
                                            End If
                                        End If

                                    Case Else
                                        ' Non-glazed, non-power tiles share the non-W glazed band
                                        ' on a 51-high rail panel.
                                        If cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level2 - 18 Then
                                            CheckTilePlacedOnHightCapacityElevatedPanel = True
                                        Else
                                            CheckTilePlacedOnHightCapacityElevatedPanel = False
                                        End If
                                End Select

                            ' On a 66-high rail panel some bands start at Tile_Level4 rather than
                            ' Tile_Level3, and some stop only 3 short of Tile_Level2 rather than
                            ' 18.
                            Case cTLEPanel.PanelHeights.PH_66

                                Select Case cTile(index).Type

                                    Case TileTypes.Glazed_Corridor, TileTypes.Double_Glazed_Corridor, TileTypes.Architectural_Glazed_Corridor, TileTypes.Double_Architectural_Glazed_Corridor
                                        ' Corridor glazed tiles, which are refused at 51, are
                                        ' allowed here from Tile_Level3 up to, but not including,
                                        ' Tile_Level2 - 3.
                                        If cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level2 - 3 Then
                                            CheckTilePlacedOnHightCapacityElevatedPanel = True
                                        Else
                                            CheckTilePlacedOnHightCapacityElevatedPanel = False
                                        End If

                                    Case TileTypes.Glazed, TileTypes.Double_Glazed, TileTypes.Architectural_Glazed, TileTypes.Double_Architectural_Glazed

                                        ' At this height frame style W does not cause rejection.
                                        ' W-framed glazed tiles get the corridor band, from
                                        ' Tile_Level3 up to Tile_Level2 - 3. Other frames get a
                                        ' band that starts lower, at Tile_Level4, but ends lower
                                        ' as well, before Tile_Level2 - 18.
                                        If cTile(index).TileFrameStyle = TileFrameStyles.W Then
                                            If cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level2 - 3 Then
                                                CheckTilePlacedOnHightCapacityElevatedPanel = True
                                            Else
                                                CheckTilePlacedOnHightCapacityElevatedPanel = False
                                            End If
                                        Else
                                            If cTile(index).Top >= Tile_Level4 And cTile(index).Top < Tile_Level2 - 18 Then
                                                CheckTilePlacedOnHightCapacityElevatedPanel = True
                                            Else
                                                CheckTilePlacedOnHightCapacityElevatedPanel = False
                                            End If
                                        End If

                                    Case TileTypes.Acoustic_PowerComm, TileTypes.Fabric_PowerComm, TileTypes.International_PowerComm, TileTypes.Metal_PowerComm

                                        ' Frame style H does not reject the power tile at this
                                        ' height; it limits Top to the corridor band. Any other
                                        ' frame style accepts the tile without a position check.
                                        If cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.H Then
                                            If cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level2 - 3 Then
                                                CheckTilePlacedOnHightCapacityElevatedPanel = True
                                            Else
                                                CheckTilePlacedOnHightCapacityElevatedPanel = False
                                            End If
                                        Else
                                            CheckTilePlacedOnHightCapacityElevatedPanel = True
                                        End If
                                    Case Else
                                        ' Remaining types use the same Tile_Level4 to Tile_Level2
                                        ' - 18 band as non-W glazed tiles.
                                        If cTile(index).Top >= Tile_Level4 And cTile(index).Top < Tile_Level2 - 18 Then
                                            CheckTilePlacedOnHightCapacityElevatedPanel = True
                                        Else
                                            CheckTilePlacedOnHightCapacityElevatedPanel = False
                                        End If
                                End Select
                        End Select

                    ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Semi_Segmented Then
                        ' On a Semi_Segmented panel the tile type is tested through an If/ElseIf
                        ' chain. Every rejection in the first three groups posts a red status-bar
                        ' message naming the allowed levels; the final group fails silently.
                        If cTile(index).Type = TileTypes.Glazed Or cTile(index).Type = TileTypes.Double_Glazed Or _
                         cTile(index).Type = TileTypes.Architectural_Glazed Or cTile(index).Type = TileTypes.Double_Architectural_Glazed Then


                            If cTile(index).TileFrameStyle = TileFrameStyles.W Then

                                ' W-framed glazed tiles get only the level-2 band, Tile_Level2 to
                                ' Tile_Level1 - 18, and both ends are inclusive.
                                If cTile(index).Top >= Tile_Level2 And cTile(index).Top <= Tile_Level1 - 18 Then
                                    CheckTilePlacedOnHightCapacityElevatedPanel = True
                                Else
                                    Call Status_Text_Icon(StatusBar, "Only can be placed at level 2.", My.Resources.Button_Red)
                                    CheckTilePlacedOnHightCapacityElevatedPanel = False
                                End If
                            Else
                                ' Other frames may also go down to Tile_Level3, but the top end is
                                ' exclusive here, so Top exactly equal to Tile_Level1 - 18 is
                                ' refused even though the W branch accepts it.
                                If cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level1 - 18 Then
                                    CheckTilePlacedOnHightCapacityElevatedPanel = True
                                Else
                                    Call Status_Text_Icon(StatusBar, "Only can be placed at level 2 or 3.", My.Resources.Button_Red)
                                    CheckTilePlacedOnHightCapacityElevatedPanel = False
                                End If

                            End If


                        ElseIf cTile(index).Type = TileTypes.Glazed_Corridor Or cTile(index).Type = TileTypes.Double_Glazed_Corridor Or _
                        cTile(index).Type = TileTypes.Double_Architectural_Glazed_Corridor Or cTile(index).Type = TileTypes.Architectural_Glazed_Corridor Then

                            ' Corridor glazed tiles get the same inclusive level-2 band as
                            ' W-framed glazed tiles.
                            If cTile(index).Top >= Tile_Level2 And cTile(index).Top <= Tile_Level1 - 18 Then
                                CheckTilePlacedOnHightCapacityElevatedPanel = True
                            Else
                                Call Status_Text_Icon(StatusBar, "Only can be placed at level 2.", My.Resources.Button_Red)
                                CheckTilePlacedOnHightCapacityElevatedPanel = False
                            End If


                        ElseIf cTile(index).Type = TileTypes.Fabric_PowerComm Or _
                        cTile(index).Type = TileTypes.Acoustic_PowerComm Or _
                        cTile(index).Type = TileTypes.International_PowerComm Or _
                        cTile(index).Type = TileTypes.Wood_PowerComm Or _
                        cTile(index).Type = TileTypes.Metal_PowerComm Then

                            ' Wood_PowerComm is included on this panel type. The upper bound is
                            ' strict, so a power tile at exactly Tile_Level1 - 18 is rejected,
                            ' while a corridor tile at the same Top is accepted.
                            If cTile(index).Top >= Tile_Level2 And cTile(index).Top < Tile_Level1 - 18 Then
                                CheckTilePlacedOnHightCapacityElevatedPanel = True
                            Else
                                Call Status_Text_Icon(StatusBar, "Only can be placed at level 2.", My.Resources.Button_Red)
                                CheckTilePlacedOnHightCapacityElevatedPanel = False
                            End If


                        Else

                            ' Any other tile type passes when Top lies strictly between
                            ' Tile_Level3 and Tile_Level1. There is no 18 offset at the top, and a
                            ' rejection shows no message.
                            If cTile(index).Top > Tile_Level3 And cTile(index).Top < Tile_Level1 Then
                                CheckTilePlacedOnHightCapacityElevatedPanel = True
                            Else
                                CheckTilePlacedOnHightCapacityElevatedPanel = False
                            End If

                        End If

                    ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Segmented Then

                        ' Segmented panels have rules for heights 36, 42, 51 and 66; any other
                        ' height returns False without a message.
                        Select Case cPanel(0).pHeight
                            Case cTLEPanel.PanelHeights.PH_36
                                If cTile(index).Type = TileTypes.Architectural_Glazed_Corridor Or _
                                cTile(index).Type = TileTypes.Double_Architectural_Glazed_Corridor Or cTile(index).Type = TileTypes.Double_Glazed_Corridor Or cTile(index).Type = TileTypes.Glazed_Corridor Then

                                    ' Corridor glazed tiles are always refused on a 36-high
                                    ' Segmented panel, and the status bar explains why.
                                    Call Status_Text_Icon(StatusBar, "Cannot be placed at the base of Segmented Height-Capacity Panel.", My.Resources.Button_Red)
                                    CheckTilePlacedOnHightCapacityElevatedPanel = False

                                ElseIf cTile(index).Type = TileTypes.Glazed Or cTile(index).Type = TileTypes.Double_Glazed Or _
                                 cTile(index).Type = TileTypes.Architectural_Glazed Or cTile(index).Type = TileTypes.Double_Architectural_Glazed Then

                                    If cTile(index).TileFrameStyle = TileFrameStyles.W Then

                                        ' W-framed glazed tiles are refused here without a
                                        ' message, unlike the corridor case above.
                                        CheckTilePlacedOnHightCapacityElevatedPanel = False

                                    Else
                                        If cTile(index).Top >= Tile_Level2 And cTile(index).Top <= Tile_Level1 - 18 Then
                                            CheckTilePlacedOnHightCapacityElevatedPanel = True
                                        Else
                                            Call Status_Text_Icon(StatusBar, "Only can be placed at level 2.", My.Resources.Button_Red)
                                            CheckTilePlacedOnHightCapacityElevatedPanel = False
                                        End If
                                    End If
                                Else

                                    ' Non-glazed tiles only need Top strictly greater than
                                    ' Tile_Level2; there is no upper limit at this panel height.
                                    If cTile(index).Top > Tile_Level2 Then
                                        CheckTilePlacedOnHightCapacityElevatedPanel = True
                                    Else
                                        CheckTilePlacedOnHightCapacityElevatedPanel = False
                                    End If

                                End If

                            Case cTLEPanel.PanelHeights.PH_42
                                ' At 42 high, frame style plays no part: corridor and plain glazed
                                ' tiles of every frame share the inclusive level-2 band.
                                If cTile(index).Type = TileTypes.Glazed Or cTile(index).Type = TileTypes.Double_Glazed Or _
                                 cTile(index).Type = TileTypes.Architectural_Glazed Or cTile(index).Type = TileTypes.Architectural_Glazed_Corridor Or _
                                 cTile(index).Type = TileTypes.Double_Architectural_Glazed Or cTile(index).Type = TileTypes.Double_Architectural_Glazed_Corridor Or _
                                 cTile(index).Type = TileTypes.Double_Glazed_Corridor Or cTile(index).Type = TileTypes.Glazed_Corridor Then

                                    If cTile(index).Top >= Tile_Level2 And cTile(index).Top <= Tile_Level1 - 18 Then
                                        CheckTilePlacedOnHightCapacityElevatedPanel = True
                                    Else
                                        Call Status_Text_Icon(StatusBar, "Only can be placed at level 2.", My.Resources.Button_Red)
                                        CheckTilePlacedOnHightCapacityElevatedPanel = False
                                    End If

                                Else

                                    ' Other types need Top strictly greater than Tile_Level2 - 3,
                                    ' with no upper limit. For example, Top at Tile_Level2 - 2
                                    ' passes and Top at Tile_Level2 - 3 fails.
                                    If cTile(index).Top > Tile_Level2 - 3 Then
                                        CheckTilePlacedOnHightCapacityElevatedPanel = True
                                    Else
                                        CheckTilePlacedOnHightCapacityElevatedPanel = False
                                    End If

                                End If
                            Case cTLEPanel.PanelHeights.PH_51


                                If cTile(index).Type = TileTypes.Fabric_PowerComm Or cTile(index).Type = TileTypes.Acoustic_PowerComm Or _
                            cTile(index).Type = TileTypes.International_PowerComm Or cTile(index).Type = TileTypes.Wood_PowerComm Or _
                            cTile(index).Type = TileTypes.Metal_PowerComm Then
                                    ' Power tiles only need Top at or above Tile_Level2, with no
                                    ' upper bound, so level 1 is allowed too, as the rejection
                                    ' message says.
                                    If cTile(index).Top >= Tile_Level2 Then
                                        CheckTilePlacedOnHightCapacityElevatedPanel = True
                                    Else
                                        Call Status_Text_Icon(StatusBar, "Only can be placed at level 1 or 2.", My.Resources.Button_Red)
                                        CheckTilePlacedOnHightCapacityElevatedPanel = False
                                    End If
                                ElseIf cTile(index).Type = TileTypes.Double_Glazed_Corridor Or cTile(index).Type = TileTypes.Glazed_Corridor Or cTile(index).Type = TileTypes.Double_Architectural_Glazed_Corridor Or cTile(index).Type = TileTypes.Architectural_Glazed_Corridor Then
                                    ' Corridor glazed tiles are held to the inclusive level-2 band
                                    ' on a 51-high Segmented panel.
                                    If cTile(index).Top >= Tile_Level2 And cTile(index).Top <= Tile_Level1 - 18 Then
                                        CheckTilePlacedOnHightCapacityElevatedPanel = True
                                    Else
                                        Call Status_Text_Icon(StatusBar, "Only can be placed at level 2.", My.Resources.Button_Red)
                                        CheckTilePlacedOnHightCapacityElevatedPanel = False
                                    End If
                                ElseIf cTile(index).Type = TileTypes.Glazed Or cTile(index).Type = TileTypes.Double_Glazed Or cTile(index).Type = TileTypes.Architectural_Glazed Or cTile(index).Type = TileTypes.Double_Architectural_Glazed Then


                                    ' W-framed glazed tiles get only the level-2 band. Other
                                    ' frames may also reach down to Tile_Level3, and the top stays
                                    ' inclusive at Tile_Level1 - 18.
                                    If cTile(index).TileFrameStyle = TileFrameStyles.W Then

                                        If cTile(index).Top >= Tile_Level2 And cTile(index).Top <= Tile_Level1 - 18 Then
                                            CheckTilePlacedOnHightCapacityElevatedPanel = True
                                        Else
                                            Call Status_Text_Icon(StatusBar, "Only can be placed at level 2.", My.Resources.Button_Red)
                                            CheckTilePlacedOnHightCapacityElevatedPanel = False
                                        End If
                                    Else
                                        If cTile(index).Top >= Tile_Level3 And cTile(index).Top <= Tile_Level1 - 18 Then
                                            CheckTilePlacedOnHightCapacityElevatedPanel = True
                                        Else
                                            Call Status_Text_Icon(StatusBar, "Only can be placed at level 2 or 3.", My.Resources.Button_Red)
                                            CheckTilePlacedOnHightCapacityElevatedPanel = False
                                        End If

                                    End If
                                Else

                                    ' Remaining types need only Top strictly greater than
                                    ' Tile_Level3; rejection is silent.
                                    If cTile(index).Top > Tile_Level3 Then
                                        CheckTilePlacedOnHightCapacityElevatedPanel = True
                                    Else
                                        CheckTilePlacedOnHightCapacityElevatedPanel = False
                                    End If

                                End If


                            Case cTLEPanel.PanelHeights.PH_66


                                If cTile(index).Type = TileTypes.Fabric_PowerComm Or _
                            cTile(index).Type = TileTypes.Acoustic_PowerComm Or _
                            cTile(index).Type = TileTypes.Wood_PowerComm Or _
                            cTile(index).Type = TileTypes.International_PowerComm Or _
                            cTile(index).Type = TileTypes.Metal_PowerComm Then

                                    ' Power tiles need only Top at or above Tile_Level3. Exit
                                    ' Function returns at once, but nothing else in this Case
                                    ' follows, so the result is the same as it would be without
                                    ' it.
                                    If cTile(index).Top >= Tile_Level3 Then
                                        CheckTilePlacedOnHightCapacityElevatedPanel = True
                                        Exit Function
                                    Else
                                        CheckTilePlacedOnHightCapacityElevatedPanel = False
                                        Exit Function
                                    End If

                                ElseIf cTile(index).Type = TileTypes.Glazed Or _
                                cTile(index).Type = TileTypes.Double_Glazed Or _
                                cTile(index).Type = TileTypes.Architectural_Glazed Or _
                                cTile(index).Type = TileTypes.Double_Architectural_Glazed Then

                                    If cTile(index).TileFrameStyle = TileFrameStyles.W Then

                                        ' At 66 high, W-framed glazed tiles may go down to
                                        ' Tile_Level3, one level further than at 51.
                                        If cTile(index).Top >= Tile_Level3 And cTile(index).Top <= Tile_Level1 - 18 Then
                                            CheckTilePlacedOnHightCapacityElevatedPanel = True
                                        Else
                                            Call Status_Text_Icon(StatusBar, "Only can be placed at level 2 or 3.", My.Resources.Button_Red)
                                            CheckTilePlacedOnHightCapacityElevatedPanel = False
                                        End If

                                    Else

                                        ' Non-W glazed tiles reach down to Tile_Level4, and both
                                        ' ends of the band are inclusive.
                                        If cTile(index).Top >= Tile_Level4 And cTile(index).Top <= Tile_Level1 - 18 Then
                                            CheckTilePlacedOnHightCapacityElevatedPanel = True
                                        Else
                                            Call Status_Text_Icon(StatusBar, "Only can be placed at level 2, 3 or 4.", My.Resources.Button_Red)
                                            CheckTilePlacedOnHightCapacityElevatedPanel = False
                                        End If

                                    End If
                                ElseIf cTile(index).Type = TileTypes.Double_Glazed_Corridor Or _
                                cTile(index).Type = TileTypes.Glazed_Corridor Or _
                                cTile(index).Type = TileTypes.Double_Architectural_Glazed_Corridor Or _
                                cTile(index).Type = TileTypes.Architectural_Glazed_Corridor Then


                                    ' Corridor glazed tiles share the W-framed band, Tile_Level3
                                    ' through Tile_Level1 - 18.
                                    If cTile(index).Top >= Tile_Level3 And cTile(index).Top <= Tile_Level1 - 18 Then

                                        CheckTilePlacedOnHightCapacityElevatedPanel = True
                                    Else

                                        Call Status_Text_Icon(StatusBar, "Only can be placed at level 2 or 3.", My.Resources.Button_Red)
                                        CheckTilePlacedOnHightCapacityElevatedPanel = False

                                    End If

                                Else
                                    ' Any other tile type is accepted on a 66-high Segmented panel
                                    ' regardless of Top.
                                    CheckTilePlacedOnHightCapacityElevatedPanel = True
                                End If

                        End Select
                    End If
                End If

                Case TileHeights.TH_21

                    ' The 21- and 24-high helpers receive StackOnLevel as it stands, including
                    ' zero, so they decide both base and stacked placement.
                    CheckTilePlacedOnHightCapacityElevatedPanel = Check21HeightTilePlacement(index, cTile(index).StackOnLevel)

                Case TileHeights.TH_24

                    CheckTilePlacedOnHightCapacityElevatedPanel = Check24HeightTilePlacement(index, cTile(index).StackOnLevel)

                Case TileHeights.TH_30

                ' Stacked 30-high tiles go to the add-on helper; only unstacked ones are checked
                ' below.
                If cTile(index).StackOnLevel > 0 Then
                    CheckTilePlacedOnHightCapacityElevatedPanel = Check30HeightTilePlacement_AddOn(index, cTile(index).StackOnLevel)
                Else
                    If cPanel(0).Type = cTLEPanel.PanelTypes.Standard Then

                        ' On a Standard panel, all corridor glazed tiles and W-framed glazed tiles
                        ' are refused before the panel height is considered.
                        Select Case cTile(index).Type

                            Case TileTypes.Glazed_Corridor, TileTypes.Double_Glazed_Corridor, TileTypes.Architectural_Glazed_Corridor, _
                            TileTypes.Double_Architectural_Glazed_Corridor
                                CheckTilePlacedOnHightCapacityElevatedPanel = False

                            Case TileTypes.Glazed, TileTypes.Double_Glazed, TileTypes.Architectural_Glazed, TileTypes.Double_Architectural_Glazed

                                If cTile(index).TileFrameStyle = TileFrameStyles.W Then

                                    CheckTilePlacedOnHightCapacityElevatedPanel = False
                                Else

                                    ' A non-W glazed 30-high tile fits only a 66-high Standard
                                    ' panel. Heights not named in this Select leave the result
                                    ' unset and also return False.
                                    Select Case cPanel(0).pHeight

                                        Case cTLEPanel.PanelHeights.PH_36, cTLEPanel.PanelHeights.PH_42, _
                                        cTLEPanel.PanelHeights.PH_51
                                            CheckTilePlacedOnHightCapacityElevatedPanel = False

                                        Case cTLEPanel.PanelHeights.PH_66
                                            ' Both ends are strict here, unlike the 15-high
                                            ' Standard band, which includes Tile_Level1 - 18.
                                            If cTile(index).Top > Tile_Level2 And cTile(index).Top < Tile_Level1 - 18 Then
                                                CheckTilePlacedOnHightCapacityElevatedPanel = True
                                            Else
                                                CheckTilePlacedOnHightCapacityElevatedPanel = False
                                            End If


                                    End Select

                                End If
                            Case TileTypes.Fabric_PowerComm, TileTypes.Acoustic_PowerComm, TileTypes.International_PowerComm, TileTypes.Metal_PowerComm

                            ' Wood_PowerComm is not in this Case, so it takes the Case Else route.
                            ' pHeight is compared with a plain number here, not a PanelHeights
                            ' member, so this test uses its numeric value. A pHeight of 91 or less
                            ' refuses the power tile; a taller panel needs Top at or above
                            ' Tile_Level1.
                            If cPanel(0).pHeight > 91 Then

                                If cTile(index).Top >= Tile_Level1 Then
                                    CheckTilePlacedOnHightCapacityElevatedPanel = True
                                Else
                                    CheckTilePlacedOnHightCapacityElevatedPanel = False
                                End If
                            Else
                                CheckTilePlacedOnHightCapacityElevatedPanel = False
                            End If

                            Case Else

                            ' For other types, a pHeight up to and including 108 requires Top
                            ' strictly greater than Tile_Level1; above 108 the lower limit drops
                            ' to just over Tile_Level2 - 3. So pHeight 108 uses the first rule and
                            ' 109 the second.
                            If cPanel(0).pHeight <= 108 Then

                                    If cTile(index).Top > Tile_Level1 Then
                                        CheckTilePlacedOnHightCapacityElevatedPanel = True
                                    Else
                                        CheckTilePlacedOnHightCapacityElevatedPanel = False
                                    End If

                                Else

                                    If cTile(index).Top > Tile_Level2 - 3 Then
                                        CheckTilePlacedOnHightCapacityElevatedPanel = True
                                    Else
                                        CheckTilePlacedOnHightCapacityElevatedPanel = False
                                    End If

                                End If

                        End Select

                    ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Semi_Segmented Then

                        If cTile(index).Type = TileTypes.Double_Architectural_Glazed Or cTile(index).Type = TileTypes.Double_Architectural_Glazed_Corridor _
                        Or cTile(index).Type = TileTypes.Glazed_Corridor Or _
                        cTile(index).Type = TileTypes.Double_Glazed_Corridor Or _
                         cTile(index).Type = TileTypes.Glazed Or cTile(index).Type = TileTypes.Double_Glazed Or _
                          cTile(index).Type = TileTypes.Architectural_Glazed Or cTile(index).Type = TileTypes.Architectural_Glazed_Corridor Then

                            ' Every glazed type, corridor or not, is refused on a Semi_Segmented
                            ' panel, without a message.
                            CheckTilePlacedOnHightCapacityElevatedPanel = False


                        ElseIf cTile(index).Type = TileTypes.Acoustic_PowerComm Or _
                                cTile(index).Type = TileTypes.Fabric_PowerComm Or _
                                cTile(index).Type = TileTypes.International_PowerComm Or _
                                cTile(index).Type = TileTypes.Metal_PowerComm Then

                            ' Power tiles, apart from Wood_PowerComm, which goes to the Else
                            ' branch, need Top at or above Tile_Level1, with no upper limit.
                            If cTile(index).Top >= Tile_Level1 Then
                                CheckTilePlacedOnHightCapacityElevatedPanel = True
                            Else
                                CheckTilePlacedOnHightCapacityElevatedPanel = False
                            End If

                        Else
                            ' If tile is not a power commodity tile, and the tile is being placed on Level 1....
                            If cTile(index).Top >= Tile_Level1 Then
                                ' Other tiles have two allowed zones. The first is any Top at or
                                ' above Tile_Level1.
                                CheckTilePlacedOnHightCapacityElevatedPanel = True
                            Else
                                ' If tile is not power commodity type and the tile is below tile level1, then it is being placed on level 2 or 3 (which is fine for non-power commoditoriodes)
                                If cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level2 - 22.5 Then
                                    ' The second zone runs from Tile_Level3 up to, but not
                                    ' including, Tile_Level2 - 22.5. For example, with Tile_Level2
                                    ' at 60 the zone ends before 37.5, so Top 37 passes and Top 38
                                    ' fails.
                                    CheckTilePlacedOnHightCapacityElevatedPanel = True
                                Else
                                    CheckTilePlacedOnHightCapacityElevatedPanel = False
                                End If
                            End If
                        End If

                    ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Segmented Then

                        ' A 30-high Segmented panel never takes an unstacked 30-high tile. Exit
                        ' Function matters here because otherwise the Select below would still run
                        ' and could overwrite the False.
                        If cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_30 Then
                            CheckTilePlacedOnHightCapacityElevatedPanel = False
                            Exit Function
                        End If
                        Select Case cTile(index).Type

                            Case TileTypes.Glazed, TileTypes.Glazed_Corridor, _
                            TileTypes.Double_Glazed, TileTypes.Double_Glazed_Corridor, _
                            TileTypes.Architectural_Glazed, TileTypes.Architectural_Glazed_Corridor, _
                            TileTypes.Double_Architectural_Glazed, TileTypes.Double_Architectural_Glazed_Corridor

                                ' If there is a glazed tile - do nothing for these calcs - we already handled this case under the 21 or 24 tile heights case ablve
                                CheckTilePlacedOnHightCapacityElevatedPanel = False


                            Case TileTypes.Fabric_PowerComm, TileTypes.Acoustic_PowerComm, TileTypes.International_PowerComm, TileTypes.Metal_PowerComm


                            ' Power tiles need a pHeight of at least 108 and Top at or above
                            ' Tile_Level2. Because this test is >= 108 while the Standard rule
                            ' splits at <= 108, a pHeight of exactly 108 counts as tall here but
                            ' as short there.
                            If cPanel(0).pHeight >= 108 Then
                                If cTile(index).Top >= Tile_Level2 Then
                                    CheckTilePlacedOnHightCapacityElevatedPanel = True
                                Else
                                    CheckTilePlacedOnHightCapacityElevatedPanel = False

                                End If
                            Else
                                CheckTilePlacedOnHightCapacityElevatedPanel = False
                            End If


                            Case Else

                            ' Other types on a 42-high panel need Top at or above Tile_Level2. At
                            ' a pHeight of 135 or more, any Top is accepted. Every other height
                            ' leaves the result unset, so the function returns False.
                            If cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_42 Then

                                    If cTile(index).Top >= Tile_Level2 Then
                                        CheckTilePlacedOnHightCapacityElevatedPanel = True
                                    Else
                                        CheckTilePlacedOnHightCapacityElevatedPanel = False

                                    End If


                                ElseIf cPanel(0).pHeight >= 135 Then

                                    CheckTilePlacedOnHightCapacityElevatedPanel = True

                                End If


                        End Select
                    ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.SegmentedRail Then
                        ' On a SegmentedRail panel the panel height is not checked for unstacked
                        ' 30-high tiles; only tile type and Top matter.
                        Select Case cTile(index).Type
                            ' Power tiles, Wood_PowerComm excluded, must sit from Tile_Level4 up
                            ' to, but not including, Tile_Level3 - 3.
                            Case TileTypes.Fabric_PowerComm, TileTypes.Acoustic_PowerComm, _
                            TileTypes.International_PowerComm, TileTypes.Metal_PowerComm

                                ' If there is a power commodity then it is being placed at the lowest level (i.e. level 4)
                                If cTile(index).Top >= Tile_Level4 And cTile(index).Top < Tile_Level3 - 3 Then
                                    CheckTilePlacedOnHightCapacityElevatedPanel = True
                                Else
                                    CheckTilePlacedOnHightCapacityElevatedPanel = False
                                End If

                            Case TileTypes.Glazed, TileTypes.Glazed_Corridor, _
                            TileTypes.Double_Glazed, TileTypes.Double_Glazed_Corridor, _
                            TileTypes.Architectural_Glazed, TileTypes.Architectural_Glazed_Corridor, _
                            TileTypes.Double_Architectural_Glazed, TileTypes.Double_Architectural_Glazed_Corridor

                                ' Every glazed type is refused on a SegmentedRail panel at this
                                ' tile height, without a message.
                                CheckTilePlacedOnHightCapacityElevatedPanel = False

                            Case Else
                                ' Other types are accepted in either of two bands: strictly
                                ' between Tile_Level2 and Tile_Level1 - 3, or from Tile_Level4 up
                                ' to, but not including, Tile_Level3 - 3, the same band power
                                ' tiles use. A Top between the two bands fails.
                                If cTile(index).Top > Tile_Level2 And cTile(index).Top < Tile_Level1 - 3 Then
                                    CheckTilePlacedOnHightCapacityElevatedPanel = True
                                ElseIf cTile(index).Top >= Tile_Level4 And cTile(index).Top < Tile_Level3 - 3 Then
                                    CheckTilePlacedOnHightCapacityElevatedPanel = True

                                Else
                                    CheckTilePlacedOnHightCapacityElevatedPanel = False
                                End If

                        End Select
                    End If
          End If

                Case TileHeights.TH_36

                    ' The 36- and 45-high helpers receive only the index; StackOnLevel is never
                    ' passed to them.
                    CheckTilePlacedOnHightCapacityElevatedPanel = Check36HeightTilePlacement(index)

                Case TileHeights.TH_45

                    CheckTilePlacedOnHightCapacityElevatedPanel = Check45HeightTilePlacement(index)

            End Select
        End If
    End Function
End Class
