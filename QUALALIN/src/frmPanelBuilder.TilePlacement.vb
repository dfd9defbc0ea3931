Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region " Variables "
#End Region

#Region " Tile Placement Procedures "

    'Internal Buttons

    'Fascias

    'Trimless Fascias

    'Glazed Fascias

#Region " Checks - if the tile is placable in the propsoed location "

    ''' <summary>
    ''' Returns True when a tile of cTile(I)'s height may sit at tileTop on the current panel type,
    ''' and otherwise shows a red status message and returns False. Each level is matched within 3
    ''' pixels either way: if Tile_Level4 were 200, any tileTop from 197 to 203 would count as level
    ''' 4 and 204 would not. Panel types other than Convertible, Elevated and Flush always give
    ''' False. A tile height with no Case returns the Boolean default False and shows no message.
    ''' </summary>
    Private Function CheckTilePlacement(ByVal tileTop As Integer, ByVal I As Integer) As Boolean
        Dim add As Integer
        add = panelTop + OutsidePanel_raceway.Bottom

        ' The panel type is read from cPanel(0) only, so the first panel decides the rules for
        ' every tile.
        If cPanel(0).Type = cBELROLIOPanel.PanelTypes.Convertible_Panel_Wall Or _
        cPanel(0).Type = cBELROLIOPanel.PanelTypes.Elevated_Panel_Wall Or _
        cPanel(0).Type = cBELROLIOPanel.PanelTypes.Flush_Panel_Wall Then

            '******* Height 6 Inch ********
            Select Case cTile(I).TileHeight

                Case TDIPAD.TileHeights.TH_6

                    Select Case cTile(I).Type


                        ' Base-feed fascias are checked by CheckBaseFeedFascia with the tile's
                        ' current Top, before any of the height-level rules below are applied.
                        Case TDIPAD.TileTypes.MetalBaseFeedL, _
                        TDIPAD.TileTypes.FabricBaseFeedL
                            Return CheckBaseFeedFascia(cTile(I).Top, I)

                        Case Else

                            ' On Flush and Convertible walls a 6-inch fascia may sit at level 1 or
                            ' level 4. On Elevated walls it may sit only at level 4.
                            If cPanel(0).Type = cBELROLIOPanel.PanelTypes.Flush_Panel_Wall Or _
                            cPanel(0).Type = cBELROLIOPanel.PanelTypes.Convertible_Panel_Wall Then

                                If tileTop >= Tile_Level1 - 3 And tileTop <= Tile_Level1 + 3 Then
                                    Return True
                                ElseIf tileTop >= Tile_Level4 - 3 And tileTop <= Tile_Level4 + 3 Then
                                    Return True
                                Else
                                    Status_Text_Icon("The 6-inch Fascia can be placed at level 4 and the base level of the Convertible and Flush Panel Walls.", My.Resources.Button_Red)
                                    Return False
                                End If

                            ElseIf cPanel(0).Type = cBELROLIOPanel.PanelTypes.Elevated_Panel_Wall Then

                                If tileTop >= Tile_Level4 - 3 And tileTop <= Tile_Level4 + 3 Then                    ' allow it to be placed at level 4.
                                    Return True
                                Else
                                    Status_Text_Icon("The 6-inch Fascia can only be placed at level 4 of the Elevated Panel Wall.", My.Resources.Button_Red)
                                    Return False
                                End If

                            End If

                    End Select


                ' The 7, 9 and 13-inch heights each have a single level and do not depend on the
                ' panel type.
                Case TDIPAD.TileHeights.TH_7

                    If tileTop >= Tile_Level3 - 3 And tileTop <= Tile_Level3 + 3 Then                    ' allow it to be placed at level 3 .
                        Return True
                    Else
                        Status_Text_Icon("The 7-inch Fascia can only be placed at level 3.", My.Resources.Button_Red)
                        Return False
                    End If

                Case TDIPAD.TileHeights.TH_9
                    If tileTop >= Tile_Level5 - 3 And tileTop <= Tile_Level5 + 3 Then                     ' allow it to be placed at level 5.
                        Return True
                    Else
                        Status_Text_Icon("The 9-inch Fascia can only be placed at level 5.", My.Resources.Button_Red)
                        Return False

                    End If

                Case TDIPAD.TileHeights.TH_13
                    If tileTop >= Tile_Level4 - 3 And tileTop <= Tile_Level4 + 3 Then                     ' allow it to be placed at level 4
                        Return True
                    Else
                        Status_Text_Icon("The 13-inch Fascia can only be placed at level 4.", My.Resources.Button_Red)
                        Return False
                    End If

                ' The 15-inch fascia takes either level 5 or level 6, tried in that order.
                Case TDIPAD.TileHeights.TH_15

                    If tileTop >= Tile_Level5 - 3 And tileTop <= Tile_Level5 + 3 Then                    ' allow it to be placed at level 5
                        Return True
                    ElseIf tileTop >= Tile_Level6 - 3 And tileTop <= Tile_Level6 + 3 Then
                        Return True
                    Else
                        Status_Text_Icon("The 15-inch Fascia can only be placed at level 5 or 6.", My.Resources.Button_Red)
                        Return False
                    End If


                ' The 22-inch fascia takes either level 2 or level 5.
                Case TDIPAD.TileHeights.TH_22

                    If tileTop >= Tile_Level2 - 3 And tileTop <= Tile_Level2 + 3 Then                    ' allow it to be placed at level 2.
                        Return True
                    ElseIf tileTop >= Tile_Level5 - 3 And tileTop <= Tile_Level5 + 3 Then
                        Return True
                    Else
                        Status_Text_Icon("The 22-inch Fascia can only be placed at level 2 or 5.", My.Resources.Button_Red)
                        Return False
                    End If

                ' A 28-inch fascia needs a Flush or Convertible wall and level 2. The same message
                ' is shown whether the panel type is wrong or the level is wrong.
                Case TDIPAD.TileHeights.TH_28

                    If cPanel(0).Type = cBELROLIOPanel.PanelTypes.Flush_Panel_Wall Or _
                    cPanel(0).Type = cBELROLIOPanel.PanelTypes.Convertible_Panel_Wall Then

                        If tileTop >= Tile_Level2 - 3 And tileTop <= Tile_Level2 + 3 Then                    ' allow it to be placed at level 2.
                            Return True
                        Else
                            Status_Text_Icon("The 28-inch Fascia can only be placed on the base of the Flush and Convertible Panel Walls.", My.Resources.Button_Red)
                            Return False
                        End If

                    Else '28 inches only available on Flush or Convertible Panel 

                        Status_Text_Icon("The 28-inch Fascia can only be placed on the base of the Flush and Convertible Panel Walls.", My.Resources.Button_Red)
                        Return False
                    End If

                ' The 24, 30 and 37-inch fascias share one rule: level 6 on any of the three
                ' accepted panel types.
                Case TDIPAD.TileHeights.TH_24, _
                TDIPAD.TileHeights.TH_30, _
                TDIPAD.TileHeights.TH_37
                    If tileTop >= Tile_Level6 - 3 And tileTop <= Tile_Level6 + 3 Then                    ' allow it to be placed at level 6.
                        Return True
                    Else
                        Status_Text_Icon("Thes Fascia can only be placed at level 6.", My.Resources.Button_Red)
                        Return False
                    End If

                ' The 35-inch fascia needs three things at once: an Elevated or Convertible wall,
                ' a panel height of PH_42, and level 4.
                Case TDIPAD.TileHeights.TH_35

                    If (cPanel(0).Type = cBELROLIOPanel.PanelTypes.Elevated_Panel_Wall Or _
                    cPanel(0).Type = cBELROLIOPanel.PanelTypes.Convertible_Panel_Wall) And _
                    cPanel(0).pHeight = cBELROLIOPanel.PanelHeights.PH_42 Then

                        If tileTop >= Tile_Level4 - 3 And tileTop <= Tile_Level4 + 3 Then                    ' allow it to be placed at level 4
                            Return True
                        Else
                            Status_Text_Icon("The 35-inch Fascia can only be placed on a 42-inch high Panel Wall.", My.Resources.Button_Red)
                            Return False
                        End If

                    Else '35 inches only available on Elevated or Convertible Panel at 42 inch Height
                        Status_Text_Icon("The 35-inch Fascia can only be placed on a 42-inch high Elevated or Convertible Panel Wall.", My.Resources.Button_Red)
                        Return False
                    End If

                ' The 41-inch fascia follows the 35-inch rule but with Flush or Convertible walls:
                ' the panel height must be PH_42 and the tile must be at level 4.
                Case TDIPAD.TileHeights.TH_41

                    If (cPanel(0).Type = cBELROLIOPanel.PanelTypes.Flush_Panel_Wall Or _
                    cPanel(0).Type = cBELROLIOPanel.PanelTypes.Convertible_Panel_Wall) And _
                    cPanel(0).pHeight = cBELROLIOPanel.PanelHeights.PH_42 Then

                        If tileTop >= Tile_Level4 - 3 And tileTop <= Tile_Level4 + 3 Then           ' allow it to be placed at level 4
                            Return True
                        Else
                            Status_Text_Icon("The 41-inch Fascia can only be placed on a 42-inch high Flush or Convertible Panel Wall.", My.Resources.Button_Red)
                            Return False
                        End If

                    Else ' 41 inches only available on Flush or Convertible Panel at 42 inch Height
                        Status_Text_Icon("The 41-inch Fascia can only be placed on a 42-inch high Flush or Convertible Panel Wall.", My.Resources.Button_Red)
                        Return False
                    End If

            End Select

        Else : Return False
        End If

    End Function

    ''' <summary>
    ''' Moves the tile back to the two-sided location at level 0 and blanks the two status bar text
    ''' items used for placement hints.
    ''' </summary>
    Private Sub PlaceResultFalse(ByVal Index As Integer)

        cTile(Index).PanelLocation = TDIPAD.PanelLocations.Panel2sides
        cTile(Index).Level = 0
        StatusBar.Items.Item(1).Text = ""
        StatusBar.Items.Item(2).Text = ""

    End Sub

#End Region

#Region " TileMouseMove "

    ''' <summary>
    ''' Runs on every mouse move while Dragging is set. It first marks the tile placeable or not for
    ''' the face it is over, then moves it under the cursor, keeping it inside pnlGroup and above
    ''' the StatusBar. Placement is judged on where the tile sits before this call moves it. Index
    ''' 100 stands for "no tile", so nothing happens for it.
    ''' </summary>
    Private Sub TileMouseMove(ByVal Index As Integer)

        If Dragging Then
            If Index = 100 Then Exit Sub

            Dim buttonBottom, buttonRight, InsidepanelRight As Integer
            Dim OutsidepanelBottom, OutsidePanelRight, insidepanelbottom As Integer
            Dim CursorPosition As New Point

            ' Worked example: a tile grabbed 10 pixels from its left edge and 5 from its top
            ' leaves mouseX = -10 and mouseY = -5. With the cursor at client point (200,150), the
            ' tile goes to (192,147), which keeps the grab point in place plus a 2-pixel nudge.
            CursorPosition = PointToClient(Control.MousePosition)
            CursorPosition.Offset(mouseX + 2, mouseY + 2)

            'Convert coordinates to more readible form
            buttonRight = (cTile(Index).Left + cTile(Index).Width)
            buttonBottom = (cTile(Index).Top + cTile(Index).Height)
            OutsidePanelRight = Outsidepanel(0).Left + Outsidepanel(0).Width + panelLeft
            ' The 6-pixel allowance lets a tile whose bottom is slightly below the raceway still
            ' count as on the panel.
            OutsidepanelBottom = OutsidePanel_raceway.Top + OutsidePanel_raceway.Height + panelTop + 6

            InsidepanelRight = Insidepanel(0).Left + Insidepanel(0).Width + panelLeft

            ' Both faces share the raceway-based bottom limit, so the two faces cover the same
            ' vertical band.
            insidepanelbottom = OutsidepanelBottom
            ' The tile must lie wholly inside the outside face, within 3 pixels of slack on the
            ' left and right, and that face must be visible. This test comes first, so if the two
            ' faces overlap, the outside face wins.
            If buttonRight < (OutsidePanelRight + 3) And buttonBottom <= OutsidepanelBottom + 3 And cTile(Index).Left > Outsidepanel(0).Left - 3 + panelLeft And _
            cTile(Index).Top > Outsidepanel(0).Top + panelTop And Outsidepanel(0).Visible = True Then

                ' CheckIf_OK_ToPlaceTile decides whether this face and position are allowed. Any
                ' refusal, including a drop outside both faces, goes through CanNotPlace, and
                ' TileMouseUp later treats that tile as one to delete.
                If CheckIf_OK_ToPlaceTile(Index, TDIPAD.PanelLocations.PanelOutside) Then
                    cTile(Index).Placeable = DragButton.PlacementConstants.Place_OK
                Else : CanNotPlace(Index)
                End If

            ElseIf buttonRight < (InsidepanelRight + 3) And buttonBottom <= insidepanelbottom + 3 And cTile(Index).Left > Insidepanel(0).Left - 3 + panelLeft And _
            cTile(Index).Top > Insidepanel(0).Top + panelTop And Insidepanel(0).Visible = True Then

                If CheckIf_OK_ToPlaceTile(Index, TDIPAD.PanelLocations.PanelInside) Then
                    cTile(Index).Placeable = DragButton.PlacementConstants.Place_OK
                Else : CanNotPlace(Index)
                End If

            Else : CanNotPlace(Index)
            End If


            'Handle Top Left Corner of form
            If CursorPosition.X < pnlGroup.Left Or cTile(Index).Left < pnlGroup.Left Then
                If CursorPosition.Y < pnlGroup.Top Or cTile(Index).Top < pnlGroup.Top Then
                    cTile(Index).TileMove(pnlGroup.Left, pnlGroup.Top)
                    Exit Sub
                End If

                'Handle Bottom Left Corner of Form
                If CursorPosition.Y > StatusBar.Top - cTile(Index).Height Or cTile(Index).Top > StatusBar.Top - cTile(Index).Height Then
                    cTile(Index).TileMove(pnlGroup.Left, StatusBar.Top - cTile(Index).Height)
                    Exit Sub
                End If

                cTile(Index).TileMove(pnlGroup.Left, CursorPosition.Y)
                Exit Sub
            End If


            'Handle Top Right Corner of Form
            If CursorPosition.Y < pnlGroup.Top Or cTile(Index).Top < pnlGroup.Top Then
                If CursorPosition.X < pnlGroup.Left Or cTile(Index).Left < pnlGroup.Left Then
                    cTile(Index).TileMove(pnlGroup.Left, pnlGroup.Top)
                    Exit Sub
                End If

                If CursorPosition.X > pnlGroup.Width + pnlGroup.Left - cTile(Index).Width Or _
                cTile(Index).Left > (pnlGroup.Width + pnlGroup.Left - cTile(Index).Width) Then
                    cTile(Index).TileMove(pnlGroup.Width + pnlGroup.Left - cTile(Index).Width, pnlGroup.Top)
                    Exit Sub
                End If

                cTile(Index).TileMove(CursorPosition.X, pnlGroup.Top)
                Exit Sub
            End If

            ' Handle Bottom Right Corner of Form
            If CursorPosition.Y > StatusBar.Top - cTile(Index).Height Or cTile(Index).Top > StatusBar.Top - cTile(Index).Height Then

                If CursorPosition.X > (pnlGroup.Width + pnlGroup.Left - cTile(Index).Width) Or cTile(Index).Left > pnlGroup.Width + pnlGroup.Left - cTile(Index).Width Then
                    cTile(Index).TileMove(pnlGroup.Width + pnlGroup.Left - cTile(Index).Width, StatusBar.Top - cTile(Index).Height)
                    Exit Sub
                End If

                cTile(Index).TileMove(CursorPosition.X, StatusBar.Top - cTile(Index).Height)
                Exit Sub
            End If


            ' Handle All Constrains: We assume a top, bottom, left, right constrain set
            If CursorPosition.X > pnlGroup.Width + pnlGroup.Left - cTile(Index).Width Or cTile(Index).Left > pnlGroup.Width + pnlGroup.Left - cTile(Index).Width Then
                cTile(Index).TileMove(pnlGroup.Width + pnlGroup.Left - cTile(Index).Width, CursorPosition.Y)
                Exit Sub
            End If

            'If we are in the clear then act normally
            cTile(Index).Location = CursorPosition
        End If
    End Sub

#End Region

#Region " Snap Tile Into Place "

    ''' <summary>
    ''' Puts a tile at the fixed Left and Top for its Level on the given face, then marks it placed
    ''' and saves its place. TileMouseUp relies on the saved PlacedLevel and PlacedLocation to put
    ''' the tile back when a deletion is declined. A Level outside 0 to 6, or a face other than
    ''' inside or outside, leaves Left and Top unchanged while the tile is still marked placed.
    ''' </summary>
    Sub SnapTileIntoPlace(ByVal Index As Integer, ByVal TileLocation As TDIPAD.PanelLocations)
        ' Tempbutton points at the same tile object as cTile(Index), so everything set inside the
        ' With block changes the tile in the array.
        Dim Tempbutton As TDIPAD = cTile(Index)

        With Tempbutton


            If TileLocation = TDIPAD.PanelLocations.PanelInside Then
                Select Case .Level
                    Case 0
                        .Left = insidePanelLeft
                        .Top = Tile_Level0
                    Case 1
                        .Left = insidePanelLeft
                        .Top = Tile_Level1
                    Case 2
                        .Left = insidePanelLeft
                        .Top = Tile_Level2
                    Case 3
                        .Left = insidePanelLeft
                        .Top = Tile_Level3
                    Case 4
                        .Left = insidePanelLeft
                        .Top = Tile_Level4
                    Case 5
                        .Left = insidePanelLeft
                        .Top = Tile_Level5
                    Case 6
                        .Left = insidePanelLeft
                        .Top = Tile_Level6
                End Select

            ElseIf TileLocation = TDIPAD.PanelLocations.PanelOutside Then

                Select Case .Level
                    Case 0
                        .Left = outsidePanelLeft
                        .Top = Tile_Level0
                    Case 1
                        .Left = outsidePanelLeft
                        .Top = Tile_Level1
                    Case 2
                        .Left = outsidePanelLeft
                        .Top = Tile_Level2
                    Case 3
                        .Left = outsidePanelLeft
                        .Top = Tile_Level3
                    Case 4
                        .Left = outsidePanelLeft
                        .Top = Tile_Level4
                    Case 5
                        .Left = outsidePanelLeft
                        .Top = Tile_Level5
                    Case 6
                        .Left = outsidePanelLeft
                        .Top = Tile_Level6
                End Select

            End If

            ' Resets the placeable state to its default, so the drag feedback no longer shows once
            ' the tile has been dropped.
            .Placeable = DragButton.PlacementConstants.Place_Default
            .Placed = True
            .Place_Type = .Type

            ' This snapshot of position, level and face is what a declined delete in TileMouseUp
            ' restores from.
            .PlacedLeft = .Left
            .PlacedTop = .Top
            .PlacedLevel = .Level
            .PlacedLocation = .PanelLocation

            ' The part number is first built with the placeholder "xx". AssignTilePartnumber below
            ' then updates it with the tile's options.
            .PartNumber = FindPartNumber_Tile(Index, ConvertTileHeight_TH_STR(.TileHeight), "xx")

            .VeritcalPosition = .Level


            ' The vertical position counts from a different base level for each panel type. For
            ' example, level 4 gives 2 on an Elevated wall and 3 on any other wall type.
            If cPanel(0).Type = cBELROLIOPanel.PanelTypes.Elevated_Panel_Wall Then
                .VeritcalPosition = .Level - 2
            Else
                .VeritcalPosition = .Level - 1
            End If
            .ACADColor = cColor.FindACAD_Color(.ButtonColor)

            'set the pad to visible true
            .Visible = True
            .BringToFront()

        End With

        ' Part number and image are refreshed after the geometry is final, because both are worked
        ' out from the tile's type, level and options.
        AssignTilePartnumber(Index)
        AssignTileImage(Index)

        With StatusBar
            .Items.Item(1).Text = ""
            .Items.Item(2).Text = ""
        End With

    End Sub
#End Region

#Region " TileMouseUp "

    ''' <summary>
    ''' Ends a drag, and only acts if a drag is under way. A tile marked Place_NotOK is deleted:
    ''' after a Yes in the confirm box if TileEvent is True, or at once if it is False. On a No it
    ''' goes back to its saved place. A tile marked Place_OK is snapped into place, has its options
    ''' collected or read, and gets a back tile if it is glazed. TileEvent True means an existing
    ''' tile is being moved; False means a new tile is being dropped.
    ''' </summary>
    Private Sub TileMouseUp(ByVal Index As Integer, ByVal TileEvent As Boolean)
        'Handle Deleting a Fascia when user clicks on the Wastecan
        Dim Result As MsgBoxResult = MsgBoxResult.No

        If Dragging = True Then
            Dragging = False

            'Trap to check if you can delete a fascia
            If cTile(Index).Placeable = DragButton.PlacementConstants.Place_NotOK Then
                If TileEvent Then
                    Result = MsgBox("Are you sure you want to delete this Fascia?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "  Confirm Delete")


                    ' Declining the delete puts back the level and face saved by the last
                    ' SnapTileIntoPlace and snaps the tile there again.
                    If Result = DialogResult.No Then
                        cTile(Index).Level = cTile(Index).PlacedLevel
                        cTile(Index).PanelLocation = cTile(Index).PlacedLocation
                        SnapTileIntoPlace(Index, cTile(Index).PanelLocation)


                        ' The glazed back tile found at mouse down is removed and built again
                        ' behind the restored tile, so it takes the restored level.
                        If GlazedBackIndex <> 100 Then
                            ClearTile(GlazedBackIndex)
                            PlaceGlazeOpenBack(Index)
                        End If

                    Else
                        ClearTile(Index)
                        CheckForStrays()
                    End If

                Else
                    ' A new tile dropped off the panels is discarded without asking.
                    ClearTile(Index)
                    CheckForStrays()
                End If

                Captured = False                'Free up the Index from Drag And Drop

                Captured_Index = 100

                'Trap to check if you can place a fascia
            ElseIf cTile(Index).Placeable = DragButton.PlacementConstants.Place_OK Then


                SnapTileIntoPlace(Index, cTile(Index).PanelLocation)

                'The Seam tiles need to know which Insidepanel level they are on, so that they can properly get logic for doors or custom Partnumbers

                If cTile(Index).Top >= Insidepanel(0).Top + panelTop Then
                    cTile(Index).StackOnLevel = 0
                ElseIf cTile(Index).Top >= Insidepanel(1).Top + panelTop Then
                    cTile(Index).StackOnLevel = 1
                End If

                If cTile(Index).Type = TDIPAD.TileTypes.Special Then

                    'Ask the user for a special tile name
                    If TileEvent = False And UseSpecialName = False Then

                        Dim FrmI As New frmInput
                        FrmI.ShowDialog()
                    Else
                        SpecialTileName = cTile(Index).PartNumber.Substring(0, cTile(Index).PartNumber.Length - 4)
                    End If

                    ' An empty special name cancels the drop: the tile is cleared and the method
                    ' returns at once.
                    If SpecialTileName = "" Then
                        ClearTile(Index)
                        Exit Sub
                    End If

                ElseIf cTile(Index).Type = TDIPAD.TileTypes.MetalPowerL Or _
                cTile(Index).Type = TDIPAD.TileTypes.MetalPowerIntL Or _
                cTile(Index).Type = TDIPAD.TileTypes.SolidPowerD Or _
                cTile(Index).Type = TDIPAD.TileTypes.SolidPowerIntD Or _
                cTile(Index).Type = TDIPAD.TileTypes.TackablePowerL Or _
                cTile(Index).Type = TDIPAD.TileTypes.TackablePowerIntL Or _
                cTile(Index).Type = TDIPAD.TileTypes.FabricBaseFeedL Or _
                cTile(Index).Type = TDIPAD.TileTypes.MetalBaseFeedL Then


                    ' Power and base-feed fascias open the power options dialog only when they are
                    ' first dropped. Tiles that are moved keep the options they already have.
                    If TileEvent = False Then

                        Dim frmP As New frmPowerOptions
                        frmP.ShowDialog()
                        frmP.Dispose()

                    End If


                ElseIf cTile(Index).Type = TDIPAD.TileTypes.WhiteboardL Then
                    If TileEvent = False Then
                        Dim FrmW As New frmWhiteboardTrayOption
                        FrmW.ShowDialog()
                    End If

                End If


                ' The steps below run only for newly dropped tiles. Moved tiles keep their part
                ' number and options.
                If TileEvent = False Then

                    '**** make sure this routine is the same routine used in TileAssigned  (assign the tile part number) *******

                    cTile(Index).PartNumber = FindPartNumber_Tile(Index, ConvertTileHeight_TH_STR(cTile(Index).TileHeight), "xx")

                    ' runcatalog is True only around the GetCatalogReader calls. The text argument
                    ' passed to GetCatalogReader depends on the type and PowerCommOrientation.
                    ' Power fascias pass "36" for orientation C and "66" otherwise. Base-feed
                    ' fascias pass "42" for C and "36" otherwise. All other types pass "36".
                    If boolCatalogView Then

                        runcatalog = True


                        Select Case cTile(Index).Type

                            Case TDIPAD.TileTypes.SolidPowerD, _
                            TDIPAD.TileTypes.SolidPowerIntD, _
                            TDIPAD.TileTypes.MetalPowerL, _
                            TDIPAD.TileTypes.MetalPowerIntL, _
                            TDIPAD.TileTypes.TackablePowerL, _
                            TDIPAD.TileTypes.TackablePowerIntL

                                If cTile(Index).PowerCommOrientation = TDIPAD.PowerCommOrientations.C Then
                                    'do the regular catalog read in 36
                                    GetCatalogReader(Index, _
                                        cTile(Index).PartNumber, "36", False, False, False)
                                Else
                                    'do the regular catalog read in 66
                                    GetCatalogReader(Index, _
                                        cTile(Index).PartNumber, "66", False, False, False)
                                End If

                            Case TDIPAD.TileTypes.MetalBaseFeedL, _
                            TDIPAD.TileTypes.FabricBaseFeedL

                                Select Case cTile(Index).PowerCommOrientation
                                    Case TDIPAD.PowerCommOrientations.C
                                        'do the regular catalog read in 42
                                        GetCatalogReader(Index, _
                                          cTile(Index).PartNumber, "42", False, False, False)
                                    Case Else
                                        'do the regular catalog read in 36
                                        GetCatalogReader(Index, _
                                          cTile(Index).PartNumber, "36", False, False, False)
                                End Select

                            Case Else

                                'do the regular catalog read in 36
                                GetCatalogReader(Index, _
                                          cTile(Index).PartNumber, "36", False, False, False)
                        End Select

                        runcatalog = False

                        ' A TileON_Counter of zero or less after the catalog read marks the tile
                        ' as not complete.
                        If cTile(Index).TileON_Counter <= 0 Then
                            cTile(Index).Complete = False

                        End If

                    Else
                        'default the product...
                        IncompleteOptions(Index)
                    End If

                    'Assign Partnumber  (just update it with the colors, doors, power type, and stuff)
                    AssignTilePartnumber(Index)

                    'Tile Image Assigned (just update it with the colors, doors, power type, and stuff)
                    AssignTileImage(Index)

                End If


                'Selecting the back glazed back tile 
                If cTile(Index).Type = TDIPAD.TileTypes.WindowDoubleD Or cTile(Index).Type = TDIPAD.TileTypes.WindowDoubleL Or _
               cTile(Index).Type = TDIPAD.TileTypes.WindowSingleD Or cTile(Index).Type = TDIPAD.TileTypes.WindowSingleL Then
                    If TileEvent And GlazedBackIndex <> 100 Then
                        ClearTile(GlazedBackIndex)
                        PlaceGlazeOpenBack(Index)
                    ElseIf GlazedBackIndex = 100 Then
                        PlaceGlazeOpenBack(Index)
                    End If
                End If

                ShowPropertyWindow(True)
                ShowTileProperties(True, Index)

                CaptureTile(Index)
                ' 100 is the "no tile" value, so no tile is current in mTileInfo.
                mTileInfo.IntcurrentTile = 100

                ' Processes pending window messages so the property window and the tile are drawn
                ' before work continues.
                Application.DoEvents()

                typeChanged = True
            End If


            IconRed = False
            IconGreen = False
            Status_Text_Icon("", My.Resources.Button_Default)

        End If
        ' Runs whether or not a drag was under way, so every mouse up starts the next drag with no
        ' glazed back tile remembered.
        GlazedBackIndex = 100

    End Sub

    ''' <summary>
    ''' Builds the back tile for a glazed fascia. It takes a free tile index, copies the fascia's
    ''' height, level, caption, vertical position, stack level and colour, always sets it on the
    ''' inside face, and snaps it into place. It does nothing when FindAvailableTileIndex returns
    ''' 100.
    ''' </summary>
    Private Sub PlaceGlazeOpenBack(ByVal Index As Integer)

        '************************************************************'
        'Given an Index for either a Single or Double Glazed
        'Find a new Tile Place that new Tile UNDER the selected tile
        'Set the tile as TilePlaced = True so that other subs do not 
        'lay tiles on top of this button
        '************************************************************'

        Dim tempIndex As Short = FindAvailableTileIndex()
        If tempIndex = 100 Then Exit Sub
        With cTile(tempIndex)
            ' Disabling the back tile stops it taking mouse input, so it cannot be dragged on its
            ' own.
            .Enabled = False
            .Index = tempIndex
            .TileHeight = cTile(Index).TileHeight
            .Level = cTile(Index).Level
            .PanelLocation = TDIPAD.PanelLocations.PanelInside
            .Caption = cTile(Index).Caption
            .VeritcalPosition = cTile(Index).VeritcalPosition
            .StackOnLevel = cTile(Index).StackOnLevel

            ' A double-glazed fascia gets a DoubleGlazed_BK back and a single-glazed one gets a
            ' SingleGlazed_BK back. Any other type keeps whatever Type the free tile already had.
            If cTile(Index).Type = TDIPAD.TileTypes.WindowDoubleD Or cTile(Index).Type = TDIPAD.TileTypes.WindowDoubleL Then
                .Type = TDIPAD.TileTypes.DoubleGlazed_BK
            ElseIf cTile(Index).Type = TDIPAD.TileTypes.WindowSingleD Or cTile(Index).Type = TDIPAD.TileTypes.WindowSingleL Then
                .Type = TDIPAD.TileTypes.SingleGlazed_BK
            End If

            ' The part number is blanked first, but SnapTileIntoPlace then builds a new one for
            ' the back tile.
            .PartNumber = ""

            .ButtonColor = cTile(Index).ButtonColor

            SnapTileIntoPlace(tempIndex, .PanelLocation)
        End With

        CheckForStrays()

    End Sub

#End Region

    ''' <summary>
    ''' Starts a drag. It saves the glazed back tile, if any, records the negated grab offset that
    ''' TileMouseMove uses, and sets up new tiles. An Index of 100 means no free tile was found, so
    ''' the drag is refused with a message.
    ''' </summary>
    Private Sub TileMouseDown(ByVal Index As Short, ByVal TP As TDIPAD.TileTypes, ByVal TH As TDIPAD.TileHeights, ByVal e As System.Windows.Forms.MouseEventArgs, ByVal TileEvent As Boolean)

        ShowTileProperties(False, 0)

        If Index = 100 Then
            MsgBox("Run out of Fascias.", MsgBoxStyle.Information, "Place Fascias")
            Dragging = False
            Exit Sub
        End If

        ' Set to 100 first, so a stale index from an earlier tile is never used. Only glazed
        ' fascias then look up their back tile.
        GlazedBackIndex = 100

        'If Tile is of Type Glazed than pass FindTile_OppositeSide_Index
        If cTile(Index).Type = TDIPAD.TileTypes.WindowSingleD Or cTile(Index).Type = TDIPAD.TileTypes.WindowSingleL Or _
        cTile(Index).Type = TDIPAD.TileTypes.WindowDoubleD Or cTile(Index).Type = TDIPAD.TileTypes.WindowDoubleL Then

            GlazedBackIndex = FindTile_OppositeSide_Index(Index)

        End If

        Dragging = True
        mouseX = -e.X
        mouseY = -e.Y

        With cTile(Index)

            ' Only a new tile (TileEvent False) gets its type, index and height from the
            ' arguments. A tile that is being moved keeps its own.
            If TileEvent = False Then
                .Type = TP
                .Index = Index
                .TileHeight = TH
                .Visible = True
            End If
            .BringToFront()
        End With

        If TileEvent = False Then

            Select Case TP

                ' Tackable and fabric base-feed fascias take the colour shown in the status bar
                ' swatch and turn on the colour menu. All other types turn that menu off.
                Case TDIPAD.TileTypes.TackableD, _
                TDIPAD.TileTypes.TackableL, _
                TDIPAD.TileTypes.TackablePowerL, _
                TDIPAD.TileTypes.TackablePowerIntL, _
                TDIPAD.TileTypes.FabricBaseFeedL

                    mnuTileColor.Enabled = True
                    cTile(Index).ButtonColor = picStatusBarColor.BackColor
                    cTile(Index).ACADColor = cColor.FindACAD_Color(cTile(Index).ButtonColor)

                Case Else
                    mnuTileColor.Enabled = False
            End Select

        End If


    End Sub

#End Region

#Region " Functions "


    ''' <summary>
    ''' Searches tile indexes 0 to 11, skipping Index itself. It returns the first placed tile on
    ''' the same level whose type is the back tile matching Index's glazing, with single matched to
    ''' SingleGlazed_BK and double to DoubleGlazed_BK. Panel face is not compared. It returns 100
    ''' when nothing matches, including when Index is not a glazed fascia.
    ''' </summary>
    Public Function FindPad_GlazedBack(ByVal Index As Integer) As Integer
        Dim I As Integer

        Dim RV As Integer

        For I = 0 To 11

            If I <> Index Then

                If cTile(I).Placed Then

                    If cTile(Index).Level = cTile(I).Level Then

                        If (cTile(Index).Type = TDIPAD.TileTypes.WindowSingleD And cTile(I).Type = TDIPAD.TileTypes.SingleGlazed_BK) Or _
                           (cTile(Index).Type = TDIPAD.TileTypes.WindowSingleL And cTile(I).Type = TDIPAD.TileTypes.SingleGlazed_BK) Then
                            RV = I
                            Return RV
                        ElseIf (cTile(Index).Type = TDIPAD.TileTypes.WindowDoubleD And cTile(I).Type = TDIPAD.TileTypes.DoubleGlazed_BK) Or _
                               (cTile(Index).Type = TDIPAD.TileTypes.WindowDoubleL And cTile(I).Type = TDIPAD.TileTypes.DoubleGlazed_BK) Then
                            RV = I
                            Return RV
                        End If
                    End If

                End If

            End If

        Next I

        Return 100

    End Function

#End Region

End Class
