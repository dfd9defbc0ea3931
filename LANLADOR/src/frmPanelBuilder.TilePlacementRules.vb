Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
#End Region
	Dim a As Integer

	Private Function CheckTilePlacement(ByVal I As Integer) As Boolean
		'Status Text prompting user to place tile is in the "Button Clicked" procedures

		If cPanel(0).Type = cTOSPanel.PanelTypes.PT_None Then 'Place Panel is None
			' With no main panel, the rules read the panel at the tile's own StackOnLevel instead
			' of cPanel(0).
			Select Case cTile(I).TileHeight
				Case TOSPAD.TileHeights.TH_15 'Single Height Tile
					' The tile's TileHeight value must equal that stacked panel's pHeight value,
					' or the tile is rejected at once without a message.
					If cTile(I).TileHeight <> cPanel(cTile(I).StackOnLevel).pHeight Then 'panel is too low or costume height
						CheckTilePlacement = False
						Exit Function
					Else
						Select Case cTile(I).Type
							Case TOSPAD.TileTypes.Open, TOSPAD.TileTypes.Architectural_Glazed, TOSPAD.TileTypes.Glazed, TOSPAD.TileTypes.Grill, TOSPAD.TileTypes.Whiteboard
								If cPanel(cTile(I).StackOnLevel).Type = cTOSPanel.PanelTypes.AddOn_LayIn Then 'check if the panel is on a lay-in add on
									' Rejects a tile whose Top falls inside the add-on's band,
									' inclusive at both ends; e.g. Outsidepanel(2).Top = 40,
									' Height = 60 and panelTop = 100 reject Tops from 140 to 200.
									' A Top outside the band assigns nothing, so the result is
									' still False.
									If cTile(I).Top >= Outsidepanel(cTile(I).StackOnLevel).Top + panelTop And cTile(I).Top <= Outsidepanel(cTile(I).StackOnLevel).Height + Outsidepanel(cTile(I).StackOnLevel).Top + panelTop Then
										Status_Text_Icon("This Element cannot be applied to the  Lay-In Add-on Module.", My.Resources.Button_Red)
										CheckTilePlacement = False
										Exit Function
									End If
								Else 'Place it somewhere else
									' On any other stacked panel type, the decision is whatever
									' CheckTilePlacement_15 returns.
									CheckTilePlacement = CheckTilePlacement_15(I)
								End If
							Case Else
								CheckTilePlacement = CheckTilePlacement_15(I)
						End Select
					End If
				' With no main panel, the access-type 6 tiles listed below are always refused, and
				' the others pass only when their height matches the stacked panel and
				' StackOnLevel equals Level.
				Case TOSPAD.TileHeights.TH_6 'Access Door - not placeable (clicked and placed only if there is a panel to place it on for the OK placing function)
					Select Case cTile(I).Type
						Case TOSPAD.TileTypes.Access_Door, TOSPAD.TileTypes.Communications, TOSPAD.TileTypes.Power, TOSPAD.TileTypes.Split_Access_Door, TOSPAD.TileTypes.Architectural_Access_Door, TOSPAD.TileTypes.Communications_Square, TOSPAD.TileTypes.Power_Square, TOSPAD.TileTypes.Access_Cover
							CheckTilePlacement = False
							Exit Function
						Case Else
							If cTile(I).TileHeight = cPanel(cTile(I).StackOnLevel).pHeight And cTile(I).StackOnLevel = cTile(I).Level Then
								CheckTilePlacement = True
								Exit Function
							Else
								'Can't place it here - clicked and placed.
							End If
					End Select
				' Every other tile height is refused outright when there is no main panel.
				Case Else
					CheckTilePlacement = False
					Exit Function
			End Select
		ElseIf cPanel(0).Type = cTOSPanel.PanelTypes.Door_Panel Then
			' On a door panel only 15 and 6 tiles can pass; any other height assigns nothing and
			' returns False.
			If cTile(I).TileHeight = TOSPAD.TileHeights.TH_15 Or cTile(I).TileHeight = TOSPAD.TileHeights.TH_6 Then
				If cTile(I).Height = Insidepanel(1).Height Then
					' The tile must match the height of Insidepanel(1) and straddle the
					' Tile_Level1 line; with Tile_Level1 = 300, Top 280 and Bottom 310 pass, but
					' Top 300 fails.
					If cTile(I).Bottom >= Tile_Level1 And cTile(I).Top < Tile_Level1 Then
						CheckTilePlacement = True
					Else
						CheckTilePlacement = False
					End If
				Else
					CheckTilePlacement = False
				End If
			End If
		Else
			Select Case cTile(I).TileHeight
				Case TOSPAD.TileHeights.TH_26 '26 Tiles can only be applied on Level 1 or Kickplate
					' Allows 3 pixels of slack above the line; with Tile_Level1 = 400, a Top of
					' 397 passes and 396 fails.
					If cTile(I).Top >= Tile_Level1 - 3 Then
						CheckTilePlacement = True
					Else
						Status_Text_Icon("26 "" Element used only at the base of a T/O/S panel.", My.Resources.Button_Red)
						CheckTilePlacement = False
					End If
				Case TOSPAD.TileHeights.TH_32 '32 Tiles can only be applied on Level 2 or Kickplate
					If cTile(I).Top >= Tile_Level2 - 3 Then
						CheckTilePlacement = True
					Else
						Status_Text_Icon("32 "" Element used only at the base of a T/O/S panel.", My.Resources.Button_Red)
						CheckTilePlacement = False
					End If
				Case TOSPAD.TileHeights.TH_45 'if it's a power panel, has to be placed on level 3
					If cPanel(0).Type = cTOSPanel.PanelTypes.Power_Panel Then
						If cPanel(0).pHeight = cTOSPanel.PanelHeights.PH_81 Then
							' Like the band tests that follow, this needs the tile's Top no more
							' than 3 pixels above the Tile_Level3 line and its Bottom no more than
							' 3 pixels below Tile_Level2, so the checks treat higher-numbered
							' levels as smaller Y values.
							If cTile(I).Top >= (Tile_Level3 - 3) And cTile(I).Bottom <= Tile_Level2 + 3 Then
								CheckTilePlacement = True
							Else
								CheckTilePlacement = False
							End If
						Else
							CheckTilePlacement = False
						End If
					Else
						' On panels other than Power_Panel, only Special 45 tiles can pass,
						' measured from the Tile_Level6 or Tile_Level5 line down to Tile_Level2.
						If cTile(I).Type = TOSPAD.TileTypes.Special Then
							If cTile(I).Top >= (Tile_Level6 - 3) And cTile(I).Bottom <= Tile_Level2 + 3 Then
								CheckTilePlacement = True
							ElseIf cTile(I).Top >= (Tile_Level5 - 3) And cTile(I).Bottom <= Tile_Level2 + 3 Then
								CheckTilePlacement = True
							Else
								CheckTilePlacement = False
							End If
						Else
							Status_Text_Icon("This Element can only be applied to the top of the Power Panel.", My.Resources.Button_Red)
							CheckTilePlacement = False
						End If
					End If
				Case TOSPAD.TileHeights.TH_36 '36 Tiles can only be applied on Level 3 or Kickplate
					' A 36 tile needs both a Power_Panel and the PH_72 height; a Power_Panel of
					' another height fails without a message.
					If cPanel(0).Type = cTOSPanel.PanelTypes.Power_Panel Then
						If cPanel(0).pHeight = cTOSPanel.PanelHeights.PH_72 Then
							If cTile(I).Top >= (Tile_Level3 - 3) And cTile(I).Bottom <= Tile_Level2 + 3 Then
								CheckTilePlacement = True
							Else
								CheckTilePlacement = False
							End If
						Else
							CheckTilePlacement = False
						End If
					Else
						Status_Text_Icon("This Element can only be applied to the top of the Power Panel.", My.Resources.Button_Red)
						CheckTilePlacement = False
					End If
				Case TOSPAD.TileHeights.TH_30 'this one can be applied to Power Panel on Level 3, or Super Panel on Level 4
					' Allows 3 pixels of slack above the chosen level line; with Tile_Level4 = 200
					' the Top must be 197 or more.
					If cPanel(0).Type = cTOSPanel.PanelTypes.Modular_Power_Panel Or cPanel(0).Type = cTOSPanel.PanelTypes.Super_Panel Then
						If cTile(I).Type = TOSPAD.TileTypes.Special Then
							If cTile(I).Top >= (Tile_Level6 - 3) And cTile(I).Bottom <= Tile_Level2 + 3 Then
								CheckTilePlacement = True
							ElseIf cTile(I).Top >= (Tile_Level5 - 3) And cTile(I).Bottom <= Tile_Level2 + 3 Then
								CheckTilePlacement = True
							ElseIf cTile(I).Top >= (Tile_Level4 - 3) And cTile(I).Bottom <= Tile_Level2 + 3 Then
								CheckTilePlacement = True
							Else
								CheckTilePlacement = False
							End If
						Else
							Status_Text_Icon("This Element can only be applied to the top of  the Power Panel.", My.Resources.Button_Red)
							CheckTilePlacement = False
						End If
					ElseIf cPanel(0).Type = cTOSPanel.PanelTypes.Power_Panel Then
						' On a Power_Panel, a 30 tile needs the PH_66 height and the Level 3 to
						' Level 2 band; any other panel type fails without a message.
						If cPanel(0).pHeight = cTOSPanel.PanelHeights.PH_66 Then
							If cTile(I).Top >= (Tile_Level3 - 3) And cTile(I).Bottom <= Tile_Level2 + 3 Then
								CheckTilePlacement = True
							Else
								CheckTilePlacement = False
							End If
						Else
							CheckTilePlacement = False
						End If
					Else
						CheckTilePlacement = False
					End If
				Case TOSPAD.TileHeights.TH_24 'this Tile can be applied to Power Panel on Level 3
					' Both conditions are tested together, so a Power_Panel of the wrong height
					' gets the same red message as any other panel type.
					If cPanel(0).Type = cTOSPanel.PanelTypes.Power_Panel And cPanel(0).pHeight = cTOSPanel.PanelHeights.PH_60 Then
						If cTile(I).Top >= (Tile_Level3 - 3) And cTile(I).Bottom <= Tile_Level2 + 3 Then
							CheckTilePlacement = True
						Else
							CheckTilePlacement = False
						End If
					Else
						Status_Text_Icon("This Element can only be applied to the top of the Power Panel.", My.Resources.Button_Red)
						CheckTilePlacement = False
					End If
				Case TOSPAD.TileHeights.TH_15
					Select Case cTile(I).Type
						Case TOSPAD.TileTypes.Open, TOSPAD.TileTypes.Architectural_Glazed, TOSPAD.TileTypes.Glazed, TOSPAD.TileTypes.Grill, TOSPAD.TileTypes.Whiteboard
							' The lay-in band check runs only when cPanel(0) reports at least one
							' add-on; with a StackOnCount of zero the decision goes straight to
							' CheckTilePlacement_15.
							If cPanel(0).StackOnCount > 0 Then ' Check if there is an Add-On
								If cPanel(cTile(I).StackOnLevel).Type = cTOSPanel.PanelTypes.AddOn_LayIn Then 'check if the panel is on a lay-in add on
									If cTile(I).Top >= Outsidepanel(cTile(I).StackOnLevel).Top + panelTop And cTile(I).Top <= Outsidepanel(cTile(I).StackOnLevel).Height + Outsidepanel(cTile(I).StackOnLevel).Top + panelTop Then
										Status_Text_Icon("This Element cannot be applied to the  Lay-In Add-on Module.", My.Resources.Button_Red)
										CheckTilePlacement = False
										Exit Function
									End If
								Else 'Other Add Ons
									CheckTilePlacement = CheckTilePlacement_15(I)
								End If
							Else 'Place it somewhere else
								CheckTilePlacement = CheckTilePlacement_15(I)
							End If
						Case Else
							CheckTilePlacement = CheckTilePlacement_15(I)
					End Select
				Case TOSPAD.TileHeights.TH_6
					Select Case cTile(I).Type
						Case TOSPAD.TileTypes.Access_Door, TOSPAD.TileTypes.Communications, TOSPAD.TileTypes.Power, TOSPAD.TileTypes.Split_Access_Door, TOSPAD.TileTypes.Architectural_Access_Door, TOSPAD.TileTypes.Communications_Square, TOSPAD.TileTypes.Power_Square, TOSPAD.TileTypes.Access_Cover
							' Access-type tiles must sit between the Tile_Level2 and Tile_Level1
							' lines, with 3 pixels of slack only at the bottom edge.
							If cTile(I).Top >= Tile_Level2 And cTile(I).Bottom <= Tile_Level1 + 3 Then
								CheckTilePlacement = True
							Else
								Status_Text_Icon("Access Element used only at the Level 2 of a T/O/S panel.", My.Resources.Button_Red)
								CheckTilePlacement = False
							End If
						Case Else
							' For other 6 tiles, the panel height is tested before the panel type,
							' so a Power_Panel of height PH_42 or PH_36 follows the height rules
							' below. Each ElseIf tries the next level up and requires the tile to
							' match the matching Insidepanel height.
							If cPanel(0).pHeight = cTOSPanel.PanelHeights.PH_42 Then
								' This first PH_42 slot is the only one that does not compare the
								' tile's height with an Insidepanel entry.
								If cTile(I).Top >= Tile_Level3 And cTile(I).Bottom <= Tile_Level2 + 3 Then 'Check if there's an access door on Level 2
									CheckTilePlacement = True
								ElseIf cTile(I).Top >= Tile_Level4 And cTile(I).Bottom <= Tile_Level3 + 3 And cTile(I).Height = Insidepanel(1).Height Then 'Check if it's on the Level 3
									CheckTilePlacement = True
								ElseIf cTile(I).Top >= Tile_Level5 And cTile(I).Bottom <= Tile_Level4 + 3 And cTile(I).Height = Insidepanel(2).Height Then 'Check if it's on the Level 4
									CheckTilePlacement = True
								ElseIf cTile(I).Top >= Tile_Level6 And cTile(I).Bottom <= Tile_Level5 + 3 And cTile(I).Height = Insidepanel(3).Height Then 'Check if it's on the level 5
									CheckTilePlacement = True
								Else 'Can't place it here - clicked and placed.
									Status_Text_Icon("The 6 ""high element cannot be used as access element or access door.", My.Resources.Button_Red)
									CheckTilePlacement = False
								End If
							ElseIf cPanel(0).pHeight = cTOSPanel.PanelHeights.PH_36 Then
								If cTile(I).Top >= Tile_Level3 And cTile(I).Bottom <= Tile_Level2 + 3 And cTile(I).Height = Insidepanel(1).Height Then 'Check when access door is on Level 2
									CheckTilePlacement = True
								ElseIf cTile(I).Top >= Tile_Level4 And cTile(I).Bottom <= Tile_Level3 + 3 And cTile(I).Height = Insidepanel(2).Height Then 'Can we place it on the next level up?
									CheckTilePlacement = True
								ElseIf cTile(I).Top >= Tile_Level5 And cTile(I).Bottom <= Tile_Level4 + 3 And cTile(I).Height = Insidepanel(3).Height Then
									CheckTilePlacement = True
								ElseIf cTile(I).Top >= Tile_Level6 And cTile(I).Bottom <= Tile_Level5 + 3 And cTile(I).Height = Insidepanel(4).Height Then 'Can we place it on the next level up??
									CheckTilePlacement = True
								Else
									CheckTilePlacement = False
								End If
							ElseIf cPanel(0).Type = cTOSPanel.PanelTypes.Power_Panel Then
								If cTile(I).Top >= Tile_Level4 And cTile(I).Bottom <= Tile_Level3 + 3 And cTile(I).Height = Insidepanel(1).Height Then 'Can we place it here
									CheckTilePlacement = True
								ElseIf cTile(I).Top >= Tile_Level5 And cTile(I).Bottom <= Tile_Level4 + 3 And cTile(I).Height = Insidepanel(2).Height Then
									CheckTilePlacement = True
								ElseIf cTile(I).Top >= Tile_Level6 And cTile(I).Bottom <= Tile_Level5 + 3 And cTile(I).Height = Insidepanel(3).Height Then
									CheckTilePlacement = True
								Else
									CheckTilePlacement = False
								End If
							ElseIf cPanel(0).Type = cTOSPanel.PanelTypes.Modular_Power_Panel Or cPanel(0).Type = cTOSPanel.PanelTypes.Super_Panel Then
								' The lowest allowed slot rises with the panel height: PH_51
								' starts at the Level 4 to Level 3 band, PH_66 at Level 5 to 4,
								' and PH_81 allows only Level 6 to 5. Any other height assigns
								' nothing and returns False.
								If cPanel(0).pHeight = cTOSPanel.PanelHeights.PH_51 Then
									If cTile(I).Top >= Tile_Level4 And cTile(I).Bottom <= Tile_Level3 + 3 And cTile(I).Height = Insidepanel(1).Height Then
										CheckTilePlacement = True
									ElseIf cTile(I).Top >= Tile_Level5 And cTile(I).Bottom <= Tile_Level4 + 3 And cTile(I).Height = Insidepanel(2).Height Then
										CheckTilePlacement = True
									ElseIf cTile(I).Top >= Tile_Level6 And cTile(I).Bottom <= Tile_Level5 + 3 And cTile(I).Height = Insidepanel(3).Height Then
										CheckTilePlacement = True
									Else
										CheckTilePlacement = False
									End If
								ElseIf cPanel(0).pHeight = cTOSPanel.PanelHeights.PH_66 Then
									If cTile(I).Top >= Tile_Level5 And cTile(I).Bottom <= Tile_Level4 + 3 And cTile(I).Height = Insidepanel(1).Height Then
										CheckTilePlacement = True
									ElseIf cTile(I).Top >= Tile_Level6 And cTile(I).Bottom <= Tile_Level5 + 3 And cTile(I).Height = Insidepanel(2).Height Then
										CheckTilePlacement = True
									Else
										CheckTilePlacement = False
									End If
								ElseIf cPanel(0).pHeight = cTOSPanel.PanelHeights.PH_81 Then
									If cTile(I).Top >= Tile_Level6 And cTile(I).Bottom <= Tile_Level5 + 3 And cTile(I).Height = Insidepanel(1).Height Then
										CheckTilePlacement = True
									Else
										CheckTilePlacement = False
									End If
								End If
							End If
					End Select
			End Select
		End If

		' Only a True result calls Status_Text_Icon, with an empty message and the green icon; a
		' False result makes no call here.
		If CheckTilePlacement = True Then
			Status_Text_Icon("", My.Resources.Button_Green)
		End If

	End Function

	''' <summary>
	''' Resets tile Index to the Panel2sides location with Level 0 and blanks StatusBar items 1 and
	''' 2, so the strip must hold at least three items or the indexer throws.
	''' </summary>
	Private Sub PlaceResultFalse(ByVal Index As Integer)

		cTile(Index).PanelLocation = TOSPAD.PanelLocations.Panel2sides
		cTile(Index).Level = 0
		StatusBar.Items.Item(1).Text = ""
		StatusBar.Items.Item(2).Text = ""

	End Sub

	''' <summary>
	''' While Dragging, first classifies the tile by its position before this move: it is either
	''' over a drop zone that CheckIf_OK_ToPlaceTile accepts, or it goes to CanNotPlace. Only then
	''' is the tile moved to follow the cursor, held inside pnlGroup on the left, top and right and
	''' above StatusBar at the bottom.
	''' </summary>
	Private Sub TileMouseMove(ByVal Index As Integer)

		If Dragging Then
			' An Index of 100 is ignored even while dragging.
			If Index = 100 Then Exit Sub
			Dim TLeft, TTop, CByTos, CBxTos, CByINs, CBxINs As Integer, NewLocation As Point = New Point
			NewLocation = Me.PointToClient(Control.MousePosition)
			NewLocation.Offset(mouseX + 2, mouseY + 2)
			' Right and bottom edges of the tile at its current, not yet moved, position.
			CBxTos = cTile(Index).Left + cTile(Index).Width
			CByTos = cTile(Index).Top + cTile(Index).Height
			' With no main panel, the right and bottom limits come from Outsidepanel(1) and
			' Insidepanel(1), otherwise from index 0. CByINs reuses TTop, so inside and outside
			' zones share the same bottom limit.
			If cPanel(0).Type = cTOSPanel.PanelTypes.PT_None Then
				TLeft = Outsidepanel(1).Left + Outsidepanel(1).Width + panelLeft
				TTop = Outsidepanel(1).Top + Outsidepanel(1).Height + panelTop
				CBxINs = Insidepanel(1).Left + Insidepanel(1).Width + panelLeft
			Else
				TLeft = Outsidepanel(0).Left + Outsidepanel(0).Width + panelLeft
				TTop = Outsidepanel(0).Top + Outsidepanel(0).Height + panelTop
				CBxINs = Insidepanel(0).Left + Insidepanel(0).Width + panelLeft
			End If
			CByINs = TTop

			' Zones are tried as outside 0 to 4, then inside 0 to 4, and the first match wins.
			' Every outside zone shares the TLeft and TTop limits, so zones differ only by their
			' left and top thresholds and their visibility. E.g. Outsidepanel(0).Left = 10 and
			' panelLeft = 50 need a tile Left above 57, while the Top test has no slack.
			If CBxTos < TLeft + 3 And CByTos < TTop + 3 And cTile(Index).Left > Outsidepanel(0).Left - 3 + panelLeft And cTile(Index).Top > Outsidepanel(0).Top + panelTop And Outsidepanel(0).Visible Then
				If CheckIf_OK_ToPlaceTile(Index, TOSPAD.PanelLocations.PanelOutside) Then
					cTile(Index).Placeable = TOSPAD.PlacementConstants.Place_OK
				Else
					CanNotPlace(Index)
				End If
			ElseIf CBxTos < TLeft + 3 And CByTos < TTop + 3 And cTile(Index).Left > Outsidepanel(1).Left - 3 + panelLeft And cTile(Index).Top > Outsidepanel(1).Top + panelTop And Outsidepanel(1).Visible Then
				If CheckIf_OK_ToPlaceTile(Index, TOSPAD.PanelLocations.PanelOutside) Then
					cTile(Index).Placeable = TOSPAD.PlacementConstants.Place_OK
				Else
					CanNotPlace(Index)
				End If
			ElseIf CBxTos < TLeft + 3 And CByTos < TTop + 3 And cTile(Index).Left > Outsidepanel(2).Left - 3 + panelLeft And cTile(Index).Top > Outsidepanel(2).Top + panelTop And Outsidepanel(2).Visible Then
				If CheckIf_OK_ToPlaceTile(Index, TOSPAD.PanelLocations.PanelOutside) Then
					cTile(Index).Placeable = TOSPAD.PlacementConstants.Place_OK
				Else
					CanNotPlace(Index)
				End If
			ElseIf CBxTos < TLeft + 3 And CByTos < TTop + 3 And cTile(Index).Left > Outsidepanel(3).Left - 3 + panelLeft And cTile(Index).Top > Outsidepanel(3).Top + panelTop And Outsidepanel(3).Visible Then
				If CheckIf_OK_ToPlaceTile(Index, TOSPAD.PanelLocations.PanelOutside) Then
					cTile(Index).Placeable = TOSPAD.PlacementConstants.Place_OK
				Else
					CanNotPlace(Index)
				End If
			ElseIf CBxTos < TLeft + 3 And CByTos < TTop + 3 And cTile(Index).Left > Outsidepanel(4).Left - 3 + panelLeft And cTile(Index).Top > Outsidepanel(4).Top + panelTop And Outsidepanel(4).Visible Then
				If CheckIf_OK_ToPlaceTile(Index, TOSPAD.PanelLocations.PanelOutside) Then
					cTile(Index).Placeable = TOSPAD.PlacementConstants.Place_OK
				Else
					CanNotPlace(Index)
				End If
			ElseIf CBxTos < CBxINs + 3 And CByTos < CByINs + 3 And cTile(Index).Left > Insidepanel(0).Left - 3 + panelLeft And cTile(Index).Top > Insidepanel(0).Top + panelTop And Insidepanel(0).Visible Then
				If CheckIf_OK_ToPlaceTile(Index, TOSPAD.PanelLocations.PanelInside) Then
					cTile(Index).Placeable = TOSPAD.PlacementConstants.Place_OK
				Else
					CanNotPlace(Index)
				End If
			ElseIf CBxTos < CBxINs + 3 And CByTos < CByINs + 3 And cTile(Index).Left > Insidepanel(1).Left - 3 + panelLeft And cTile(Index).Top > Insidepanel(1).Top + panelTop And Insidepanel(1).Visible Then
				If CheckIf_OK_ToPlaceTile(Index, TOSPAD.PanelLocations.PanelInside) Then
					cTile(Index).Placeable = TOSPAD.PlacementConstants.Place_OK
				Else
					CanNotPlace(Index)
				End If
			ElseIf CBxTos < CBxINs + 3 And CByTos < CByINs + 3 And cTile(Index).Left > Insidepanel(2).Left - 3 + panelLeft And cTile(Index).Top > Insidepanel(2).Top + panelTop And Insidepanel(2).Visible Then
				If CheckIf_OK_ToPlaceTile(Index, TOSPAD.PanelLocations.PanelInside) Then
					cTile(Index).Placeable = TOSPAD.PlacementConstants.Place_OK
				Else
					CanNotPlace(Index)
				End If
			ElseIf CBxTos < CBxINs + 3 And CByTos < CByINs + 3 And cTile(Index).Left > Insidepanel(3).Left - 3 + panelLeft And cTile(Index).Top > Insidepanel(3).Top + panelTop And Insidepanel(3).Visible Then
				If CheckIf_OK_ToPlaceTile(Index, TOSPAD.PanelLocations.PanelInside) Then
					cTile(Index).Placeable = TOSPAD.PlacementConstants.Place_OK
				Else
					CanNotPlace(Index)
				End If
			ElseIf CBxTos < CBxINs + 3 And CByTos < CByINs + 3 And cTile(Index).Left > Insidepanel(4).Left - 3 + panelLeft And cTile(Index).Top > Insidepanel(4).Top + panelTop And Insidepanel(4).Visible Then
				If CheckIf_OK_ToPlaceTile(Index, TOSPAD.PanelLocations.PanelInside) Then
					cTile(Index).Placeable = TOSPAD.PlacementConstants.Place_OK
				Else
					CanNotPlace(Index)
				End If
			Else
				' A tile over no visible zone, or outside the shared right and bottom limits, is
				' handed to CanNotPlace.
				CanNotPlace(Index)
			End If
			' Each clamp tests both the proposed NewLocation and the tile's current position, so a
			' tile that is already out of bounds is pulled back even when the cursor is inside.
			' The limits are pnlGroup.Left, pnlGroup.Top, pnlGroup.Left + Width - tile width, and
			' StatusBar.Top - tile height.
			If NewLocation.X < pnlGroup.Left Or cTile(Index).Left < pnlGroup.Left Then
				If NewLocation.Y < pnlGroup.Top Or cTile(Index).Top < pnlGroup.Top Then
					' Top-left corner: both the left and the top limits are exceeded.
					cTile(Index).TileMove(pnlGroup.Left, pnlGroup.Top)
				ElseIf NewLocation.Y > StatusBar.Top - cTile(Index).Height Or cTile(Index).Top > StatusBar.Top - cTile(Index).Height Then
					cTile(Index).TileMove(pnlGroup.Left, StatusBar.Top - cTile(Index).Height)
				Else
					cTile(Index).TileMove(pnlGroup.Left, NewLocation.Y)
				End If
			ElseIf NewLocation.Y < pnlGroup.Top Or cTile(Index).Top < pnlGroup.Top Then
				If NewLocation.X < pnlGroup.Left Or cTile(Index).Left < pnlGroup.Left Then
					cTile(Index).TileMove(pnlGroup.Left, pnlGroup.Top)
				ElseIf NewLocation.X > pnlGroup.Width + pnlGroup.Left - cTile(Index).Width Or cTile(Index).Left > pnlGroup.Width + pnlGroup.Left - cTile(Index).Width Then
					' With pnlGroup at Left 20 and Width 500 and a 60-wide tile, the largest X
					' allowed is 460, so a proposed X of 480 becomes 460.
					cTile(Index).TileMove(pnlGroup.Width + pnlGroup.Left - cTile(Index).Width, pnlGroup.Top)
				Else
					cTile(Index).TileMove(NewLocation.X, pnlGroup.Top)
				End If
			Else
				' With neither the left nor the top limit hit, the bottom limit is checked next
				' and then the right one, so a bottom-right overshoot lands in the corner.
				If NewLocation.Y > StatusBar.Top - cTile(Index).Height Or cTile(Index).Top > StatusBar.Top - cTile(Index).Height Then
					If NewLocation.X > pnlGroup.Width + pnlGroup.Left - cTile(Index).Width Or cTile(Index).Left > pnlGroup.Width + pnlGroup.Left - cTile(Index).Width Then
						cTile(Index).TileMove(pnlGroup.Width + pnlGroup.Left - cTile(Index).Width, StatusBar.Top - cTile(Index).Height)
					Else
						cTile(Index).TileMove(NewLocation.X, StatusBar.Top - cTile(Index).Height)
					End If
				Else
					If NewLocation.X > pnlGroup.Width + pnlGroup.Left - cTile(Index).Width Or cTile(Index).Left > pnlGroup.Width + pnlGroup.Left - cTile(Index).Width Then
						cTile(Index).TileMove(pnlGroup.Width + pnlGroup.Left - cTile(Index).Width, NewLocation.Y)
					Else
						' Only a position within every limit is assigned straight to Location
						' instead of going through TileMove.
						cTile(Index).Location = NewLocation
					End If
				End If
			End If

		End If

	End Sub

End Class
