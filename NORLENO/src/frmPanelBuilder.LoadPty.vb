Option Strict Off
Option Explicit On
Partial Public Class frmPanelBuilder
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Returns True only when execution reaches the final line; every early Exit Function leaves
    ''' the default False. ClearAll runs before the path and header checks, so a rejected file still
    ''' leaves the design cleared. A tile-slot shortage can also end the load partway, with the
    ''' frames and earlier tiles already in place.
    ''' </summary>
    Private Function Load_PTY(ByVal FilePath As String) As Boolean

        Dim MouseButton As System.Windows.Forms.MouseEventArgs
        Dim i As Integer
        Dim k As Short
        Dim tempString As String
        Dim j As Integer
        Dim p As Short
        Dim s As Short
        Dim tempBoolean As Boolean
        tempBoolean = False

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        ' From here, any runtime error skips only the failing statement and execution continues
        ' with the next one. A missing key that reaches CInt or CBool, such as an empty "Top Trim"
        ' or "_pComplete", leaves that field as it was instead of stopping the load.
        On Error Resume Next

        'Initialize values and controls
        ClearAll()

        'If showing the option screens then don't show then oiin the one shot load
        If ShowOptionWindow = True Then
            ' The flag is saved and switched off so the add-on and base-frame setup calls below
            ' run without it. It is put back after the frame loop, just before
            ' SetListPanelPartnumber, or before returning when the file is rejected.
            tempBoolean = ShowOptionWindow
            ShowOptionWindow = False
        End If

        If FilePath = "" Then
            MsgBox("No file path specified to load from.", MsgBoxStyle.Exclamation, "  No Load Path Specified")
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            ShowOptionWindow = tempBoolean
            Exit Function
        End If

        'Check if file can be located
        If System.IO.File.Exists(FilePath) = False Then
            MsgBox(FilePath & vbCr & "This file could not be located to load.", MsgBoxStyle.Exclamation, "  File Not Found")
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            ShowOptionWindow = tempBoolean
            Exit Function
        End If
        'Verify type of file
        If INI_Read("PanelBuilder Info", "Name", FilePath, "") <> "ProjectPanel for Selrilia Leverage" Then
            MsgBox(FilePath & vbCr & "The selected file is not a valid ProjectPanel for Selrilia Leverage.", MsgBoxStyle.Exclamation, "  Invalid File")
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
            ShowOptionWindow = tempBoolean
            Exit Function
        End If

        ' These values are copied straight into the labels and the type box. lblTotalHeight is
        ' parsed again near the end of the frame section to rebuild cPanel(0).pHeightTotal.
        strPanelTypeName = INI_Read("PanelBuilder Info", "Panel Type", FilePath, "")
        cboTypes.Text = strPanelTypeName
        txtPanelTypeDescription.Text = INI_Read("PanelBuilder Info", "Panel Type Description", FilePath, "")
        lblBaseHeight.Text = INI_Read("Panels", "Base Height", FilePath, "")
        lblTotalHeight.Text = INI_Read("Panels", "Total Height", FilePath, "")
        lblAddOnHeight.Text = INI_Read("Panels", "Total Stack Height", FilePath, "")

        CatalogCode = INI_Read("Panels", "CatalogCode", FilePath, "")
        ' Files without a CatalogCode key fall back to "TLE". For example, a missing key reads as
        ' "", which becomes "TLE", while a stored "ABC" is kept unchanged.
        CatalogCode = CStr(IIf(CatalogCode = "", "TLE", CatalogCode))

        strsifTag2 = INI_Read("Panels", "strSifTag2", FilePath, "")
        txtTag2.Text = strsifTag2

        ''----------
        ''Base Panel Additions
        ''----------
        With cPanel(0)
            ' UCase makes the test case-insensitive, so "True", "true" and "TRUE" all switch the
            ' special top trim on. The special fields below are read only in that case and
            ' otherwise keep their earlier values.
            tempString = UCase(INI_Read("Panels", "Top Trim Special", FilePath, ""))
            If tempString = "TRUE" Then
                .SpecialTopTrim.special = True
            Else
                .SpecialTopTrim.special = False
            End If
            If .SpecialTopTrim.special = True Then
                .SpecialTopTrim.sWidth = INI_Read("Panels", "Top Trim Special Width", FilePath, "")
                .SpecialTopTrim.sPartDescription = INI_Read("Panels", "Top Trim Special PartDesc", FilePath, "")
                .SpecialTopTrim.sReportNote = INI_Read("Panels", "Top Trim Special ReportNote", FilePath, "")
                .SpecialTopTrim.sSIFNote = INI_Read("Panels", "Top Trim Special SifNote", FilePath, "")
                .SpecialTopTrim.sListPrice = INI_Read("Panels", "Top Trim Special ListPrice", FilePath, "")
                .SpecialTopTrim.sPartnumber = INI_Read("Panels", "Top Trim Special CustomerRequest", FilePath, "")
            End If
            .TopTrim = CInt(INI_Read("Panels", "Top Trim", FilePath, ""))
            ' Option data is read only when TopTrim is something other than N. Otherwise the top
            ' trim option picture is cleared.
            If .TopTrim <> cTLEPanel.PanelTopTrim.N Then
                .TopTrimOptionComplete = CBool(INI_Read("Panels", ((0) & "_trON_Complete"), FilePath, ""))
                .TopTrimON_Counter = ConvertStrToInt(INI_Read("Panels", ((0) & "_" & 0) & "_trON_Counter", FilePath, ""))

                .TopTrim_Gtable_Counter = ConvertStrToInt(INI_Read("Panels", ((0) & "_trGtable_Counter"), FilePath, ""))
                If .TopTrim_Gtable_Counter > 0 Then
                    ' ReDim with a bound of n gives indices 0 to n. The loop fills only 1 to n, so
                    ' index 0 stays 0. For example, a counter of 2 reads the keys
                    ' "0_1_trON_G_Counter" and "0_2_trON_G_Counter".
                    ReDim .TopTrimON_Level(.TopTrim_Gtable_Counter)
                    j = 1
                    For k = j To .TopTrim_Gtable_Counter
                        .TopTrimON_Level(k) = ConvertStrToInt(INI_Read("Panels", ((0) & "_" & k & "_trON_G_Counter"), FilePath, ""))
                    Next k
                End If

                .TopTrimOption.PD = INI_Read("Panels", ((0) & "_" & k & "_trPD"), FilePath, "")
                .TopTrimOption.PL = INI_Read("Panels", ((0) & "_" & k & "_trPL"), FilePath, "")
                .TopTrimOption.WT = INI_Read("Panels", ((0) & "_" & k & "_trWT"), FilePath, "")
                .TopTrimOption.PZ = INI_Read("Panels", ((0) & "_" & k & "_trPZ"), FilePath, "")
                .TopTrimOption.IM = INI_Read("Panels", ((0) & "_" & k & "_trIM"), FilePath, "")
                .TopTrimOption.CG = INI_Read("Panels", ((0) & "_" & k & "_trCG"), FilePath, "")
                .TopTrimOption.VO = INI_Read("Panels", ((0) & "_" & k & "_trVO"), FilePath, "")


                If .TopTrimON_Counter > 0 Then

                    ' The arrays are sized (group count, option count). The inner loop runs to
                    ' TopTrimON_Level(j), so each level must not exceed TopTrimON_Counter. A
                    ' larger level raises an index error, and that read is skipped under the error
                    ' handler.
                    ReDim .TopTrimOption.ONs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)
                    ReDim .TopTrimOption.ODs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)
                    ReDim .TopTrimOption.OGs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)
                    ReDim .TopTrimOption.OLs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)

                    p = 1
                    For j = p To .TopTrim_Gtable_Counter
                        ' Keys follow the pattern panel_group_option_suffix. For example, j=2 and
                        ' k=3 give "0_2_3_trON", "0_2_3_trOD", "0_2_3_trOG" and "0_2_3_trOL".
                        For k = 1 To .TopTrimON_Level(j)
                            .TopTrimOption.ONs(j, k) = INI_Read("Panels", ((0) & "_" & j & "_" & k & "_trON"), FilePath, "")
                            .TopTrimOption.ODs(j, k) = INI_Read("Panels", ((0) & "_" & j & "_" & k & "_trOD"), FilePath, "")
                            .TopTrimOption.OGs(j, k) = INI_Read("Panels", ((0) & "_" & j & "_" & k & "_trOG"), FilePath, "")
                            .TopTrimOption.OLs(j, k) = INI_Read("Panels", ((0) & "_" & j & "_" & k & "_trOL"), FilePath, "")
                        Next k
                    Next j

                    ' The complete or incomplete icon appears only when at least one top trim
                    ' option was counted. With no options the picture is left empty even if the
                    ' complete flag is set.
                    If .TopTrimOptionComplete = True Then
                        picTopTrimOption.Image = My.Resources.Complete
                    Else
                        picTopTrimOption.Image = My.Resources.Incomplete
                    End If
                Else
                    picTopTrimOption.Image = Nothing
                End If
            Else
                picTopTrimOption.Image = Nothing
            End If
        End With

        'UPI-165
        'At this point there is Top Trim option, their price and partnumber,
        'if latest list price is not applied in PTY drawing.

        Call AssignToptrimPartnumber()

        '-----------
        '-----------
        'Add on Loading
        For k = 0 To 3
            ' CStr(True) yields "True", so only that exact stored text marks a frame as present.
            ' Index 0 is the base frame and 1 to 3 are stacked add-ons; a frame slot without
            ' "True" is skipped entirely.
            If INI_Read("Panels", ((CStr(k)) & "_Visible"), FilePath, "") = CStr(True) Then
                With cPanel(k)
                    .Type = ConvertPanelType_STR_PT(ConvertStrToInt(INI_Read("Panels", ((CStr(k)) & "_pType"), FilePath, "")))
                    .pHeight = ConvertPanelHeight_STR_PH(INI_Read("Panels", ((CStr(k)) & "_pHeightSTR"), FilePath, ""), 0)
                    ' The same stored height text can come back as PH_30. Above the base frame it
                    ' is switched to PHA_30, so add-ons at that height go through the PHA_30
                    ' branches that follow.
                    If k > 0 And .pHeight = cTLEPanel.PanelHeights.PH_30 Then
                        .pHeight = cTLEPanel.PanelHeights.PHA_30
                    End If

                    ' These flags record which add-on heights appear in the loaded stack. The test
                    ' also runs for k=0, so a base frame whose height converts to one of these PHA
                    ' values sets a flag as well.
                    If .pHeight = cTLEPanel.PanelHeights.PHA_24 Then
                        bool24inchadded = True
                    ElseIf .pHeight = cTLEPanel.PanelHeights.PHA_30 Then
                        bool30inchadded = True
                    ElseIf .pHeight = cTLEPanel.PanelHeights.PHA_21 Then
                        bool21inchadded = True
                    ElseIf .pHeight = cTLEPanel.PanelHeights.PHA_12 Then
                        bool12inchadded = True
                    End If
                    ' The lookup uses pHeightSTR after pHeight has been assigned and possibly
                    ' remapped above.
                    .PartNumber = FindPartNumber_Panel(cPanel(k).Type, cPanel(k).pHeightSTR, "xx")
                    If UCase(INI_Read("Panels", ((CStr(k)) & "_Special"), FilePath, "")) = "TRUE" Then
                        .Special.special = True
                    Else
                        .Special.special = False
                    End If
                    If .Special.special = True Then
                        .Special.sWidth = INI_Read("Panels", ((CStr(k)) & "_Special Width"), FilePath, "")
                        .Special.sPartDescription = INI_Read("Panels", ((CStr(k)) & "_PartDesc"), FilePath, "")
                        .Special.sReportNote = INI_Read("Panels", ((CStr(k)) & "_ReportNote"), FilePath, "")
                        .Special.sSIFNote = INI_Read("Panels", ((CStr(k)) & "_Special SifNote"), FilePath, "")
                        .Special.sListPrice = INI_Read("Panels", ((CStr(k)) & "_Special ListPrice"), FilePath, "")
                        .Special.sPartnumber = INI_Read("Panels", ((CStr(k)) & "_Special CustomerRequest"), FilePath, "")
                    End If

                    ' FrameON_Counter sizes the option arrays, and GTable_Counter sets how many
                    ' groups are read. FrameON_Level(p) holds how many options group p has, stored
                    ' under keys such as "2_1_pONGtableCounter" for frame 2, group 1.
                    .FrameON_Counter = ConvertStrToInt(INI_Read("Panels", ((CStr(k)) & "_pONCounter"), FilePath, ""))
                    .GTable_Counter = ConvertStrToInt(INI_Read("Panels", ((CStr(k)) & "_pGtableCounter"), FilePath, ""))
                    If .GTable_Counter > 0 Then
                        ReDim .FrameON_Level(.GTable_Counter)
                        j = 1
                        For p = j To .GTable_Counter
                            .FrameON_Level(p) = ConvertStrToInt(INI_Read("Panels", ((CStr(k)) & "_" & p & "_pONGtableCounter"), FilePath, ""))
                        Next
                    End If
                    ' An empty or missing value makes CBool fail, so Complete keeps its previous
                    ' value.
                    .Complete = CBool(INI_Read("Panels", ((k) & "_pComplete"), FilePath, ""))


                    .sifData.PD = INI_Read("Panels", ((k) & "_pPD"), FilePath, "")
                    .sifData.PL = INI_Read("Panels", ((k) & "_pPL"), FilePath, "")
                    .sifData.WT = INI_Read("Panels", ((k) & "_pWT"), FilePath, "")
                    .sifData.PZ = INI_Read("Panels", ((k) & "_pPZ"), FilePath, "")
                    .sifData.IM = INI_Read("Panels", ((k) & "_pIM"), FilePath, "")
                    .sifData.CG = INI_Read("Panels", ((k) & "_pCG"), FilePath, "")
                    .sifData.VO = INI_Read("Panels", ((k) & "_pVO"), FilePath, "")
                    ' With no counted options the frame always shows the incomplete icon, whatever
                    ' the stored complete flag says.
                    If .FrameON_Counter > 0 Then
                        ReDim .sifData.ONs(.GTable_Counter, .FrameON_Counter)
                        ReDim .sifData.ODs(.GTable_Counter, .FrameON_Counter)
                        ReDim .sifData.OGs(.GTable_Counter, .FrameON_Counter)
                        ReDim .sifData.OLs(.GTable_Counter, .FrameON_Counter)
                        p = 1
                        For j = p To .GTable_Counter
                            For s = 1 To .FrameON_Level(j)
                                .sifData.ONs(j, s) = INI_Read("Panels", ((CStr(k)) & "_" & j & "_" & s & "_pON"), FilePath, "")
                                .sifData.ODs(j, s) = INI_Read("Panels", ((CStr(k)) & "_" & j & "_" & s & "_pOD"), FilePath, "")
                                ' Each option code and description is appended with a trailing
                                ' space. For example, codes "A1" and "B2" build FrameOptions "A1
                                ' B2 ". The strings are only appended to here and are never reset
                                ' in this method.
                                cPanel(k).FrameOptions = cPanel(k).FrameOptions & cPanel(k).sifData.ONs(j, s) & " "
                                cPanel(k).FrameOptionDescriptions = cPanel(k).FrameOptionDescriptions & cPanel(k).sifData.ODs(j, s) & " "

                                .sifData.OGs(j, s) = INI_Read("Panels", ((CStr(k)) & "_" & j & "_" & s & "_pOG"), FilePath, "")
                                .sifData.OLs(j, s) = INI_Read("Panels", ((CStr(k)) & "_" & j & "_" & s & "_pOL"), FilePath, "")
                            Next s
                        Next j
                        If .Complete Then
                            outsidePic(k).Image = My.Resources.Complete
                        Else
                            outsidePic(k).Image = My.Resources.Incomplete
                        End If
                    Else
                        outsidePic(k).Image = My.Resources.Incomplete
                    End If

                    ' The base frame selects its tab page from its type. Any type outside the four
                    ' listed ones uses TabG_7 and is the only case that reads the door swing and
                    ' handle keys. Frame style is read for every base type before SetBaseFrameInfo
                    ' runs.
                    If k = 0 Then
                        'if BaseFrame
                        If cPanel(0).Type = cTLEPanel.PanelTypes.Standard Then
                            TabG_5.Checked = True
                            Tab_Page5.SelectedTab = tbstandard
                        ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Segmented Then
                            TabG_5.Checked = True
                            Tab_Page5.SelectedTab = tbSegmented
                        ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.SegmentedRail Then
                            TabG_5.Checked = True
                            Tab_Page5.SelectedTab = tbSegmentedrail
                        ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Semi_Segmented Then
                            TabG_5.Checked = True
                            Tab_Page5.SelectedTab = tbSemi_Seg
                        Else
                            TabG_7.Checked = True
                            cPanel(0).DoorSwingRight = CBool(INI_Read("Panels", ((CStr(k)) & "_pDoorSwingRight"), FilePath, ""))
                            cPanel(0).DoorHandle = ConvertStrToInt(INI_Read("Panels", ((CStr(k)) & "_pDoorHandle"), FilePath, ""))
                        End If
                        cPanel(0).panelFrameStyle = ConvertStrToInt(INI_Read("Panels", ((CStr(k)) & "_pFrameStyle"), FilePath, ""))
                        SetBaseFrameInfo(cPanel(0).Type, True)
                        SetPanelOptionLabel()
                    Else

                        'if Add On Frame


                        cPanel(0).AddOn_Add(cPanel(k).pHeight, cPanel(k).Type)

                        ' Runs after AddOn_Add has registered this frame on cPanel(0), so the
                        ' image and height updates see the stack with the new add-on included.
                        SetExFrameImage(cPanel(k).Type)
                        SetPanelFrameHeights(k, cPanel(k).pHeight)

                        ' Type and height map to fixed SetAddOnNumberInfo indices. For example,
                        ' Symmetric PHA_24 gives 4 and Non_Symmetric PHA_24 gives 1. Any other
                        ' type, or a height not listed, makes no call.
                        If cPanel(k).Type = cTLEPanel.PanelTypes.Symmetric Then
                            If cPanel(k).pHeight = cTLEPanel.PanelHeights.PHA_15 Then
                                SetAddOnNumberInfo(3, False)
                            ElseIf cPanel(k).pHeight = cTLEPanel.PanelHeights.PHA_24 Then
                                SetAddOnNumberInfo(4, False)
                            ElseIf cPanel(k).pHeight = cTLEPanel.PanelHeights.PHA_30 Then
                                SetAddOnNumberInfo(5, False)
                            ElseIf cPanel(k).pHeight = cTLEPanel.PanelHeights.PHA_12 Then
                                SetAddOnNumberInfo(6, False)
                            ElseIf cPanel(k).pHeight = cTLEPanel.PanelHeights.PHA_21 Then
                                SetAddOnNumberInfo(7, False)
                            ElseIf cPanel(k).pHeight = cTLEPanel.PanelHeights.PHA_9 Then
                                SetAddOnNumberInfo(10, False)
                            End If
                        ElseIf cPanel(k).Type = cTLEPanel.PanelTypes.Non_Symmetric Then
                            If cPanel(k).pHeight = cTLEPanel.PanelHeights.PHA_15 Then
                                SetAddOnNumberInfo(0, False)
                            ElseIf cPanel(k).pHeight = cTLEPanel.PanelHeights.PHA_24 Then
                                SetAddOnNumberInfo(1, False)
                            ElseIf cPanel(k).pHeight = cTLEPanel.PanelHeights.PHA_30 Then
                                SetAddOnNumberInfo(2, False)
                            ElseIf cPanel(k).pHeight = cTLEPanel.PanelHeights.PHA_21 Then
                                SetAddOnNumberInfo(9, False)
                            ElseIf cPanel(k).pHeight = cTLEPanel.PanelHeights.PHA_12 Then
                                SetAddOnNumberInfo(8, False)
                            ElseIf cPanel(k).pHeight = cTLEPanel.PanelHeights.PHA_9 Then
                                SetAddOnNumberInfo(11, False)
                            End If

                        End If

                    End If
                End With
            End If
        Next k

        ShowOptionWindow = tempBoolean

        ' Called once after all add-ons are stacked, so StackOnCount reflects every frame loaded
        ' from the file.
        SetListPanelPartnumber(cPanel(0).StackOnCount)

        cPanel(0).pHeightTotal = ConvertPanelHeight_STR_PH(lblTotalHeight.Text, 0)



        ''----------
        ''Load Tiles
        ''----------
        For k = 0 To 14
            ' File slot k and the in-memory tile index i are independent. FindAvailableTileIndex
            ' supplies i, and 100 is treated as no free tile. In that case the load stops, the
            ' tiles already placed stay on screen, and the function returns False.
            If INI_Read("Tiles", ("Tile_" & (CStr(k)) & "_tPlaced"), FilePath, "") = CStr(True) Then
                i = FindAvailableTileIndex()
                If i = 100 Then
                    MsgBox("Ran out of tiles to place", MsgBoxStyle.Critical, "  No More Tiles To Place")
                    System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
                    Exit Function
                End If
                With cTile(i)
                    .Index = CShort(i)
                    If UCase(INI_Read("Tiles", ("Tile_" & (CStr(k)) & "_tSpecial"), FilePath, "")) = "TRUE" Then
                        .Specials.special = True
                    Else
                        .Specials.special = False
                    End If
                    If .Specials.special = True Then
                        .Specials.sWidth = INI_Read("Tiles", ("Tile_" & (CStr(k)) & "_tSpecialWidth"), FilePath, "")
                        ' Special tiles are drawn with red text so they stand out from standard
                        ' tiles.
                        .ForeColor = Color.Red
                        .Specials.sPartnumber = INI_Read("Tiles", ("Tile_" & (CStr(k)) & "_tSpecialCustomerRequest"), FilePath, "")
                        .Specials.sListPrice = INI_Read("Tiles", ("Tile_" & (CStr(k)) & "_tSpecialListPrice"), FilePath, "")
                        .Specials.sPartDescription = INI_Read("Tiles", ("Tile_" & (CStr(k)) & "_tSpecialPartDescription"), FilePath, "")
                        .Specials.sSIFNote = INI_Read("Tiles", ("Tile_" & (CStr(k)) & "_tSpecialSIFNote"), FilePath, "")
                        .Specials.sReportNote = INI_Read("Tiles", ("Tile_" & (CStr(k)) & "_tSpecialReportNote"), FilePath, "")
                    End If
                    .Type = ConvertTileType_Num_TT(ConvertStrToInt(INI_Read("Tiles", ("Tile_" & (CStr(k)) & "_tType"), FilePath, "")))
                    .TileHeight = ConvertTileHeight_STR_TH(Trim(INI_Read("Tiles", ("Tile_" & (CStr(k)) & "_tHeightSTR"), FilePath, "")))
                    .PanelLocation = ConvertLocation_STR_PL(INI_Read("Tiles", ("Tile_" & (CStr(k)) & "_tLocationSTR"), FilePath, ""))
                    .Level = ConvertStrToShort(INI_Read("Tiles", ("Tile_" & (CStr(k)) & "_tLevel"), FilePath, ""))
                    .StackOnLevel = ConvertStrToShort(INI_Read("Tiles", ("Tile_" & (CStr(k)) & "_tStackOnLevel"), FilePath, ""))
                    ' The colour is stored as an OLE colour integer and converted back here. An
                    ' empty value goes through ConvertStrToInt before conversion.
                    .ButtonColor = ColorTranslator.FromOle(ConvertStrToInt(INI_Read("Tiles", ("Tile_" & (CStr(k)) & "_tColor"), FilePath, "")))
                    .Placed = True
                    .Patterns = ConvertPatterns_Num_TP(ConvertStrToInt(INI_Read("Tiles", ("Tile_" & (CStr(k)) & "_tPattern"), FilePath, "")))
                    .FinishStyle = ConvertStrToInt(INI_Read("Tiles", ("Tile_" & (CStr(k)) & "_tFinish"), FilePath, ""))
                    .TileFrameStyle = ConvertStrToInt(INI_Read("Tiles", ("Tile_" & (CStr(k)) & "_tFrameStyle"), FilePath, ""))
                    .InterationalPowerConfiguration = ConvertStrToInt(INI_Read("Tiles", ("Tile_" & (CStr(k)) & "_tIntPowerCnfg"), FilePath, ""))
                    .PowerConfiguration = ConvertStrToInt(INI_Read("Tiles", ("Tile_" & (CStr(k)) & "_tPowerCnfg"), FilePath, ""))
                    .GlazingFinish = ConvertStrToInt(INI_Read("Tiles", ("Tile_" & (CStr(k)) & "_tGlazingFinish"), FilePath, ""))
                    ' Unlike the fields above, this one uses CInt directly. An empty value raises
                    ' an error, the assignment is skipped, and WhiteBoardOption keeps its previous
                    ' value.
                    .WhiteBoardOption = CInt(INI_Read("Tiles", ("Tile_" & (CStr(k)) & "_tWhiteBoardOptions"), FilePath, ""))

                    .sifData.PD = INI_Read("Tiles", ("Tile_" & (CStr(k)) & "_tPD"), FilePath, "")
                    .sifData.PL = INI_Read("Tiles", ("Tile_" & (CStr(k)) & "_tPL"), FilePath, "")
                    .sifData.WT = INI_Read("Tiles", ("Tile_" & (CStr(k)) & "_tWT"), FilePath, "")
                    .sifData.PZ = INI_Read("Tiles", ("Tile_" & (CStr(k)) & "_tPZ"), FilePath, "")
                    .sifData.IM = INI_Read("Tiles", ("Tile_" & (CStr(k)) & "_tIM"), FilePath, "")
                    .sifData.CG = INI_Read("Tiles", ("Tile_" & (CStr(k)) & "_tCG"), FilePath, "")
                    .sifData.VO = INI_Read("Tiles", ("Tile_" & (CStr(k)) & "_tVO"), FilePath, "")


                    .TileON_Counter = ConvertStrToInt(INI_Read("Tiles", ("Tile_" & (CStr(k)) & "_tONCounter"), FilePath, ""))
                    .GTable_Counter = ConvertStrToInt(INI_Read("Tiles", ("Tile_" & (CStr(k)) & "_tGtableCounter"), FilePath, ""))
                    If .GTable_Counter > 0 Then
                        ReDim .TileON_Level(.GTable_Counter)
                        j = 1
                        For p = j To .GTable_Counter
                            .TileON_Level(p) = ConvertStrToInt(INI_Read("Tiles", ("Tile_" & (CStr(k)) & "_" & p & "_tONGtableCounter"), FilePath, ""))
                        Next
                    End If
                    If .TileON_Counter > 0 Then
                        ReDim .sifData.ONs(.GTable_Counter, .TileON_Counter)
                        ReDim .sifData.ODs(.GTable_Counter, .TileON_Counter)
                        ReDim .sifData.OGs(.GTable_Counter, .TileON_Counter)
                        ReDim .sifData.OLs(.GTable_Counter, .TileON_Counter)

                        p = 1
                        For j = p To .GTable_Counter
                            ' p is reused here as the option index; the outer loop's start value
                            ' was already taken from p before this. Keys look like
                            ' "Tile_3_1_2_tON" for file tile 3, group 1, option 2.
                            For p = 1 To .TileON_Level(j)
                                .sifData.ONs(j, p) = INI_Read("Tiles", ("Tile_" & (CStr(k)) & "_" & j & "_" & p & "_tON"), FilePath, "")
                                .sifData.ODs(j, p) = INI_Read("Tiles", ("Tile_" & (CStr(k)) & "_" & j & "_" & p & "_tOD"), FilePath, "")
                                .sifData.OGs(j, p) = INI_Read("Tiles", ("Tile_" & (CStr(k)) & "_" & j & "_" & p & "_tOG"), FilePath, "")
                                .sifData.OLs(j, p) = INI_Read("Tiles", ("Tile_" & (CStr(k)) & "_" & j & "_" & p & "_tOL"), FilePath, "")
                                .TileOptions = .TileOptions & cTile(i).sifData.ONs(j, p) & " "
                                .TileOptionDescriptions = .TileOptionDescriptions & cTile(i).sifData.ODs(j, p) & " "
                            Next p
                        Next j
                    End If

                    ' The eight glazed back and corridor back types never read their complete flag
                    ' here. Every other tile type takes its flag from the file.
                    If Not (.Type = TLEPAD.TileTypes.Architectural_Glazed_Corridor_Back Or .Type = TLEPAD.TileTypes.Architectural_Glazed_Back Or .Type = TLEPAD.TileTypes.Double_Architectural_Glazed_Back Or .Type = TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor_Back Or .Type = TLEPAD.TileTypes.Double_Glazed_Back Or .Type = TLEPAD.TileTypes.Double_Glaze_Corridor_Back Or .Type = TLEPAD.TileTypes.Glazed_Back Or .Type = TLEPAD.TileTypes.Glazed_Corridor_Back) Then
                        .Complete = CBool(INI_Read("Tiles", ("Tile_" & (CStr(k)) & "_tComplete"), FilePath, ""))
                    End If

                    ' Snapping uses the PanelLocation read above, so location must be restored
                    ' before this call. Glazed front types then get their open back placed after
                    ' snapping.
                    Call SnapTileIntoPlace(CShort(i), .PanelLocation)
                    If .Type = TLEPAD.TileTypes.Architectural_Glazed_Corridor Or .Type = TLEPAD.TileTypes.Architectural_Glazed Or .Type = TLEPAD.TileTypes.Double_Architectural_Glazed Or .Type = TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor Or .Type = TLEPAD.TileTypes.Double_Glazed Or .Type = TLEPAD.TileTypes.Double_Glazed_Corridor Or .Type = TLEPAD.TileTypes.Glazed Or .Type = TLEPAD.TileTypes.Glazed_Corridor Then
                        PlaceGlazeOpenBack(CShort(i))
                    End If

                End With
            End If
        Next k

        For k = 1 To 10
            ' Ten colour slots, numbered 1 to 10, are read. An empty value sets the slot to
            ' Nothing, which is the default Color, instead of converting an OLE value; the slot's
            ' text is read either way.
            tempString = INI_Read("Color", ("Color_" & (CStr(k)) & "_Color"), FilePath, "")
            If tempString <> "" Then
                ColorColor(k) = ColorTranslator.FromOle(CInt(tempString))

            Else
                ColorColor(k) = Nothing
            End If

            ColorText(k) = INI_Read("Color", ("Color_" & (CStr(k)) & "_Text"), FilePath, "")

        Next k

        ' Three note slots are read, numbered 0 to 2; missing keys come back as empty strings.
        For k = 0 To 2
            Text_Note(k) = INI_Read("Notes", ("Notes_" & (CStr(k))), FilePath, "")
        Next k

        ' Recomputed only after every frame and tile special has been restored, so it reflects the
        ' whole loaded design.
        specialWidth = makeSpecialWidth()

        ' These flags mark the design as opened from a file rather than newly typed, and
        ' typeChanged is cleared after the list highlight so that selection change does not count
        ' as a user edit.
        newType = False
        FileOpened = True

        ' Tile properties are hidden with index 0 so no tile appears selected after loading, and
        ' the type list is highlighted using the panel type name read from the file.
        ShowTileProperties(False, 0)
        Call HightlightPanelTypeList(lstTypesList, ".pty", strPanelTypeName)
        typeChanged = False
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
        Load_PTY = True
    End Function
End Class
