Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Math
Imports System.Windows.Forms
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Partial Public Class frmPanelBuilder
	Inherits System.Windows.Forms.Form
#Region "NewHeight"
	''' <summary>
	''' Returns the height at which tile i sits in the panel stack, as a string, and uses only the
	''' shared cTile and cPanel arrays. Floor-flush and baseboard tile types always sit at "0".
	''' Other tiles go by their Level, then by cPanel(0)'s type, then by panel or tile height.
	''' Results come either from PH plus a fixed step or from the summed pHeightSTR of lower panels
	''' minus 1. Any path that sets nothing keeps the default "0".
	''' </summary>
	Private Function NewHeights(ByVal i As Short) As String
		Dim CurrLvl As Short
		Dim PH As Double
		
		'Curretnly made for Both
		
		CurrLvl = cTile(i).Level
		
		' With no panel (PT_None), PH is 0, so the fixed-step results start from zero instead of
		' 5.
		If cPanel(0).Type = cTLEPanel.PanelTypes.PT_None Then
			PH = 0
		Else
			PH = 5 'Trim + panel
		End If
		
		NewHeights = "0"
		Select Case cTile(i).Type
			Case TLEPAD.TileTypes.Acoustic_FloorFlush, TLEPAD.TileTypes.Fabric_FloorFlush, TLEPAD.TileTypes.BaseBoard, TLEPAD.TileTypes.Architectural_FloorFlush, TLEPAD.TileTypes.Architectural_FloorFlush_Corridor, TLEPAD.TileTypes.Fabric_FloorFlush_Corridor, TLEPAD.TileTypes.Acoustic_FloorFlush_Corridor, TLEPAD.TileTypes.BaseBoard_Corridor
				NewHeights = "0"
			Case Else
				Select Case CurrLvl
					Case 1
						' Level 1 sits directly at PH, for example "5" when a panel exists and "0"
						' when none does.
						NewHeights = CStr(PH)
					Case 2
						Select Case cPanel(0).Type
							Case cTLEPanel.PanelTypes.Semi_Segmented
								' Example: level 2 on a Semi_Segmented panel with a tile that
								' isn't TH_45 gives 5 + 30 = "35".
								If cTile(i).TileHeight = TLEPAD.TileHeights.TH_45 Then
									NewHeights = CStr(PH)
								Else
									NewHeights = CStr(PH + 30)
								End If
							Case cTLEPanel.PanelTypes.Standard
								If cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_30 Or cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_36 Then
									' For 30 or 36 panels the height is the panel's own height
									' less 1. For example, if ConvertStrToInt gives 30 for
									' pHeightSTR, the result is "29".
									NewHeights = CStr(mComm.ConvertStrToInt(cPanel(0).pHeightSTR) - 1)
								ElseIf cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_42 Then
									' On a PH_42 Standard panel only TH_6 and TH_36 tiles are
									' matched; any other tile height keeps "0". The PH_51 branch
									' below works the same way with TH_15 and TH_45.
									If cTile(i).TileHeight = TLEPAD.TileHeights.TH_6 Then
										NewHeights = CStr(PH + 30)
									ElseIf cTile(i).TileHeight = TLEPAD.TileHeights.TH_36 Then 
										NewHeights = CStr(PH)
									End If
								ElseIf cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_51 Then
									If cTile(i).TileHeight = TLEPAD.TileHeights.TH_15 Then
										NewHeights = CStr(PH + 30)
									ElseIf cTile(i).TileHeight = TLEPAD.TileHeights.TH_45 Then 
										NewHeights = CStr(PH)
									End If
								ElseIf cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_66 Then
									NewHeights = CStr(PH + 30)
								End If
							Case cTLEPanel.PanelTypes.SegmentedRail
								If cTile(i).TileHeight = TLEPAD.TileHeights.TH_30 Then
									NewHeights = CStr(PH)
								Else
									NewHeights = CStr(PH + 24)
								End If
							Case cTLEPanel.PanelTypes.Segmented
								If cTile(i).TileHeight = TLEPAD.TileHeights.TH_30 Or cTile(i).TileHeight = TLEPAD.TileHeights.TH_24 Then
									NewHeights = CStr(PH)
								Else
									NewHeights = CStr(PH + 15)
								End If
							' Any other cPanel(0) type, PT_None included, reads cPanel(1)'s height
							' instead. This matches the no-panel-but-trim layout that
							' FindAttribute's ITEXT2 builds from cPanel(1) and cPanel(2).
							Case Else
								NewHeights = CStr(mComm.ConvertStrToInt(cPanel(1).pHeightSTR) - 1)
						End Select
					Case 3
						Select Case cPanel(0).Type
							Case cTLEPanel.PanelTypes.Semi_Segmented
								If cTile(i).TileHeight = TLEPAD.TileHeights.TH_30 Then
									NewHeights = CStr(PH + 30)
								Else
									NewHeights = CStr(PH + 30 + 15)
								End If
							Case cTLEPanel.PanelTypes.Standard
								Select Case cPanel(0).pHeight
									Case cTLEPanel.PanelHeights.PH_36, cTLEPanel.PanelHeights.PH_30
										' Short Standard panels (30 or 36) stack two heights here.
										' For example, 36 and 30 give 36 + 30 - 1 = "65".
										NewHeights = CStr(mComm.ConvertStrToInt(cPanel(0).pHeightSTR) + mComm.ConvertStrToInt(cPanel(1).pHeightSTR) - 1)
									Case Else
										NewHeights = CStr(mComm.ConvertStrToInt(cPanel(0).pHeightSTR) - 1)
								End Select
							Case cTLEPanel.PanelTypes.Segmented
								If cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_30 Then
									NewHeights = CStr(mComm.ConvertStrToInt(cPanel(0).pHeightSTR) - 1)
								ElseIf cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_51 Or cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_66 Then
									If cTile(i).TileHeight = TLEPAD.TileHeights.TH_45 Then
										NewHeights = CStr(PH)
									Else
										NewHeights = CStr(PH + 30)
									End If
								Else
									NewHeights = CStr(PH + 30)
								End If
							' TH_21 and TH_12 tiles step up 24, TH_36 and TH_45 tiles stay at PH,
							' and every other tile steps up 30.
							Case cTLEPanel.PanelTypes.SegmentedRail
								If cTile(i).TileHeight = TLEPAD.TileHeights.TH_21 Or cTile(i).TileHeight = TLEPAD.TileHeights.TH_12 Then
									NewHeights = CStr(PH + 24)
								ElseIf cTile(i).TileHeight = TLEPAD.TileHeights.TH_36 Or cTile(i).TileHeight = TLEPAD.TileHeights.TH_45 Then
									NewHeights = CStr(PH)
								Else
									NewHeights = CStr(PH + 30)
								End If
							Case Else
								' The no-panel case at level 3 sums cPanel(1) and cPanel(2),
								' skipping cPanel(0).
								NewHeights = CStr(mComm.ConvertStrToInt(cPanel(1).pHeightSTR) + mComm.ConvertStrToInt(cPanel(2).pHeightSTR) - 1)
						End Select
					' From level 4 up there is no Case Else for cPanel(0)'s type, so PT_None and
					' any unlisted type keep "0".
					Case 4
						Select Case cPanel(0).Type
							Case cTLEPanel.PanelTypes.Semi_Segmented
								NewHeights = CStr(mComm.ConvertStrToInt(cPanel(0).pHeightSTR) - 1)
							Case cTLEPanel.PanelTypes.Standard
								Select Case cPanel(0).pHeight
									Case cTLEPanel.PanelHeights.PH_36, cTLEPanel.PanelHeights.PH_30
										NewHeights = CStr(mComm.ConvertStrToInt(cPanel(0).pHeightSTR) + mComm.ConvertStrToInt(cPanel(1).pHeightSTR) + mComm.ConvertStrToInt(cPanel(2).pHeightSTR) - 1)
									Case Else
										NewHeights = CStr(mComm.ConvertStrToInt(cPanel(0).pHeightSTR) + mComm.ConvertStrToInt(cPanel(1).pHeightSTR) - 1)
								End Select
							Case cTLEPanel.PanelTypes.SegmentedRail
								Select Case cPanel(0).pHeight
									Case cTLEPanel.PanelHeights.PH_36
										NewHeights = CStr(mComm.ConvertStrToInt(cPanel(0).pHeightSTR) + mComm.ConvertStrToInt(cPanel(1).pHeightSTR) - 1)
									Case cTLEPanel.PanelHeights.PH_42, cTLEPanel.PanelHeights.PH_51
										NewHeights = CStr(mComm.ConvertStrToInt(cPanel(0).pHeightSTR) - 1)
									Case cTLEPanel.PanelHeights.PH_66
										' On a PH_66 SegmentedRail panel, TH_30 tiles get PH + 30,
										' TH_15 tiles get PH + 45, and all others get PH + 24.
										If cTile(i).TileHeight = TLEPAD.TileHeights.TH_30 Then
											NewHeights = CStr(PH + 30)
										ElseIf cTile(i).TileHeight = TLEPAD.TileHeights.TH_15 Then
											NewHeights = CStr(PH + 30 + 15)
										Else
											NewHeights = CStr(PH + 24)
										End If
								End Select
							Case cTLEPanel.PanelTypes.Segmented
								Select Case cPanel(0).pHeight
									Case cTLEPanel.PanelHeights.PH_36, cTLEPanel.PanelHeights.PH_30
										NewHeights = CStr(mComm.ConvertStrToInt(cPanel(0).pHeightSTR) + mComm.ConvertStrToInt(cPanel(1).pHeightSTR) - 1)
									Case cTLEPanel.PanelHeights.PH_42, cTLEPanel.PanelHeights.PH_51
										NewHeights = CStr(mComm.ConvertStrToInt(cPanel(0).pHeightSTR) - 1)
									Case cTLEPanel.PanelHeights.PH_66
										If cTile(i).TileHeight = TLEPAD.TileHeights.TH_30 Then
											NewHeights = CStr(PH + 30)
										Else
											NewHeights = CStr(PH + 45)
										End If
								End Select
						End Select
					' Level 5 handles only Segmented, SegmentedRail and Semi_Segmented panels, and
					' level 6 only SegmentedRail and Segmented.
					Case 5
						If cPanel(0).Type = cTLEPanel.PanelTypes.Segmented Then
							If cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_42 Then
								NewHeights = CStr(mComm.ConvertStrToInt(cPanel(0).pHeightSTR) + mComm.ConvertStrToInt(cPanel(1).pHeightSTR) - 1)
							Else
								NewHeights = CStr(PH + 60)
							End If
						ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.SegmentedRail Then
							' A SegmentedRail panel at a height other than 42, 51 or 66 keeps "0".
							If cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_51 Or cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_42 Then
								NewHeights = CStr(mComm.ConvertStrToInt(cPanel(0).pHeightSTR) + mComm.ConvertStrToInt(cPanel(1).pHeightSTR) - 1)
							ElseIf cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_66 Then
								NewHeights = CStr(mComm.ConvertStrToInt(cPanel(0).pHeightSTR) - 1)
							End If
						ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Semi_Segmented Then
							NewHeights = CStr(mComm.ConvertStrToInt(cPanel(0).pHeightSTR) + mComm.ConvertStrToInt(cPanel(1).pHeightSTR) - 1)
						End If
					Case 6
						If cPanel(0).Type = cTLEPanel.PanelTypes.SegmentedRail Then
							NewHeights = CStr(mComm.ConvertStrToInt(cPanel(0).pHeightSTR) + mComm.ConvertStrToInt(cPanel(1).pHeightSTR) - 1)
						ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Segmented Then
							NewHeights = CStr(PH + 75)
						End If
					Case Else
						NewHeights = "0"
				End Select
		End Select
	End Function
#End Region
	''' <summary>
	''' Fills X, Y and Z with the insertion point for attribute number iAttribute, as strings. The
	''' numbers follow FindAttribute's cases: 2 is quantity, 3, 16 and 17 are install text, and 11
	''' to 14 are the four TLE hardware attributes. Z is always "0".
	''' </summary>
	Private Sub TextPlacementLocation(ByVal iAttribute As Short, ByVal iWidth As Double, ByVal iDepth As Double, ByRef X As String, ByRef Y As String, ByRef Z As String)
		'Finds the location of the attribute placement
		Dim Depth As Integer
		' The text offset past the depth is 5 with a panel and 13 without one.
		Depth = 5
		If cPanel(0).Type = cTLEPanel.PanelTypes.PT_None Then
			Depth = 13
		End If
		
		Select Case iAttribute
			Case 2
				X = "0"
				Y = "-1"
				Z = "0"
			' Example: iWidth 48, iDepth 2 and a panel give X "25.5" and Y "7". Case 17 mirrors
			' this below the centre line as Y "-7".
			Case 3, 16
				X = CStr(iWidth / 2 + 1.5)
				Y = CStr(iDepth + Depth)
				Z = "0"
			Case 17
				X = CStr(iWidth / 2 + 1.5)
				' The minus sign is added as text ahead of the positive sum, not by negating the
				' number.
				Y = "-" & CStr(iDepth + Depth)
				Z = "0"
			' Cases 11 to 14 place the TLE attributes at the four corners, inset by half the
			' depth. With iWidth 48 and iDepth 2 the corners are (1,-1), (1,1), (49,1) and (49,-1)
			' for 11, 12, 13 and 14.
			Case 11
				X = CStr(iDepth / 2)
				Y = CStr(-iDepth / 2)
				Z = "0"
			Case 12
				X = CStr(iDepth / 2)
				Y = CStr(iDepth / 2)
				Z = "0"
			Case 13
				X = CStr(iDepth / 2 + iWidth)
				Y = CStr(iDepth / 2)
				Z = "0"
			Case 14
				X = CStr(iDepth / 2 + iWidth)
				Y = CStr(-iDepth / 2)
				Z = "0"
				
				
			Case Else
				X = "0"
				Y = "0"
				Z = "0"
		End Select
	End Sub
#Region "Find Attribute"
	''' <summary>
	''' Returns the tag, prompt, value and alignment code for one block attribute through the ByRef
	''' arguments, with iWid as the tile width. An iAttribute outside 1 to 17 matches no case, so
	''' all four outputs keep whatever the caller passed in.
	''' </summary>
	Public Sub FindAttribute(ByVal iAttribute As Short, ByRef sAttrTag As String, ByRef sAttrPrompt As String, ByRef sAttrVal As String, ByRef sAttrAj As String, ByVal iWid As Double)
		'Finds attributes, iAttribute=the number of the attribute that we want to find.  Finds and sends back  the variables
		
		Dim strPSON As String
		Dim TLEHW1 As String
		Dim TLEHW2 As String
		Dim TLEHW3 As String
		Dim TLEHW4 As String
		
		
		'Declare that they are empty
		strPSON = ""
		' These hardware tag names stay empty unless a panel exists, so attributes 11 to 14 get
		' empty tags and prompts when cPanel(0) is PT_None.
		TLEHW1 = ""
		TLEHW2 = ""
		TLEHW3 = ""
		TLEHW4 = ""
		
		'If there is a Panel built
		If cPanel(0).Type <> cTLEPanel.PanelTypes.PT_None Then
			TLEHW1 = "TLE1"
			TLEHW2 = "TLE2"
			TLEHW3 = "TLE3"
			TLEHW4 = "TLE4"
		End If
		
		Dim i, j As Integer
		
		Select Case iAttribute
			Case 1 'PSPN
				sAttrTag = "PARTNUMB"
				sAttrPrompt = "Part Number"
				' The part number comes from cPanel(0) when it is visible, otherwise from
				' cPanel(1), and is built for this width.
				If cPanel(0).Visible = True Then
					sAttrVal = FindPartNumber_Full(cPanel(0).PartNumber, CStr(iWid))
				Else
					sAttrVal = FindPartNumber_Full(cPanel(1).PartNumber, CStr(iWid))
				End If
				sAttrAj = "BC"
			Case 2 'PSQT
				sAttrTag = "PSQT"
				sAttrPrompt = "Quantity"
				sAttrVal = "1"
				sAttrAj = "BC"
			Case 3 'ITEXT
				sAttrTag = "ITEXT"
				sAttrPrompt = "Install Text"
				' Width followed by the trimmed panel type name. For example, iWid 48 gives "48"
				' and then the name.
				sAttrVal = iWid.ToString & Trim(strPanelTypeName)
				sAttrAj = "MC"
			Case 4 'PSMC
				sAttrTag = "PSMC"
				sAttrPrompt = "MFG"
				sAttrVal = CatalogCode
				sAttrAj = "BC"
			Case 5 'PSON
				
				Dim temp As String
				
				temp = ""
				With cPanel(0)
					' Joins every ONs entry row by row, each entry prefixed with a backslash. Rows
					' run 1 to GTable_Counter, and row i holds FrameON_Level(i) entries. For
					' example, entries "A" and "B" in row 1 give "\A\B".
					If .FrameON_Counter > 0 Then
						For i = 1 To .GTable_Counter
							For j = 1 To .FrameON_Level(i)
								If temp = "" Then
									temp = "\" & .sifData.ONs(i, j)
								Else
									temp = temp & "\" & .sifData.ONs(i, j)
								End If
							Next j
						Next i
						strPSON = temp
					Else
						' With no frame ONs, a fixed backslash-and-space prefix is put before the
						' panel type name.
						strPSON = "\ \ \" & strPanelTypeName
					End If
				End With
				
				sAttrTag = "PSON"
				sAttrPrompt = "PSON"
				sAttrVal = strPSON
				sAttrAj = "BC"
			Case 6 'PSEC
				sAttrTag = "PSEC"
				sAttrPrompt = "PSEC"
				sAttrVal = "BELTARA"
				sAttrAj = "BC"
			Case 7 'TYPE
				sAttrTag = "TYPE"
				sAttrPrompt = "TYPE Path"
				' iWid is joined straight into the path under Option Strict Off. For example,
				' width 48 gives the directory, a backslash, "48", the type name and ".typ".
				sAttrVal = strTheSIFFiles_Dir & "\" & iWid & strPanelTypeName & ".typ"
				sAttrAj = "BC"
			Case 8 'PST1
				sAttrTag = "PST1"
				sAttrPrompt = "Tag 1"
				sAttrVal = ""
				sAttrAj = "BC"
			Case 9 'PST2
				sAttrTag = "PST2"
				sAttrPrompt = "Tag 2"
				sAttrVal = ""
				sAttrAj = "BC"
			Case 10 'PST3
				sAttrTag = "PST3"
				sAttrPrompt = "Tag 3"
				sAttrVal = ""
				sAttrAj = "BC"
			Case 11 'TLE1
				' All four TLE attributes carry the same FindAtrValue string and differ only in
				' tag and prompt, which come from TLEHW1 to TLEHW4. Their empty alignment code
				' differs from the "BC" and "MC" used elsewhere.
				sAttrTag = TLEHW1
				sAttrPrompt = TLEHW1
				sAttrVal = FindAtrValue(CStr(iWid))
				sAttrAj = ""
			Case 12 'TLE2
				sAttrTag = TLEHW2
				sAttrPrompt = TLEHW2
				sAttrVal = FindAtrValue(CStr(iWid))
				sAttrAj = ""
			Case 13 'TLE3
				sAttrTag = TLEHW3
				sAttrPrompt = TLEHW3
				sAttrVal = FindAtrValue(CStr(iWid))
				sAttrAj = ""
			Case 14 'TLE4
				sAttrTag = TLEHW4
				sAttrPrompt = TLEHW4
				sAttrVal = FindAtrValue(CStr(iWid))
				sAttrAj = ""
			Case 15 'PANEL TYPE
				sAttrTag = "PANELTYPE"
				sAttrPrompt = "PANELTYPE"
				sAttrVal = "PANELTYPE"
				sAttrAj = "BC"
			Case 16 'ITEXT1
				sAttrTag = "ITEXT1"
				sAttrPrompt = "Install Text"
				sAttrVal = strPanelTypeName
				sAttrAj = "MC"
			Case 17 'ITEXT2
				sAttrTag = "ITEXT2"
				sAttrPrompt = "Install Text"
				
				' With no base panel, the text lists the trim heights from cPanel(1), and from
				' cPanel(2) when present, followed by "/" and the width.
				If cPanel(0).Type = cTLEPanel.PanelTypes.PT_None Then
					'No Panel but trim
					If cPanel(2).Type <> cTLEPanel.PanelTypes.PT_None Then
						sAttrVal = cPanel(1).pHeightSTR & "+" & cPanel(2).pHeightSTR & "/" & CStr(iWid)
					Else
						sAttrVal = cPanel(1).pHeightSTR & "/" & CStr(iWid)
					End If
				Else
					If cPanel(0).StackOnCount > 0 Then
						' A StackOnCount of exactly 2 lists three heights, and 3 lists four. Any
						' other positive count lists only cPanel(0) and cPanel(1).
						If cPanel(0).StackOnCount = 2 Then
							sAttrVal = cPanel(0).pHeightSTR & "+" & cPanel(1).pHeightSTR & "+" & cPanel(2).pHeightSTR & "/" & CStr(iWid)
						ElseIf cPanel(0).StackOnCount = 3 Then
							sAttrVal = cPanel(0).pHeightSTR & "+" & cPanel(1).pHeightSTR & "+" & cPanel(2).pHeightSTR & "+" & cPanel(3).pHeightSTR & "/" & CStr(iWid)
						Else
							sAttrVal = cPanel(0).pHeightSTR & "+" & cPanel(1).pHeightSTR & "/" & CStr(iWid)
						End If
					Else
						sAttrVal = cPanel(0).pHeightSTR & "/" & CStr(iWid)
					End If
				End If
				sAttrAj = "MC"
		End Select
	End Sub
	''' <summary>
	''' Builds the hardware code shared by the TLE attributes as nine dash-separated fields: width,
	''' total height, a fixed "N", top trim, base height, stack count, and three stacked heights. WW
	''' is the width text.
	''' </summary>
	Public Function FindAtrValue(ByVal WW As String) As String
		
		Dim tPanelCount As String
		Dim TopTrim As String
		Dim tTotalHeight As String
		Dim tHeight1 As String
		Dim tHeight As String
		Dim tHeight2 As String
		Dim tHeight3 As String
		
		tPanelCount = cPanel(0).StackOnCount.ToString
		TopTrim = cPanel(0).TopTrim.ToString
		tTotalHeight = cPanel(0).pHeightTotalSTR
		tHeight1 = cPanel(0).pHeightSTR
		' Stacked heights not reached by StackOnCount stay "0". A count of 0, or anything above 3,
		' fills none of them.
		tHeight2 = "0"
		tHeight3 = "0"
		tHeight = "0"
		
		' The count is compared as text, so only the exact strings "1", "2" and "3" select a
		' branch.
		If tPanelCount = "1" Then
			tHeight2 = ConvertPanelHeight_PH_STR(cPanel(1).pHeight, cPanel(1).Type)
		ElseIf tPanelCount = "2" Then 
			tHeight2 = ConvertPanelHeight_PH_STR(cPanel(1).pHeight, cPanel(1).Type)
			tHeight3 = ConvertPanelHeight_PH_STR(cPanel(2).pHeight, cPanel(2).Type)
		ElseIf tPanelCount = "3" Then 
			tHeight2 = ConvertPanelHeight_PH_STR(cPanel(1).pHeight, cPanel(1).Type)
			tHeight3 = ConvertPanelHeight_PH_STR(cPanel(2).pHeight, cPanel(2).Type)
			tHeight = ConvertPanelHeight_PH_STR(cPanel(3).pHeight, cPanel(3).Type)
		End If
		
		' Example: width "48", total "66", top trim "1", base "30", count "1" and second height
		' "36" give "48-66-N-1-30-1-36-0-0". tHeight holds the fourth panel's height and comes
		' last.
		FindAtrValue = WW & "-" & tTotalHeight & "-N-" & TopTrim & "-" & tHeight1 & "-" & tPanelCount & "-" & tHeight2 & "-" & tHeight3 & "-" & tHeight
	End Function
#End Region
End Class
