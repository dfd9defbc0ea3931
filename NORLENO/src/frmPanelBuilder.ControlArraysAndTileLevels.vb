Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the indexed control arrays from the designer's individually named controls, so that
    ''' the rest of the form can loop over pages, frame panels, pictures, labels, exploded-frame
    ''' images, tiles and options by number. Within this document, the cTile, Outsidepanel,
    ''' Insidepanel and outsidePic entries are only ever assigned here, so this must run before
    ''' WidthOK, SetupPanelLevel, ClearFrame or any tile loop reads them.
    ''' </summary>
    Private Sub SetControlArray()
        'Page
        Pages(0) = TabG_0
        Pages(1) = TabG_1
        Pages(2) = TabG_2
        Pages(3) = TabG_3
        Pages(4) = TabG_4
        Pages(5) = TabG_5
        Pages(6) = TabG_6
        Pages(7) = TabG_7
        Pages(8) = TabG_8
        Pages(9) = TabG_9
        Pages(10) = TabG_10
        Pages(11) = TabG_11
        Pages(12) = TabG_12
        Pages(13) = TabG_13
        Pages(14) = TabG_14
        Pages(15) = TabG_15
        Pages(16) = TabG_16
        Pages(17) = TabG_17


        Tab_Page(0) = Tab_Page0
        Tab_Page(1) = Tab_Page1
        Tab_Page(2) = Tab_Page2
        Tab_Page(3) = Tab_Page3
        Tab_Page(4) = Tab_Page4
        Tab_Page(5) = Tab_Page5
        Tab_Page(6) = Tab_Page6
        Tab_Page(7) = Tab_Page7
        Tab_Page(8) = Tab_Page8
        Tab_Page(9) = Tab_Page9
        Tab_Page(10) = Tab_Page10
        Tab_Page(11) = Tab_Page11
        Tab_Page(12) = Tab_Page12
        Tab_Page(13) = Tab_Page13
        Tab_Page(14) = Tab_Page14
        Tab_Page(15) = Tab_Page15
        Tab_Page(16) = Tab_Page16
        Tab_Page(17) = Tab_Page17


        'OutsidePanel
        Outsidepanel(0) = OutsidePanel_0
        Outsidepanel(1) = OutsidePanel_1
        Outsidepanel(2) = OutsidePanel_2
        Outsidepanel(3) = OutsidePanel_3

        Insidepanel(0) = InsidePanel_0
        Insidepanel(1) = InsidePanel_1
        Insidepanel(2) = InsidePanel_2
        Insidepanel(3) = InsidePanel_3

        'outsidepic
        outsidePic(0) = outsidePic_0
        outsidePic(1) = outsidePic_1
        outsidePic(2) = outsidePic_2
        outsidePic(3) = outsidePic_3

        lblPanelPartnumber(0) = lblPanelPartnumber0
        lblPanelPartnumber(1) = lblPanelPartnumber1
        lblPanelPartnumber(2) = lblPanelPartnumber2
        lblPanelPartnumber(3) = lblPanelPartnumber3


        'AddOn_Numbers
        lblAddOnNumber(0) = lblAddOnNumber0
        lblAddOnNumber(1) = lblAddOnNumber1
        lblAddOnNumber(2) = lblAddOnNumber2
        lblAddOnNumber(3) = lblAddOnNumber3
        lblAddOnNumber(4) = lblAddOnNumber4
        lblAddOnNumber(5) = lblAddOnNumber5
        lblAddOnNumber(6) = lblAddOnNumber6
        lblAddOnNumber(7) = lblAddOnNumber7
        lblAddOnNumber(8) = lblAddOnNumber8
        lblAddOnNumber(9) = lblAddOnNumber9
        lblAddOnNumber(10) = lblAddOnNumber10
        lblAddOnNumber(11) = lblAddOnNumber11

        'ExploadedFrameImage
        Ex_AddFrame(0) = Ex_AddFrame_0
        Ex_AddFrame(1) = Ex_AddFrame_1
        Ex_AddFrame(2) = Ex_AddFrame_2
        Ex_AddFrame(3) = Ex_AddFrame_3
        Ex_AddFrame(4) = Ex_AddFrame_4
        Ex_AddFrame(5) = Ex_AddFrame_5
        Ex_AddFrame(6) = Ex_AddFrame_6
        Ex_AddFrame(7) = Ex_AddFrame_7
        Ex_AddFrame(8) = Ex_AddFrame_8
        Ex_AddFrame(9) = Ex_AddFrame_9
        Ex_AddFrame(10) = Ex_AddFrame_10
        Ex_AddFrame(11) = Ex_AddFrame_11

        Ex_Standard(0) = Ex_Standard0
        Ex_Standard(1) = Ex_Standard1
        Ex_Standard(2) = Ex_Standard2
        Ex_Standard(3) = Ex_Standard3
        Ex_Standard(4) = Ex_Standard4

        Ex_Segmented(0) = Ex_Segmented0
        Ex_Segmented(1) = Ex_Segmented1
        Ex_Segmented(2) = Ex_Segmented2
        Ex_Segmented(3) = Ex_Segmented3
        Ex_Segmented(4) = Ex_Segmented4

        Ex_SegmentedRail(0) = Ex_SegmentedRail0
        Ex_SegmentedRail(1) = Ex_SegmentedRail1
        Ex_SegmentedRail(2) = Ex_SegmentedRail2
        Ex_SegmentedRail(3) = Ex_SegmentedRail3


        'cTilePad Icon
        Dim I As Integer
        ' Builds the 15 tile controls at run time, indexes 0 to 14, which is the same range that
        ' WidthOK and ClearAllTiles loop over. Each tile starts hidden at (100, 500), 115 wide, at
        ' height TH_6, and uses the shared tile popup menu.
        For I = 0 To 14
            ' _TLEPAd is reused on every pass, so after the loop it refers only to tile 14.
            ' Individual tiles must be reached through cTile(I).
            _TLEPAd = New TLEPAD
            With _TLEPAd
                .Name = "TLEPAD" & I.ToString
                .Parent = Me

                .Location = New Point(100, 500)
                ' The index is stored on the tile itself so that the single set of shared mouse
                ' handlers below can tell which tile raised an event.
                .Index = CShort(I)
                .Visible = False
                .ContextMenuStrip = mnuPopupTile
                .BackgroundImageLayout = ImageLayout.None
                .Width = 115
                .TileHeight = TLEPAD.TileHeights.TH_6

                Me.Controls.Add(_TLEPAd)
                AddHandler .MouseDown, AddressOf cTile_MouseDown
                AddHandler .MouseMove, AddressOf cTile_MouseMove
                AddHandler .MouseLeave, AddressOf cTile_MouseLeave
                AddHandler .MouseUp, AddressOf cTile_MouseUp
                cTile(I) = _TLEPAd
            End With
        Next
        'PanelOptions
        PanelOptions(0) = Paneloptions0
        PanelOptions(1) = PanelOptions1
        PanelOptions(2) = PanelOptions2
        PanelOptions(3) = Paneloptions3
        PanelOptions(4) = Paneloptions4

        ' Panel Label
        pnlLabel(0) = pnlLablel0
        pnlLabel(1) = pnlLablel1
        pnlLabel(2) = pnlLablel2
        pnlLabel(3) = pnlLablel3
    End Sub
    ''' <summary>
    ''' Decides whether the current panel can take a given width. It first applies the frame rule
    ''' from panel 0, and then, only if that passed, applies the rules of the placed tiles. Example:
    ''' a non-Door panel whose frame style is neither W nor U, at width 54, gives False and the tile
    ''' scan is skipped. A Standard panel at width 42 with a placed Wood tile gives True.
    ''' </summary>
    Private Function WidthOK(ByVal TheWidth As Integer) As Boolean
        WidthOK = True

        ' Door panels accept exactly 36 and no other width.
        If cPanel(0).Type = cTLEPanel.PanelTypes.Door Then
            If TheWidth <> 36 Then
                WidthOK = False
            End If
        Else
            Select Case cPanel(0).panelFrameStyle
                ' Frame styles W and U accept any width. Every other style rejects only 54 and 60.
                Case cTLEPanel.PanelFrameStyles.W, cTLEPanel.PanelFrameStyles.U
                    WidthOK = True
                Case Else
                    Select Case TheWidth
                        Case 54, 60
                            WidthOK = False
                        Case Else
                            WidthOK = True
                    End Select
            End Select
        End If
        If WidthOK Then
            ' Walks all 15 tiles, but only tiles whose Placed flag is set take part in the check.
            For I As Short = 0 To 14
                If cTile(I).Placed Then
                    ' A placed tile flagged as special ends the check at once with True. Tiles
                    ' after it are not looked at.
                    If cTile(I).Specials.special Then
                        Return True
                    End If

                    Select Case cTile(I).Type
                        ' Wood, baseboard, power/comm and floor-flush tiles limit the panel to the
                        ' widths 24, 30, 36, 42 and 48.
                        Case TLEPAD.TileTypes.Wood, TLEPAD.TileTypes.Wood_Corridor, TLEPAD.TileTypes.BaseBoard, TLEPAD.TileTypes.Wood_PowerComm, _
                        TLEPAD.TileTypes.Architectural_FloorFlush, TLEPAD.TileTypes.Fabric_FloorFlush, TLEPAD.TileTypes.BaseBoard_Corridor, _
                        TLEPAD.TileTypes.Acoustic_FloorFlush
                            Select Case TheWidth
                                Case 24, 30, 36, 42, 48
                                    WidthOK = True
                                Case Else
                                    Return False
                            End Select
                        Case TLEPAD.TileTypes.Acoustic_Corridor, TLEPAD.TileTypes.Acoustic, TLEPAD.TileTypes.Fabric, TLEPAD.TileTypes.Fabric_Corridor
                            ' TileHeight is compared by its underlying enum value. Acoustic and
                            ' fabric tiles at 108 or more cap the width at 48, while shorter ones
                            ' end the check with True right away.
                            If cTile(I).TileHeight >= 108 Then
                                If TheWidth <= 48 Then
                                    WidthOK = True
                                Else
                                    Return False
                                End If
                            Else
                                Return True
                            End If
                        Case Else : WidthOK = True
                    End Select
                End If
            Next I
        End If
    End Function

    ''' <summary>
    ''' Zeroes every level boundary, so that any level the current panel type does not define stays
    ''' at 0 after SetupPanelLevel runs.
    ''' </summary>
    Private Sub ClearTileLevel()
        Tile_Level1 = 0
        Tile_Level2 = 0
        Tile_Level3 = 0
        Tile_Level4 = 0
        Tile_Level5 = 0
        Tile_Level6 = 0
        BaseBoardLevel = 0
    End Sub
    ''' <summary>
    ''' Computes the vertical form coordinates (frame Top plus panelTop) that separate the tile
    ''' stacking levels, for use by CheckTileLevel. Level 1 is the lowest band and each higher level
    ''' has a smaller Y. Example: with Outsidepanel(0) at Top 200, Height 135 and panelTop 50,
    ''' BaseBoardLevel is 386. A Standard PH_36 panel then gets Tile_Level1 = 251, and with a
    ''' visible Outsidepanel(1) of height 90, Tile_Level2 = 161.
    ''' </summary>
    Private Sub SetupPanelLevel()

        ClearTileLevel()
        ' The baseboard line sits one pixel below the bottom edge of the lowest frame. It is the
        ' lower limit of the level 1 band.
        BaseBoardLevel = Outsidepanel(0).Top + Outsidepanel(0).Height + Me.panelTop + 1

        If cPanel(0).Type = cTLEPanel.PanelTypes.Standard Then
            If cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_36 Or cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_30 Then
                Tile_Level1 = Outsidepanel(0).Top + Me.panelTop + 1
                ' Each extra stacked frame adds one level, which is its height above the previous
                ' line. The nesting means a hidden frame also stops every frame above it from
                ' adding a level.
                If Outsidepanel(1).Visible Then
                    Tile_Level2 = Tile_Level1 - Outsidepanel(1).Height
                    If Outsidepanel(2).Visible Then
                        Tile_Level3 = Tile_Level2 - Outsidepanel(2).Height
                        If Outsidepanel(3).Visible Then
                            Tile_Level4 = Tile_Level3 - Outsidepanel(3).Height
                        End If
                    End If
                End If
            Else
                'Standard PH_42
                If cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_42 Then
                    ' For Standard PH_42, level 1 starts 18 pixels below the top of the base frame
                    ' and level 2 starts at that top, so the base frame holds two levels.
                    Tile_Level2 = Outsidepanel(0).Top + Me.panelTop + 1
                    Tile_Level1 = Outsidepanel(0).Top + Me.panelTop + 18 + 1
                ElseIf cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_51 Then
                    'Standard PH_51
                    Tile_Level1 = Outsidepanel(0).Top + Me.panelTop + 45 + 1
                    Tile_Level2 = Tile_Level1 - 45
                ElseIf cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_66 Then
                    'Standard PH_66
                    Tile_Level1 = Outsidepanel(0).Top + Me.panelTop + 90 + 1
                    Tile_Level2 = Tile_Level1 - 90
                End If

                If Outsidepanel(1).Visible Then
                    Tile_Level3 = Tile_Level2 - Outsidepanel(1).Height
                    If Outsidepanel(2).Visible Then
                        Tile_Level4 = Tile_Level3 - Outsidepanel(2).Height
                        If Outsidepanel(3).Visible Then
                            Tile_Level5 = Tile_Level4 - Outsidepanel(3).Height
                        End If
                    End If
                End If
            End If
        ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Segmented Then
            ' Segmented panels always place level 1 45 pixels above the bottom of the base frame.
            ' Level 2 is the frame top for PH_30, and otherwise another 45 up.
            Tile_Level1 = Outsidepanel(0).Top + Outsidepanel(0).Height - 45 + Me.panelTop + 1
            If cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_30 Then
                Tile_Level2 = Outsidepanel(0).Top + Me.panelTop + 1
            Else
                Tile_Level2 = Tile_Level1 - 45
            End If

            If cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_36 Or cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_30 Then
                If Outsidepanel(1).Visible Then
                    Tile_Level3 = Tile_Level2 - Outsidepanel(1).Height
                    If Outsidepanel(2).Visible Then
                        Tile_Level4 = Tile_Level3 - Outsidepanel(2).Height
                        If Outsidepanel(3).Visible Then
                            Tile_Level5 = Tile_Level4 - Outsidepanel(3).Height
                        End If
                    End If
                End If
            ElseIf cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_42 Then
                'Segmented PH_42
                Tile_Level3 = Outsidepanel(0).Top + Me.panelTop + 1
                If Outsidepanel(1).Visible Then
                    Tile_Level4 = Tile_Level3 - Outsidepanel(1).Height
                    If Outsidepanel(2).Visible Then
                        Tile_Level5 = Tile_Level4 - Outsidepanel(2).Height
                    End If
                End If
            ElseIf cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_51 Then
                'Segmented PH_51
                Tile_Level3 = Tile_Level2 - 45
                If Outsidepanel(1).Visible Then
                    Tile_Level4 = Tile_Level3 - Outsidepanel(1).Height
                    If Outsidepanel(2).Visible Then
                        Tile_Level5 = Tile_Level4 - Outsidepanel(2).Height
                    End If
                End If
            ElseIf cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_66 Then
                'Segmented PH_66
                Tile_Level3 = Tile_Level2 - 45
                Tile_Level4 = Tile_Level3 - 45
                If Outsidepanel(1).Visible Then
                    Tile_Level5 = Tile_Level4 - Outsidepanel(1).Height
                    If Outsidepanel(2).Visible Then
                        Tile_Level6 = Tile_Level5 - Outsidepanel(2).Height
                    End If
                End If
            End If
        ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Semi_Segmented Then
            ' Semi-segmented panels start level 1 90 pixels above the base frame bottom and step
            ' up two more 45-pixel bands before any stacked frame.
            Tile_Level1 = Outsidepanel(0).Top + Outsidepanel(0).Height + Me.panelTop - 90 + 1
            Tile_Level2 = Tile_Level1 - 45
            Tile_Level3 = Tile_Level2 - 45
            If Outsidepanel(1).Visible Then
                Tile_Level4 = Tile_Level3 - Outsidepanel(1).Height
                If Outsidepanel(2).Visible Then
                    Tile_Level5 = Tile_Level4 - Outsidepanel(2).Height
                End If
            End If

        ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.SegmentedRail Then
            ' Segmented rail panels start level 1 72 pixels above the base frame bottom, with
            ' level 2 only 18 pixels higher. The height-specific steps above that follow the
            ' Segmented layout.
            Tile_Level1 = Outsidepanel(0).Top + Outsidepanel(0).Height - 72 + Me.panelTop + 1
            Tile_Level2 = Tile_Level1 - 18
            If cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_36 Then
                If Outsidepanel(1).Visible Then
                    Tile_Level3 = Tile_Level2 - Outsidepanel(1).Height
                    If Outsidepanel(2).Visible Then
                        Tile_Level4 = Tile_Level3 - Outsidepanel(2).Height
                        If Outsidepanel(3).Visible Then
                            Tile_Level5 = Tile_Level4 - Outsidepanel(3).Height
                        End If
                    End If
                End If
            ElseIf cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_42 Then
                'Segmented PH_42
                Tile_Level3 = Outsidepanel(0).Top + Me.panelTop + 1
                If Outsidepanel(1).Visible Then
                    Tile_Level4 = Tile_Level3 - Outsidepanel(1).Height
                    If Outsidepanel(2).Visible Then
                        Tile_Level5 = Tile_Level4 - Outsidepanel(2).Height
                    End If
                End If
            ElseIf cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_51 Then
                'Segmented PH_51
                Tile_Level3 = Tile_Level2 - 45
                If Outsidepanel(1).Visible Then
                    Tile_Level4 = Tile_Level3 - Outsidepanel(1).Height
                    If Outsidepanel(2).Visible Then
                        Tile_Level5 = Tile_Level4 - Outsidepanel(2).Height
                    End If
                End If
            ElseIf cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_66 Then
                'Segmented PH_66
                Tile_Level3 = Tile_Level2 - 45
                Tile_Level4 = Tile_Level3 - 45
                If Outsidepanel(1).Visible Then
                    Tile_Level5 = Tile_Level4 - Outsidepanel(1).Height
                    If Outsidepanel(2).Visible Then
                        Tile_Level6 = Tile_Level5 - Outsidepanel(2).Height
                    End If
                End If
            End If
        Else
            ' Every other panel type takes its levels only from the stacked frames, starting at
            ' the top of Outsidepanel(1). If that frame is hidden, all levels stay 0.
            If Outsidepanel(1).Visible Then
                Tile_Level1 = Outsidepanel(1).Top + Me.panelTop + 1
                If Outsidepanel(2).Visible Then
                    Tile_Level2 = Tile_Level1 - Outsidepanel(2).Height
                    If Outsidepanel(3).Visible Then
                        Tile_Level3 = Tile_Level2 - Outsidepanel(3).Height
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Maps a tile's top Y to a level from 1 to 6, or to 0 when no band matches. Each band runs
    ''' from 3 pixels above its level line up to the line of the level below. The tests run from
    ''' level 1 upward and the first match wins. Example with Tile_Level1 = 251, Tile_Level2 = 161
    ''' and BaseBoardLevel = 386: tileTop 249 gives 1, tileTop 200 gives 2, and tileTop 384 gives
    ''' none of 1 or 2. A level left at 0 has a band reaching from -3 up to the next lower line.
    ''' </summary>
    Public Function CheckTileLevel(ByVal tileTop As Integer) As Short
        If (tileTop >= Tile_Level1 - 3 And tileTop < BaseBoardLevel - 3) Then
            Return 1
        ElseIf tileTop >= Tile_Level2 - 3 And tileTop < Tile_Level1 Then
            Return 2
        ElseIf tileTop >= Tile_Level3 - 3 And tileTop < Tile_Level2 Then
            Return 3
        ElseIf tileTop >= Tile_Level4 - 3 And tileTop < Tile_Level3 Then
            Return 4
        ElseIf tileTop >= Tile_Level5 - 3 And tileTop < Tile_Level4 Then
            Return 5
        ElseIf tileTop >= Tile_Level6 - 3 And tileTop < Tile_Level5 Then
            Return 6
        End If
        Return 0

    End Function
    ''' <summary>
    ''' Returns the index of the first visible inner panel, tested from 0 to 3, whose top (in form
    ''' coordinates) is at or above the tile's top. When nothing matches it also returns 0, so a
    ''' result of 0 does not by itself prove that Insidepanel(0) matched.
    ''' </summary>
    Public Function CheckTileStackOnLevel(ByVal index As Integer) As Short
        If cTile(index).Top >= Insidepanel(0).Top + Me.panelTop And Insidepanel(0).Visible Then
            Return 0
        ElseIf cTile(index).Top >= Insidepanel(1).Top + Me.panelTop And Insidepanel(1).Visible Then
            Return 1
        ElseIf cTile(index).Top >= Insidepanel(2).Top + Me.panelTop And Insidepanel(2).Visible Then
            Return 2
        ElseIf cTile(index).Top >= Insidepanel(3).Top + Me.panelTop And Insidepanel(3).Visible Then
            Return 3
        Else
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Resets the special-part data of one panel to its empty state. The width goes back to the
    ''' same "xx" value that SetBaseFrameInfo passes as the width to FindPartNumber_Panel.
    ''' </summary>
    Private Sub ClearAddOnSpecials(ByVal I As Integer)
        With cPanel(I)
            .Special.sWidth = "xx"
            .Special.sPartnumber = ""
            .Special.sPartDescription = ""
            .Special.sSIFNote = ""
            .Special.sReportNote = ""
            .Special.sListPrice = ""
            .Special.special = False
        End With
    End Sub
    ''' <summary>
    ''' Only panel 0 carries top-trim special data, so this always works on cPanel(0).
    ''' </summary>
    Private Sub ClearTopTrimSpecials()
        With cPanel(0)
            .SpecialTopTrim.sWidth = "xx"
            .SpecialTopTrim.sPartnumber = ""
            .SpecialTopTrim.sPartDescription = ""
            .SpecialTopTrim.sSIFNote = ""
            .SpecialTopTrim.sReportNote = ""
            .SpecialTopTrim.sListPrice = ""
            .SpecialTopTrim.special = False
        End With
    End Sub
    ''' <summary>
    ''' Returns the whole design to an empty frame. The order is: clear the tiles, the part-number
    ''' list and the add-ons, clear the exploded-frame image, hide the property labels, reset the
    ''' stacking and file flags and the panel-type display, and then blank each of the four frame
    ''' panels.
    ''' </summary>
    Private Sub ClearFrame()
        ClearAllTiles()
        ClearPartnumberList()
        RemoveAllAddOns()
        ClearExFrameImage()
        ShowTileProperties(False)
        Stack_Ok = True
        FileOpened = False
        bool24inchadded = False
        bool30inchadded = False
        bool21inchadded = False
        bool12inchadded = False
        bmpPanelType = Nothing
        txtPanelTypeDescription.Text = ""
        lblPanelType.Visible = False
        pnlTopTrim.Visible = False

        ' All four frame panels are hidden and lose their part number, TFR and special data. The
        ' top-trim specials are cleared with them.
        For I As Integer = 0 To 3
            With cPanel(I)
                .Visible = False
                cPanel(I).PartNumber = ""
                cPanel(I).TFR = ""
                ClearAddOnSpecials(I)
                ClearTopTrimSpecials()
            End With
        Next
        lblTopTrim.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Clears selected frame options and top-trim options. Both flags default to True, so a bare
    ''' call clears both. Passing False for either one leaves that group untouched.
    ''' </summary>
    Private Sub ClearFrameOptions(Optional ByVal toptrim As Boolean = True, Optional ByVal frame As Boolean = True)


        If frame = True Then
            For I As Integer = 0 To 3
                With cPanel(I)
                    ' Each of the four frames drops its option counters, levels and option text,
                    ' and is marked incomplete with the Incomplete picture. As a result, options
                    ' must be chosen again before the frame counts as complete.
                    .sifData = Nothing
                    .FrameON_Counter = 0
                    .GTable_Counter = 0
                    .FrameON_Level = Nothing
                    .FrameOptions = ""
                    .FrameOptionDescriptions = ""
                    .Complete = False
                    outsidePic(I).Image = My.Resources.Incomplete
                End With
            Next
        End If
        If toptrim = True Then
            ' Top trim exists only on panel 0, so only its option state and picture are reset.
            With cPanel(0)
                .TopTrimON_Counter = 0
                .TopTrim_Gtable_Counter = 0
                .TopTrimON_Level = Nothing
                .TopTrimOption = Nothing
                .TopTrimOptions = ""
                .TopTrimOptiondescriptions = ""
                .TopTrimOptionComplete = False
                picTopTrimOption.Image = My.Resources.Incomplete
            End With
        End If
    End Sub

    ''' <summary>
    ''' Clears all 15 tiles created by SetControlArray. The property labels end up hidden, as
    ''' ShowTileProperties(False) runs on every pass.
    ''' </summary>
    Private Sub ClearAllTiles()
        For I As Short = 0 To 14
            ClearTile(I)
            Call ShowTileProperties(False)
        Next I
    End Sub
    ''' <summary>
    ''' With True, copies the type, side, level, height, color, stack location and part number of
    ''' cTile(Index) into the property labels and shows them. Index defaults to tile 0. With False,
    ''' blanks and hides the same labels. lblPropPanelWidth is only shown or hidden here, and its
    ''' text is not changed.
    ''' </summary>
    Public Sub ShowTileProperties(ByVal ProVisible As Boolean, Optional ByVal Index As Integer = 0)
        If ProVisible Then
            lblPropPanelType.Text = ConvertTileType_TT_STR(cTile(Index).Type)
            lblPropPanelSide.Text = cTile(Index).PanelLocation.ToString
            lblPropPanelLevel.Text = cTile(Index).Level
            ' Example: a tile whose height converts to the text "42" shows as "42 in.".
            lblPropPanelHeight.Text = ConvertTileHeight_TH_STR(cTile(Index).TileHeight) & " in."
            lblPropPanelColor.BackColor = cTile(Index).ButtonColor

            lblPropPanelLocation.Text = cTile(Index).tStackOnLevelSTR
            lblPropPanelPartnum.Text = cTile(Index).PartNumber

            lblPropPanelType.Visible = True
            lblPropPanelSide.Visible = True
            lblPropPanelLevel.Visible = True
            lblPropPanelHeight.Visible = True
            lblPropPanelColor.Visible = True
            lblPropPanelLocation.Visible = True
            lblPropPanelWidth.Visible = True
            lblPropPanelPartnum.Visible = True
        Else
            lblPropPanelType.Text = ""
            lblPropPanelSide.Text = ""
            lblPropPanelLevel.Text = ""
            lblPropPanelHeight.Text = ""
            ' Assigning Nothing gives Color.Empty, which makes the label fall back to its default
            ' back color rather than keep the tile's color.
            lblPropPanelColor.BackColor = Nothing
            lblPropPanelLocation.Text = ""
            lblPropPanelPartnum.Text = ""

            lblPropPanelType.Visible = False
            lblPropPanelSide.Visible = False
            lblPropPanelLevel.Visible = False
            lblPropPanelHeight.Visible = False
            lblPropPanelColor.Visible = False
            lblPropPanelPartnum.Visible = False
            lblPropPanelLocation.Visible = False
            lblPropPanelWidth.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Sets up panel 0 as the base frame for its current type. The pnltype argument is used only to
    ''' pick the exploded-frame image, while type setup, heights, the part number and the label all
    ''' read cPanel(0).Type.
    ''' </summary>
    Private Sub SetBaseFrameInfo(ByVal pnltype As cTLEPanel.PanelTypes, Optional ByVal newPanel As Boolean = False)
        cPanel(0).Index = 0
        setBasePanelTypes(cPanel(0).Type)
        SetExFrameImage(pnltype)
        ' Frame heights are set before the part-number lookup, which is keyed on the type, the
        ' height text and the "xx" width value.
        SetPanelFrameHeights(0, cPanel(0).pHeight)
        cPanel(0).PartNumber = FindPartNumber_Panel(cPanel(0).Type, _
                                    ConvertPanelHeight_PH_STR(cPanel(0).pHeight, cPanel(0).Type), "xx")
        ' For a brand-new panel, only the TFR value is filled in and no option or catalog window
        ' is shown. Otherwise the option window takes priority. When that window is off, the
        ' catalog view is refreshed if it is active, and then the TFR and the listed part number
        ' are updated.
        If Not newPanel Then
            If ShowOptionWindow Then
                ShowPanelOption(True, False, False)
            Else
                If boolCatalogView = True Then
                    CatalogView_Panel(0, boolCatalogView, False, False)
                End If
                cPanel(0).TFR = LN_Value_TFR(0)
                SetListPanelPartnumber(0)
            End If
        Else
            cPanel(0).TFR = LN_Value_TFR(0)
        End If
        SetPanelTypeLabel()
    End Sub
    ''' <summary>
    ''' Writes a readable type name into lblPanelType. For the four frame types it adds the frame
    ''' style name and a code built from "KP", the style enum name and a letter for the type.
    ''' Example: a Standard panel with style W reads "Standard Panel - " plus the converted style
    ''' name, followed by " (KPWT)". Door and add-on panels get no code, and any other type leaves
    ''' the label blank.
    ''' </summary>
    Private Sub SetPanelTypeLabel()
        lblPanelType.Text = ""
        Select Case cPanel(0).Type
            Case cTLEPanel.PanelTypes.Standard : lblPanelType.Text = "Standard " & "Panel - " & ConvertPanelFrameStyle_Str(cPanel(0).panelFrameStyle) & " (KP" & cPanel(0).panelFrameStyle.ToString & "T)"
            Case cTLEPanel.PanelTypes.Segmented : lblPanelType.Text = "Segmented " & "Panel  - " & ConvertPanelFrameStyle_Str(cPanel(0).panelFrameStyle) & " (KP" & cPanel(0).panelFrameStyle.ToString & "C)"
            Case cTLEPanel.PanelTypes.SegmentedRail : lblPanelType.Text = "Segmented - 30''Rail " & "Panel  - " & ConvertPanelFrameStyle_Str(cPanel(0).panelFrameStyle) & " (KP" & cPanel(0).panelFrameStyle.ToString & "L)"
            Case cTLEPanel.PanelTypes.Semi_Segmented : lblPanelType.Text = "Semi - Segmented " & "Panel - " & ConvertPanelFrameStyle_Str(cPanel(0).panelFrameStyle) & " (KP" & cPanel(0).panelFrameStyle.ToString & "S)"
            Case cTLEPanel.PanelTypes.Door : lblPanelType.Text = "Door " & "Panel"
            Case cTLEPanel.PanelTypes.Non_Symmetric : lblPanelType.Text = "Non Symmetric " & "Add-On Panel"
            Case cTLEPanel.PanelTypes.Symmetric : lblPanelType.Text = "Symmetric " & "Add-On Panel"
            Case Else
                lblPanelType.Text = ""
        End Select

    End Sub

End Class
