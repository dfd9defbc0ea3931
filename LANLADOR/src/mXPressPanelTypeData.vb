''' <summary>
''' Copies the rows of an imported panel type (read by cXpressPanelTypeData, held by frmImporting
''' as (column, row) arrays) into cPanel and cTile. The columns are those of the queries:
''' PanelFrameData: Name, Description, Type, BaseHeight, TotalHeight; PanelToptrimData: Name, PN,
''' PD; PanelElementData: Name, Order (the level), Side (0 outside, 1 inside), Height, PN, PD,
''' ElementID; PanelAddOnData: Name, PN, Height, Order. The option grids are filled by
''' ImportingOptions (mShared).
''' </summary>
Module mXPressPanelTypeData

    ''' <summary>The number of rows in the named table of the last import, 0 when there is none.</summary>
    Public Function tableRows(ByVal tableName As String) As Integer
        If dsPanelTypes Is Nothing OrElse Not dsPanelTypes.Tables.Contains(tableName) Then Return 0
        Return dsPanelTypes.Tables(tableName).Rows.Count
    End Function

    ''' <summary>Type pr's name, description, frame type and heights, and its top trim.</summary>
    Public Sub ImportingPanelFrame(ByVal pr As Integer)
        strPanelTypeName = PanelFrameData(0, pr)
        With cPanel(0)
            .TypeDescription = PanelFrameData(1, pr)
            .Type = ConvertPanelType_STR_PT(ConvertStrToInt(PanelFrameData(2, pr)))
            .pHeight = ConvertPanelHeight_STR_PH(Trim(PanelFrameData(3, pr)))
            .pHeightTotal = ConvertPanelHeight_STR_PH(Trim(PanelFrameData(4, pr)))
            ' the trim whose part number, as FindPartNumber_TopTrim forms it, is the type's
            For r As Integer = 0 To PanelToptrimData.GetUpperBound(1)
                If PanelToptrimData(0, r) = ImportPanelTypeName(pr) Then
                    For Each tr As cTOSPanel.TopTrims In [Enum].GetValues(GetType(cTOSPanel.TopTrims))
                        If PanelToptrimData(1, r) Like FindPartNumber_TopTrim(tr, "##") Then .TopTrim = tr
                    Next
                End If
            Next
        End With
    End Sub

    ''' <summary>The frame options of type pr (PanelFrameOptions: Name, ON, OD, OL, Order, OG, PD, Level).</summary>
    Public Sub ImportingPanelFrameOptions(ByVal pr As Integer)
        With cPanel(0)
            .FrameON_Counter = ImportingOptions(PanelFrameOptionData, Function(r) PanelFrameOptionData(0, r) = ImportPanelTypeName(pr), _
                New Integer() {1, 2, 5, 3, 7, 6}, .sifData, .GTable_Counter, .FrameON_Level, .FrameOptions, .FrameOptionDescriptions)
            .Complete = .FrameON_Counter > 0
        End With
    End Sub

    ''' <summary>The top trim options of type pr (ToptrimOptions: Name, PN, Order, Code, Description, GroupDescr, Upcharge, PD, Level).</summary>
    Public Sub ImportingToptrimOptions(ByVal pr As Integer)
        With cPanel(0)
            .TopTrimON_Counter = ImportingOptions(PanelToptrimOptionData, Function(r) PanelToptrimOptionData(0, r) = ImportPanelTypeName(pr), _
                New Integer() {3, 4, 5, 6, 8, 7}, .TopTrimOption, .TopTrim_Gtable_Counter, .TopTrimON_Level, .TopTrimOptions, .TopTrimOptiondescriptions)
            .TopTrimOptionComplete = .TopTrimON_Counter > 0
        End With
    End Sub

    ''' <summary>
    ''' Places element row r as a new tile: its height, its type (the one whose part number, as
    ''' FindPartNumber_Tile forms it, is the element's), level and side, and its options
    ''' (TypeElementOptions: Name, ID, PN, OptionOrder, ON, OD, OG, OL, ElementID, PD, Level).
    ''' </summary>
    Public Sub ImportingElementType(ByVal r As Integer)
        IntcurrentTile = FindAvailableTileIndex()
        If IntcurrentTile = 100 Then
            MsgBox("Run out of index.", MsgBoxStyle.Information, STITLE)
            Exit Sub
        End If
        With cTile(IntcurrentTile)
            .TileHeight = ConvertTileHeight_STR_TH(Trim(PanelElementData(3, r)))
            FindTileType(IntcurrentTile, PanelElementData(4, r))
            .Level = ConvertStrToInt(PanelElementData(1, r))
            .PanelLocation = ConvertLocation_STR_PL(PanelElementData(2, r))
            .PartNumber = FindPartNumber_Tile(IntcurrentTile, ConvertTileHeight_TH_STR(.TileHeight), "xx")
            .TileON_Counter = ImportingOptions(PanelTypeElementOptionData, Function(o) PanelTypeElementOptionData(1, o) = PanelElementData(6, r), _
                New Integer() {4, 5, 6, 7, 10, 9}, .sifData, .GTable_Counter, .TileON_Level, .TileOptions, .TileOptionDescriptions)
            .sifData.PD = PanelElementData(5, r)
            .Complete = .TileON_Counter > 0
            .Index = IntcurrentTile
            .Imported = True
            .Placed = True
        End With
    End Sub

    ''' <summary>
    ''' Gives tile i the first type, glazing, pattern, style and whiteboard option whose part
    ''' number, as FindPartNumber_Tile forms it for the tile's height and any two-digit width, is
    ''' pn; a part number that no tile has leaves the tile None_PT.
    ''' </summary>
    Private Sub FindTileType(ByVal i As Integer, ByVal pn As String)
        Dim h As String = ConvertTileHeight_TH_STR(cTile(i).TileHeight)
        With cTile(i)
            For Each t As TOSPAD.TileTypes In [Enum].GetValues(GetType(TOSPAD.TileTypes))
                .Type = t
                For Each g As TOSPAD.TileGlazingStyles In [Enum].GetValues(GetType(TOSPAD.TileGlazingStyles))
                    .GlazingStyles = g
                    For Each p As TOSPAD.TilePatterns In [Enum].GetValues(GetType(TOSPAD.TilePatterns))
                        .Patterns = p
                        For Each a As TOSPAD.TileArchitecturalStyles In [Enum].GetValues(GetType(TOSPAD.TileArchitecturalStyles))
                            .ArchitecturalStyles = a
                            For Each w As TOSPAD.WhiteBoardOptions In [Enum].GetValues(GetType(TOSPAD.WhiteBoardOptions))
                                .WhiteBoardOption = w
                                If pn Like FindPartNumber_Tile(i, h, "##") Then Exit Sub
                            Next
                        Next
                    Next
                Next
            Next
            .Type = TOSPAD.TileTypes.None_PT
        End With
    End Sub

    ''' <summary>
    ''' The options of the add-on of row ar of type pr, on the add-on just added
    ''' (AddOnPanelOptions: Name, PN, Option Order, ON, OD, OG, OL, PD, VT Order, Level).
    ''' </summary>
    Public Sub ImportingAddOnPanelOptions(ByVal pr As Integer, ByVal ar As Integer)
        With cPanel(cPanel(0).StackOnCount)
            .FrameON_Counter = ImportingOptions(PanelAddOnOPtionData, Function(o) PanelAddOnOPtionData(0, o) = ImportPanelTypeName(pr) _
                AndAlso PanelAddOnOPtionData(8, o) = PanelAddOnData(3, ar), New Integer() {3, 4, 5, 6, 9, 7}, .sifData, .GTable_Counter, .FrameON_Level, .FrameOptions, .FrameOptionDescriptions)
            .Complete = .FrameON_Counter > 0
        End With
    End Sub

End Module
