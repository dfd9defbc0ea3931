Imports RALNONEX.RIEPAD

''' <summary>
''' Keeps the shared table of 21 tiles (cTile indexes 0 to 20) consistent and translates tile
''' attributes between enum values and text. The lookup functions scan that table for a free slot,
''' any placed tile, or a placed 60-inch fabric tile. ClearTile returns a slot to its unplaced
''' defaults, and CheckForStrays uses it to remove placed tiles that share no row with another
''' placed tile. The converters map heights, types and panel locations to and from strings.
''' FindPartNumber_Tile combines a tile's type and configurations with height and width text to
''' build a part number.
''' </summary>
Module mTileInfo

    Public boolDeletingErrorTile As Boolean

    Public IntcurrentTile As Short

    Public CursorLeft, CursorTop As Integer

    ''' <summary>
    ''' Scans slots 0 to 20 in order and returns the first whose Placed is False, so the lowest free
    ''' slot is reused first. When every slot is placed it returns 100, which callers must treat as
    ''' "no slot" because it lies outside the table.
    ''' </summary>
    Public Function FindAvailableTileIndex() As Short
        On Error Resume Next
        Dim x As Short
        'Return first unplaced tile on list
        For x = 0 To 20
            If cTile(x).Placed = False Then Return x
        Next

        Return 100
    End Function

    ''' <summary>
    ''' Only PanelInside gives "In"; PanelOutside and Panel2sides both give "Out".
    ''' </summary>
    Public Function ConvertTileLocation_Str(ByVal tl As PanelLocations) As String

        If tl = PanelLocations.PanelInside Then
            Return "In"
        Else
            Return "Out"
        End If

    End Function


    ''' <summary>
    ''' Gives the height in inches as plain digits with no zero padding, e.g. TH_3 gives "3" and not
    ''' "03".
    ''' </summary>
    Public Function ConvertTileHeight_TH_STR(ByVal TileHeight As Heights) As String

        Select Case TileHeight
            Case Heights.TH_0
                Return "0"

            Case Heights.TH_3
                Return "3"

            Case Heights.TH_6
                Return "6"

            Case Heights.TH_9
                Return "9"

            Case Heights.TH_6
                Return "6"

            Case Heights.TH_14
                Return "14"

            Case Heights.TH_20
                Return "20"

            Case Heights.TH_28
                Return "28"

            Case Heights.TH_40
                Return "40"

            Case Heights.TH_48
                Return "48"

            Case Heights.TH_60
                Return "60"

            Case Heights.TH_80
                Return "80"
        End Select

    End Function


    ''' <summary>
    ''' Accepts both plain and zero-padded one-digit heights, so "6" and "06" both give TH_6,
    ''' matching the padding that part-number height text may carry.
    ''' </summary>
    Public Function ConvertTileHeight_STR_TH(ByVal TileHeight As String) As Heights

        Select Case TileHeight
            Case "0"
                Return Heights.TH_0

            Case "3", "03"
                Return Heights.TH_3

            Case "6", "06"
                Return Heights.TH_6

            Case "9", "09"
                Return Heights.TH_9

            Case "14"
                Return Heights.TH_14

            Case "20"
                Return Heights.TH_20

            Case "28"
                Return Heights.TH_28

            Case "40"
                Return Heights.TH_40

            Case "48"
                Return Heights.TH_48

            Case "60"
                Return Heights.TH_60

            Case "80"
                Return Heights.TH_80

        End Select

    End Function


    ''' <summary>
    ''' Converts a raw number to Types only when that number is a defined member. Any other number
    ''' shows a message box and gives None_PT, so callers always get a usable enum value.
    ''' </summary>
    Public Function ConvertTileType_Num_TT(ByVal TypeNumber As Integer) As Types

        If System.Enum.IsDefined(GetType(Types), TypeNumber) = False Then
            MsgBox(TypeNumber & " is not defined.")
            Return Types.None_PT
        End If

        Return TypeNumber

    End Function

    ''' <summary>
    ''' Builds the display name of a tile type. The optional arguments only change the text for
    ''' Accessory, Whiteboard and Service Beam, e.g. Whiteboard with WF gives "Whiteboard WF". An
    ''' undefined type gives an empty string.
    ''' </summary>
    Public Function ConvertTileType_TT_STR(ByVal TP As Types, Optional ByVal sbp As ServiceBeamPowerOptions = ServiceBeamPowerOptions.NP, _
                                           Optional ByVal whiteC As WhiteboardConfigurations = WhiteboardConfigurations.None, Optional ByVal AcsyC As AccessoryConfigurations = AccessoryConfigurations.None) As String

        Select Case TP
            Case Types.Accessory
                If AcsyC = AccessoryConfigurations.AA Then
                    Return "Accessory AA"
                ElseIf AcsyC = AccessoryConfigurations.AF Then
                    Return "Accessory AF"
                Else
                    Return "Accessory"
                End If
            Case Types.Fabric
                Return "Fabric"
            Case Types.Laminate
                Return "Laminate"
            Case Types.Membrane
                Return "Membrane"
            Case Types.Metal
                Return "Metal"
            Case Types.Translucent
                Return "Translucent"
            Case Types.Whiteboard
                If whiteC = WhiteboardConfigurations.None Then
                    Return "Whiteboard"
                ElseIf whiteC = WhiteboardConfigurations.WF Then
                    Return "Whiteboard WF"
                Else
                    Return "Whiteboard WW"
                End If
            Case Types.Beam
                Return "Beam"
            Case Types.Service_Beam
                If sbp = ServiceBeamPowerOptions.NP Then
                    Return "Service Beam NP"
                ElseIf sbp = ServiceBeamPowerOptions.P1 Then
                    Return "Service Beam P1"
                Else
                    Return "Service Beam P2"
                End If
            Case Else
                Return ""
        End Select

    End Function

    ''' <summary>
    ''' Builds the part number from a type prefix followed by the height and width text joined
    ''' together. For example, a Laminate tile with height "14" and width "30" gives "JCL1430", and
    ''' a Service Beam with width "48" and power P1 gives "JFL48P1". Beam and Service Beam leave out
    ''' the height. Configuration enums are written by their member names.
    ''' </summary>
    Public Function FindPartNumber_Tile(ByVal Index As Integer, ByVal TheHeight As String, _
                                        ByVal TheWidth As String) As String
        Dim HeightWidth As String
        HeightWidth = TheHeight + TheWidth

        ' Tiles placed on the inside face of the panel get no part number of their own.
        If cTile(Index).PanelLocation = PanelLocations.PanelInside Then
            Return ""
        End If
        If TheHeight.Length = 1 Then TheHeight = "0" + TheHeight
        HeightWidth = TheHeight + TheWidth
        Select Case cTile(Index).Type
            Case Types.None_PT

                Return ""
                'Fabric
            Case Types.Fabric
                ' For fabric, the configuration that is set picks the part family: plain fabric
                ' uses JCF, a whiteboard configuration uses JCR, and an accessory configuration
                ' uses JCQ, matching the Whiteboard and Accessory cases below.
                If cTile(Index).WConfiguration = WhiteboardConfigurations.None And cTile(Index).AConfiguration = AccessoryConfigurations.None Then
                    Return "JCF" + HeightWidth
                ElseIf cTile(Index).WConfiguration <> WhiteboardConfigurations.None And cTile(Index).AConfiguration = AccessoryConfigurations.None Then
                    Return "JCR" + cTile(Index).WConfiguration.ToString + HeightWidth
                ElseIf cTile(Index).WConfiguration = WhiteboardConfigurations.None And cTile(Index).AConfiguration <> AccessoryConfigurations.None Then
                    Return "JCQ" + cTile(Index).AConfiguration.ToString + HeightWidth
                End If


                'Whiteboard
            Case Types.Whiteboard

                Return "JCR" + cTile(Index).WConfiguration.ToString + HeightWidth

                'Service Beam
            Case Types.Service_Beam
                Return "JFL" + TheWidth + cTile(Index).ServiceBeamPower.ToString
                'Accessory
            Case Types.Accessory
                Return "JCQ" + cTile(Index).AConfiguration.ToString + HeightWidth
                'Membrane
            Case Types.Membrane
                Return "JCS" + HeightWidth
                'Beam
            Case Types.Beam
                Return "JFY" + TheWidth
                'Laminate
            Case Types.Laminate
                Return "JCL" + HeightWidth
                'Translucent
            Case Types.Translucent
                Return "JCA" + HeightWidth
                'Metal
            Case Types.Metal
                Return "JCM" + HeightWidth

        End Select

    End Function

    ''' <summary>
    ''' Stops at the first placed tile it finds. Return Nothing converts to False for a Boolean, so
    ''' the function gives False when no slot 0 to 20 is placed.
    ''' </summary>
    Public Function CheckIfTilesPlaced() As Boolean
        Dim x As Short

        For x = 0 To 20

            If cTile(x).Placed = True Then
                Return True
            End If
        Next x

        Return Nothing

    End Function

    ''' <summary>
    ''' True as soon as any placed fabric tile has height TH_60. With no match the loop ends and the
    ''' function gives the default Boolean, False.
    ''' </summary>
    Public Function Check60HFabricScreenPlacement() As Boolean
        Dim x As Integer

        For x = 0 To 20
            With cTile(x)
                If .Type = Types.Fabric And .Placed = True Then
                    If .TileHeight = Heights.TH_60 Then Return True
                End If
            End With
        Next

    End Function

    ''' <summary>
    ''' Puts a slot back to its unplaced state so FindAvailableTileIndex can hand it out again.
    ''' Left, Top, PlacedLeft and PlacedTop are set to 32000 to move the control off the visible
    ''' form. Index and Level are set to -1 to mark no position. The slot's catalog data and option
    ''' text are also wiped.
    ''' </summary>
    Public Sub ClearTile(ByVal Index As Integer)

        With cTile(Index)
            .Visible = False
            .BringToFront()

            'TileInfo
            .Index = -1   'Index number of tile
            .StackOnLevel = 0   'Tiles on level below top         
            .Enabled = True

            'Tile Properties
            .Type = Types.None_PT
            .TileHeight = Heights.TH_6  'Height of tile (inches)
            .Left = 32000  'position on form
            .Top = 32000  'position on form
            .Level = -1
            .PanelLocation = PanelLocations.Panel2sides   'Placement on Panel
            .PartNumber = ""
            .Picture = Nothing  'tile image on screen


            'OBRELIAPanel Properties
            Dim tempcolor As System.Drawing.Color
            .ButtonColor = tempcolor  'Color of Button
            .PlacedColor = tempcolor   'Color of Tile if Placed
            .PlacedLeft = 32000   'Position of tile on panel
            .PlacedTop = 32000  'Position of tile on panel
            .PlacedLevel = -1
            .PlacedLocation = PanelLocations.Panel2sides   'Placement on Panel
            .Place_Type = Types.None_PT
            .Placeable = PlacementConstants.Place_Default
            .Placed = False

            'Catalog Properties
            Dim temp As cSifDataStructure.SIFDataStructure
            .sifData = temp  'used to store catalog information for tile
            .TileON_Counter = 0   'Number of options for tile
            .GTable_Counter = 0  'Number of GTables for tile
            .TileON_Level = Nothing   'array of int numbers of ON's per table
            .TileOptions = ""
            .AConfiguration = AccessoryConfigurations.None
            .WConfiguration = WhiteboardConfigurations.None
            .ServiceBeamPower = ServiceBeamPowerOptions.NP
            .TileOptionDescriptions = ""
            .Complete = False
        End With

        ' Raises the shared typeChanged flag, so code that watches for tile type changes also
        ' reacts when a tile is cleared.
        typeChanged = True

    End Sub


    ''' <summary>
    ''' Clears every placed tile that has no other placed tile on roughly the same row. Because Top
    ''' is an integer and both comparisons are strict, "same row" means within 1 pixel. For example,
    ''' tiles at Top 100 and 101 keep each other, but a lone tile at 100 with its nearest neighbour
    ''' at 102 is cleared.
    ''' </summary>
    Public Sub CheckForStrays()
        Dim y As Integer
        Dim tileFound As Boolean

        For y = 0 To 20
            With cTile(y)
                If .Placed Then
                    Dim other As Integer

                    For other = 0 To 20
                        If other <> y And cTile(other).Placed = True Then
                            If cTile(other).Top > cTile(y).Top - 2 And cTile(other).Top < cTile(y).Top + 2 Then
                                tileFound = True
                                Exit For
                            End If
                        End If
                    Next

                    ' Resets the flag after a match so the next tile starts its own search with
                    ' False.
                    If tileFound = False Then ClearTile(y) Else tileFound = False

                End If
            End With
        Next
    End Sub


    ''' <summary>
    ''' Matching ignores case, and "1" or "0" are also accepted, e.g. "inside" gives PanelInside.
    ''' Any other text, including an empty string, falls back to Panel2sides.
    ''' </summary>
    Public Function ConvertLocation_STR_PL(ByVal PanelLocation As String) As PanelLocations

        Select Case UCase(PanelLocation)
            Case "INSIDE", "1"
                Return PanelLocations.PanelInside
            Case "OUTSIDE", "0"
                Return PanelLocations.PanelOutside
            Case Else
                Return PanelLocations.Panel2sides
        End Select

    End Function

End Module
