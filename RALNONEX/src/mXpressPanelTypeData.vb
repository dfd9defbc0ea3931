''' <summary>
''' Copies the rows of an imported panel type (read by cXpressPanelTypeData, held by frmImporting
''' as (column, row) arrays) into cPanel(0) and cTile. The columns are those of the queries:
''' PanelFrameData: Name, Description, Type, BaseHeight, TotalHeight; PanelElementData: Name,
''' Order (the level), Side (0 outside, 1 inside), Height, PN, PD, ElementID; the option tables
''' carry each option's name, description, group, OL and group start (Level 0 opens a group).
''' </summary>
Module mXpressPanelTypeData

    ''' <summary>The number of rows in the named table of the last import, 0 when there is none.</summary>
    Public Function tableRows(ByVal tableName As String) As Integer
        If dsTypes Is Nothing OrElse Not dsTypes.Tables.Contains(tableName) Then Return 0
        Return dsTypes.Tables(tableName).Rows.Count
    End Function

    ''' <summary>Type pr's name, description, frame type and heights, and the frame's part number.</summary>
    Public Sub ImportingPanelFrame(ByVal pr As Integer)
        strPanelTypeName = PanelFrameData(0, pr)
        With cPanel(0)
            .TypeDescription = PanelFrameData(1, pr)
            .Type = ConvertPanelType_STR_PT(ConvertStrToInt(PanelFrameData(2, pr)))
            .pHeight = ConvertPanelHeight_STR_PH(Trim(PanelFrameData(3, pr)))
            .pHeightTotal = ConvertPanelHeight_STR_PH(Trim(PanelFrameData(4, pr)))
            .PartNumber = FindPartNumber_Panel(.Type, Trim(PanelFrameData(3, pr)), "xx")
        End With
    End Sub

    ''' <summary>The frame options of type pr (PanelFrameOptions: ON, OD, OL, Order, OG, PD, Level).</summary>
    Public Sub ImportingPanelFrameOptions(ByVal pr As Integer)
        With cPanel(0)
            .FrameON_Counter = ImportingOptions(PanelFrameOptionData, Function(r) PanelFrameOptionData(0, r) = ImportPanelTypeName(pr), _
                New Integer() {1, 2, 5, 3, 7, 6}, .sifData, .GTable_Counter, .FrameON_Level, .FrameOptions, .FrameOptionDescriptions)
            .Complete = .FrameON_Counter > 0
        End With
    End Sub

    ''' <summary>The top trim options of type pr (ToptrimOptions: PN, Order, Code, Description, GroupDescr, Upcharge, PD, Level).</summary>
    Public Sub ImportingToptrimOptions(ByVal pr As Integer)
        With cPanel(0)
            .TopTrimON_Counter = ImportingOptions(PanelToptrimOptionData, Function(r) PanelToptrimOptionData(0, r) = ImportPanelTypeName(pr), _
                New Integer() {3, 4, 5, 6, 8, 7}, .TopTrimOption, .TopTrim_Gtable_Counter, .TopTrimON_Level, .TopTrimOptions, .TopTrimOptiondescriptions)
        End With
    End Sub

    ''' <summary>
    ''' Places element row r as a new tile: the type from its part number's prefix (as
    ''' FindPartNumber_Tile builds it), then height, level and side, and its options
    ''' (TypeElementOptions: ID, PN, OptionOrder, ON, OD, OG, OL, ElementID, PD, Level).
    ''' </summary>
    Public Sub ImportingElementType(ByVal r As Integer)
        Dim pn As String = PanelElementData(4, r)
        IntcurrentTile = FindAvailableTileIndex()
        If IntcurrentTile = 100 Then
            MsgBox("Run out of index.", MsgBoxStyle.Information, STITLE)
            Exit Sub
        End If
        With cTile(IntcurrentTile)
            Select Case pn.Substring(0, 3)
                Case "JCF" : .Type = RIEPAD.Types.Fabric
                Case "JCL" : .Type = RIEPAD.Types.Laminate
                Case "JCS" : .Type = RIEPAD.Types.Membrane
                Case "JCA" : .Type = RIEPAD.Types.Translucent
                Case "JCM" : .Type = RIEPAD.Types.Metal
                Case "JFY" : .Type = RIEPAD.Types.Beam
                Case "JCR"
                    .Type = RIEPAD.Types.Whiteboard
                    .WConfiguration = [Enum].Parse(GetType(RIEPAD.WhiteboardConfigurations), pn.Substring(3, 2))
                Case "JCQ"
                    .Type = RIEPAD.Types.Accessory
                    .AConfiguration = [Enum].Parse(GetType(RIEPAD.AccessoryConfigurations), pn.Substring(3, 2))
                Case "JFL"
                    .Type = RIEPAD.Types.Service_Beam
                    .ServiceBeamPower = [Enum].Parse(GetType(RIEPAD.ServiceBeamPowerOptions), pn.Substring(pn.Length - 2))
            End Select
            .TileHeight = ConvertTileHeight_STR_TH(Trim(PanelElementData(3, r)))
            .Level = ConvertStrToInt(PanelElementData(1, r))
            .PanelLocation = ConvertLocation_STR_PL(PanelElementData(2, r))
            .PartNumber = FindPartNumber_Tile(IntcurrentTile, ConvertTileHeight_TH_STR(.TileHeight), "xx")
            .sifData.PD = PanelElementData(5, r)
            .TileON_Counter = ImportingOptions(PanelTypeElementOptionData, Function(o) PanelTypeElementOptionData(1, o) = PanelElementData(6, r), _
                New Integer() {4, 5, 6, 7, 10, 9}, .sifData, .GTable_Counter, .TileON_Level, .TileOptions, .TileOptionDescriptions)
            .Complete = .TileON_Counter > 0
            .Index = IntcurrentTile
            .Imported = True
            .Placed = True
        End With
    End Sub

End Module
