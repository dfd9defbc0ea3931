Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "Load Existing Project from File - PTY (text)"

    ''' <summary>
    ''' Rebuilds the whole project from a PTY file in a fixed order: header, panels, tiles, colours,
    ''' notes. Returns True only when it reaches the end. Every value comes from INI_Read with
    ''' section, key, path and an empty default. Keys read through CInt, CShort or CBool must be
    ''' present and parseable, because those conversions throw on an empty string.
    ''' </summary>
    Private Function Load_PTY(ByVal FilePath As String) As Boolean
        ' tIndex is the saved tile slot in the file. cIndex is the slot in memory, and it is later
        ' reused as the colour number.
        Dim i As Integer, j As Integer, tIndex As Short, pIndex As Short, cIndex As Short

        ' Clearing happens before any check, so a rejected path still leaves the frames and
        ' options empty.
        Me.Cursor = Cursors.WaitCursor
        ClearFrame()
        ClearFrameOptions()

        If FilePath = "" Then
            MsgBox("No file path specified to load from.", MsgBoxStyle.Exclamation, "  No Load Path Specified")
            Me.Cursor = Cursors.Default
            Load_PTY = False
            Exit Function
        End If

        ' Dir returns an empty string when nothing exists at the path.
        If Dir(FilePath) = "" Then
            MsgBox(FilePath & Chr(13) & "This file could not be located to load.", MsgBoxStyle.Exclamation, "  File Not Found")
            Me.Cursor = Cursors.Default
            Load_PTY = False
            Exit Function
        End If

        ' The file is accepted only if the Name key under PanelBuilder Info matches this exact
        ' fixed text.
        If INI_Read("PanelBuilder Info", "Name", FilePath, "") <> "ProjectPanel for Selrilia IE" Then
            MsgBox(FilePath & Chr(13) & "is not a valid file of ProjectPanel.", MsgBoxStyle.Exclamation, "  Invalid Save File")
            Me.Cursor = Cursors.Default
            Load_PTY = False
            Exit Function
        End If

        strPanelTypeName = INI_Read("PanelBuilder Info", "Panel Type", FilePath, "")
        cboTypes.Text = strPanelTypeName
        ' The key is spelled exactly as stored in existing files; correcting the spelling would
        ' stop those files from loading.
        txtPanelTypeDescription.Text = INI_Read("PanelBuilder Info", "Panel Type Discription", FilePath, "")

        lblBaseHeight.Text = INI_Read("Panels", "Base Height", FilePath, "")
        lblTotalHeight.Text = INI_Read("Panels", "Total Height", FilePath, "")
        ' These label texts are state, not just display: the total height is parsed back from
        ' lblTotalHeight after the panels load.
        lblAddOnHeight.Text = INI_Read("Panels", "Total Stack Height", FilePath, "")
        strsifTag2 = INI_Read("Panels", "strSifTag2", FilePath, "")
        txtTag2.Text = strsifTag2

        ' Load PANEL Info
        For pIndex = 0 To 1
            ' Only the exact string "True" counts; a missing key gives "" and that panel is
            ' skipped. Panel 0 is the base and panel 1 the stacked panel.
            If INI_Read("Panels", pIndex & "_Visible", FilePath, "") = "True" Then
                Dim p = cPanel(pIndex)
                p.Type = ConvertPanelType_STR_PT(CInt(INI_Read("Panels", pIndex & "_pType", FilePath, "")))
                p.pHeight = ConvertPanelHeight_STR_PH(INI_Read("Panels", pIndex & "_pHeightSTR", FilePath, ""))

                ' Used as the second dimension of the option arrays below, so no FrameON_Level
                ' entry may exceed it.
                p.FrameON_Counter = CInt(INI_Read("Panels", pIndex & "_pONCounter", FilePath, ""))

                ' FrameON_Level is 1-based, and element 0 stays unused. Example: a counter of 2
                ' reads keys "0_1_pONGtableCounter" and "0_2_pONGtableCounter" for panel 0.
                p.GTable_Counter = ConvertStrToInt(INI_Read("Panels", pIndex & "_pGtableCounter", FilePath, ""))
                If p.GTable_Counter > 0 Then
                    ReDim p.FrameON_Level(p.GTable_Counter)
                    For i = 1 To p.GTable_Counter Step 1
                        p.FrameON_Level(i) = ConvertStrToInt(INI_Read("Panels", pIndex & "_" & i & "_pONGtableCounter", FilePath, ""))
                    Next i
                End If

                p.Complete = CBool(INI_Read("Panels", pIndex & "_pComplete", FilePath, ""))

                p.sifData.PD = INI_Read("Panels", pIndex & "_pPD", FilePath, "")
                p.sifData.PL = INI_Read("Panels", pIndex & "_pPL", FilePath, "")
                p.sifData.WT = INI_Read("Panels", pIndex & "_pWT", FilePath, "")
                p.sifData.PZ = INI_Read("Panels", pIndex & "_pPZ", FilePath, "")
                p.sifData.IM = INI_Read("Panels", pIndex & "_pIM", FilePath, "")
                p.sifData.CG = INI_Read("Panels", pIndex & "_pCG", FilePath, "")
                p.sifData.VO = INI_Read("Panels", pIndex & "_pVO", FilePath, "")

                If p.FrameON_Counter > 0 Then
                    ' The arrays are sized (GTable_Counter, FrameON_Counter), and the loops fill
                    ' only from index 1. With a GTable_Counter of 0 the arrays still get created,
                    ' but nothing is read into them.
                    ReDim p.sifData.ONs(p.GTable_Counter, p.FrameON_Counter)
                    ReDim p.sifData.ODs(p.GTable_Counter, p.FrameON_Counter)
                    ReDim p.sifData.OGs(p.GTable_Counter, p.FrameON_Counter)
                    ReDim p.sifData.OLs(p.GTable_Counter, p.FrameON_Counter)

                    For j = 1 To p.GTable_Counter Step 1
                        ' Example: for panel 1 with FrameON_Level(2) = 3, the keys read are
                        ' 1_2_1_pON, 1_2_2_pON and 1_2_3_pON.
                        For i = 1 To p.FrameON_Level(j) Step 1
                            p.sifData.ONs(j, i) = INI_Read("Panels", pIndex & "_" & j & "_" & i & "_pON", FilePath, "")
                            p.sifData.ODs(j, i) = INI_Read("Panels", pIndex & "_" & j & "_" & i & "_pOD", FilePath, "")

                            ' Builds space-separated lists with a trailing space. Options "A" and
                            ' "B" give "A B ".
                            p.FrameOptions = p.FrameOptions & cPanel(pIndex).sifData.ONs(j, i) & " "
                            p.FrameOptionDescriptions = p.FrameOptionDescriptions & cPanel(pIndex).sifData.ODs(j, i) & " "

                            p.sifData.OGs(j, i) = INI_Read("Panels", pIndex & "_" & j & "_" & i & "_pOG", FilePath, "")
                            p.sifData.OLs(j, i) = INI_Read("Panels", pIndex & "_" & j & "_" & i & "_pOL", FilePath, "")
                        Next i
                    Next j

                    ' The Complete flag only affects the image when the panel has options; with a
                    ' counter of 0 the panel always shows Incomplete.
                    If p.Complete = True Then
                        outsidePic(pIndex).Image = My.Resources.Complete
                    Else
                        outsidePic(pIndex).Image = My.Resources.Incomplete
                    End If

                Else
                    outsidePic(pIndex).Image = My.Resources.Incomplete
                End If
                p = Nothing

                If pIndex = 0 Then
                    cPanel(0).Index = 0
                    SetBaseFrameInfo(cPanel(0).Type, False)
                    ' The part number is looked up from the loaded type and height, with "xx"
                    ' passed as the third argument.
                    cPanel(0).PartNumber = FindPartNumber_Panel(cPanel(0).Type, ConvertPanelHeight_PH_STR(cPanel(0).pHeight), "xx")
                    SetListPanelPartnumber(0, cPanel(0).PartNumber)
                Else
                    ' A stacked panel is registered through the base panel. Afterwards
                    ' cPanel(0).StackOnCount is the index used for its image, heights and part
                    ' number.
                    cPanel(0).AddOn_Add(cPanel(pIndex).pHeight, cPanel(pIndex).Type)
                    SetExFrameImage(cPanel(cPanel(0).StackOnCount).Type, cPanel(0).StackOnCount)
                    SetPanelFrameHeights(cPanel(0).StackOnCount, cPanel(cPanel(0).StackOnCount).pHeight)
                    SetListPanelPartnumber(cPanel(0).StackOnCount, cPanel(cPanel(0).StackOnCount).PartNumber)

                    cPanel(1).Index = 1
                    ' A PH_20 height selects SetAddOnInfo(1, …); any other height selects
                    ' SetAddOnInfo(0, …).
                    If cPanel(pIndex).pHeight = cOBRELIAPanel.PanelHeights.PH_20 Then
                        SetAddOnInfo(1, cPanel(0).StackOnCount)
                    Else
                        SetAddOnInfo(0, cPanel(0).StackOnCount)
                    End If
                End If

            End If
        Next pIndex
        ' This depends on lblTotalHeight having been filled from the file earlier in this method.
        cPanel(0).pHeightTotal = ConvertPanelHeight_STR_PH(lblTotalHeight.Text)

        ' Load TILES Info
        For tIndex = 0 To 20

            ' A slot is loaded only when tPlaced is exactly "True". For example, slot 4 reads keys
            ' such as "Tile_4_tType".
            If INI_Read("Tiles", "Tile_" & tIndex & "_tPlaced", FilePath, "") = "True" Then

                cIndex = FindAvailableTileIndex()
                ' A return of 100 is treated as no free slot. The method then stops with False,
                ' and tiles already placed in this loop stay on the form.
                If cIndex = 100 Then
                    MsgBox("Ran out of tiles to place", MsgBoxStyle.Critical, "  No More Screens To Place")
                    Me.Cursor = Cursors.Default
                    Load_PTY = False
                    Exit Function
                End If

                Dim t = cTile(cIndex)
                t.Index = cIndex
                t.Type = ConvertTileType_Num_TT(CInt(INI_Read("Tiles", "Tile_" & tIndex & "_tType", FilePath, "")))
                ' The height text is trimmed before conversion, so surrounding spaces in the file
                ' do not affect the match.
                t.TileHeight = ConvertTileHeight_STR_TH(Trim(INI_Read("Tiles", "Tile_" & tIndex & "_tHeightSTR", FilePath, "")))
                t.PanelLocation = ConvertLocation_STR_PL(INI_Read("Tiles", "Tile_" & tIndex & "_tLocationSTR", FilePath, ""))
                t.Level = CShort(INI_Read("Tiles", "Tile_" & tIndex & "_tLevel", FilePath, ""))
                t.StackOnLevel = CShort(INI_Read("Tiles", "Tile_" & tIndex & "_tStackOnLevel", FilePath, ""))
                ' Colours are stored as OLE colour integers and turned back into Color values.
                t.ButtonColor = ColorTranslator.FromOle(CInt(INI_Read("Tiles", "Tile_" & tIndex & "_tColor", FilePath, "")))
                t.Placed = True

                t.sifData.PD = INI_Read("Tiles", "Tile_" & tIndex & "_tPD", FilePath, "")
                t.sifData.PL = INI_Read("Tiles", "Tile_" & tIndex & "_tPL", FilePath, "")
                t.sifData.WT = INI_Read("Tiles", "Tile_" & tIndex & "_tWT", FilePath, "")
                t.sifData.PZ = INI_Read("Tiles", "Tile_" & tIndex & "_tPZ", FilePath, "")
                t.sifData.IM = INI_Read("Tiles", "Tile_" & tIndex & "_tIM", FilePath, "")
                t.sifData.CG = INI_Read("Tiles", "Tile_" & tIndex & "_tCG", FilePath, "")
                t.sifData.VO = INI_Read("Tiles", "Tile_" & tIndex & "_tVO", FilePath, "")

                t.AConfiguration = CInt(INI_Read("Tiles", "Tile_" & tIndex & "_tAConfiguration", FilePath, ""))
                t.WConfiguration = CInt(INI_Read("Tiles", "Tile_" & tIndex & "_tWConfiguration", FilePath, ""))

                t.ServiceBeamPower = CInt(INI_Read("Tiles", "Tile_" & tIndex & "_tServiceBeamPower", FilePath, ""))
                t.TileON_Counter = CInt(INI_Read("Tiles", "Tile_" & tIndex & "_tONCounter", FilePath, ""))

                ' Same layout as the panel options: TileON_Level(j) gives how many options group j
                ' holds, starting at index 1.
                t.GTable_Counter = ConvertStrToInt(INI_Read("Tiles", "Tile_" & tIndex & "_tGtableCounter", FilePath, ""))
                If t.GTable_Counter > 0 Then
                    ReDim t.TileON_Level(t.GTable_Counter)
                    For i = 1 To t.GTable_Counter Step 1
                        t.TileON_Level(i) = ConvertStrToInt(INI_Read("Tiles", "Tile_" & tIndex & "_" & i & "_tONGtableCounter", FilePath, ""))
                    Next i
                End If

                If t.TileON_Counter > 0 Then
                    ' Each TileON_Level(j) must stay within TileON_Counter, because it is the
                    ' second bound of these arrays.
                    ReDim t.sifData.ONs(t.GTable_Counter, t.TileON_Counter)
                    ReDim t.sifData.ODs(t.GTable_Counter, t.TileON_Counter)
                    ReDim t.sifData.OGs(t.GTable_Counter, t.TileON_Counter)
                    ReDim t.sifData.OLs(t.GTable_Counter, t.TileON_Counter)

                    For j = 1 To t.GTable_Counter Step 1
                        For i = 1 To t.TileON_Level(j) Step 1
                            t.sifData.ONs(j, i) = INI_Read("Tiles", "Tile_" & tIndex & "_" & j & "_" & i & "_tON", FilePath, "")
                            t.sifData.ODs(j, i) = INI_Read("Tiles", "Tile_" & tIndex & "_" & j & "_" & i & "_tOD", FilePath, "")

                            t.sifData.OGs(j, i) = INI_Read("Tiles", "Tile_" & tIndex & "_" & j & "_" & i & "_tOG", FilePath, "")
                            t.sifData.OLs(j, i) = INI_Read("Tiles", "Tile_" & tIndex & "_" & j & "_" & i & "_tOL", FilePath, "")

                            t.TileOptions = t.TileOptions & t.sifData.ONs(j, i) & " "
                            t.TileOptionDescriptions = t.TileOptionDescriptions & t.sifData.ODs(j, i) & " "
                        Next i
                    Next j
                End If

                t.Complete = CBool(INI_Read("Tiles", "Tile_" & tIndex & "_tComplete", FilePath, ""))

                ' Runs only after every tile field has been filled from the file, so placement
                ' sees the loaded type, location and levels.
                SnapTileIntoPlace(cIndex, t.PanelLocation, True)

                t = Nothing

            End If
        Next tIndex

        ' Load COLOR TYPE Names
        For cIndex = 1 To 10
            ColorColor(cIndex) = ColorTranslator.FromOle(CInt(INI_Read("Color", "Color_" & cIndex & "_Color", FilePath, "")))
            ColorText(cIndex) = INI_Read("Color", "Color_" & cIndex & "_Text", FilePath, "")
        Next cIndex

        ' Load NOTES
        For i = 0 To 1
            Text_Note(i) = INI_Read("Notes", "Notes_" & i, FilePath, "")
        Next i

        newType = False
        FileOpened = True

        ' Hides the tile property labels, since no tile is selected after a load.
        ShowTileProperties(False)

        ' Highlight this new project info file type in list
        HightlightPanelTypeList(lstTypesList, ".pty", strPanelTypeName)
        typeChanged = False

        Me.Cursor = Cursors.Default
        Load_PTY = True

    End Function
#End Region

    ''' <summary>
    ''' Returns True only when a file is already loaded and the name equals the current type name
    ''' plus ".pty". Otherwise it falls through to the default False.
    ''' </summary>
    Private Function FileAlreadOpen(ByVal fileName As String) As Boolean
        If FileOpened = True AndAlso fileName = strPanelTypeName & ".pty" Then
            MsgBox("File already opened", MsgBoxStyle.Information, "Open File")
            Return True
        End If
    End Function

    ''' <summary>
    ''' Opens the single selected list entry from the project folder, skipping the load if that type
    ''' is already open.
    ''' </summary>
    Private Sub OpenTypeselected()
        Dim fileName, FilePath As String
        Dim iIndex As Integer   ' List index

        iIndex = lstTypesList.SelectedIndex
        If iIndex >= 0 Then
            'Get name and path of file.
            fileName = CStr(lstTypesList.Items(iIndex))
            ' The list items are file names, so the path is the project folder plus a backslash
            ' plus the item text.
            FilePath = strTheProjectPath & "\" & fileName

            If FileAlreadOpen(fileName) Then Exit Sub

            If Load_PTY(FilePath) Then
                ' Setting SelectedIndex in single-selection mode leaves only the opened entry
                ' selected; the list then goes back to extended multi-select.
                lstTypesList.SelectionMode = SelectionMode.One
                lstTypesList.SelectedIndex = iIndex
                lstTypesList.SelectionMode = SelectionMode.MultiExtended

                ' Lets pending window messages run before PicturePanelType works with the newly
                ' loaded panels.
                System.Windows.Forms.Application.DoEvents()
                Call PicturePanelType()
            Else
                ' Load_PTY has already cleared the frames, so the type box is cleared too.
                cboTypes.Text = ""
                Exit Sub
            End If
        Else
            ' No selection in lstTypesList
            MsgBox("Please select a panel type to open.", MsgBoxStyle.Information, "Open File")
        End If
    End Sub

    ''' <summary>
    ''' Fills SelectedTypes with one slot per list item and returns how many items are selected.
    ''' Example: with five items where items 1 and 3 are selected, slots 1 and 3 hold their names,
    ''' the other slots stay Nothing, and the result is 2.
    ''' </summary>
    Private Function MultiselectedIndex() As Integer
        Dim i, MaxIndex, cntr As Integer
        MaxIndex = lstTypesList.Items.Count - 1
        ' ReDim without Preserve discards the previous selection. An empty list gives MaxIndex =
        ' -1, the loop is skipped, and the result is 0.
        ReDim SelectedTypes(MaxIndex)
        cntr = 0
        For i = 0 To MaxIndex
            If lstTypesList.GetSelected(i) Then
                cntr = cntr + 1
                SelectedTypes(i) = CStr(lstTypesList.Items(i))
            End If
        Next i
        MultiselectedIndex = cntr
    End Function

    ''' <summary>
    ''' Shows the given tile's details when ProVisible is True; otherwise it blanks and hides every
    ''' property label. Index defaults to tile 0.
    ''' </summary>
    Public Sub ShowTileProperties(ByVal ProVisible As Boolean, Optional ByVal Index As Integer = 0)
        Dim iColor As Color
        If ProVisible Then
            lblPropPanelType.Text = cTile(Index).TypeSTR
            lblPropPanelSide.Text = cTile(Index).PanelLocation.ToString
            lblPropPanelLevel.Text = CStr(cTile(Index).Level)
            ' The height text gets an " in." suffix, for example "12 in." if the conversion
            ' returns "12".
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
            ' The width label is made visible here, but this method never sets its text.
            lblPropPanelWidth.Visible = True
            lblPropPanelPartnum.Visible = True
        Else
            lblPropPanelType.Text = ""
            lblPropPanelSide.Text = ""
            lblPropPanelLevel.Text = ""
            lblPropPanelHeight.Text = ""
            ' iColor is never assigned, so this sets the default Color value.
            lblPropPanelColor.BackColor = iColor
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
    ''' Uses fixed pixel values. With the property window on, the info frame moves up to 250 and
    ''' fraSave shrinks to 260; with it off, they become 400 and 420.
    ''' </summary>
    Private Sub ShowPropertyWindow(ByVal propertyON As Boolean)
        If propertyON = True Then
            With fraPanelInfo
                .Top = 250
            End With      ' fraPanelInfo
            fraSave.Height = 260
        Else
            With fraPanelInfo
                .Top = 400
            End With      ' fraPanelInfo
            fraSave.Height = 420
        End If
    End Sub


End Class
