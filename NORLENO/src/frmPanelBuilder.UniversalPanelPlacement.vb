Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    '-----------------------------------------------------------------
    ' Utility Functions
    '-----------------------------------------------------------------
#Region " Utility Functions "
    ''' <summary>
    ''' Decides whether the tile cTile(index) may stay where it sits on the first panel, cPanel(0),
    ''' and returns True to allow it. Only U frame panels accept tiles, and baseboard and
    ''' floor-flush tiles, corridor variants included, are always refused. Other tiles branch on
    ''' TileHeight. Most heights go to a per-height helper, or to its _AddOn form when StackOnLevel
    ''' is above zero. Level-zero 15 and 30 high tiles are judged inline from panel type, panel
    ''' height, tile type and frame style against the Tile_Level fields. Some refusals also post a
    ''' red hint to StatusBar through Status_Text_Icon, while an acceptance writes nothing there.
    ''' </summary>
    Private Function CheckTilePlacedOnUnversal(ByVal index As Integer) As Boolean

        ' Only cPanel(0) is read, so the whole check works against the panel at index 0. Any frame
        ' style other than U skips everything and goes to the refusal at the end of the function.
        If cPanel(0).panelFrameStyle = NORLENO.cTLEPanel.PanelFrameStyles.U Then
            ' Tile types in this list are refused on a U frame whatever their height or position,
            ' through the Else near the end. Or is the non-short-circuit operator here, so all
            ' eight comparisons run before Not is applied.
            If Not ((cTile(index).Type = TLEPAD.TileTypes.BaseBoard) Or _
                    (cTile(index).Type = TLEPAD.TileTypes.Architectural_FloorFlush) Or _
                    (cTile(index).Type = TLEPAD.TileTypes.Fabric_FloorFlush) Or _
                    (cTile(index).Type = TLEPAD.TileTypes.Acoustic_FloorFlush) Or _
                    (cTile(index).Type = TLEPAD.TileTypes.BaseBoard_Corridor) Or _
                    (cTile(index).Type = TLEPAD.TileTypes.Architectural_FloorFlush_Corridor) Or _
                    (cTile(index).Type = TLEPAD.TileTypes.Fabric_FloorFlush_Corridor) Or _
                    (cTile(index).Type = TLEPAD.TileTypes.Acoustic_FloorFlush_Corridor)) Then
                ' Each Case either returns or falls through. A TileHeight with no Case here, or an
                ' inner branch that ends without a Return, reaches End Function. The function then
                ' yields False, the default value of a Boolean function, and shows no status hint.
                Select Case cTile(index).TileHeight
                    Case Is = TLEPAD.TileHeights.TH_6
                        ' 6 high tiles have no stacking branch, and the helper gets only the
                        ' index.
                        Return Check6HeightTilePlacement(index)
                    Case Is = TLEPAD.TileHeights.TH_9
                        ' A positive StackOnLevel selects the _AddOn helper and passes the level
                        ' to it. Zero or a negative value uses the plain 9 high check, which takes
                        ' only the index.
                        If cTile(index).StackOnLevel > 0 Then
                            Return Check9HeightTilePlacement_AddOn(index, cTile(index).StackOnLevel)
                        Else
                            Return Check9HeightTilePlacement(index)
                        End If
                    Case Is = TLEPAD.TileHeights.TH_12
                        ' Unlike 9 and 15 high tiles, 12 high tiles use one helper for every
                        ' StackOnLevel. The level is passed through unchanged, even when it is
                        ' zero.
                        Return Check12HeightTilePlacement(index, cTile(index).StackOnLevel)
                    Case Is = TLEPAD.TileHeights.TH_15
                        If cTile(index).StackOnLevel > 0 Then
                            ' A 15 high tile with a positive StackOnLevel leaves all the inline
                            ' rules below to the add-on helper, so only level zero is judged here
                            ' by panel type.
                            Return Check15HeightTilePlacement_AddOn(index, cTile(index).StackOnLevel)
                        ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Standard Then
                            ' Standard panels are handled only at PH_51. Any other standard height
                            ' skips this block, falls out of the height Select and so returns
                            ' False without a hint.
                            If cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_51 Then
                                Select Case cTile(index).Type
                                    ' On a PH_51 standard panel, power-comm and corridor glazed
                                    ' tiles are refused at any position, with no hint.
                                    Case TLEPAD.TileTypes.Acoustic_PowerComm, _
                                        TLEPAD.TileTypes.Fabric_PowerComm, _
                                        TLEPAD.TileTypes.Wood_PowerComm, _
                                        TLEPAD.TileTypes.International_PowerComm, _
                                        TLEPAD.TileTypes.Glazed_Corridor, _
                                        TLEPAD.TileTypes.Double_Glazed_Corridor, _
                                        TLEPAD.TileTypes.Architectural_Glazed_Corridor, _
                                        TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor, _
                                        TLEPAD.TileTypes.Metal_PowerComm
                                        Return False
                                    Case TLEPAD.TileTypes.Glazed, TLEPAD.TileTypes.Double_Glazed, _
                                         TLEPAD.TileTypes.Architectural_Glazed, TLEPAD.TileTypes.Double_Architectural_Glazed
                                        ' Glazed and architectural glazed tiles with frame style W
                                        ' are refused. Other frame styles share the window used by
                                        ' Case Else.
                                        If cTile(index).TileFrameStyle = TLEPAD.TileFrameStyles.W Then
                                            Return False
                                        ElseIf (cTile(index).Top >= Tile_Level2) And (cTile(index).Top < Tile_Level1 - 3) Then
                                            Return True
                                        Else
                                            Return False
                                        End If
                                    Case Else
                                        ' Every other tile type, Wood_PowerComm aside as it is
                                        ' listed above, uses the same half-open window from
                                        ' Tile_Level2 up to, but not including, Tile_Level1 minus
                                        ' 3.
                                        If (cTile(index).Top >= Tile_Level2) And (cTile(index).Top < Tile_Level1 - 3) Then
                                            Return True
                                        Else
                                            Return False
                                        End If
                                End Select
                            End If
                        ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.SegmentedRail Then
                            ' On segmented-rail panels, pHeight is compared as a number with 135
                            ' rather than matched to a PanelHeights member, so every height above
                            ' 135 shares one rule.
                            Select Case cTile(index).Type
                                Case TLEPAD.TileTypes.Acoustic_PowerComm, _
                                    TLEPAD.TileTypes.Fabric_PowerComm, _
                                    TLEPAD.TileTypes.Wood_PowerComm, _
                                    TLEPAD.TileTypes.International_PowerComm, _
                                    TLEPAD.TileTypes.Glazed_Corridor, _
                                    TLEPAD.TileTypes.Double_Glazed_Corridor, _
                                    TLEPAD.TileTypes.Architectural_Glazed_Corridor, _
                                    TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor, _
                                    TLEPAD.TileTypes.Metal_PowerComm
                                    ' Power-comm and corridor glazed tiles need a pHeight above
                                    ' 135 and a Top from Tile_Level3 minus 3 up to, not including,
                                    ' Tile_Level2 minus 3. A miss on such a panel shows the level
                                    ' 3 hint, while a panel of 135 or less refuses them with no
                                    ' hint.
                                    If cPanel(0).pHeight > 135 Then
                                        If (cTile(index).Top >= (Tile_Level3 - 3)) And (cTile(index).Top < Tile_Level2 - 3) Then
                                            Return True
                                        Else
                                            Status_Text_Icon(StatusBar, "Only can be placed at level 3.", My.Resources.Button_Red)
                                            Return False
                                        End If
                                    Else
                                        ' On panels of 135 or less this group is refused at every
                                        ' position, so no hint is given.
                                        Return False
                                    End If
                                Case TLEPAD.TileTypes.Glazed, TLEPAD.TileTypes.Double_Glazed, _
                                     TLEPAD.TileTypes.Architectural_Glazed, TLEPAD.TileTypes.Double_Architectural_Glazed
                                    ' On panels of 135 or less, a W-framed glazed tile is refused,
                                    ' and other frame styles need a Top from Tile_Level3 up to,
                                    ' not including, Tile_Level2 minus 3.
                                    If cPanel(0).pHeight <= 135 Then
                                        If cTile(index).TileFrameStyle = TLEPAD.TileFrameStyles.W Then
                                            ' Exit Select leaves the tile-type Select, and nothing
                                            ' after it returns, so control reaches End Function
                                            ' and the result is False with no hint. The Exit
                                            ' Select in the Else below behaves the same way.
                                            Exit Select
                                        ElseIf (cTile(index).Top >= Tile_Level3) And (cTile(index).Top < Tile_Level2 - 3) Then
                                            Return True
                                        Else
                                            Exit Select
                                        End If
                                    Else
                                        ' On panels above 135, a W frame gets a band that starts 3
                                        ' lower, at Tile_Level3 minus 3, and shows the level 3
                                        ' hint when it misses. Other frame styles never get a hint
                                        ' on this path.
                                        If cTile(index).TileFrameStyle = TLEPAD.TileFrameStyles.W Then
                                            If (cTile(index).Top >= Tile_Level3 - 3) And (cTile(index).Top < Tile_Level2 - 3) Then
                                                Return True
                                            Else
                                                Status_Text_Icon(StatusBar, "Only can be placed at level 3.", My.Resources.Button_Red)
                                                Return False
                                            End If
                                        Else
                                            ' Non-W glazed tiles on panels above 135 pass in
                                            ' either of two bands: Tile_Level3 to Tile_Level2
                                            ' minus 3, or Tile_Level4 to Tile_Level2 minus 18. For
                                            ' example, a Top less than Tile_Level3 but at least
                                            ' Tile_Level4 passes only if it is also less than
                                            ' Tile_Level2 minus 18.
                                            If (cTile(index).Top >= Tile_Level3) And (cTile(index).Top < Tile_Level2 - 3) Then
                                                Return True
                                            ElseIf (cTile(index).Top >= Tile_Level4) And (cTile(index).Top < Tile_Level2 - 18) Then
                                                Return True
                                            Else
                                                Return False
                                            End If
                                        End If
                                    End If
                                Case Else
                                    ' The first band ends before Tile_Level2 minus 3 and the
                                    ' second before Tile_Level2 minus 18. A Top outside both is
                                    ' refused, and no hint is shown, whatever the panel height.
                                    If (cTile(index).Top >= Tile_Level3) And (cTile(index).Top < Tile_Level2 - 3) Then
                                        Return True
                                    ElseIf (cTile(index).Top >= Tile_Level4) And (cTile(index).Top < Tile_Level2 - 18) Then
                                        Return True
                                    Else
                                        Return False
                                    End If
                            End Select
                        ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Semi_Segmented Then
                            ' Semi-segmented panels have no Else branches. A Top outside a band
                            ' just ends the Select, and the function falls through to its default
                            ' False without a hint.
                            Select Case cTile(index).Type
                                Case TLEPAD.TileTypes.Acoustic_PowerComm, _
                                    TLEPAD.TileTypes.Fabric_PowerComm, _
                                    TLEPAD.TileTypes.Wood_PowerComm, _
                                    TLEPAD.TileTypes.International_PowerComm, _
                                    TLEPAD.TileTypes.Glazed_Corridor, _
                                    TLEPAD.TileTypes.Double_Glazed_Corridor, _
                                    TLEPAD.TileTypes.Architectural_Glazed_Corridor, _
                                    TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor, _
                                    TLEPAD.TileTypes.Metal_PowerComm
                                    ' Power-comm and corridor glazed tiles, Wood_PowerComm
                                    ' included, may sit from Tile_Level2 minus 3 up to, not
                                    ' including, Tile_Level1 minus 3.
                                    If (cTile(index).Top >= (Tile_Level2 - 3)) And (cTile(index).Top < Tile_Level1 - 3) Then
                                        Return True
                                    End If
                                Case TLEPAD.TileTypes.Glazed, TLEPAD.TileTypes.Double_Glazed, _
                                     TLEPAD.TileTypes.Architectural_Glazed, TLEPAD.TileTypes.Double_Architectural_Glazed
                                    ' A W frame gets the same narrow band as the power-comm group.
                                    ' Other frame styles get the wider band that starts at
                                    ' Tile_Level3.
                                    If cTile(index).TileFrameStyle = TLEPAD.TileFrameStyles.W Then
                                        If (cTile(index).Top >= (Tile_Level2 - 3)) And (cTile(index).Top < Tile_Level1 - 3) Then
                                            Return True
                                        End If
                                    Else
                                        If (cTile(index).Top >= Tile_Level3) And (cTile(index).Top < Tile_Level1 - 3) Then
                                            Return True
                                        End If
                                    End If
                                Case Else
                                    ' Remaining types share the wide band from Tile_Level3 up to
                                    ' Tile_Level1 minus 3, and panel height plays no part.
                                    If (cTile(index).Top >= Tile_Level3) And (cTile(index).Top < Tile_Level1 - 3) Then
                                        Return True
                                    End If
                            End Select
                        ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Segmented Then
                            ' Segmented panels branch on the exact PanelHeights member. A height
                            ' other than PH_36, PH_42, PH_51 or PH_66 matches no Case and yields
                            ' False.
                            Select Case cPanel(0).pHeight
                                Case cTLEPanel.PanelHeights.PH_36
                                    Select Case cTile(index).Type
                                        ' At PH_36, corridor glazed tiles need a Top of at least
                                        ' Tile_Level1 and show the level 1 hint otherwise.
                                        Case TLEPAD.TileTypes.Glazed_Corridor, _
                                                TLEPAD.TileTypes.Double_Glazed_Corridor, _
                                                TLEPAD.TileTypes.Architectural_Glazed_Corridor, _
                                                TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor
                                            If cTile(index).Top >= Tile_Level1 Then
                                                Return True
                                            Else
                                                Status_Text_Icon(StatusBar, "Only can be placed at level 1.", My.Resources.Button_Red)
                                                Return False
                                            End If
                                        Case TLEPAD.TileTypes.Glazed, TLEPAD.TileTypes.Double_Glazed, _
                                            TLEPAD.TileTypes.Architectural_Glazed, TLEPAD.TileTypes.Double_Architectural_Glazed
                                            ' Only a W frame is restricted. A glazed tile with any
                                            ' other frame style is accepted at every position on
                                            ' this panel height.
                                            If cTile(index).TileFrameStyle = TLEPAD.TileFrameStyles.W Then
                                                If cTile(index).Top >= Tile_Level1 Then
                                                    Return True
                                                Else
                                                    Status_Text_Icon(StatusBar, "Only can be placed at level 1.", My.Resources.Button_Red)
                                                    Return False
                                                End If
                                            Else
                                                Return True
                                            End If
                                        ' At PH_36 the power-comm group, Wood_PowerComm included,
                                        ' follows the corridor rule: Top must be at least
                                        ' Tile_Level1, with the level 1 hint on failure.
                                        Case TLEPAD.TileTypes.Acoustic_PowerComm, _
                                            TLEPAD.TileTypes.Fabric_PowerComm, _
                                                TLEPAD.TileTypes.Wood_PowerComm, _
                                                TLEPAD.TileTypes.International_PowerComm, _
                                                TLEPAD.TileTypes.Metal_PowerComm
                                            If cTile(index).Top >= Tile_Level1 Then
                                                Return True
                                            Else
                                                Status_Text_Icon(StatusBar, "Only can be placed at level 1.", My.Resources.Button_Red)
                                                Return False
                                            End If
                                        Case Else
                                            ' Any other tile type is accepted at any position on a
                                            ' PH_36 segmented panel.
                                            Return True
                                    End Select
                                Case cTLEPanel.PanelHeights.PH_42
                                    Select Case cTile(index).Type
                                        ' At PH_42 the lower limit becomes Tile_Level2 minus 3 and
                                        ' the hint names levels 1 and 2. None of the PH_42 rules
                                        ' sets an upper limit on Top.
                                        Case TLEPAD.TileTypes.Glazed_Corridor, _
                                            TLEPAD.TileTypes.Double_Glazed_Corridor, _
                                            TLEPAD.TileTypes.Architectural_Glazed_Corridor, _
                                            TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor
                                            If cTile(index).Top >= (Tile_Level2 - 3) Then
                                                Return True
                                            Else
                                                Status_Text_Icon(StatusBar, "Only can be placed at level 1, 2.", My.Resources.Button_Red)
                                                Return False
                                            End If
                                        Case TLEPAD.TileTypes.Glazed, TLEPAD.TileTypes.Double_Glazed, _
                                            TLEPAD.TileTypes.Architectural_Glazed, TLEPAD.TileTypes.Double_Architectural_Glazed
                                            If cTile(index).TileFrameStyle = TLEPAD.TileFrameStyles.W Then
                                                If cTile(index).Top >= (Tile_Level2 - 3) Then
                                                    Return True
                                                Else
                                                    Status_Text_Icon(StatusBar, "Only can be placed at level 1, 2.", My.Resources.Button_Red)
                                                    Return False
                                                End If
                                            Else
                                                Return True
                                            End If
                                        Case Else
                                            ' Power-comm tiles have no Case at PH_42, so they land
                                            ' here. They get the same Tile_Level2 minus 3 limit
                                            ' but are refused without a hint.
                                            If cTile(index).Top >= (Tile_Level2 - 3) Then
                                                Return True
                                            Else
                                                Return False
                                            End If
                                    End Select
                                Case cTLEPanel.PanelHeights.PH_51
                                    ' PH_51 repeats the PH_42 rules for corridor glazed and glazed
                                    ' tiles. Its Case Else accepts everything, so power-comm tiles
                                    ' are unrestricted at this height.
                                    Select Case cTile(index).Type
                                        Case TLEPAD.TileTypes.Glazed_Corridor, _
                                                    TLEPAD.TileTypes.Double_Glazed_Corridor, _
                                                    TLEPAD.TileTypes.Architectural_Glazed_Corridor, _
                                                    TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor
                                            If cTile(index).Top >= (Tile_Level2 - 3) Then
                                                Return True
                                            Else
                                                Status_Text_Icon(StatusBar, "Only can be placed at level 1, 2.", My.Resources.Button_Red)
                                                Return False
                                            End If
                                        Case TLEPAD.TileTypes.Glazed, TLEPAD.TileTypes.Double_Glazed, _
                                            TLEPAD.TileTypes.Architectural_Glazed, TLEPAD.TileTypes.Double_Architectural_Glazed
                                            If cTile(index).TileFrameStyle = TLEPAD.TileFrameStyles.W Then
                                                If cTile(index).Top >= (Tile_Level2 - 3) Then
                                                    Return True
                                                Else
                                                    Status_Text_Icon(StatusBar, "Only can be placed at level 1, 2.", My.Resources.Button_Red)
                                                    Return False
                                                End If
                                            Else
                                                Return True
                                            End If
                                        Case Else
                                            Return True
                                    End Select
                                Case cTLEPanel.PanelHeights.PH_66
                                    Select Case cTile(index).Type
                                        Case TLEPAD.TileTypes.Acoustic_PowerComm, _
                                                    TLEPAD.TileTypes.Fabric_PowerComm, _
                                                    TLEPAD.TileTypes.Wood_PowerComm, _
                                                    TLEPAD.TileTypes.International_PowerComm, _
                                                    TLEPAD.TileTypes.Glazed_Corridor, _
                                                    TLEPAD.TileTypes.Double_Glazed_Corridor, _
                                                    TLEPAD.TileTypes.Architectural_Glazed_Corridor, _
                                                    TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor, _
                                                    TLEPAD.TileTypes.Metal_PowerComm
                                            ' At PH_66 the power-comm and corridor glazed group
                                            ' shares one limit, and the comparison is strict. A
                                            ' Top exactly equal to Tile_Level3 minus 3 is refused
                                            ' with the level 1, 2, 3 hint.
                                            If cTile(index).Top > (Tile_Level3 - 3) Then
                                                Return True
                                            Else
                                                Status_Text_Icon(StatusBar, "Only can be placed at level 1, 2,3", My.Resources.Button_Red)
                                                Return False
                                            End If
                                        Case TLEPAD.TileTypes.Glazed, TLEPAD.TileTypes.Double_Glazed, _
                                            TLEPAD.TileTypes.Architectural_Glazed, TLEPAD.TileTypes.Double_Architectural_Glazed
                                            ' As at the other segmented heights, only W-framed
                                            ' glazed tiles are limited here, and other frames pass
                                            ' at any position.
                                            If cTile(index).TileFrameStyle = TLEPAD.TileFrameStyles.W Then
                                                If cTile(index).Top > (Tile_Level3 - 3) Then
                                                    Return True
                                                Else
                                                    Status_Text_Icon(StatusBar, "Only can be placed at level 1, 2, 3", My.Resources.Button_Red)
                                                    Return False
                                                End If
                                            Else
                                                Return True
                                            End If
                                        Case Else
                                            Return True
                                    End Select
                            End Select
                        End If
                    Case Is = TLEPAD.TileHeights.TH_21
                        ' 21 and 24 high tiles always go to their helpers with StackOnLevel,
                        ' whatever its value.
                        Return Check21HeightTilePlacement(index, cTile(index).StackOnLevel)
                    Case Is = TLEPAD.TileHeights.TH_24
                        Return Check24HeightTilePlacement(index, cTile(index).StackOnLevel)
                    Case Is = TLEPAD.TileHeights.TH_30
                        ' 30 high tiles follow the 15 high pattern: a positive StackOnLevel hands
                        ' off to the add-on helper, and level zero is judged inline by panel type.
                        If cTile(index).StackOnLevel > 0 Then
                            Return Check30HeightTilePlacement_AddOn(index, cTile(index).StackOnLevel)
                        Else
                            If cPanel(0).Type = cTLEPanel.PanelTypes.Standard Then
                                ' Standard panels handle PH_66, PH_51, PH_42 and PH_36. Any other
                                ' standard height reaches the Else below and is refused.
                                If cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_66 Then
                                    Select Case cTile(index).Type
                                        ' This list omits Wood_PowerComm, so a wood power-comm
                                        ' tile follows the Case Else rule instead. The listed
                                        ' types need a Top of at least Tile_Level1 minus 6.
                                        Case TLEPAD.TileTypes.Acoustic_PowerComm, _
                                                TLEPAD.TileTypes.Fabric_PowerComm, _
                                                TLEPAD.TileTypes.International_PowerComm, _
                                                TLEPAD.TileTypes.Glazed_Corridor, _
                                                TLEPAD.TileTypes.Double_Glazed_Corridor, _
                                                TLEPAD.TileTypes.Architectural_Glazed_Corridor, _
                                                TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor, _
                                                TLEPAD.TileTypes.Metal_PowerComm
                                            If cTile(index).Top >= (Tile_Level1 - 6) Then
                                                Return True
                                            Else
                                                Return False
                                            End If
                                        Case TLEPAD.TileTypes.Glazed, TLEPAD.TileTypes.Double_Glazed, _
                                                TLEPAD.TileTypes.Architectural_Glazed, _
                                                    TLEPAD.TileTypes.Double_Architectural_Glazed
                                            ' A W frame gets the same single limit on Top. Other
                                            ' frames may also pass through the Bottom test that
                                            ' follows.
                                            If cTile(index).TileFrameStyle = TLEPAD.TileFrameStyles.W Then
                                                If cTile(index).Top >= (Tile_Level1 - 6) Then
                                                    Return True
                                                Else
                                                    Return False
                                                End If
                                            Else
                                                ' Bottom is tested first. The tile passes if Bottom
                                                ' is at most Tile_Level1 plus 6, or if Top is at
                                                ' least Tile_Level1 minus 6. It is refused only when
                                                ' Bottom exceeds Tile_Level1 plus 6 and Top is less
                                                ' than Tile_Level1 minus 6.
                                                If cTile(index).Bottom <= (Tile_Level1 + 6) Then
                                                    Return True
                                                ElseIf cTile(index).Top >= (Tile_Level1 - 6) Then
                                                    Return True
                                                Else
                                                    Return False
                                                End If
                                            End If
                                        Case Else
                                            ' Other types, Wood_PowerComm included, use the same
                                            ' two-sided Bottom-or-Top test as non-W glazed tiles.
                                            If cTile(index).Bottom <= (Tile_Level1 + 6) Then
                                                Return True
                                            ElseIf cTile(index).Top >= (Tile_Level1 - 6) Then
                                                Return True
                                            Else
                                                Return False
                                            End If
                                    End Select
                                ElseIf cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_51 Then
                                    ' At PH_51 every type needs a Top of at least Tile_Level1. At
                                    ' PH_42 the test is strict, so a Top equal to Tile_Level1
                                    ' passes at PH_51 but is refused at PH_42.
                                    If cTile(index).Top >= Tile_Level1 Then
                                        Return True
                                    Else
                                        Return False
                                    End If
                                ElseIf cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_42 Then
                                    If cTile(index).Top > Tile_Level1 Then
                                        Return True
                                    Else
                                        Return False
                                    End If
                                ElseIf cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_36 Then
                                    Select Case cTile(index).Type
                                        ' At PH_36, corridor glazed tiles and W-framed glazed
                                        ' tiles are always refused. Every other tile needs a Top
                                        ' strictly greater than Tile_Level1.
                                        Case TLEPAD.TileTypes.Glazed_Corridor, _
                                                TLEPAD.TileTypes.Double_Glazed_Corridor, _
                                                TLEPAD.TileTypes.Architectural_Glazed_Corridor, _
                                                TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor
                                            Return False
                                        Case TLEPAD.TileTypes.Glazed, _
                                                TLEPAD.TileTypes.Double_Glazed, _
                                                TLEPAD.TileTypes.Architectural_Glazed, _
                                                TLEPAD.TileTypes.Double_Architectural_Glazed
                                            If cTile(index).TileFrameStyle = TLEPAD.TileFrameStyles.W Then
                                                Return False
                                            ElseIf cTile(index).Top > Tile_Level1 Then
                                                Return True
                                            Else
                                                Return False
                                            End If
                                        Case Else
                                            If cTile(index).Top > Tile_Level1 Then
                                                Return True
                                            Else
                                                Return False
                                            End If
                                    End Select
                                Else
                                    Return False
                                End If

                            ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Semi_Segmented Then
                                ' On semi-segmented panels, the listed glazed and power-comm types
                                ' need a Top of at least Tile_Level1. A smaller Top has no Else
                                ' and falls through to False.
                                Select Case cTile(index).Type
                                    Case TLEPAD.TileTypes.Acoustic_PowerComm, _
                                            TLEPAD.TileTypes.Fabric_PowerComm, _
                                            TLEPAD.TileTypes.International_PowerComm, _
                                            TLEPAD.TileTypes.Glazed, _
                                            TLEPAD.TileTypes.Glazed_Corridor, _
                                            TLEPAD.TileTypes.Double_Glazed, _
                                            TLEPAD.TileTypes.Double_Glazed_Corridor, _
                                            TLEPAD.TileTypes.Architectural_Glazed, _
                                            TLEPAD.TileTypes.Architectural_Glazed_Corridor, _
                                            TLEPAD.TileTypes.Double_Architectural_Glazed, _
                                            TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor, _
                                            TLEPAD.TileTypes.Metal_PowerComm
                                        If cTile(index).Top >= Tile_Level1 Then
                                            Return True
                                        End If
                                    Case Else
                                        ' Other types, Wood_PowerComm among them, also pass in a
                                        ' second band from Tile_Level3 up to, not including,
                                        ' Tile_Level2 minus 22.5. The fractional offset is
                                        ' compared directly with Top.
                                        If cTile(index).Top >= Tile_Level1 Then
                                            Return True
                                        ElseIf (cTile(index).Top >= Tile_Level3) And (cTile(index).Top < Tile_Level2 - 22.5) Then
                                            Return True
                                        Else
                                            Return False
                                        End If
                                End Select
                            ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Segmented Then
                                ' For 30 high tiles, segmented panels refuse every glazed type,
                                ' corridor or not, at any position.
                                Select Case cTile(index).Type
                                    Case TLEPAD.TileTypes.Glazed, _
                                            TLEPAD.TileTypes.Glazed_Corridor, _
                                            TLEPAD.TileTypes.Double_Glazed, _
                                            TLEPAD.TileTypes.Double_Glazed_Corridor, _
                                            TLEPAD.TileTypes.Architectural_Glazed, _
                                            TLEPAD.TileTypes.Architectural_Glazed_Corridor, _
                                            TLEPAD.TileTypes.Double_Architectural_Glazed, _
                                            TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor
                                        Return False
                                    Case TLEPAD.TileTypes.Acoustic_PowerComm, _
                                                TLEPAD.TileTypes.Fabric_PowerComm, _
                                                TLEPAD.TileTypes.International_PowerComm, _
                                                TLEPAD.TileTypes.Metal_PowerComm
                                        ' Power-comm tiles other than Wood_PowerComm need a Top of
                                        ' at least Tile_Level2 on every segmented height.
                                        If cTile(index).Top >= Tile_Level2 Then
                                            Return True
                                        Else
                                            Return False
                                        End If
                                    Case Else
                                        ' Remaining types depend on pHeight as a number. At 108 or
                                        ' less they need a Top of at least Tile_Level2, and above
                                        ' 108 they are accepted at any position.
                                        If cPanel(0).pHeight <= 108 Then
                                            If cTile(index).Top >= Tile_Level2 Then
                                                Return True
                                            Else
                                                Return False
                                            End If
                                        Else
                                            Return True
                                        End If
                                End Select

                            ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.SegmentedRail Then
                                ' Segmented-rail panels refuse all glazed types. The remaining
                                ' types are tested against one band, then against a second.
                                Select Case cTile(index).Type
                                    Case TLEPAD.TileTypes.Glazed, TLEPAD.TileTypes.Glazed_Corridor, _
                                                TLEPAD.TileTypes.Double_Glazed, TLEPAD.TileTypes.Double_Glazed_Corridor, _
                                                TLEPAD.TileTypes.Architectural_Glazed, TLEPAD.TileTypes.Architectural_Glazed_Corridor, _
                                                TLEPAD.TileTypes.Double_Architectural_Glazed, TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor
                                        Return False
                                    Case Else
                                        ' The first band has a strict lower bound, so a Top equal
                                        ' to Tile_Level2 is refused there. The second band, from
                                        ' Tile_Level4 up to Tile_Level3 minus 3, includes its
                                        ' start value.
                                        If (cTile(index).Top > Tile_Level2) And (cTile(index).Top < Tile_Level1 - 3) Then
                                            Return True
                                        ElseIf (cTile(index).Top >= Tile_Level4) And (cTile(index).Top < Tile_Level3 - 3) Then
                                            ' In the second band the listed power-comm types are
                                            ' refused. Wood_PowerComm is not listed, so it is
                                            ' accepted along with every other type.
                                            Select Case cTile(index).Type
                                                Case TLEPAD.TileTypes.Acoustic_PowerComm, _
                                                     TLEPAD.TileTypes.Fabric_PowerComm, _
                                                     TLEPAD.TileTypes.International_PowerComm, _
                                                     TLEPAD.TileTypes.Metal_PowerComm
                                                    Return False
                                                Case Else
                                                    Return True
                                            End Select
                                        Else
                                            Return False
                                        End If
                                End Select
                            End If
                        End If
                    Case Is = TLEPAD.TileHeights.TH_36
                        ' 36 and 45 high tiles, like 6 high ones, go to helpers that take only the
                        ' index, so StackOnLevel is not passed on.
                        Return Check36HeightTilePlacement(index)
                    Case Is = TLEPAD.TileHeights.TH_45
                        Return Check45HeightTilePlacement(index)
                End Select
            Else
                ' Baseboard and floor-flush tiles, corridor variants included, end here and are
                ' refused without a status hint.
                Return False
            End If
        Else
            ' A panel whose frame style is not U refuses every tile, again without a status hint.
            Return False
        End If
    End Function

#End Region
End Class
