Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "Load "

    ''' <summary>
    ''' Loads a saved panel type file into the form and returns True on success. Each early exit
    ''' resets the cursor before returning False. Every value is read by section and key with
    ''' INI_Read, using "" as the default, so a missing key yields an empty string. A tile-capacity
    ''' failure returns False after part of the file has already been applied to the form.
    ''' </summary>
    Private Function Load_PTY(ByVal FilePath As String) As Boolean

        ' Under this handler, a runtime error in any statement jumps to LoadError, which reports
        ' the error, resets the cursor and returns False.
        On Error GoTo LoadError

        Dim s As Short, p As Short, t As Short, i As Integer, j As Integer
        Dim sTypeStr As String, sStr As String
        Dim MouseEvent As MouseEventArgs = Nothing
        Dim ReSaveFile As Boolean

        Cursor = Cursors.WaitCursor

        ' The form is cleared before the path is validated, so even a rejected load leaves the
        ' form empty.
        ClearAll()

        If FilePath = "" Then
            MsgBox("No file path specified to load from.", vbExclamation, "  No Load Path Specified")
            Cursor = Cursors.Default
            Return False
        End If

        If Dir(FilePath, vbNormal) = "" Then
            MsgBox(FilePath & vbCr & "This file could not be located to load.", _
                       vbExclamation, "  File Not Found")
            Cursor = Cursors.Default
            Return False
        End If

        ' The "Name" key of the "PanelBuilder Info" section must equal this exact signature
        ' string. A file without that key reads as "" and is rejected as invalid.
        If INI_Read("PanelBuilder Info", _
                   "Name", FilePath, "") <> "ProjectPanel for Selrilia TOS" Then
            MsgBox(FilePath & vbCr & "is not a valid file of ProjectPanel.", vbExclamation, _
                           "  Invalid Save File")
            Cursor = Cursors.Default
            Return False
        End If

        ' The stored type name is kept in mDeclare and shown in cboTypes. It is also used at the
        ' end of the load to highlight the entry in the type list.
        strPanelTypeName = INI_Read("PanelBuilder Info", "Panel Type", FilePath, "")
        cboTypes.Text = strPanelTypeName

        txtPanelTypeDescription.Text = _
            INI_Read("PanelBuilder Info", _
                         "Panel Type Description", FilePath, "")

        ' These heights are restored as label text. The total height label is converted back into
        ' cPanel(0).pHeightTotal after all panels are loaded.
        lblBaseHeight.Text = INI_Read("Panels", "Base Height", FilePath, "")
        lblTotalHeight.Text = _
            INI_Read("Panels", "Total Height", FilePath, "")
        lblAddOnHeight.Text = _
            INI_Read("Panels", "Total Stack Height", FilePath, "")

        strsifTag2 = INI_Read("Panels", "strSifTag2", FilePath, "")
        txtTag2.Text = strsifTag2

        With cPanel(0)

            ' UCase makes the comparison case-insensitive, so "true" and "True" both enable the
            ' special top trim. A missing key reads as "" and turns it off.
            If UCase(INI_Read("Panels", "Top Trim Special", FilePath, "")) = "TRUE" Then
                .SpecialTopTrim.special = True
            Else
                .SpecialTopTrim.special = False
            End If

            ' The special-trim detail keys are read only when the flag is set. Otherwise those
            ' fields keep whatever ClearAll left. Note that the part number comes from the
            ' "CustomerRequest" key.
            If .SpecialTopTrim.special Then
                .SpecialTopTrim.sWidth = INI_Read("Panels", "Top Trim Special Width", FilePath, "")
                .SpecialTopTrim.sPartDescription = INI_Read("Panels", "Top Trim Special PartDesc", FilePath, "")
                .SpecialTopTrim.sReportNote = INI_Read("Panels", "Top Trim Special ReportNote", FilePath, "")
                .SpecialTopTrim.sSIFNote = INI_Read("Panels", "Top Trim Special SifNote", FilePath, "")
                .SpecialTopTrim.sListPrice = INI_Read("Panels", "Top Trim Special ListPrice", FilePath, "")
                .SpecialTopTrim.sPartnumber = INI_Read("Panels", "Top Trim Special CustomerRequest", FilePath, "")
            End If

            .TopTrim = INI_Read("Panels", "pTopTrim", FilePath, "")

            ' Top trim keys use the base slot index 0 as a prefix, for example "0_trON_Counter".
            .TopTrimOptionComplete = INI_Read("Panels", 0 & "_trON_Complete", FilePath, "")
            .TopTrimON_Counter = ConvertStrToInt(INI_Read("Panels", 0 & "_trON_Counter", FilePath, ""))
            .TopTrim_Gtable_Counter = ConvertStrToInt(INI_Read("Panels", 0 & "_trGtable_Counter", FilePath, ""))

            ' TopTrimON_Level is 1-based, and element 0 is unused. Level(j) holds the number of
            ' options stored for option group j. For example, a group counter of 2 with keys
            ' "0_1_trON_G_Counter"=3 and "0_2_trON_G_Counter"=1 gives Level(1)=3 and Level(2)=1.
            If .TopTrim_Gtable_Counter > 0 Then
                ReDim .TopTrimON_Level(.TopTrim_Gtable_Counter)
                For j = 1 To .TopTrim_Gtable_Counter
                    .TopTrimON_Level(j) = ConvertStrToInt(INI_Read("Panels", 0 & "_" & j & "_trON_G_Counter", FilePath, ""))
                Next
            End If

            .TopTrimOption.PD = INI_Read("Panels", 0 & "_trPD", FilePath, "")
            .TopTrimOption.PL = INI_Read("Panels", 0 & "_trPL", FilePath, "")
            .TopTrimOption.WT = INI_Read("Panels", 0 & "_trWT", FilePath, "")
            .TopTrimOption.PZ = INI_Read("Panels", 0 & "_trPZ", FilePath, "")
            .TopTrimOption.IM = INI_Read("Panels", 0 & "_trIM", FilePath, "")
            .TopTrimOption.CG = INI_Read("Panels", 0 & "_trCG", FilePath, "")
            .TopTrimOption.VO = INI_Read("Panels", 0 & "_trVO", FilePath, "")

            ' The four option arrays are sized (group counter, option counter) and filled 1-based.
            ' Each group i is read up to its own Level(i) count. With the counts from the example
            ' above, keys "0_1_1_trON" to "0_1_3_trON" and then "0_2_1_trON" are read.
            If .TopTrimON_Counter > 0 Then
                ReDim .TopTrimOption.ONs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)
                ReDim .TopTrimOption.ODs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)
                ReDim .TopTrimOption.OGs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)
                ReDim .TopTrimOption.OLs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)
                For i = 1 To .TopTrim_Gtable_Counter
                    For j = 1 To .TopTrimON_Level(i)
                        .TopTrimOption.ONs(i, j) = INI_Read("Panels", 0 & "_" & i & "_" & j & "_trON", FilePath, "")
                        .TopTrimOption.ODs(i, j) = INI_Read("Panels", 0 & "_" & i & "_" & j & "_trOD", FilePath, "")
                        .TopTrimOption.OGs(i, j) = INI_Read("Panels", 0 & "_" & i & "_" & j & "_trOG", FilePath, "")
                        .TopTrimOption.OLs(i, j) = INI_Read("Panels", 0 & "_" & i & "_" & j & "_trOL", FilePath, "")
                    Next
                Next

                ' The completion picture is shown only when the trim has options. Without options,
                ' the picture is removed rather than marked incomplete.
                If .TopTrimOptionComplete Then
                    picTopTrimOption.Image = My.Resources.Complete
                Else
                    picTopTrimOption.Image = My.Resources.Incomplete
                End If
            Else
                picTopTrimOption.Image = Nothing
            End If

            AssignToptrimPartnumber()

        End With '.cPanel(0)

        ' Panel slots 0 to 4 are scanned, and only slots whose "_Visible" key is exactly "True"
        ' are loaded. Slot 0 is the base panel, and slots 1 to 4 are stacked add-ons. Keys are
        ' prefixed with the slot number, for example "2_pType".
        p = 0
        Do
            If INI_Read("Panels", p & "_Visible", FilePath, "") = "True" Then
                With cPanel(p)
                    sStr = INI_Read("Panels", p & "_pType", FilePath, "")
                    ' Continue Do skips this slot and moves on to the next one. This slot is not
                    ' loaded, and if it is slot 0 the base panel itself stays unset.
                    ' ReSaveFile makes the function write the file back once everything else has
                    ' been loaded.
                    If sStr = "7" Then ' Over Panel
                        MsgBox("Over Panel is detected from previously saved type file." & vbCr & _
                               "It must be ordered as normal line item away from Panel Matrix.", _
                               MsgBoxStyle.Information, "Over Panel has been removed from panel matrix")
                        ReSaveFile = True
                        p += 1
                        Continue Do
                    End If
                    .Type = ConvertPanelType_STR_PT(ConvertStrToInt(sStr))
                    .pHeight = ConvertPanelHeight_STR_PH(INI_Read("Panels", p & "_pHeightSTR", FilePath, ""))
                    If p = 0 And .Type = cTOSPanel.PanelTypes.Door_Panel Then
                        .DoorSwingRight = ConvertStrToBool(INI_Read("Panels", "0_pDoorSwingRight", FilePath, ""))
                        .DoorHandle = ConvertStrToInt(INI_Read("Panels", "0_pDoorHandle", FilePath, "3"))
                    End If

                    If UCase(INI_Read("Panels", p & "_Special", FilePath, "")) = "TRUE" Then
                        .Special.special = True
                    Else
                        .Special.special = False
                    End If

                    If .Special.special Then
                        .Special.sWidth = INI_Read("Panels", p & "_Special Width", FilePath, "")
                        .Special.sPartDescription = INI_Read("Panels", p & "_PartDesc", FilePath, "")
                        .Special.sReportNote = INI_Read("Panels", p & "_ReportNote", FilePath, "")
                        .Special.sSIFNote = INI_Read("Panels", p & "_Special SifNote", FilePath, "")
                        .Special.sListPrice = INI_Read("Panels", p & "_Special ListPrice", FilePath, "")
                        .Special.sPartnumber = INI_Read("Panels", p & "_Special CustomerRequest", FilePath, "")
                    End If

                    ' FrameON_Counter sizes the second dimension of the option arrays, and
                    ' GTable_Counter sizes the first. FrameON_Level(i) limits how many options are
                    ' read for group i, with the same 1-based layout as the top trim.
                    .FrameON_Counter = ConvertStrToInt(INI_Read("Panels", p & "_pONCounter", FilePath, ""))
                    .GTable_Counter = ConvertStrToInt(INI_Read("Panels", p & "_pGtableCounter", FilePath, ""))

                    If .GTable_Counter > 0 Then
                        ReDim .FrameON_Level(.GTable_Counter)
                        For j = 1 To .GTable_Counter
                            .FrameON_Level(j) = ConvertStrToInt(INI_Read("Panels", p & "_" & j & "_pONGtableCounter", FilePath, ""))
                        Next
                    End If

                    .Complete = ConvertStrToBool(INI_Read("Panels", p & "_pComplete", FilePath, ""))

                    .sifData.PD = INI_Read("Panels", p & "_pPD", FilePath, "")
                    .sifData.PL = INI_Read("Panels", p & "_pPL", FilePath, "")
                    .sifData.WT = INI_Read("Panels", p & "_pWT", FilePath, "")
                    .sifData.PZ = INI_Read("Panels", p & "_pPZ", FilePath, "")
                    .sifData.IM = INI_Read("Panels", p & "_pIM", FilePath, "")
                    .sifData.CG = INI_Read("Panels", p & "_pCG", FilePath, "")
                    .sifData.VO = INI_Read("Panels", p & "_pVO", FilePath, "")


                    ' Besides filling the arrays, each option number and description is appended
                    ' with a trailing space to FrameOptions and FrameOptionDescriptions. For
                    ' example, options "A" and "B" add "A B " to the text.
                    If .FrameON_Counter > 0 Then
                        ReDim .sifData.ONs(.GTable_Counter, .FrameON_Counter)
                        ReDim .sifData.ODs(.GTable_Counter, .FrameON_Counter)
                        ReDim .sifData.OGs(.GTable_Counter, .FrameON_Counter)
                        ReDim .sifData.OLs(.GTable_Counter, .FrameON_Counter)
                        For i = 1 To .GTable_Counter
                            For j = 1 To .FrameON_Level(i)
                                .sifData.ONs(i, j) = INI_Read("Panels", p & "_" & i & "_" & j & "_pON", FilePath, "")
                                .sifData.ODs(i, j) = INI_Read("Panels", p & "_" & i & "_" & j & "_pOD", FilePath, "")
                                .FrameOptions &= .sifData.ONs(i, j) & " "
                                .FrameOptionDescriptions &= .sifData.ODs(i, j) & " "
                                .sifData.OGs(i, j) = INI_Read("Panels", p & "_" & i & "_" & j & "_pOG", FilePath, "")
                                .sifData.OLs(i, j) = INI_Read("Panels", p & "_" & i & "_" & j & "_pOL", FilePath, "")
                            Next
                        Next

                        ' A panel with options shows its saved completion state. A panel without
                        ' options always shows Incomplete, whatever its _pComplete value is. This
                        ' differs from the top trim, which shows no picture in that case.
                        If .Complete Then
                            outsidePic(p).Image = My.Resources.Complete
                        Else
                            outsidePic(p).Image = My.Resources.Incomplete
                        End If
                    Else
                        outsidePic(p).Image = My.Resources.Incomplete
                    End If
                End With '.cPanel(p)
                ' For the base panel, the option tab is chosen from its type. Power, modular power
                ' and super panels go to their pages under TabG_5, and every other type selects
                ' TabG_7. After that, the base frame is set up and its part number is looked up
                ' with "xx" as the third argument.
                If p = 0 Then
                    If cPanel(0).Type = cTOSPanel.PanelTypes.Power_Panel Then
                        TabG_5.Checked = True
                        Tab_Page5.SelectedTab = tbPower
                    ElseIf cPanel(0).Type = cTOSPanel.PanelTypes.Modular_Power_Panel Then
                        TabG_5.Checked = True
                        Tab_Page5.SelectedTab = tbModular
                    ElseIf cPanel(0).Type = cTOSPanel.PanelTypes.Super_Panel Then
                        TabG_5.Checked = True
                        Tab_Page5.SelectedTab = tbSuper
                    Else
                        TabG_7.Checked = True
                    End If
                    SetBaseFrameInfo(cPanel(0).Type, False)

                    cPanel(0).PartNumber = FindPartNumber_Panel(cPanel(0).Type, _
                                                  ConvertPanelHeight_PH_STR _
                                            (cPanel(0).pHeight), "xx")

                    SetListPanelPartnumber(0, cPanel(0).PartNumber)
                Else 'add-on
                    ' The add-on is added to the base panel's stack using the height and type just
                    ' read into slot p. The calls that follow address the stack through
                    ' cPanel(0).StackOnCount instead of p, so they act on the panel the stack
                    ' reports as its latest.
                    cPanel(0).AddOn_Add(cPanel(p).pHeight, cPanel(p).Type)
                    SetExFrameImage(cPanel(cPanel(0).StackOnCount).Type)
                    SetPanelFrameHeights(cPanel(0).StackOnCount, cPanel(cPanel(0).StackOnCount).pHeight)
                    ' SetAddOnInfo receives the following codes. A plain AddOn gets 0 if it is
                    ' PH_6 and 1 for other heights. AddOn_LayIn gets 2. AddOn_PE42 gets 3 if it is
                    ' PH_6 and 4 for other heights. Any other add-on type gets no info call.
                    If cPanel(p).Type = cTOSPanel.PanelTypes.AddOn Then
                        If cPanel(p).pHeight = cTOSPanel.PanelHeights.PH_6 Then
                            SetAddOnInfo(0)
                        Else
                            SetAddOnInfo(1)
                        End If
                    ElseIf cPanel(p).Type = cTOSPanel.PanelTypes.AddOn_LayIn Then
                        SetAddOnInfo(2)
                    ElseIf cPanel(p).Type = cTOSPanel.PanelTypes.AddOn_PE42 Then
                        If cPanel(p).pHeight = cTOSPanel.PanelHeights.PH_6 Then
                            SetAddOnInfo(3)
                        Else
                            SetAddOnInfo(4)
                        End If
                    End If
                    SetListPanelPartnumber(cPanel(0).StackOnCount, cPanel(cPanel(0).StackOnCount).PartNumber)
                End If
            End If
            p += 1
        Loop While p <= 4

        SetPanelOptionLabel()

        ' The total height is taken from the label text read near the start, and is applied only
        ' after every stacked panel has been added.
        cPanel(0).pHeightTotal = ConvertPanelHeight_STR_PH(lblTotalHeight.Text)

        ' Saved tile entries Tile_0 to Tile_14 are scanned, and only entries whose "_tPlaced" key
        ' is exactly "True" are restored. The file index t is independent of the in-memory slot p
        ' that each tile receives.
        t = 0
        Do
            If INI_Read("Tiles", "Tile_" & t & "_tPlaced", FilePath, "") = "True" Then

                ' A return value of 100 means no free tile slot is left. The load then stops with
                ' False, and the panels and tiles restored so far stay on the form.
                p = FindAvailableTileIndex()

                If p = 100 Then
                    MsgBox("Ran out of tiles to place", _
                               MsgBoxStyle.Critical, "  No More Tiles To Place")
                    Cursor = Cursors.Default
                    Return False
                End If

                With cTile(p)
                    .Index = p

                    ' This follows the same pattern as the panel specials. The flag test is
                    ' case-insensitive, and the detail keys are read only when the flag is set.
                    If UCase(INI_Read("Tiles", "Tile_" & t & "_tSpecial", FilePath, "")) = "TRUE" Then
                        .Specials.special = True
                    Else
                        .Specials.special = False
                    End If

                    If .Specials.special Then
                        .Specials.sWidth = INI_Read("Tiles", "Tile_" & t & "_tSpecialWidth", FilePath, "")
                        .Specials.sPartnumber = INI_Read("Tiles", "Tile_" & t & "_tSpecialCustomerRequest", FilePath, "")
                        .Specials.sListPrice = INI_Read("Tiles", "Tile_" & t & "_tSpecialListPrice", FilePath, "")
                        .Specials.sPartDescription = INI_Read("Tiles", "Tile_" & t & "_tSpecialPartDescription", FilePath, "")
                        .Specials.sSIFNote = INI_Read("Tiles", "Tile_" & t & "_tSpecialSIFNote", FilePath, "")
                        .Specials.sReportNote = INI_Read("Tiles", "Tile_" & t & "_tSpecialReportNote", FilePath, "")
                    End If

                    .Type = ConvertTileType_Num_TT(ConvertStrToInt(INI_Read("Tiles", "Tile_" & t & "_tType", FilePath, "")))
                    .TileHeight = ConvertTileHeight_STR_TH(Trim(INI_Read("Tiles", "Tile_" & t & "_tHeightSTR", FilePath, "")))
                    .PanelLocation = ConvertLocation_STR_PL(INI_Read("Tiles", "Tile_" & t & "_tLocationSTR", FilePath, ""))
                    .Level = INI_Read("Tiles", "Tile_" & t & "_tLevel", FilePath, "")
                    .StackOnLevel = INI_Read("Tiles", "Tile_" & t & "_tStackOnLevel", FilePath, "")
                    ' The colour is stored as an OLE colour integer and converted back into a
                    ' Color.
                    .ButtonColor = ColorTranslator.FromOle(ConvertStrToInt(INI_Read("Tiles", "Tile_" & t & "_tColor", FilePath, "")))
                    .Placed = True

                    .GlazingStyles = ConvertGlazedStyles_Num_TG(ConvertStrToInt(INI_Read("Tiles", "Tile_" & t & "_tGStyle", FilePath, "")))
                    .ArchitecturalStyles = ConvertArchitecturalStyles_Num_TA(ConvertStrToInt(INI_Read("Tiles", "Tile_" & t & "_tAStyle", FilePath, "")))

                    .Patterns = ConvertPatterns_Num_TP(ConvertStrToInt(INI_Read("Tiles", "Tile_" & t & "_tPattern", FilePath, "")))

                    .FinishStyle = INI_Read("Tiles", "Tile_" & t & "_tFStyle", FilePath, "")
                    .WhiteBoardOption = INI_Read("Tiles", "Tile_" & t & "_tWhiteBoardOptions", FilePath, "")

                    .sifData.PD = INI_Read("Tiles", "Tile_" & t & "_tPD", FilePath, "")
                    .sifData.PL = INI_Read("Tiles", "Tile_" & t & "_tPL", FilePath, "")
                    .sifData.WT = INI_Read("Tiles", "Tile_" & t & "_tWT", FilePath, "")
                    .sifData.PZ = INI_Read("Tiles", "Tile_" & t & "_tPZ", FilePath, "")
                    .sifData.IM = INI_Read("Tiles", "Tile_" & t & "_tIM", FilePath, "")
                    .sifData.CG = INI_Read("Tiles", "Tile_" & t & "_tCG", FilePath, "")
                    .sifData.VO = INI_Read("Tiles", "Tile_" & t & "_tVO", FilePath, "")

                    .TileON_Counter = ConvertStrToInt(INI_Read("Tiles", "Tile_" & t & "_tONCounter", FilePath, ""))
                    .GTable_Counter = ConvertStrToInt(INI_Read("Tiles", "Tile_" & t & "_tGtableCounter", FilePath, ""))

                    If .GTable_Counter > 0 Then
                        ReDim .TileON_Level(.GTable_Counter)
                        For i = 1 To .GTable_Counter
                            .TileON_Level(i) = ConvertStrToInt(INI_Read("Tiles", "Tile_" & t & "_" & i & "_tONGtableCounter", FilePath, ""))
                        Next
                    End If

                    ' The tile options use the same (group, option) layout as the panels. The
                    ' per-group counts must already be loaded in TileON_Level before this nested
                    ' loop runs.
                    If .TileON_Counter > 0 Then
                        ReDim .sifData.ONs(.GTable_Counter, .TileON_Counter)
                        ReDim .sifData.ODs(.GTable_Counter, .TileON_Counter)
                        ReDim .sifData.OGs(.GTable_Counter, .TileON_Counter)
                        ReDim .sifData.OLs(.GTable_Counter, .TileON_Counter)
                        For i = 1 To .GTable_Counter
                            For j = 1 To .TileON_Level(i)
                                .sifData.ONs(i, j) = INI_Read("Tiles", "Tile_" & t & "_" & i & "_" & j & "_tON", FilePath, "")
                                .sifData.ODs(i, j) = INI_Read("Tiles", "Tile_" & t & "_" & i & "_" & j & "_tOD", FilePath, "")
                                .sifData.OGs(i, j) = INI_Read("Tiles", "Tile_" & t & "_" & i & "_" & j & "_tOG", FilePath, "")
                                .sifData.OLs(i, j) = INI_Read("Tiles", "Tile_" & t & "_" & i & "_" & j & "_tOL", FilePath, "")
                                .TileOptions &= .sifData.ONs(i, j) & " "
                                .TileOptionDescriptions &= .sifData.ODs(i, j) & " "
                            Next
                        Next
                    End If

                    ' The saved completion flag is restored for every tile type except the three
                    ' back types. Back tiles keep whatever Complete value they already had.
                    If Not (.Type = TOSPAD.TileTypes.Open_Back) And _
                        Not (.Type = TOSPAD.TileTypes.Glazed_Back) And _
                        Not (.Type = TOSPAD.TileTypes.Architectural_Glazed_Back) Then
                        .Complete = ConvertStrToBool(INI_Read("Tiles", "Tile_" & t & "_tComplete", FilePath, ""))
                    End If

                    ' The tile is snapped to its saved PanelLocation first. Glazed, open and
                    ' architectural glazed tiles then get the extra PlaceGlazeOpenBack call with
                    ' the same slot.
                    SnapTileIntoPlace(p, .PanelLocation)

                    If cTile(p).Type = TOSPAD.TileTypes.Glazed Or cTile(p).Type = TOSPAD.TileTypes.Open Or cTile(p).Type = TOSPAD.TileTypes.Architectural_Glazed Then
                        PlaceGlazeOpenBack(p)
                    End If

                End With '.cTile(p)
            End If
            t += 1
        Loop While t <= 14

        ' Colour slots 1 to 10 are restored from the "Color" section. Each slot has an OLE colour
        ' value and a text label.
        For s = 1 To 10
            ColorColor(s) = ColorTranslator.FromOle(ConvertStrToInt(INI_Read("Color", _
                                    "Color_" & s & "_Color", FilePath, "")))
            ColorText(s) = INI_Read("Color", "Color_" & s & "_Text", FilePath, "")
        Next

        ' Three note slots, 0 to 2, are restored from the "Notes" section.
        For s = 0 To 2
            Text_Note(s) = INI_Read("Notes", "Notes_" & s, FilePath, "")
        Next

        specialWidth = makeSpecialWidth()

        ' These flags mark the form as holding an opened file rather than a new type. typeChanged
        ' is cleared only after the list highlight, so the loaded type starts out unchanged.
        newType = False
        FileOpened = True

        ShowTileProperties(False, 0)
        HightlightPanelTypeList(lstTypesList, ".pty", strPanelTypeName)
        typeChanged = False

        ' This branch runs only after an Over Panel was found. ReplaceExistingFile is set just for
        ' this SaveFiles call and then reset, so it does not carry into later saves.
        If ReSaveFile Then
            ReplaceExistingFile = True
            SaveFiles(False)
            ReplaceExistingFile = False
        End If

        Cursor = Cursors.Default
        Return True

LoadError:
        MsgBox(FilePath & vbCr & "This file could not be loaded." & vbCr & Err.Description, _
                   vbExclamation, "  Load Error")
        Cursor = Cursors.Default
        Return False

    End Function

#End Region


End Class
