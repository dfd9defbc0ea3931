Option Explicit On 

Imports System.Math

Module mTileInfo

    Public CursorLeft, CursorTop As Integer

Public boolDeletingErrorTile As Boolean
Public IntcurrentTile As Int16


    ''' <summary>
    ''' Builds the tooltip text for the tile in cTile(index) from its type and options. Every option
    ''' phrase is built first, whatever the type, and the type then picks which phrase to append.
    ''' For example, a Metal_PowerComm tile with Power_Comm, height "12" and width "30" gives: Metal
    ''' Power/Comm Element, Power and Communication Only, 12"h x 30"w. If an option value has no
    ''' matching case, its phrase stays empty and the size is left out. The back-glass types and any
    ''' other unlisted type return an empty string.
    ''' </summary>
    Public Function TileOptionDescriptionToolTip(ByVal index As Integer, ByVal TheHeight As String, ByVal TheWidth As String) As String
        Dim str As String = ""
        ' Chr(34) is a double quote, so height "12" and width "30" give 12"h x 30"w. The size goes
        ' inside each option phrase, not after the type text, so types that append an option
        ' phrase show the size only through that phrase.
        Dim CorrectedString As String = TheHeight & Chr(34) & "h x " & TheWidth & Chr(34) & "w"
        Dim strPatterns As String = ""
        Dim strglazingFinish As String = ""
        Dim strcommonterms_pwr_comm As String = ""
        Dim strcommonterms_Int_pwr_comm As String = ""
        ' cTile(index) must hold a tile; the With block reads all of its option properties from
        ' that one object.
        With cTile(index)
            ' Only International_PowerComm tiles use this phrase. It is still computed for every
            ' tile.
            Select Case .InterationalPowerConfiguration
                Case TLEPAD.InternationalPowerConfigurations.PowerCutOut_4_NoComm
                    strcommonterms_Int_pwr_comm = "4 Power Cut-Out,No Communications, " & CorrectedString
                Case TLEPAD.InternationalPowerConfigurations.PowerCutOut_4_1Comm
                    strcommonterms_Int_pwr_comm = "4 Power Cut-Out, 1 Communication Cut-Out, " & CorrectedString
                Case TLEPAD.InternationalPowerConfigurations.Comm_1_CutOut
                    strcommonterms_Int_pwr_comm = "1 Communication Cut-Out, " & CorrectedString
                Case TLEPAD.InternationalPowerConfigurations.Power_2_CutOut
                    strcommonterms_Int_pwr_comm = "2 Power Cut-Out, " & CorrectedString
                Case TLEPAD.InternationalPowerConfigurations.Times_2_PowerCutOut_2
                    strcommonterms_Int_pwr_comm = "2 Times 2 Power Cut-Outs, " & CorrectedString
            End Select
            ' Used by the Metal, Acoustic, Fabric and Wood power/comm types. A value outside these
            ' three cases leaves the phrase empty, so the tooltip ends after the element name.
            Select Case .PowerConfiguration
                Case TLEPAD.PowerConfigurations.Comm
                    strcommonterms_pwr_comm = "Connunication Only, " & CorrectedString
                Case TLEPAD.PowerConfigurations.Power
                    strcommonterms_pwr_comm = "Power Only, " & CorrectedString
                Case TLEPAD.PowerConfigurations.Power_Comm
                    strcommonterms_pwr_comm = "Power and Communication Only, " & CorrectedString
            End Select

            ' Pattern text is appended by every architectural type. For Louvered it carries no
            ' size.
            Select Case .Patterns
                Case TLEPAD.TilePatterns.DotSolo
                    strPatterns = "Dot Solo, " & CorrectedString
                Case TLEPAD.TilePatterns.LargeDot
                    strPatterns = "Large Dot, " & CorrectedString
                Case TLEPAD.TilePatterns.LouverSolo
                    strPatterns = "Louvered Solo, " & CorrectedString
                Case TLEPAD.TilePatterns.SquareSolo
                    strPatterns = "Square Solo, " & CorrectedString
                Case TLEPAD.TilePatterns.Louvered
                    strPatterns = ("Louvered, ")
            End Select
            ' Only the four plain glazed types append this phrase. A finish of None leaves it
            ' empty.
            Select Case .GlazingFinish
                Case TLEPAD.GlazingFinishStyles.Clear
                    strglazingFinish = "Clear, " & CorrectedString
                Case TLEPAD.GlazingFinishStyles.Frost
                    strglazingFinish = "Frost, " & CorrectedString
            End Select

            Dim symmetric As String
            symmetric = ""
            ' Only Architectural_Glazed and Double_Architectural_Glazed use this prefix, and it is
            ' added only for frame style W. The corridor glazed types always carry "Symmetric" in
            ' their fixed text, whatever the frame style.
            Select Case .TileFrameStyle
                Case TLEPAD.TileFrameStyles.S
                    symmetric = ""
                Case TLEPAD.TileFrameStyles.W
                    symmetric = "Symmetric "
            End Select

            ' Plain element types append only the size. Power, glazed and architectural types
            ' append their option phrase instead.
            Select Case .Type
                Case TLEPAD.TileTypes.Metal
                    str = "Metal Element, " & CorrectedString
                Case TLEPAD.TileTypes.Metal_Corridor
                    str = "Metal Element, Corridor Width, " & CorrectedString
                Case TLEPAD.TileTypes.Metal_FloorFlush
                    str = "Metal Element, Floor Flush, Standard Width, " & CorrectedString
                Case TLEPAD.TileTypes.Metal_FloorFlush_Corridor
                    str = "Metal Element, Floor Flush, Corridor Width, " & CorrectedString
                Case TLEPAD.TileTypes.Metal_PowerComm
                    str = "Metal Power/Comm Element, " & strcommonterms_pwr_comm
                Case TLEPAD.TileTypes.Acoustic
                    str = "Acoustic Element, " & CorrectedString
                Case TLEPAD.TileTypes.Acoustic_Corridor
                    str = "Acoustic Element, Corridor Width, " & CorrectedString
                Case TLEPAD.TileTypes.Acoustic_FloorFlush
                    str = "Acoustic Element, Floor Flush, Standard Width, " & CorrectedString
                Case TLEPAD.TileTypes.Acoustic_FloorFlush_Corridor
                    str = "Acoustic Element, Floor Flush, Corridor Width, " & CorrectedString
                Case TLEPAD.TileTypes.Fabric
                    str = "Fabric Element, " & CorrectedString
                Case TLEPAD.TileTypes.Fabric_Corridor
                    str = "Fabric Element, Corridor Width, " & CorrectedString
                Case TLEPAD.TileTypes.Fabric_FloorFlush
                    str = "Fabric Element, Floor Flush, Standard Width, " & CorrectedString
                Case TLEPAD.TileTypes.Fabric_FloorFlush_Corridor
                    str = "Fabric Element, Floor Flush, Corridor Width, " & CorrectedString
                Case TLEPAD.TileTypes.Wood
                    str = "Wood Element, " & CorrectedString
                Case TLEPAD.TileTypes.Wood_Corridor
                    str = "Wood Element, Corridor Width, " & CorrectedString
                Case TLEPAD.TileTypes.BaseBoard
                    str = "Baseboard Element, " & CorrectedString
                Case TLEPAD.TileTypes.BaseBoard_Corridor
                    str = "Baseboard Element, Corridor Width, " & CorrectedString
                Case TLEPAD.TileTypes.Acoustic_PowerComm
                    str = "Acoustic Power/Comm Element, " & strcommonterms_pwr_comm
                Case TLEPAD.TileTypes.Fabric_PowerComm
                    str = "Fabric Power/Comm Element, " & strcommonterms_pwr_comm
                Case TLEPAD.TileTypes.Wood_PowerComm
                    str = "Wood Power/Comm Element, " & strcommonterms_pwr_comm
                Case TLEPAD.TileTypes.International_PowerComm
                    str = "International Power/Comm Element, " & strcommonterms_Int_pwr_comm
                Case TLEPAD.TileTypes.Accessory
                    str = "Accessory Element, " & CorrectedString
                Case TLEPAD.TileTypes.Whiteboard
                    str = "Whiteboard Element, " & CorrectedString
                Case TLEPAD.TileTypes.Glazed
                    str = "Glazed Element, " & strglazingFinish
                Case TLEPAD.TileTypes.Glazed_Corridor
                    str = "Symmetric Glazed Element,  Corridor Width, " & strglazingFinish
                Case TLEPAD.TileTypes.Double_Glazed
                    str = "Double Glazed Element, " & strglazingFinish
                Case TLEPAD.TileTypes.Double_Glazed_Corridor
                    str = "Symmetric Double Glazed Element,Corridor Width, " & strglazingFinish
                Case TLEPAD.TileTypes.Double_Architectural_Glazed
                    str = symmetric & "Architectural Double Glazed Element, " & strPatterns
                Case TLEPAD.TileTypes.Architectural_Glazed
                    str = symmetric & "Architectural Glazed Element, " & strPatterns
                Case TLEPAD.TileTypes.Architectural_Glazed_Corridor
                    str = "Symmetric Architectural Glazed Element,  Corridor Width, " & strPatterns
                Case TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor
                    str = "Symmetric Architectural Double Glazed Element,  Corridor Width, " & strPatterns
                Case TLEPAD.TileTypes.Architectural
                    str = "Architectural Element, " & strPatterns
                Case TLEPAD.TileTypes.Architectural_Corridor
                    str = "Architectural Element, Corridor Width, " & strPatterns
                Case TLEPAD.TileTypes.Architectural_FloorFlush
                    str = "Architectural Element, Floor Flush, " & strPatterns
                Case TLEPAD.TileTypes.Architectural_FloorFlush_Corridor
                    str = "Architectural Element, Floor Flush, Corridor Width, " & strPatterns

            End Select
            TileOptionDescriptionToolTip = str
        End With
    End Function

    ''' <summary>
    ''' Scans the 15 tile slots, 0 to 14, in order and returns the first one not marked Placed. A
    ''' slot freed by ClearTile becomes available again here. When every slot is placed it returns
    ''' 100, so callers must test for 100 before using the result as an index.
    ''' </summary>
    Public Function FindAvailableTileIndex() As Int16
        ' Runtime errors while slots are read are not raised to the caller.
        On Error Resume Next
        Dim i As Int16
        For i = 0 To 14
            If cTile(i).Placed = False Then
                Return i
            End If
        Next i
        Return 100
    End Function

    ''' <summary>
    ''' Only PanelInside gives "In". Every other location, including Panel2sides, gives "Out".
    ''' </summary>
    Public Function ConvertTileLocation_Str(ByVal tl As TLEPAD.PanelLocations) As String
        If tl = TLEPAD.PanelLocations.PanelInside Then
            ConvertTileLocation_Str = "In"
        Else
            ConvertTileLocation_Str = "Out"
        End If
    End Function

    ''' <summary>
    ''' Gives the short type text that AssignTilePartnumber shows as a tile caption when part
    ''' numbers are hidden. Several codes share one text, so this text cannot be converted back to a
    ''' unique type. For example, all eight back-glass types give "Glazed_Bk", and the floor-flush
    ''' corridor types share their non-corridor text. Unlisted values, including None_PT, give an
    ''' empty string.
    ''' </summary>
    Public Function ConvertTileType_TT_STR(ByVal tiletype As TLEPAD.TileTypes) As String
        Select Case tiletype
            Case TLEPAD.TileTypes.Acoustic : Return "Acoustic"
            Case TLEPAD.TileTypes.Acoustic_Corridor : Return "Acoustic-Corridor"
            Case TLEPAD.TileTypes.Acoustic_FloorFlush : Return "Acoustic FloorFlush"
            Case TLEPAD.TileTypes.Fabric : Return "Fabric"
            Case TLEPAD.TileTypes.Fabric_Corridor : Return "Fabric-Corridor"
            Case TLEPAD.TileTypes.Fabric_FloorFlush : Return "Fabric FloorFlush"
            Case TLEPAD.TileTypes.Wood : Return "Wood"
            Case TLEPAD.TileTypes.Wood_Corridor : Return "Wood-Corridor"
            Case TLEPAD.TileTypes.BaseBoard : Return "Baseboard"
            Case TLEPAD.TileTypes.Acoustic_PowerComm : Return "Acoustic Power"
            Case TLEPAD.TileTypes.Fabric_PowerComm : Return "Fabric Power"
            Case TLEPAD.TileTypes.Wood_PowerComm : Return "Wood Power"
            Case TLEPAD.TileTypes.International_PowerComm : Return "International Power"
            Case TLEPAD.TileTypes.Accessory : Return "Accessory"
            Case TLEPAD.TileTypes.Whiteboard : Return "Whiteboard"
            Case TLEPAD.TileTypes.Glazed : Return "Glazed"
            Case TLEPAD.TileTypes.Glazed_Corridor : Return "Glazed-Corridor"
            Case TLEPAD.TileTypes.Double_Glazed : Return "Glazed_Double"
            Case TLEPAD.TileTypes.Double_Glazed_Corridor : Return "DblGlazed-Corridor"
            Case TLEPAD.TileTypes.Architectural_Glazed : Return "Arch. Glazed"
            Case TLEPAD.TileTypes.Architectural_Glazed_Corridor : Return "Arch. Glazed-Corridor"
            Case TLEPAD.TileTypes.Double_Architectural_Glazed : Return "Arch. Dbl Gazed"
            Case TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor : Return "Arch. DblGlazed-Corridor"
            Case TLEPAD.TileTypes.Architectural : Return "Architectural"
            Case TLEPAD.TileTypes.Architectural_Corridor : Return "Architectural-Corridor"
            Case TLEPAD.TileTypes.Architectural_FloorFlush : Return "Architectural FloorFlush"
            Case TLEPAD.TileTypes.Glazed_Back : Return "Glazed_Bk"
            Case TLEPAD.TileTypes.Glazed_Corridor_Back : Return "Glazed_Bk"
            Case TLEPAD.TileTypes.Double_Glazed_Back : Return "Glazed_Bk"
            Case TLEPAD.TileTypes.Double_Glaze_Corridor_Back : Return "Glazed_Bk"
            Case TLEPAD.TileTypes.Architectural_Glazed_Back : Return "Glazed_Bk"
            Case TLEPAD.TileTypes.Architectural_Glazed_Corridor_Back : Return "Glazed_Bk"
            Case TLEPAD.TileTypes.Double_Architectural_Glazed_Back : Return "Glazed_Bk"
            Case TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor_Back : Return "Glazed_Bk"
            Case TLEPAD.TileTypes.Acoustic_FloorFlush_Corridor : Return "Acoustic FloorFlush"
            Case TLEPAD.TileTypes.Fabric_FloorFlush_Corridor : Return "Fabric FloorFlush"
            Case TLEPAD.TileTypes.Architectural_FloorFlush_Corridor : Return "Architectural FloorFlush"
            Case TLEPAD.TileTypes.BaseBoard_Corridor : Return "Baseboard Corridor"
            Case TLEPAD.TileTypes.Metal : Return "Metal"
            Case TLEPAD.TileTypes.Metal_Corridor : Return "Metal Corridor"
            Case TLEPAD.TileTypes.Metal_FloorFlush : Return "Metal FloorFlush"
            Case TLEPAD.TileTypes.Metal_FloorFlush_Corridor : Return "Metal FloorFlush"
            Case TLEPAD.TileTypes.Metal_PowerComm : Return "Metal Power/Comm"
            Case Else : Return ""
        End Select
    End Function

    ''' <summary>
    ''' Turns a height code into its inch number as text. An unlisted code returns Nothing rather
    ''' than an empty string, so callers that use the result as a string must allow for Nothing.
    ''' </summary>
    Public Function ConvertTileHeight_TH_STR(ByVal TileHeight As TLEPAD.TileHeights) As String
        Select Case TileHeight
            Case TLEPAD.TileHeights.TH_0 : Return "0"
            Case TLEPAD.TileHeights.TH_5 : Return "5"
            Case TLEPAD.TileHeights.TH_6 : Return "6"
            Case TLEPAD.TileHeights.TH_9 : Return "9"
            Case TLEPAD.TileHeights.TH_12 : Return "12"
            Case TLEPAD.TileHeights.TH_15 : Return "15"
            Case TLEPAD.TileHeights.TH_20 : Return "20"
            Case TLEPAD.TileHeights.TH_21 : Return "21"
            Case TLEPAD.TileHeights.TH_24 : Return "24"
            Case TLEPAD.TileHeights.TH_26 : Return "26"
            Case TLEPAD.TileHeights.TH_29 : Return "29"
            Case TLEPAD.TileHeights.TH_36 : Return "36"
            Case TLEPAD.TileHeights.TH_30 : Return "30"
            Case TLEPAD.TileHeights.TH_32 : Return "32"
            Case TLEPAD.TileHeights.TH_35 : Return "35"
            Case TLEPAD.TileHeights.TH_45 : Return "45"
            Case TLEPAD.TileHeights.TH_41 : Return "41"
            Case Else : Return Nothing

        End Select
    End Function

    ''' <summary>
    ''' Reverse of ConvertTileHeight_TH_STR. It also accepts the zero-padded forms "05", "06" and
    ''' "09", the forms FindPartNumber_Tile builds. Any other string, including "" or untrimmed
    ''' text, matches no case. The function then returns without a value, which gives the enum's
    ''' default zero value, not an error.
    ''' </summary>
    Public Function ConvertTileHeight_STR_TH(ByVal TileHeight As String) As TLEPAD.TileHeights
        Select Case TileHeight
            Case "0" : Return TLEPAD.TileHeights.TH_0
            Case "5", "05" : Return TLEPAD.TileHeights.TH_5
            Case "6", "06" : Return TLEPAD.TileHeights.TH_6
            Case "9", "09" : Return TLEPAD.TileHeights.TH_9
            Case "12" : Return TLEPAD.TileHeights.TH_12
            Case "15" : Return TLEPAD.TileHeights.TH_15
            Case "20" : Return TLEPAD.TileHeights.TH_20
            Case "21" : Return TLEPAD.TileHeights.TH_21
            Case "24" : Return TLEPAD.TileHeights.TH_24
            Case "26" : Return TLEPAD.TileHeights.TH_26
            Case "29" : Return TLEPAD.TileHeights.TH_29
            Case "36" : Return TLEPAD.TileHeights.TH_36
            Case "30" : Return TLEPAD.TileHeights.TH_30
            Case "32" : Return TLEPAD.TileHeights.TH_32
            Case "35" : Return TLEPAD.TileHeights.TH_35
            Case "41" : Return TLEPAD.TileHeights.TH_41
            Case "45" : Return TLEPAD.TileHeights.TH_45
        End Select
    End Function

    ''' <summary>
    ''' Enum.IsDefined accepts only exact defined values of TileTypes. Any other number shows a
    ''' message box and returns None_PT. A caller that only sees the result cannot tell a bad number
    ''' from a genuine None_PT.
    ''' </summary>
    Public Function ConvertTileType_Num_TT(ByVal TypeNumber As Integer) As TLEPAD.TileTypes
        If Not [Enum].IsDefined(GetType(TLEPAD.TileTypes), TypeNumber) Then
            MsgBox(TypeNumber & " is not defined.")
            Return TLEPAD.TileTypes.None_PT
        End If
        Return CType(TypeNumber, TLEPAD.TileTypes)

    End Function

    ''' <summary>
    ''' Same check as ConvertTileType_Num_TT, for patterns. An undefined number shows a message box
    ''' and returns TilePatterns.None.
    ''' </summary>
    Public Function ConvertPatterns_Num_TP(ByVal I As Integer) As TLEPAD.TilePatterns
        If Not [Enum].IsDefined(GetType(TLEPAD.TilePatterns), I) Then
            MsgBox(I & " is not defined.")
            Return TLEPAD.TilePatterns.None
        End If
        Return CType(I, TLEPAD.TilePatterns)

    End Function

    ''' <summary>
    ''' Builds the catalogue part number as a type prefix, then any option code, then the height and
    ''' then the width. For example, an Acoustic tile with height "6" and width "30" gives KES0630.
    ''' For power/comm types, the integer value of PowerConfiguration (or
    ''' InterationalPowerConfiguration) goes between the prefix and the size. Types not listed here,
    ''' such as the back-glass types, return an empty string.
    ''' </summary>
    Public Function FindPartNumber_Tile(ByVal Index As Integer, ByVal TheHeight As String, ByVal TheWidth As String) As String
        Dim PartNumberstr As String = ""
        ' Heights are padded to two digits, so "6" becomes "06". Widths are used as given. An
        ' empty height stays empty, and a height of Nothing throws when Length is read.
        If TheHeight.Length = 1 Then
            TheHeight = "0" & TheHeight
        End If

        With cTile(Index)
            Select Case .Type
                Case TLEPAD.TileTypes.Acoustic
                    Return "KES" & TheHeight & TheWidth
                Case TLEPAD.TileTypes.Acoustic_Corridor
                    Return "KESC" & TheHeight & TheWidth
                Case TLEPAD.TileTypes.Acoustic_FloorFlush
                    Return "KESFS" & TheHeight & TheWidth
                Case TLEPAD.TileTypes.Acoustic_FloorFlush_Corridor
                    Return "KESFC" & TheHeight & TheWidth
                Case TLEPAD.TileTypes.Fabric
                    Return "KEN" & TheHeight & TheWidth
                Case TLEPAD.TileTypes.Fabric_Corridor
                    Return "KENC" & TheHeight & TheWidth
                Case TLEPAD.TileTypes.Fabric_FloorFlush
                    Return "KENFS" & TheHeight & TheWidth
                Case TLEPAD.TileTypes.Fabric_FloorFlush_Corridor
                    Return "KENFC" & TheHeight & TheWidth
                Case TLEPAD.TileTypes.Wood
                    Return "KEWD" & TheHeight & TheWidth
                Case TLEPAD.TileTypes.Wood_Corridor
                    Return "KEWDC" & TheHeight & TheWidth
                ' Baseboard part numbers depend on the finish letter. A finish other than F, M or
                ' W leaves both Select blocks without a Return and falls through to the empty
                ' result at the end.
                Case TLEPAD.TileTypes.BaseBoard
                    Select Case .FinishStyle
                        Case TLEPAD.TileFinishStyles.F
                            Return "KEBFS" & TheHeight & TheWidth
                        Case TLEPAD.TileFinishStyles.M
                            Return "KEBMS" & TheHeight & TheWidth
                        Case TLEPAD.TileFinishStyles.W
                            Return "KEBWS" & TheHeight & TheWidth
                    End Select

                Case TLEPAD.TileTypes.BaseBoard_Corridor
                    Select Case .FinishStyle
                        Case TLEPAD.TileFinishStyles.F
                            Return "KEBFC" & TheHeight & TheWidth
                        Case TLEPAD.TileFinishStyles.M
                            Return "KEBMC" & TheHeight & TheWidth
                        Case TLEPAD.TileFinishStyles.W
                            Return "KEBWC" & TheHeight & TheWidth
                    End Select

                Case TLEPAD.TileTypes.Acoustic_PowerComm
                    Return "KEC" & CType(.PowerConfiguration, Integer) & TheHeight & TheWidth
                Case TLEPAD.TileTypes.Fabric_PowerComm
                    Return "KEE" & CType(.PowerConfiguration, Integer) & TheHeight & TheWidth
                Case TLEPAD.TileTypes.Wood_PowerComm
                    Return "KEED" & CType(.PowerConfiguration, Integer) & TheHeight & TheWidth
                Case TLEPAD.TileTypes.International_PowerComm
                    Return "VKEC" & CType(.InterationalPowerConfiguration, Integer) & TheHeight & TheWidth
                Case TLEPAD.TileTypes.Accessory
                    Return "KEL" & TheHeight & TheWidth
                Case TLEPAD.TileTypes.Whiteboard
                    ' Here the WhiteBoardOption enum name goes into the number, not its integer
                    ' value as the power types use.
                    Return "KEW" & CType(.WhiteBoardOption, TLEPAD.WhiteBoardOptions).ToString & TheHeight & TheWidth

                    'ARCHITECHURAL 

                Case TLEPAD.TileTypes.Glazed
                    ' TileFrameStyle.ToString inserts the frame style name, such as S or W, before
                    ' the numeric glazing finish. The corridor variants below leave out the frame
                    ' style and use a fixed CW.
                    Return "KET" & .TileFrameStyle.ToString & CType(.GlazingFinish, Integer) & TheHeight & TheWidth

                Case TLEPAD.TileTypes.Glazed_Corridor
                    Return "KETCW" & CType(.GlazingFinish, Integer) & TheHeight & TheWidth
                Case TLEPAD.TileTypes.Double_Glazed
                    Return "KETD" & .TileFrameStyle.ToString & CType(.GlazingFinish, Integer) & TheHeight & TheWidth
                Case TLEPAD.TileTypes.Double_Glazed_Corridor
                    Return "KETDCW" & CType(.GlazingFinish, Integer) & TheHeight & TheWidth

                ' Architectural glazed numbers use the integer value of Patterns where plain
                ' glazed numbers use the glazing finish.
                Case TLEPAD.TileTypes.Architectural_Glazed
                    Return "KEG" & .TileFrameStyle.ToString & CType(.Patterns, Integer) & TheHeight & TheWidth
                Case TLEPAD.TileTypes.Architectural_Glazed_Corridor
                    Return "KEGCW" & CType(.Patterns, Integer) & TheHeight & TheWidth
                Case TLEPAD.TileTypes.Double_Architectural_Glazed
                    Return "KEGD" & .TileFrameStyle.ToString & CType(.Patterns, Integer) & TheHeight & TheWidth
                Case TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor
                    Return "KEGDCW" & CType(.Patterns, Integer) & TheHeight & TheWidth

                Case TLEPAD.TileTypes.Architectural
                    Return "KER" & CType(.Patterns, Integer) & TheHeight & TheWidth
                Case TLEPAD.TileTypes.Architectural_Corridor
                    Return "KERC" & CType(.Patterns, Integer) & TheHeight & TheWidth
                Case TLEPAD.TileTypes.Architectural_FloorFlush
                    Return "KERFS" & CType(.Patterns, Integer) & TheHeight & TheWidth
                Case TLEPAD.TileTypes.Architectural_FloorFlush_Corridor
                    Return "KERFC" & CType(.Patterns, Integer) & TheHeight & TheWidth
                Case TLEPAD.TileTypes.Metal
                    Return "KEM" & TheHeight & TheWidth
                Case TLEPAD.TileTypes.Metal_Corridor
                    Return "KEMC" & TheHeight & TheWidth
                Case TLEPAD.TileTypes.Metal_FloorFlush
                    Return "KEMFS" & TheHeight & TheWidth
                Case TLEPAD.TileTypes.Metal_FloorFlush_Corridor
                    Return "KEMFC" & TheHeight & TheWidth
                Case TLEPAD.TileTypes.Metal_PowerComm
                    Return "KEMD" & CType(.PowerConfiguration, Integer) & TheHeight & TheWidth

            End Select
            ' Reached by any type not listed above, and by baseboard tiles whose finish matched no
            ' case.
            Return ""

        End With

    End Function

    ''' <summary>
    ''' Returns True as soon as any of slots 0 to 14 is placed. If none is, the function ends
    ''' without a Return and yields False, the Boolean default.
    ''' </summary>
    Public Function CheckIfTilesPlaced() As Boolean
        Dim i As Int16
        For i = 0 To 14
            If cTile(i).Placed Then
                Return True
            End If
        Next
    End Function
    ''' <summary>
    ''' Returns one tile slot to its empty state so FindAvailableTileIndex can reuse it. Specials
    ''' are reset first, which sets the "xx" width marker that AssignTilePartnumber reads as "not a
    ''' special". Position values are set to 32000 and level values to -1, which moves the tile off
    ''' the visible area and marks it as on no level.
    ''' </summary>
    Public Sub ClearTile(ByVal Index As Integer)
        ' t points to the same tile object as cTile(Index), so every assignment in the With block
        ' changes the tile held in the array.
        Dim t As TLEPAD = cTile(Index)
        With t
            .Visible = False
            ClearTileSpecials(Index)
            .BringToFront()
            .StackOnLevel = 0
            .Enabled = True
            ' The type and placement type both go to None_PT, and Placed goes to False below.
            ' Until those lines run, the tile still counts as placed for every scan in this
            ' module.
            .Type = TLEPAD.TileTypes.None_PT
            .TileHeight = TLEPAD.TileHeights.TH_6
            .Left = 32000
            .Top = 32000
            .Level = -1
            .PanelLocation = TLEPAD.PanelLocations.Panel2sides
            .PartNumber = ""
            .Picture = Nothing
            .PlacedLeft = 32000
            .PlacedTop = 32000
            .PlacedLevel = -1
            .PlacedLocation = TLEPAD.PanelLocations.Panel2sides
            .Place_Type = TLEPAD.TileTypes.None_PT
            .Placeable = TLEPAD.PlacementConstants.Place_Default
            .Placed = False
            .Patterns = TLEPAD.TilePatterns.None
            .FinishStyle = TLEPAD.TileFinishStyles.None
            .TileFrameStyle = TLEPAD.TileFrameStyles.N
            .PowerConfiguration = TLEPAD.PowerConfigurations.Power
            .InterationalPowerConfiguration = TLEPAD.InternationalPowerConfigurations.None
            .TileON_Level = Nothing
            .GTable_Counter = 0
            .sifData = Nothing
            .TileON_Counter = 0
            .TileOptions = ""
            .TileOptionDescriptions = ""
            .GlazingFinish = TLEPAD.GlazingFinishStyles.None
            .Complete = False
            .VeritcalPosition = 0
            .WhiteBoardOption = TLEPAD.WhiteBoardOptions.None
        End With
        ' Only the local reference is released; the tile object stays in cTile(Index) for reuse.
        t = Nothing
        ' Shared flag, set after every clear so that code elsewhere sees that tile contents
        ' changed.
        typeChanged = True
    End Sub

    ''' <summary>
    ''' Removes back-glass tiles that have no glazed front tile in the same row. For each placed
    ''' back tile it scans the other placed tiles for a front glazed type whose Top differs by at
    ''' most 1. Any front glazed kind counts as a match; the back and front kinds are not paired. A
    ''' back tile with no match is cleared through ClearTile.
    ''' </summary>
    Public Sub CheckForStrays()
        Dim tileFound As Boolean
        Dim i, J As Integer
        ' This loop variable is the same variable as i above, because Visual Basic names are not
        ' case-sensitive.
        For I = 0 To 14
            If cTile(I).Type = TLEPAD.TileTypes.Glazed_Back Or cTile(I).Type = TLEPAD.TileTypes.Glazed_Corridor_Back Or cTile(I).Type = TLEPAD.TileTypes.Double_Glazed_Back Or cTile(I).Type = TLEPAD.TileTypes.Double_Glaze_Corridor_Back Or cTile(I).Type = TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor_Back Or cTile(I).Type = TLEPAD.TileTypes.Double_Architectural_Glazed_Back Or cTile(I).Type = TLEPAD.TileTypes.Architectural_Glazed_Corridor_Back Or cTile(I).Type = TLEPAD.TileTypes.Architectural_Glazed_Back Then
                If cTile(I).Placed Then
                    For J = 0 To 14
                        If J <> I And cTile(J).Placed Then
                            ' Both bounds are strict and Top is an integer, so a match must be
                            ' within one unit. For example, a back tile at Top 100 matches a front
                            ' tile at 99, 100 or 101, but not 102.
                            If cTile(J).Top > cTile(I).Top - 2 And cTile(J).Top < cTile(I).Top + 2 Then
                                If cTile(J).Type = TLEPAD.TileTypes.Glazed Or cTile(J).Type = TLEPAD.TileTypes.Glazed_Corridor Or cTile(J).Type = TLEPAD.TileTypes.Double_Architectural_Glazed Or cTile(J).Type = TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor Or cTile(J).Type = TLEPAD.TileTypes.Double_Glazed_Corridor Or cTile(J).Type = TLEPAD.TileTypes.Double_Glazed Or cTile(J).Type = TLEPAD.TileTypes.Architectural_Glazed Or cTile(J).Type = TLEPAD.TileTypes.Architectural_Glazed_Corridor Then
                                    tileFound = True
                                    Exit For
                                End If
                            End If
                        End If
                    Next
                    ' tileFound is set back to False after a match, so the next back tile starts
                    ' its search unmatched. When no match was found, the flag is already False.
                    If Not tileFound Then
                        ClearTile(I)
                    Else
                        tileFound = False
                    End If

                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Same test as CheckIfTilesPlaced. It returns True on the first placed slot, and otherwise the
    ''' Boolean default, False.
    ''' </summary>
    Public Function TilePlaced() As Boolean
        Dim K As Integer
        For K = 0 To 14
            If cTile(K).Placed Then
                Return True
            End If
        Next
    End Function


    ''' <summary>
    ''' Returns the first placed tile, other than Index, that overlaps the Index tile vertically,
    ''' scanning slots 0 to 14 in order. Only Top and Height are compared, not type or side, and the
    ''' Index tile's own Placed state is not checked. When no tile overlaps it returns 100, so
    ''' callers must test for 100.
    ''' </summary>
    Public Function FindTile_OppositeSide_Index(ByVal Index As Integer) As Integer
        Dim TBot As Int32
        Dim TTop As Int32
        Dim I As Int32
        For I = 0 To 14
            If I <> Index Then
                If cTile(I).Placed Then
                    ' TBot holds the tile's top edge and TTop its lower edge (Top plus Height).
                    ' For example, Top 100 and Height 50 give TBot 100 and TTop 150.
                    TBot = cTile(Index).Top
                    TTop = cTile(Index).Top + cTile(Index).Height
                    Dim BTop As Int32
                    Dim BBot As Int32
                    BTop = cTile(I).Top
                    BBot = cTile(I).Top + cTile(I).Height
                    ' Matches when the other tile's lower edge lies at least 3 units below this
                    ' tile's top edge, and this tile reaches at least as low. For example, this
                    ' tile at 100 to 150 and another at 60 to 120: 100 <= 117 and 150 >= 120, so
                    ' it matches.
                    If (TBot <= BBot - 3) And (TTop >= BBot) Then
                        Return I
                    ElseIf (TBot >= BTop) And (TTop <= BBot) Then
                        Return I
                    ElseIf (TTop >= BTop + 3) And (TTop <= BBot) Then
                        Return I
                    End If
                End If
            End If
        Next
        Return 100
    End Function


    ''' <summary>
    ''' Resets a tile's special-order data and text colour. The width "xx" is the marker that
    ''' AssignTilePartnumber treats as no special, so any other width value makes the special part
    ''' number show.
    ''' </summary>
    Public Sub ClearTileSpecials(ByVal Index As Integer)
        Dim tl As TLEPAD = cTile(Index)
        With tl
            .ForeColor = System.Drawing.Color.Black
            .Specials.sWidth = "xx"
            .Specials.sPartnumber = ""
            .Specials.sPartDescription = ""
            .Specials.sSIFNote = ""
            .Specials.sReportNote = ""
            .Specials.sListPrice = ""
            .Specials.special = False
        End With
        tl = Nothing
    End Sub
    ''' <summary>
    ''' Sets the caption of a placed tile and redraws it; unplaced tiles are left untouched. When
    ''' boolViewPartNumber is set, the caption is the special part number if the width is not the
    ''' "xx" marker, and the standard PartNumber otherwise. When it is not set, the caption is the
    ''' short type text from ConvertTileType_TT_STR.
    ''' </summary>
    Public Sub AssignTilePartnumber(ByVal I As Integer)
        Dim tl As TLEPAD = cTile(I)
        With tl
            If .Placed = True Then
                If boolViewPartNumber Then
                    If Not .Specials.sWidth = "xx" Then
                        .Caption = .Specials.sPartnumber
                    Else : .Caption = .PartNumber
                    End If
                Else
                    .Caption = ConvertTileType_TT_STR(.Type)
                End If
                ' Refresh redraws the tile at once so the new caption appears without waiting for
                ' a later repaint.
                .Refresh()
            End If
        End With
        tl = Nothing
    End Sub
End Module
