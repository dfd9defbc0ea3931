Imports PRIROLIX.TSTPAD

Module mTileInfo
    Public boolDeletingErrorTile As Boolean
    Public IntcurrentTile As Short
    Public CursorLeft As Integer
    Public CursorTop As Integer
    'returns the index of the first tile that is not placed
    Function FindAvailableTileIndex() As Short
        ' Errors in the loop are suppressed, so a failing slot is skipped rather than stopping the
        ' scan.
        On Error Resume Next
        Dim i As Short
        For i = 0 To 14
            If cTile(i).Placed = False Then
                FindAvailableTileIndex = i
                Exit Function
            End If
        Next i
        ' 100 is the marker for "all 15 slots are placed". Callers must test for it before using
        ' the result as a cTile index, since valid indexes are only 0 to 14.
        FindAvailableTileIndex = 100
    End Function
    Public Function ConvertTileLocation_Str(ByVal tl As TSTPAD.PanelLocations) As String
        ' Only PanelInside gives "In". Both PanelOutside and Panel2sides give "Out", so this text
        ' cannot be turned back into Panel2sides.
        If tl = PanelLocations.PanelInside Then
            ConvertTileLocation_Str = "In"
        Else
            ConvertTileLocation_Str = "Out"
        End If
    End Function
    Public Sub AssignTilePartnumber(ByVal I As Integer)
        ' Unplaced tiles keep their old caption. Otherwise boolViewPartNumber chooses between
        ' showing the part number and showing the type text. A special tile shows its special part
        ' number in upper case instead of its computed PartNumber.
        If cTile(I).Placed Then
            If boolViewPartNumber Then
                If cTile(I).Specials.special Then
                    cTile(I).Caption = UCase(cTile(I).Specials.sPartnumber)
                Else
                    cTile(I).Caption = cTile(I).PartNumber
                End If
            Else
                cTile(I).Caption = cTile(I).TypeSTR
            End If
            ' Repaints the tile so the new caption shows at once.
            cTile(I).Refresh()
        End If
    End Sub
    Public Sub ClearTileSpecials(ByVal Index As Integer)
        With cTile(Index)
            .ForeColor = Color.Black
            ' The width is reset to "xx" rather than an empty string; every other special field is
            ' emptied.
            .Specials.sWidth = "xx"
            .Specials.sPartnumber = ""
            .Specials.sPartDescription = ""
            .Specials.sSIFNote = ""
            .Specials.sReportNote = ""
            .Specials.sListPrice = ""
            ' Clearing the flag last drops this tile from the MakeElementSpecial and
            ' makeSpecialWidth scans.
            .Specials.special = False
        End With
    End Sub
    ''' <summary>
    ''' The tile's counterpart of the form's IncompleteOptions: one placeholder option row, "??"
    ''' and incomplete unless the tile is special.
    ''' </summary>
    Public Sub IncompleteOptions_Tile(ByVal Index As Integer)
        With cTile(Index)
            .TileON_Counter = 1
            .GTable_Counter = 1
            ReDim .TileON_Level(1)
            ReDim .sifData.ONs(1, 1)
            ReDim .sifData.ODs(1, 1)
            ReDim .sifData.OGs(1, 1)
            ReDim .sifData.OLs(1, 1)
            .TileON_Level(1) = 1
            .sifData.OGs(1, 1) = ""
            .sifData.OLs(1, 1) = ""
            If Not .Specials.special Then
                .sifData.ONs(1, 1) = "??"
                .sifData.ODs(1, 1) = "INCOMPLETE OPTIONS"
                .Complete = False
            End If
        End With
    End Sub
    Public Function ConvertTileHeight_TH_STR(ByVal TileHeight As TSTPAD.TileHeights) As String
        ' Any height not listed returns Nothing, which callers receive as a null string.
        Select Case TileHeight
            Case TSTPAD.TileHeights.TH_0 : Return "0"
            Case TSTPAD.TileHeights.TH_6 : Return "6"
            Case TSTPAD.TileHeights.TH_15 : Return "15"
            Case TSTPAD.TileHeights.TH_30 : Return "30"
            Case TSTPAD.TileHeights.TH_36 : Return "36"
            Case TSTPAD.TileHeights.TH_45 : Return "45"
            Case TSTPAD.TileHeights.TH_60 : Return "60"
            Case TSTPAD.TileHeights.TH_75 : Return "75"
        End Select
        Return Nothing
    End Function
    Public Function ConvertTileHeight_STR_TH(ByVal TileHeight As String) As TSTPAD.TileHeights
        ' The match is exact text. "06" is accepted for the 6 height, but " 6" or "6.0" fall
        ' through. Because the result is an enum, Nothing becomes its zero value rather than a
        ' null.
        Select Case TileHeight
            Case "0" : Return TSTPAD.TileHeights.TH_0
            Case "6", "06" : Return TSTPAD.TileHeights.TH_6
            Case "15" : Return TSTPAD.TileHeights.TH_15
            Case "30" : Return TSTPAD.TileHeights.TH_30
            Case "36" : Return TSTPAD.TileHeights.TH_36
            Case "45" : Return TSTPAD.TileHeights.TH_45
            Case "60" : Return TSTPAD.TileHeights.TH_60
            Case "75" : Return TSTPAD.TileHeights.TH_75
        End Select
        Return Nothing
    End Function
    Public Function ConvertTileType_Num_TT(ByVal TypeNumber As Integer) As TSTPAD.TileTypes
        ' Enum.IsDefined only accepts a number that equals a declared member. Anything else shows
        ' a message box and falls back to None_PT, so a bad stored value never becomes an
        ' undeclared enum value.
        If Not [Enum].IsDefined(GetType(TSTPAD.TileTypes), TypeNumber) Then
            MsgBox(CStr(TypeNumber) & " is not defined.")
            Return TSTPAD.TileTypes.None_PT
        Else
            Return CType(TypeNumber, TSTPAD.TileTypes)
        End If
    End Function
    'takes tile object and converts it to a string that matches STRTypes array
    Public Function ConvertTileType_TT_STR(ByVal Tile_Type As TSTPAD.TileTypes) As String
        ' Power, Wood_Power and Wood_Power_Comm all give "Power/Comm", so this text cannot tell
        ' them apart. Types not listed, such as None_PT, return Nothing.
        Select Case Tile_Type
            Case TSTPAD.TileTypes.Acoustic : Return "Acoustic"
            Case TSTPAD.TileTypes.Tackable : Return "Tackable"
            Case TSTPAD.TileTypes.Access_Door : Return "Access Door"
            Case TSTPAD.TileTypes.Power : Return "Power/Comm"
            Case TSTPAD.TileTypes.Power_AD : Return "Power/Comm AD"
            Case TSTPAD.TileTypes.Wood_Power : Return "Power/Comm"
            Case TSTPAD.TileTypes.Wood_Power_Comm : Return "Power/Comm"
            Case TSTPAD.TileTypes.Glazed : Return "Glazed"
            Case TSTPAD.TileTypes.Open : Return "Open"
            Case TSTPAD.TileTypes.Glazed_Back : Return "Glazed Back"
            Case TSTPAD.TileTypes.Open_Back : Return "Open Back"
            Case TSTPAD.TileTypes.Accessory : Return "Accessory"
            Case TSTPAD.TileTypes.Perforated : Return "Perforated"
            Case TSTPAD.TileTypes.Architectural : Return "Architectural"
            Case TSTPAD.TileTypes.Wood : Return "Wood"
            Case TSTPAD.TileTypes.Laminate : Return "Laminate"
            Case TSTPAD.TileTypes.BaseBoard : Return "Baseboard"
            Case TSTPAD.TileTypes.International_P_Comm : Return "Int. Power/Comm"
            Case TSTPAD.TileTypes.Whiteboard : Return "Whiteboard"
            Case TSTPAD.TileTypes.Architectural_Glazed : Return "Arch. Glazed"
            Case TSTPAD.TileTypes.Architectural_Glazed_Back : Return "Arch. Glazed Back"
            Case TSTPAD.TileTypes.Special : Return "Special"
        End Select
        Return Nothing
    End Function
    Public Function ConvertGlazedStyles_Num_TG(ByVal I As Integer) As TSTPAD.TileGlazingStyles
        ' Same guard as the tile-type converter: an undefined number shows a message box and
        ' yields the None style.
        If Not [Enum].IsDefined(GetType(TSTPAD.TileGlazingStyles), I) Then
            MsgBox(CStr(I) & " is not defined.")
            Return TSTPAD.TileGlazingStyles.None
        Else
            Return CType(I, TSTPAD.TileGlazingStyles)
        End If
    End Function
    Public Function ConvertArchitecturalStyles_Num_TA(ByVal I As Integer) As TSTPAD.TileArchitecturalStyles
        ' An undefined number shows a message box and returns the None architectural style.
        If Not [Enum].IsDefined(GetType(TSTPAD.TileArchitecturalStyles), I) Then
            MsgBox(CStr(I) & " is not defined.")
            Return TSTPAD.TileArchitecturalStyles.None
        Else
            Return CType(I, TSTPAD.TileArchitecturalStyles)
        End If
    End Function
    Public Function ConvertPatterns_Num_TP(ByVal I As Integer) As TSTPAD.TilePatterns
        ' An undefined number shows a message box and returns the None pattern.
        If Not [Enum].IsDefined(GetType(TSTPAD.TilePatterns), I) Then
            MsgBox(CStr(I) & " is not defined.")
            Return TSTPAD.TilePatterns.None
        Else
            Return CType(I, TSTPAD.TilePatterns)
        End If
    End Function
    Public Function ConvertTilePatterns_Str(ByVal tp As TSTPAD.TilePatterns) As String
        ' Maps each pattern to one letter. A pattern outside these five returns Nothing.
        Select Case tp
            Case TSTPAD.TilePatterns.Louvered : Return "L"
            Case TSTPAD.TilePatterns.SquareCollective : Return "C"
            Case TSTPAD.TilePatterns.SquarePortal : Return "P"
            Case TSTPAD.TilePatterns.SquareSolo : Return "S"
            Case TSTPAD.TilePatterns.None : Return "N"
        End Select
        Return Nothing
    End Function
    Public Function FindPartNumber_Tile(ByVal Index As Integer, ByVal TheHeight As String, ByVal TheWidth As String) As String
        ' Pads a one-digit height to two digits so the height part of the part number has a fixed
        ' width. For example, an Acoustic tile with height "6" and width "30" gives "THA" & "06" &
        ' "30" = "THA0630". A height of two or more digits passes through unchanged, and the width
        ' is never padded.
        If TheHeight.Length = 1 Then
            TheHeight = "0" & TheHeight
        End If
        'the tile widths have been assigned in assigntilewidths
        Select Case cTile(Index).Type
            Case TSTPAD.TileTypes.None_PT
                FindPartNumber_Tile = ""
            Case TSTPAD.TileTypes.Acoustic
                FindPartNumber_Tile = "THA" & TheHeight & TheWidth
            Case TSTPAD.TileTypes.Tackable
                FindPartNumber_Tile = "TTA" & TheHeight & TheWidth
            Case TSTPAD.TileTypes.Access_Door
                'the numbering assignment matches the PL23 tables
                If cTile(Index).AccessDoorFinish = TSTPAD.TileAccessDoorFinish.N Then
                    FindPartNumber_Tile = "TAD" & cTile(Index).AccessDoorStyle.ToString & TheHeight & TheWidth
                ElseIf cTile(Index).AccessDoorFinish = TSTPAD.TileAccessDoorFinish.S Then
                    FindPartNumber_Tile = "TCD" & cTile(Index).AccessDoorStyle.ToString & TheHeight & TheWidth
                End If
            Case TSTPAD.TileTypes.Power
                'the numbering assignment matches the PL23 tables
                FindPartNumber_Tile = "TPC" & cTile(Index).PowerApplication.ToString & TheHeight & TheWidth
            Case TSTPAD.TileTypes.Power_AD
                'the numbering assignment matches the PL23 tables
                FindPartNumber_Tile = "TPC" & cTile(Index).PowerApplication.ToString & TheHeight & TheWidth
            Case TSTPAD.TileTypes.Wood_Power
                'the numbering assignment matches the PL23 tables
                FindPartNumber_Tile = "TFEC" & cTile(Index).PowerApplication.ToString & TheHeight & TheWidth
            Case TSTPAD.TileTypes.Wood_Power_Comm
                'the numbering assignment matches the PL23 tables
                FindPartNumber_Tile = "TFEC" & cTile(Index).PowerApplication.ToString & TheHeight & TheWidth
            Case TSTPAD.TileTypes.Glazed
                'the numbering assignment matches the PL23 tables
                FindPartNumber_Tile = "TG" & cTile(Index).GlazingStyles.ToString & TheHeight & TheWidth
            Case TSTPAD.TileTypes.Open
                'the numbering assignment matches the PL23 tables
                FindPartNumber_Tile = "TGN" & TheHeight & TheWidth
            ' Back tiles have no part number of their own and always give an empty string.
            Case TSTPAD.TileTypes.Glazed_Back
                FindPartNumber_Tile = ""
            Case TSTPAD.TileTypes.Open_Back
                FindPartNumber_Tile = ""
            Case TSTPAD.TileTypes.Architectural_Glazed_Back
                FindPartNumber_Tile = ""
            Case TSTPAD.TileTypes.Accessory
                FindPartNumber_Tile = "TAE" & TheHeight & TheWidth
            Case TSTPAD.TileTypes.Perforated
                FindPartNumber_Tile = "THF" & TheHeight & TheWidth
            Case TSTPAD.TileTypes.Architectural
                FindPartNumber_Tile = "TAR" & cTile(Index).ArchitecturalStyles.ToString & cTile(Index).Patterns & TheHeight & TheWidth
            Case TSTPAD.TileTypes.Wood
                FindPartNumber_Tile = "TFE" & TheHeight & TheWidth
            Case TSTPAD.TileTypes.Laminate
                FindPartNumber_Tile = "TLE" & TheHeight & TheWidth
            Case TSTPAD.TileTypes.BaseBoard
                FindPartNumber_Tile = "T" & cTile(Index).FinishStyle.ToString & "B" & TheHeight & TheWidth
            Case TSTPAD.TileTypes.International_P_Comm
                ' This is the only format with text after the width: the power cut-out is appended
                ' at the end.
                FindPartNumber_Tile = "VTPCN" & cTile(Index).PowerApplication.ToString & TheHeight & TheWidth & cTile(Index).PowerCutOut
            Case TSTPAD.TileTypes.Whiteboard
                FindPartNumber_Tile = "TWE" & cTile(Index).WhiteBoardOption.ToString & TheHeight & TheWidth
            Case TSTPAD.TileTypes.Architectural_Glazed
                FindPartNumber_Tile = "TAG" & cTile(Index).GlazingStyles.ToString & cTile(Index).Patterns & TheHeight & TheWidth
            Case TSTPAD.TileTypes.Special
                ' The prefix comes from SpecialTileName, which is not set in this module.
                FindPartNumber_Tile = SpecialTileName & TheHeight & TheWidth
        End Select
    End Function
    Public Function CheckIfTilesPlaced() As Boolean
        Dim i As Short
        For i = 0 To 14
            ' Returns True at the first placed tile. If none of the 15 slots is placed, the
            ' function returns its default, False.
            If cTile(i).Placed Then
                CheckIfTilesPlaced = True
                Exit Function
            End If
        Next i
    End Function

    Public Sub CheckForStrays()
        Dim i As Integer
        Dim j As Integer
        Dim boolBackFound As Boolean

        For j = 0 To 14
            ' A back tile (Glazed_Back, Open_Back or Architectural_Glazed_Back) is kept only if
            ' another placed tile of type Glazed, Open or Architectural_Glazed sits at almost the
            ' same Top. The match does not check that the front type corresponds to the back type.
            If cTile(j).Type = TSTPAD.TileTypes.Glazed_Back Or cTile(j).Type = TSTPAD.TileTypes.Open_Back Or cTile(j).Type = TSTPAD.TileTypes.Architectural_Glazed_Back Then
                If cTile(j).Placed Then
                    For i = 0 To 14
                        If i <> j And cTile(i).Placed Then
                            ' Both ends of the window are exclusive, so the tops must differ by
                            ' less than 2. With a back tile at Top 100, front tiles at 99, 100 or
                            ' 101 match, but one at 102 does not.
                            If cTile(i).Top > cTile(j).Top - 2 And cTile(i).Top < cTile(j).Top + 2 Then
                                If cTile(i).Type = TSTPAD.TileTypes.Glazed Or cTile(i).Type = TSTPAD.TileTypes.Open Or cTile(i).Type = TSTPAD.TileTypes.Architectural_Glazed Then
                                    boolBackFound = True
                                    Exit For
                                End If
                            End If
                        End If
                    Next i
                    ' The flag is reset after each match so the next back tile starts its search
                    ' fresh. A back tile with no partner is cleared.
                    If boolBackFound = False Then
                        ClearTile(j)
                    Else
                        boolBackFound = False
                    End If
                End If
            End If
        Next j
    End Sub
    Public Sub ClearTile(ByVal Index As Integer)
        'clear the tile completely
        With cTile(Index)
            ' The tile is hidden first, before any of its properties are reset.
            .Visible = False
            ClearTileSpecials(Index)
            .BringToFront()
            ' After this the slot reads as free: Placed is False and Type is None_PT, so
            ' FindAvailableTileIndex can hand it out again.
            .Index = -1
            .StackOnLevel = 0
            .Enabled = True
            .Type = TSTPAD.TileTypes.None_PT
            .TileHeight = TSTPAD.TileHeights.TH_6 'assign a height to match the defaulted TileHeight inside the PL23 string
            ' 32000 puts the tile far outside any panel area. The placed position is set to the
            ' same value below.
            .Left = 32000
            .Top = 32000
            .Level = -1
            .PanelLocation = TSTPAD.PanelLocations.Panel2sides
            .PartNumber = ""
            .Picture = Nothing
            .PlacedLeft = 32000
            .PlacedTop = 32000
            .PlacedLevel = -1
            .PlacedLocation = TSTPAD.PanelLocations.Panel2sides
            .Place_Type = TSTPAD.TileTypes.None_PT
            .Placeable = TSTPAD.PlacementConstants.Place_Default
            .Placed = False
            .ArchitecturalStyles = TSTPAD.TileArchitecturalStyles.None
            .GlazingStyles = TSTPAD.TileGlazingStyles.None
            .Patterns = TSTPAD.TilePatterns.None
            .FinishStyle = TSTPAD.TileFinishStyles.None
            .PowerApplication = TSTPAD.TilePowerApplications.None
            .sifData = Nothing
            .TileON_Counter = 0
            .GTable_Counter = 0 ' For ODBC Load
            .TileON_Level = Nothing
            .TileOptions = ""
            .TileOptionDescriptions = ""
            .Complete = False
            .WhiteBoardOption = TSTPAD.WhiteBoardOptions.None
        End With
        ' Sets the shared typeChanged flag so other code can see that a tile's type changed.
        typeChanged = True
    End Sub
    Public Function ConvertLocation_STR_PL(ByVal PanelLocation As String) As TSTPAD.PanelLocations
        '******************
        'START LOCATION
        '******************
        Select Case UCase(PanelLocation)
            ' The match ignores case and also accepts "1" or "0". Any other text, including an
            ' empty string, gives Panel2sides. This is looser than ConvertTileLocation_Str, which
            ' never produces Panel2sides.
            Case "INSIDE", "1" : Return TSTPAD.PanelLocations.PanelInside
            Case "OUTSIDE", "0" : Return TSTPAD.PanelLocations.PanelOutside
        End Select
        Return TSTPAD.PanelLocations.Panel2sides
    End Function
End Module
