Imports System.Drawing.Text
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.Data.OleDb

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "Tile Picture Methods"

#Region "Declarations"

#End Region

#Region "Tile Settup"

    ''' <summary>
    ''' Returns whether the tile at index may stay at its current Top on the panel in cPanel(0). It
    ''' reads the tile's Type, TileHeight, StackOnLevel and Top and compares Top with Tile_Level1 to
    ''' Tile_Level4. Most heights are handed to their own Check* function; TH_15 and TH_30 are
    ''' worked out here when the tile is not stacked. Read with the status messages, the ranges
    ''' treat Tile_Level1 as the largest Top and Tile_Level4 as the smallest. Any combination no
    ''' branch returns for reaches End Function and yields False, the Boolean default.
    ''' </summary>
    Private Function CheckTilePlacedOnElevatedPanel(ByVal index As Integer) As Boolean

        ' Baseboard and floor-flush tiles, corridor variants included, are refused outright by the
        ' Else at the bottom, without a status message. The test uses And rather than AndAlso, so
        ' all eight comparisons are evaluated; the result is the same. index must point to an
        ' existing entry of cTile, because every branch reads cTile(index) several times.
        If cTile(index).Type <> TLEPAD.TileTypes.BaseBoard And cTile(index).Type <> TLEPAD.TileTypes.Architectural_FloorFlush And cTile(index).Type <> TLEPAD.TileTypes.Fabric_FloorFlush And cTile(index).Type <> TLEPAD.TileTypes.Acoustic_FloorFlush And cTile(index).Type <> TLEPAD.TileTypes.BaseBoard_Corridor And cTile(index).Type <> TLEPAD.TileTypes.Architectural_FloorFlush_Corridor And cTile(index).Type <> TLEPAD.TileTypes.Fabric_FloorFlush_Corridor And cTile(index).Type <> TLEPAD.TileTypes.Acoustic_FloorFlush_Corridor Then

            ' Dispatch on the tile's height. A TileHeight with no matching Case leaves the Select
            ' without a Return, so the function yields False.
            Select Case cTile(index).TileHeight

                Case TLEPAD.TileHeights.TH_6

                    ' TH_6 does not branch on StackOnLevel here; Check6HeightTilePlacement gets
                    ' only the index and makes the whole decision.
                    Return (Check6HeightTilePlacement(index))

                Case TLEPAD.TileHeights.TH_9

                    ' A StackOnLevel above zero marks a tile stacked on another, and that level
                    ' goes to the add-on check. Zero or a negative value takes the base-placement
                    ' check.
                    If cTile(index).StackOnLevel > 0 Then
                        Return (Check9HeightTilePlacement_AddOn(index, cTile(index).StackOnLevel))
                    Else
                        Return (Check9HeightTilePlacement(index))
                    End If

                Case TLEPAD.TileHeights.TH_12

                    ' TH_12 passes StackOnLevel through unchanged whatever its value, so
                    ' Check12HeightTilePlacement must handle stacked and unstacked tiles itself.
                    Return (Check12HeightTilePlacement(index, cTile(index).StackOnLevel))

                Case TLEPAD.TileHeights.TH_15


                    ' The same split as TH_9: stacked tiles go to the add-on check. Unstacked
                    ' tiles are judged inline below by panel type, panel height and, for segmented
                    ' panels, tile type.
                    If cTile(index).StackOnLevel > 0 Then
                        Return (Check15HeightTilePlacement_AddOn(index, cTile(index).StackOnLevel))
                    Else

                        ' Only the first panel, cPanel(0), is consulted for type and height, so
                        ' the panel list must have an entry 0 before this runs.
                        If cPanel(0).Type = cTLEPanel.PanelTypes.Standard Then

                            ' On a Standard panel a TH_15 tile fits only when the panel is PH_51;
                            ' every other Standard height returns False whatever Top is.
                            If cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_51 Then

                                ' Half-open window: Top from Tile_Level2 inclusive up to 18 short
                                ' of Tile_Level1, exclusive. With Tile_Level2 = 120 and
                                ' Tile_Level1 = 200, Top 120 and 181 pass, while 119 and 182 fail.
                                If cTile(index).Top >= Tile_Level2 And cTile(index).Top < Tile_Level1 - 18 Then

                                    Return (True)

                                Else

                                    Return (False)

                                End If

                            Else

                                Return (False)
                            End If

                        ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.SegmentedRail Then

                            ' SegmentedRail takes every tile type alike and never shows a message.
                            ' PH_51 opens the window at Tile_Level3, PH_66 at Tile_Level4, and
                            ' both close 18 short of Tile_Level2; any other height fails.
                            Select Case cPanel(0).pHeight

                                Case cTLEPanel.PanelHeights.PH_51

                                    If cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level2 - 18 Then

                                        Return (True)

                                    Else

                                        Return (False)
                                    End If

                                Case cTLEPanel.PanelHeights.PH_66

                                    If cTile(index).Top >= Tile_Level4 And cTile(index).Top < Tile_Level2 - 18 Then

                                        Return (True)

                                    Else

                                        Return (False)
                                    End If

                                Case Else

                                    Return (False)

                            End Select

                        ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Semi_Segmented Then

                            ' Semi_Segmented applies one rule to every tile type. The lower bound
                            ' is inclusive, so a Top exactly at Tile_Level3 is accepted, like the >=
                            ' tests used elsewhere. The upper bound is 18 short of Tile_Level1.
                            If cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level1 - 18 Then
                                Return (True)
                            Else
                                ' The status message is set before returning False, so the user
                                ' sees why the placement failed.
                                Call Status_Text_Icon(StatusBar, "Only can be placed at level 2 or 3", My.Resources.Button_Red)
                                Return (False)
                            End If

                        ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Segmented Then

                            ' For Segmented panels the six glazed types get a narrow window with a
                            ' red message on failure, and other types get their own rule, both
                            ' chosen by panel height. A height not listed here falls through to
                            ' the default False.
                            If cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_30 Then

                                ' At PH_30 every glazed type is refused regardless of Top, always
                                ' with the same level-2 message. The separate Case arms for the
                                ' glazed types behave identically.
                                Select Case cTile(index).Type
                                    Case TLEPAD.TileTypes.Glazed, TLEPAD.TileTypes.Double_Glazed, TLEPAD.TileTypes.Glazed_Corridor
                                        Call Status_Text_Icon(StatusBar, "Only can be placed at level 2.", My.Resources.Button_Red)
                                        Return (False)
                                    Case TLEPAD.TileTypes.Double_Glazed_Corridor
                                        Call Status_Text_Icon(StatusBar, "Only can be placed at level 2.", My.Resources.Button_Red)
                                        Return (False)
                                    Case TLEPAD.TileTypes.Architectural_Glazed
                                        Call Status_Text_Icon(StatusBar, "Only can be placed at level 2.", My.Resources.Button_Red)
                                        Return (False)
                                    Case TLEPAD.TileTypes.Architectural_Glazed_Corridor
                                        Call Status_Text_Icon(StatusBar, "Only can be placed at level 2.", My.Resources.Button_Red)
                                        Return (False)
                                    Case TLEPAD.TileTypes.Double_Architectural_Glazed
                                        Call Status_Text_Icon(StatusBar, "Only can be placed at level 2.", My.Resources.Button_Red)
                                        Return (False)
                                    Case TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor
                                        Call Status_Text_Icon(StatusBar, "Only can be placed at level 2.", My.Resources.Button_Red)
                                        Return (False)
                                    Case Else

                                        ' Non-glazed TH_15 tiles on a PH_30 Segmented panel need
                                        ' Top at or past Tile_Level1. There is no upper bound.
                                        If cTile(index).Top >= Tile_Level1 Then
                                            Return (True)
                                        Else
                                            Return (False)
                                        End If


                                End Select


                            ElseIf cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_36 Or cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_42 Then

                                ' PH_36 and PH_42 share one rule. Glazed tiles need Top from 3
                                ' before Tile_Level2 up to, but not including, 18 short of
                                ' Tile_Level1. With Tile_Level2 = 120 and Tile_Level1 = 200, Top
                                ' 117 passes, 116 fails, 181 passes and 182 fails.
                                Select Case cTile(index).Type
                                    Case TLEPAD.TileTypes.Glazed, TLEPAD.TileTypes.Double_Glazed, TLEPAD.TileTypes.Glazed_Corridor
                                        If cTile(index).Top >= (Tile_Level2 - 3) And cTile(index).Top < (Tile_Level1 - 18) Then
                                            Return (True)
                                        Else
                                            ' The message is shown only on the failing path; a
                                            ' successful placement leaves the status bar
                                            ' untouched.
                                            Call Status_Text_Icon(StatusBar, "Only can be placed at level 2.", My.Resources.Button_Red)
                                            Return (False)
                                        End If
                                    Case TLEPAD.TileTypes.Double_Glazed_Corridor
                                        If cTile(index).Top >= (Tile_Level2 - 3) And cTile(index).Top < (Tile_Level1 - 18) Then
                                            Return (True)
                                        Else
                                            Call Status_Text_Icon(StatusBar, "Only can be placed at level 2.", My.Resources.Button_Red)
                                            Return (False)
                                        End If
                                    Case TLEPAD.TileTypes.Architectural_Glazed
                                        If cTile(index).Top >= (Tile_Level2 - 3) And cTile(index).Top < (Tile_Level1 - 18) Then
                                            Return (True)
                                        Else
                                            Call Status_Text_Icon(StatusBar, "Only can be placed at level 2.", My.Resources.Button_Red)
                                            Return (False)
                                        End If
                                    Case TLEPAD.TileTypes.Architectural_Glazed_Corridor
                                        If cTile(index).Top >= (Tile_Level2 - 3) And cTile(index).Top < (Tile_Level1 - 18) Then
                                            Return (True)
                                        Else
                                            Call Status_Text_Icon(StatusBar, "Only can be placed at level 2.", My.Resources.Button_Red)
                                            Return (False)
                                        End If
                                    Case TLEPAD.TileTypes.Double_Architectural_Glazed
                                        If cTile(index).Top >= (Tile_Level2 - 3) And cTile(index).Top < (Tile_Level1 - 18) Then
                                            Return (True)
                                        Else
                                            Call Status_Text_Icon(StatusBar, "Only can be placed at level 2.", My.Resources.Button_Red)
                                            Return (False)
                                        End If

                                    Case TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor
                                        If cTile(index).Top >= (Tile_Level2 - 3) And cTile(index).Top < (Tile_Level1 - 18) Then
                                            Return (True)
                                        Else
                                            Call Status_Text_Icon(StatusBar, "Only can be placed at level 2.", My.Resources.Button_Red)
                                            Return (False)
                                        End If
                                    Case Else

                                        ' Non-glazed tiles only need Top at or past Tile_Level2.
                                        ' That lower bound is 3 stricter than the glazed one, and
                                        ' there is no upper limit.
                                        If cTile(index).Top >= Tile_Level2 Then
                                            Return (True)
                                        Else
                                            Return (False)
                                        End If


                                End Select


                            ElseIf cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_51 Then

                                ' At PH_51 the glazed window widens down to Tile_Level3
                                ' (inclusive). It still stops 18 short of Tile_Level1, matching
                                ' the "level 2 or 3" text.
                                Select Case cTile(index).Type
                                    Case TLEPAD.TileTypes.Glazed, TLEPAD.TileTypes.Double_Glazed, TLEPAD.TileTypes.Glazed_Corridor
                                        If cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level1 - 18 Then
                                            Return (True)
                                        Else
                                            ' Every glazed arm in this PH_51 block repeats the
                                            ' same test and message, so a change to the rule must
                                            ' be made in all six.
                                            Call Status_Text_Icon(StatusBar, "Only can be placed at level 2 or 3.", My.Resources.Button_Red)
                                            Return (False)
                                        End If
                                    Case TLEPAD.TileTypes.Double_Glazed_Corridor
                                        If cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level1 - 18 Then
                                            Return (True)
                                        Else
                                            Call Status_Text_Icon(StatusBar, "Only can be placed at level 2 or 3.", My.Resources.Button_Red)
                                            Return (False)
                                        End If
                                    Case TLEPAD.TileTypes.Architectural_Glazed
                                        If cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level1 - 18 Then
                                            Return (True)
                                        Else
                                            Call Status_Text_Icon(StatusBar, "Only can be placed at level 2 or 3.", My.Resources.Button_Red)
                                            Return (False)
                                        End If
                                    Case TLEPAD.TileTypes.Architectural_Glazed_Corridor
                                        If cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level1 - 18 Then
                                            Return (True)
                                        Else
                                            Call Status_Text_Icon(StatusBar, "Only can be placed at level 2 or 3.", My.Resources.Button_Red)
                                            Return (False)
                                        End If
                                    Case TLEPAD.TileTypes.Double_Architectural_Glazed
                                        If cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level1 - 18 Then
                                            Return (True)
                                        Else
                                            Call Status_Text_Icon(StatusBar, "Only can be placed at level 2 or 3.", My.Resources.Button_Red)
                                            Return (False)
                                        End If
                                    Case TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor
                                        If cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level1 - 18 Then
                                            Return (True)
                                        Else
                                            Call Status_Text_Icon(StatusBar, "Only can be placed at level 2 or 3.", My.Resources.Button_Red)
                                            Return (False)
                                        End If
                                    Case Else

                                        ' At PH_51 non-glazed TH_15 tiles are accepted at any Top,
                                        ' with no range check.
                                        Return (True)

                                End Select


                            ElseIf cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_66 Then

                                ' At PH_66 the glazed window reaches down to Tile_Level4 and still
                                ' ends 18 short of Tile_Level1, matching the "level 2, 3 or 4"
                                ' text.
                                Select Case cTile(index).Type
                                    Case TLEPAD.TileTypes.Glazed, TLEPAD.TileTypes.Double_Glazed, TLEPAD.TileTypes.Glazed_Corridor
                                        If cTile(index).Top >= Tile_Level4 And cTile(index).Top < Tile_Level1 - 18 Then
                                            Return (True)
                                        Else
                                            ' The same message is repeated in all six glazed arms
                                            ' of the PH_66 block.
                                            Call Status_Text_Icon(StatusBar, "Only can be placed at level 2, 3 or 4.", My.Resources.Button_Red)
                                            Return (False)
                                        End If
                                    Case TLEPAD.TileTypes.Double_Glazed_Corridor
                                        If cTile(index).Top >= Tile_Level4 And cTile(index).Top < Tile_Level1 - 18 Then
                                            Return (True)
                                        Else
                                            Call Status_Text_Icon(StatusBar, "Only can be placed at level 2, 3 or 4.", My.Resources.Button_Red)
                                            Return (False)
                                        End If
                                    Case TLEPAD.TileTypes.Architectural_Glazed
                                        If cTile(index).Top >= Tile_Level4 And cTile(index).Top < Tile_Level1 - 18 Then
                                            Return (True)
                                        Else
                                            Call Status_Text_Icon(StatusBar, "Only can be placed at level 2, 3 or 4.", My.Resources.Button_Red)
                                            Return (False)
                                        End If
                                    Case TLEPAD.TileTypes.Architectural_Glazed_Corridor
                                        If cTile(index).Top >= Tile_Level4 And cTile(index).Top < Tile_Level1 - 18 Then
                                            Return (True)
                                        Else
                                            Call Status_Text_Icon(StatusBar, "Only can be placed at level 2, 3 or 4.", My.Resources.Button_Red)
                                            Return (False)
                                        End If
                                    Case TLEPAD.TileTypes.Double_Architectural_Glazed
                                        If cTile(index).Top >= Tile_Level4 And cTile(index).Top < Tile_Level1 - 18 Then
                                            Return (True)
                                        Else
                                            Call Status_Text_Icon(StatusBar, "Only can be placed at level 2, 3 or 4.", My.Resources.Button_Red)
                                            Return (False)
                                        End If
                                    Case TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor
                                        If cTile(index).Top >= Tile_Level4 And cTile(index).Top < Tile_Level1 - 18 Then
                                            Return (True)
                                        Else
                                            Call Status_Text_Icon(StatusBar, "Only can be placed at level 2, 3 or 4.", My.Resources.Button_Red)
                                            Return (False)
                                        End If
                                    Case Else

                                        ' As at PH_51, non-glazed tiles on a PH_66 Segmented panel
                                        ' pass for any Top.
                                        Return (True)

                                End Select

                            End If
                        End If
                    End If

                Case TLEPAD.TileHeights.TH_21

                    ' TH_21 passes StackOnLevel straight through, like TH_12, so the callee
                    ' decides for both stacked and unstacked tiles.
                    Return (Check21HeightTilePlacement(index, cTile(index).StackOnLevel))

                Case TLEPAD.TileHeights.TH_24

                    ' TH_24 follows the same pattern as TH_21.
                    Return (Check24HeightTilePlacement(index, cTile(index).StackOnLevel))

                Case TLEPAD.TileHeights.TH_30

                    ' A stacked TH_30 tile is judged only by the add-on check, using its stack
                    ' level. Unstacked tiles use the inline rules below.
                    If cTile(index).StackOnLevel > 0 Then

                        Return (Check30HeightTilePlacement_AddOn(index, cTile(index).StackOnLevel))

                    Else

                        ' No branch of the unstacked TH_30 logic shows a status message, so every
                        ' False here is silent. Combinations it does not cover, such as a Standard
                        ' PH_30 panel, fall through to the default False.
                        If cPanel(0).Type = cTLEPanel.PanelTypes.Standard Then

                            If cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_66 Then

                                ' On a Standard PH_66 panel the glazed types have only an upper
                                ' bound, Top below Tile_Level1 - 3, and no lower bound.
                                Select Case cTile(index).Type

                                    Case TLEPAD.TileTypes.Glazed, TLEPAD.TileTypes.Double_Glazed, TLEPAD.TileTypes.Glazed_Corridor

                                        ' With Tile_Level1 = 200, Top 196.9 passes and 197 fails.
                                        ' The same test is repeated for each glazed type down to
                                        ' the Case Else.
                                        If cTile(index).Top < Tile_Level1 - 3 Then
                                            Return (True)
                                        Else
                                            Return (False)
                                        End If

                                    Case TLEPAD.TileTypes.Double_Glazed_Corridor

                                        If cTile(index).Top < Tile_Level1 - 3 Then
                                            Return (True)
                                        Else
                                            Return (False)
                                        End If

                                    Case TLEPAD.TileTypes.Architectural_Glazed

                                        If cTile(index).Top < Tile_Level1 - 3 Then
                                            Return (True)
                                        Else
                                            Return (False)
                                        End If

                                    Case TLEPAD.TileTypes.Architectural_Glazed_Corridor

                                        If cTile(index).Top < Tile_Level1 - 3 Then
                                            Return (True)
                                        Else
                                            Return (False)
                                        End If

                                    Case TLEPAD.TileTypes.Double_Architectural_Glazed

                                        If cTile(index).Top < Tile_Level1 - 3 Then
                                            Return (True)
                                        Else
                                            Return (False)
                                        End If

                                    Case TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor

                                        If cTile(index).Top < Tile_Level1 - 3 Then
                                            Return (True)
                                        Else
                                            Return (False)
                                        End If
                                    Case Else

                                        ' Non-glazed TH_30 tiles on Standard PH_66 have only a
                                        ' lower bound: Top at or past Tile_Level2 - 3. For
                                        ' example, with Tile_Level2 = 120, Top 117 passes.
                                        If cTile(index).Top >= Tile_Level2 - 3 Then
                                            Return (True)
                                        Else
                                            Return (False)
                                        End If


                                End Select


                            ElseIf cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_36 Then

                                ' On Standard PH_36 every glazed TH_30 tile is refused without
                                ' checking Top.
                                Select Case cTile(index).Type

                                    Case TLEPAD.TileTypes.Glazed, TLEPAD.TileTypes.Double_Glazed, TLEPAD.TileTypes.Glazed_Corridor

                                        Return (False)

                                    Case TLEPAD.TileTypes.Double_Glazed_Corridor

                                        Return (False)


                                    Case TLEPAD.TileTypes.Architectural_Glazed

                                        Return (False)


                                    Case TLEPAD.TileTypes.Architectural_Glazed_Corridor

                                        Return (False)


                                    Case TLEPAD.TileTypes.Double_Architectural_Glazed

                                        Return (False)


                                    Case TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor

                                        Return (False)

                                    Case Else

                                        ' Non-glazed tiles at PH_36 need Top at or past 3 before
                                        ' Tile_Level1, which keeps them close to the first level.
                                        If cTile(index).Top >= Tile_Level1 - 3 Then
                                            Return (True)
                                        Else
                                            Return (False)
                                        End If


                                End Select


                            ElseIf cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_42 Or cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_51 Then

                                ' PH_42 and PH_51 share the PH_36 rule: glazed is refused, and
                                ' other types need Top at or past Tile_Level1 - 3.
                                Select Case cTile(index).Type

                                    Case TLEPAD.TileTypes.Glazed, TLEPAD.TileTypes.Double_Glazed, TLEPAD.TileTypes.Glazed_Corridor

                                        Return (False)

                                    Case TLEPAD.TileTypes.Double_Glazed_Corridor

                                        Return (False)


                                    Case TLEPAD.TileTypes.Architectural_Glazed

                                        Return (False)


                                    Case TLEPAD.TileTypes.Architectural_Glazed_Corridor

                                        Return (False)


                                    Case TLEPAD.TileTypes.Double_Architectural_Glazed

                                        Return (False)


                                    Case TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor

                                        Return (False)

                                    Case Else

                                        If cTile(index).Top >= Tile_Level1 - 3 Then
                                            Return (True)
                                        Else
                                            Return (False)
                                        End If

                                End Select

                            End If


                        ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Semi_Segmented Then

                            ' The same eight glazed and double-glazed types, corridor variants
                            ' included, are listed here in one Or test rather than as Case arms.
                            ' They are never allowed as unstacked TH_30 tiles on a Semi_Segmented
                            ' panel.
                            If cTile(index).Type = TLEPAD.TileTypes.Double_Architectural_Glazed Or cTile(index).Type = TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor Or cTile(index).Type = TLEPAD.TileTypes.Glazed_Corridor Or cTile(index).Type = TLEPAD.TileTypes.Double_Glazed_Corridor Or cTile(index).Type = TLEPAD.TileTypes.Glazed Or cTile(index).Type = TLEPAD.TileTypes.Double_Glazed Or cTile(index).Type = TLEPAD.TileTypes.Architectural_Glazed Or cTile(index).Type = TLEPAD.TileTypes.Architectural_Glazed_Corridor Then
                                Return (False)
                            Else

                                ' Non-glazed tiles pass in two separate bands. One is Top at or
                                ' past Tile_Level1. The other runs from Tile_Level3 up to 22.5
                                ' short of Tile_Level2. With Tile_Level1 = 200, Tile_Level2 = 120
                                ' and Tile_Level3 = 60, Top 200 and 97 pass, while 97.5 and 130
                                ' fail.
                                If cTile(index).Top >= Tile_Level1 Then
                                    Return (True)
                                ElseIf cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level2 - 22.5 Then
                                    Return (True)
                                Else
                                    Return (False)
                                End If
                            End If
                        ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Segmented Then

                            ' On a Segmented panel glazed TH_30 tiles are always refused. Other
                            ' types get a lower bound chosen by panel height.
                            Select Case cTile(index).Type
                                Case TLEPAD.TileTypes.Glazed, TLEPAD.TileTypes.Double_Glazed, TLEPAD.TileTypes.Glazed_Corridor
                                    Return (False)
                                Case TLEPAD.TileTypes.Double_Glazed_Corridor
                                    Return (False)
                                Case TLEPAD.TileTypes.Architectural_Glazed
                                    Return (False)
                                Case TLEPAD.TileTypes.Architectural_Glazed_Corridor
                                    Return (False)
                                Case TLEPAD.TileTypes.Double_Architectural_Glazed
                                    Return (False)
                                Case TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor
                                    Return (False)
                                Case Else

                                    ' A pHeight not listed in this Select falls through without a
                                    ' Return, and the function yields False.
                                    Select Case cPanel(0).pHeight

                                        ' A Segmented PH_30 panel takes no unstacked TH_30 tile of
                                        ' any type.
                                        Case cTLEPanel.PanelHeights.PH_30
                                            Return (False)
                                        Case cTLEPanel.PanelHeights.PH_36

                                            ' PH_36 and PH_42 use the same lower bound,
                                            ' Tile_Level2, with no upper limit.
                                            If cTile(index).Top >= Tile_Level2 Then
                                                Return (True)
                                            Else
                                                Return (False)
                                            End If

                                        Case cTLEPanel.PanelHeights.PH_42

                                            If cTile(index).Top >= Tile_Level2 Then
                                                Return (True)
                                            Else
                                                Return (False)
                                            End If

                                        Case cTLEPanel.PanelHeights.PH_51

                                            ' At PH_51 the lower bound drops to Tile_Level3, so a
                                            ' larger span of Top values is accepted than at PH_42.
                                            If cTile(index).Top >= Tile_Level3 Then
                                                Return (True)
                                            Else
                                                Return (False)
                                            End If

                                        Case cTLEPanel.PanelHeights.PH_66

                                            ' At PH_66 the lower bound is Tile_Level4, the widest
                                            ' range in this block.
                                            If cTile(index).Top >= Tile_Level4 Then
                                                Return (True)
                                            Else
                                                Return (False)
                                            End If

                                    End Select

                            End Select

                        ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.SegmentedRail Then

                            ' On SegmentedRail the PowerComm types are matched first, so they get
                            ' only the lower band and never reach the two-band test in Case Else.
                            ' Glazed types are refused.
                            Select Case cTile(index).Type
                                Case TLEPAD.TileTypes.Acoustic_PowerComm, TLEPAD.TileTypes.Fabric_PowerComm, TLEPAD.TileTypes.International_PowerComm, TLEPAD.TileTypes.Metal_PowerComm

                                    ' The PowerComm band runs from Tile_Level4 (inclusive) up to 3
                                    ' short of Tile_Level3. With Tile_Level4 = 20 and Tile_Level3
                                    ' = 60, Top 20 and 56.9 pass, while 57 fails.
                                    If cTile(index).Top >= Tile_Level4 And cTile(index).Top < Tile_Level3 - 3 Then
                                        Return (True)
                                    Else
                                        Return (False)
                                    End If

                                Case TLEPAD.TileTypes.Glazed, TLEPAD.TileTypes.Double_Glazed, TLEPAD.TileTypes.Glazed_Corridor
                                    Return (False)
                                Case TLEPAD.TileTypes.Double_Glazed_Corridor
                                    Return (False)
                                Case TLEPAD.TileTypes.Architectural_Glazed
                                    Return (False)
                                Case TLEPAD.TileTypes.Architectural_Glazed_Corridor
                                    Return (False)
                                Case TLEPAD.TileTypes.Double_Architectural_Glazed
                                    Return (False)
                                Case TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor
                                    Return (False)
                                Case Else

                                    ' Other types pass in either of two bands. The upper band
                                    ' needs Top strictly past Tile_Level2 and below Tile_Level1 -
                                    ' 3, so a Top exactly at Tile_Level2 does not count. Failing
                                    ' that, the tile is tried against the same lower band the
                                    ' PowerComm types use.
                                    If cTile(index).Top > Tile_Level2 And cTile(index).Top < Tile_Level1 - 3 Then
                                        Return (True)
                                    Else
                                        If cTile(index).Top >= Tile_Level4 And cTile(index).Top < Tile_Level3 - 3 Then
                                            Return (True)
                                        Else
                                            Return (False)
                                        End If
                                    End If

                            End Select

                        End If


                    End If

                Case TLEPAD.TileHeights.TH_36

                    ' TH_36 sends only the index; StackOnLevel is not passed, so any stacking is
                    ' left to the callee to read.
                    Return (Check36HeightTilePlacement(index))

                Case TLEPAD.TileHeights.TH_45

                    ' TH_45 is handled like TH_36, with only the index passed.
                    Return (Check45HeightTilePlacement(index))

            End Select

        Else

            ' Reached only for the baseboard and floor-flush types excluded above, which are
            ' always refused on this panel without a message.
            Return (False)
        End If


    End Function


#End Region
#End Region

End Class
