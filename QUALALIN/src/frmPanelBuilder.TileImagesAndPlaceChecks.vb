Option Strict On
Imports mDeclare
Imports mTileInfo
Imports mPanelInfo
Imports mTrimInfo
Imports mFeetInfo
Imports mPriceInfo

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    '//////*** Arrays of the SolidD structure to declare each Type, Width, Length depends on cTile Type ***////// 
    '//////***Line (Left View) Tiles images *** ///////

#Region "Assign Images"
    ''' <summary>
    ''' Sets a placed tile's Picture from its type and then its height; for example a TackablePowerL
    ''' tile of height TH_13 gets FabricPower13. A type or height missing from the cases leaves the
    ''' current Picture as it is, and unplaced tiles are never touched.
    ''' </summary>
    Private Sub AssignTileImage(ByVal Index As Integer)

        If cTile(Index).Placed Then
            If boolViewImgOnTile Then
                Select Case cTile(Index).Type
                    ' One image serves every height of this type, as for SolidD, MetalL and the
                    ' base feed types.
                    Case TDIPAD.TileTypes.TackableL
                        cTile(Index).Picture = My.Resources.Tackable37
                    Case TDIPAD.TileTypes.FabricBaseFeedL
                        cTile(Index).Picture = My.Resources.FabricBaseFeed6
                    Case TDIPAD.TileTypes.TackablePowerL
                        ' Only heights 7, 13, 22, 28 and 37 have power images; any other height
                        ' keeps the previous picture.
                        Select Case cTile(Index).TileHeight
                            Case TDIPAD.TileHeights.TH_7
                                cTile(Index).Picture = My.Resources.FabricPower7
                            Case TDIPAD.TileHeights.TH_13
                                cTile(Index).Picture = My.Resources.FabricPower13
                            Case TDIPAD.TileHeights.TH_22
                                cTile(Index).Picture = My.Resources.FabricPower22
                            Case TDIPAD.TileHeights.TH_28
                                cTile(Index).Picture = My.Resources.FabricPower28
                            Case TDIPAD.TileHeights.TH_37
                                cTile(Index).Picture = My.Resources.FabricPower37
                        End Select
                    Case TDIPAD.TileTypes.TackablePowerIntL
                        Select Case cTile(Index).TileHeight
                            Case TDIPAD.TileHeights.TH_7
                                cTile(Index).Picture = My.Resources.FabricPower7Intl
                            Case TDIPAD.TileHeights.TH_13
                                cTile(Index).Picture = My.Resources.FabricPower13Intl
                            Case TDIPAD.TileHeights.TH_22
                                cTile(Index).Picture = My.Resources.FabricPower22Intl
                            Case TDIPAD.TileHeights.TH_28
                                cTile(Index).Picture = My.Resources.FabricPower28Intl
                            Case TDIPAD.TileHeights.TH_37
                                cTile(Index).Picture = My.Resources.FabricPower37Intl
                        End Select
                    Case TDIPAD.TileTypes.TackableD
                        ' Frame images exist for heights 9, 13, 15, 22, 24, 30 and 37.
                        Select Case cTile(Index).TileHeight
                            Case TDIPAD.TileHeights.TH_9
                                cTile(Index).Picture = My.Resources.TackableFrame9
                            Case TDIPAD.TileHeights.TH_13
                                cTile(Index).Picture = My.Resources.TackableFrame13
                            Case TDIPAD.TileHeights.TH_15
                                cTile(Index).Picture = My.Resources.TackableFrame15
                            Case TDIPAD.TileHeights.TH_22
                                cTile(Index).Picture = My.Resources.TackableFrame22
                            Case TDIPAD.TileHeights.TH_24
                                cTile(Index).Picture = My.Resources.TackableFrame24
                            Case TDIPAD.TileHeights.TH_30
                                cTile(Index).Picture = My.Resources.TackableFrame30
                            Case TDIPAD.TileHeights.TH_37
                                cTile(Index).Picture = My.Resources.TackableFrame37
                        End Select
                    Case TDIPAD.TileTypes.SolidD
                        cTile(Index).Picture = My.Resources.Wood

                    Case TDIPAD.TileTypes.SolidPowerD
                        Select Case cTile(Index).TileHeight
                            Case TDIPAD.TileHeights.TH_7
                                cTile(Index).Picture = My.Resources.SolidPower7
                            Case TDIPAD.TileHeights.TH_13
                                cTile(Index).Picture = My.Resources.SolidPower13
                            Case TDIPAD.TileHeights.TH_22
                                cTile(Index).Picture = My.Resources.SolidPower22
                            Case TDIPAD.TileHeights.TH_28
                                cTile(Index).Picture = My.Resources.SolidPower28
                            Case TDIPAD.TileHeights.TH_37
                                cTile(Index).Picture = My.Resources.SolidPower37
                        End Select
                    ' Both full heights share one image; any other height leaves the picture
                    ' unchanged, whereas SolidD takes Wood at every height.
                    Case TDIPAD.TileTypes.FullHeightSolidD
                        Select Case cTile(Index).TileHeight
                            Case TDIPAD.TileHeights.TH_35
                                cTile(Index).Picture = My.Resources.Wood
                            Case TDIPAD.TileHeights.TH_41
                                cTile(Index).Picture = My.Resources.Wood
                        End Select
                    Case TDIPAD.TileTypes.SolidPowerIntD
                        Select Case cTile(Index).TileHeight
                            Case TDIPAD.TileHeights.TH_7
                                cTile(Index).Picture = My.Resources.SolidPowerInt7
                            Case TDIPAD.TileHeights.TH_13
                                cTile(Index).Picture = My.Resources.SolidPowerInt13
                            Case TDIPAD.TileHeights.TH_22
                                cTile(Index).Picture = My.Resources.SolidPowerInt22
                            Case TDIPAD.TileHeights.TH_28
                                cTile(Index).Picture = My.Resources.SolidPowerInt28
                            Case TDIPAD.TileHeights.TH_37
                                cTile(Index).Picture = My.Resources.SolidPowerInt37
                        End Select

                    Case TDIPAD.TileTypes.MetalL
                        cTile(Index).Picture = My.Resources.Metal
                    Case TDIPAD.TileTypes.MetalBaseFeedL
                        cTile(Index).Picture = My.Resources.MetalBaseFeed6
                    Case TDIPAD.TileTypes.MetalPowerL
                        Select Case cTile(Index).TileHeight
                            Case TDIPAD.TileHeights.TH_7
                                cTile(Index).Picture = My.Resources.MetalPower7
                            Case TDIPAD.TileHeights.TH_13
                                cTile(Index).Picture = My.Resources.MetalPower13
                            Case TDIPAD.TileHeights.TH_22
                                cTile(Index).Picture = My.Resources.MetalPower22
                            Case TDIPAD.TileHeights.TH_28
                                cTile(Index).Picture = My.Resources.MetalPower28
                            Case TDIPAD.TileHeights.TH_37
                                cTile(Index).Picture = My.Resources.MetalPower37
                        End Select
                    Case TDIPAD.TileTypes.MetalPowerIntL
                        Select Case cTile(Index).TileHeight
                            Case TDIPAD.TileHeights.TH_7
                                cTile(Index).Picture = My.Resources.MetalPowerInt7
                            Case TDIPAD.TileHeights.TH_13
                                cTile(Index).Picture = My.Resources.MetalPowerInt13
                            Case TDIPAD.TileHeights.TH_22
                                cTile(Index).Picture = My.Resources.MetalPowerInt22
                            Case TDIPAD.TileHeights.TH_28
                                cTile(Index).Picture = My.Resources.MetalPowerInt28
                            Case TDIPAD.TileHeights.TH_37
                                cTile(Index).Picture = My.Resources.MetalPowerInt37
                        End Select
                    Case TDIPAD.TileTypes.Special
                        ' Every listed height maps to the same image; TH_15 and TH_30 are not
                        ' listed, so those tiles keep their previous picture.
                        Select Case cTile(Index).TileHeight
                            Case TDIPAD.TileHeights.TH_9
                                cTile(Index).Picture = My.Resources.Specia37
                            Case TDIPAD.TileHeights.TH_13
                                cTile(Index).Picture = My.Resources.Specia37
                            Case TDIPAD.TileHeights.TH_22
                                cTile(Index).Picture = My.Resources.Specia37
                            Case TDIPAD.TileHeights.TH_24
                                cTile(Index).Picture = My.Resources.Specia37
                            Case TDIPAD.TileHeights.TH_37
                                cTile(Index).Picture = My.Resources.Specia37
                        End Select

                    ' The D, L and SingleGlazed_BK types share one branch, so a window and its
                    ' backing show the same image for a given height.
                    Case TDIPAD.TileTypes.WindowSingleD, TDIPAD.TileTypes.WindowSingleL, TDIPAD.TileTypes.SingleGlazed_BK
                        Select Case cTile(Index).TileHeight
                            Case TDIPAD.TileHeights.TH_9
                                cTile(Index).Picture = My.Resources.Glazed9
                            Case TDIPAD.TileHeights.TH_13
                                cTile(Index).Picture = My.Resources.Glazed13
                            Case TDIPAD.TileHeights.TH_15
                                cTile(Index).Picture = My.Resources.Glazed15
                            Case TDIPAD.TileHeights.TH_22
                                cTile(Index).Picture = My.Resources.Glazed22
                            Case TDIPAD.TileHeights.TH_24
                                cTile(Index).Picture = My.Resources.Glazed24
                            Case TDIPAD.TileHeights.TH_37
                                cTile(Index).Picture = My.Resources.Glazed37
                        End Select
                    ' Double glazed tiles follow the same pattern as single glazed ones, drawing
                    ' on the GlazedDbl image set.
                    Case TDIPAD.TileTypes.WindowDoubleD, TDIPAD.TileTypes.WindowDoubleL, TDIPAD.TileTypes.DoubleGlazed_BK
                        Select Case cTile(Index).TileHeight
                            Case TDIPAD.TileHeights.TH_9
                                cTile(Index).Picture = My.Resources.GlazedDbl9
                            Case TDIPAD.TileHeights.TH_13
                                cTile(Index).Picture = My.Resources.GlazedDbl13
                            Case TDIPAD.TileHeights.TH_15
                                cTile(Index).Picture = My.Resources.GlazedDbl15
                            Case TDIPAD.TileHeights.TH_22
                                cTile(Index).Picture = My.Resources.GlazedDbl22
                            Case TDIPAD.TileHeights.TH_24
                                cTile(Index).Picture = My.Resources.GlazedDbl24
                            Case TDIPAD.TileHeights.TH_37
                                cTile(Index).Picture = My.Resources.GlazedDbl37
                        End Select

                    ' The D whiteboard uses framed images and the L whiteboard plain ones, each
                    ' only for heights 22, 24, 30 and 37.
                    Case TDIPAD.TileTypes.WhiteboardD
                        Select Case cTile(Index).TileHeight
                            Case TDIPAD.TileHeights.TH_22
                                cTile(Index).Picture = My.Resources.WhiteBoardFrame22
                            Case TDIPAD.TileHeights.TH_24
                                cTile(Index).Picture = My.Resources.WhiteBoardFrame24
                            Case TDIPAD.TileHeights.TH_30
                                cTile(Index).Picture = My.Resources.WhiteBoardFrame30
                            Case TDIPAD.TileHeights.TH_37
                                cTile(Index).Picture = My.Resources.WhiteBoardFrame37
                        End Select
                    Case TDIPAD.TileTypes.WhiteboardL
                        Select Case cTile(Index).TileHeight
                            Case TDIPAD.TileHeights.TH_22
                                cTile(Index).Picture = My.Resources.WhiteBoard22
                            Case TDIPAD.TileHeights.TH_24
                                cTile(Index).Picture = My.Resources.WhiteBoard24
                            Case TDIPAD.TileHeights.TH_30
                                cTile(Index).Picture = My.Resources.WhiteBoard30
                            Case TDIPAD.TileHeights.TH_37
                                cTile(Index).Picture = My.Resources.WhiteBoard37
                        End Select
                    ' D and L accessories share images, and only for heights 6, 13 and 15.
                    Case TDIPAD.TileTypes.AccessoryD, TDIPAD.TileTypes.AccessoryL
                        Select Case cTile(Index).TileHeight
                            Case TDIPAD.TileHeights.TH_6
                                cTile(Index).Picture = My.Resources.Accessory6
                            Case TDIPAD.TileHeights.TH_13
                                cTile(Index).Picture = My.Resources.Accessory13
                            Case TDIPAD.TileHeights.TH_15
                                cTile(Index).Picture = My.Resources.Accessory15
                        End Select

                End Select
            Else
                ' Hiding images wipes the picture, so turning them back on needs another pass
                ' through this method, for example through AssignAllTileImage.
                cTile(Index).Picture = Nothing
            End If
        End If
        
    End Sub

    ''' <summary>
    ''' Refreshes the tile slots 0 to 11 in turn, so cTile must hold at least twelve entries.
    ''' </summary>
    Private Sub AssignAllTileImage()
        Dim I As Integer

        For I = 0 To 11
            AssignTileImage(I)
        Next I

    End Sub

#End Region

#Region "Assign PartNumber"
    ''' <summary>
    ''' The label shows the panel's part number or, when part numbers are off, the name of its Type
    ''' value.
    ''' </summary>
    Private Sub AssignPanelPartnumber(ByVal I As Integer)

        If boolViewPartNumber Then
            lblPanelPartnumber(I).Text = cPanel(I).PartNumber
        Else
            lblPanelPartnumber(I).Text = cPanel(I).Type.ToString
        End If
        
        ' The top trim label is refreshed on every panel call, so AssignAllPartNumber updates it
        ' twice, once for each panel.
        AssignToptrimPartnumber()

    End Sub

    Private Sub AssignToptrimPartnumber()
        ' A special top trim overrides the standard part number and is coloured red; both branches
        ' set the colour, so switching back restores black.
        If cPanel(0).SpecialTopTrim.special Then
            lblToptrim.Text = cPanel(0).SpecialTopTrim.sPartnumber
            lblToptrim.ForeColor = Drawing.Color.Red

        Else
            lblToptrim.Text = cPanel(0).TopTrimPartnumber
            lblToptrim.ForeColor = Drawing.Color.Black

        End If
    End Sub

    ''' <summary>
    ''' Tiles 0 to 11 are labelled first, then panels 0 and 1, which need at least two entries in
    ''' cPanel and lblPanelPartnumber.
    ''' </summary>
    Private Sub AssignAllPartNumber()
        Dim I As Integer

        For I = 0 To 11
            AssignTilePartnumber(I)
        Next I

        For I = 0 To 1
            AssignPanelPartnumber(I)
        Next I

    End Sub
#End Region


#Region " Check if Can Place tile"

    ''' <summary>
    ''' Marks a tile as not placeable and resets it to Panel2sides at level 0, so a rejected tile
    ''' has no side or level left over from an earlier drop.
    ''' </summary>
    Private Sub CanNotPlace(ByVal Index As Integer)

        cTile(Index).Placeable = DragButton.PlacementConstants.Place_NotOK
        cTile(Index).PanelLocation = TDIPAD.PanelLocations.Panel2sides
        cTile(Index).Level = 0
        With Me.StatusBar
            ' The side and level texts are cleared so the status bar does not describe a position
            ' the tile no longer has.
            .Items(2).Text = ""
            .Items(1).Text = ""
            ' The red icon is redrawn only when it is not already showing; IconGreen is cleared so
            ' the next valid drop turns the light green again.
            If IconRed = False Then
                Status_Text_Icon("", My.Resources.Button_Red)
                IconRed = True
                IconGreen = False
            End If
        End With

    End Sub

    ''' <summary>
    ''' Returns True as soon as the tile at Index collides with any other placed tile, and False
    ''' when none does. Vertical overlap means the tile's top lies inside the other's span, its
    ''' bottom lies inside that span, or it spans the other tile completely. Horizontal overlap
    ''' means its left or right edge lies within the other's left-to-right span.
    ''' </summary>
    Private Function CheckIfTileOverTile(ByVal Index As Integer) As Boolean
        Dim i As Integer
        Dim Left1 As Integer 'left value of tile placed
        Dim Right1 As Integer   'right value of tile placed
        Dim Top1 As Integer 'top value of tile placed
        Dim Bottom1 As Integer  'bottom value of tile placed
        Dim Left2 As Integer    'left value of tile selected to Place
        Dim Right2 As Integer   'right value of tile selected to Place
        Dim Top2 As Integer 'top value of tile selected to Place
        Dim Bottom2 As Integer  'bottom value of tile selected to Place

        For i = 0 To 11
            ' The tile's own slot and unplaced slots are skipped, so a tile never collides with
            ' itself or with an empty position.
            If i <> Index AndAlso cTile(i).Placed Then
                Left1 = cTile(i).Left
                Right1 = cTile(i).Left + cTile(i).Width
                Top1 = cTile(i).Top
                Bottom1 = cTile(i).Top + cTile(i).Height

                Left2 = cTile(Index).Left
                Right2 = cTile(Index).Left + cTile(Index).Width
                Top2 = cTile(Index).Top
                Bottom2 = cTile(Index).Top + cTile(Index).Height
                ' A 3-pixel margin lets edges touch vertically: with the other tile at 100 to 150,
                ' a top of 148 fails 148 <= 147, and a tile running below 150 matches no branch,
                ' so it is accepted. Horizontal comparisons use <= with no margin, so tiles whose
                ' sides touch exactly count as overlapping.
                If Top2 >= Top1 And Top2 <= Bottom1 - 3 Then
                    If Left2 >= Left1 And Left2 <= Right1 Then
                        Return True
                    ElseIf Right2 <= Right1 And Right2 >= Left1 Then
                        Return True
                    End If
                ElseIf Bottom2 >= Top1 + 3 And Bottom2 <= Bottom1 Then
                    If Left2 >= Left1 And Left2 <= Right1 Then
                        Return True
                    ElseIf Right2 <= Right1 And Right2 >= Left1 Then
                        Return True
                    End If
                ElseIf Top2 <= Top1 And Bottom2 >= Bottom1 Then
                    If Left2 >= Left1 And Left2 <= Right1 Then
                        Return True
                    ElseIf Right2 <= Right1 And Right2 >= Left1 Then
                        Return True
                    End If
                End If
            End If
        Next


        Return False
    End Function

    ''' <summary>
    ''' Applies only when panel 0 is a Flush or Convertible panel wall and the tile is a fabric or
    ''' metal base feed type. It returns True only when tileTop is within 3 of Tile_Level1; for
    ''' example, with Tile_Level1 at 200, tops from 197 to 203 pass. Every other combination reaches
    ''' End Function and returns the default, False.
    ''' </summary>
    Public Function CheckBaseFeedFascia(ByVal tileTop As Integer, ByVal index As Integer) As Boolean

        If cPanel(0).Type = cBELROLIOPanel.PanelTypes.Flush_Panel_Wall Or cPanel(0).Type = cBELROLIOPanel.PanelTypes.Convertible_Panel_Wall Then
            If cTile(index).Type = TDIPAD.TileTypes.FabricBaseFeedL Or cTile(index).Type = TDIPAD.TileTypes.MetalBaseFeedL Then

                If tileTop >= Tile_Level1 - 3 And tileTop <= Tile_Level1 + 3 Then
                    Return True
                Else
                    Return False
                End If
            End If
        End If

    End Function

    ''' <summary>
    ''' Runs the placement checks in a fixed order: panels visible, CheckTilePlacement at the tile's
    ''' top, the glazed rules, then overlap. The first failure calls PlaceResultFalse and returns
    ''' False, so later checks are skipped. Only a tile that passes every check gets its location,
    ''' level and green status set.
    ''' </summary>
    Private Function CheckIf_OK_ToPlaceTile(ByVal Index As Integer, ByVal Location As TDIPAD.PanelLocations) As Boolean

        ' If either the first outside panel or the first inside panel is hidden, no tile can be
        ' placed anywhere.
        If Outsidepanel(0).Visible = False Or Insidepanel(0).Visible = False Then
            PlaceResultFalse(Index)
            Return False
        End If

        ' A False result from CheckTilePlacement means reject, while the next two checks signal
        ' rejection with True.
        If CheckTilePlacement(cTile(Index).Top, Index) = False Then
            PlaceResultFalse(Index)
            Return False
        End If

        'Check Open Glazed fascia
        If CheckPlaceOpenGlazedTile(Index) Then
            ' CheckPlaceOpenGlazedTile may already have written its own red message by this point.
            PlaceResultFalse(Index)
            Return False
        End If


        ' The overlap test comes last, so a glazed tile that breaks a glazed rule is rejected on
        ' that rule even if it also overlaps another tile.
        If CheckIfTileOverTile(Index) Then
            PlaceResultFalse(Index)
            Return False
        End If

        'All checks passed, assign necessary variable
        cTile(Index).PanelLocation = Location

        ' The side text is rewritten only when it changes; a location other than Inside or Outside
        ' leaves the previous text.
        If cTile(Index).PanelLocation = TDIPAD.PanelLocations.PanelInside Then
            If StatusBar.Items(1).Text <> "Inside" Then
                StatusBar.Items(1).Text = "Inside"
            End If
        ElseIf cTile(Index).PanelLocation = TDIPAD.PanelLocations.PanelOutside Then
            If StatusBar.Items(1).Text <> "Outside" Then
                StatusBar.Items(1).Text = "Outside"
            End If

        End If

        ' The level is taken from the tile's top position only and is stored on the tile, where
        ' CanNotPlace later resets it to 0.
        cTile(Index).Level = CheckTileLevel(cTile(Index).Top)

        With Me.StatusBar
            .Items(2).Text = "Level: " & CInt(cTile(Index).Level).ToString
            ' The green icon is set only on a change from red or from nothing; IconRed is cleared
            ' so the next rejection redraws red.
            If IconGreen = False Then
                Status_Text_Icon("", My.Resources.Button_Green)
                IconGreen = True
                IconRed = False
            End If
        End With

        Return True

    End Function

    ''' <summary>
    ''' Returns the index of the first other placed tile whose vertical span overlaps the given
    ''' tile's span, or 100 when there is none. Only Top and Height are compared, so the match may
    ''' sit on either side of the panel. With the other tile at 100 to 150, a tile at 120 to 180
    ''' matches the first test (120 &lt;= 147 and 180 &gt;= 150), but one at 148 to 190 matches
    ''' none.
    ''' </summary>
    Private Function FindTile_OppositeSide_Index(ByVal Index As Integer) As Integer
        Dim i As Integer
        Dim Top1 As Integer 'top value of tile selected to Place
        Dim Bottom1 As Integer  'bottom value of tile selected to Place
        Dim Top2 As Integer 'top value of tile placed
        Dim Bottom2 As Integer  'bottom value of tile placed

        For i = 0 To 11
            If i <> Index AndAlso cTile(i).Placed Then
                Top1 = cTile(Index).Top
                Bottom1 = cTile(Index).Top + cTile(Index).Height
                Top2 = cTile(i).Top
                Bottom2 = cTile(i).Top + cTile(i).Height

                ' Catches a tile that covers the other's bottom edge by more than 3 pixels,
                ' including one that encloses the other completely.
                If Top1 <= Bottom2 - 3 And Bottom1 >= Bottom2 Then
                    Return i
                ElseIf Top1 >= Top2 And Bottom1 <= Bottom2 Then
                    Return i
                ElseIf Bottom1 >= Top2 + 3 And Bottom1 <= Bottom2 Then
                    Return i
                End If
            End If
        Next


        ' 100 lies outside the slot range 0 to 11 and marks "no tile found"; callers must compare
        ' against 100 before using the result as an index.
        Return 100
    End Function

    ''' <summary>
    ''' Returns True to reject a window tile, and is checked only for the four window types; the _BK
    ''' types and all other types always fall through to the default, False. A window is rejected if
    ''' it reaches onto the inside frame, or if some placed tile overlapping it vertically is
    ''' neither SingleGlazed_BK nor DoubleGlazed_BK.
    ''' </summary>
    Private Function CheckPlaceOpenGlazedTile(ByVal Index As Integer) As Boolean

        Dim IndexOppositeSide As Integer
        IndexOppositeSide = FindTile_OppositeSide_Index(Index)

        Select Case cTile(Index).Type
            Case TDIPAD.TileTypes.WindowDoubleD, TDIPAD.TileTypes.WindowDoubleL, TDIPAD.TileTypes.WindowSingleD, TDIPAD.TileTypes.WindowSingleL
                ' The limit is the first outside panel's right edge plus panelLeft plus 3 pixels
                ' of slack. For example, with Left 10, Width 300 and panelLeft 20 the limit is
                ' 333, so a tile with Left 200 and Width 140 (right edge 340) is rejected.
                If cTile(Index).Left + cTile(Index).Width > Outsidepanel(0).Left + Outsidepanel(0).Width + panelLeft + 3 Then
                    Status_Text_Icon("Glazed Fascia cannot be placed on inside frame.", My.Resources.Button_Red)
                    Return True
                End If
                ' With no vertically overlapping tile there is nothing to pair with, so the window
                ' is accepted.
                If IndexOppositeSide = 100 Then Exit Select

                ' Any overlapping tile that is not a glazed backing rejects the window, even when
                ' it sits at another horizontal position.
                For i As Integer = IndexOppositeSide To 11
                    If i <> Index AndAlso cTile(i).Placed AndAlso TileOverlapsVertically(Index, i) Then
                        If cTile(i).Type <> TDIPAD.TileTypes.SingleGlazed_BK And cTile(i).Type <> TDIPAD.TileTypes.DoubleGlazed_BK Then
                            Status_Text_Icon("Glazed Fascia cannot placed on the side of another Fascia.", My.Resources.Button_Red)
                            Return True
                        End If
                    End If
                Next
        End Select

    End Function

    Private Function TileOverlapsVertically(ByVal Index As Integer, ByVal i As Integer) As Boolean
        Dim Top1 As Integer = cTile(Index).Top
        Dim Bottom1 As Integer = cTile(Index).Top + cTile(Index).Height
        Dim Top2 As Integer = cTile(i).Top
        Dim Bottom2 As Integer = cTile(i).Top + cTile(i).Height
        Return (Top1 <= Bottom2 - 3 And Bottom1 >= Bottom2) Or (Top1 >= Top2 And Bottom1 <= Bottom2) Or (Bottom1 >= Top2 + 3 And Bottom1 <= Bottom2)
    End Function

#End Region

End Class
