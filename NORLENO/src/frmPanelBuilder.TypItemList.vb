Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds the "Above Element" filler rows for tile cTile(index). The choice depends on its
    ''' TileHeight and, for some heights, on LevelCount, the type of cPanel(0), the tile's Level or
    ''' its StackOnLevel. Each filler sits one to three vertical positions below the tile and reuses
    ''' the tile's index and PanelLocation. LoadElementTypes passes its level loop index as
    ''' LevelCount. Tile heights not tested here add nothing.
    ''' </summary>
    Private Sub LoadPlaceHoldItem(ByVal index As Integer, ByVal LevelCount As Integer)
        With cTile(index)
            If .TileHeight = TLEPAD.TileHeights.TH_36 Then
                '/////////////////////////////////////////////
                If LevelCount = 3 Then
                    If cPanel(0).Type = cTLEPanel.PanelTypes.SegmentedRail Then
                        ' Example: a TH_36 tile at level 3 of a SegmentedRail panel gets "24" at
                        ' VeritcalPosition - 2 and "6" at VeritcalPosition - 1. Other panel types
                        ' get "15" and "15" at the same positions.
                        typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 2, .PanelLocation, "24", True)
                        typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "6", True)
                    Else
                        typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 2, .PanelLocation, "15", True)
                        typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "15", True)
                    End If
                ElseIf LevelCount = 4 Then
                    ' At level 4 every panel type gets this same pair; any other level than 3 or 4
                    ' gets a single "30" filler directly below.
                    typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 2, .PanelLocation, "6", True)
                    typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "15", True)
                Else
                    typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "30", True)
                End If
                '/////////////////////////////////////////////
            ElseIf .TileHeight = TLEPAD.TileHeights.TH_35 Then
                '/////////////////////////////////////////////
                If LevelCount = 2 Then
                    If cPanel(0).Type = cTLEPanel.PanelTypes.SegmentedRail Then
                        ' TH_35 at level 2 always gets "5" two positions down; only the filler
                        ' directly below differs by panel type, "24" or "15".
                        typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 2, .PanelLocation, "5", True)
                        typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "24", True)
                    Else
                        typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 2, .PanelLocation, "5", True)
                        typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "15", True)
                    End If
                Else
                    typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "5", True)
                End If
                '/////////////////////////////////////////////
            ElseIf .TileHeight = TLEPAD.TileHeights.TH_45 Then
                '/////////////////////////////////////////////
                If LevelCount = 3 Then
                    If cPanel(0).Type = cTLEPanel.PanelTypes.SegmentedRail Then
                        typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 2, .PanelLocation, "24", True)
                        typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "6", True)
                    Else
                        typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 2, .PanelLocation, "15", True)
                        typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "15", True)
                    End If
                Else
                    typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "30", True)
                End If
                '/////////////////////////////////////////////
            ElseIf .TileHeight = TLEPAD.TileHeights.TH_41 Then
                '/////////////////////////////////////////////
                If LevelCount = 3 Then
                    If cPanel(0).Type = cTLEPanel.PanelTypes.SegmentedRail Then
                        ' TH_41 at level 3 needs three fillers, filling positions 3, 2 and 1 below
                        ' the tile.
                        typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 3, .PanelLocation, "5", True)
                        typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 2, .PanelLocation, "24", True)
                        typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "6", True)
                    Else
                        typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 3, .PanelLocation, "5", True)
                        typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 2, .PanelLocation, "15", True)
                        typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "15", True)
                    End If
                ElseIf LevelCount = 2 Then
                    ' At level 2 there are two fillers; levels other than 2 or 3 get none for this
                    ' height.
                    typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 2, .PanelLocation, "5", True)
                    typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "30", True)
                End If
                '/////////////////////////////////////////////
            ElseIf .TileHeight = TLEPAD.TileHeights.TH_20 Then
                typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "5", True)
                '/////////////////////////////////////////////
            ElseIf .TileHeight = TLEPAD.TileHeights.TH_30 Then
                ' TH_30 only gets a filler when the tile is not stacked, meaning StackOnLevel is
                ' zero or negative.
                If .StackOnLevel <= 0 Then
                    If cPanel(0).Type = cTLEPanel.PanelTypes.Segmented Then
                        typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "15", True)
                    ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.SegmentedRail Then
                        ' SegmentedRail uses "15" at level 4 and "24" elsewhere. Segmented always
                        ' uses "15", and any other panel type only gets one at Level 3.
                        If .Level = 4 Then
                            typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "15", True)
                        Else
                            typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "24", True)
                        End If
                    ElseIf .Level = 3 Then
                        typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "15", True)
                    End If
                End If
                '/////////////////////////////////////////////
            ElseIf .TileHeight = TLEPAD.TileHeights.TH_12 Then
                ' Unlike TH_30, a negative StackOnLevel here adds nothing; it must be exactly 0.
                If .StackOnLevel = 0 Then
                    typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "6", True)
                End If
                '/////////////////////////////////////////////
            ElseIf .TileHeight = TLEPAD.TileHeights.TH_21 Then
                ' TH_21 only gets a filler on SegmentedRail at level 3 ("6") or on Segmented at
                ' level 2 ("15"); every other combination adds none.
                If cPanel(0).Type = cTLEPanel.PanelTypes.SegmentedRail Then
                    If .Level = 3 Then
                        typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "6", True)
                    End If
                ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Segmented Then
                    If .Level = 2 Then
                        typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "15", True)
                    End If
                End If
                '/////////////////////////////////////////////
            ElseIf .TileHeight = TLEPAD.TileHeights.TH_24 Then
                ' Only unstacked TH_24 tiles above level 1 get a "15" filler.
                If .StackOnLevel = 0 Then
                    If .Level > 1 Then
                        typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "15", True)
                    End If
                End If
                '/////////////////////////////////////////////
            ElseIf .TileHeight = TLEPAD.TileHeights.TH_29 Then
                If .Level = 1 Then
                    typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "5", True)
                ElseIf .Level = 2 Then
                    ' At level 2 the filler directly below is added before the one two positions
                    ' down, the reverse of the order the other heights use.
                    typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "15", True)
                    typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 2, .PanelLocation, "5", True)
                End If
                '/////////////////////////////////////////////
            End If
        End With
    End Sub
    ''' <summary>
    ''' Builds the item list for the current panel. It counts the levels of cPanel(0), then walks
    ''' each level on the inside and outside face. Each level gets a tile row with its fillers, a
    ''' glazed-back blank or a framing gap row, and visible add-on panels are listed last. The
    ''' per-level arrays and Outsidepanel must be filled for every level before this runs.
    ''' </summary>
    Private Sub LoadElementTypes()
        Dim ElementCount As Integer
        With cPanel(0)
            Select Case .Type
                Case cTLEPanel.PanelTypes.Standard
                    ' Standard panels with pHeight up to and including 91 count as one element;
                    ' taller ones count as two.
                    If .pHeight <= 91 Then
                        ElementCount = 1
                    Else
                        ElementCount = 2
                    End If
                Case cTLEPanel.PanelTypes.Semi_Segmented
                    ElementCount = 3
                Case cTLEPanel.PanelTypes.Segmented
                    ' A height not named in these blocks, or a panel type not named at all, leaves
                    ' ElementCount at 0, so only level 0 and the add-on levels are walked.
                    ' SegmentedRail has no PH_30 case.
                    Select Case .pHeight
                        Case cTLEPanel.PanelHeights.PH_36, cTLEPanel.PanelHeights.PH_30
                            ElementCount = 2
                        Case cTLEPanel.PanelHeights.PH_42, cTLEPanel.PanelHeights.PH_51
                            ElementCount = 3
                        Case cTLEPanel.PanelHeights.PH_66
                            ElementCount = 4
                    End Select
                Case cTLEPanel.PanelTypes.SegmentedRail
                    Select Case .pHeight
                        Case cTLEPanel.PanelHeights.PH_36
                            ElementCount = 2
                        Case cTLEPanel.PanelHeights.PH_42, cTLEPanel.PanelHeights.PH_51
                            ElementCount = 3
                        Case cTLEPanel.PanelHeights.PH_66
                            ElementCount = 4
                    End Select
            End Select

            For i As Integer = 1 To 3
                If Outsidepanel(i).Visible = True Then ElementCount += 1
            Next

            ' The bound is inclusive, so ElementCount + 1 levels are visited. Example: Segmented
            ' PH_42 gives 3, one visible add-on makes 4, and i runs 0 to 4. Every per-level array
            ' must hold at least that many entries.
            For i As Integer = 0 To ElementCount
                ' The With resolves cTile(intTileInside(i)) even when the level is hidden, so the
                ' stored index must still be a valid cTile index.
                With cTile(intTileInside(i))
                    If TileOn_InsideLevel(i) = True Then
                        If boolFoundInside(i) Then
                            ' A found tile that is neither placed nor imported adds no row and no
                            ' fillers.
                            If .Placed = True Or .Imported = True Then
                                ' Any of the eight glazed-back variants gets a blank row instead;
                                ' every other tile type gets its fillers and then its own row.
                                If Not .Type = TLEPAD.TileTypes.Glazed_Back And Not .Type = TLEPAD.TileTypes.Glazed_Corridor_Back _
                                        And Not .Type = TLEPAD.TileTypes.Double_Glazed_Back And Not .Type = TLEPAD.TileTypes.Double_Glaze_Corridor_Back _
                                        And Not .Type = TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor_Back And Not .Type = TLEPAD.TileTypes.Double_Architectural_Glazed_Back _
                                        And Not .Type = TLEPAD.TileTypes.Architectural_Glazed_Corridor_Back And Not .Type = TLEPAD.TileTypes.Architectural_Glazed_Back Then

                                    ' Fillers are added before the tile, so their rows come first.
                                    ' The level index i goes in as LevelCount.
                                    LoadPlaceHoldItem(intTileInside(i), i)
                                    ' Every occurrence of the tile's Specials.sWidth text is
                                    ' removed from the part number. The height comes from
                                    ' ItemHeight for this level, tile height and stack level. This
                                    ' call passes False where the filler, blank and gap rows pass
                                    ' True.
                                    typeItem.LoadItemType(intTileInside(i), Replace(.PartNumber, cTile(intTileInside(i)).Specials.sWidth, ""), ConvertTileType_TT_STR(.Type), .VeritcalPosition, .PanelLocation, ItemHeight(i, .TileHeight, .StackOnLevel), False, False, .Specials.special)
                                Else
                                    ' Glazed-back tiles get a "< >" row with no fillers, and
                                    ' ItemHeight gets stack level 0 whatever the tile's
                                    ' StackOnLevel is.
                                    typeItem.LoadItemType(intTileInside(i), "< >", "None", .VeritcalPosition, .PanelLocation, ItemHeight(i, .TileHeight, 0), True)
                                End If 'not glazed back
                            End If 'if placed or imported
                        End If 'first tile 
                    Else
                        'Tile is hidden, this means it is one of two things
                        'the top of the panel 
                        'in a gap of the panel Horizontal or Vertical
                        If i = 0 Then 'top of panel
                            ' A hidden top level only adds a gap row under frame styles X and Y;
                            ' with other styles it adds nothing. Inside-face gap rows use panel
                            ' location 1.
                            If cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.X Or cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.Y Then
                                typeItem.LoadItemType(intTileInside(i), "~", "None", 0, 1, ConvertTileHeight_TH_STR(TheLevelHeight(i)), True)
                            End If
                        Else
                            ' X and Y put the gap at vertical position i, and other styles put it
                            ' one lower at i - 1. Example: level 2 goes to position 2 under X and
                            ' to position 1 otherwise. The height text comes from
                            ' TheLevelHeight(i).
                            Select Case cPanel(0).panelFrameStyle
                                Case cTLEPanel.PanelFrameStyles.X, cTLEPanel.PanelFrameStyles.Y
                                    typeItem.LoadItemType(intTileInside(i), "~", "None", i, 1, ConvertTileHeight_TH_STR(TheLevelHeight(i)), True)
                                Case Else
                                    typeItem.LoadItemType(intTileInside(i), "~", "None", i - 1, 1, ConvertTileHeight_TH_STR(TheLevelHeight(i)), True)
                            End Select
                        End If
                    End If
                End With
                ' The outside face follows the inside rules with panel location 0, but has no
                ' glazed-back test. Glazed-back tiles on this face are listed as ordinary tiles
                ' with fillers.
                With cTile(intTileOutside(i))
                    If TileOn_OutsideLevel(i) = True Then
                        If boolFoundOutside(i) Then
                            If .Placed = True Or .Imported = True Then
                                LoadPlaceHoldItem(intTileOutside(i), i)
                                typeItem.LoadItemType(intTileOutside(i), Replace(.PartNumber, cTile(intTileOutside(i)).Specials.sWidth, ""), ConvertTileType_TT_STR(.Type), .VeritcalPosition, .PanelLocation, ItemHeight(i, .TileHeight, .StackOnLevel), False, False, .Specials.special)
                            End If
                        End If
                    Else
                        'this tile is hidden, so it must be a framing thing
                        'Here we arlready know which Frame style we have. So do a little 
                        If i = 0 Then
                            ' The same top-level rule as the inside face, placed at panel location
                            ' 0.
                            If cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.X Or cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.Y Then
                                typeItem.LoadItemType(intTileOutside(i), "~", "None", 0, 0, ConvertTileHeight_TH_STR(TheLevelHeight(i)), True)
                            End If
                        Else
                            Select Case cPanel(0).panelFrameStyle
                                Case cTLEPanel.PanelFrameStyles.X, cTLEPanel.PanelFrameStyles.Y
                                    typeItem.LoadItemType(intTileOutside(i), "~", "None", i, 0, ConvertTileHeight_TH_STR(TheLevelHeight(i)), True)
                                Case Else
                                    typeItem.LoadItemType(intTileOutside(i), "~", "None", i - 1, 0, ConvertTileHeight_TH_STR(TheLevelHeight(i)), True)
                            End Select
                        End If
                    End If
                End With
            Next
        End With
        Dim StartCount As Integer
        ' Add-on listing starts at slot 1 when cPanel(0) has a type and at slot 2 when it is
        ' PT_None. Slots up to 3 are listed here, matching the slots counted toward
        ' ElementCount.
        If cPanel(0).Type <> cTLEPanel.PanelTypes.PT_None Then
            StartCount = 1
        Else
            StartCount = 2
        End If
        For i As Integer = StartCount To 3
            If Outsidepanel(i).Visible Then
                ' The add-on row passes the panel index i rather than a tile index, uses panel
                ' location 2 and sits at FindAddOnTopLevel(i). The last two characters of the part
                ' number are dropped, so each visible add-on's part number must be at least two
                ' characters long.
                typeItem.LoadItemType(i, cPanel(i).PartNumber.Substring(0, cPanel(i).PartNumber.Length - 2), "Panel Add-On", FindAddOnTopLevel(i), 2, cPanel(i).pHeightSTR, False, True, cPanel(i).Special.special)
            End If
        Next
    End Sub
End Class
