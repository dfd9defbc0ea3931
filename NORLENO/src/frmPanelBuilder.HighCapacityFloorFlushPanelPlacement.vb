Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports NORLENO.TLEPAD

Partial Public Class frmPanelBuilder
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Decides whether tile cTile(index) may sit at its current Top on cPanel(0), the only panel
    ''' element this method reads. Most heights are handed to per-height Check methods whose result
    ''' is stored in ReturnVal. Main (non-stacked) TH_15 and TH_30 tiles are judged inline and
    ''' return directly. Any inline path that ends without a Return leaves ReturnVal at its Boolean
    ''' default of False, so an unmatched case is a refusal.
    ''' </summary>
    Private Function CheckTilePlacedOnHighCapacityFloorFlushPanel(ByVal index As Integer) As Boolean
        'Check e.g. 6-High Tile placed on 6-High Baseboard
        'Called by CheckTilePlacementOnVertight(index)

        Dim ReturnVal As Boolean

        ' A tile height that matches none of the cases below is never assigned to ReturnVal, so
        ' the method returns False.
        Select Case cTile(index).TileHeight
            Case TILEHEIGHTS.TH_5  'TH_5 has 4.5" tile height for baseboard
                ReturnVal = CheckBaseboardPlacement(index)

            Case TILEHEIGHTS.TH_6
                ReturnVal = Check6HeightTilePlacement(index)

            Case TILEHEIGHTS.TH_9
                ' A StackOnLevel above zero marks a tile stacked on an add-on level, and that
                ' level is passed to the add-on check. Zero or a negative value uses the
                ' main-panel check.
                If cTile(index).StackOnLevel > 0 Then
                    ReturnVal = Check9HeightTilePlacement_AddOn(index, cTile(index).StackOnLevel)
                Else
                    ReturnVal = Check9HeightTilePlacement(index)
                End If

            Case TILEHEIGHTS.TH_12
                ' TH_12, TH_21 and TH_24 always pass StackOnLevel to one check instead of
                ' branching here, so their add-on handling lives inside those methods.
                ReturnVal = Check12HeightTilePlacement(index, cTile(index).StackOnLevel)

            Case TILEHEIGHTS.TH_15
                'Check15HeightTilePlacement() already checks for stacking for add-on panel.
                If cTile(index).StackOnLevel > 0 Then
                    ReturnVal = Check15HeightTilePlacement_AddOn(index, cTile(index).StackOnLevel)
                Else
                    ' Main 15-high tiles are judged against the first panel's type. A panel type
                    ' other than the four handled here matches no case and gives False.
                    Select Case cPanel(0).Type
                        Case cTLEPanel.PanelTypes.Standard
                            ' On a Standard panel only PH_51 accepts a 15-high tile; every other
                            ' height is refused at the Else below without a status message.
                            If cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_51 Then
                                ' Power/comm and corridor-glazed types are refused with a message
                                ' wherever they are placed.
                                If cTile(index).Type = TILETYPES.Wood_PowerComm Or cTile(index).Type = TILETYPES.Acoustic_PowerComm Or cTile(index).Type = TILETYPES.Fabric_PowerComm Or cTile(index).Type = TILETYPES.International_PowerComm Or cTile(index).Type = TILETYPES.Metal_PowerComm Or cTile(index).Type = TILETYPES.Glazed_Corridor Or cTile(index).Type = TILETYPES.Double_Architectural_Glazed_Corridor Or cTile(index).Type = TILETYPES.Architectural_Glazed_Corridor Or cTile(index).Type = TILETYPES.Double_Glazed_Corridor Then
                                    Call Status_Text_Icon(StatusBar, "Cannot be applied to High-Capacity Floor-Flush Panel.", My.Resources.Resources.Button_Red)
                                    Return False
                                ElseIf cTile(index).Type = TILETYPES.Glazed Or cTile(index).Type = TILETYPES.Architectural_Glazed Or cTile(index).Type = TILETYPES.Double_Architectural_Glazed Or cTile(index).Type = TILETYPES.Double_Glazed Then
                                    ' For the four plain glazed types the frame style decides.
                                    ' Style W is refused with a message; any other style gets the
                                    ' same position window as the remaining types.
                                    If cTile(index).TileFrameStyle = TILEFRAMESTYLES.W Then
                                        Call Status_Text_Icon(StatusBar, "Cannot be applied to High-Capacity Floor-Flush Panel.", My.Resources.Resources.Button_Red)
                                        Return False
                                    Else
                                        ' The window runs from Tile_Level2 inclusive up to
                                        ' Tile_Level1 + 18 exclusive, so a Top exactly at
                                        ' Tile_Level1 + 18 is refused.
                                        If cTile(index).Top >= Tile_Level2 And cTile(index).Top < Tile_Level1 + 18 Then Return True Else Return False
                                    End If
                                Else
                                    If cTile(index).Top >= Tile_Level2 And cTile(index).Top < Tile_Level1 + 18 Then Return True Else Return False
                                End If
                            Else
                                Return False
                            End If 'cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_51
                        Case cTLEPanel.PanelTypes.SegmentedRail
                            Select Case cTile(index).Type
                                Case TILETYPES.Acoustic_PowerComm, TILETYPES.Fabric_PowerComm, TILETYPES.Wood_PowerComm, TILETYPES.International_PowerComm, TILETYPES.Glazed_Corridor, TILETYPES.Double_Glazed_Corridor, TILETYPES.Architectural_Glazed_Corridor, _
                                    TILETYPES.Double_Architectural_Glazed_Corridor, TILETYPES.Metal_PowerComm
                                    ' pHeight is compared as a number, so every height value up to
                                    ' and including 135 takes this branch and 136 or more takes
                                    ' the Else. On the lower group, power/comm and corridor types
                                    ' are refused without a message.
                                    If cPanel(0).pHeight <= 135 Then 'Low Capacity High Rail or High Capacity Low Rail
                                        Return False
                                    Else
                                        ' A Top outside this window does not return, so the Select
                                        ' ends and the method returns the default False.
                                        If cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level2 - 3 Then Return True '3 reduces clearance
                                    End If
                                Case TILETYPES.Glazed, TILETYPES.Double_Glazed, TILETYPES.Architectural_Glazed, TILETYPES.Double_Architectural_Glazed
                                    If cPanel(0).pHeight <= 135 Then 'Low Capacity High Rail or High Capacity Low Rail
                                        ' On the lower height group a W-framed plain glazed tile
                                        ' is always refused, while other frames get the single
                                        ' Tile_Level3 window.
                                        If cTile(index).TileFrameStyle = TILEFRAMESTYLES.W Then
                                            Return False
                                        Else
                                            If cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level2 - 3 Then Return True '3 reduces clearance
                                        End If
                                    Else 'High Capacity High Rail or Low Capacity Low Rail
                                        If cTile(index).TileFrameStyle = TILEFRAMESTYLES.W Then
                                            ' W-framed tiles get a window that starts 3 below
                                            ' Tile_Level3. Anything outside it is refused with the
                                            ' level 3 message, the only status message in the
                                            ' SegmentedRail branch.
                                            If cTile(index).Top >= Tile_Level3 - 3 And cTile(index).Top < Tile_Level2 - 3 Then Return True '3 reduces clearance
                                            Call Status_Text_Icon(StatusBar, "Only can be placed at level 3.", My.Resources.Resources.Button_Red)
                                            Return False
                                        Else
                                            ' Non-W frames are tried against two windows in turn:
                                            ' first Tile_Level3 up to Tile_Level2 - 3, then
                                            ' Tile_Level4 up to Tile_Level2 - 18. Passing either
                                            ' window is enough.
                                            If cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level2 - 3 Then Return True '3 reduces clearance
                                            If cTile(index).Top >= Tile_Level4 And cTile(index).Top < Tile_Level2 - 18 Then Return True Else Return False '18 is above rail tiles
                                        End If
                                    End If
                                Case Else
                                    ' Tile types not named above ignore the panel height. They use
                                    ' two windows, one from Tile_Level3 and one from Tile_Level4,
                                    ' both capped strictly below Tile_Level2 - 18.
                                    If cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level2 - 18 Then Return True '18 is above rail tiles
                                    If cTile(index).Top >= Tile_Level4 And cTile(index).Top < Tile_Level2 - 18 Then Return True Else Return False '18 is above rail tiles
                            End Select

                        Case cTLEPanel.PanelTypes.Semi_Segmented
                            Select Case cTile(index).Type
                                Case TILETYPES.Acoustic_PowerComm, TILETYPES.Fabric_PowerComm, TILETYPES.Wood_PowerComm, TILETYPES.International_PowerComm, TILETYPES.Glazed_Corridor, TILETYPES.Double_Glazed_Corridor, TILETYPES.Architectural_Glazed_Corridor, _
                                    TILETYPES.Double_Architectural_Glazed_Corridor, TILETYPES.Metal_PowerComm
                                    ' Unlike the other windows in this method, the upper bound
                                    ' Tile_Level1 is inclusive here, so a tile whose Top equals
                                    ' Tile_Level1 is accepted.
                                    If cTile(index).Top >= Tile_Level2 And cTile(index).Top <= Tile_Level1 Then
                                        Return True
                                    Else
                                        Return False
                                    End If
                                Case TILETYPES.Glazed, TILETYPES.Double_Glazed, TILETYPES.Architectural_Glazed, TILETYPES.Double_Architectural_Glazed
                                    ' A W frame raises the lower bound to Tile_Level2, while other
                                    ' frames and other types may start at Tile_Level3. All of them
                                    ' share the strict upper bound Tile_Level1 - 3.
                                    If cTile(index).TileFrameStyle = TILEFRAMESTYLES.W Then
                                        If cTile(index).Top >= Tile_Level2 And cTile(index).Top < Tile_Level1 - 3 Then Return True Else Return False
                                    Else
                                        If cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level1 - 3 Then Return True Else Return False
                                    End If
                                Case Else
                                    If cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level1 - 3 Then Return True Else Return False
                            End Select

                        Case cTLEPanel.PanelTypes.Segmented
                            ' Segmented panels are judged by their height. A height other than
                            ' PH_36, PH_42, PH_51 or PH_66 falls out of this Select and gives
                            ' False.
                            Select Case cPanel(0).pHeight
                                Case cTLEPanel.PanelHeights.PH_36 '3' Low-Capacity Low-Rail
                                    ' On PH_36 only corridor-glazed types and W-framed plain
                                    ' glazed types are limited: they need Top at or above
                                    ' Tile_Level1, and below that they are refused with a message.
                                    ' Every other type or frame is accepted at any position.
                                    If cTile(index).Type = TILETYPES.Glazed_Corridor Or cTile(index).Type = TILETYPES.Double_Glazed_Corridor Or cTile(index).Type = TILETYPES.Double_Architectural_Glazed_Corridor Or cTile(index).Type = TILETYPES.Architectural_Glazed_Corridor Then
                                        If cTile(index).Top >= Tile_Level1 Then
                                            Return True
                                        Else
                                            Call Status_Text_Icon(StatusBar, "Only can be placed at level 1.", My.Resources.Resources.Button_Red)
                                            Return False
                                        End If
                                    ElseIf cTile(index).Type = TILETYPES.Glazed Or cTile(index).Type = TILETYPES.Double_Architectural_Glazed Or cTile(index).Type = TILETYPES.Double_Glazed Or cTile(index).Type = TILETYPES.Architectural_Glazed Then
                                        If cTile(index).TileFrameStyle = TILEFRAMESTYLES.W Then
                                            If cTile(index).Top >= Tile_Level1 Then
                                                Return True
                                            Else
                                                Call Status_Text_Icon(StatusBar, "Only can be placed at level 1.", My.Resources.Resources.Button_Red)
                                                Return False
                                            End If
                                        Else
                                            Return True
                                        End If
                                    Else
                                        Return True
                                    End If

                                Case cTLEPanel.PanelHeights.PH_42 '3'-6" High-Capacity Low-Rail (42" Glass)
                                    ' On PH_42 every type needs Top at or above Tile_Level2, and a
                                    ' tile below that is refused without a message.
                                    If cTile(index).Top >= Tile_Level2 Then
                                        If cTile(index).Type = TILETYPES.Glazed Or cTile(index).Type = TILETYPES.Double_Architectural_Glazed Or cTile(index).Type = TILETYPES.Double_Glazed Or cTile(index).Type = TILETYPES.Architectural_Glazed Then
                                            ' Here the frame rule is reversed from the other
                                            ' panels: a plain glazed tile is accepted only with
                                            ' frame style W, and any other style is refused.
                                            If cTile(index).TileFrameStyle = TILEFRAMESTYLES.W Then Return True Else Return False
                                        Else
                                            Return True
                                        End If
                                    Else
                                        Return False
                                    End If

                                Case cTLEPanel.PanelHeights.PH_51 '4' High-Capacity Low-Rail (51" Glass)
                                    ' PH_51 follows the PH_36 pattern one level lower. Limited
                                    ' types need Top at or above Tile_Level2 and are refused with
                                    ' the "level 1, 2" message otherwise.
                                    If cTile(index).Type = TILETYPES.Glazed_Corridor Or cTile(index).Type = TILETYPES.Double_Glazed_Corridor Or cTile(index).Type = TILETYPES.Double_Architectural_Glazed_Corridor Or cTile(index).Type = TILETYPES.Architectural_Glazed_Corridor Then
                                        If cTile(index).Top >= Tile_Level2 Then
                                            Return True
                                        Else
                                            Call Status_Text_Icon(StatusBar, "Only can be placed at level 1, 2.", My.Resources.Resources.Button_Red)
                                            Return False
                                        End If
                                    ElseIf cTile(index).Type = TILETYPES.Glazed Or cTile(index).Type = TILETYPES.Double_Architectural_Glazed Or cTile(index).Type = TILETYPES.Double_Glazed Or cTile(index).Type = TILETYPES.Architectural_Glazed Then
                                        If cTile(index).TileFrameStyle = TILEFRAMESTYLES.W Then
                                            If cTile(index).Top >= Tile_Level2 Then
                                                Return True
                                            Else
                                                Call Status_Text_Icon(StatusBar, "Only can be placed at level 1, 2.", My.Resources.Resources.Button_Red)
                                                Return False
                                            End If
                                        Else
                                            Return True
                                        End If
                                    Else
                                        Return True
                                    End If

                                Case cTLEPanel.PanelHeights.PH_66 '5.5' High-Capacity Low-Rail (66" Glass)
                                    If cTile(index).Type = TILETYPES.Glazed_Corridor Or cTile(index).Type = TILETYPES.Double_Glazed_Corridor Or cTile(index).Type = TILETYPES.Double_Architectural_Glazed_Corridor Or cTile(index).Type = TILETYPES.Architectural_Glazed_Corridor Or cTile(index).Type = TILETYPES.Acoustic_PowerComm Or cTile(index).Type = TILETYPES.Fabric_PowerComm Or cTile(index).Type = TILETYPES.Wood_PowerComm Or cTile(index).Type = TILETYPES.International_PowerComm Or cTile(index).Type = TILETYPES.Metal_PowerComm Then
                                        ' The comparison is strict, so a limited tile whose Top
                                        ' equals Tile_Level3 is refused. A failure here returns
                                        ' nothing and ends in the default False, without a
                                        ' message.
                                        If cTile(index).Top > Tile_Level3 Then
                                            Return True
                                        End If
                                    ElseIf cTile(index).Type = TILETYPES.Glazed Or cTile(index).Type = TILETYPES.Double_Architectural_Glazed Or cTile(index).Type = TILETYPES.Double_Glazed Or cTile(index).Type = TILETYPES.Architectural_Glazed Then
                                        If cTile(index).TileFrameStyle = TILEFRAMESTYLES.W Then
                                            If cTile(index).Top > Tile_Level3 Then
                                                Return True
                                            End If
                                        Else
                                            Return True
                                        End If
                                    Else
                                        Return True
                                    End If
                            End Select

                    End Select 'cPanel(0).Type

                End If 'cTile(index).StackOnLevel > 0
            Case TILEHEIGHTS.TH_20
                ReturnVal = Check20HeightTilePlacement(index)

            Case TILEHEIGHTS.TH_24
                ReturnVal = Check24HeightTilePlacement(index, cTile(index).StackOnLevel)

            Case TILEHEIGHTS.TH_21
                ReturnVal = Check21HeightTilePlacement(index, cTile(index).StackOnLevel)

            Case TILEHEIGHTS.TH_29
                ReturnVal = Check29HeightTilePlacement(index)

            Case TILEHEIGHTS.TH_30
                ' As with TH_9 and TH_15, a positive StackOnLevel sends the tile and its level to
                ' the add-on check.
                If cTile(index).StackOnLevel > 0 Then
                    ReturnVal = Check30HeightTilePlacement_AddOn(index, cTile(index).StackOnLevel)
                Else 'Main panes
                    If cPanel(0).Type = cTLEPanel.PanelTypes.Standard Then
                        Select Case cTile(index).Type
                            Case TILETYPES.Glazed_Corridor, TILETYPES.Double_Glazed_Corridor, TILETYPES.Architectural_Glazed_Corridor, TILETYPES.Double_Architectural_Glazed_Corridor
                                ' Corridor-glazed tiles are refused on PH_36. On other heights
                                ' they need Top strictly above Tile_Level1, so a Top equal to
                                ' Tile_Level1 is refused.
                                If cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_36 Then
                                    Return False
                                Else
                                    If cTile(index).Top > Tile_Level1 Then Return True
                                End If
                            Case TILETYPES.Glazed, TILETYPES.Double_Glazed, TILETYPES.Architectural_Glazed, TILETYPES.Double_Architectural_Glazed
                                If cTile(index).TileFrameStyle = TILEFRAMESTYLES.W Then
                                    If cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_36 Then
                                        Return False
                                    Else
                                        'Check 42", 51", 66" H-Capacity high rails
                                        If cTile(index).Top > Tile_Level1 Then Return True
                                    End If
                                Else
                                    ' Non-W plain glazed tiles are judged by height. PH_36, PH_42
                                    ' and PH_51 need Top at or above Tile_Level1, PH_66 needs Top
                                    ' strictly above Tile_Level2, and any other height is refused.
                                    Select Case cPanel(0).pHeight
                                        Case cTLEPanel.PanelHeights.PH_36, cTLEPanel.PanelHeights.PH_42, cTLEPanel.PanelHeights.PH_51
                                            ' Exit Select leaves only this inner height Select.
                                            ' Control then passes through the outer Selects to the
                                            ' final Return, which gives False.
                                            If cTile(index).Top < Tile_Level1 Then Exit Select
                                            Return True
                                        Case cTLEPanel.PanelHeights.PH_66
                                            If cTile(index).Top > Tile_Level2 Then Return True 'high-capacity low-rail
                                    End Select
                                End If
                            ' Wood_PowerComm is not in this list, so it takes the Case Else rule
                            ' below instead of the Tile_Level1 test used for these power/comm
                            ' types.
                            Case TILETYPES.Acoustic_PowerComm, TILETYPES.Fabric_PowerComm, TILETYPES.International_PowerComm, TILETYPES.Metal_PowerComm
                                If cTile(index).Top >= Tile_Level1 Then Return True
                            Case Else '("Wood", "Accessory", "Whiteboard", "Architectural", "Architectural Floor Flush", "Glazed Back", "Glazed Corridor Back", "Double Glazed Back", "Double Glazed Corridor Back", "Architectural Glazed Back", "Architectural Glazed Corridor Back", "Double Architectural Glazed Back", "Double Architectural Glazed Corridor Back", "Architectural Floor Flush Corridor", "Fabric Floor Flush Corridor", "Acoustic Floor Flush Corridor", "Baseboard Corridor", "Metal", metal corridor, metal floor flush, metal floor flush corridor
                                'Check 36" H-Cap high rails.
                                If cPanel(0).pHeight <= 135 Then
                                    ' Example of the height split: a pHeight value of 135 lands
                                    ' here and needs Top strictly above Tile_Level1, while 136
                                    ' takes the Else and needs Top strictly above Tile_Level2.
                                    If cTile(index).Top > Tile_Level1 Then Return True
                                Else
                                    If cTile(index).Top > Tile_Level2 Then Return True
                                End If
                        End Select

                    ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Semi_Segmented Then
                        ' On Semi_Segmented panels any type is accepted at or above Tile_Level1,
                        ' before its type is checked.
                        If cTile(index).Top >= Tile_Level1 Then
                            Return True
                        Else
                            'Check 36 tile between level 3 and level 2
                            If cTile(index).Top >= Tile_Level3 And cTile(index).Top < (Tile_Level2 - 22.5) Then
                                ' The lower window runs from Tile_Level3 inclusive to Tile_Level2
                                ' - 22.5 exclusive. Within it, glazed and power/comm types are
                                ' refused, but Wood_PowerComm is not in that list and is accepted.
                                Select Case cTile(index).Type
                                    'Not allow fresnel tiles
                                    Case TILETYPES.Acoustic_PowerComm, TILETYPES.Fabric_PowerComm, TILETYPES.International_PowerComm, TILETYPES.Glazed, TILETYPES.Glazed_Corridor, TILETYPES.Double_Glazed, TILETYPES.Double_Glazed_Corridor, TILETYPES.Architectural_Glazed, _
                                    TILETYPES.Architectural_Glazed_Corridor, TILETYPES.Double_Architectural_Glazed, TILETYPES.Double_Architectural_Glazed_Corridor, TILETYPES.Metal_PowerComm
                                        Return False
                                    Case Else
                                        Return True
                                End Select
                            Else
                                Return False 'tile is not in valid 36" tiles
                            End If

                        End If

                    ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Segmented Then
                        'Check for invalid tiles placement for 3' High-Capacity Panel
                        Select Case cPanel(0).pHeight
                            ' A PH_30 Segmented panel refuses every 30-high tile, whatever its
                            ' type or position.
                            Case cTLEPanel.PanelHeights.PH_30
                                Return False
                            Case Else
                                'Check MF Powerhouse tiles
                                Select Case cTile(index).Type
                                    ' Glazed and power/comm types are settled here by Return. All
                                    ' other types leave this Select without returning and go on to
                                    ' the height test below.
                                    Case TILETYPES.Glazed, TILETYPES.Glazed_Corridor, TILETYPES.Double_Glazed, TILETYPES.Double_Glazed_Corridor, TILETYPES.Architectural_Glazed, TILETYPES.Architectural_Glazed_Corridor, _
                                        TILETYPES.Double_Architectural_Glazed, TILETYPES.Double_Architectural_Glazed_Corridor
                                        Return False
                                    Case TILETYPES.Acoustic_PowerComm, TILETYPES.Fabric_PowerComm, TILETYPES.International_PowerComm, TILETYPES.Metal_PowerComm
                                        If cTile(index).Top > Tile_Level2 Then Return True Else Return False
                                End Select
                                'Check metal tiles
                                If cPanel(0).pHeight >= 91 And cPanel(0).pHeight <= 108 Then
                                    ' Only the remaining types reach this height test. For
                                    ' example, a height value of 100 lies within 91 to 108 and
                                    ' needs Top above Tile_Level2. A value of 120, or one below
                                    ' 91, matches neither range and ends in False. A value of 135
                                    ' or more accepts the tile at any position.
                                    If cTile(index).Top > Tile_Level2 Then Return True
                                ElseIf cPanel(0).pHeight >= 135 Then
                                    Return True
                                End If
                        End Select
                    ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.SegmentedRail Then
                        'Check for invalid tiles placement for 3' High-Capacity High Rail Panel
                        Select Case cTile(index).Type
                            ' On SegmentedRail panels every glazed type, plain or corridor, is
                            ' refused for a 30-high tile.
                            Case TILETYPES.Glazed, TILETYPES.Glazed_Corridor, TILETYPES.Double_Glazed, TILETYPES.Double_Glazed_Corridor, TILETYPES.Architectural_Glazed, TILETYPES.Architectural_Glazed_Corridor, _
                                TILETYPES.Double_Architectural_Glazed, TILETYPES.Double_Architectural_Glazed_Corridor
                                Return False
                            Case Else
                                ' The upper window is exclusive at both ends, strictly above
                                ' Tile_Level2 and strictly below Tile_Level1 - 3, and it accepts
                                ' any non-glazed type. The lower window is checked only when this
                                ' one fails.
                                If cTile(index).Top > Tile_Level2 And cTile(index).Top < Tile_Level1 - 3 Then Return True 'insert tile with rail
                                If cTile(index).Top >= Tile_Level4 And cTile(index).Top < (Tile_Level3 - 3) Then 'insert tile without rail
                                    ' In the lower window, from Tile_Level4 up to Tile_Level3 - 3,
                                    ' the listed power/comm types are refused, but Wood_PowerComm
                                    ' is not among them and is accepted. A Top outside both
                                    ' windows, or a panel type not handled above, ends in False.
                                    Select Case cTile(index).Type
                                        'Not allow MF-Powerhouse tile
                                        Case TILETYPES.Acoustic_PowerComm, TILETYPES.Fabric_PowerComm, TILETYPES.International_PowerComm, TILETYPES.Metal_PowerComm
                                            Return False
                                        Case Else
                                            Return True
                                    End Select
                                End If
                        End Select


                    End If

                End If

            ' TH_35 through TH_45, like TH_20 and TH_29, pass only the index. Any stacking or
            ' panel rules for these heights are applied inside their checks.
            Case TILEHEIGHTS.TH_35
                ReturnVal = Check35HeightTilePlacement(index)

            Case TILEHEIGHTS.TH_36
                ReturnVal = Check36HeightTilePlacement(index)

            Case TILEHEIGHTS.TH_41
                ReturnVal = Check41HeightTilePlacement(index)

            Case TILEHEIGHTS.TH_45
                ReturnVal = Check45HeightTilePlacement(index)

        End Select

        ' This line is reached in two ways: the delegated heights arrive with their check's
        ' result, and inline TH_15 and TH_30 paths that met no Return arrive with False.
        Return ReturnVal
    End Function

End Class
