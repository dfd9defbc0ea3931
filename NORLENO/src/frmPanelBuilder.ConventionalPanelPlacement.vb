Option Strict Off
Option Explicit On

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "Conventional Panel Placement Checks"
    ''' <summary>
    ''' For a tile on add-on level sl, requires the tile's Height to equal the Outsidepanel(sl)
    ''' height and its Top to lie from a up to but not including pnlbot, then decides by tile type
    ''' against cPanel(sl).Type. With sl of zero or below, or when the height or span test fails,
    ''' nothing is returned and the result is False.
    ''' </summary>
    Private Function Check15HeightTilePlacement_AddOn(ByVal index As Integer, ByVal sl As Short) As Boolean
        If sl > 0 Then
            Dim a, pnlbot As Integer
            ' a is the add-on panel's top edge and pnlbot its bottom; for example Top 40, panelTop
            ' 10 and Height 60 give a = 50 and pnlbot = 110, which is cut to 92 when cPanel(0) has
            ' a type, so a tile Top of 91 passes and 92 fails.
            a = Outsidepanel(sl).Top + panelTop
            pnlbot = a + Outsidepanel(sl).Height
            ' The 18-unit trim applies whenever cPanel(0).Type is anything but PT_None, so a typed
            ' base panel narrows the window where an add-on tile's Top may fall.
            If cPanel(0).Type <> cTLEPanel.PanelTypes.PT_None Then pnlbot = pnlbot - 18
            If cTile(index).Height = Outsidepanel(sl).Height Then
                If cTile(index).Top >= a And cTile(index).Top < pnlbot Then
                    Select Case cTile(index).Type 'Check for Tiles Applicable to Symmetric Add-On and Non-Symmetric Add-On
                        ' PowerComm tiles are accepted only on a Symmetric add-on level; any other
                        ' level type rejects them without a status message.
                        Case TLEPAD.TileTypes.Acoustic_PowerComm, TLEPAD.TileTypes.Fabric_PowerComm, TLEPAD.TileTypes.Wood_PowerComm, TLEPAD.TileTypes.International_PowerComm, TLEPAD.TileTypes.Metal_PowerComm
                            If cPanel(sl).Type = cTLEPanel.PanelTypes.Symmetric Then
                                Return True
                            Else
                                Return False
                            End If
                        Case TLEPAD.TileTypes.Glazed, TLEPAD.TileTypes.Double_Glazed, TLEPAD.TileTypes.Architectural_Glazed, TLEPAD.TileTypes.Double_Architectural_Glazed
                            ' Glazed tiles with frame style W need a Symmetric level and post the
                            ' red message otherwise; glazed tiles of any other frame style are
                            ' accepted whatever the level type.
                            If cTile(index).TileFrameStyle = TLEPAD.TileFrameStyles.W Then
                                If cPanel(sl).Type = cTLEPanel.PanelTypes.Symmetric Then Return True Else mPanelBuilder.Status_Text_Icon(StatusBar, "Only can be applied to 15 height Non-Symmetric Add-On Panel(KPOF).", My.Resources.Button_Red) : Return False
                            Else
                                Return True
                            End If
                        ' Corridor glazed tiles are rejected with a message on a Non_Symmetric
                        ' level and accepted on a Symmetric one; any other level type drops out of
                        ' the Select with the default False.
                        Case TLEPAD.TileTypes.Glazed_Corridor, TLEPAD.TileTypes.Double_Glazed_Corridor, TLEPAD.TileTypes.Architectural_Glazed_Corridor, TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor
                            If cPanel(sl).Type = cTLEPanel.PanelTypes.Non_Symmetric Then
                                mPanelBuilder.Status_Text_Icon(StatusBar, "Only can be applied to 15 height Non-Symmetric Add-On Panel(KPOF).", My.Resources.Button_Red)
                                Return False
                            Else
                                If cPanel(sl).Type = cTLEPanel.PanelTypes.Symmetric Then Return True
                            End If
                        Case Else
                            Return True
                    End Select
                End If
            End If
        End If
    End Function
    ''' <summary>
    ''' Accepts only when cPanel(0) has frame style X or Y; the threshold then depends on panel
    ''' type, Tile_Level1 - 3 for Standard and Semi_Segmented and Tile_Level2 - 3 for Segmented and
    ''' SegmentedRail, and Top must be strictly greater than it.
    ''' </summary>
    Private Function Check35HeightTilePlacement(ByVal index As Integer) As Boolean
        If cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.X Or cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.Y Then
            If cPanel(0).Type = cTLEPanel.PanelTypes.Standard Or cPanel(0).Type = cTLEPanel.PanelTypes.Semi_Segmented Then

                ' The 3-unit margin lets a Top slightly under the level still pass: with
                ' Tile_Level1 at 100, for example, a Top of 98 passes and 97 fails with the
                ' base-level message.
                If cTile(index).Top > Tile_Level1 - 3 Then
                    Return True
                Else
                    mPanelBuilder.Status_Text_Icon(StatusBar, "Only can be placed at base level of the Floor Flush Panel.", My.Resources.Button_Red)
                    Return False
                End If
            ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Segmented Or cPanel(0).Type = cTLEPanel.PanelTypes.SegmentedRail Then
                If cTile(index).Top > Tile_Level2 - 3 Then
                    Return True
                Else
                    mPanelBuilder.Status_Text_Icon(StatusBar, "Only can be placed at base level of the Floor Flush Panel.", My.Resources.Button_Red)
                    Return False
                End If
            End If
        Else
            ' A frame style other than X or Y is refused without a status message; an X or Y panel
            ' of a type not named above also ends silently with the default False.
            Return False
        End If
    End Function
    ''' <summary>
    ''' Works like the 35-height check but also requires cPanel(0).pHeight to be PH_42; Standard
    ''' panels compare Top with Tile_Level2 - 3, and Segmented or SegmentedRail panels compare it
    ''' with Tile_Level3 - 3.
    ''' </summary>
    Private Function Check41HeightTilePlacement(ByVal index As Integer) As Boolean
        If cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.X Or cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.Y Then
            If cPanel(0).Type = cTLEPanel.PanelTypes.Standard Then
                If cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_42 Then
                    If cTile(index).Top > Tile_Level2 - 3 Then
                        Return True
                    Else
                        mPanelBuilder.Status_Text_Icon(StatusBar, "Only can be placed at base level of the Floor Flush Panel.", My.Resources.Button_Red)
                        Return False
                    End If
                Else
                    ' A panel height other than PH_42 is rejected with the same base-level message
                    ' as a misplaced tile.
                    mPanelBuilder.Status_Text_Icon(StatusBar, "Only can be placed at base level of the Floor Flush Panel.", My.Resources.Button_Red)
                    Return False
                End If
            ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Segmented Or cPanel(0).Type = cTLEPanel.PanelTypes.SegmentedRail Then
                If cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_42 Then
                    If cTile(index).Top > Tile_Level3 - 3 Then
                        Return True
                    Else
                        mPanelBuilder.Status_Text_Icon(StatusBar, "Only can be placed at base level of the Floor Flush Panel.", My.Resources.Button_Red)
                        Return False
                    End If
                Else
                    mPanelBuilder.Status_Text_Icon(StatusBar, "Only can be placed at base level of the Floor Flush Panel.", My.Resources.Button_Red)
                    Return False
                End If
            End If
        Else
            ' Non-X/Y frames, and X/Y panels of types other than those above, are refused
            ' silently.
            Return False
        End If
    End Function
    ''' <summary>
    ''' Has two paths. With sl above zero the tile is checked against the add-on panel at that
    ''' level. With sl of zero or below, only a PH_42 SegmentedRail base panel can accept it, with
    ''' Top from Tile_Level3 up to Tile_Level2 - 3. No rejection here posts a status message.
    ''' </summary>
    Private Function Check12HeightTilePlacement(ByVal index As Integer, ByVal sl As Integer) As Boolean
        If sl > 0 Then
            Dim a, pnlbot As Integer
            a = Outsidepanel(sl).Top + panelTop
            pnlbot = a + Outsidepanel(sl).Height
            If cPanel(0).Type <> cTLEPanel.PanelTypes.PT_None Then pnlbot = pnlbot - 18
            ' Architectural glazed tiles of every variant are excluded from add-on levels
            ' outright.
            If cTile(index).Type <> TLEPAD.TileTypes.Architectural_Glazed And cTile(index).Type <> TLEPAD.TileTypes.Architectural_Glazed_Corridor And cTile(index).Type <> TLEPAD.TileTypes.Double_Architectural_Glazed And cTile(index).Type <> TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor Then
                ' cPanel(0).StackOnCount selects which cPanel entry's pHeight is compared, both
                ' with the Outsidepanel(sl) height and, on the next line, with the tile's
                ' TileHeight; all three must agree.
                If cPanel(cPanel(0).StackOnCount).pHeight = Outsidepanel(sl).Height Then
                    If cTile(index).Top >= a And cTile(index).Top < pnlbot And cTile(index).TileHeight = cPanel(cPanel(0).StackOnCount).pHeight Then
                        ' On a Non_Symmetric level, Glazed and Double_Glazed tiles need a frame
                        ' style other than W, PowerComm tiles are refused and everything else is
                        ' accepted; a W-framed glazed tile falls through to the default False.
                        If cPanel(sl).Type = cTLEPanel.PanelTypes.Non_Symmetric Then
                            If cTile(index).Type = TLEPAD.TileTypes.Glazed Or cTile(index).Type = TLEPAD.TileTypes.Double_Glazed Then
                                If cTile(index).TileFrameStyle <> TLEPAD.TileFrameStyles.W And cTile(index).TileFrameStyle <> TLEPAD.TileFrameStyles.W Then
                                    Return True
                                End If
                            ElseIf cTile(index).Type = TLEPAD.TileTypes.Fabric_PowerComm Or cTile(index).Type = TLEPAD.TileTypes.Acoustic_PowerComm Or cTile(index).Type = TLEPAD.TileTypes.Metal_PowerComm Or cTile(index).Type = TLEPAD.TileTypes.International_PowerComm Then
                                Return False
                            Else
                                Return True
                            End If
                        Else
                            ' On any other level type the glazed tiles instead need a frame style
                            ' other than S, and no tile type is refused outright.
                            If cTile(index).Type = TLEPAD.TileTypes.Glazed Or cTile(index).Type = TLEPAD.TileTypes.Double_Glazed Then
                                If cTile(index).TileFrameStyle <> TLEPAD.TileFrameStyles.S And cTile(index).TileFrameStyle <> TLEPAD.TileFrameStyles.S Then
                                    Return True
                                End If
                            Else
                                Return True
                            End If
                        End If
                    End If
                End If
            End If
        ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.SegmentedRail And cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_42 Then
            If cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level2 - 3 Then
                ' PowerComm tiles in the window are refused on frame styles U, Y and H and
                ' accepted on any other frame; a Top outside the window ends with the default
                ' False.
                If cTile(index).Type = TLEPAD.TileTypes.Metal_PowerComm Or cTile(index).Type = TLEPAD.TileTypes.Fabric_PowerComm Or cTile(index).Type = TLEPAD.TileTypes.Acoustic_PowerComm Or cTile(index).Type = TLEPAD.TileTypes.International_PowerComm Then
                    If cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.U Or cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.Y Or cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.H Then
                        Return False
                    Else
                        Return True
                    End If
                Else
                    Return True
                End If
            End If
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Only Segmented and SegmentedRail panels accept this height, with Top strictly greater than
    ''' Tile_Level1 - 3, and no frame style is checked; both failure paths post the base-level
    ''' message.
    ''' </summary>
    Private Function Check20HeightTilePlacement(ByVal index As Integer) As Boolean
        If cPanel(0).Type = cTLEPanel.PanelTypes.Segmented Or cPanel(0).Type = cTLEPanel.PanelTypes.SegmentedRail Then
            If cTile(index).Top > Tile_Level1 - 3 Then
                Return True
            Else
                mPanelBuilder.Status_Text_Icon(StatusBar, "Only can be placed at base level of the Floor Flush Panel.", My.Resources.Button_Red)
                Return False
            End If
        Else
            mPanelBuilder.Status_Text_Icon(StatusBar, "Only can be placed at base level of the Floor Flush Panel.", My.Resources.Button_Red)
            Return False
        End If
    End Function
    ''' <summary>
    ''' The add-on path mirrors the 12-height check, except that the tile's TileHeight, not the
    ''' Outsidepanel height, is compared with the pHeight of cPanel(cPanel(0).StackOnCount). The
    ''' base path accepts SegmentedRail panels and PH_42 Segmented panels when Top is from
    ''' Tile_Level3 up to Tile_Level2 - 3, with PowerComm limits that depend on frame style and
    ''' height. No path posts a status message.
    ''' </summary>
    Private Function Check21HeightTilePlacement(ByVal index As Integer, ByVal sl As Integer) As Boolean
        If sl > 0 Then
            Dim a, pnlbot As Integer
            a = Outsidepanel(sl).Top + panelTop
            pnlbot = a + Outsidepanel(sl).Height
            If cPanel(0).Type <> cTLEPanel.PanelTypes.PT_None Then pnlbot = pnlbot - 18
            If cTile(index).Type <> TLEPAD.TileTypes.Architectural_Glazed And cTile(index).Type <> TLEPAD.TileTypes.Architectural_Glazed_Corridor And cTile(index).Type <> TLEPAD.TileTypes.Double_Architectural_Glazed And cTile(index).Type <> TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor Then
                If cPanel(cPanel(0).StackOnCount).pHeight = cTile(index).TileHeight Then
                    If cTile(index).Top >= a And cTile(index).Top < pnlbot Then
                        If cPanel(sl).Type = cTLEPanel.PanelTypes.Non_Symmetric Then
                            If cTile(index).Type = TLEPAD.TileTypes.Glazed Or cTile(index).Type = TLEPAD.TileTypes.Double_Glazed Then
                                If cTile(index).TileFrameStyle <> TLEPAD.TileFrameStyles.W And cTile(index).TileFrameStyle <> TLEPAD.TileFrameStyles.W Then
                                    Return True
                                End If
                            ElseIf cTile(index).Type = TLEPAD.TileTypes.Metal_PowerComm Or cTile(index).Type = TLEPAD.TileTypes.Fabric_PowerComm Or cTile(index).Type = TLEPAD.TileTypes.Acoustic_PowerComm Or cTile(index).Type = TLEPAD.TileTypes.International_PowerComm Then
                                Return False
                            Else
                                Return True
                            End If
                        Else
                            If cTile(index).Type = TLEPAD.TileTypes.Glazed Or cTile(index).Type = TLEPAD.TileTypes.Double_Glazed Then
                                If cTile(index).TileFrameStyle <> TLEPAD.TileFrameStyles.S And cTile(index).TileFrameStyle <> TLEPAD.TileFrameStyles.S Then
                                    Return True
                                End If
                            Else
                                Return True
                            End If
                        End If
                    End If
                End If
            End If
        Else
            ' On a SegmentedRail base panel with frame H, U or Y, PowerComm tiles in the window
            ' are accepted only when the panel height is PH_66; other tile types need only the
            ' window.
            If cPanel(0).Type = cTLEPanel.PanelTypes.SegmentedRail Then
                If cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.H Or cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.U Or cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.Y Then
                    If cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level2 - 3 Then
                        Select Case cTile(index).Type
                            Case TLEPAD.TileTypes.Acoustic_PowerComm, TLEPAD.TileTypes.Fabric_PowerComm, TLEPAD.TileTypes.International_PowerComm, TLEPAD.TileTypes.Metal_PowerComm
                                If cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_66 Then Return True Else Return False
                            Case Else
                                Return True
                        End Select
                    Else
                        Return False
                    End If
                Else
                    ' Other frame styles ignore the tile type and accept any tile inside the
                    ' window.
                    If cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level2 - 3 Then Return True Else Return False
                End If
            ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Segmented Then
                ' A Segmented panel must be PH_42; at any other height, and for any panel type
                ' other than Segmented or SegmentedRail, the function ends with the default False.
                If cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_42 Then
                    If cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level2 - 3 Then
                        ' With frame style Y or U, a PowerComm tile in the window is refused;
                        ' every other frame or tile type is accepted.
                        If cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.Y Or cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.U Then
                            If cTile(index).Type = TLEPAD.TileTypes.Metal_PowerComm Or cTile(index).Type = TLEPAD.TileTypes.Fabric_PowerComm Or cTile(index).Type = TLEPAD.TileTypes.Acoustic_PowerComm Or cTile(index).Type = TLEPAD.TileTypes.International_PowerComm Then Return False Else Return True
                        Else
                            Return True
                        End If
                    Else
                        Return False
                    End If
                End If
            End If
        End If
    End Function
    ''' <summary>
    ''' With frame style X or Y, panel height is tested before type. A PH_30 panel of any type needs
    ''' Top greater than Tile_Level2 - 3. A SegmentedRail panel of another height needs Top greater
    ''' than Tile_Level1, with no 3-unit margin. Other X/Y cases end silently with the default
    ''' False; only a wrong frame style posts the message.
    ''' </summary>
    Private Function Check29HeightTilePlacement(ByVal index As Integer) As Boolean
        If cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.X Or cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.Y Then
            If cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_30 Then
                If cTile(index).Top > Tile_Level2 - 3 Then
                    Return True
                End If
            ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.SegmentedRail Then
                If cTile(index).Top > Tile_Level1 Then
                    Return True
                End If
            End If
        Else
            mPanelBuilder.Status_Text_Icon(StatusBar, "Only can be placed at base level of the Floor Flush Panel.", My.Resources.Button_Red)
            Return False
        End If
    End Function

    ''' <summary>
    ''' Entry check for a tile on a conventional panel. The base panel must have frame style W, and
    ''' the tile must not be a baseboard or floor-flush type, corridor variants included; both
    ''' refusals are silent. Heights 6, 12, 21, 24, 36 and 45 delegate to their own checks. Heights
    ''' 9, 15 and 30 pick an add-on check when the tile's StackOnLevel is above zero, and 15 and 30
    ''' on the base level are tested inline. A TileHeight with no Case leaves the default False.
    ''' </summary>
    Private Function CheckTilePlacedOnConventionalPanel(ByVal index As Integer) As Boolean
        If cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.W Then
            If cTile(index).Type <> TLEPAD.TileTypes.BaseBoard And cTile(index).Type <> TLEPAD.TileTypes.Architectural_FloorFlush And cTile(index).Type <> TLEPAD.TileTypes.Fabric_FloorFlush And cTile(index).Type <> TLEPAD.TileTypes.Acoustic_FloorFlush And cTile(index).Type <> TLEPAD.TileTypes.BaseBoard_Corridor And cTile(index).Type <> TLEPAD.TileTypes.Architectural_FloorFlush_Corridor And cTile(index).Type <> TLEPAD.TileTypes.Fabric_FloorFlush_Corridor And cTile(index).Type <> TLEPAD.TileTypes.Acoustic_FloorFlush_Corridor Then
                Select Case cTile(index).TileHeight
                    Case TLEPAD.TileHeights.TH_6
                        CheckTilePlacedOnConventionalPanel = Check6HeightTilePlacement(index)
                    Case TLEPAD.TileHeights.TH_9
                        If cTile(index).StackOnLevel > 0 Then
                            CheckTilePlacedOnConventionalPanel = Check9HeightTilePlacement_AddOn(index, cTile(index).StackOnLevel)
                        Else
                            CheckTilePlacedOnConventionalPanel = Check9HeightTilePlacement(index)
                        End If
                    Case TLEPAD.TileHeights.TH_12
                        CheckTilePlacedOnConventionalPanel = Check12HeightTilePlacement(index, cTile(index).StackOnLevel)
                    Case TLEPAD.TileHeights.TH_15
                        If cTile(index).StackOnLevel > 0 Then
                            CheckTilePlacedOnConventionalPanel = Check15HeightTilePlacement_AddOn(index, cTile(index).StackOnLevel)
                        Else
                            ' On the base level a 15-high tile depends on panel type: a Standard
                            ' panel must be PH_51 with Top from Tile_Level2 up to Tile_Level1 - 3,
                            ' and any panel type not listed below ends with the default False.
                            If cPanel(0).Type = cTLEPanel.PanelTypes.Standard Then
                                If cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_51 Then
                                    If cTile(index).Top >= Tile_Level2 And cTile(index).Top < Tile_Level1 - 3 Then
                                        CheckTilePlacedOnConventionalPanel = True
                                    Else
                                        CheckTilePlacedOnConventionalPanel = False
                                    End If
                                Else
                                    CheckTilePlacedOnConventionalPanel = False
                                End If
                            ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.SegmentedRail Then
                                Select Case cPanel(0).pHeight
                                    Case cTLEPanel.PanelHeights.PH_51
                                        ' SegmentedRail windows end 18 units short of Tile_Level2
                                        ' and start at Tile_Level3 for PH_51 or Tile_Level4 for
                                        ' PH_66; other heights are refused. For example, with
                                        ' Tile_Level2 at 200 a Top of 181 passes and 182 fails.
                                        If cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level2 - 18 Then
                                            CheckTilePlacedOnConventionalPanel = True
                                        Else
                                            CheckTilePlacedOnConventionalPanel = False
                                        End If
                                    Case cTLEPanel.PanelHeights.PH_66
                                        If cTile(index).Top >= Tile_Level4 And cTile(index).Top < Tile_Level2 - 18 Then
                                            CheckTilePlacedOnConventionalPanel = True
                                        Else
                                            CheckTilePlacedOnConventionalPanel = False
                                        End If
                                    Case Else
                                        CheckTilePlacedOnConventionalPanel = False
                                End Select
                            ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Semi_Segmented Then
                                ' Semi_Segmented panels use one window, from Tile_Level3 up to
                                ' Tile_Level1 - 3, whatever their height.
                                If cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level1 - 3 Then
                                    CheckTilePlacedOnConventionalPanel = True
                                Else
                                    CheckTilePlacedOnConventionalPanel = False
                                End If
                            ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Segmented Then
                                ' Segmented panels set only a minimum Top, Tile_Level2 - 3 for
                                ' PH_42 and Tile_Level1 - 3 for PH_30; every other height accepts
                                ' the tile anywhere, and a Top below the minimum leaves the
                                ' default False.
                                If cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_42 Then
                                    If cTile(index).Top >= Tile_Level2 - 3 Then
                                        CheckTilePlacedOnConventionalPanel = True
                                    End If
                                ElseIf cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_30 Then
                                    If cTile(index).Top >= Tile_Level1 - 3 Then
                                        CheckTilePlacedOnConventionalPanel = True
                                    End If
                                Else
                                    CheckTilePlacedOnConventionalPanel = True
                                End If
                            End If
                        End If
                    Case TLEPAD.TileHeights.TH_21
                        CheckTilePlacedOnConventionalPanel = Check21HeightTilePlacement(index, cTile(index).StackOnLevel)
                    Case TLEPAD.TileHeights.TH_24
                        CheckTilePlacedOnConventionalPanel = Check24HeightTilePlacement(index, cTile(index).StackOnLevel)
                    Case TLEPAD.TileHeights.TH_30
                        If cTile(index).StackOnLevel > 0 Then
                            CheckTilePlacedOnConventionalPanel = Check30HeightTilePlacement_AddOn(index, cTile(index).StackOnLevel)
                        Else
                            ' A Standard panel of height PH_30 refuses the tile, and heights other
                            ' than PH_30 and PH_66 need Top of at least Tile_Level1.
                            If cPanel(0).Type = cTLEPanel.PanelTypes.Standard Then 'Standard Panel
                                If cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_30 Then 'Panel Height 30 and above are categorize as Floor Flush Panel
                                    CheckTilePlacedOnConventionalPanel = False
                                ElseIf cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_66 Then 'Height 66 and above tile code need to followed rule
                                    If cTile(index).Top >= Tile_Level2 And cTile(index).Top < Tile_Level1 Then 'Check 30 height Tile
                                        CheckTilePlacedOnConventionalPanel = True
                                    Else
                                        CheckTilePlacedOnConventionalPanel = True
                                    End If
                                Else 'For Height 30 and above place at leveling height
                                    If cTile(index).Top >= Tile_Level1 Then
                                        CheckTilePlacedOnConventionalPanel = True
                                    Else
                                        CheckTilePlacedOnConventionalPanel = False
                                    End If
                                End If
                            ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Semi_Segmented Then
                                ' Any tile type with Top strictly greater than Tile_Level1 is
                                ' accepted. Otherwise Top must fall from Tile_Level3 up to
                                ' Tile_Level2 - 22.5, and every glazed variant is refused there.
                                ' Top is compared with a fractional value, so with Tile_Level2 at
                                ' 100, for example, a Top of 77 passes and 78 fails.
                                If cTile(index).Top > Tile_Level1 Then
                                    CheckTilePlacedOnConventionalPanel = True
                                Else
                                    If cTile(index).Top >= Tile_Level3 And cTile(index).Top < Tile_Level2 - 22.5 Then
                                        Select Case cTile(index).Type
                                            Case TLEPAD.TileTypes.Glazed, TLEPAD.TileTypes.Glazed_Corridor, TLEPAD.TileTypes.Double_Glazed, TLEPAD.TileTypes.Double_Glazed_Corridor, TLEPAD.TileTypes.Architectural_Glazed, TLEPAD.TileTypes.Architectural_Glazed_Corridor, TLEPAD.TileTypes.Double_Architectural_Glazed, TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor
                                                CheckTilePlacedOnConventionalPanel = False
                                            Case Else
                                                CheckTilePlacedOnConventionalPanel = True
                                        End Select
                                    Else
                                        CheckTilePlacedOnConventionalPanel = False
                                    End If
                                End If
                            ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Segmented Then
                                ' A Segmented PH_30 panel refuses the tile. At other heights every
                                ' glazed variant is refused, and other tiles need Top of at least
                                ' Tile_Level2 for PH_36 or PH_42, Tile_Level3 for PH_51, or
                                ' Tile_Level4 for any other height; otherwise the result is the
                                ' default False.
                                If cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_30 Then
                                    CheckTilePlacedOnConventionalPanel = False
                                Else
                                    Select Case cTile(index).Type
                                        Case TLEPAD.TileTypes.Glazed, TLEPAD.TileTypes.Glazed_Corridor, TLEPAD.TileTypes.Double_Glazed, TLEPAD.TileTypes.Double_Glazed_Corridor, TLEPAD.TileTypes.Architectural_Glazed, TLEPAD.TileTypes.Architectural_Glazed_Corridor, TLEPAD.TileTypes.Double_Architectural_Glazed, TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor
                                            CheckTilePlacedOnConventionalPanel = False
                                        Case Else
                                            If cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_36 Or cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_42 Then 'Height 30 and above are categorize as Floor Flush Panel 
                                                If cTile(index).Top >= Tile_Level2 Then
                                                    CheckTilePlacedOnConventionalPanel = True
                                                End If
                                            ElseIf cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_51 Then
                                                If cTile(index).Top >= Tile_Level3 Then
                                                    CheckTilePlacedOnConventionalPanel = True
                                                End If
                                            Else
                                                If cTile(index).Top >= Tile_Level4 Then
                                                    CheckTilePlacedOnConventionalPanel = True
                                                End If
                                            End If
                                    End Select
                                End If
                            ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.SegmentedRail Then
                                ' SegmentedRail refuses every glazed variant and accepts other
                                ' tiles in either of two windows, Tile_Level2 up to Tile_Level1 -
                                ' 3 or Tile_Level4 up to Tile_Level3 - 3; a Top in neither window
                                ' leaves the default False.
                                Select Case cTile(index).Type
                                    Case TLEPAD.TileTypes.Glazed, TLEPAD.TileTypes.Glazed_Corridor, TLEPAD.TileTypes.Double_Glazed, TLEPAD.TileTypes.Double_Glazed_Corridor, TLEPAD.TileTypes.Architectural_Glazed, TLEPAD.TileTypes.Architectural_Glazed_Corridor, TLEPAD.TileTypes.Double_Architectural_Glazed, TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor
                                        CheckTilePlacedOnConventionalPanel = False
                                    Case Else
                                        If cTile(index).Top >= Tile_Level2 And cTile(index).Top < Tile_Level1 - 3 Then
                                            CheckTilePlacedOnConventionalPanel = True
                                        ElseIf cTile(index).Top >= Tile_Level4 And cTile(index).Top < Tile_Level3 - 3 Then
                                            CheckTilePlacedOnConventionalPanel = True
                                        End If
                                End Select
                            End If
                        End If
                    Case TLEPAD.TileHeights.TH_36
                        CheckTilePlacedOnConventionalPanel = Check36HeightTilePlacement(index)
                    Case TLEPAD.TileHeights.TH_45
                        CheckTilePlacedOnConventionalPanel = Check45HeightTilePlacement(index)
                End Select
            Else
                CheckTilePlacedOnConventionalPanel = False
            End If
        Else
            CheckTilePlacedOnConventionalPanel = False
        End If
    End Function
#End Region
End Class
