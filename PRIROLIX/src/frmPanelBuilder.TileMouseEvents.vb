Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form
    ' Declare arrays of Insidepanels and Outsidepanels
    ' True if CTRL is pressed
    ' Declare variable to save the index of the button
    ' that is bound to the temporary binding.

    ''' <summary>
    ''' Only levels 1 to 4 are examined. When the tile sits on level J and its height string equals
    ''' that panel's height string, returns True if the tile's top is at least 3 px below the frame
    ''' top and above the panel's vertical middle. The frametop argument is overwritten before use,
    ''' so the caller's value has no effect. If no level matches, the function ends without Return
    ''' and gives False, the Boolean default.
    ''' </summary>
    Private Function Ckeck30InchGlassTilePlacement(ByVal I As Integer, ByVal frametop As Integer) As Boolean
        For J = 1 To 4
            If cTile(I).StackOnLevel = J Then
                If ConvertTileHeight_TH_STR(cTile(I).TileHeight) = ConvertPanelHeight_PH_STR(cPanel(J).pHeight, J) Then
                    ''Calculates the fram top from original Tile moving down.  The top of the checkTile is the panels top not the frame top
                    frametop = panelTop + Outsidepanel(J).Top
                    ' Example: panelTop 20, Outsidepanel(J).Top 100 and Height 60 give frametop
                    ' 120, so a tile top from 123 up to 149 returns True and 150 does not.
                    If cTile(I).Top >= frametop + 3 And cTile(I).Top < frametop + Outsidepanel(J).Height / 2 Then
                        Return True
                    End If
                End If
            End If
        Next
    End Function

    ''' <summary>
    ''' Detaches a tile from any frame by marking it as two-sided at level 0, and blanks the second
    ''' and third status bar fields.
    ''' </summary>
    Private Sub PlaceResultFalse(ByVal Index As Integer)
        cTile(Index).PanelLocation = TSTPAD.PanelLocations.Panel2sides
        cTile(Index).Level = 0

        StatusBar.Items(1).Text = ""
        StatusBar.Items(2).Text = ""
    End Sub

    ''' <summary>
    ''' Runs on every mouse move during a drag. It first decides whether the tile's current bounds
    ''' fit a visible frame and records the verdict in Placeable, which TileMouseUp acts on. It then
    ''' moves the tile to follow the cursor, clamped to the work area. Index 100 marks no tile and
    ''' is skipped.
    ''' </summary>
    Private Sub TileMouseMove(ByVal Index As Integer)
        If Dragging = True Then
            If Index = 100 Then Return
            Dim bottom As Integer
            Dim right As Integer
            Dim Insiderigh As Integer, Insidebot As Integer
            Dim rigt As Integer, bot As Integer
            Dim newPoint As Point
            newPoint = New Point
            ' Adding the negated grab offset plus 2 turns the cursor position into the tile's new
            ' top-left. Example: cursor at (200,150) in the form, tile grabbed at (10,5) inside
            ' it, so mouseX and mouseY are -10 and -5 and the tile goes to (192,147).
            newPoint = Me.PointToClient(Control.MousePosition)
            newPoint.Offset(mouseX + 2, mouseY + 2)

            right = cTile(Index).Left + cTile(Index).Width
            bottom = cTile(Index).Top + cTile(Index).Height
            ' Every outside test uses Outsidepanel(0)'s right and bottom edges. Each branch varies
            ' only the left and top checks, so the tile must lie right of and below the chosen
            ' frame's top-left, allowing 3 px of slack. Index 0's test allows the bottom to equal
            ' bot + 3, while the others require it to be less.
            rigt = Outsidepanel(0).Left + Outsidepanel(0).Width + Me.panelLeft
            bot = Outsidepanel(0).Top + Outsidepanel(0).Height + Me.panelTop + 18
            ' The inside tests use Insidepanel(0)'s right edge and reuse the outside bottom edge
            ' as their lower bound.
            Insiderigh = Insidepanel(0).Left + Insidepanel(0).Width + Me.panelLeft
            Insidebot = bot  'panel outside bot
            ''''**************************CHECK FOR EACH TILE TYPE SEPARATELY.  HERE WE ARE CHECKING FOR REGULAR TILES
            If right < rigt + 3 And bottom <= bot + 3 And _
                cTile(Index).Left > (Outsidepanel(0).Left - 3 + Me.panelLeft) And cTile(Index).Top > (Outsidepanel(0).Top - 3 + panelTop) _
                And Outsidepanel(0).Visible Then

                ' Outside frames 0 to 4 are tried first, then inside frames 0 to 4. The first
                ' visible frame whose bounds hold the tile decides the side passed to
                ' CheckIf_OK_ToPlaceTile, and later frames are not tested.
                If CheckIf_OK_ToPlaceTile(Index, TSTPAD.PanelLocations.PanelOutside) Then
                    cTile(Index).Placeable = TSTPAD.PlacementConstants.Place_OK
                Else
                    CanNotPlace(Index)
                End If
            ElseIf right < rigt + 3 And bottom < bot + 3 And _
                     cTile(Index).Left > (Outsidepanel(1).Left - 3 + Me.panelLeft) And cTile(Index).Top > (Outsidepanel(1).Top - 3 + panelTop) _
                     And Outsidepanel(1).Visible Then
                If CheckIf_OK_ToPlaceTile(Index, TSTPAD.PanelLocations.PanelOutside) Then
                    cTile(Index).Placeable = TSTPAD.PlacementConstants.Place_OK
                Else
                    CanNotPlace(Index)
                End If
            ElseIf right < rigt + 3 And bottom < bot + 3 And _
                     cTile(Index).Left > (Outsidepanel(2).Left - 3 + Me.panelLeft) And cTile(Index).Top > (Outsidepanel(2).Top - 3 + panelTop) _
                     And Outsidepanel(2).Visible Then
                If CheckIf_OK_ToPlaceTile(Index, TSTPAD.PanelLocations.PanelOutside) Then
                    cTile(Index).Placeable = TSTPAD.PlacementConstants.Place_OK
                Else
                    CanNotPlace(Index)
                End If
            ElseIf right < rigt + 3 And bottom < bot + 3 And _
                     cTile(Index).Left > (Outsidepanel(3).Left - 3 + Me.panelLeft) And cTile(Index).Top > (Outsidepanel(3).Top - 3 + panelTop) _
                     And Outsidepanel(3).Visible Then
                If CheckIf_OK_ToPlaceTile(Index, TSTPAD.PanelLocations.PanelOutside) Then
                    cTile(Index).Placeable = TSTPAD.PlacementConstants.Place_OK
                Else
                    CanNotPlace(Index)
                End If
            ElseIf right < rigt + 3 And bottom < bot + 3 And _
                 cTile(Index).Left > (Outsidepanel(4).Left - 3 + Me.panelLeft) And cTile(Index).Top > (Outsidepanel(4).Top - 3 + panelTop) _
                  And Outsidepanel(4).Visible Then
                If CheckIf_OK_ToPlaceTile(Index, TSTPAD.PanelLocations.PanelOutside) Then
                    cTile(Index).Placeable = TSTPAD.PlacementConstants.Place_OK
                Else
                    CanNotPlace(Index)
                End If
            ElseIf right < Insiderigh + 3 And bottom < Insidebot + 3 And _
                    cTile(Index).Left > (Insidepanel(0).Left - 3 + Me.panelLeft) And cTile(Index).Top > (Insidepanel(0).Top - 3 + panelTop) _
                     And Insidepanel(0).Visible Then
                ' Reached only when no visible outside frame contained the tile, so the inside
                ' side is checked with the same rule.
                If CheckIf_OK_ToPlaceTile(Index, TSTPAD.PanelLocations.PanelInside) Then
                    cTile(Index).Placeable = TSTPAD.PlacementConstants.Place_OK
                Else
                    CanNotPlace(Index)
                End If
            ElseIf right < Insiderigh + 3 And bottom < Insidebot + 3 And _
                    cTile(Index).Left > (Insidepanel(1).Left - 3 + Me.panelLeft) And cTile(Index).Top > (Insidepanel(1).Top - 3 + panelTop) _
                    And Insidepanel(1).Visible Then
                If CheckIf_OK_ToPlaceTile(Index, TSTPAD.PanelLocations.PanelInside) Then
                    cTile(Index).Placeable = TSTPAD.PlacementConstants.Place_OK
                Else
                    CanNotPlace(Index)
                End If
            ElseIf right < Insiderigh + 3 And bottom < Insidebot + 3 And _
                    cTile(Index).Left > (Insidepanel(2).Left - 3 + Me.panelLeft) And cTile(Index).Top > (Insidepanel(2).Top - 3 + panelTop) _
                    And Insidepanel(2).Visible Then
                If CheckIf_OK_ToPlaceTile(Index, TSTPAD.PanelLocations.PanelInside) Then
                    cTile(Index).Placeable = TSTPAD.PlacementConstants.Place_OK
                Else
                    CanNotPlace(Index)
                End If
            ElseIf right < Insiderigh + 3 And bottom < Insidebot + 3 And _
                    cTile(Index).Left > (Insidepanel(3).Left - 3 + Me.panelLeft) And cTile(Index).Top > (Insidepanel(3).Top - 3 + panelTop) _
                     And Insidepanel(3).Visible Then
                If CheckIf_OK_ToPlaceTile(Index, TSTPAD.PanelLocations.PanelInside) Then
                    cTile(Index).Placeable = TSTPAD.PlacementConstants.Place_OK
                Else
                    CanNotPlace(Index)
                End If
            ElseIf right < Insiderigh + 3 And bottom < Insidebot + 3 And _
                     cTile(Index).Left > (Insidepanel(4).Left - 3 + Me.panelLeft) And cTile(Index).Top > (Insidepanel(4).Top - 3 + panelTop) _
                     And Insidepanel(4).Visible Then
                If CheckIf_OK_ToPlaceTile(Index, TSTPAD.PanelLocations.PanelInside) Then
                    cTile(Index).Placeable = TSTPAD.PlacementConstants.Place_OK
                Else
                    CanNotPlace(Index)
                End If
            Else
                ' The tile lies outside every visible frame, so it is marked as not placeable.
                CanNotPlace(Index)
            End If

            ' The tile is clamped on both its proposed and current position. Left and top stop at
            ' pnlGroup's left and top, right stops at pnlGroup.Left + Width - tile width, and
            ' bottom stops at StatusBar.Top - tile height. Example: pnlGroup at Left 0 with Width
            ' 800 and a tile 50 wide keep X at most 750.
            If newPoint.X < pnlGroup.Left Or cTile(Index).Left < pnlGroup.Left Then
                If newPoint.Y < pnlGroup.Top Or cTile(Index).Top < pnlGroup.Top Then
                    cTile(Index).TileMove(pnlGroup.Left, pnlGroup.Top)
                Else
                    If newPoint.Y > StatusBar.Top - cTile(Index).Height Or cTile(Index).Top > StatusBar.Top - cTile(Index).Height Then
                        cTile(Index).TileMove(pnlGroup.Left, StatusBar.Top - cTile(Index).Height)
                    Else
                        cTile(Index).TileMove(pnlGroup.Left, newPoint.Y)
                    End If
                End If
            Else
                If newPoint.Y < pnlGroup.Top Or cTile(Index).Top < pnlGroup.Top Then
                    If newPoint.X < pnlGroup.Left Or cTile(Index).Left < pnlGroup.Left Then
                        cTile(Index).TileMove(pnlGroup.Left, pnlGroup.Top)
                    Else
                        If newPoint.X > (pnlGroup.Width + pnlGroup.Left - cTile(Index).Width) Or cTile(Index).Left > (pnlGroup.Width + pnlGroup.Left - cTile(Index).Width) Then
                            cTile(Index).TileMove(pnlGroup.Width + pnlGroup.Left - cTile(Index).Width, pnlGroup.Top)
                        Else
                            cTile(Index).TileMove(newPoint.X, pnlGroup.Top)
                        End If
                    End If
                Else
                    If newPoint.Y > StatusBar.Top - cTile(Index).Height Or cTile(Index).Top > StatusBar.Top - cTile(Index).Height Then
                        If newPoint.X > (pnlGroup.Width + pnlGroup.Left - cTile(Index).Width) Or cTile(Index).Left > (pnlGroup.Width + pnlGroup.Left - cTile(Index).Width) Then
                            cTile(Index).TileMove(pnlGroup.Width + pnlGroup.Left - cTile(Index).Width, StatusBar.Top - cTile(Index).Height)
                        Else
                            cTile(Index).TileMove(newPoint.X, StatusBar.Top - cTile(Index).Height)
                        End If
                    Else
                        If newPoint.X > (pnlGroup.Width + pnlGroup.Left - cTile(Index).Width) Or cTile(Index).Left > (pnlGroup.Width + pnlGroup.Left - cTile(Index).Width) Then
                            cTile(Index).TileMove(pnlGroup.Width + pnlGroup.Left - cTile(Index).Width, newPoint.Y)
                        Else
                            ' Only when no edge is crossed does the tile take the raw
                            ' cursor-derived point.
                            cTile(Index).Location = newPoint
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ends a drag. TileEvent is True when an existing tile was moved and False when a tile came
    ''' from the catalog. A tile not placeable is either restored or deleted. A placeable tile is
    ''' snapped, named for specials, given part number and image when new, and paired with a back
    ''' tile when glazed or open. The property window then shows it and the tile is captured.
    ''' </summary>
    Private Sub TileMouseUp(ByVal Index As Integer, ByVal TileEvent As Boolean)
        Dim result As MsgBoxResult = MsgBoxResult.No
        If Dragging = True Then    'used Col index set through the tile bar mouse down
            Dragging = False  'we tried removing the check cTile(index).width on 3/22/07 to resolve it.  It worked
            ' A moved tile asks before deleting. Answering No restores its last placed level and
            ' location and snaps it back. The back tile found at mouse down is then cleared and
            ' rebuilt to match, and a new catalog tile dropped off a frame is deleted without
            ' asking.
            If cTile(Index).Placeable = TSTPAD.PlacementConstants.Place_NotOK Then
                'Cant place here
                If TileEvent Then
                    result = MsgBox("Are you sure you want to delete this tile?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "  Confirm Delete")
                    If result = MsgBoxResult.No Then
                        cTile(Index).Level = cTile(Index).PlacedLevel
                        cTile(Index).PanelLocation = cTile(Index).PlacedLocation
                        SnapTileIntoPlace(Index, cTile(Index).PanelLocation)
                        If GlazedBackIndex <> 100 Then
                            ClearTile(GlazedBackIndex)
                            PlaceGlazeOpenBack(Index)
                        End If
                    Else
                        ClearTile(Index)
                    End If
                Else
                    ClearTile(Index)
                End If
                ' Deleting or restoring a glazed or open tile can leave a back tile with no
                ' partner on its row, so the strays are cleared here.
                CheckForStrays()
                Captured = False    'because it be never initialized until some tile is placed
                ' 100 marks no captured tile.
                Captured_Index = 100

            ElseIf cTile(Index).Placeable = TSTPAD.PlacementConstants.Place_OK Then

                ' PanelLocation was set during the drag by the placement check, so the tile snaps
                ' to the side it was last found over.
                SnapTileIntoPlace(Index, cTile(Index).PanelLocation)

                If cTile(Index).Type = TSTPAD.TileTypes.Special Then
                    ' A new special tile from a single click, outside catalog view, asks for a
                    ' name through frmInput. Otherwise the name is the part number without its
                    ' last four characters, so a 10-character part number yields its first 6.
                    If Not TileEvent And Not UseSpecialName Then 'its single click on empty space
                        Dim txt As New frmInput
                        txt.ShowDialog()
                        txt.Dispose()
                    Else
                        'its drag and its self catalog view
                        SpecialTileName = cTile(Index).PartNumber.Substring(0, cTile(Index).PartNumber.Length - 4)
                    End If

                    ' A special tile with no name is removed. Exit Sub here also skips the icon
                    ' flag resets and the final GlazedBackIndex reset below.
                    If SpecialTileName = "" Then
                        ClearTile(Index)
                        Exit Sub
                    End If
                End If
                If TileEvent = False Then
                    ' Only tiles new from the catalog get a part number, an image and either
                    ' catalog data or option checks. A moved tile keeps the ones it has.
                    cTile(Index).PartNumber = FindPartNumber_Tile(Index, ConvertTileHeight_TH_STR(cTile(Index).TileHeight), cTile(Index).Specials.sWidth)

                    AssignTilePartnumber(Index)
                    AssignTileImage(Index)
                    If boolCatalogView = True Then
                        ' Guards the catalog MouseDown handlers while GetCatalogReader runs.
                        runcatalog = True
                        GetCatalogReader(Index, cTile(Index).PartNumber, "36", False, False, False)
                        runcatalog = False
                    Else
                        IncompleteOptions_Tile(Index)
                    End If
                End If

                ' A back tile from before the drag, found at mouse down, is removed before a new
                ' one is made on the current level.
                If cTile(Index).Type = TSTPAD.TileTypes.Glazed Or cTile(Index).Type = TSTPAD.TileTypes.Open Or cTile(Index).Type = TSTPAD.TileTypes.Architectural_Glazed Then
                    If GlazedBackIndex <> 100 Then
                        ClearTile(GlazedBackIndex)
                    End If
                    PlaceGlazeOpenBack(Index)
                End If

                ShowPropertyWindow(True)
                ShowTileProperties(True, Index)
                CaptureTile(Index)
                ' 100 marks no current tile. DoEvents lets pending paint and input run before the
                ' cursor is changed.
                IntcurrentTile = 100
                Application.DoEvents()
                typeChanged = True
                Me.Cursor = cCursors.customCursors(1)

            End If
            IconRed = False
            IconGreen = False
            Me.Status_Text_Icon("", My.Resources.Button_Default)
        End If
        ' Runs even when no drag was active, so a stale back tile index never carries into the
        ' next drag.
        GlazedBackIndex = 100
    End Sub

    ''' <summary>
    ''' Returns the first of levels 0 to 4, in index order, whose visible inside frame top (plus
    ''' panelTop) is at or above the tile's top. If none matches, the function returns 0, the Short
    ''' default, so a tile above every frame also reports level 0.
    ''' </summary>
    Private Function CheckTileStackOnLevel(ByVal index As Integer) As Short
        Dim cpanelTop As Integer

        cpanelTop = panelTop
        If cTile(index).Top >= Insidepanel(0).Top + cpanelTop And Insidepanel(0).Visible Then
            CheckTileStackOnLevel = 0
        ElseIf cTile(index).Top >= Insidepanel(1).Top + cpanelTop And Insidepanel(1).Visible Then
            CheckTileStackOnLevel = 1
        ElseIf cTile(index).Top >= Insidepanel(2).Top + cpanelTop And Insidepanel(2).Visible Then
            CheckTileStackOnLevel = 2
        ElseIf cTile(index).Top >= Insidepanel(3).Top + cpanelTop And Insidepanel(3).Visible Then
            CheckTileStackOnLevel = 3
        ElseIf cTile(index).Top >= Insidepanel(4).Top + cpanelTop And Insidepanel(4).Visible Then
            CheckTileStackOnLevel = 4
        End If
    End Function

    ''' <summary>
    ''' Creates the partner tile on the inside for a glazed, open or architectural glazed tile. It
    ''' uses a free slot and copies height, level, caption, glazing, pattern and color. The partner
    ''' is disabled so it takes no mouse input and is snapped into place. If no slot is free (100),
    ''' no partner is made.
    ''' </summary>
    Private Sub PlaceGlazeOpenBack(ByVal Index As Integer)
        Dim idx As Short
        idx = FindAvailableTileIndex()
        If idx <> 100 Then
            With cTile(idx)
                .Enabled = False
                .Index = idx
                .TileHeight = cTile(Index).TileHeight
                .Level = cTile(Index).Level
                .Placed = True
                .Placeable = TSTPAD.PlacementConstants.Place_Default
                .PanelLocation = TSTPAD.PanelLocations.PanelInside
                .Caption = cTile(Index).Caption
                .GlazingStyles = cTile(Index).GlazingStyles
                .Patterns = cTile(Index).Patterns
                .Visible = True
                ' Maps each front type to its back type. Any other front type leaves the slot's
                ' earlier type unchanged.
                If cTile(Index).Type = TSTPAD.TileTypes.Glazed Then
                    .Type = TSTPAD.TileTypes.Glazed_Back
                ElseIf cTile(Index).Type = TSTPAD.TileTypes.Open Then
                    .Type = TSTPAD.TileTypes.Open_Back
                ElseIf cTile(Index).Type = TSTPAD.TileTypes.Architectural_Glazed Then
                    .Type = TSTPAD.TileTypes.Architectural_Glazed_Back
                End If

                .PartNumber = ""
                .ButtonColor = cTile(Index).ButtonColor
                SnapTileIntoPlace(idx, .PanelLocation)
                ' Run after the new back tile is snapped, so a back tile left without a partner on
                ' its row is removed at once.
                CheckForStrays()
            End With
        End If
    End Sub

    ''' <summary>
    ''' Removes placed back tiles that have no placed glazed, open or architectural glazed tile on
    ''' the same row. It scans all 15 tile slots, indices 0 to 14, matching the 15 tile controls.
    ''' </summary>
    Private Sub CheckForStrays()
        Dim flag As Boolean
        Dim I, J As Integer
        'checking fir empty Glazed Back tiles in all locations
        For I = 0 To 14
            If cTile(I).Type = TSTPAD.TileTypes.Glazed_Back Or cTile(I).Type = TSTPAD.TileTypes.Open_Back Or cTile(I).Type = TSTPAD.TileTypes.Architectural_Glazed_Back Then
                '''''checking if there is any glazed/open tile in the group for every back tile
                If cTile(I).Placed Then
                    For J = 0 To 14
                        If J <> I And cTile(J).Placed Then
                            ''checking tile on the same level
                            If cTile(J).Top > cTile(I).Top - 2 And cTile(J).Top < cTile(I).Top + 2 Then
                                If cTile(J).Type = TSTPAD.TileTypes.Glazed Or cTile(J).Type = TSTPAD.TileTypes.Open Or cTile(J).Type = TSTPAD.TileTypes.Architectural_Glazed Then
                                    flag = True
                                    Exit For
                                End If
                            End If
                        End If
                    Next J
                    ' The flag is reset only after a partner was found. A clear pass leaves it
                    ' False, so each back tile starts its search with it False.
                    If flag = False Then
                        'delete empty Glazed Back tile
                        ClearTile(I)
                    Else
                        flag = False
                    End If
                End If
            End If
        Next I
    End Sub

    ''' <summary>
    ''' Starts a drag for a tile slot. It records the opposite-side back tile of a glazed or open
    ''' tile so TileMouseUp can rebuild it, and stores the negated grab offset. When the drag comes
    ''' from the catalog (TileEvent False), it also gives the slot its type, index, height and
    ''' visibility. New fabric-type tiles take the color shown in the status bar.
    ''' </summary>
    Private Sub TileMouseDown(ByVal Index As Short, ByVal TP As TSTPAD.TileTypes, ByVal TH As TSTPAD.TileHeights, _
                               ByVal e As MouseEventArgs, ByVal TileEvent As Boolean)
        ShowTileProperties(False, 0)
        ' 100 is what FindAvailableTileIndex gives when every slot is used, so no drag starts.
        If Index = 100 Then
            MsgBox("Run out of index.", MsgBoxStyle.Information, "ProjectPanel for Selrilia - Transit")
            Dragging = False
            Exit Sub
        End If
        GlazedBackIndex = 100

        'if tile is generated over a glazed it takes care of the case of second tile when the first and second are five 
        'makes complete sence for general case too 22th oct 6:06
        If cTile(Index).Type = TSTPAD.TileTypes.Open Or cTile(Index).Type = TSTPAD.TileTypes.Glazed Or cTile(Index).Type = TSTPAD.TileTypes.Architectural_Glazed Then
            GlazedBackIndex = FindTile_OppositeSide_Index(Index)
        End If
        Dragging = True
        mouseX = e.X * (-1)   'approximately may be OFFSET, NOT EXACTLY FOR LOCATION, BUT FOR DRAGGING
        mouseY = e.Y * (-1)
        With cTile(Index)
            'This is when a tile is dragged from catalog
            If Not TileEvent Then
                .Type = TP
                .Index = Index
                .TileHeight = TH
                .Visible = True
            End If
            ' Keeps the dragged tile above the other tiles and frames while it moves.
            .BringToFront()
        End With
        If TileEvent = False Then
            If TP = TSTPAD.TileTypes.Acoustic Or TP = TSTPAD.TileTypes.Tackable Or TP = TSTPAD.TileTypes.Access_Door Or TP = TSTPAD.TileTypes.Power Or TP = TSTPAD.TileTypes.Power_AD Then
                cTile(Index).ButtonColor = Me.picStatusBarColor.BackColor
                cTile(Index).ACADColor = cColor.FindACAD_Color(cTile(Index).ButtonColor)
            End If

        End If
    End Sub

#Region "Catalog startup mouse down events"

    ''' <summary>
    ''' Shared by the catalog handlers. It takes a free tile slot, writes the requested styles into
    ''' it, and maps the picture's Tag 0 to 6 to a tile height before starting the drag. A Tag
    ''' outside 0 to 6 matches no case, so no drag starts although the styles were already written
    ''' to the slot.
    ''' </summary>
    Private Sub newTile_MouseDown(ByVal Index As Integer, _
            ByVal e As MouseEventArgs, ByVal TileType As TSTPAD.TileTypes, _
                Optional ByVal Astyle As TSTPAD.TileArchitecturalStyles = TSTPAD.TileArchitecturalStyles.None, _
                 Optional ByVal GStyle As TSTPAD.TileGlazingStyles = TSTPAD.TileGlazingStyles.None, _
                  Optional ByVal Pattern As TSTPAD.TilePatterns = TSTPAD.TilePatterns.None, _
                  Optional ByVal FS As TSTPAD.TileFinishStyles = TSTPAD.TileFinishStyles.None, _
                  Optional ByVal ADS As TSTPAD.TileAccessDoorFinish = TSTPAD.TileAccessDoorFinish.None, _
                  Optional ByVal WhiteBrdOptions As TSTPAD.WhiteBoardOptions = TSTPAD.WhiteBoardOptions.None)
        Me.Cursor = cCursors.customCursors(0)

        ' The slot index is stored in IntcurrentTile, which TileMouseUp resets to 100 after a
        ' successful drop.
        IntcurrentTile = FindAvailableTileIndex()
        If IntcurrentTile = 100 Then
            MsgBox("Run out of index.", MsgBoxStyle.Information, "ProjectPanel for Selrilia - Transit")
            Exit Sub
        End If

        cTile(IntcurrentTile).Patterns = Pattern
        cTile(IntcurrentTile).ArchitecturalStyles = Astyle
        cTile(IntcurrentTile).GlazingStyles = GStyle
        cTile(IntcurrentTile).FinishStyle = FS
        cTile(IntcurrentTile).AccessDoorFinish = ADS
        cTile(IntcurrentTile).WhiteBoardOption = WhiteBrdOptions

        Select Case Index
            Case 0 'six is always on top of fifteen
                TileMouseDown(IntcurrentTile, TileType, TSTPAD.TileHeights.TH_6, e, False)
            Case 1
                TileMouseDown(IntcurrentTile, TileType, TSTPAD.TileHeights.TH_15, e, False)
            Case 2
                TileMouseDown(IntcurrentTile, TileType, TSTPAD.TileHeights.TH_30, e, False)
            Case 3
                TileMouseDown(IntcurrentTile, TileType, TSTPAD.TileHeights.TH_36, e, False)
            Case 4
                TileMouseDown(IntcurrentTile, TileType, TSTPAD.TileHeights.TH_45, e, False)
            Case 5
                TileMouseDown(IntcurrentTile, TileType, TSTPAD.TileHeights.TH_60, e, False)
            Case 6
                TileMouseDown(IntcurrentTile, TileType, TSTPAD.TileHeights.TH_75, e, False)
        End Select

    End Sub

#End Region

#Region "New Tile Events"

    ''' <summary>
    ''' A left press without Ctrl starts moving an existing tile. A right press or Ctrl press
    ''' instead stops any drag and shows the tile color menu item only for tiles whose Tag reads
    ''' "Fabric".
    ''' </summary>
    Private Sub cTile_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Tstpad1.MouseDown, Tstpad2.MouseDown, Tstpad3.MouseDown, Tstpad4.MouseDown, Tstpad5.MouseDown, Tstpad6.MouseDown, Tstpad7.MouseDown, Tstpad8.MouseDown, Tstpad9.MouseDown, Tstpad10.MouseDown, Tstpad11.MouseDown, Tstpad12.MouseDown, Tstpad13.MouseDown, Tstpad14.MouseDown, Tstpad0.MouseDown
        Dim currentTile As Short
        currentTile = CType(sender, TSTPAD).Index
        mTileInfo.IntcurrentTile = currentTile

        If e.Button = MouseButtons.Left And Not CtrL_Down Then
            Me.Cursor = cCursors.customCursors(0)
            TileMouseDown(currentTile, cTile(currentTile).Type, cTile(currentTile).TileHeight, e, True)
        Else
            Dragging = False
            Dim sTOH As String
            sTOH = cTile(currentTile).Tag.ToString
            If sTOH = "Fabric" Then
                mnuTileColor.Visible = True
            Else
                mnuTileColor.Visible = False
            End If
        End If

    End Sub

    Private Sub cTile_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tstpad1.MouseLeave, Tstpad2.MouseLeave, Tstpad3.MouseLeave, Tstpad4.MouseLeave, Tstpad5.MouseLeave, Tstpad6.MouseLeave, Tstpad7.MouseLeave, Tstpad8.MouseLeave, Tstpad9.MouseLeave, Tstpad10.MouseLeave, Tstpad11.MouseLeave, Tstpad12.MouseLeave, Tstpad13.MouseLeave, Tstpad14.MouseLeave, Tstpad0.MouseLeave
        SetToolTips(CType(sender, Control), "", "", ToolTipIcon.None)
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Drag movement is only forwarded while the left button is held and Ctrl is up. Otherwise the
    ''' cursor and status text are updated for hovering or for Ctrl insert mode.
    ''' </summary>
    Private Sub cTile_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Tstpad1.MouseMove, Tstpad2.MouseMove, Tstpad3.MouseMove, Tstpad4.MouseMove, Tstpad5.MouseMove, Tstpad6.MouseMove, Tstpad7.MouseMove, Tstpad8.MouseMove, Tstpad9.MouseMove, Tstpad10.MouseMove, Tstpad11.MouseMove, Tstpad12.MouseMove, Tstpad13.MouseMove, Tstpad14.MouseMove, Tstpad0.MouseMove
        Dim currentTile As Integer
        currentTile = CType(sender, TSTPAD).Index

        If Dragging = True And e.Button = MouseButtons.Left And Not CtrL_Down Then
            TileMouseMove(currentTile)
        Else
            If Not (CtrL_Down) Then
                Me.Cursor = cCursors.customCursors(1)
                Status_Text_Icon("Right click for Options", Nothing)
            Else
                Me.Cursor = InsertStatus(False)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only a drag started by a left press without Ctrl is finished here, with TileEvent True so a
    ''' misplaced tile asks before being deleted.
    ''' </summary>
    Private Sub cTile_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Tstpad1.MouseUp, Tstpad2.MouseUp, Tstpad3.MouseUp, Tstpad4.MouseUp, Tstpad5.MouseUp, Tstpad6.MouseUp, Tstpad7.MouseUp, Tstpad8.MouseUp, Tstpad9.MouseUp, Tstpad10.MouseUp, Tstpad11.MouseUp, Tstpad12.MouseUp, Tstpad13.MouseUp, Tstpad14.MouseUp, Tstpad0.MouseUp
        Dim currentTile As Short
        currentTile = CType(sender, TSTPAD).Index

        If Dragging = True And Not CtrL_Down Then
            TileMouseUp(currentTile, True)    ''TileMouseUp otherwise conflicting with catalogview
            Dragging = False
            Me.Cursor = cCursors.customCursors(1)
        End If
    End Sub

#End Region

#Region "Catalog Mouse down events"
    Private Sub Ex_Tackable_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Tackable.MouseDown

        ' runcatalog is True while TileMouseUp loads catalog data, and presses during that time
        ' are ignored.
        If e.Button = MouseButtons.Left And Not runcatalog Then
            newTile_MouseDown(CInt(CType(sender, PictureBox).Tag), e, TSTPAD.TileTypes.Tackable)
        End If
    End Sub

    Private Sub Ex_Acoustic_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Acoustic4.MouseDown, Ex_Acoustic1.MouseDown, Ex_Acoustic0.MouseDown
        If e.Button = MouseButtons.Left And Not runcatalog Then
            newTile_MouseDown(CInt(CType(sender, PictureBox).Tag), e, TSTPAD.TileTypes.Acoustic)
        End If
    End Sub
    Private Sub Ex_Flintwoo_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_wood6.MouseDown, Ex_wood5.MouseDown, Ex_wood4.MouseDown, Ex_wood3.MouseDown, Ex_wood2.MouseDown, Ex_wood1.MouseDown, Ex_wood0.MouseDown
        If e.Button = MouseButtons.Left And Not runcatalog Then
            newTile_MouseDown(CInt(CType(sender, PictureBox).Tag), e, TSTPAD.TileTypes.Wood)
        End If
    End Sub
    Private Sub Ex_Baseboard_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Baseboard3.MouseDown, Ex_Baseboard2.MouseDown, Ex_Baseboard1.MouseDown
        If e.Button = MouseButtons.Left And Not runcatalog Then
            ' The finish comes from the 13th character of the control name. For Ex_Baseboard2 that
            ' character is "2", which selects finish M.
            Select Case CInt(CType(sender, PictureBox).Name.Substring(12, 1))
                Case 1
                    newTile_MouseDown(CInt(CType(sender, PictureBox).Tag), e, TSTPAD.TileTypes.BaseBoard, , , , TSTPAD.TileFinishStyles.L)
                Case 2
                    newTile_MouseDown(CInt(CType(sender, PictureBox).Tag), e, TSTPAD.TileTypes.BaseBoard, , , , TSTPAD.TileFinishStyles.M)
                Case 3
                    newTile_MouseDown(CInt(CType(sender, PictureBox).Tag), e, TSTPAD.TileTypes.BaseBoard, , , , TSTPAD.TileFinishStyles.F)
            End Select
        End If
    End Sub
    Private Sub Ex_Special_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Special6.MouseDown, Ex_Special5.MouseDown, Ex_Special4.MouseDown, Ex_Special3.MouseDown, Ex_Special2.MouseDown, Ex_Special1.MouseDown, Ex_Special0.MouseDown

        If e.Button = MouseButtons.Left And Not runcatalog Then
            newTile_MouseDown(CInt(CType(sender, PictureBox).Tag), e, TSTPAD.TileTypes.Special)
        End If
    End Sub
    Private Sub Ex_Laminate_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Laminate6.MouseDown, Ex_Laminate5.MouseDown, Ex_Laminate4.MouseDown, Ex_Laminate3.MouseDown, Ex_Laminate2.MouseDown, Ex_Laminate1.MouseDown, Ex_Laminate0.MouseDown
        If e.Button = MouseButtons.Left And Not runcatalog Then
            newTile_MouseDown(CInt(CType(sender, PictureBox).Tag), e, TSTPAD.TileTypes.Laminate)
        End If
    End Sub
    Private Sub Ex_Accessory_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Accessory1.MouseDown, Ex_Accessory0.MouseDown
        If e.Button = MouseButtons.Left And Not runcatalog Then
            newTile_MouseDown(CInt(CType(sender, Windows.Forms.PictureBox).Tag), e, TSTPAD.TileTypes.Accessory)

        End If
    End Sub
#End Region

End Class
