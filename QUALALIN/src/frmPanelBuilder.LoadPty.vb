Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "Panel Type: .pty"

    ''' <summary>
    ''' Reads a saved panel-type file, which is INI text read key by key through INI_Read, and
    ''' rebuilds the form from it in a set order: header, base panel with its top trim, add-on
    ''' panel, tiles, colours, notes. It returns True only when it reaches the end. Every early exit
    ''' returns the Boolean default, False, with the form already cleared and perhaps partly filled.
    ''' </summary>
    Private Function Load_PTY(ByVal FilePath As String) As Boolean
        ' With this in force, a statement that raises an error is skipped and the next one runs. A
        ' CInt on a missing or non-numeric value therefore leaves its field unchanged, and the
        ' load carries on.
        On Error Resume Next
        Dim PTheight As Integer
        Dim PType As Integer
        Dim Level As Integer
        Dim OptionX As Short
        Dim Y As Short
        Dim MC As MouseEventArgs = Nothing
        Me.Cursor = Cursors.WaitCursor
        ' The form is cleared before the path and header are checked, so a failed load still
        ' leaves an empty design.
        ClearAll()
        If FilePath = "" Then
            MsgBox("No file path specified to load from.", MsgBoxStyle.Exclamation, "  No Load Path Specified")
            Cursor = Cursors.Default
            Exit Function
        ElseIf Dir(FilePath) = "" Then
            MsgBox(FilePath & vbCr & "This file could not be located to load.", MsgBoxStyle.Exclamation, "  File Not Found")
            Cursor = Cursors.Default
            Exit Function
        End If
        ' The header name must equal this exact text, or the file is rejected before any design
        ' value is read.
        If INI_Read("PanelBuilder Info", "Name", (FilePath), "") <> "ProjectPanel for Selrilia District" Then
            MsgBox(FilePath & vbCr & "is not a valid file of ProjectPanel.", MsgBoxStyle.Exclamation, "  Invalid Save File")
            Cursor = Cursors.Default
            Exit Function
        End If
        strPanelTypeName = INI_Read("PanelBuilder Info", "Panel Type", (FilePath), "")
        cboTypes.Text = strPanelTypeName
        txtPanelTypeDescription.Text = INI_Read("PanelBuilder Info", "Panel Type Discription", (FilePath), "")
        lblBaseHeight.Text = INI_Read("Panels", "Base Height", (FilePath), "")
        lblTotalHeight.Text = INI_Read("Panels", "Total Height", (FilePath), "")
        lblAddOnHeight.Text = INI_Read("Panels", "Total Stack Height", (FilePath), "")
        '-----Tag2 -----
        strsifTag2 = INI_Read("Panels", "strSifTag2", (FilePath), "")
        ' The value read into strsifTag2 is shown as it is, and an empty string is used when the
        ' key is absent.
        txtTag2.Text = strsifTag2
        ' The top trim settings are held on the base panel, cPanel(0), and not on an add-on.
        With cPanel(0)
            '---------special
            If UCase(INI_Read("Panels", "Top Trim Special", (FilePath), "")) = "TRUE" Then
                .SpecialTopTrim.special = True
            Else
                .SpecialTopTrim.special = False
            End If
            ' The special width, descriptions, notes, price and part number are read only for a
            ' special trim, so a plain trim keeps whatever ClearAll left.
            If .SpecialTopTrim.special Then
                .SpecialTopTrim.sWidth = INI_Read("Panels", "Top Trim Special Width", (FilePath), "")
                .SpecialTopTrim.sPartDescription = INI_Read("Panels", "Top Trim Special PartDesc", (FilePath), "")
                .SpecialTopTrim.sReportNote = INI_Read("Panels", "Top Trim Special ReportNote", (FilePath), "")
                .SpecialTopTrim.sSIFNote = INI_Read("Panels", "Top Trim Special SifNote", (FilePath), "")
                .SpecialTopTrim.sListPrice = INI_Read("Panels", "Top Trim Special ListPrice", (FilePath), "")
                .SpecialTopTrim.sPartnumber = INI_Read("Panels", "Top Trim Special CustomerRequest", (FilePath), "")
            End If
            '----------TopTrim------------
            .TopTrim = CInt(INI_Read("Panels", "pTopTrim", (FilePath), ""))
            ' The completion flag is stored as text, so it is only as reliable as the saved "True"
            ' or "False" string.
            .TopTrimOptionComplete = INI_Read("Panels", 0 & "_trON_Complete", (FilePath), "")
            .TopTrimON_Counter = ConvertStrToInt(INI_Read("Panels", 0 & "_" & PTheight & "_trON_Counter", (FilePath), ""))
            ' This counter is the number of option groups. Each group's option count is read below
            ' into TopTrimON_Level.
            .TopTrim_Gtable_Counter = ConvertStrToInt(INI_Read("Panels", 0 & "_trGtable_Counter", (FilePath), ""))
            If .TopTrim_Gtable_Counter > 0 Then
                ' ReDim with upper bound N makes indices 0 to N, and slot 0 is never used. For a
                ' counter of 3, the keys read are 0_1_trON_G_Counter, 0_2_trON_G_Counter and
                ' 0_3_trON_G_Counter.
                ReDim .TopTrimON_Level(.TopTrim_Gtable_Counter)
                For PTheight = 1 To .TopTrim_Gtable_Counter
                    .TopTrimON_Level(PTheight) = ConvertStrToInt(INI_Read("Panels", 0 & "_" & PTheight & "_trON_G_Counter", (FilePath), ""))
                Next
            End If

            .TopTrimOption.PD = INI_Read("Panels", 0 & "_" & PTheight & "_trPD", (FilePath), "")
            .TopTrimOption.PL = INI_Read("Panels", 0 & "_" & PTheight & "_trPL", (FilePath), "")
            .TopTrimOption.WT = INI_Read("Panels", 0 & "_" & PTheight & "_trWT", (FilePath), "")
            .TopTrimOption.PZ = INI_Read("Panels", 0 & "_" & PTheight & "_trPZ", (FilePath), "")
            .TopTrimOption.IM = INI_Read("Panels", 0 & "_" & PTheight & "_trIM", (FilePath), "")
            .TopTrimOption.CG = INI_Read("Panels", 0 & "_" & PTheight & "_trCG", (FilePath), "")
            .TopTrimOption.VO = INI_Read("Panels", 0 & "_" & PTheight & "_trVO", (FilePath), "")
            ' The option arrays are rebuilt, and a status icon shown, only when at least one
            ' option number was saved. Otherwise the icon is blanked.
            If .TopTrimON_Counter > 0 Then
                ' The first dimension is the group and the second the level within it.
                ' TopTrimON_Counter bounds the second dimension, so no group's level count may
                ' exceed it or the write falls outside the array.
                ReDim .TopTrimOption.ONs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)
                ReDim .TopTrimOption.ODs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)
                ReDim .TopTrimOption.OGs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)
                ReDim .TopTrimOption.OLs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)
                For PType = 1 To .TopTrim_Gtable_Counter
                    ' For example, with groups 2, ON counter 5 and levels 3 and 2, the loop reads
                    ' keys 0_1_1 to 0_1_3 and 0_2_1 to 0_2_2, each with the _trON, _trOD, _trOG
                    ' and _trOL suffixes.
                    For Level = 1 To .TopTrimON_Level(PType)
                        .TopTrimOption.ONs(PType, Level) = INI_Read("Panels", 0 & "_" & PType & "_" & Level & "_trON", (FilePath), "")
                        .TopTrimOption.ODs(PType, Level) = INI_Read("Panels", 0 & "_" & PType & "_" & Level & "_trOD", (FilePath), "")
                        .TopTrimOption.OGs(PType, Level) = INI_Read("Panels", 0 & "_" & PType & "_" & Level & "_trOG", (FilePath), "")
                        .TopTrimOption.OLs(PType, Level) = INI_Read("Panels", 0 & "_" & PType & "_" & Level & "_trOL", (FilePath), "")
                    Next
                Next
                ' The icon follows the saved completion flag only when options exist.
                If .TopTrimOptionComplete = True Then
                    picTopTrimOption.Image = My.Resources.Complete
                Else : picTopTrimOption.Image = My.Resources.Incomplete
                End If
            Else
                picTopTrimOption.Image = Nothing
            End If
        End With
        '----------------------------------------END-Top-Trim-Stuff------------------------------------------------------
        SetPanelOptionLabel()
        'Panel One values
        'Stack ON Panel
        For OptionX = 0 To 1
            ' Index 0 is the base panel and index 1 the one stacked add-on. This check needs the
            ' exact text "True", unlike the UCase check used for specials.
            If INI_Read("Panels", OptionX & "_Visible", (FilePath), "") = "True" Then
                With cPanel(OptionX)
                    ' The type is stored as a number and turned back into the panel-type enum
                    ' before any other setting uses it.
                    .Type = ConvertPanelType_STR_PT(ConvertStrToInt(INI_Read("Panels", OptionX & "_pType", (FilePath), "")))
                    .pHeight = ConvertPanelHeight_STR_PH(INI_Read("Panels", OptionX & "_pHeightSTR", (FilePath), ""))
                    .FrameON_Counter = ConvertStrToInt(INI_Read("Panels", OptionX & "_pONCounter", (FilePath), ""))
                    .GTable_Counter = ConvertStrToInt(INI_Read("Panels", OptionX & "_pGtableCounter", (FilePath), ""))
                    ' This uses the same 1-based group-count layout as the top trim, with keys
                    ' such as 0_2_pONGtableCounter for group 2 of the base panel.
                    If .GTable_Counter > 0 Then
                        ReDim .FrameON_Level(.GTable_Counter)
                        For PTheight = 1 To .GTable_Counter
                            .FrameON_Level(PTheight) = ConvertStrToInt(INI_Read("Panels", OptionX & "_" & PTheight & "_pONGtableCounter", (FilePath), ""))
                        Next
                    End If
                    .Complete = INI_Read("Panels", OptionX & "_pComplete", (FilePath), "")
                    If .Complete = True Then
                        outsidePic(OptionX).Image = My.Resources.Complete
                    Else : outsidePic(OptionX).Image = My.Resources.Incomplete
                    End If
                    .sifdata.PD = INI_Read("Panels", OptionX & "_pPD", (FilePath), "")
                    .sifdata.PL = INI_Read("Panels", OptionX & "_pPL", (FilePath), "")
                    .sifdata.WT = INI_Read("Panels", OptionX & "_pWT", (FilePath), "")
                    .sifdata.PZ = INI_Read("Panels", OptionX & "_pPZ", (FilePath), "")
                    .sifdata.IM = INI_Read("Panels", OptionX & "_pIM", (FilePath), "")
                    .sifdata.CG = INI_Read("Panels", OptionX & "_pCG", (FilePath), "")
                    .sifdata.VO = INI_Read("Panels", OptionX & "_pVO", (FilePath), "")
                    ' Options are stored per group and level in the same shape as the top trim
                    ' arrays.
                    If .FrameON_Counter > 0 Then
                        ReDim .sifdata.ONs(.GTable_Counter, .FrameON_Counter)
                        ReDim .sifdata.ODs(.GTable_Counter, .FrameON_Counter)
                        ReDim .sifdata.OGs(.GTable_Counter, .FrameON_Counter)
                        ReDim .sifdata.OLs(.GTable_Counter, .FrameON_Counter)
                        For PType = 1 To .GTable_Counter
                            For Level = 1 To .FrameON_Level(PType)
                                .sifdata.ONs(PType, Level) = INI_Read("Panels", OptionX & "_" & PType & "_" & Level & "_pON", (FilePath), "")
                                .sifdata.ODs(PType, Level) = INI_Read("Panels", OptionX & "_" & PType & "_" & Level & "_pOD", (FilePath), "")
                                ' The option numbers and descriptions are appended to any existing
                                ' text, each followed by a space. Options "A" and "B" give "A B ".
                                .FrameOptions &= (cPanel(OptionX).sifdata.ONs(PType, Level)) & " "
                                .FrameOptionDescriptions &= (cPanel(OptionX).sifdata.ODs(PType, Level)) & " "
                                .sifdata.OGs(PType, Level) = INI_Read("Panels", OptionX & "_" & PType & "_" & Level & "_pOG", (FilePath), "")
                                .sifdata.OLs(PType, Level) = INI_Read("Panels", OptionX & "_" & PType & "_" & Level & "_pOL", (FilePath), "")
                            Next
                        Next
                    Else
                        ' A panel with no saved option numbers is always shown as incomplete,
                        ' whatever its saved completion flag says.
                        outsidePic(OptionX).Image = My.Resources.Incomplete
                    End If
                End With
                'Add-ON Panel
                If OptionX = 0 Then
                    ' The base panel's frame info and part number are set first, because the
                    ' add-on at index 1 is stacked onto cPanel(0) in the next pass.
                    SetBaseFrameInfo(cPanel(0).Type, False, False)
                    'set panel partnumber
                    cPanel(0).PartNumber = FindPartNumber_Panel(cPanel(0).Type, ConvertPanelHeight_PH_STR(cPanel(0).pHeight), "xx")
                    'set listpanel Partnumber
                    SetListPanelPartnumber(0, cPanel(0).PartNumber)
                    ' Checking the panel tab group comes before choosing a sub-tab. The window
                    ' types match a case that sets nothing, so the current sub-tab is kept.
                    TabG_9.Checked = True ' Set Panel-Tab
                    Select Case cPanel(0).Type
                        Case cBELROLIOPanel.PanelTypes.Elevated_Panel_Wall
                            Tab_Page(9).SelectedTab = tbElevatedPanelWall
                        Case cBELROLIOPanel.PanelTypes.Flush_Panel_Wall
                            Tab_Page(9).SelectedTab = tbFlushPanelWall
                        Case cBELROLIOPanel.PanelTypes.Convertible_Panel_Wall
                            Tab_Page(9).SelectedTab = tbConvertiblePanelWall
                        Case cBELROLIOPanel.PanelTypes.Flush_FH_Window_DG, cBELROLIOPanel.PanelTypes.Flush_FH_Window_SG, cBELROLIOPanel.PanelTypes.Elevated_FH_Window_DG, cBELROLIOPanel.PanelTypes.Elevated_FH_Window_SG, cBELROLIOPanel.PanelTypes.AddOn_Window_SG, cBELROLIOPanel.PanelTypes.AddOn_Window_DG
                    End Select
                Else
                    ' The add-on is registered on the base panel. The code then treats
                    ' cPanel(cPanel(0).StackOnCount) as the newly stacked panel for its image,
                    ' heights and part number.
                    cPanel(0).AddOn_Add(cPanel(OptionX).pHeight, cPanel(OptionX).Type)
                    SetExFrameImage(cPanel(cPanel(0).StackOnCount).Type)
                    SetPanelFrameHeights(cPanel(0).StackOnCount, cPanel(cPanel(0).StackOnCount).pHeight)
                    ' Each add-on height maps to a fixed SetAddOnInfo index from 0 to 5; for
                    ' example, PH_22 gives 3. A height outside these six makes no call.
                    Select Case cPanel(OptionX).pHeight
                        Case cBELROLIOPanel.PanelHeights.PH_9 : SetAddOnInfo(0, OptionX)
                        Case cBELROLIOPanel.PanelHeights.PH_13 : SetAddOnInfo(1, OptionX)
                        Case cBELROLIOPanel.PanelHeights.PH_15 : SetAddOnInfo(2, OptionX)
                        Case cBELROLIOPanel.PanelHeights.PH_22 : SetAddOnInfo(3, OptionX)
                        Case cBELROLIOPanel.PanelHeights.PH_24 : SetAddOnInfo(4, OptionX)
                        Case cBELROLIOPanel.PanelHeights.PH_37 : SetAddOnInfo(5, OptionX)
                    End Select
                    'set listpanel Partnumber
                    SetListPanelPartnumber(cPanel(0).StackOnCount, cPanel(cPanel(0).StackOnCount).PartNumber)
                End If
            End If
        Next
        ' The combined height comes from the label text loaded earlier, not from adding up the
        ' panel heights.
        cPanel(0).pHeightTotal = ConvertPanelHeight_STR_PH(lblTotalHeight.Text)
        '------------------------------------------------
        'Tile Values
        Dim tIndex As Short = 0
        ' The file holds up to twelve tile slots, numbered 0 to 11. Only slots marked placed are
        ' loaded, each into the next free entry of cTile.
        For Y = 0 To 11
            If INI_Read("Tiles", "Tile_" & Y & "_tPlaced", (FilePath), "") = "True" Then
                tIndex = FindAvailableTileIndex()
                ' FindAvailableTileIndex signals that no entry is free by returning 100. The load
                ' then stops, returns False, and keeps the panels and tiles already placed.
                If tIndex = 100 Then
                    MsgBox("Ran out of tiles to place", MsgBoxStyle.Critical, "  No More Tiles To Place")
                    Cursor = Cursors.Default
                    Exit Function
                End If

                ' Saved slot Y and in-memory index tIndex can differ, so the keys use Y while the
                ' tile's own Index is set to tIndex.
                With cTile(tIndex)
                    .Index = tIndex
                    .Type = ConvertTileType_Num_TT(ConvertStrToInt(INI_Read("Tiles", "Tile_" & Y & "_tType", (FilePath), "")))
                    ' A special tile is drawn with a red fore colour, and only special tiles read
                    ' the special width, price, part, description and notes.
                    If UCase(INI_Read("Tiles", "Tile_" & Y & "_tSpecial", (FilePath), "")) = "TRUE" Then
                        .Specials.special = True
                    Else
                        .Specials.special = False
                    End If
                    If .Specials.special Then
                        .Specials.sWidth = INI_Read("Tiles", "Tile_" & Y & "_tSpecialWidth", (FilePath), "")
                        .ForeColor = Color.Red
                        .Specials.sPartnumber = INI_Read("Tiles", "Tile_" & Y & "_tSpecialCustomerRequest", (FilePath), "")
                        .Specials.sListPrice = INI_Read("Tiles", "Tile_" & Y & "_tSpecialListPrice", (FilePath), "")
                        .Specials.sPartDescription = INI_Read("Tiles", "Tile_" & Y & "_tSpecialPartDescription", (FilePath), "")
                        .Specials.sSIFNote = INI_Read("Tiles", "Tile_" & Y & "_tSpecialSIFNote", (FilePath), "")
                        .Specials.sReportNote = INI_Read("Tiles", "Tile_" & Y & "_tSpecialReportNote", (FilePath), "")
                    End If
                    ' The saved height text is trimmed so that stray spaces do not stop the height
                    ' conversion from matching.
                    .TileHeight = ConvertTileHeight_STR_TH(Trim(INI_Read("Tiles", "Tile_" & Y & "_tHeightSTR", (FilePath), "")))
                    .PanelLocation = ConvertLocation_STR_PL(INI_Read("Tiles", "Tile_" & Y & "_tLocationSTR", (FilePath), ""))
                    .Level = ConvertStrToShort(INI_Read("Tiles", "Tile_" & Y & "_tLevel", (FilePath), ""))
                    .StackOnLevel = ConvertStrToShort(INI_Read("Tiles", "Tile_" & Y & "_tStackOnLevel", (FilePath), ""))

                    ' Colours are stored as OLE integers. For example, 255 converts to red,
                    ' because OLE colours are packed as blue, green, red.
                    .ButtonColor = ColorTranslator.FromOle(ConvertStrToInt(INI_Read("Tiles", "Tile_" & Y & "_tColor", (FilePath), "")))
                    .Placed = True
                    ' These power settings use CInt directly, so a missing key raises an error
                    ' that On Error Resume Next skips, and the field keeps its prior value.
                    .PowerCommOrientation = CInt(INI_Read("Tiles", "Tile_" & Y & "_tPowerOrin", (FilePath), ""))
                    .InternationalPowerCutOut = CInt(INI_Read("Tiles", "Tile_" & Y & "_tPowerIntCutOut", (FilePath), ""))
                    .PowerOutletConfiguration = CInt(INI_Read("Tiles", "Tile_" & Y & "_tPowerCutOut", (FilePath), ""))
                    .VertPowerCommOrientation = CInt(INI_Read("Tiles", "Tile_" & Y & "_tPowerVertOrin", (FilePath), ""))
                    .sifData.PD = INI_Read("Tiles", "Tile_" & Y & "_tPD", (FilePath), "")
                    .sifData.PL = INI_Read("Tiles", "Tile_" & Y & "_tPL", (FilePath), "")
                    .sifData.WT = INI_Read("Tiles", "Tile_" & Y & "_tWT", (FilePath), "")
                    .sifData.PZ = INI_Read("Tiles", "Tile_" & Y & "_tPZ", (FilePath), "")
                    .sifData.IM = INI_Read("Tiles", "Tile_" & Y & "_tIM", (FilePath), "")
                    .sifData.CG = INI_Read("Tiles", "Tile_" & Y & "_tCG", (FilePath), "")
                    .sifData.VO = INI_Read("Tiles", "Tile_" & Y & "_tVO", (FilePath), "")
                    .TileON_Counter = ConvertStrToInt(INI_Read("Tiles", "Tile_" & Y & "_tONCounter", (FilePath), ""))
                    .GTable_Counter = ConvertStrToInt(INI_Read("Tiles", "Tile_" & Y & "_tGtableCounter", (FilePath), ""))
                    If .GTable_Counter > 0 Then
                        ReDim .TileON_Level(.GTable_Counter)
                        For PTheight = 1 To .GTable_Counter
                            .TileON_Level(PTheight) = ConvertStrToInt(INI_Read("Tiles", "Tile_" & Y & "_" & PTheight & "_tONGtableCounter", (FilePath), ""))
                        Next
                    End If
                    ' Tile options use the same group and level layout as panels, with a Tile_
                    ' prefix, such as Tile_3_1_2_tON for slot 3, group 1, level 2.
                    If .TileON_Counter > 0 Then
                        ReDim .sifData.ONs(.GTable_Counter, .TileON_Counter)
                        ReDim .sifData.ODs(.GTable_Counter, .TileON_Counter)
                        ReDim .sifData.OGs(.GTable_Counter, .TileON_Counter)
                        ReDim .sifData.OLs(.GTable_Counter, .TileON_Counter)
                        For PType = 1 To .GTable_Counter
                            For Level = 1 To .TileON_Level(PType)
                                .sifData.ONs(PType, Level) = INI_Read("Tiles", "Tile_" & Y & "_" & PType & "_" & Level & "_tON", (FilePath), "")
                                .sifData.ODs(PType, Level) = INI_Read("Tiles", "Tile_" & Y & "_" & PType & "_" & Level & "_tOD", (FilePath), "")
                                .sifData.OGs(PType, Level) = INI_Read("Tiles", "Tile_" & Y & "_" & PType & "_" & Level & "_tOG", (FilePath), "")
                                .sifData.OLs(PType, Level) = INI_Read("Tiles", "Tile_" & Y & "_" & PType & "_" & Level & "_tOL", (FilePath), "")
                                .TileOptions &= (cTile(tIndex).sifData.ONs(PType, Level)) & " "
                                .TileOptionDescriptions &= (cTile(tIndex).sifData.ODs(PType, Level)) & " "
                            Next
                        Next
                    End If
                    ' Glazed back tiles never read a saved completion flag and keep whatever state
                    ' they already had.
                    If .Type <> TDIPAD.TileTypes.DoubleGlazed_BK And .Type <> TDIPAD.TileTypes.SingleGlazed_BK Then
                        .Complete = INI_Read("Tiles", "Tile_" & Y & "_tComplete", (FilePath), "")
                    End If
                    ' Snapping happens only after type, height, location and levels are set,
                    ' because it places the tile from these values.
                    SnapTileIntoPlace(tIndex, .PanelLocation)
                    ' Window tiles also get a glazed open back, added after the window is snapped.
                    If cTile(tIndex).Type = TDIPAD.TileTypes.WindowDoubleD Or cTile(tIndex).Type = TDIPAD.TileTypes.WindowDoubleL Or cTile(tIndex).Type = TDIPAD.TileTypes.WindowSingleD Or cTile(tIndex).Type = TDIPAD.TileTypes.WindowSingleL Then PlaceGlazeOpenBack(tIndex)
                End With
            End If
        Next
        ' The special width is recomputed once, after every tile is loaded, so it reflects all the
        ' specials together.
        mSelriliaSpecials.specialWidth = mSelriliaSpecials.makeSpecialWidth
        '----------------------------------------------------------------------
        For Y = 1 To 10
            ' Colour entries run from 1 to 10, not from 0, and each holds an OLE colour and a
            ' label text.
            ColorColor(Y) = ColorTranslator.FromOle(ConvertStrToInt(INI_Read("Color", "Color_" & Y & "_Color", (FilePath), "")))
            ColorText(Y) = INI_Read("Color", "Color_" & Y & "_Text", (FilePath), "")
        Next
        '-----------------------------------------------------------------------
        For Y = 0 To 2
            ' The three notes are stored as Notes_0 to Notes_2.
            Text_Note(Y) = INI_Read("Notes", "Notes_" & Y, (FilePath), "")
        Next
        ' These flags mark the form as holding an opened, unchanged existing type rather than a
        ' new one.
        newType = False
        FileOpened = True
        ' The tile property display is reset with False and index 0 before the saved type is
        ' highlighted in the list.
        ShowTileProperties(False, 0)
        mPanelBuilder.HightlightPanelTypeList(lstTypesList, ".pty", strPanelTypeName)
        mDeclare.typeChanged = False
        Me.Cursor = Cursors.Default
        ' This is the only place that returns True, so callers can treat True as a complete load.
        Return True
    End Function

#End Region

End Class
