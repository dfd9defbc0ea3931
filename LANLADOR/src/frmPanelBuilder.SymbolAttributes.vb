Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Public Class frmPanelBuilder
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Builds the symbol as "-", then tileHeight, then PWidth, then a suffix picked by the tile's
	''' type; for example tileHeight "10", width 36 and an Acoustic tile give "-1036PA3". Tile types
	''' not listed below yield an empty string, so callers must treat "" as no symbol.
	''' </summary>
	Private Function Symbol3DName(ByVal PWidth As Integer, ByVal tileIndex As Integer, ByVal tileHeight As String) As String
		' Converts the variables into a Part Number Ie... TOS-36-10-FF
		Dim strSymbol As String
		
		strSymbol = tileHeight & PWidth
		strSymbol = "-" & strSymbol
		
		' Several types share one suffix, so adding a new tile type means adding it to a Case list
		' here or it falls through to the empty result.
		Select Case cTile(tileIndex).Type
			Case TOSPAD.TileTypes.Acoustic, TOSPAD.TileTypes.Acoustic_Base, TOSPAD.TileTypes.Tackable, TOSPAD.TileTypes.Acoustic_Square, TOSPAD.TileTypes.Acoustic_Base_Square, TOSPAD.TileTypes.Tackable_Square, TOSPAD.TileTypes.Special
				' Acoustic, Acaustic Base, Tackable, Acoustic_Square, Acaustic Base Sqaure, Tackable Square, Special
				strSymbol = strSymbol & "PA3"
			Case TOSPAD.TileTypes.Access_Door, TOSPAD.TileTypes.Access_Cover
				' Access Door, Access Cover
				strSymbol = strSymbol & "PD3"
			Case TOSPAD.TileTypes.Split_Access_Door
				' Split Access Door
				strSymbol = strSymbol & "PSD3"
			Case TOSPAD.TileTypes.Glazed
				' The glazing style's text is placed between "PG" and the trailing "3", so the
				' symbol changes with each GlazingStyles value.
				strSymbol = strSymbol & "PG" & cTile(tileIndex).GlazingStyles.ToString & "3"
			Case TOSPAD.TileTypes.Open
				' Open
				strSymbol = strSymbol & "PO3"
			Case TOSPAD.TileTypes.Power, TOSPAD.TileTypes.Communications, TOSPAD.TileTypes.Power_Square, TOSPAD.TileTypes.Communications_Square
				' Power, Power Square, Communication, Communication Square
				strSymbol = strSymbol & "PE3"
			Case TOSPAD.TileTypes.Accessory
				' Accessory
				strSymbol = strSymbol & "PC3"
			Case TOSPAD.TileTypes.Grill
				' Acoustic Grill
				strSymbol = strSymbol & "PL3"
			Case TOSPAD.TileTypes.Whiteboard
				' Mag Whiteboard
				strSymbol = strSymbol & "PM3"
			Case TOSPAD.TileTypes.Flintwood
				' Flintwood
				strSymbol = strSymbol & "PW3"
			Case TOSPAD.TileTypes.Architectural_Glazed
				' Arch
				Select Case cTile(tileIndex).Patterns
					Case TOSPAD.TilePatterns.Dot_Solo
						strSymbol = strSymbol & "PG" & cTile(tileIndex).GlazingStyles.ToString & "D3"
					Case TOSPAD.TilePatterns.Louvered
						strSymbol = strSymbol & "PG" & cTile(tileIndex).GlazingStyles.ToString & "L3"
					Case Else
						strSymbol = ""
				End Select
			Case TOSPAD.TileTypes.Architectural
				' Arch
				strSymbol = strSymbol & "PA" & cTile(tileIndex).ArchitecturalStyles.ToString & "3"
			Case TOSPAD.TileTypes.Architectural_Access_Door
				strSymbol = strSymbol & "PD" & cTile(tileIndex).ArchitecturalStyles.ToString & "3"
			Case Else
				strSymbol = ""
		End Select
		
		Symbol3DName = strSymbol
	End Function
	
	''' <summary>
	''' onHeight is Static, so it keeps its value between calls on this form. Passing addOn1 resets
	''' it to panel 0's height, and each later call with one of the other flags adds that panel's
	''' height. Only the first True flag is used per call; with all flags False the stored total is
	''' returned unchanged.
	''' </summary>
	Private Function AddOnIPZ(ByVal addOn1 As Boolean, ByVal addOn2 As Boolean, ByVal addOn3 As Boolean, ByVal addOn4 As Boolean) As String
		' Finds the heights of the ON panels
		Static onHeight As Integer
		
		If addOn1 Then
			onHeight = ConvertStrToInt(cPanel(0).pHeightSTR)
		ElseIf addOn2 Then
			onHeight = onHeight + ConvertStrToInt(cPanel(1).pHeightSTR)
		ElseIf addOn3 Then
			onHeight = onHeight + ConvertStrToInt(cPanel(2).pHeightSTR)
		ElseIf addOn4 Then
			onHeight = onHeight + ConvertStrToInt(cPanel(3).pHeightSTR)
		End If
		
		AddOnIPZ = CStr(onHeight)
	End Function
	
	Private Function TileInsertionPoint_3D(ByVal iWidth As Integer, ByVal Y As String, ByVal tHeight As String) As String
		' The division is floating point, so an odd width keeps its half: width 35 gives
		' "19.5,Y,tHeight" and width 36 gives "20,Y,tHeight".
		TileInsertionPoint_3D = ((iWidth / 2) + 2) & "," & Y & "," & tHeight
	End Function
	
	''' <summary>
	''' Gives the base height of tile i, chosen by its Level and the type of the base panel
	''' cPanel(0). Levels outside 1 to 6, or height and type pairs with no branch, leave newHeight
	''' at 0.
	''' </summary>
	Private Function NewHeights(ByVal i As Short) As String
		Dim newHeight As Integer
		Dim gapSize As Integer
		
		' Add 6 to start the tile off 1 inch away from the frame
		gapSize = 0
		
		' Any base panel adds a gap of 3; with no base panel the gap is 0.
		If cPanel(0).Type <> cTOSPanel.PanelTypes.PT_None Then
			gapSize = 3
		End If
		
		Dim comStart As Integer
		' comStart is 35 with a base panel and 32 without. It is the start height used for stacked
		' tiles on Modular_Power and Super panels.
		comStart = gapSize + 26 + 6
		
		Select Case cTile(i).Level
			Case 1
				newHeight = gapSize
				
			Case 2
				' A TH_32 tile on level 2 sits at the gap height, the same as a level 1 tile.
				If cTile(i).TileHeight = TOSPAD.TileHeights.TH_32 Then
					newHeight = gapSize
				ElseIf cPanel(0).Type <> cTOSPanel.PanelTypes.PT_None Then
					If cPanel(0).Type <> cTOSPanel.PanelTypes.Door_Panel Then
						newHeight = 30
					Else
						newHeight = 81
					End If
				Else
					newHeight = 15
				End If
				
			Case 3
				If cPanel(0).Type <> cTOSPanel.PanelTypes.PT_None Then
					newHeight = 36
				Else
					newHeight = 30
				End If
				
			Case 4
				Select Case cPanel(0).Type
					Case cTOSPanel.PanelTypes.Modular_Power_Panel, cTOSPanel.PanelTypes.Super_Panel
						' For levels 4 to 6, shorter tiles start higher, so tiles of different
						' heights end at the same top. For example, level 4 with a base panel and
						' TH_15 gives 35+15 = 50, and TH_30 gives 35.
						Select Case cTile(i).TileHeight
							Case TOSPAD.TileHeights.TH_15
								newHeight = comStart + 15
							Case TOSPAD.TileHeights.TH_30
								newHeight = comStart
						End Select
						
					Case cTOSPanel.PanelTypes.Power_Panel
						' A Power_Panel adds an extra 15 only when its height is PH_36. For other
						' heights the tile starts at the panel's own height, taken from its height
						' string.
						If cPanel(0).pHeight = cTOSPanel.PanelHeights.PH_36 Then
							newHeight = ConvertStrToInt(ConvertPanelHeight_PH_STR(cPanel(0).pHeight)) + 15
						Else
							newHeight = ConvertStrToInt(ConvertPanelHeight_PH_STR(cPanel(0).pHeight))
						End If
				End Select
				
			Case 5
				Select Case cPanel(0).Type
					Case cTOSPanel.PanelTypes.Modular_Power_Panel, cTOSPanel.PanelTypes.Super_Panel
						Select Case cTile(i).TileHeight
							Case TOSPAD.TileHeights.TH_15
								newHeight = comStart + 30
							Case TOSPAD.TileHeights.TH_30
								newHeight = comStart + 15
							Case TOSPAD.TileHeights.TH_45
								newHeight = comStart
						End Select
						
					Case cTOSPanel.PanelTypes.Power_Panel
						If cPanel(0).pHeight = cTOSPanel.PanelHeights.PH_36 Then
							newHeight = ConvertStrToInt(ConvertPanelHeight_PH_STR(cPanel(0).pHeight)) + 30
						Else
							newHeight = ConvertStrToInt(ConvertPanelHeight_PH_STR(cPanel(0).pHeight)) + 15
						End If
				End Select
				
			Case 6
				Select Case cPanel(0).Type
					Case cTOSPanel.PanelTypes.Modular_Power_Panel, cTOSPanel.PanelTypes.Super_Panel
						
						Select Case cTile(i).TileHeight
							Case TOSPAD.TileHeights.TH_15
								newHeight = comStart + 45
							Case TOSPAD.TileHeights.TH_30
								newHeight = comStart + 30
							Case TOSPAD.TileHeights.TH_45
								newHeight = comStart + 15
						End Select
						
					Case cTOSPanel.PanelTypes.Power_Panel
						' Does this only work with POWER PANELS
						newHeight = ConvertStrToInt(ConvertPanelHeight_PH_STR(cPanel(0).pHeight)) + 30
						
				End Select
		End Select
		
		' The Integer result is returned as a String.
		NewHeights = newHeight
	End Function
	
	''' <summary>
	''' Returns, through X, Y and Z, the text position for attribute number iAttribute, using the
	''' same numbers as FindAttribute. Attribute numbers not listed leave the caller's values
	''' unchanged.
	''' </summary>
	Private Sub TextPlacementLocation(ByVal iAttribute As Short, ByVal iWidth As Integer, ByVal iDepth As Double, ByRef X As String, ByRef Y As String, ByRef Z As String)
		Dim addToY As Integer
		addToY = 5
		
		' Without a base panel, install text is placed 13 past the depth instead of 5.
		If cPanel(0).Type = cTOSPanel.PanelTypes.PT_None Then addToY = 13
		
		Select Case iAttribute
			Case 1, 11
				' PART NUMBER
				' TOS-36-10-FF
				X = "0"
				Y = "0"
				Z = "0"
				
			Case 2
				' SON1
				X = "0"
				Y = "-1"
				Z = "0"
				
			Case 3, 12
				' Install Text and Install Text or Color
				' TOS<iWidth><IHeight> TOS-36 - Base
				X = (iWidth / 2) & ""
				' Example: width 36, depth 2.5 and a base panel give X "18" and Y "7.5". Case 13
				' puts the same distance on the negative side.
				Y = (iDepth + addToY) & ""
				Z = "0"
				
			Case 13
				' Install Text 2
				X = (iWidth / 2) & ""
				Y = "-" & (iDepth + addToY)
				Z = "0"
				
			Case 4
				' IP0 -- Install Part 1
				X = (iWidth / 2) & ""
				' The install-part lines step down one unit each, from -2 to -5, and the extra
				' tags all share -6, so they print on top of each other.
				Y = "-2"
				Z = "0"
				
			Case 5
				' IP1 -- Install Part 2
				X = (iWidth / 2) & ""
				Y = "-3"
				Z = "0"
				
			Case 6
				' IP2 -- Install Part 3
				X = (iWidth / 2) & ""
				Y = "-4"
				Z = "0"
				
			Case 7
				' IP3 -- Install Part 4
				X = (iWidth / 2) & ""
				Y = "-5"
				Z = "0"
				
			Case 8, 9, 10
				' PST1 - Ext Tag 1
				' PST2 - Ext Tag 2
				' PST3 - Ext Tag 3
				X = (iWidth / 2) & ""
				Y = "-6"
				Z = "0"
		End Select
		
	End Sub
	
	''' <summary>
	''' Fills the tag, prompt, value and justification for attribute number iAttribute through the
	''' ByRef arguments. Numbers outside 1 to 13 leave all four unchanged. Values are built from the
	''' shared cPanel array and the form's panel name and directory fields.
	''' </summary>
	Public Sub FindAttribute(ByVal iAttribute As Short, ByRef sAttrTag As String, ByRef sAttrPrompt As String, ByRef sAttrVal As String, ByRef sAttrAj As String, ByVal iWid As Integer)
		' This finds the Attribute data
		' iWid is the tile Width
		
		Select Case iAttribute
			Case 1
				'Part Number
				sAttrTag = "PARTNUMB"
				sAttrPrompt = "Part Number"
				sAttrVal = FindPartNumber_Full(cPanel(0).PartNumber, CStr(iWid))
				sAttrAj = "BC"
			Case 2
				'Part Qty
				sAttrTag = "PSQT"
				sAttrPrompt = "Quantity"
				sAttrVal = "1"
				sAttrAj = "BC"
			Case 3
				'Install Text 1
				sAttrTag = "ITEXT"
				sAttrPrompt = "Install Text"
				sAttrVal = iWid.ToString & strPanelTypeName
				sAttrAj = "MC"
			Case 4
				'Manufacturer Code
				sAttrTag = "PSMC"
				sAttrPrompt = "MFG"
				sAttrVal = CatalogCode
				sAttrAj = "BC"
			Case 5
				' PSON
				Dim strPSON, outVal As String
				Dim q, p As Integer
				Dim cP As cTOSPanel
				strPSON = Nothing
				
				cP = cPanel(0)
				If cP.FrameON_Counter > 0 Then
					For p = 1 To cP.GTable_Counter
						For q = 1 To cP.FrameON_Level(p)
							' strPSON starts as Nothing, which compares equal to "", so the first
							' value goes through this branch.
							If strPSON = "" Then
								strPSON = "\" & cP.sifData.ONs(p, q)
							Else
								strPSON = strPSON & "\" & cP.sifData.ONs(p, q)
							End If
						Next q
					Next
					
					outVal = strPSON
				Else
					' A panel with no frame ONs gets three backslash-separated blanks followed by
					' the panel type name.
					outVal = "\ \ \" & strPanelTypeName
				End If
				cP = Nothing
				
				' Every "?" is removed from the final value.
				If InStr(outVal, "?") > 0 Then outVal = Replace(outVal, "?", "")
				
				sAttrTag = "PSON"
				sAttrPrompt = "PSON"
				sAttrVal = outVal
				sAttrAj = "BC"
			Case 6
				'PSEC
				sAttrTag = "PSEC"
				sAttrPrompt = "PSEC"
				sAttrVal = "BELTARA"
				sAttrAj = "BC"
			Case 7
				'TYPE
				sAttrTag = "TYPE"
				sAttrPrompt = "TYPE Path"
				' The type path is the SIF directory, a backslash, then the width and panel type
				' name with ".typ" added.
				sAttrVal = strTheSIFFiles_Dir & "\" & CStr(iWid) & strPanelTypeName & ".typ"
				sAttrAj = "BC"
			Case 8
				'Extra Tag 1
				sAttrTag = "PST1"
				sAttrPrompt = "Tag 1"
				sAttrVal = ""
				sAttrAj = "BC"
			Case 9
				'Extra Tag 2
				sAttrTag = "PST2"
				sAttrPrompt = "Tag 2"
				sAttrVal = ""
				sAttrAj = "BC"
			Case 10
				'Extra Tag 3
				sAttrTag = "PST3"
				sAttrPrompt = "Tag 3"
				sAttrVal = ""
				sAttrAj = "BC"
			Case 11
				'Extra Tag 4 (PANELTYPE)
				sAttrTag = "PANELTYPE"
				sAttrPrompt = "PANELTYPE"
				sAttrVal = "PANELTYPE"
				sAttrAj = "BC"
			Case 12
				'Install Text 1
				sAttrTag = "ITEXT1"
				sAttrPrompt = "Install Text"
				sAttrVal = strPanelTypeName
				sAttrAj = "MC"
			Case 13
				'Install Text 2
				sAttrTag = "ITEXT2"
				sAttrPrompt = "Install Text"
				' Without a base panel, the stack text starts from cPanel(1). It counts panels 2
				' and 3 only when their type is not PT_None.
				If cPanel(0).Type = cTOSPanel.PanelTypes.PT_None Then
					If cPanel(3).Type <> cTOSPanel.PanelTypes.PT_None Then
						sAttrVal = cPanel(1).pHeightSTR & "+" & cPanel(2).pHeightSTR & "+" & cPanel(3).pHeightSTR & "/" & iWid
					Else
						If cPanel(2).Type <> cTOSPanel.PanelTypes.PT_None Then
							sAttrVal = cPanel(1).pHeightSTR & "+" & cPanel(2).pHeightSTR & "/" & iWid
						Else
							sAttrVal = cPanel(1).pHeightSTR & "/" & iWid
						End If
					End If
				Else
					' With a base panel, StackOnCount decides how many heights are joined. For
					' example, base "36", one stacked panel "24" and width 30 give "36+24/30".
					If cPanel(0).StackOnCount > 0 Then
						If cPanel(0).StackOnCount = 3 Then
							sAttrVal = cPanel(0).pHeightSTR & "+" & cPanel(1).pHeightSTR & "+" & cPanel(2).pHeightSTR & "+" & cPanel(3).pHeightSTR & "/" & iWid
						Else
							If cPanel(0).StackOnCount = 2 Then
								sAttrVal = cPanel(0).pHeightSTR & "+" & cPanel(1).pHeightSTR & "+" & cPanel(2).pHeightSTR & "/" & iWid
							Else
								sAttrVal = cPanel(0).pHeightSTR & "+" & cPanel(1).pHeightSTR & "/" & iWid
							End If
						End If
					Else
						sAttrVal = cPanel(0).pHeightSTR & "/" & iWid
					End If
				End If
				sAttrAj = "MC"

		End Select
		
	End Sub
	''' <summary>
	''' Builds the panel part number from the total and base height labels, the stacked panel
	''' heights, TopTrim and a type letter. For example, width 36, total "60", a Power_Panel, base
	''' "36" and one stacked "24" give "TOS-36-60-&lt;TopTrim&gt;-E-36-1-24".
	''' </summary>
	Public Function FindAtrValue(ByVal Widthh As Integer, ByVal AtrTag As String) As String
        Dim RtnFindAtrValue As String
        Dim strPType As String = ""
        Dim strBase As String
        Dim strStacked As String = ""
        Dim strHead As String = ""
        Dim strTop As String = ""
        Dim strTag As String = ""
        Dim strHeight As String = ""
        Dim WidTh As String = CStr(Widthh)

        strHeight = lblTotalHeight.Text
        strBase = lblBaseHeight.Text
        strTag = CStr(cPanel(0).StackOnCount)

        ' Each higher StackOnCount fills one more height, and the part number later adds one more
        ' segment to match.
        If strTag = "1" Then
            strStacked = ConvertPanelHeight_PH_STR(cPanel(1).pHeight)
        ElseIf strTag = "2" Then
            strStacked = ConvertPanelHeight_PH_STR(cPanel(1).pHeight)
            strHead = ConvertPanelHeight_PH_STR(cPanel(2).pHeight)
        ElseIf strTag = "3" Then
            strStacked = ConvertPanelHeight_PH_STR(cPanel(1).pHeight)
            strHead = ConvertPanelHeight_PH_STR(cPanel(2).pHeight)
            strTop = ConvertPanelHeight_PH_STR(cPanel(3).pHeight)
        End If

        ' Types other than these four leave the letter empty, which leaves two hyphens side by
        ' side in the result.
        If cPanel(0).Type = cTOSPanel.PanelTypes.Door_Panel Then
            strPType = "D"
        ElseIf cPanel(0).Type = cTOSPanel.PanelTypes.Power_Panel Then
            strPType = "E"
        ElseIf cPanel(0).Type = cTOSPanel.PanelTypes.Modular_Power_Panel Then
            strPType = "M"
        ElseIf cPanel(0).Type = cTOSPanel.PanelTypes.Super_Panel Then
            strPType = "S"
        End If

        If strTag = "1" Then
            RtnFindAtrValue = "TOS" & "-" & WidTh & "-" & strHeight & "-" & cPanel(0).TopTrim.ToString() & "-" & strPType & "-" & strBase & "-" & strTag & "-" & strStacked
        ElseIf strTag = "2" Then
            RtnFindAtrValue = "TOS" & "-" & WidTh & "-" & strHeight & "-" & cPanel(0).TopTrim.ToString() & "-" & strPType & "-" & strBase & "-" & strTag & "-" & strStacked & "-" & strHead
        ElseIf strTag = "3" Then
            RtnFindAtrValue = "TOS" & "-" & WidTh & "-" & strHeight & "-" & cPanel(0).TopTrim.ToString() & "-" & strPType & "-" & strBase & "-" & strTag & "-" & strStacked & "-" & strHead & "-" & strTop
        ElseIf strTag = "0" Then
            RtnFindAtrValue = "TOS" & "-" & WidTh & "-" & strHeight & "-" & cPanel(0).TopTrim.ToString() & "-" & strPType & "-" & strBase & "-" & strTag
        Else
            RtnFindAtrValue = ""
        End If

        Return RtnFindAtrValue
    End Function

End Class
