Option Strict Off
Option Explicit On 

Imports VB = Microsoft.VisualBasic

Module mTileInfo
	Public IntcurrentTile As Short
	Public boolDeletingErrorTile As Boolean

	Public CursorLeft As Integer
	Public CursorTop As Integer
	
	Public Sub AssignTilePartnumber(ByVal I As Integer)
		With cTile(I)
			If .Placed Then
				' When part numbers are shown, a special tile shows its own part number in upper
				' case instead of the catalogue number held in PartNumber. Otherwise the caption
				' is the type text.
				If boolViewPartNumber = True Then
					If .Specials.special Then
						.Caption = UCase(.Specials.sPartnumber)
					Else
						.Caption = .PartNumber
					End If
				Else
					.Caption = .TypeSTR
				End If
				' Repaints at once so the new caption shows without waiting for the next paint.
				.Refresh()
			End If
		End With
	End Sub

	''' <summary>
	''' Resets the special-part data and the text colour of one tile back to the non-special state.
	''' ClearTile calls it as part of a full reset, and it can also be called alone on a tile that
	''' stays placed.
	''' </summary>
	Public Sub ClearTileSpecials(ByVal Index As Integer)

        With cTile(Index)
            .ForeColor = System.Drawing.Color.Black
            .Specials.sWidth = "xx"
            .Specials.sPartnumber = ""
            .Specials.sPartDescription = ""
            .Specials.sSIFNote = ""
            .Specials.sReportNote = ""
            .Specials.sListPrice = ""
            ' With special False, AssignTilePartnumber falls back to the ordinary PartNumber for
            ' the caption.
            .Specials.special = False
        End With

	End Sub
	
	''' <summary>
	''' Returns the lowest index from 0 to 14 whose tile is not placed, scanning in order so free
	''' slots are reused from the front. 100 means all fifteen are placed, so callers must test for
	''' it before using the result to index cTile.
	''' </summary>
	Public Function FindAvailableTileIndex() As Short
		' Errors raised while reading a tile do not reach the caller.
		On Error Resume Next
		Dim I As Short
		For I = 0 To 14
			If cTile(I).Placed = False Then
				FindAvailableTileIndex = I
				Exit Function
			End If
		Next 
		FindAvailableTileIndex = 100
	End Function
	
	''' <summary>
	''' Only PanelInside gives "In". Every other location, including Panel2sides, gives "Out".
	''' </summary>
	Public Function ConvertTileLocation_Str(ByVal tl As TOSPAD.PanelLocations) As String
		If tl = TOSPAD.PanelLocations.PanelInside Then
			ConvertTileLocation_Str = "In"
		Else
			ConvertTileLocation_Str = "Out"
		End If
	End Function
	
	''' <summary>
	''' Maps a tile type to its display label. Several labels are shortened ("Arch.", "Sqr."), and
	''' any type without a case, such as None_PT, gives an empty string.
	''' </summary>
	Public Function ConvertTileType_TT_STR(ByVal Tile_Type As TOSPAD.TileTypes) As String
		Select Case Tile_Type
            Case LANLADOR.TOSPAD.TileTypes.Acoustic
                ConvertTileType_TT_STR = "Acoustic"
            Case LANLADOR.TOSPAD.TileTypes.Acoustic_Base
                ConvertTileType_TT_STR = "Acoustic Base"
            Case LANLADOR.TOSPAD.TileTypes.Tackable
                ConvertTileType_TT_STR = "Tackable"
            Case LANLADOR.TOSPAD.TileTypes.Access_Door
                ConvertTileType_TT_STR = "Access Door"
            Case LANLADOR.TOSPAD.TileTypes.Power
                ConvertTileType_TT_STR = "Power"
            Case LANLADOR.TOSPAD.TileTypes.Split_Access_Door
                ConvertTileType_TT_STR = "Split Access Door"
            Case LANLADOR.TOSPAD.TileTypes.Glazed
                ConvertTileType_TT_STR = "Glazed"
            Case LANLADOR.TOSPAD.TileTypes.Open
                ConvertTileType_TT_STR = "Open"
            Case LANLADOR.TOSPAD.TileTypes.Accessory
                ConvertTileType_TT_STR = "Accessory"
            Case LANLADOR.TOSPAD.TileTypes.Grill
                ConvertTileType_TT_STR = "Grill"
            Case LANLADOR.TOSPAD.TileTypes.Whiteboard
                ConvertTileType_TT_STR = "Whiteboard"
            Case LANLADOR.TOSPAD.TileTypes.Flintwood
                ConvertTileType_TT_STR = "Flintwood"
            Case LANLADOR.TOSPAD.TileTypes.Architectural_Glazed
                ConvertTileType_TT_STR = "Arch. Glazed"
            Case LANLADOR.TOSPAD.TileTypes.Architectural
                ConvertTileType_TT_STR = "Architectural"
            Case LANLADOR.TOSPAD.TileTypes.Architectural_Access_Door
                ConvertTileType_TT_STR = "Arch. Access Door"
            Case LANLADOR.TOSPAD.TileTypes.Acoustic_Square
                ConvertTileType_TT_STR = "Acoustic - Square"
            Case LANLADOR.TOSPAD.TileTypes.Acoustic_Base_Square
                ConvertTileType_TT_STR = "Acoustic Base - Sqr."
            Case LANLADOR.TOSPAD.TileTypes.Tackable_Square
                ConvertTileType_TT_STR = "Tackable - Square"
            Case LANLADOR.TOSPAD.TileTypes.Access_Cover
                ConvertTileType_TT_STR = "Access Cover"
            Case LANLADOR.TOSPAD.TileTypes.Communications
                ConvertTileType_TT_STR = "Communications"
            Case LANLADOR.TOSPAD.TileTypes.Power_Square
                ConvertTileType_TT_STR = "Power - Square"
            Case LANLADOR.TOSPAD.TileTypes.Communications_Square
                ConvertTileType_TT_STR = "Communications - Sqr."
            Case LANLADOR.TOSPAD.TileTypes.Glazed_Back
                ConvertTileType_TT_STR = "Glazed Back"
            Case LANLADOR.TOSPAD.TileTypes.Open_Back
                ConvertTileType_TT_STR = "Open Back"
            Case LANLADOR.TOSPAD.TileTypes.Architectural_Glazed_Back
                ConvertTileType_TT_STR = "Arch. Glazed Back"
            Case LANLADOR.TOSPAD.TileTypes.Special
                ConvertTileType_TT_STR = "Special"
            Case Else
                ConvertTileType_TT_STR = ""
		End Select
	End Function
	
	''' <summary>
	''' Turns a height into the digits in its name, e.g. TH_24 gives "24". A value with no case
	''' leaves the result unassigned, so the function returns Nothing.
	''' </summary>
	Public Function ConvertTileHeight_TH_STR(ByVal TileHeight As TOSPAD.TileHeights) As String
		Select Case TileHeight
            Case LANLADOR.TOSPAD.TileHeights.TH_0
                ConvertTileHeight_TH_STR = "0"
            Case LANLADOR.TOSPAD.TileHeights.TH_6
                ConvertTileHeight_TH_STR = "6"
            Case LANLADOR.TOSPAD.TileHeights.TH_15
                ConvertTileHeight_TH_STR = "15"
            Case LANLADOR.TOSPAD.TileHeights.TH_24
                ConvertTileHeight_TH_STR = "24"
            Case LANLADOR.TOSPAD.TileHeights.TH_26
                ConvertTileHeight_TH_STR = "26"
            Case LANLADOR.TOSPAD.TileHeights.TH_30
                ConvertTileHeight_TH_STR = "30"
            Case LANLADOR.TOSPAD.TileHeights.TH_32
                ConvertTileHeight_TH_STR = "32"
            Case LANLADOR.TOSPAD.TileHeights.TH_36
                ConvertTileHeight_TH_STR = "36"
            Case LANLADOR.TOSPAD.TileHeights.TH_45
                ConvertTileHeight_TH_STR = "45"
		End Select
	End Function
	
	''' <summary>
	''' Reverse of ConvertTileHeight_TH_STR, matching the exact text. "06" or " 6" match no case and
	''' yield the zero value of TileHeights, so pass the unpadded height rather than the two-digit
	''' form that FindPartNumber_Tile builds.
	''' </summary>
	Public Function ConvertTileHeight_STR_TH(ByVal TileHeight As String) As TOSPAD.TileHeights
		Select Case TileHeight
            Case "0"
                ConvertTileHeight_STR_TH = TOSPAD.TileHeights.TH_0
            Case "6"
                ConvertTileHeight_STR_TH = TOSPAD.TileHeights.TH_6
            Case "15"
                ConvertTileHeight_STR_TH = TOSPAD.TileHeights.TH_15
            Case "24"
                ConvertTileHeight_STR_TH = TOSPAD.TileHeights.TH_24
            Case "26"
                ConvertTileHeight_STR_TH = TOSPAD.TileHeights.TH_26
            Case "30"
                ConvertTileHeight_STR_TH = TOSPAD.TileHeights.TH_30
            Case "32"
                ConvertTileHeight_STR_TH = TOSPAD.TileHeights.TH_32
            Case "36"
                ConvertTileHeight_STR_TH = TOSPAD.TileHeights.TH_36
            Case "45"
                ConvertTileHeight_STR_TH = TOSPAD.TileHeights.TH_45
		End Select
	End Function
	
	''' <summary>
	''' Turns a stored number into a tile type. A number outside the enum shows a message box and
	''' gives None_PT instead of an undefined enum value, so the caller always gets a named type.
	''' </summary>
	Public Function ConvertTileType_Num_TT(ByVal TypeNumber As Integer) As TOSPAD.TileTypes
		If Not [Enum].IsDefined(GetType(TOSPAD.TileTypes), TypeNumber) Then
            MsgBox(TypeNumber & " is not defined.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "ProjectPanel for T/O/S")
			ConvertTileType_Num_TT = TOSPAD.TileTypes.None_PT
			Exit Function
		End If
		ConvertTileType_Num_TT = CType(TypeNumber, TOSPAD.TileTypes)
	End Function
	
	''' <summary>
	''' Same check as ConvertTileType_Num_TT, for glazing styles; an undefined number gives None
	''' after the message.
	''' </summary>
	Public Function ConvertGlazedStyles_Num_TG(ByVal I As Integer) As TOSPAD.TileGlazingStyles
        If Not [Enum].IsDefined(GetType(TOSPAD.TileGlazingStyles), I) Then
            MsgBox(I & " is not defined.")
            ConvertGlazedStyles_Num_TG = TOSPAD.TileGlazingStyles.None
            Exit Function
        End If
        ConvertGlazedStyles_Num_TG = CType(I, TOSPAD.TileGlazingStyles)
	End Function
	
	''' <summary>
	''' Same pattern for architectural styles, falling back to None.
	''' </summary>
	Public Function ConvertArchitecturalStyles_Num_TA(ByVal I As Integer) As TOSPAD.TileArchitecturalStyles
        If Not [Enum].IsDefined(GetType(TOSPAD.TileArchitecturalStyles), I) Then
            MsgBox(I & " is not defined.")
            ConvertArchitecturalStyles_Num_TA = TOSPAD.TileArchitecturalStyles.None
            Exit Function
        End If
		ConvertArchitecturalStyles_Num_TA = CType(I, TOSPAD.TileArchitecturalStyles)
	End Function
	
	''' <summary>
	''' Same pattern for tile patterns, falling back to None.
	''' </summary>
	Public Function ConvertPatterns_Num_TP(ByVal I As Integer) As TOSPAD.TilePatterns
        If Not [Enum].IsDefined(GetType(TOSPAD.TilePatterns), I) Then
            MsgBox(I & " is not defined.")
            ConvertPatterns_Num_TP = TOSPAD.TilePatterns.None
            Exit Function
        End If
		ConvertPatterns_Num_TP = CType(I, TOSPAD.TilePatterns)
	End Function
	
	''' <summary>
	''' Builds the catalogue part number for tile Index as a type prefix followed by height and
	''' width. For example, an Acoustic tile with height "6" and width "24" becomes "PAA" &amp; "06"
	''' &amp; "24" = "PAA0624". TheHeight must not be Nothing, since its Length is read before
	''' anything else.
	''' </summary>
	Public Function FindPartNumber_Tile(ByVal Index As Integer, ByVal TheHeight As String, ByVal TheWidth As String) As String
		Dim TheStr As String
		TheStr = ""
		' Starting from an empty result means combinations not covered below, such as a Glazed
		' tile with neither D nor S style, return "".
		FindPartNumber_Tile = ""
		' Pads a one-digit height to two digits so every part number has the same height field.
		' "6" becomes "06", while "" and "15" are left as they are.
		If TheHeight.Length = 1 Then TheHeight = "0" & TheHeight
		
		Select Case cTile(Index).Type
            Case LANLADOR.TOSPAD.TileTypes.None_PT
                FindPartNumber_Tile = ""
            Case LANLADOR.TOSPAD.TileTypes.Acoustic
                FindPartNumber_Tile = "PAA" & TheHeight & TheWidth
            Case LANLADOR.TOSPAD.TileTypes.Acoustic_Base
                FindPartNumber_Tile = "PAAB" & TheHeight & TheWidth
            Case LANLADOR.TOSPAD.TileTypes.Tackable
                FindPartNumber_Tile = "PTA" & TheHeight & TheWidth
            Case LANLADOR.TOSPAD.TileTypes.Access_Door
                ' Door, power, cover and communications parts are sized by width only, so the
                ' height is left out of them.
                FindPartNumber_Tile = "AD" & TheWidth
            Case LANLADOR.TOSPAD.TileTypes.Power
                ' Power and Communications build the same "APC" prefix, and their square forms
                ' both use "APCS". Two such tiles of equal width therefore get the same part
                ' number.
                FindPartNumber_Tile = "APC" & TheWidth
            Case LANLADOR.TOSPAD.TileTypes.Split_Access_Door
                FindPartNumber_Tile = "ADH" & TheWidth
            Case LANLADOR.TOSPAD.TileTypes.Glazed
                ' Glazed parts take their letter from the glazing style: D gives "PTD" and S gives
                ' "PTS".
                If cTile(Index).GlazingStyles = TOSPAD.TileGlazingStyles.D Then
                    FindPartNumber_Tile = "PTD" & TheHeight & TheWidth
                ElseIf cTile(Index).GlazingStyles = TOSPAD.TileGlazingStyles.S Then
                    FindPartNumber_Tile = "PTS" & TheHeight & TheWidth
                End If
            Case LANLADOR.TOSPAD.TileTypes.Open
                FindPartNumber_Tile = "PTN" & TheHeight & TheWidth
            Case LANLADOR.TOSPAD.TileTypes.Accessory
                FindPartNumber_Tile = "PAE" & TheHeight & TheWidth
            Case LANLADOR.TOSPAD.TileTypes.Grill
                FindPartNumber_Tile = "PHF" & TheHeight & TheWidth
            Case LANLADOR.TOSPAD.TileTypes.Whiteboard
                ' The whiteboard option goes into the number as its enum name text from ToString,
                ' between the prefix and the height.
                FindPartNumber_Tile = "PAW" & cTile(Index).WhiteBoardOption.ToString & TheHeight & TheWidth
            Case LANLADOR.TOSPAD.TileTypes.Flintwood
                FindPartNumber_Tile = "PVE" & TheHeight & TheWidth
            Case LANLADOR.TOSPAD.TileTypes.Architectural_Glazed
                ' Architectural glazed parts combine the style letter with a pattern digit: Circle
                ' 2, Dot_Solo 1, Louvered 4. For example, style S with Circle, height "24" and
                ' width "30" gives "PAGS22430". Any other pattern leaves the result empty.
                If cTile(Index).GlazingStyles = TOSPAD.TileGlazingStyles.D Then
                    If cTile(Index).Patterns = TOSPAD.TilePatterns.Circle Then
                        FindPartNumber_Tile = "PAGD2" & TheHeight & TheWidth
                    ElseIf cTile(Index).Patterns = TOSPAD.TilePatterns.Dot_Solo Then
                        FindPartNumber_Tile = "PAGD1" & TheHeight & TheWidth
                    ElseIf cTile(Index).Patterns = TOSPAD.TilePatterns.Louvered Then
                        FindPartNumber_Tile = "PAGD4" & TheHeight & TheWidth
                    End If
                ElseIf cTile(Index).GlazingStyles = TOSPAD.TileGlazingStyles.S Then
                    If cTile(Index).Patterns = TOSPAD.TilePatterns.Circle Then
                        FindPartNumber_Tile = "PAGS2" & TheHeight & TheWidth
                    ElseIf cTile(Index).Patterns = TOSPAD.TilePatterns.Dot_Solo Then
                        FindPartNumber_Tile = "PAGS1" & TheHeight & TheWidth
                    ElseIf cTile(Index).Patterns = TOSPAD.TilePatterns.Louvered Then
                        FindPartNumber_Tile = "PAGS4" & TheHeight & TheWidth
                    End If
                End If
            Case LANLADOR.TOSPAD.TileTypes.Architectural
                ' Architectural parts take E or P from the style and 1 or 2 from the pattern
                ' (Dot_Solo 1, Circle 2). Louvered and any other pattern give "".
                If cTile(Index).ArchitecturalStyles = TOSPAD.TileArchitecturalStyles.E Then
                    If cTile(Index).Patterns = TOSPAD.TilePatterns.Dot_Solo Then
                        FindPartNumber_Tile = "PAME1" & TheHeight & TheWidth
                    ElseIf cTile(Index).Patterns = TOSPAD.TilePatterns.Circle Then
                        FindPartNumber_Tile = "PAME2" & TheHeight & TheWidth
                    End If
                ElseIf cTile(Index).ArchitecturalStyles = TOSPAD.TileArchitecturalStyles.P Then
                    If cTile(Index).Patterns = TOSPAD.TilePatterns.Dot_Solo Then
                        FindPartNumber_Tile = "PAMP1" & TheHeight & TheWidth
                    ElseIf cTile(Index).Patterns = TOSPAD.TilePatterns.Circle Then
                        FindPartNumber_Tile = "PAMP2" & TheHeight & TheWidth
                    End If
                End If
            Case LANLADOR.TOSPAD.TileTypes.Architectural_Access_Door
                ' Same style-and-pattern scheme as Architectural, using the "PAD" prefix.
                If cTile(Index).ArchitecturalStyles = TOSPAD.TileArchitecturalStyles.E Then
                    If cTile(Index).Patterns = TOSPAD.TilePatterns.Dot_Solo Then
                        FindPartNumber_Tile = "PADE1" & TheHeight & TheWidth
                    ElseIf cTile(Index).Patterns = TOSPAD.TilePatterns.Circle Then
                        FindPartNumber_Tile = "PADE2" & TheHeight & TheWidth
                    End If
                ElseIf cTile(Index).ArchitecturalStyles = TOSPAD.TileArchitecturalStyles.P Then
                    If cTile(Index).Patterns = TOSPAD.TilePatterns.Dot_Solo Then
                        FindPartNumber_Tile = "PADP1" & TheHeight & TheWidth
                    ElseIf cTile(Index).Patterns = TOSPAD.TilePatterns.Circle Then
                        FindPartNumber_Tile = "PADP2" & TheHeight & TheWidth
                    End If
                End If
            Case LANLADOR.TOSPAD.TileTypes.Acoustic_Square
                FindPartNumber_Tile = "PAAS" & TheHeight & TheWidth
            Case LANLADOR.TOSPAD.TileTypes.Acoustic_Base_Square
                FindPartNumber_Tile = "PAASB" & TheHeight & TheWidth
            Case LANLADOR.TOSPAD.TileTypes.Tackable_Square
                FindPartNumber_Tile = "PTAS" & TheHeight & TheWidth
            Case LANLADOR.TOSPAD.TileTypes.Access_Cover
                FindPartNumber_Tile = "ADSC" & TheWidth
            Case LANLADOR.TOSPAD.TileTypes.Communications
                FindPartNumber_Tile = "APC" & TheWidth
            Case LANLADOR.TOSPAD.TileTypes.Communications_Square
                FindPartNumber_Tile = "APCS" & TheWidth
            Case LANLADOR.TOSPAD.TileTypes.Power_Square
                FindPartNumber_Tile = "APCS" & TheWidth
            Case LANLADOR.TOSPAD.TileTypes.Special
                ' A special tile uses the module-level SpecialTileName as its prefix in place of a
                ' fixed code.
                FindPartNumber_Tile = SpecialTileName & TheHeight & TheWidth
            Case Else
                FindPartNumber_Tile = ""
        End Select
		Exit Function
    End Function

    ''' <summary>
    ''' Returns True as soon as any of the fifteen tiles is placed. If none is, the result keeps its
    ''' default value, False.
    ''' </summary>
    Public Function CheckIfTilesPlaced() As Boolean
        Dim I As Short

        For I = 0 To 14
            If cTile(I).Placed Then
                CheckIfTilesPlaced = True
                Exit Function
            End If
        Next I

    End Function

    ''' <summary>
    ''' Returns a tile to its unused state: hidden, not placed, type None_PT, specials cleared and
    ''' all placement data reset. After this, FindAvailableTileIndex can hand its index out again.
    ''' </summary>
    Public Sub ClearTile(ByVal Index As Integer)

        With cTile(Index)
            ' Hiding the tile first keeps it from showing while its properties change.
            .Visible = False
            ClearTileSpecials(Index)
            .BringToFront()
            .StackOnLevel = 0
            .Enabled = True
            .Type = TOSPAD.TileTypes.None_PT
            .TileHeight = TOSPAD.TileHeights.TH_6
            ' The 32000 coordinates park the tile far from any placed tile. PlacedLeft and
            ' PlacedTop below get the same values.
            .Left = 32000
            .Top = 32000
            .Level = -1 'NOT USED
            .PanelLocation = TOSPAD.PanelLocations.Panel2sides
            .PartNumber = ""
            .Picture = Nothing
            .PlacedLeft = 32000
            .PlacedTop = 32000
            .PlacedLevel = -1 'NOT USED
            .PlacedLocation = TOSPAD.PanelLocations.Panel2sides
            .Place_Type = TOSPAD.TileTypes.None_PT
            .Placeable = TOSPAD.PlacementConstants.Place_Default
            ' With Placed False, the loops in this module that test Placed skip this tile, and
            ' AssignTilePartnumber no longer changes its caption.
            .Placed = False
            .ArchitecturalStyles = TOSPAD.TileArchitecturalStyles.None
            .GlazingStyles = TOSPAD.TileGlazingStyles.None
            .Patterns = TOSPAD.TilePatterns.None
            .FinishStyle = TOSPAD.TileFinishStyles.None
            .sifData = Nothing
            .TileON_Counter = 0
            .GTable_Counter = 0
            .TileON_Level = Nothing
            .TileOptions = ""
            .TileOptionDescriptions = ""
            .Complete = False
            .VeritcalPosition = 0
            .Imported = False
            .WhiteBoardOption = TOSPAD.WhiteBoardOptions.None
        End With

        ' This flag is set after every clear, whether or not the tile was placed before.
        typeChanged = True

    End Sub
	
	''' <summary>
	''' Clears every placed back tile (Glazed_Back, Open_Back or Architectural_Glazed_Back) that has
	''' no placed front tile (Glazed, Open or Architectural_Glazed) on the same row.
	''' </summary>
	Public Sub CheckForStrays()
		Dim I As Integer
		Dim J As Integer
		Dim Found As Boolean

		For I = 0 To 14
			' Any back type is kept by any front type, so a Glazed_Back beside an Open front
			' counts as matched.
			If (cTile(I).Type = TOSPAD.TileTypes.Glazed_Back Or cTile(I).Type = TOSPAD.TileTypes.Open_Back Or cTile(I).Type = TOSPAD.TileTypes.Architectural_Glazed_Back) Then
				If cTile(I).Placed Then
					For J = 0 To 14
						If J <> I And cTile(J).Placed Then
							' Two tiles share a row when their Top values differ by less than 2.
							' With the back tile at Top 100, a front tile at 99, 100 or 101
							' matches, and one at 102 does not.
							If cTile(J).Top > cTile(I).Top - 2 And cTile(J).Top < cTile(I).Top + 2 Then
								If (cTile(J).Type = TOSPAD.TileTypes.Glazed Or cTile(J).Type = TOSPAD.TileTypes.Open Or cTile(J).Type = TOSPAD.TileTypes.Architectural_Glazed) Then
									Found = True
									Exit For
								End If
							End If
						End If
					Next J
					' ClearTile sets Placed False on the unmatched back tile, so
					' CheckIfTilesPlaced and FindAvailableTileIndex treat its slot as free from
					' then on.
					If Not Found Then ClearTile(I)
					' Found is declared once for the whole loop, so it must be reset here before
					' the next back tile is checked.
					Found = False
				End If
			End If
		Next I
	End Sub
End Module
