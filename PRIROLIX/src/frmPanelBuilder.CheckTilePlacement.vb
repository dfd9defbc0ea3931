Imports REPORT.clsModule_Report
Imports DATAOBJECTS.clsModule_DataObjects
Imports PRIROLIX.TSTPAD
Imports PRIROLIX.cTSTPanel

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Private Function CheckTilePlacement(ByVal I As Integer) As Boolean

        Dim mTBtm As Integer

        mTBtm = InsidePanel_raceway.Bottom + panelTop

        ' Baseboards are checked before the panel type, so this rule applies even when there is no
        ' base panel. A baseboard is accepted when its top is no more than 3 above Tile_Level0.
        ' For example, with Tile_Level0 = 400, a top of 397 passes and 396 fails.
        If cTile(I).Type = TileTypes.BaseBoard Then
            If cTile(I).Top >= Tile_Level0 - 3 Then
                CheckTilePlacement = True : Exit Function
            Else : CheckTilePlacement = False : Exit Function
            End If
        End If

        ' With a base panel, positions are judged against the fixed Tile_Level edges. With none,
        ' the Else branch judges them against the Outsidepanel shape at the tile's StackOnLevel.
        If cPanel(0).Type <> PanelTypes.PT_None Then

            ' Each height case returns on the first rule that fits. A height with no case here, or
            ' a case whose tests all miss, reaches the end and returns False.
            Select Case cTile(I).TileHeight

                ' Six-unit tiles are placed only on visible add-on shapes. The band the first
                ' add-on gets rises with the base height: Tile_Level3 to Tile_Level2 for PH_30,
                ' Tile_Level4 to Tile_Level3 for PH_51, Tile_Level5 to Tile_Level4 for PH_66, and
                ' Tile_Level6 to Tile_Level5 for PH_81.
                Case TileHeights.TH_6

                    ' Each add-on is tried only if the one before it is visible and the tile
                    ' missed it, so a hidden Outsidepanel(1) ends the search with False. The
                    ' tile's Height must equal the add-on's displayed height exactly, and its
                    ' Bottom may run up to 3 past the band's lower edge.
                    If cPanel(0).pHeight = PanelHeights.PH_30 Then
                        If Outsidepanel(1).Visible = True Then
                            ' Top must be at least the upper edge and Bottom at most the lower
                            ' edge plus 3. Example: Tile_Level3 = 100, Tile_Level2 = 160,
                            ' Outsidepanel(1).Height = 60. A tile at Top 100, Bottom 162, Height
                            ' 60 passes, since 162 <= 163. With Height 58 it moves on to
                            ' Outsidepanel(2).
                            If cTile(I).Top >= Tile_Level3 And cTile(I).Bottom <= Tile_Level2 + 3 And cTile(I).Height = Outsidepanel(1).Height Then
                                CheckTilePlacement = True : Exit Function
                            Else
                                If Outsidepanel(2).Visible = True Then
                                    If cTile(I).Top >= Tile_Level4 And cTile(I).Bottom <= Tile_Level3 + 3 And cTile(I).Height = Outsidepanel(2).Height Then
                                        CheckTilePlacement = True : Exit Function
                                    Else
                                        If Outsidepanel(3).Visible = True Then
                                            If cTile(I).Top >= Tile_Level5 And cTile(I).Bottom <= Tile_Level4 + 3 And cTile(I).Height = Outsidepanel(3).Height Then
                                                CheckTilePlacement = True : Exit Function
                                            Else
                                                If Outsidepanel(4).Visible = True Then
                                                    If cTile(I).Top >= Tile_Level6 And cTile(I).Bottom <= Tile_Level5 + 3 And cTile(I).Height = Outsidepanel(4).Height Then
                                                        CheckTilePlacement = True : Exit Function
                                                    Else : CheckTilePlacement = False : Exit Function
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    ElseIf cPanel(0).pHeight = PanelHeights.PH_42 Then
                        ' A 42 base has its own band from Tile_Level3 to Tile_Level2, accepted
                        ' with no height match. Only a tile that misses it is tried against the
                        ' add-ons, each one band higher than for PH_30.
                        If cTile(I).Top >= Tile_Level3 And cTile(I).Bottom <= Tile_Level2 + 3 Then
                            CheckTilePlacement = True : Exit Function
                        Else
                            If Outsidepanel(1).Visible = True Then
                                If cTile(I).Top >= Tile_Level4 And cTile(I).Bottom <= Tile_Level3 + 3 And cTile(I).Height = Outsidepanel(1).Height Then
                                    CheckTilePlacement = True : Exit Function
                                Else
                                    If Outsidepanel(2).Visible = True Then
                                        If cTile(I).Top >= Tile_Level5 And cTile(I).Bottom <= Tile_Level4 + 3 And cTile(I).Height = Outsidepanel(2).Height Then
                                            CheckTilePlacement = True : Exit Function
                                        Else
                                            If Outsidepanel(3).Visible = True Then
                                                If cTile(I).Top >= Tile_Level6 And cTile(I).Bottom <= Tile_Level5 + 3 And cTile(I).Height = Outsidepanel(3).Height Then
                                                    CheckTilePlacement = True : Exit Function
                                                Else : CheckTilePlacement = False : Exit Function
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    ElseIf cPanel(0).pHeight = PanelHeights.PH_51 Then
                        ' A 51 base has no band of its own, so the first add-on starts at
                        ' Tile_Level4 and at most three add-ons are tried.
                        If Outsidepanel(1).Visible = True Then
                            If cTile(I).Top >= Tile_Level4 And cTile(I).Bottom <= Tile_Level3 + 3 And cTile(I).Height = Outsidepanel(1).Height Then
                                CheckTilePlacement = True : Exit Function
                            Else
                                If Outsidepanel(2).Visible = True Then
                                    If cTile(I).Top >= Tile_Level5 And cTile(I).Bottom <= Tile_Level4 + 3 And cTile(I).Height = Outsidepanel(2).Height Then
                                        CheckTilePlacement = True : Exit Function
                                    Else
                                        If Outsidepanel(3).Visible = True Then
                                            If cTile(I).Top >= Tile_Level6 And cTile(I).Bottom <= Tile_Level5 + 3 And cTile(I).Height = Outsidepanel(3).Height Then
                                                CheckTilePlacement = True : Exit Function
                                            Else : CheckTilePlacement = False : Exit Function
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    ElseIf cPanel(0).pHeight = PanelHeights.PH_66 Then
                        ' On a 66 base only two add-ons are tried, the first between Tile_Level5
                        ' and Tile_Level4.
                        If Outsidepanel(1).Visible = True Then
                            If cTile(I).Top >= Tile_Level5 And cTile(I).Bottom <= Tile_Level4 + 3 And cTile(I).Height = Outsidepanel(1).Height Then
                                CheckTilePlacement = True : Exit Function
                            Else
                                If Outsidepanel(2).Visible = True Then
                                    If cTile(I).Top >= Tile_Level6 And cTile(I).Bottom <= Tile_Level5 + 3 And cTile(I).Height = Outsidepanel(2).Height Then
                                        CheckTilePlacement = True : Exit Function
                                    Else : CheckTilePlacement = False : Exit Function
                                    End If
                                End If
                            End If
                        End If
                    ElseIf cPanel(0).pHeight = PanelHeights.PH_81 Then
                        ' On an 81 base only the first add-on is tested, in the topmost band. Any
                        ' base height without a branch here returns False for six-unit tiles.
                        If Outsidepanel(1).Visible = True Then
                            If cTile(I).Top >= Tile_Level6 And cTile(I).Bottom <= Tile_Level5 + 3 And cTile(I).Height = Outsidepanel(1).Height Then
                                CheckTilePlacement = True : Exit Function
                            Else : CheckTilePlacement = False : Exit Function
                            End If
                        End If
                    End If

                Case TileHeights.TH_15

                    ' A stacked 15 tile must match its level. The texts that
                    ' ConvertTileHeight_TH_STR gives for the tile height and
                    ' ConvertPanelHeight_PH_STR gives for that level's panel height must be equal.
                    ' Otherwise the tile is rejected silently, before any type rule runs.
                    If cTile(I).StackOnLevel > 0 Then
                        If ConvertTileHeight_TH_STR(cTile(I).TileHeight) <> ConvertPanelHeight_PH_STR(cPanel(cTile(I).StackOnLevel).pHeight, cTile(I).StackOnLevel) Then
                            CheckTilePlacement = False : Exit Function
                        End If
                    End If

                    Select Case cTile(I).Type

                        ' Access doors must lie in the level-2 band. The top must be at or below
                        ' Tile_Level2 and the bottom no more than 3 below Tile_Level1.
                        Case TileTypes.Access_Door
                            If cTile(I).Top >= Tile_Level2 And cTile(I).Bottom <= Tile_Level1 + 3 Then
                                CheckTilePlacement = True : Exit Function
                            Else : Status_Text_Icon("Place this element at level 2 of the panel.", My.Resources.Button_Red) : CheckTilePlacement = False : Exit Function
                            End If

                        Case TileTypes.Glazed , TileTypes.Open , TileTypes.Perforated , TileTypes.Whiteboard , TileTypes.Architectural_Glazed
                            ' VB's And binds tighter than Or, so this reads as three alternatives:
                            ' inside Tile_Level2..Tile_Level1, crossing Tile_Level2, or crossing
                            ' Tile_Level1. Together they catch any overlap with level 2. Example:
                            ' with Tile_Level2 = 100 and Tile_Level1 = 160, a tile spanning
                            ' 150..190 matches through the third alternative.
                            If cTile(I).Top >= Tile_Level2 And cTile(I).Bottom <= Tile_Level1 Or cTile(I).Top <= Tile_Level2 And cTile(I).Bottom > Tile_Level2 Or cTile(I).Top < Tile_Level1 And cTile(I).Bottom > Tile_Level1 Then
                                ' Overlapping level 2 is refused, with a message, only on the two
                                ' raceway base types. Every other base type accepts it.
                                If cPanel(0).Type = PanelTypes.Modular_Panel_Raceway Or cPanel(0).Type = PanelTypes.Super_Panel_Raceway Then
                                    Status_Text_Icon("Cannot be used at level 2 of panel with a raceway.", My.Resources.Button_Red)
                                    CheckTilePlacement = False : Exit Function
                                Else : CheckTilePlacement = True : Exit Function
                                End If
                            Else
                                ' Off level 2, a tile whose top is at or below the base shape's
                                ' top is on the base panel and is accepted. That top is shifted by
                                ' panelTop, like every Outsidepanel edge in this method.
                                If cTile(I).Top >= Outsidepanel(0).Top + panelTop Then
                                    CheckTilePlacement = True : Exit Function
                                Else
                                    ' Above the base, the first visible stacked level whose height
                                    ' is PH_15 and whose vertical span holds the tile's top
                                    ' decides. Lay-In add-ons refuse, and any other add-on type
                                    ' accepts. A top that falls in no such level returns False
                                    ' with no message.
                                    Dim iLvl As Integer
                                    For iLvl = 1 To 3
                                        If Outsidepanel(iLvl).Visible = True AndAlso cPanel(iLvl).pHeight = PanelHeights.PH_15 AndAlso cTile(I).Top >= Outsidepanel(iLvl).Top + panelTop And cTile(I).Top < Outsidepanel(iLvl).Bottom + panelTop Then
                                            If cPanel(iLvl).Type = PanelTypes.AddOn_LayIn Then
                                                Status_Text_Icon("Cannot be used at Add-On Module (Lay-In) panel.", My.Resources.Button_Red)
                                                CheckTilePlacement = False : Exit Function
                                            Else : CheckTilePlacement = True : Exit Function
                                            End If
                                        End If
                                    Next iLvl
                                End If
                            End If

                        Case TileTypes.Accessory
                            ' Accessories follow the same level-2 raceway rule as glazed tiles.
                            ' Anywhere outside level 2 they are accepted without checking the
                            ' add-ons.
                            If cTile(I).Top >= Tile_Level2 And cTile(I).Bottom <= Tile_Level1 Or cTile(I).Top <= Tile_Level2 And cTile(I).Bottom > Tile_Level2 Or cTile(I).Top < Tile_Level1 And cTile(I).Bottom > Tile_Level1 Then
                                If cPanel(0).Type = PanelTypes.Modular_Panel_Raceway Or cPanel(0).Type = PanelTypes.Super_Panel_Raceway Then
                                    Status_Text_Icon("Cannot be used at level 2 of panel with a raceway.", My.Resources.Button_Red)
                                    CheckTilePlacement = False : Exit Function
                                Else : CheckTilePlacement = True : Exit Function
                                End If
                            Else : CheckTilePlacement = True : Exit Function
                            End If

                        Case TileTypes.Architectural
                            ' Style P architectural tiles behave like accessories. Every other
                            ' style goes through the same base-and-add-on scan as glazed tiles.
                            If cTile(I).ArchitecturalStyles = TSTPAD.TileArchitecturalStyles.P Then
                                If cTile(I).Top >= Tile_Level2 And cTile(I).Bottom <= Tile_Level1 Or cTile(I).Top <= Tile_Level2 And cTile(I).Bottom > Tile_Level2 Or cTile(I).Top < Tile_Level1 And cTile(I).Bottom > Tile_Level1 Then
                                    If cPanel(0).Type = PanelTypes.Super_Panel_Raceway Or cPanel(0).Type = PanelTypes.Modular_Panel_Raceway Then
                                        Status_Text_Icon("Cannot be used at level 2 of panel with a raceway.", My.Resources.Button_Red)
                                        CheckTilePlacement = False : Exit Function
                                    Else : CheckTilePlacement = True : Exit Function
                                    End If
                                Else : CheckTilePlacement = True : Exit Function
                                End If
                            Else
                                If cTile(I).Top >= Outsidepanel(0).Top + panelTop Then
                                    CheckTilePlacement = True : Exit Function
                                Else
                                    Dim iLvl As Integer
                                    For iLvl = 1 To 3
                                        ' A level must be visible, be PH_15 and contain the tile's
                                        ' top; the first such level from 1 to 3 settles the
                                        ' result.
                                        If Outsidepanel(iLvl).Visible = True AndAlso cPanel(iLvl).pHeight = PanelHeights.PH_15 AndAlso cTile(I).Top >= Outsidepanel(iLvl).Top + panelTop And cTile(I).Top < Outsidepanel(iLvl).Bottom + panelTop Then
                                            If cPanel(iLvl).Type = PanelTypes.AddOn_LayIn Then
                                                Status_Text_Icon("Cannot be used at Add-On Module (Lay-In) panel.", My.Resources.Button_Red)
                                                CheckTilePlacement = False : Exit Function
                                            Else : CheckTilePlacement = True : Exit Function
                                            End If
                                        End If
                                    Next iLvl
                                End If
                            End If

                        ' On the non-raceway Modular_Panel and Super_Panel bases, the message is
                        ' shown and no result is assigned, so the function runs to its end and
                        ' returns False. Any other base needs the tile in the level-2 band, with
                        ' its bottom no more than 3 below Tile_Level1.
                        Case TileTypes.Power_AD : If cPanel(0).Type = PanelTypes.Modular_Panel Or cPanel(0).Type = PanelTypes.Super_Panel Then
                                                      Status_Text_Icon("Place this element at level 2 of the panel with a raceway.", My.Resources.Button_Red)
                                                  ElseIf cTile(I).Top >= Tile_Level2 And cTile(I).Bottom <= Tile_Level1 + 3 Then
                                                      CheckTilePlacement = True : Exit Function
                                                  Else : Status_Text_Icon("Place this element at level 2 of the panel.", My.Resources.Button_Red)
                                                      CheckTilePlacement = False : Exit Function
                                                  End If

                        Case TileTypes.Power , TileTypes.International_P_Comm
                            ' Application B tiles may sit in the level-3 band (Tile_Level3 to
                            ' Tile_Level2 + 3) or the level-1 band (Tile_Level1 to Tile_Level0 +
                            ' 3). Anything else shows a message and is rejected.
                            If cTile(I).PowerApplication = TilePowerApplications.B Then
                                If cTile(I).Top >= Tile_Level3 And cTile(I).Bottom <= Tile_Level2 + 3 Then
                                    CheckTilePlacement = True : Exit Function
                                ElseIf cTile(I).Top >= Tile_Level1 And cTile(I).Bottom <= Tile_Level0 + 3 Then
                                    CheckTilePlacement = True : Exit Function
                                Else : Status_Text_Icon("Placed this element at level 1 or level 3 of the panel .", My.Resources.Button_Red)
                                    CheckTilePlacement = False : Exit Function
                                End If
                            ElseIf cTile(I).PowerApplication = TilePowerApplications.D Then
                                ' Application D follows the Power_AD rule: non-raceway bases get a
                                ' message and fall through to False, and others need the level-2
                                ' band. Any other PowerApplication value matches neither branch
                                ' and returns False.
                                If cPanel(0).Type = PanelTypes.Modular_Panel Or cPanel(0).Type = PanelTypes.Super_Panel Then
                                    Status_Text_Icon("Place this element at level 2 of the panel with a raceway.", My.Resources.Button_Red)
                                Else : If cTile(I).Top >= Tile_Level2 And cTile(I).Bottom <= Tile_Level1 + 3 Then
                                        CheckTilePlacement = True : Exit Function
                                    Else : Status_Text_Icon("Place this element at level 2 of the panel.", My.Resources.Button_Red)
                                        CheckTilePlacement = False : Exit Function
                                    End If
                                End If
                            End If

                        Case TileTypes.Wood_Power
                            ' Wood power tiles are allowed only on the raceway base types, in the
                            ' level-2 band. Other bases reject them without a message.
                            If cPanel(0).Type = PanelTypes.Modular_Panel_Raceway Or cPanel(0).Type = PanelTypes.Super_Panel_Raceway Then
                                If cTile(I).Top >= Tile_Level2 And cTile(I).Bottom <= Tile_Level1 + 3 Then
                                    CheckTilePlacement = True : Exit Function
                                Else : Status_Text_Icon("Place this element at level 2 of the panel.", My.Resources.Button_Red) : CheckTilePlacement = False : Exit Function
                                End If
                            Else : CheckTilePlacement = False : Exit Function
                            End If

                        Case TileTypes.Wood_Power_Comm
                            ' Only Modular_Panel is excluded here. Super_Panel and the raceway
                            ' types go on to the same level-3 or level-1 band test used for
                            ' application B power tiles.
                            If cPanel(0).Type <> PanelTypes.Modular_Panel Then
                                If cTile(I).Top >= Tile_Level3 And cTile(I).Bottom <= Tile_Level2 + 3 Then
                                    CheckTilePlacement = True : Exit Function
                                ElseIf cTile(I).Top >= Tile_Level1 And cTile(I).Bottom <= Tile_Level0 + 3 Then
                                    CheckTilePlacement = True : Exit Function
                                Else : Status_Text_Icon("Placed this element at level 1 or level 3 of the panel .", My.Resources.Button_Red)
                                    CheckTilePlacement = False : Exit Function
                                End If
                            Else : CheckTilePlacement = False : Exit Function
                            End If

                        Case Else
                            ' The remaining 15 types are judged by the topmost visible add-on of
                            ' the base. A top at or below that add-on's upper edge is accepted if
                            ' the tile height equals the add-on's height; otherwise the top must
                            ' reach the next edge down. Example for PH_81 with Tile_Level6 = 40
                            ' and Tile_Level5 = 100: Top 60 with a matching height passes, Top 60
                            ' with another height fails, and Top 110 passes.
                            If cPanel(0).pHeight = PanelHeights.PH_81 Then
                                ' When Outsidepanel(1) is hidden, the Else accepts the tile at any
                                ' position.
                                If Outsidepanel(1).Visible = True Then
                                    If cTile(I).Top >= Tile_Level6 And cTile(I).Height = Outsidepanel(1).Height Then CheckTilePlacement = True : Exit Function
                                    If cTile(I).Top >= Tile_Level5 Then CheckTilePlacement = True : Exit Function
                                    CheckTilePlacement = False : Exit Function
                                Else : CheckTilePlacement = True : Exit Function
                                End If
                            ElseIf cPanel(0).pHeight = PanelHeights.PH_66 Then
                                ' PH_66 checks add-on 2 before add-on 1, so the highest visible
                                ' shape sets the allowed band. Each add-on fewer lowers both edges
                                ' by one Tile_Level.
                                If Outsidepanel(2).Visible = True Then
                                    If cTile(I).Top >= Tile_Level6 And cTile(I).Height = Outsidepanel(2).Height Then CheckTilePlacement = True : Exit Function
                                    If cTile(I).Top >= Tile_Level5 Then CheckTilePlacement = True : Exit Function
                                    CheckTilePlacement = False : Exit Function
                                ElseIf Outsidepanel(1).Visible = True Then
                                    If cTile(I).Top >= Tile_Level5 And cTile(I).Height = Outsidepanel(1).Height Then CheckTilePlacement = True : Exit Function
                                    If cTile(I).Top >= Tile_Level4 Then CheckTilePlacement = True : Exit Function
                                    CheckTilePlacement = False : Exit Function
                                Else : CheckTilePlacement = True : Exit Function
                                End If
                            ElseIf cPanel(0).pHeight = PanelHeights.PH_51 Then
                                ' On a 51 base the search starts at add-on 3; with no add-on
                                ' visible, any position is accepted.
                                If Outsidepanel(3).Visible = True Then
                                    If cTile(I).Top >= Tile_Level6 And cTile(I).Height = Outsidepanel(3).Height Then CheckTilePlacement = True : Exit Function
                                    If cTile(I).Top >= Tile_Level5 Then CheckTilePlacement = True : Exit Function
                                    CheckTilePlacement = False : Exit Function
                                ElseIf Outsidepanel(2).Visible = True Then
                                    If cTile(I).Top >= Tile_Level5 And cTile(I).Height = Outsidepanel(2).Height Then CheckTilePlacement = True : Exit Function
                                    If cTile(I).Top >= Tile_Level4 Then CheckTilePlacement = True : Exit Function
                                    CheckTilePlacement = False : Exit Function
                                ElseIf Outsidepanel(1).Visible = True Then
                                    If cTile(I).Top >= Tile_Level4 And cTile(I).Height = Outsidepanel(1).Height Then CheckTilePlacement = True : Exit Function
                                    If cTile(I).Top >= Tile_Level3 Then CheckTilePlacement = True : Exit Function
                                    CheckTilePlacement = False : Exit Function
                                Else : CheckTilePlacement = True : Exit Function
                                End If
                            ElseIf cPanel(0).pHeight = PanelHeights.PH_42 Then
                                ' On a 42 base every add-on fit also caps the bottom at
                                ' Tile_Level3 + 3. The lower add-ons are tried in turn: a height
                                ' matching add-on 3, 2 or 1 lets the top start at Tile_Level6, 5
                                ' or 4 respectively. Otherwise the top must be at or below
                                ' Tile_Level2.
                                If Outsidepanel(3).Visible = True Then
                                    If cTile(I).Top >= Tile_Level6 And cTile(I).Bottom <= Tile_Level3 + 3 And cTile(I).Height = Outsidepanel(3).Height Then CheckTilePlacement = True : Exit Function
                                    If cTile(I).Top >= Tile_Level5 And cTile(I).Bottom <= Tile_Level3 + 3 And cTile(I).Height = Outsidepanel(2).Height Then CheckTilePlacement = True : Exit Function
                                    If cTile(I).Top >= Tile_Level4 And cTile(I).Bottom <= Tile_Level3 + 3 And cTile(I).Height = Outsidepanel(1).Height Then CheckTilePlacement = True : Exit Function
                                    If cTile(I).Top >= Tile_Level2 Then CheckTilePlacement = True : Exit Function
                                    CheckTilePlacement = False : Exit Function
                                ElseIf Outsidepanel(2).Visible = True Then
                                    If cTile(I).Top >= Tile_Level5 And cTile(I).Bottom <= Tile_Level3 + 3 And cTile(I).Height = Outsidepanel(2).Height Then CheckTilePlacement = True : Exit Function
                                    If cTile(I).Top >= Tile_Level4 And cTile(I).Bottom <= Tile_Level3 + 3 And cTile(I).Height = Outsidepanel(1).Height Then CheckTilePlacement = True : Exit Function
                                    If cTile(I).Top >= Tile_Level2 Then CheckTilePlacement = True : Exit Function
                                    CheckTilePlacement = False : Exit Function
                                ElseIf Outsidepanel(1).Visible = True Then
                                    If cTile(I).Top >= Tile_Level4 And cTile(I).Bottom <= Tile_Level3 + 3 And cTile(I).Height = Outsidepanel(1).Height Then CheckTilePlacement = True : Exit Function
                                    If cTile(I).Top >= Tile_Level2 Then CheckTilePlacement = True : Exit Function
                                    CheckTilePlacement = False : Exit Function
                                Else
                                    ' Without add-ons, a 42 base accepts only tops at or below
                                    ' Tile_Level2. Unlike the other base heights, it does not
                                    ' accept every position.
                                    If cTile(I).Top >= Tile_Level2 Then CheckTilePlacement = True : Exit Function
                                    CheckTilePlacement = False
                                    Exit Function
                                End If
                            ElseIf cPanel(0).pHeight = PanelHeights.PH_30 Then
                                ' PH_30 uses the same topmost-add-on pattern as PH_51, one level
                                ' lower. A base height with no branch in this Case Else returns
                                ' False.
                                If Outsidepanel(3).Visible = True Then
                                    If cTile(I).Top >= Tile_Level5 And cTile(I).Height = Outsidepanel(3).Height Then CheckTilePlacement = True : Exit Function
                                    If cTile(I).Top >= Tile_Level4 Then CheckTilePlacement = True : Exit Function
                                    CheckTilePlacement = False : Exit Function
                                ElseIf Outsidepanel(2).Visible = True Then
                                    If cTile(I).Top >= Tile_Level4 And cTile(I).Height = Outsidepanel(2).Height Then CheckTilePlacement = True : Exit Function
                                    If cTile(I).Top >= Tile_Level3 Then CheckTilePlacement = True : Exit Function
                                    CheckTilePlacement = False : Exit Function
                                ElseIf Outsidepanel(1).Visible = True Then
                                    If cTile(I).Top >= Tile_Level3 And cTile(I).Height = Outsidepanel(1).Height Then CheckTilePlacement = True : Exit Function
                                    If cTile(I).Top >= Tile_Level2 Then CheckTilePlacement = True : Exit Function
                                    CheckTilePlacement = False : Exit Function
                                Else : CheckTilePlacement = True : Exit Function
                                End If
                            End If

                    End Select

                Case TileHeights.TH_30
                    Dim mPfTop As Integer = Outsidepanel(cTile(I).StackOnLevel).Top + panelTop
                    Select Case cTile(I).Type

                        Case TileTypes.Glazed , TileTypes.Open , TileTypes.Architectural_Glazed
                            ' Glass-type 30 tiles are judged entirely by
                            ' Ckeck30InchGlassTilePlacement, given the tile index and mPfTop. Its
                            ' result is returned unchanged.
                            CheckTilePlacement = Ckeck30InchGlassTilePlacement(I, mPfTop)
                            Exit Function

                        Case Else

                            ' A tile stacked on a level whose panel height value is below 45 is
                            ' refused before any position test. This test, like the 42 on the next
                            ' line, uses the enumeration's numeric value.
                            If cTile(I).StackOnLevel > 0 AndAlso cPanel(cTile(I).StackOnLevel).pHeight < 45 Then CheckTilePlacement = False : Exit Function
                            If cPanel(0).pHeight <> 42 Then
                                ' On bases other than 42, a tile stacked on level 2 or 3 is
                                ' accepted in any of three cases: the level's height text matches
                                ' the tile, the level below is PH_15, or, for level 3 over a PH_30
                                ' first level, the top is at least 18 above Tile_Level4. Level-1
                                ' and unstacked tiles are accepted anywhere.
                                If cTile(I).StackOnLevel > 1 Then

                                    If ConvertTileHeight_TH_STR(cTile(I).TileHeight) = ConvertPanelHeight_PH_STR(cPanel(cTile(I).StackOnLevel).pHeight, cTile(I).StackOnLevel) Then
                                        CheckTilePlacement = True : Exit Function
                                    End If

                                    If cPanel(cTile(I).StackOnLevel - 1).pHeight = PanelHeights.PH_15 Then
                                        CheckTilePlacement = True : Exit Function
                                    End If

                                    If cTile(I).StackOnLevel = 3 Then
                                        If cPanel(cTile(I).StackOnLevel - 2).pHeight = PanelHeights.PH_30 Then
                                            If cTile(I).Top <= Tile_Level4 - 18 Then
                                                CheckTilePlacement = True : Exit Function
                                            End If
                                        End If
                                    End If
                                Else : CheckTilePlacement = True : Exit Function
                                End If
                            Else

                                ' On a 42 base, each stack level gives a window for the tile's
                                ' top, and an unstacked tile needs its top at or below
                                ' Tile_Level2. Example for level 3 over a PH_30 panel, with
                                ' Tile_Level6 = 40 and Tile_Level5 = 100: the top may run from 37
                                ' to 82.
                                If cTile(I).StackOnLevel = 3 Then
                                    ' If cPanel(3) is not PH_30, the window reaches down to
                                    ' Tile_Level5 itself, but only when cPanel(2) is PH_15.
                                    ' Otherwise no result is set and False is returned.
                                    If cPanel(3).pHeight = PanelHeights.PH_30 Then
                                        If cTile(I).Top >= Tile_Level6 - 3 And cTile(I).Top <= Tile_Level5 - 18 Then
                                            CheckTilePlacement = True : Exit Function
                                        End If
                                    ElseIf cPanel(2).pHeight = PanelHeights.PH_15 Then
                                        If cTile(I).Top >= Tile_Level6 - 3 And cTile(I).Top <= Tile_Level5 Then
                                            CheckTilePlacement = True : Exit Function
                                        End If
                                    End If

                                ElseIf cTile(I).StackOnLevel = 2 Then
                                    ' Level 2 repeats the level-3 pattern one Tile_Level lower,
                                    ' using cPanel(2) and then cPanel(1).
                                    If cPanel(2).pHeight = PanelHeights.PH_30 Then
                                        If cTile(I).Top >= Tile_Level5 - 3 And cTile(I).Top <= Tile_Level4 - 18 Then
                                            CheckTilePlacement = True : Exit Function
                                        End If
                                    ElseIf cPanel(1).pHeight = PanelHeights.PH_15 Then
                                        If cTile(I).Top >= Tile_Level5 - 3 And cTile(I).Top <= Tile_Level4 Then
                                            CheckTilePlacement = True : Exit Function
                                        End If
                                    End If

                                ElseIf cTile(I).StackOnLevel = 1 Then
                                    ' Level 1 has a window only over a PH_30 first panel.
                                    If cPanel(1).pHeight = PanelHeights.PH_30 Then
                                        If cTile(I).Top >= Tile_Level4 - 3 And cTile(I).Top <= Tile_Level3 - 18 Then
                                            CheckTilePlacement = True : Exit Function
                                        End If
                                    End If

                                Else : If cTile(I).Top >= Tile_Level2 Then CheckTilePlacement = True : Exit Function
                                End If

                            End If

                    End Select

                Case TileHeights.TH_36

                    ' 36 tiles fit only a 42 base, with the top anywhere from Tile_Level3 down to
                    ' Tile_Level1 + 3; the bottom is not checked. In the message, each doubled
                    ' quote is VB's escape for one literal quote character.
                    If cPanel(0).pHeight = PanelHeights.PH_42 Then
                        If cTile(I).Top >= Tile_Level3 And cTile(I).Top <= Tile_Level1 + 3 Then
                            CheckTilePlacement = True : Exit Function
                        Else : CheckTilePlacement = False : Exit Function
                        End If
                    Else : Status_Text_Icon("36 ""Elements are used to complete a 42 ""panel.", My.Resources.Button_Red) : CheckTilePlacement = False : Exit Function
                    End If

                Case TileHeights.TH_45

                    ' 45 tiles are judged by base height and stack level, each pair giving one
                    ' window for the top, usually from 3 above one Tile_Level down to the next. On
                    ' a 30 base, cPanel(1) must be visible, and an unstacked tile returns False.
                    If cPanel(0).pHeight = PanelHeights.PH_30 Then
                        If cPanel(1).Visible = True Then
                            If cTile(I).StackOnLevel = 1 Then
                                If cTile(I).Top >= Tile_Level3 - 3 And cTile(I).Top <= Tile_Level2 Then
                                    CheckTilePlacement = True : Exit Function
                                End If
                            ElseIf cTile(I).StackOnLevel = 2 Then
                                ' The > 18 test compares the panel height's numeric value.
                                If cPanel(2).pHeight > 18 Then
                                    If cTile(I).Top >= Tile_Level4 - 3 And cTile(I).Top <= Tile_Level3 Then
                                        CheckTilePlacement = True : Exit Function
                                    End If
                                End If
                            ElseIf cTile(I).StackOnLevel = 3 Then
                                ' Level 3 on a 30 base also requires that the first level is not
                                ' PH_30.
                                If cPanel(3).pHeight > 18 AndAlso cPanel(1).pHeight <> PanelHeights.PH_30 Then
                                    If cTile(I).Top >= Tile_Level5 - 3 And cTile(I).Top <= Tile_Level4 Then
                                        CheckTilePlacement = True : Exit Function
                                    End If
                                End If
                            End If
                        End If
                    ElseIf cPanel(0).pHeight = PanelHeights.PH_42 Then
                        ' On a 42 base only levels 2 and 3 have windows, and both stop strictly
                        ' before their lower limit. Example for level 2 with Tile_Level5 = 100 and
                        ' Tile_Level4 = 160: the top may run from 100 up to, but not including,
                        ' 142.
                        If cTile(I).StackOnLevel = 3 Then
                            If cPanel(3).pHeight > 18 Then
                                If cTile(I).Top >= Tile_Level6 And cTile(I).Top < Tile_Level5 - 3 Then
                                    CheckTilePlacement = True : Exit Function
                                End If
                            End If
                        ElseIf cTile(I).StackOnLevel = 2 Then
                            ' Level 2 gets the same window whether the PH_30 panel is at level 2
                            ' or at level 1.
                            If cPanel(cTile(I).StackOnLevel).pHeight = PanelHeights.PH_30 Then
                                If cTile(I).Top >= Tile_Level5 And cTile(I).Top < Tile_Level4 - 18 Then
                                    CheckTilePlacement = True : Exit Function
                                End If
                            Else
                                If cPanel(cTile(I).StackOnLevel - 1).pHeight = PanelHeights.PH_30 Then
                                    If cTile(I).Top >= Tile_Level5 And cTile(I).Top < Tile_Level4 - 18 Then
                                        CheckTilePlacement = True : Exit Function
                                    End If
                                End If
                            End If
                        End If
                    ElseIf cPanel(0).pHeight = PanelHeights.PH_51 Then
                        ' On a 51 base, level 3 needs a PH_15 panel and accepts any top at or
                        ' below Tile_Level6, with no lower limit.
                        If cTile(I).StackOnLevel = 3 Then
                            If cPanel(3).pHeight = PanelHeights.PH_15 Then
                                If cTile(I).Top >= Tile_Level6 Then
                                    CheckTilePlacement = True : Exit Function
                                End If
                            End If
                        ElseIf cTile(I).StackOnLevel = 2 Then
                            ' Level 2 accepts the same window over PH_30 or PH_15; any other
                            ' height there returns False.
                            If cPanel(cTile(I).StackOnLevel).pHeight = PanelHeights.PH_30 Then
                                If cTile(I).Top >= Tile_Level5 - 3 And cTile(I).Top <= Tile_Level4 Then
                                    CheckTilePlacement = True : Exit Function
                                End If
                            ElseIf cPanel(cTile(I).StackOnLevel).pHeight = PanelHeights.PH_15 Then
                                If cTile(I).Top >= Tile_Level5 - 3 And cTile(I).Top <= Tile_Level4 Then
                                    CheckTilePlacement = True : Exit Function
                                End If
                            End If
                        ElseIf cTile(I).StackOnLevel = 1 Then
                            If cPanel(cTile(I).StackOnLevel).pHeight = PanelHeights.PH_30 Then
                                If cTile(I).Top >= Tile_Level4 - 3 And cTile(I).Top <= Tile_Level3 Then
                                    CheckTilePlacement = True : Exit Function
                                End If
                            ElseIf cPanel(cTile(I).StackOnLevel).pHeight = PanelHeights.PH_15 Then
                                ' Level 1 over PH_15 gets a window that reaches down to
                                ' Tile_Level2, one level lower than over PH_30. An unstacked tile
                                ' uses Tile_Level3 - 3 to Tile_Level2.
                                If cTile(I).Top >= Tile_Level4 - 3 And cTile(I).Top <= Tile_Level2 Then
                                    CheckTilePlacement = True : Exit Function
                                End If
                            End If
                        Else
                            If cTile(I).Top >= Tile_Level3 - 3 And cTile(I).Top <= Tile_Level2 Then
                                CheckTilePlacement = True : Exit Function
                            End If
                        End If
                    ElseIf cPanel(0).pHeight = PanelHeights.PH_66 Then
                        ' On a 66 base the Else covers every level except 1 and 2, including level
                        ' 3, with the window Tile_Level4 - 3 to Tile_Level2.
                        If cTile(I).StackOnLevel = 2 Then
                            If cPanel(2).pHeight > 18 Then
                                If cPanel(2).pHeight = PanelHeights.PH_30 Then
                                    If cTile(I).Top >= Tile_Level5 - 3 And cTile(I).Top <= Tile_Level4 Then
                                        CheckTilePlacement = True : Exit Function
                                    End If
                                Else
                                    ' Level 2 over a panel that is not PH_30 gets a window one
                                    ' Tile_Level higher than over PH_30.
                                    If cTile(I).Top >= Tile_Level6 - 3 And cTile(I).Top <= Tile_Level5 Then
                                        CheckTilePlacement = True : Exit Function
                                    End If
                                End If
                            End If
                        ElseIf cTile(I).StackOnLevel = 1 Then
                            If cPanel(cTile(I).StackOnLevel).pHeight > 18 Then
                                If cTile(I).Top >= Tile_Level5 - 3 And cTile(I).Top <= Tile_Level3 Then
                                    CheckTilePlacement = True : Exit Function
                                End If
                            End If
                        Else
                            If cTile(I).Top >= Tile_Level4 - 3 And cTile(I).Top <= Tile_Level2 Then
                                CheckTilePlacement = True : Exit Function
                            End If
                        End If
                    ElseIf cPanel(0).pHeight = PanelHeights.PH_81 Then
                        ' On an 81 base only level 1 is singled out; any other level, including 0,
                        ' uses Tile_Level5 - 3 to Tile_Level2. Base heights with no branch return
                        ' False for 45 tiles.
                        If cTile(I).StackOnLevel = 1 Then
                            If cPanel(cTile(I).StackOnLevel).pHeight > 18 Then
                                If cTile(I).Top >= Tile_Level6 - 3 And cTile(I).Top <= Tile_Level4 Then
                                    CheckTilePlacement = True : Exit Function
                                End If
                            End If
                        Else
                            If cTile(I).Top >= Tile_Level5 - 3 And cTile(I).Top <= Tile_Level2 Then
                                CheckTilePlacement = True : Exit Function
                            End If
                        End If
                    End If


                Case TileHeights.TH_60
                    ' A 60 tile is refused outright when stacked on a PH_6 panel at level 2 or 3.
                    If cTile(I).StackOnLevel = 3 Then
                        If cPanel(3).pHeight = PanelHeights.PH_6 Then CheckTilePlacement = False : Exit Function
                    ElseIf cTile(I).StackOnLevel = 2 Then
                        If cPanel(2).pHeight = PanelHeights.PH_6 Then CheckTilePlacement = False : Exit Function
                    End If
                    ' A 42 base leaves this branch empty, so the tile returns False. Any other
                    ' base accepts a top at or below Tile_Level6, Tile_Level5 or Tile_Level4.
                    If cPanel(0).pHeight = PanelHeights.PH_42 Then
                    Else
                        If cTile(I).Top >= Tile_Level6 Then
                            CheckTilePlacement = True
                            Exit Function
                        End If
                        If cTile(I).Top >= Tile_Level5 Then
                            CheckTilePlacement = True
                            Exit Function
                        End If
                        If cTile(I).Top >= Tile_Level4 Then
                            CheckTilePlacement = True
                            Exit Function
                        End If
                    End If

                Case TileHeights.TH_75
                    ' A 75 tile is refused when stacked on a PH_6 first level.
                    If cTile(I).StackOnLevel = 1 Then
                        If cPanel(1).pHeight = PanelHeights.PH_6 Then CheckTilePlacement = False : Exit Function
                    End If
                    ' As with 60 tiles, a 42 base returns False. Other bases accept a top at or
                    ' below Tile_Level6 or Tile_Level5.
                    If cPanel(0).pHeight = PanelHeights.PH_42 Then
                    Else
                        If cTile(I).Top >= Tile_Level6 Then
                            CheckTilePlacement = True
                            Exit Function
                        End If
                        If cTile(I).Top >= Tile_Level5 Then
                            CheckTilePlacement = True
                            Exit Function
                        End If
                    End If

            End Select

        Else

            ' Without a base panel, positions are measured against the Outsidepanel at the tile's
            ' StackOnLevel, shifted by panelTop; at level 0 this is the base shape. Most rules
            ' here accept a top from 3 above that shape's top down to, but not including, its
            ' midpoint. Example: shape top 150, panelTop 50, height 60 gives mOftTop 200 and
            ' accepted tops 197 to 229.
            Dim mOftTop As Integer = Outsidepanel(cTile(I).StackOnLevel).Top + panelTop
            Dim mPntHgt As Integer = Outsidepanel(cTile(I).StackOnLevel).Height
            ' Heights without a case here, such as 36 or 75, return False when there is no base
            ' panel.
            Select Case cTile(I).TileHeight
                Case TileHeights.TH_15, TileHeights.TH_6

                    ' This compares the TileHeights and PanelHeights values numerically. When they
                    ' differ, Exit Select leaves the case and the function returns False. The / 2
                    ' is floating-point division, so an odd height keeps its half unit: with
                    ' height 61 the limit is 230.5, and a top of 230 passes.
                    If cTile(I).TileHeight = cPanel(cTile(I).StackOnLevel).pHeight Then
                        If cTile(I).Top >= mOftTop - 3 And cTile(I).Top < mOftTop + mPntHgt / 2 Then
                            CheckTilePlacement = True : Exit Function
                        Else
                            CheckTilePlacement = False : Exit Function
                        End If
                    Else : Exit Select
                    End If

                Case TileHeights.TH_30

                    Select Case cTile(I).Type

                        Case TileTypes.Glazed , TileTypes.Open , TileTypes.Architectural_Glazed
                            ' Glass-type 30 tiles are handed to Ckeck30InchGlassTilePlacement with
                            ' mOftTop, and its result is returned unchanged.
                            CheckTilePlacement = Ckeck30InchGlassTilePlacement(I, mOftTop)
                            Exit Function

                        Case Else
                            ' Other 30 tiles need a stack level from 1 to 3; level 0 matches no
                            ' case and returns False. A level qualifies when its panel is PH_30,
                            ' or, for levels 2 and 3, when it and the level below are both PH_15.
                            Select Case cTile(I).StackOnLevel

                                Case 1 : If cPanel(1).pHeight = PanelHeights.PH_30 Then
                                             If cTile(I).Top >= mOftTop - 3 And cTile(I).Top < mOftTop + Outsidepanel(1).Height / 2 Then
                                                 CheckTilePlacement = True : Exit Function
                                             End If
                                         End If

                                Case 2 : If cPanel(2).pHeight = PanelHeights.PH_30 Then
                                             If cTile(I).Top >= mOftTop - 3 And cTile(I).Top < mOftTop + Outsidepanel(2).Height / 2 Then
                                                 CheckTilePlacement = True : Exit Function
                                             End If
                                         Else : If cPanel(2).pHeight = PanelHeights.PH_15 Then
                                                    ' The pair of PH_15 levels passes the same
                                                    ' upper-half window test as a single PH_30 level.
                                                    If cPanel(1).pHeight = PanelHeights.PH_15 Then
                                                        If cTile(I).Top >= mOftTop - 3 And cTile(I).Top < mOftTop + Outsidepanel(2).Height / 2 Then
                                                            CheckTilePlacement = True : Exit Function
                                                        End If
                                                    End If
                                                End If
                                         End If

                                Case 3 : If cPanel(3).pHeight = PanelHeights.PH_30 Then
                                             If cTile(I).Top >= mOftTop - 3 And cTile(I).Top < mOftTop + Outsidepanel(3).Height / 2 Then
                                                 CheckTilePlacement = True : Exit Function
                                             End If
                                         Else : If cPanel(3).pHeight = PanelHeights.PH_15 Then
                                                    If cPanel(2).pHeight = PanelHeights.PH_15 Then
                                                        If cTile(I).Top >= mOftTop - 3 And cTile(I).Top < mOftTop + Outsidepanel(3).Height / 2 Then
                                                            CheckTilePlacement = True : Exit Function
                                                        End If
                                                    End If
                                                End If
                                         End If

                            End Select

                    End Select

                Case TileHeights.TH_45

                    ' Without a base, 45 tiles use only levels 2 and 3; any other level leaves the
                    ' Select and returns False. The bare Exit Function lines also return False,
                    ' since the result was never set. Level 2 needs a PH_30 panel there, or a
                    ' PH_15 panel over a PH_30 first level.
                    Select Case cTile(I).StackOnLevel

                        Case 2 : If cPanel(2).pHeight = PanelHeights.PH_30 Then
                                     If cTile(I).Top >= mOftTop - 3 And cTile(I).Top < mOftTop + Outsidepanel(2).Height / 2 Then
                                         CheckTilePlacement = True : Exit Function
                                     Else
                                         Exit Function
                                     End If
                                 Else : If cPanel(2).pHeight = PanelHeights.PH_15 Then
                                            ' Here the first level must be PH_30, the reverse of
                                            ' the level-3 rule below.
                                            If cPanel(1).pHeight = PanelHeights.PH_30 Then
                                                If cTile(I).Top >= mOftTop - 3 And cTile(I).Top < mOftTop + Outsidepanel(2).Height / 2 Then
                                                    CheckTilePlacement = True : Exit Function
                                                Else
                                                    Exit Function
                                                End If
                                            Else
                                                Exit Function
                                            End If
                                        Else
                                            Exit Function
                                        End If
                                 End If

                        Case 3 : If cPanel(3).pHeight = PanelHeights.PH_30 Then
                                     If cTile(I).Top >= mOftTop - 3 And cTile(I).Top < mOftTop + Outsidepanel(3).Height / 2 Then
                                         CheckTilePlacement = True : Exit Function
                                     Else
                                         Exit Function
                                     End If
                                 Else : If cPanel(3).pHeight = PanelHeights.PH_15 Then
                                            ' Level 3 over PH_15 needs a first level that is not
                                            ' PH_30. It then accepts any top from 3 above the
                                            ' shape's top downward, with no midpoint limit.
                                            If cPanel(1).pHeight <> PanelHeights.PH_30 Then
                                                If cTile(I).Top >= mOftTop - 3 Then
                                                    CheckTilePlacement = True : Exit Function
                                                Else
                                                    Exit Function
                                                End If
                                            Else
                                                Exit Function
                                            End If
                                        Else
                                            Exit Function
                                        End If
                                 End If

                        Case Else : Exit Select

                    End Select

                ' 60 tiles without a base are accepted only on level 3, when that panel's
                ' pHeightTotal is 60 and the top lies in the upper-half window. Every other case
                ' reaches the end and returns False.
                Case TileHeights.TH_60

                    If cTile(I).StackOnLevel = 3 Then
                        If cPanel(3).pHeightTotal = 60 Then
                            If cTile(I).Top >= mOftTop - 3 And cTile(I).Top < mOftTop + Outsidepanel(3).Height / 2 Then
                                CheckTilePlacement = True : Exit Function
                            End If
                        End If
                    End If


            End Select

        End If
    End Function

End Class
