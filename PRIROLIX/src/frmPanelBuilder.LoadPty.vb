Imports PRIROLIX.mDeclare
Imports PRIROLIX.mTools
Imports PRIROLIX.mComm
Imports PRIROLIX.mPanelInfo
Imports PRIROLIX.mTileInfo
Imports PRIROLIX.mNameListNumber
Imports PRIROLIX.mTranslateSifData
Imports PRIROLIX.mGeneratePBTreport
Imports PRIROLIX.mGenerateSIF
Imports PRIROLIX.mSelriliaSpecials
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "Load project panel file from saved .pty file"
    ''' <summary>
    ''' Rebuilds the whole form from one saved .pty file, which is read as an INI file section by
    ''' section: panel header, top trim, up to five stacked panels, up to fifteen tiles, colours and
    ''' notes. Returns True when loading reaches the end and False when a check fails or tile slots
    ''' run out.
    ''' </summary>
    Private Function Load_PTY(ByVal FilePath As String) As Boolean
        ' Any runtime error, such as a failed string conversion or an array index out of range,
        ' skips to the next statement. A partly malformed file therefore still loads and can still
        ' return True.
        On Error Resume Next
        Dim e As System.Windows.Forms.MouseEventArgs = Nothing
        Dim i As Integer
        Dim j As Integer
        Dim m As Short
        Dim n As Short
        Dim ShowOptionWindow As Boolean
        Dim k As Integer

        ' m holds the in-memory tile slot found for each saved tile. It starts at zero so it has a
        ' defined value before any tile is placed.
        m = 0
        ShowOptionWindow = False
        Me.Cursor = Cursors.WaitCursor

        ' The form is cleared before the path and signature checks run, so a file that is rejected
        ' still leaves an empty builder behind.
        Call ClearAll()

        ' The global option-window flag is saved and switched off while panels are restored. It is
        ' put back once the panels are restored, or when a file check stops loading early.
        If mDeclare.ShowOptionWindow = True Then
            ShowOptionWindow = mDeclare.ShowOptionWindow
            mDeclare.ShowOptionWindow = False
        End If

        'Start loading panels
        If FilePath = "" Then
            MsgBox("No file path specified to load from.", MsgBoxStyle.Exclamation, "  No Load Path Specified")
            mDeclare.ShowOptionWindow = ShowOptionWindow
            Me.Cursor = Cursors.Default
            Load_PTY = False
            Exit Function
        ElseIf Dir(FilePath) = "" Then
            MsgBox(FilePath & vbCr & _
            "This file could not be located to load.", MsgBoxStyle.Exclamation, "  File Not Found")
            mDeclare.ShowOptionWindow = ShowOptionWindow
            Me.Cursor = Cursors.Default
            Load_PTY = False
            Exit Function
        ElseIf INI_Read("PanelBuilder Info", "Name", FilePath, "") <> "ProjectPanel for Selrilia Transit" Then
            MsgBox(FilePath & vbCr & _
            "The selected file is not a valid ProjectPanel for Selrilia Transit.", MsgBoxStyle.Exclamation, "  Invalid File")
            mDeclare.ShowOptionWindow = ShowOptionWindow
            Me.Cursor = Cursors.Default
            Load_PTY = False
            Exit Function
        Else
            ' strPanelTypeName is kept so the type list can be highlighted by name once loading
            ' finishes.
            strPanelTypeName = INI_Read("PanelBuilder Info", "Panel Type", FilePath, "")
            cboTypes.Text = strPanelTypeName
            txtPanelTypeDescription.Text = INI_Read("PanelBuilder Info", "Panel Type Description", FilePath, "")
            lblBaseHeight.Text = INI_Read("Panels", "Base Height", FilePath, "")
            ' The total height is kept as label text here and converted into
            ' cPanel(0).pHeightTotal after all panels are placed.
            lblTotalHeight.Text = INI_Read("Panels", "Total Height", FilePath, "")
            lblAddOnHeight.Text = INI_Read("Panels", "Total Stack Height", FilePath, "")
            strsifTag2 = INI_Read("Panels", "strSifTag2", FilePath, "")
            txtTag2.Text = strsifTag2

            'Top Trim
            With cPanel(0)
                ' The flag is compared in upper case, so "true" and "TRUE" both turn the special
                ' on. Any other value, or a missing key, turns it off.
                If UCase(INI_Read("Panels", "Top Trim Special", FilePath, "")) = "TRUE" Then .SpecialTopTrim.special = True Else .SpecialTopTrim.special = False
                If .SpecialTopTrim.special = True Then
                    .SpecialTopTrim.sWidth = INI_Read("Panels", "Top Trim Special Width", FilePath, "")
                    .SpecialTopTrim.sPartDescription = INI_Read("Panels", "Top Trim Special PartDesc", FilePath, "")
                    .SpecialTopTrim.sReportNote = INI_Read("Panels", "Top Trim Special ReportNote", FilePath, "")
                    .SpecialTopTrim.sSIFNote = INI_Read("Panels", "Top Trim Special SifNote", FilePath, "")
                    .SpecialTopTrim.sListPrice = INI_Read("Panels", "Top Trim Special ListPrice", FilePath, "")
                    .SpecialTopTrim.sPartnumber = INI_Read("Panels", "Top Trim Special CustomerRequest", FilePath, "")
                End If
                .TopTrim = INI_Read("Panels", "pTopTrim", FilePath, "")
                .TopTrimOptionComplete = INI_Read("Panels", 0 & "_trON_Complete", FilePath, "")
                'number of top trim built-in options (AL A3 on Architectural panel and such).
                .TopTrimON_Counter = INI_Read("Panels", 0 & "_" & j & "_trON_Counter", FilePath, "")

                ' The G-table counter is the number of option groups. TopTrimON_Level then holds
                ' how many options each group has, using indexes 1 to the counter; index 0 is left
                ' unused.
                .TopTrim_Gtable_Counter = ConvertStrToInt(INI_Read("Panels", 0 & "_trGtable_Counter", FilePath, ""))
                If .TopTrim_Gtable_Counter > 0 Then
                    ReDim .TopTrimON_Level(.TopTrim_Gtable_Counter)
                    For j = 1 To .TopTrim_Gtable_Counter
                        .TopTrimON_Level(j) = ConvertStrToInt(INI_Read("Panels", 0 & "_" & j & "_trON_G_Counter", FilePath, ""))
                    Next j
                End If
                .TopTrimOption.PD = INI_Read("Panels", 0 & "_0_trPD", FilePath, "")
                .TopTrimOption.PL = INI_Read("Panels", 0 & "_0_trPL", FilePath, "")
                .TopTrimOption.WT = INI_Read("Panels", 0 & "_0_trWT", FilePath, "")
                .TopTrimOption.PZ = INI_Read("Panels", 0 & "_0_trPZ", FilePath, "")
                .TopTrimOption.IM = INI_Read("Panels", 0 & "_0_trIM", FilePath, "")
                .TopTrimOption.CG = INI_Read("Panels", 0 & "_0_trCG", FilePath, "")
                .TopTrimOption.VO = INI_Read("Panels", 0 & "_0_trVO", FilePath, "")

                ' The option arrays are sized by group count and total option count, and the loops
                ' below start at 1. For example, with 2 groups holding 3 and 1 options, keys
                ' 0_1_1_trON to 0_1_3_trON and 0_2_1_trON are read. Each group's level must not
                ' exceed the ON counter, or the read falls outside the array.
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
                        Next j
                    Next i
                    ' The complete or incomplete icon is set only when options exist; a top trim
                    ' with no options always shows as incomplete.
                    If .TopTrimOptionComplete = True Then
                        picTopTrimOption.Image = My.Resources.Complete
                    Else
                        picTopTrimOption.Image = My.Resources.Incomplete
                    End If
                Else
                    picTopTrimOption.Image = My.Resources.Incomplete
                End If
                ' The top trim part number is assigned after all of its special and option data
                ' has been read.
                AssignToptrimPartnumber()
            End With

            ' Slot 0 is the base panel and slots 1 to 4 are add-ons. A slot is restored only if
            ' its _Visible key is exactly "True", and this comparison is case-sensitive.
            For n = 0 To 4
                If INI_Read("Panels", n & "_Visible", FilePath, "") = "True" Then
                    With cPanel(n)
                        .Index = n
                        .Type = ConvertPanelType_STR_PT(INI_Read("Panels", n & "_pType", FilePath, ""))
                        .pHeight = ConvertPanelHeight_STR_PH(INI_Read("Panels", n & "_pHeightSTR", FilePath, ""))
                        ' The same upper-case test as for the top trim decides whether this panel
                        ' carries special width, price and note data.
                        If UCase(INI_Read("Panels", n & "_Special", FilePath, "")) = "TRUE" Then .Special.special = True Else .Special.special = False
                        If .Special.special = True Then
                            .Special.sWidth = INI_Read("Panels", n & "_Special Width", FilePath, "")
                            .Special.sPartDescription = INI_Read("Panels", n & "_PartDesc", FilePath, "")
                            .Special.sReportNote = INI_Read("Panels", n & "_ReportNote", FilePath, "")
                            .Special.sSIFNote = INI_Read("Panels", n & "_Special SifNote", FilePath, "")
                            .Special.sListPrice = INI_Read("Panels", n & "_Special ListPrice", FilePath, "")
                            .Special.sPartnumber = INI_Read("Panels", n & "_Special CustomerRequest", FilePath, "")
                        End If
                        .FrameON_Counter = INI_Read("Panels", n & "_pONCounter", FilePath, "")

                        ' The layout matches the top trim: the number of option groups, then a
                        ' per-group count stored under keys such as 2_1_pONGtableCounter for panel
                        ' 2, group 1.
                        .GTable_Counter = ConvertStrToInt(INI_Read("Panels", n & "_pGtableCounter", FilePath, ""))
                        If .GTable_Counter > 0 Then
                            ReDim .FrameON_Level(.GTable_Counter)
                            For j = 1 To .GTable_Counter
                                .FrameON_Level(j) = ConvertStrToInt(INI_Read("Panels", n & "_" & j & "_pONGtableCounter", FilePath, ""))
                            Next j
                        End If
                        .Complete = INI_Read("Panels", n & "_pComplete", FilePath, "")
                        .sifdata.PD = INI_Read("Panels", n & "_pPD", FilePath, "")
                        .sifdata.PL = INI_Read("Panels", n & "_pPL", FilePath, "")
                        .sifdata.WT = INI_Read("Panels", n & "_pWT", FilePath, "")
                        .sifdata.PZ = INI_Read("Panels", n & "_pPZ", FilePath, "")
                        .sifdata.IM = INI_Read("Panels", n & "_pIM", FilePath, "")
                        .sifdata.CG = INI_Read("Panels", n & "_pCG", FilePath, "")
                        .sifdata.VO = INI_Read("Panels", n & "_pVO", FilePath, "")
                        ' For panel n, group i and option j, the keys follow the pattern
                        ' n_i_j_pON. For example, panel 1, group 2, option 1 reads 1_2_1_pON.
                        If .FrameON_Counter > 0 Then
                            ReDim .sifdata.ONs(.GTable_Counter, .FrameON_Counter)
                            ReDim .sifdata.ODs(.GTable_Counter, .FrameON_Counter)
                            ReDim .sifdata.OGs(.GTable_Counter, .FrameON_Counter)
                            ReDim .sifdata.OLs(.GTable_Counter, .FrameON_Counter)

                            For i = 1 To .GTable_Counter
                                For j = 1 To .FrameON_Level(i)
                                    .sifdata.ONs(i, j) = INI_Read("Panels", n & "_" & i & "_" & j & "_pON", FilePath, "")
                                    .sifdata.ODs(i, j) = INI_Read("Panels", n & "_" & i & "_" & j & "_pOD", FilePath, "")
                                    ' FrameOptions and FrameOptionDescriptions are built by
                                    ' appending each value followed by a space. Options "A3" and
                                    ' "AL" give "A3 AL ".
                                    .FrameOptions = .FrameOptions & cPanel(n).sifdata.ONs(i, j) & " "
                                    .FrameOptionDescriptions = .FrameOptionDescriptions & cPanel(n).sifdata.ODs(i, j) & " "
                                    .sifdata.OGs(i, j) = INI_Read("Panels", n & "_" & i & "_" & j & "_pOG", FilePath, "")
                                    .sifdata.OLs(i, j) = INI_Read("Panels", n & "_" & i & "_" & j & "_pOL", FilePath, "")
                                Next j
                            Next i
                            If .Complete = True Then
                                outsidePic(n).Image = My.Resources.Complete
                            Else
                                outsidePic(n).Image = My.Resources.Incomplete
                            End If
                        Else
                            outsidePic(n).Image = My.Resources.Incomplete
                        End If
                    End With

                    'place panel on screen
                    'Set base first
                    If n = 0 Then
                        If cPanel(n).Type = cTSTPanel.PanelTypes.Modular_Panel Or cPanel(n).Type = cTSTPanel.PanelTypes.Modular_Panel_Raceway Then
                            TabG_5.Checked = True
                            Tab_Page5.SelectedTab = tbModular
                        ElseIf cPanel(n).Type = cTSTPanel.PanelTypes.Super_Panel Or cPanel(n).Type = cTSTPanel.PanelTypes.Super_Panel_Raceway Then
                            TabG_5.Checked = True
                            Tab_Page5.SelectedTab = tbSuper
                        Else
                            TabG_7.Checked = True
                            ' Door swing and door handle are read only for base panels outside the
                            ' Modular and Super families.
                            cPanel(0).DoorSwingRight = INI_Read("Panels", "0_pDoorSwingRight", FilePath, "")
                            cPanel(0).DoorHandle = INI_Read("Panels", "0_pDoorHandle", FilePath, "")
                        End If
                        SetBaseFrameInfo(cPanel(0).Type, False)
                        SetPanelOptionLabel()
                        ' The base part number is looked up from the panel type, the height turned
                        ' back into text, and the special width. It is then written into list row
                        ' 0.
                        cPanel(0).PartNumber = FindPartNumber_Panel(cPanel(0).Type, mPanelInfo.ConvertPanelHeight_PH_STR(cPanel(0).pHeight, 0), cPanel(0).Special.sWidth)
                        SetListPanelPartnumber(0, cPanel(0).PartNumber)
                        mDeclare.ShowOptionWindow = ShowOptionWindow

                    Else 'add-on
                        ' An add-on is first registered on the base panel with its height and
                        ' type, and only then drawn and sized on screen.
                        cPanel(0).AddOn_Add(cPanel(n).pHeight, cPanel(n).Type)
                        SetExFrameImage(cPanel(n).Type)
                        SetPanelFrameHeights(n, cPanel(n).pHeight)
                        ' The SetAddOnInfo index is chosen by type and height. For AddOn, PH_6
                        ' gives 0, PH_15 gives 1 and any other height gives 2. AddOn_LayIn gives
                        ' 3. AddOn_TPM42 gives 4, 5 or 6 in the same way. Other types make no
                        ' call.
                        If cPanel(n).Type = cTSTPanel.PanelTypes.AddOn Then
                            If cPanel(n).pHeight = cTSTPanel.PanelHeights.PH_6 Then
                                SetAddOnInfo(0)
                            ElseIf cPanel(n).pHeight = cTSTPanel.PanelHeights.PH_15 Then
                                SetAddOnInfo(1)
                            Else
                                SetAddOnInfo(2)
                            End If
                        ElseIf cPanel(n).Type = cTSTPanel.PanelTypes.AddOn_LayIn Then
                            SetAddOnInfo(3)
                        ElseIf cPanel(n).Type = cTSTPanel.PanelTypes.AddOn_TPM42 Then
                            If cPanel(n).pHeight = cTSTPanel.PanelHeights.PH_6 Then
                                SetAddOnInfo(4)
                            ElseIf cPanel(n).pHeight = cTSTPanel.PanelHeights.PH_15 Then
                                SetAddOnInfo(5)
                            Else
                                SetAddOnInfo(6)
                            End If
                        End If
                        ' cPanel(0).StackOnCount is read after AddOn_Add. It is used both as the
                        ' list row and as the index of the panel whose part number is shown.
                        SetListPanelPartnumber(cPanel(0).StackOnCount, cPanel(cPanel(0).StackOnCount).PartNumber)
                    End If
                End If
            Next n
            mDeclare.ShowOptionWindow = ShowOptionWindow
            ' The base panel's total height comes from the label text loaded from "Total Height".
            ' Panel heights are not added up here.
            cPanel(0).pHeightTotal = mPanelInfo.ConvertPanelHeight_STR_PH(lblTotalHeight.Text)
        End If

        ' Up to fifteen saved tiles are read. A tile is restored only if its _tPlaced key is
        ' exactly "True".
        For n = 0 To 14
            If INI_Read("Tiles", "Tile_" & n & "_tPlaced", FilePath, "") = "True" Then
                ' The saved slot n and the in-memory slot m can differ. Keys are therefore built
                ' from n, while the data is written into cTile(m).
                m = FindAvailableTileIndex()
                ' A return value of 100 from FindAvailableTileIndex means no free tile slot.
                ' Loading stops at this point, and tiles already placed stay on the form.
                If m = 100 Then
                    MsgBox("Run out of index.", MsgBoxStyle.Critical, "ProjectPanel for Selrilia - Transit")
                    Me.Cursor = Cursors.Default
                    Load_PTY = False
                    Exit Function
                End If
                With cTile(m)
                    .Index = m
                    If UCase(INI_Read("Tiles", "Tile_" & n & "_tSpecial", FilePath, "")) = "TRUE" Then .Specials.special = True Else .Specials.special = False
                    If .Specials.special = True Then
                        .Specials.sWidth = INI_Read("Tiles", "Tile_" & n & "_tSpecialWidth", FilePath, "")
                        ' Special tiles are drawn with red text.
                        .ForeColor = Color.Red
                        .Specials.sPartnumber = INI_Read("Tiles", "Tile_" & n & "_tSpecialCustomerRequest", FilePath, "")
                        .Specials.sListPrice = INI_Read("Tiles", "Tile_" & n & "_tSpecialListPrice", FilePath, "")
                        .Specials.sPartDescription = INI_Read("Tiles", "Tile_" & n & "_tSpecialPartDescription", FilePath, "")
                        .Specials.sSIFNote = INI_Read("Tiles", "Tile_" & n & "_tSpecialSIFNote", FilePath, "")
                        .Specials.sReportNote = INI_Read("Tiles", "Tile_" & n & "_tSpecialReportNote", FilePath, "")
                    End If
                    ' Type, height, location and the style fields go through converters that turn
                    ' stored numbers or text into enum values. The other fields are assigned from
                    ' the strings as read.
                    .Type = ConvertTileType_Num_TT(INI_Read("Tiles", "Tile_" & n & "_tType", FilePath, ""))
                    .TileHeight = ConvertTileHeight_STR_TH(Trim(INI_Read("Tiles", "Tile_" & n & "_tHeightSTR", FilePath, "")))
                    .PanelLocation = ConvertLocation_STR_PL(INI_Read("Tiles", "Tile_" & n & "_tLocationSTR", FilePath, ""))
                    .Level = INI_Read("Tiles", "Tile_" & n & "_tLevel", FilePath, "")
                    .StackOnLevel = INI_Read("Tiles", "Tile_" & n & "_tStackOnLevel", FilePath, "")
                    ' The colour is stored as an OLE colour number, and FromOle turns it back into
                    ' a Color.
                    .ButtonColor = ColorTranslator.FromOle(INI_Read("Tiles", "Tile_" & n & "_tColor", FilePath, ""))
                    .PartNumber = INI_Read("Tiles", "Tile_" & n & "_tPartNumber", FilePath, "")
                    .Placed = True
                    .GlazingStyles = ConvertGlazedStyles_Num_TG(INI_Read("Tiles", "Tile_" & n & "_tGStyle", FilePath, ""))
                    .ArchitecturalStyles = ConvertArchitecturalStyles_Num_TA(INI_Read("Tiles", "Tile_" & n & "_tAStyle", FilePath, ""))
                    .Patterns = mTileInfo.ConvertPatterns_Num_TP(INI_Read("Tiles", "Tile_" & n & "_tPattern", FilePath, ""))
                    .AccessDoorStyle = INI_Read("Tiles", "Tile_" & n & "_tADStyle", FilePath, "")
                    .PowerApplication = INI_Read("Tiles", "Tile_" & n & "_tPApp", FilePath, "")
                    .FinishStyle = INI_Read("Tiles", "Tile_" & n & "_tFinish", FilePath, "")
                    .VeritcalPosition = INI_Read("Tiles", "Tile_" & n & "_tVerticalPosition", FilePath, "")
                    .PowerCutOut = INI_Read("Tiles", "Tile_" & n & "_tPowerCutOut", FilePath, "")
                    .WhiteBoardOption = INI_Read("Tiles", "Tile_" & n & "_tWhiteBoardOptions", FilePath, "")
                    .AccessDoorFinish = INI_Read("Tiles", "Tile_" & n & "_tAccessDoorfinish", FilePath, "")

                    .sifData.PD = INI_Read("Tiles", "Tile_" & n & "_tPD", FilePath, "")
                    .sifData.PL = INI_Read("Tiles", "Tile_" & n & "_tPL", FilePath, "")
                    .sifData.WT = INI_Read("Tiles", "Tile_" & n & "_tWT", FilePath, "")
                    .sifData.PZ = INI_Read("Tiles", "Tile_" & n & "_tPZ", FilePath, "")
                    .sifData.IM = INI_Read("Tiles", "Tile_" & n & "_tIM", FilePath, "")
                    .sifData.CG = INI_Read("Tiles", "Tile_" & n & "_tCG", FilePath, "")
                    .sifData.VO = INI_Read("Tiles", "Tile_" & n & "_tVO", FilePath, "")
                    ' Tile options use the same group and count layout as panels, with keys such
                    ' as Tile_3_1_2_tON for saved tile 3, group 1, option 2.
                    .TileON_Counter = INI_Read("Tiles", "Tile_" & n & "_tONCounter", FilePath, "")

                    .GTable_Counter = ConvertStrToInt(INI_Read("Tiles", "Tile_" & n & "_tGtableCounter", FilePath, ""))
                    If .GTable_Counter > 0 Then
                        ReDim .TileON_Level(.GTable_Counter)
                        For j = 1 To .GTable_Counter
                            .TileON_Level(j) = ConvertStrToInt(INI_Read("Tiles", "Tile_" & n & "_" & j & "_tONGtableCounter", FilePath, ""))
                        Next j
                    End If

                    If .TileON_Counter > 0 Then
                        ReDim .sifData.ONs(.GTable_Counter, .TileON_Counter)
                        ReDim .sifData.ODs(.GTable_Counter, .TileON_Counter)
                        ReDim .sifData.OGs(.GTable_Counter, .TileON_Counter)
                        ReDim .sifData.OLs(.GTable_Counter, .TileON_Counter)

                        For i = 1 To .GTable_Counter
                            For j = 1 To .TileON_Level(i)
                                .sifData.ONs(i, j) = INI_Read("Tiles", "Tile_" & n & "_" & i & "_" & j & "_tON", FilePath, "")
                                .sifData.ODs(i, j) = INI_Read("Tiles", "Tile_" & n & "_" & i & "_" & j & "_tOD", FilePath, "")
                                ' TileOptions and TileOptionDescriptions are built by appending
                                ' with a trailing space, the same way as the panel frame options.
                                .TileOptions = .TileOptions & cTile(m).sifData.ONs(i, j) & " "
                                .TileOptionDescriptions = .TileOptionDescriptions & cTile(m).sifData.ODs(i, j) & " "
                                .sifData.OGs(i, j) = INI_Read("Tiles", "Tile_" & n & "_" & i & "_" & j & "_tOG", FilePath, "")
                                .sifData.OLs(i, j) = INI_Read("Tiles", "Tile_" & n & "_" & i & "_" & j & "_tOL", FilePath, "")
                            Next j
                        Next i

                    End If
                    ' Completion is read only for front tiles. Open_Back, Glazed_Back and
                    ' Architectural_Glazed_Back tiles keep whatever Complete value they already
                    ' hold.
                    If .Type <> TSTPAD.TileTypes.Open_Back And .Type <> TSTPAD.TileTypes.Glazed_Back And .Type <> TSTPAD.TileTypes.Architectural_Glazed_Back Then
                        .Complete = INI_Read("Tiles", "Tile_" & n & "_tComplete", FilePath, "")
                    End If
                    ' The tile is snapped to its saved panel location once all of its data is
                    ' filled in.
                    SnapTileIntoPlace(m, .PanelLocation)
                    ' Glazed, Open and Architectural_Glazed tiles also get PlaceGlazeOpenBack. It
                    ' runs after SnapTileIntoPlace, once the tile has its location.
                    If cTile(m).Type = TSTPAD.TileTypes.Glazed Or cTile(m).Type = TSTPAD.TileTypes.Open Or cTile(m).Type = TSTPAD.TileTypes.Architectural_Glazed Then
                        PlaceGlazeOpenBack(m)
                    End If
                End With
            End If
        Next n

        'set the special width of Selrilia standard length products.
        specialWidth = makeSpecialWidth()

        'color set
        For n = 1 To 10
            ' Colour slots 1 to 10 are read as OLE colour numbers, each with a matching text
            ' label.
            ColorColor(n) = ColorTranslator.FromOle(INI_Read("Color", "Color_" & n & "_Color", FilePath, ""))
            ColorText(n) = INI_Read("Color", "Color_" & n & "_Text", FilePath, "")
        Next n

        'notes set
        For n = 0 To 2
            ' Three note slots, 0 to 2, are restored as plain text.
            Text_Note(n) = INI_Read("Notes", "Notes_" & n, FilePath, "")
        Next n

        ' These flags mark the form as holding an opened file rather than a new panel type.
        newType = False
        FileOpened = True

        ' Tile properties are refreshed for slot 0 with False. The loaded type is then highlighted
        ' in the type list by the name read from the header.
        ShowTileProperties(False, 0)
        Call HightlightPanelTypeList(lstTypesList, ".pty", strPanelTypeName)

        ' typeChanged is cleared last, after cboTypes.Text and the other controls have been set
        ' during loading.
        mDeclare.typeChanged = False
        Me.Cursor = Cursors.Default
        Load_PTY = True

    End Function



#End Region
End Class
