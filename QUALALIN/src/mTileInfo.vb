Option Strict Off
Option Explicit On

Module mTileInfo
    Public CursorLeft As Integer
    Public CursorTop As Integer
    Public IntcurrentTile As Short
    Public boolDeletingErrorTile As Boolean
    ''' <summary>
    ''' Sets the caption of slot I. When part-number view is on, a tile carrying a special shows
    ''' that special's part number in upper case; any other tile shows its catalog PartNumber. When
    ''' part-number view is off, the tile shows the display name from ConvertTileType_TT_STR.
    ''' </summary>
    Public Sub AssignTilePartnumber(ByVal I As Integer)
        With cTile(I)
            ' Slots that hold no tile keep their current caption and are not repainted.
            If (.Placed = True) Then
                If (boolViewPartNumber) Then
                    ' A special counts only if its flag is set and sWidth is no longer the "xx"
                    ' value that ClearTileSpecials writes, so a tile reset by ClearTile always
                    ' falls back to PartNumber.
                    If (.Specials.sWidth <> "xx") And (.Specials.special) Then
                        .Caption = UCase(.Specials.sPartnumber)
                    Else : .Caption = .PartNumber
                    End If
                Else : .Caption = ConvertTileType_TT_STR(.Type)
                End If
                ' Repaints the control so the new caption shows at once.
                .Refresh()
            End If
        End With
    End Sub

    ''' <summary>
    ''' Scans the twelve slots in order and returns the first index whose tile is not placed. If all
    ''' twelve are placed it returns 100, which callers must test for before using the result as an
    ''' index into cTile.
    ''' </summary>
    Public Function FindAvailableTileIndex() As Short
        On Error Resume Next
        For X As Short = 0 To 11
            If cTile(X).Placed = False Then
                Return X
            End If
        Next
        Return 100
    End Function
    ''' <summary>
    ''' Only PanelInside yields "In"; PanelOutside and Panel2sides both yield "Out".
    ''' </summary>
    Public Function ConvertTileLocation_Str(ByVal tl As TDIPAD.PanelLocations) As String
        If (tl = TDIPAD.PanelLocations.PanelInside) Then
            Return "In"
        Else : Return "Out"
        End If
    End Function
    ''' <summary>
    ''' Gives the height as plain inch text with no zero padding, for example TH_6 gives "6".
    ''' FindPartNumber_Tile adds the padding later. A height with no case here returns Nothing.
    ''' </summary>
    Public Function ConvertTileHeight_TH_STR(ByVal TileHeight As TDIPAD.TileHeights) As String
        Select Case TileHeight
            Case TDIPAD.TileHeights.TH_0
                Return "0"
            Case TDIPAD.TileHeights.TH_6
                Return "6"
            Case TDIPAD.TileHeights.TH_7
                Return "7"
            Case TDIPAD.TileHeights.TH_9
                Return "9"
            Case TDIPAD.TileHeights.TH_13
                Return "13"
            Case TDIPAD.TileHeights.TH_15
                Return "15"
            Case TDIPAD.TileHeights.TH_22
                Return "22"
            Case TDIPAD.TileHeights.TH_23
                Return "23"
            Case TDIPAD.TileHeights.TH_24
                Return "24"
            Case TDIPAD.TileHeights.TH_28
                Return "28"
            Case TDIPAD.TileHeights.TH_30
                Return "30"
            Case TDIPAD.TileHeights.TH_35
                Return "35"
            Case TDIPAD.TileHeights.TH_37
                Return "37"
            Case TDIPAD.TileHeights.TH_41
                Return "41"
            Case TDIPAD.TileHeights.TH_42
                Return "42"
            Case Else
                Return Nothing
        End Select

    End Function
    ''' <summary>
    ''' Parses height text back to the enum and accepts the zero-padded forms "06" and "07" as well
    ''' as "6" and "7". Text matching no case falls off the end and returns the enum's default
    ''' value.
    ''' </summary>
    Public Function ConvertTileHeight_STR_TH(ByVal TileHeight As String) As TDIPAD.TileHeights
        Select Case TileHeight
            Case "0"
                Return TDIPAD.TileHeights.TH_0
            Case "6", "06"
                Return TDIPAD.TileHeights.TH_6
            Case "7", "07"
                Return TDIPAD.TileHeights.TH_7
            Case "9"
                Return TDIPAD.TileHeights.TH_9
            Case "13"
                Return TDIPAD.TileHeights.TH_13
            Case "15"
                Return TDIPAD.TileHeights.TH_15
            Case "22"
                Return TDIPAD.TileHeights.TH_22
            Case "23"
                Return TDIPAD.TileHeights.TH_23
            Case "24"
                Return TDIPAD.TileHeights.TH_24
            Case "28"
                Return TDIPAD.TileHeights.TH_28
            Case "30"
                Return TDIPAD.TileHeights.TH_30
            Case "35"
                Return TDIPAD.TileHeights.TH_35
            Case "37"
                Return TDIPAD.TileHeights.TH_37
            Case "42"
                Return TDIPAD.TileHeights.TH_42
            Case "41"
                Return TDIPAD.TileHeights.TH_41
        End Select


    End Function
    ''' <summary>
    ''' Enum.IsDefined accepts only values that are declared members of TileTypes. Any other number
    ''' shows a message box naming it and returns None_PT instead of casting.
    ''' </summary>
    Public Function ConvertTileType_Num_TT(ByVal TypeNumber As Integer) As TDIPAD.TileTypes
        If Not [Enum].IsDefined(GetType(TDIPAD.TileTypes), TypeNumber) Then
            MsgBox(CStr(TypeNumber) + " is not defined.")
            Return TDIPAD.TileTypes.None_PT
        End If
        Return CType(TypeNumber, TDIPAD.TileTypes)

    End Function
    ''' <summary>
    ''' Turns a tile type into the label AssignTilePartnumber shows as a caption. Where both exist,
    ''' the D and L variants of a type share one label.
    ''' </summary>
    Public Function ConvertTileType_TT_STR(ByVal Tile_Type As TDIPAD.TileTypes) As String
        Select Case Tile_Type
            Case TDIPAD.TileTypes.SolidD
                Return "Solid"


            Case TDIPAD.TileTypes.FullHeightSolidD
                Return "Full-Height Solid"

            Case TDIPAD.TileTypes.SolidPowerD
                Return "Solid Power"


            Case TDIPAD.TileTypes.SolidPowerIntD
                Return "Solid Int. Power"


            Case TDIPAD.TileTypes.TackableD, TDIPAD.TileTypes.TackableL
                Return "Tackable"


            Case TDIPAD.TileTypes.AccessoryD, TDIPAD.TileTypes.AccessoryL
                Return "Accessory"


            Case TDIPAD.TileTypes.WindowSingleD, TDIPAD.TileTypes.WindowSingleL
                Return "Single Glazed"


            Case TDIPAD.TileTypes.WindowDoubleD, TDIPAD.TileTypes.WindowDoubleL
                Return "Double Glazed"


            Case TDIPAD.TileTypes.WhiteboardD, TDIPAD.TileTypes.WhiteboardL
                Return "Whiteboard"


            Case TDIPAD.TileTypes.MetalL
                Return "Metal"


            Case TDIPAD.TileTypes.MetalPowerL
                Return "Metal Power"


            Case TDIPAD.TileTypes.MetalPowerIntL
                Return "Metal Int. Power"


            Case TDIPAD.TileTypes.TackablePowerL
                Return "Tackable Power"


            Case TDIPAD.TileTypes.TackablePowerIntL
                Return "Tackable Int. Power"


            Case TDIPAD.TileTypes.MetalBaseFeedL
                Return "Metal BaseFeed"


            Case TDIPAD.TileTypes.FabricBaseFeedL
                Return "Fabric BaseFeed"


            ' None_PT and any type not listed, such as the glazing backs, return "", which leaves
            ' the caption blank.
            Case Else
                Return ""

        End Select


    End Function
    ''' <summary>
    ''' Builds the catalog part number for the tile in slot Index from a type-specific prefix and a
    ''' size code. The size code is the height text followed by the width text.
    ''' </summary>
    Public Function FindPartNumber_Tile(ByVal Index As Integer, ByVal TheHeight As String, ByVal TheWidth As String) As String
        Dim Size As String
        If TheHeight <> "" Then
            ' A one-character height gets a leading zero so the size code keeps a fixed width. For
            ' example, height "6" with width "24" gives Size "0624", and a SolidD tile then yields
            ' "UNESD0624". An empty height stays empty.
            If TheHeight.Length = 1 Then
                TheHeight = "0" & TheHeight
            End If
        End If
        Size = TheHeight & TheWidth
        With cTile(Index)


            Select Case .Type
                Case TDIPAD.TileTypes.None_PT

                    Return ""

                Case TDIPAD.TileTypes.SolidD
                    Return "UNESD" & Size

                Case TDIPAD.TileTypes.FullHeightSolidD
                    Return "UNESF" & Size

                Case TDIPAD.TileTypes.SolidPowerD
                    ' Power tiles insert the outlet configuration before the size code. After it
                    ' come the horizontal and vertical orientations as enum member names through
                    ' ToString, for example "N" after ClearTile.
                    Return "UNECL" & (.PowerOutletConfiguration) & (.PowerCommOrientation).ToString & (.VertPowerCommOrientation).ToString & Size

                Case TDIPAD.TileTypes.SolidPowerIntD
                    ' International power tiles use the cut-out value in place of the outlet
                    ' configuration and otherwise follow the same layout.
                    Return "UNEIL" & (.InternationalPowerCutOut) & (.PowerCommOrientation).ToString & (.VertPowerCommOrientation).ToString & Size

                Case TDIPAD.TileTypes.TackableD
                    Return "UNEUTR" & Size

                Case TDIPAD.TileTypes.AccessoryD
                    Return "UNEUAR" & Size

                Case TDIPAD.TileTypes.WindowSingleD

                    Return "UNEWSR" & Size

                Case TDIPAD.TileTypes.WindowDoubleD
                    Return "UNEWDR" & Size

                Case TDIPAD.TileTypes.MetalL
                    Return "UNELM" & Size

                Case TDIPAD.TileTypes.MetalPowerL
                    Return "UNELCM" & (.PowerOutletConfiguration) & (.PowerCommOrientation).ToString & (.VertPowerCommOrientation).ToString & Size

                Case TDIPAD.TileTypes.MetalPowerIntL
                    Return "UNELIM" & (.InternationalPowerCutOut) & (.PowerCommOrientation).ToString & (.VertPowerCommOrientation).ToString & Size

                Case TDIPAD.TileTypes.TackableL
                    Return "UNELF" & Size

                Case TDIPAD.TileTypes.TackablePowerL
                    Return "UNELCF" & (.PowerOutletConfiguration) & (.PowerCommOrientation).ToString & (.VertPowerCommOrientation).ToString & Size

                Case TDIPAD.TileTypes.TackablePowerIntL
                    Return "UNELIF" & (.InternationalPowerCutOut) & (.PowerCommOrientation).ToString & (.VertPowerCommOrientation).ToString & Size

                Case TDIPAD.TileTypes.WhiteboardD
                    Return "UNEUWR" & Size

                Case TDIPAD.TileTypes.WhiteboardL
                    ' The L whiteboard adds its tray option name ahead of the size code. The D
                    ' whiteboard has no such option.
                    Return "UNEMB" & (.WhiteboardTrayOption).ToString & Size

                Case TDIPAD.TileTypes.AccessoryL
                    Return "UNELA" & Size

                Case TDIPAD.TileTypes.MetalBaseFeedL
                    ' For base-feed tiles the orientation name goes after the size code, not
                    ' before it as with the power tiles.
                    Return "UNELMB" & Size & (.PowerCommOrientation.ToString)

                Case TDIPAD.TileTypes.FabricBaseFeedL
                    Return "UNELFB" & Size & (.PowerCommOrientation.ToString)

                Case TDIPAD.TileTypes.WindowSingleL
                    Return "UNELWS" & Size

                Case TDIPAD.TileTypes.WindowDoubleL
                    Return "UNELWD" & Size
                ' Types with no catalog prefix, including the glazing backs, return an empty part
                ' number.
                Case Else
                    Return ""

            End Select
        End With
    End Function
    ''' <summary>
    ''' Returns True at the first placed slot. If none is placed, the loop ends without a Return and
    ''' the function yields Boolean's default, False.
    ''' </summary>
    Public Function CheckIfTilesPlaced() As Boolean
        For X As Short = 0 To 11
            If cTile(X).Placed Then
                Return True
            End If
        Next
    End Function
    ''' <summary>
    ''' Clears every placed single- or double-glazed back that has no placed window tile on about
    ''' the same row. A back is kept only when some other slot holds a window whose Top is within
    ''' the band tested below.
    ''' </summary>
    Public Sub CheckForStrays()
        Dim boolOverlap As Boolean
        For i As Integer = 0 To 11


            If (cTile(i).Type = TDIPAD.TileTypes.SingleGlazed_BK Or (cTile(i).Type = TDIPAD.TileTypes.DoubleGlazed_BK)) AndAlso cTile(i).Placed Then

                For X As Integer = 0 To 11
                    If (X <> i And cTile(X).Placed) Then
                        ' The strict comparisons keep windows whose Top is less than 2 away from
                        ' the back's Top. For a back at 100, a window at 101 or 99 matches, but
                        ' one at 102 does not.
                        If (cTile(X).Top > cTile(i).Top - 2) And (cTile(X).Top < cTile(i).Top + 2) Then
                            If (cTile(X).Type = TDIPAD.TileTypes.WindowDoubleD Or cTile(X).Type = TDIPAD.TileTypes.WindowSingleD Or cTile(X).Type = TDIPAD.TileTypes.WindowDoubleL Or cTile(X).Type = TDIPAD.TileTypes.WindowSingleL) Then
                                boolOverlap = True
                                ' Leaves only the inner search; one matching window is enough to
                                ' keep this back.
                                Exit For
                            End If
                        End If
                    End If
                Next X

                ' No window matched, so the back is a stray and its slot is reset.
                If Not boolOverlap Then
                    ClearTile(i)

                Else
                    ' The flag is shared across the outer loop, so it must go back to False or the
                    ' next back would be kept without a match.
                    boolOverlap = False
                End If
            End If
        Next i
    End Sub
    ''' <summary>
    ''' Returns slot Index to its empty state: hidden, specials reset, type None_PT and parked
    ''' off-screen. Placed becomes False, so FindAvailableTileIndex can hand the slot out again.
    ''' </summary>
    Public Sub ClearTile(ByVal Index As Integer)
        With cTile(Index)
            .Visible = False
            ' Resets specials first, which puts sWidth back to "xx" and makes AssignTilePartnumber
            ' use PartNumber for this slot from now on.
            ClearTileSpecials(Index)

            .BringToFront()

            .Index = -1
            .StackOnLevel = 0
            .Enabled = True
            .Type = TDIPAD.TileTypes.None_PT

            .TileHeight = TDIPAD.TileHeights.TH_6
            ' 32000 parks the control far outside the visible area. PlacedLeft and PlacedTop get
            ' the same value below.
            .Left = 32000
            .Top = 32000
            .Level = -1
            .PanelLocation = TDIPAD.PanelLocations.Panel2sides
            .PartNumber = ""
            .Picture = Nothing

            .PlacedLeft = 32000
            .PlacedTop = 32000
            .PlacedLevel = -1
            .PlacedLocation = TDIPAD.PanelLocations.Panel2sides
            .Place_Type = TDIPAD.TileTypes.None_PT
            .Placeable = DragButton.PlacementConstants.Place_Default

            .Placed = False
            .sifData = Nothing
            .TileON_Counter = 0
            .TileOptions = ""
            .TileON_Level = Nothing
            .GTable_Counter = 0

            ' Power fields go back to None and N, so a later FindPartNumber_Tile call carries no
            ' stale power settings.
            .PowerOutletConfiguration = TDIPAD.PowerOutletConfigurations.None
            .InternationalPowerCutOut = TDIPAD.InternationalPowerCutOuts.None
            .PowerCommOrientation = TDIPAD.PowerCommOrientations.N
            .VertPowerCommOrientation = TDIPAD.VertPowerCommOrientations.N


            .TileOptionDescriptions = ""
            .Complete = False

        End With
        ' The shared typeChanged flag is set on every clear, including clears made by
        ' CheckForStrays.
        typeChanged = True
    End Sub
    ''' <summary>
    ''' Resets a tile's special-order data and text colour. The "xx" width together with special =
    ''' False are the two conditions AssignTilePartnumber tests to decide that no special is
    ''' present.
    ''' </summary>
    Public Sub ClearTileSpecials(ByVal Index As Integer)
        With cTile(Index)
            .ForeColor = Color.Black


            .Specials.sWidth = "xx"
            .Specials.sPartnumber = ""
            .Specials.sPartDescription = ""
            .Specials.sSIFNote = ""
            .Specials.sReportNote = ""
            .Specials.sListPrice = ""

            .Specials.special = False
        End With


    End Sub
    ''' <summary>
    ''' Matches without regard to case through UCase, and accepts "1" and "0" as well as the words.
    ''' Anything else, including an empty string, gives Panel2sides.
    ''' </summary>
    Public Function ConvertLocation_STR_PL(ByVal PanelLocation As String) As TDIPAD.PanelLocations
        Select Case UCase(PanelLocation)
            Case "INSIDE", "1"
                Return TDIPAD.PanelLocations.PanelInside
            Case "OUTSIDE", "0"
                Return TDIPAD.PanelLocations.PanelOutside

            Case Else
                Return TDIPAD.PanelLocations.Panel2sides
        End Select

    End Function

End Module
