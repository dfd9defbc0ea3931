Imports System.Math
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.IO                           'For working with files

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    '####################################################################################################
    '#   Sub: SnapTileIntoPlace
    '#      Purpose: Place the tiles in the right location.
    '#     
    '#      Parameters:     Index - tile index of the tile to be placed.
    '#                      TileLocation - which wall the tile will be placed on.
    '#
    '#      Returns: 
    '#
    '#   Date:   12/18/06
    '####################################################################################################
    Public Sub SnapTileIntoPlace(ByVal Index As Integer, ByVal TileLocation As TOSPAD.PanelLocations)
        ' First moves the tile to its level on the chosen face, then records that spot as the
        ' tile's current placement. TileMouseUp can later restore the tile to that spot when a
        ' delete is declined.
        With cTile(Index)
            ' Both faces share the same Tile_Level tops and differ only in Left. A location that
            ' is neither face skips positioning, but the bookkeeping below still runs.
            If TileLocation = TOSPAD.PanelLocations.PanelInside Then
                Select Case .Level
                    ' A tile at level 0 leaves the method at once, so it is not moved, not marked
                    ' Placed, and gets no part number or image.
                    Case 0
                        Return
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
                    Case 7
                        .Left = insidePanelLeft
                        .Top = Tile_Level7
                    Case 8
                        .Left = insidePanelLeft
                        .Top = Tile_Level8
                    Case 9
                        .Left = insidePanelLeft
                        .Top = Tile_Level9
                    Case 10
                        .Left = insidePanelLeft
                        ' A level outside 0 to 10 matches no case. Left and Top then stay as they
                        ' are, but the tile is still marked as placed below.
                        .Top = Tile_Level10
                End Select
            ElseIf TileLocation = TOSPAD.PanelLocations.PanelOutside Then
                ' Same rules as the inside branch; only outsidePanelLeft differs.
                Select Case .Level
                    Case 0
                        ' Level 0 returns here too, before anything is recorded.
                        Return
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
                    Case 7
                        .Left = outsidePanelLeft
                        .Top = Tile_Level7
                    Case 8
                        .Left = outsidePanelLeft
                        .Top = Tile_Level8
                    Case 9
                        .Left = outsidePanelLeft
                        .Top = Tile_Level9
                    Case 10
                        .Left = outsidePanelLeft
                        .Top = Tile_Level10
                End Select
            End If

            '' Show the tile after it has been settled in place, even if location, level haven't changed.
            '' this is mostly to fix the problem of the tile disappearing when placed at same location just rotated.
            .Placeable = TOSPAD.PlacementConstants.Place_Default
            ' The Placed* values copy the spot just reached. TileMouseUp copies PlacedLevel and
            ' PlacedLocation back when the user declines to delete a tile.
            .Placed = True
            .Place_Type = .Type
            .PlacedLeft = .Left
            .PlacedTop = .Top
            .PlacedLevel = .Level
            .PlacedLocation = .PanelLocation
            ' The part number is built from the tile height converted to its string form. This
            ' runs before AssignTilePartnumber below, so that call sees the new value.
            .PartNumber = FindPartNumber_Tile(Index, ConvertTileHeight_TH_STR(.TileHeight), "xx")
            ' Levels are 1-based, but the vertical position is 0-based: level 1 gives 0 and level
            ' 10 gives 9.
            .VeritcalPosition = .Level - 1
            .ACADColor = cColor.FindACAD_Color(.ButtonColor)
            ' This must come after Top is set above, because CheckTileStackOnLevel reads the
            ' tile's Top.
            .StackOnLevel = CheckTileStackOnLevel(Index)
            .Visible = True
            .BringToFront()
        End With

        ' These are called after the With block so the helpers see the final level, location and
        ' part number.
        AssignTilePartnumber(Index)
        AssignTileImage(Index)

        ' Clears the two status text items after every snap, including snaps made while restoring
        ' a tile or placing a back tile.
        With StatusBar
            .Items(1).Text = ""
            .Items(2).Text = ""
        End With
    End Sub

    '####################################################################################################
    '#  Sub: TileMouseUp
    '#      Purpose: Stop Tracking the mouse and place the tile in the right location
    '#            
    '#      Parameters: Index - is the tile number
    '#                  TileEvent - tile event, if it's a tile bject or not
    '#
    '#      Returns: 
    '#
    '#   Date: 12/18/06
    '####################################################################################################
    Private Sub TileMouseUp(ByVal Index As Integer, ByVal TileEvent As Boolean)
        ' TileEvent is True when an already placed TOSPAD control is released, and False when a
        ' new tile dragged from a palette is dropped. Only the True case asks before deleting.
        Dim result As MsgBoxResult = MsgBoxResult.No

        ' All the work happens only while a drag is active. A release without a grab only resets
        ' GlazedBackIndex at the end.
        If Dragging = True Then                                                                     'Grabed a tile
            Dragging = False

            ' Place_NotOK means the drop spot was refused. A Placeable value other than NotOK or
            ' OK skips both branches, and only the icon reset runs.
            If cTile(Index).Placeable = TOSPAD.PlacementConstants.Place_NotOK Then
                ' A new tile dropped on a refused spot is discarded without asking. A placed tile
                ' asks for confirmation first.
                If TileEvent Then

                    result = MsgBox("Are you sure you want to delete this tile?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "  Confirm Delete")

                    If result = MsgBoxResult.No Then
                        cTile(Index).Level = cTile(Index).PlacedLevel                               'When Placing a tile put back where it was before.
                        cTile(Index).PanelLocation = cTile(Index).PlacedLocation
                        ' Snapping again re-records the restored level and face as the current
                        ' placement.
                        SnapTileIntoPlace(Index, cTile(Index).PanelLocation)

                        ' If the grabbed tile had a back tile, the back is removed and built again
                        ' from the restored front, so its level and height match the front.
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
                ' Runs after every outcome of a refused drop: deleted, discarded or restored.
                CheckForStrays()

                ' No tile counts as last captured after a refused drop.
                Captured = False
                Captured_Index = 100
            ElseIf cTile(Index).Placeable = TOSPAD.PlacementConstants.Place_OK Then
                ' The tile is snapped first, so Level, PanelLocation and PartNumber are set before
                ' the special-name step below reads PartNumber.
                SnapTileIntoPlace(Index, cTile(Index).PanelLocation)

                If cTile(Index).Type = TOSPAD.TileTypes.Special Then
                    ' A new special tile opens frmInput modally, unless UseSpecialName is set. A
                    ' re-dragged special tile, or one placed while UseSpecialName is set, takes
                    ' its name from the part number.
                    If TileEvent = False And UseSpecialName = False Then
                        'get special name
                        Dim input As New frmInput
                        input.ShowDialog()
                        input.Dispose()
                    Else
                        ' Drops the last four characters. For example, a 10-character part number
                        ' keeps its first 6. The part number needs at least four characters, or
                        ' Substring throws.
                        SpecialTileName = cTile(Index).PartNumber.Substring(0, cTile(Index).PartNumber.Length - 4)     ' Get Special Name from TOSPAD.PartNumber
                    End If

                    ' An empty name discards the tile. This Return also skips part numbering, the
                    ' back tile, the property window, the icon reset and the GlazedBackIndex reset
                    ' at the end.
                    If SpecialTileName = "" Then
                        ClearTile(Index)
                        Return
                    End If
                End If

                'Only get panelBuilder partnumber if tile is instantly placed
                If TileEvent = False Then
                    ' The part number is computed again after special naming. This only happens
                    ' for newly dropped tiles, since re-dragged tiles already got one from
                    ' SnapTileIntoPlace.
                    cTile(Index).PartNumber = FindPartNumber_Tile(Index, ConvertTileHeight_TH_STR(cTile(Index).TileHeight), "xx")

                    If boolCatalogView Then
                        ' runcatalog stays True for the whole lookup, so the palette handlers
                        ' cannot start another drag meanwhile.
                        runcatalog = True
                        'Retrieving new tile information based on a New PartNumber
                        GetCatalogReader(Index, cTile(Index).PartNumber, "36", False, False, False)
                        runcatalog = False
                        ' The finish is worked out again only for doors, and only when the lookup
                        ' reported options (TileON_Counter above 0), because TileFinishStyle reads
                        ' the first option text.
                        If cTile(Index).TileON_Counter > 0 Then
                            If cTile(Index).Type = TOSPAD.TileTypes.Access_Door Or cTile(Index).Type = TOSPAD.TileTypes.Split_Access_Door Then
                                cTile(Index).FinishStyle = TileFinishStyle(Index)
                                ' Repaints the door so the new finish style shows.
                                cTile(Index).Refresh()
                            End If
                        End If
                    Else
                        'Using panelBuilder, not a catalog
                        IncompleteOptions_Tile(Index)
                    End If
                    ' Part number and image are assigned again, because the catalog lookup or the
                    ' option check may have changed the tile's data.
                    AssignTilePartnumber(Index)
                    AssignTileImage(Index)
                End If

                ' Only these three see-through types get a back tile. Any earlier back noted at
                ' press time is cleared first, so one front never ends up with two backs.
                If cTile(Index).Type = TOSPAD.TileTypes.Glazed Or cTile(Index).Type = TOSPAD.TileTypes.Open Or cTile(Index).Type = TOSPAD.TileTypes.Architectural_Glazed Then
                    If GlazedBackIndex <> 100 Then
                        ClearTile(GlazedBackIndex)
                    End If
                    PlaceGlazeOpenBack(Index)
                End If

                ' Shows the properties of the dropped tile and marks it as the last captured tile.
                ' IntcurrentTile then goes back to 100, so palette handlers that use it no longer
                ' point at this tile.
                ShowPropertyWindow(True)
                ShowTileProperties(True, Index)
                CaptureTile(Index)                                              'Set tile as last Captured Tile
                IntcurrentTile = 100
                ' Processes pending window messages before typeChanged is raised.
                Application.DoEvents()
                typeChanged = True
            End If

            ' The red and green drop icons and the status icon are reset whatever the outcome of
            ' the release.
            IconRed = False
            IconGreen = False
            Status_Text_Icon("", My.Resources.Button_Default)
        End If

        ' Reset on every call, including releases without a drag, so an old back index cannot
        ' carry over into the next press.
        GlazedBackIndex = 100
    End Sub

    '####################################################################################################
    '#   Function: CheckTileStackOnLevel(ByVal Index As Integer)
    '#       Purpose:  Used when placing to find 
    '#            
    '#      Parameters: Index- tile being placed
    '#
    '#      Returns: the inside panel level the tile lands on
    '#
    '#   Date:  1/11/07
    '####################################################################################################
    Private Function CheckTileStackOnLevel(ByVal Index As Integer) As Short
        ' Tests inside panels 0 to 4 in order and returns the first visible one whose Top plus
        ' panelTop is at or above the tile's Top. Example: panelTop 10, panel 0 Top 300, panel 1
        ' Top 150, tile Top 200. Then 200 >= 310 fails, 200 >= 160 passes, and the result is 1. A
        ' hidden panel is skipped even when its top would qualify.
        If cTile(Index).Top >= Insidepanel(0).Top + panelTop And Insidepanel(0).Visible Then
            Return 0
        ElseIf cTile(Index).Top >= Insidepanel(1).Top + panelTop And Insidepanel(1).Visible Then
            Return 1
        ElseIf cTile(Index).Top >= Insidepanel(2).Top + panelTop And Insidepanel(2).Visible Then
            Return 2
        ElseIf cTile(Index).Top >= Insidepanel(3).Top + panelTop And Insidepanel(3).Visible Then
            Return 3
        ElseIf cTile(Index).Top >= Insidepanel(4).Top + panelTop And Insidepanel(4).Visible Then
            Return 4
        End If
    End Function

    ''' <summary>
    ''' Builds the back tile for the see-through front at Index. It takes a free slot, copies size,
    ''' level, caption, glazing, pattern, vertical position and colour from the front, maps the type
    ''' to its back type, and then snaps the back into place like any other tile.
    ''' </summary>
    Private Sub PlaceGlazeOpenBack(ByVal Index As Integer)
        Dim tempIndex As Short = FindAvailableTileIndex()
        If tempIndex = 100 Then Return

        With cTile(tempIndex)
            .Enabled = False                                                    'So open back won't be able to be accessed
            .Index = tempIndex
            ' Height and level are copied so the back lines up with the front at the same level.
            .TileHeight = cTile(Index).TileHeight
            .Level = cTile(Index).Level
            ' The back always goes on the inside face, whichever face the front is on.
            .PanelLocation = TOSPAD.PanelLocations.PanelInside
            .Caption = cTile(Index).Caption
            .GlazingStyles = cTile(Index).GlazingStyles
            .Patterns = cTile(Index).Patterns
            .VeritcalPosition = cTile(Index).VeritcalPosition
            ' Only the three see-through types are mapped. TileMouseUp calls this method only for
            ' those types.
            If cTile(Index).Type = TOSPAD.TileTypes.Glazed Then
                .Type = TOSPAD.TileTypes.Glazed_Back
            ElseIf cTile(Index).Type = TOSPAD.TileTypes.Open Then
                .Type = TOSPAD.TileTypes.Open_Back
            ElseIf cTile(Index).Type = TOSPAD.TileTypes.Architectural_Glazed Then
                .Type = TOSPAD.TileTypes.Architectural_Glazed_Back
            End If
            .PartNumber = ""                                                    'Blank out partnumber
            .ButtonColor = cTile(Index).ButtonColor
        End With

        ' Snapping gives the back the same placement bookkeeping as any tile, and it is positioned
        ' from the copied level.
        SnapTileIntoPlace(tempIndex, cTile(tempIndex).PanelLocation)
        ' Runs after the back is in place, as after other placements and deletions.
        CheckForStrays()
    End Sub

    ''' <summary>
    ''' For the two door types, returns W when the first option text ONs(1, 1) contains "Wood"
    ''' (InStr gives 0 when it is absent), and F otherwise. TileMouseDown colours doors with style W
    ''' in the wood colour.
    ''' </summary>
    Private Function TileFinishStyle(ByVal Index As Integer) As TOSPAD.TileFinishStyles
        If cTile(Index).Type = TOSPAD.TileTypes.Access_Door Or cTile(Index).Type = TOSPAD.TileTypes.Split_Access_Door Then
            If InStr(cTile(Index).sifData.ONs(1, 1), "Wood") > 0 Then
                Return TOSPAD.TileFinishStyles.W
            Else
                Return TOSPAD.TileFinishStyles.F
            End If
        End If
    End Function


    '####################################################################################################
    '#  Sub: TileMouseDown
    '#      Purpose: 
    '#            
    '#      Parameters:  
    '#
    '#      Returns: 
    '#
    '#   Date: 8/14/06
    '####################################################################################################
    Private Sub TileMouseDown(ByVal Index As Short, ByVal TP As TOSPAD.TileTypes, ByVal TH As TOSPAD.TileHeights, ByVal e As System.Windows.Forms.MouseEventArgs, ByVal TileEvent As Boolean)
        ' The properties window is cleared first, so even a press that runs out of tiles leaves it
        ' empty.
        ShowTileProperties(False, 0)                                                ' Clear properties window

        ' 100 is the index callers get when no free tile slot is left. The drag is cancelled
        ' before any tile state changes.
        If Index = 100 Then
            MsgBox("Ran out of Elements.", MsgBoxStyle.Information, "Place Element")
            Dragging = False
            Return
        End If

        ' Cleared and then filled only for see-through types, so TileMouseUp knows which back tile
        ' to remove or rebuild.
        GlazedBackIndex = 100                                                       'Clear the GlazedBackIndex

        If cTile(Index).Type = TOSPAD.TileTypes.Architectural_Glazed Or cTile(Index).Type = TOSPAD.TileTypes.Glazed Or cTile(Index).Type = TOSPAD.TileTypes.Open Then
            GlazedBackIndex = FindTile_OppositeSide_Index(Index)                    'Get index of Opposite tile side
        End If

        ' Starts the drag and keeps the negated pointer offset inside the pressed control.
        Dragging = True : mouseX = 0 - e.X : mouseY = 0 - e.Y

        With cTile(Index)
            ' Only a new tile gets its type, own index, default height and visibility here. A
            ' re-dragged tile keeps the values it already has.
            If TileEvent = False Then
                .Type = TP                                                  'Place tile type
                .Index = Index
                .TileHeight = TH                                            'Set default tile size
                .Visible = True
            End If

            ' Raised above the other tiles so it stays visible while dragged.
            .BringToFront()
        End With

        ' The colour is set only for new tiles, so re-dragged tiles keep their colour.
        If TileEvent = False Then
            Select Case TP
                ' Fabric-like types take the colour currently shown in the status bar swatch.
                ' ACADColor is derived again so it always matches ButtonColor.
                Case TOSPAD.TileTypes.Acoustic, TOSPAD.TileTypes.Access_Cover, TOSPAD.TileTypes.Tackable, TOSPAD.TileTypes.Tackable_Square, TOSPAD.TileTypes.Acoustic_Base, TOSPAD.TileTypes.Acoustic_Square, _
                    TOSPAD.TileTypes.Acoustic_Base_Square, TOSPAD.TileTypes.Power, TOSPAD.TileTypes.Power_Square, TOSPAD.TileTypes.Communications_Square, TOSPAD.TileTypes.Communications
                    cTile(Index).ButtonColor = picStatusBarColor.BackColor
                    cTile(Index).ACADColor = cColor.FindACAD_Color(cTile(Index).ButtonColor)
                Case TOSPAD.TileTypes.Access_Door, TOSPAD.TileTypes.Split_Access_Door
                    ' A door whose FinishStyle is W gets the wood colour, and any other door gets
                    ' the swatch colour. Types not listed in either case keep the ButtonColor
                    ' their slot already holds.
                    If cTile(Index).FinishStyle = TOSPAD.TileFinishStyles.W Then
                        cTile(Index).ButtonColor = cColor.tileColorWood
                        cTile(Index).ACADColor = cColor.FindACAD_Color(cTile(Index).ButtonColor)
                    Else
                        cTile(Index).ButtonColor = picStatusBarColor.BackColor
                        cTile(Index).ACADColor = cColor.FindACAD_Color(cTile(Index).ButtonColor)
                    End If
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Starts dragging a new tile from a palette picture box. Index is the box's Tag value, which
    ''' picks the tile height. The optional styles are written into the reserved slot before the
    ''' drag starts.
    ''' </summary>
    Private Sub newTile_MouseDown(ByVal Index As Integer, ByVal e As System.Windows.Forms.MouseEventArgs, ByVal TileType As TOSPAD.TileTypes, _
                                  Optional ByVal Astyle As TOSPAD.TileArchitecturalStyles = TOSPAD.TileArchitecturalStyles.None, _
                                  Optional ByVal GStyle As TOSPAD.TileGlazingStyles = TOSPAD.TileGlazingStyles.None, _
                                  Optional ByVal Pattern As TOSPAD.TilePatterns = TOSPAD.TilePatterns.None, _
                                  Optional ByVal Fstyle As TOSPAD.TileFinishStyles = TOSPAD.TileFinishStyles.None, _
                                  Optional ByVal WhiteBrdOptions As TOSPAD.WhiteBoardOptions = TOSPAD.WhiteBoardOptions.None)

        Me.Cursor = cCursors.customCursors(0)                                                           'custom Cursor 0 is the Hand reading to grab
        ' IntcurrentTile is the slot that palette MouseMove and MouseUp handlers forward to while
        ' this drag lasts.
        IntcurrentTile = FindAvailableTileIndex()                                                       'Get available tile index

        ' 100 means every tile slot is in use, so the method exits before any tile is touched.
        If IntcurrentTile = 100 Then
            Dim Msg As String = "Error - Ran out of Tiles to place."
            MsgBox(Msg, MsgBoxStyle.Information, "  ProjectPanel - Error")
            Exit Sub
        End If

        ' Styles are set before TileMouseDown runs, because it reads FinishStyle to pick a door
        ' colour.
        cTile(IntcurrentTile).Patterns = Pattern
        cTile(IntcurrentTile).ArchitecturalStyles = Astyle
        cTile(IntcurrentTile).GlazingStyles = GStyle
        cTile(IntcurrentTile).FinishStyle = Fstyle
        cTile(IntcurrentTile).WhiteBoardOption = WhiteBrdOptions

        ' Tag values 0 to 7 each map to one height. For example, Tag "4" gives TH_30. Any other
        ' value matches no case: the slot is reserved and its styles are set, but no drag starts.
        Select Case Index
            Case 0  '#90006
                TileMouseDown(IntcurrentTile, TileType, TOSPAD.TileHeights.TH_6, e, False)
            Case 1  '#90015
                TileMouseDown(IntcurrentTile, TileType, TOSPAD.TileHeights.TH_15, e, False)
            Case 2  '#90025
                TileMouseDown(IntcurrentTile, TileType, TOSPAD.TileHeights.TH_24, e, False)
            Case 3  '#90030
                TileMouseDown(IntcurrentTile, TileType, TOSPAD.TileHeights.TH_26, e, False)
            Case 4  '#90030 or 90038
                TileMouseDown(IntcurrentTile, TileType, TOSPAD.TileHeights.TH_30, e, False)
            Case 5  '#1932
                TileMouseDown(IntcurrentTile, TileType, TOSPAD.TileHeights.TH_32, e, False)
            Case 6  '#90036 or 92146 120000
                TileMouseDown(IntcurrentTile, TileType, TOSPAD.TileHeights.TH_36, e, False)
            Case 7  '#1945 or 1942
                TileMouseDown(IntcurrentTile, TileType, TOSPAD.TileHeights.TH_45, e, False)
        End Select
    End Sub

    '####################################################################################################
    '#  Sub: cTile_MouseDown (Hadles all TOSPAD Tiles)
    '#      Purpose: 
    '#            
    '#      Parameters:  
    '#
    '#      Returns: 
    '#
    '#   Date: 8/14/06
    '####################################################################################################
    Private Sub cTile_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
    Tospad0.MouseDown, Tospad1.MouseDown, Tospad2.MouseDown, Tospad3.MouseDown, Tospad4.MouseDown, Tospad5.MouseDown, Tospad6.MouseDown, Tospad7.MouseDown, _
    Tospad8.MouseDown, Tospad9.MouseDown, Tospad10.MouseDown, Tospad11.MouseDown, Tospad12.MouseDown, Tospad13.MouseDown, Tospad14.MouseDown

        ' The index comes from the control's own Index property, so one handler serves Tospad0 to
        ' Tospad14.
        Dim index As Short = DirectCast(sender, TOSPAD).Index
        Dim Group As String

        ' IntcurrentTile follows the pressed tile in every branch, including right clicks.
        IntcurrentTile = index                  'Set Current Tile Index

        ' A plain left press drags the placed tile again. TileEvent True makes TileMouseDown keep
        ' the tile's existing type, height and colour.
        If e.Button = MouseButtons.Left And Not CtrL_Down Then
            Me.Cursor = cCursors.customCursors(0)                                               'custom Cursor 0 is the Hand reading to grab
            TileMouseDown(index, cTile(index).Type, cTile(index).TileHeight, e, True)           'Track as if tile was placed on screen
        Else
            ' A right press, or any press with Ctrl held, cancels dragging. The tile colour menu
            ' item is shown only for tiles whose Tag is "Fabric".
            Dragging = False

            Group = cTile(index).Tag.ToString()
            If Group = "Fabric" Then
                mnuTileColor.Visible = True
            Else
                mnuTileColor.Visible = False
            End If
        End If
    End Sub

    '####################################################################################################
    '#  Sub: cTile_MouseLeave (All TOSPAD Tiles)
    '#      Purpose: 
    '#            
    '#      Parameters:  
    '#
    '#      Returns: 
    '#
    '#   Date: 8/14/06
    '####################################################################################################

    Private Sub cTile_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
     Tospad0.MouseLeave, Tospad1.MouseLeave, Tospad2.MouseLeave, Tospad3.MouseLeave, Tospad4.MouseLeave, Tospad5.MouseLeave, Tospad6.MouseLeave, Tospad7.MouseLeave, _
    Tospad8.MouseLeave, Tospad9.MouseLeave, Tospad10.MouseLeave, Tospad11.MouseLeave, Tospad12.MouseLeave, Tospad13.MouseLeave, Tospad14.MouseLeave

        ' Resets the cursor and clears the tooltip when the pointer leaves any placed tile.
        Me.Cursor = Cursors.Default

        SetToolTips(CType(sender, Control), "", "", ToolTipIcon.None)
    End Sub

    Private Sub cTile_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
    Tospad0.MouseMove, Tospad1.MouseMove, Tospad2.MouseMove, Tospad3.MouseMove, Tospad4.MouseMove, Tospad5.MouseMove, Tospad6.MouseMove, Tospad7.MouseMove, _
    Tospad8.MouseMove, Tospad9.MouseMove, Tospad10.MouseMove, Tospad11.MouseMove, Tospad12.MouseMove, Tospad13.MouseMove, Tospad14.MouseMove

        ' Windows Forms keeps mouse capture on the pressed control, so moves during a drag of a
        ' placed tile arrive here.
        Dim index As Integer = DirectCast(sender, TOSPAD).Index

        '###########################################################
        '#  If Tile is not placed move tile to new location
        '###########################################################
        If Dragging = True And e.Button = MouseButtons.Left And Not CtrL_Down Then       'Grabed a tile
            ' Forwards to TileMouseMove with the tile's own index.
            TileMouseMove(index)

            '###########################################################
            '#  If Dragging error or MouseUp OR CTRL NOT DOWN
            '###########################################################
        ElseIf Not CtrL_Down Then
            ' When not dragging, the status bar tells whether the tile's options are still
            ' incomplete.
            Me.Cursor = cCursors.customCursors(1)                                                           'custom Cursor 1 is the small rectangle
            If cTile(index).Complete = False Then
                Status_Text_Icon("Option Incomplete. Right click for Options", Nothing)
            Else
                Status_Text_Icon("Right click for changing options", Nothing)
            End If

            '##################################################################################
            '#  If Ctrl then toggle Tile on and off to selected paint brush in Toolbox
            '#  or change option once Tile is placed.
            '##################################################################################
        Else
            ' With Ctrl held, the cursor comes from InsertStatus(False).
            Me.Cursor = InsertStatus(False)
        End If
    End Sub

    '####################################################################################################
    '#  Sub: cTile_MouseUp (All TOSPAD Tiles)
    '#      Purpose: 
    '#            
    '#      Parameters:  
    '#
    '#      Returns: 
    '#
    '#   Date: 8/14/06
    '####################################################################################################
    Private Sub cTile_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
    Tospad0.MouseUp, Tospad1.MouseUp, Tospad2.MouseUp, Tospad3.MouseUp, Tospad4.MouseUp, Tospad5.MouseUp, Tospad6.MouseUp, Tospad7.MouseUp, _
    Tospad8.MouseUp, Tospad9.MouseUp, Tospad10.MouseUp, Tospad11.MouseUp, Tospad12.MouseUp, Tospad13.MouseUp, Tospad14.MouseUp

        ' The released tile's own index is used, because capture keeps the release on the control
        ' that was pressed.
        Dim index As Short = DirectCast(sender, TOSPAD).Index

        ' A release with Ctrl held is ignored. TileEvent True means a refused drop asks before
        ' deleting the tile.
        If Dragging And Not CtrL_Down Then
            TileMouseUp(index, True)
            Dragging = False
        End If
    End Sub

    '####################################################################################################
    '#  Sub: Ex_Special_. MouseDown (All TOSPAD Special Tiles)
    '#      Purpose: 
    '#            
    '#      Parameters:  
    '#
    '#      Returns: 
    '#
    '#   Date: 8/14/06
    '####################################################################################################

    Private Sub Ex_Specia0_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
    Ex_Specia0.MouseDown, Ex_Special1.MouseDown, Ex_Special2.MouseDown, Ex_Special3.MouseDown, Ex_Special4.MouseDown, Ex_Special5.MouseDown, Ex_Special6.MouseDown, Ex_Special7.MouseDown

        ' Only left presses start a drag, and only while no catalog lookup is running. The Tag
        ' gives the height slot, and the type is always Special, so TileMouseUp asks for a special
        ' name.
        If e.Button = MouseButtons.Left And runcatalog = False Then
            newTile_MouseDown(ConvertStrToInt(CType(sender, PictureBox).Tag.ToString()), e, TOSPAD.TileTypes.Special)
        End If
    End Sub

    '####################################################################################################
    '#  Sub: Ex_Acoustic_. MouseDown (All TOSPAD Acoustic Tiles)
    '#      Purpose: 
    '#            
    '#      Parameters:  
    '#
    '#      Returns: 
    '#
    '#   Date: 8/14/06
    '####################################################################################################
    Private Sub Ex_Acoustic_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
    Ex_Acoustic0.MouseDown, Ex_Acoustic1.MouseDown, Ex_Acoustic2.MouseDown, Ex_Acoustic3.MouseDown, Ex_Acoustic4.MouseDown, Ex_Acoustic6.MouseDown, Ex_Acoustic7.MouseDown

        ' Same flow for acoustic tiles. Acoustic is one of the fabric-like types, so the new tile
        ' takes the status bar colour.
        If e.Button = MouseButtons.Left And runcatalog = False Then
            newTile_MouseDown(ConvertStrToInt(CType(sender, PictureBox).Tag.ToString()), e, TOSPAD.TileTypes.Acoustic)
        End If
    End Sub

    '####################################################################################################
    '#  Sub: Ex_Acoustic_. MouseLeave (All TOSPAD Acoustic Tiles)
    '#      Purpose: 
    '#            
    '#      Parameters:  
    '#
    '#      Returns: 
    '#
    '#   Date: 8/14/06
    '####################################################################################################
    Private Sub Ex_Acoustic_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    Ex_Acoustic0.MouseLeave, Ex_Acoustic1.MouseLeave, Ex_Acoustic2.MouseLeave, Ex_Acoustic3.MouseLeave, Ex_Acoustic4.MouseLeave, Ex_Acoustic6.MouseLeave, Ex_Acoustic7.MouseLeave, _
    Ex_Specia0.MouseLeave, Ex_Special1.MouseLeave, Ex_Special2.MouseLeave, Ex_Special3.MouseLeave, Ex_Special4.MouseLeave, Ex_Special5.MouseLeave, Ex_Special6.MouseLeave, Ex_Special7.MouseLeave

        ' Shared by the acoustic and special palette boxes. It only resets the cursor.
        Me.Cursor = Cursors.Default
    End Sub

    '####################################################################################################
    '#  Sub: Ex_Acoustic_. MouseMove (All TOSPAD Acoustic Tiles)
    '#      Purpose: 
    '#            
    '#      Parameters:  
    '#
    '#      Returns: 
    '#
    '#   Date: 8/14/06
    '####################################################################################################
    Private Sub Ex_Acoustic_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
    Ex_Acoustic0.MouseMove, Ex_Acoustic1.MouseMove, Ex_Acoustic2.MouseMove, Ex_Acoustic3.MouseMove, Ex_Acoustic4.MouseMove, Ex_Acoustic6.MouseMove, Ex_Acoustic7.MouseMove, _
    Ex_Specia0.MouseMove, Ex_Special1.MouseMove, Ex_Special2.MouseMove, Ex_Special3.MouseMove, Ex_Special4.MouseMove, Ex_Special5.MouseMove, Ex_Special6.MouseMove, Ex_Special7.MouseMove

        ' The pressed palette box keeps mouse capture, so drag moves arrive here rather than on
        ' the tile. They are forwarded using IntcurrentTile, which newTile_MouseDown set at press
        ' time.
        If Dragging = True Then                                         'Grabed a tile
            TileMouseMove(IntcurrentTile)
        ElseIf runcatalog = True Then
            Me.Cursor = Cursors.Default
        Else
            Me.Cursor = cCursors.customCursors(1)                                                           'custom Cursor 1 is the small rectangle
        End If
    End Sub

    '####################################################################################################
    '#  Sub: Ex_Acoustic_. MouseUp (All TOSPAD Acoustic Tiles)
    '#      Purpose: 
    '#            
    '#      Parameters:  
    '#
    '#      Returns: 
    '#
    '#   Date: 8/14/06
    '####################################################################################################
    Private Sub Ex_Acoustic_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
    Ex_Acoustic0.MouseUp, Ex_Acoustic1.MouseUp, Ex_Acoustic2.MouseUp, Ex_Acoustic3.MouseUp, Ex_Acoustic4.MouseUp, Ex_Acoustic6.MouseUp, Ex_Acoustic7.MouseUp, _
    Ex_Specia0.MouseUp, Ex_Special1.MouseUp, Ex_Special2.MouseUp, Ex_Special3.MouseUp, Ex_Special4.MouseUp, Ex_Special5.MouseUp, Ex_Special6.MouseUp, Ex_Special7.MouseUp


        ' The release also arrives at the palette box, so the tile comes from IntcurrentTile.
        ' TileEvent False means a refused drop discards the tile without asking.
        Dim index As Short = IntcurrentTile

        If Dragging Then                                                'Grabed a tile
            TileMouseUp(index, False)
        End If
    End Sub

    '####################################################################################################
    '#  Sub: Ex_AcousticBase_SquarePro_. MouseDown (All TOSPAD AcousticBase_SquarePro Tiles)
    '#      Purpose: 
    '#            
    '#      Parameters:  
    '#
    '#      Returns: 
    '#
    '#   Date: 8/14/06
    '####################################################################################################
    Private Sub Ex_AcousticBase_SquarePro_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
    Ex_AcousticBase_SquarePro3.MouseDown, Ex_AcousticBase_SquarePro5.MouseDown

        ' Starts an Acoustic_Base_Square tile. This is a fabric-like type, so it takes the status
        ' bar colour.
        If e.Button = MouseButtons.Left And runcatalog = False Then
            newTile_MouseDown(ConvertStrToInt(CType(sender, PictureBox).Tag.ToString()), e, TOSPAD.TileTypes.Acoustic_Base_Square)
        End If
    End Sub

    '####################################################################################################
    '#  Sub: Ex_AcousticBase_SquarePro_. MouseLeave (All TOSPAD AcousticBase_SquarePro Tiles)
    '#      Purpose: 
    '#            
    '#      Parameters:  
    '#
    '#      Returns: 
    '#
    '#   Date: 8/14/06
    '####################################################################################################
    Private Sub Ex_AcousticBase_SquarePro_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    Ex_AcousticBase_SquarePro3.MouseLeave, Ex_AcousticBase_SquarePro5.MouseLeave

        ' Only the cursor is reset when the pointer leaves these palette boxes.
        Me.Cursor = Cursors.Default
    End Sub

    '####################################################################################################
    '#  Sub: Ex_AcousticBase_SquarePro_. MouseMove (All TOSPAD AcousticBase_SquarePro Tiles)
    '#      Purpose: 
    '#            
    '#      Parameters:  
    '#
    '#      Returns: 
    '#
    '#   Date: 8/14/06
    '####################################################################################################
    Private Sub Ex_AcousticBase_SquarePro_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
    Ex_AcousticBase_SquarePro3.MouseMove, Ex_AcousticBase_SquarePro5.MouseMove

        ' Forwards drag moves to the tile being dragged, because the palette box holds the
        ' capture.
        If Dragging = True Then                                 'Grabed a tile
            TileMouseMove(IntcurrentTile)
        ElseIf runcatalog = True Then
            Me.Cursor = Cursors.Default
        Else
            Me.Cursor = cCursors.customCursors(1)                                                           'custom Cursor 1 is the small rectangle
        End If
    End Sub

    '####################################################################################################
    '#  Sub: Ex_AcousticBase_SquarePro_. MouseUp (All TOSPAD AcousticBase_SquarePro Tiles)
    '#      Purpose: 
    '#            
    '#      Parameters:  
    '#
    '#      Returns: 
    '#
    '#   Date: 8/14/06
    '####################################################################################################
    Private Sub Ex_AcousticBase_SquarePro_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
    Ex_AcousticBase_SquarePro3.MouseUp, Ex_AcousticBase_SquarePro5.MouseUp

        ' Drops the tile reserved at press time, with no delete confirmation.
        Dim index As Short = IntcurrentTile

        If Dragging Then        'Grabed a tile
            TileMouseUp(index, False)
        End If
    End Sub

    '####################################################################################################
    '#  Sub: Ex_Acoustic_Base_. MouseDown (All TOSPAD Acoustic_Base Tiles)
    '#      Purpose: 
    '#            
    '#      Parameters:  
    '#
    '#      Returns: 
    '#
    '#   Date: 8/14/06
    '####################################################################################################
    Private Sub Ex_Acoustic_Base_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
    Ex_Acoustic_Base3.MouseDown, Ex_Acoustic_Base5.MouseDown

        ' Starts an Acoustic_Base tile from one of the two base palette boxes, with the height
        ' taken from the Tag.
        If e.Button = MouseButtons.Left And runcatalog = False Then
            newTile_MouseDown(ConvertStrToInt(CType(sender, PictureBox).Tag.ToString()), e, TOSPAD.TileTypes.Acoustic_Base)
        End If
    End Sub

    '####################################################################################################
    '#  Sub: Ex_Acoustic_Base_. MouseLeave (All TOSPAD Acoustic_Base Tiles)
    '#      Purpose: 
    '#            
    '#      Parameters:  
    '#
    '#      Returns: 
    '#
    '#   Date: 8/14/06
    '####################################################################################################
    Private Sub Ex_Acoustic_Base_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    Ex_Acoustic_Base3.MouseLeave, Ex_Acoustic_Base5.MouseLeave

        ' Resets the cursor on leaving a base palette box.
        Me.Cursor = Cursors.Default
    End Sub

    '####################################################################################################
    '#  Sub: Ex_Acoustic_Base_. MouseMove (All TOSPAD Acoustic_Base Tiles)
    '#      Purpose: 
    '#            
    '#      Parameters:  
    '#
    '#      Returns: 
    '#
    '#   Date: 8/14/06
    '####################################################################################################
    Private Sub Ex_Acoustic_Base_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
    Ex_Acoustic_Base3.MouseMove, Ex_Acoustic_Base5.MouseMove

        ' During a drag, moves go to IntcurrentTile. Otherwise the cursor shows whether a lookup
        ' blocks new drags.
        If Dragging = True Then                                 'Grabed a tile
            TileMouseMove(IntcurrentTile)
        ElseIf runcatalog = True Then
            Me.Cursor = Cursors.Default
        Else
            Me.Cursor = cCursors.customCursors(1)                                                           'custom Cursor 1 is the small rectangle
        End If
    End Sub

    '####################################################################################################
    '#  Sub: Ex_Acoustic_Base_. MouseUp (All TOSPAD Acoustic_Base Tiles)
    '#      Purpose: 
    '#            
    '#      Parameters:  
    '#
    '#      Returns: 
    '#
    '#   Date: 8/14/06
    '####################################################################################################
    Private Sub Ex_Acoustic_Base_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
    Ex_Acoustic_Base3.MouseUp, Ex_Acoustic_Base5.MouseUp

        ' The release places or discards the tile reserved at press time.
        Dim index As Short = IntcurrentTile

        If Dragging Then    'Grabed a tile
            TileMouseUp(index, False)
        End If
    End Sub

    '####################################################################################################
    '#  Sub: Ex_Acoustic_SquarePro_. MouseDown (All TOSPAD Acoustic_SquarePro Tiles)
    '#      Purpose: 
    '#            
    '#      Parameters:  
    '#
    '#      Returns: 
    '#
    '#   Date: 8/14/06
    '####################################################################################################
    Private Sub Ex_Acoustic_SquarePro_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
    Ex_Acoustic_SquarePro0.MouseDown, Ex_Acoustic_SquarePro1.MouseDown, Ex_Acoustic_SquarePro2.MouseDown, Ex_Acoustic_SquarePro4.MouseDown, Ex_Acoustic_SquarePro6.MouseDown, Ex_Acoustic_SquarePro7.MouseDown

        ' Starts an Acoustic_Square tile. It is fabric-like, so it takes the swatch colour.
        If e.Button = MouseButtons.Left And runcatalog = False Then
            newTile_MouseDown(ConvertStrToInt(CType(sender, PictureBox).Tag.ToString()), e, TOSPAD.TileTypes.Acoustic_Square)
        End If
    End Sub
    '####################################################################################################
    '#  Sub: Ex_Acoustic_SquarePro_. MouseLeave (All TOSPAD Acoustic_SquarePro Tiles)
    '#      Purpose: 
    '#            
    '#      Parameters:  
    '#
    '#      Returns: 
    '#
    '#   Date: 8/14/06
    '####################################################################################################
    Private Sub Ex_Acoustic_SquarePro_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    Ex_Acoustic_SquarePro0.MouseLeave, Ex_Acoustic_SquarePro1.MouseLeave, Ex_Acoustic_SquarePro2.MouseLeave, Ex_Acoustic_SquarePro4.MouseLeave, Ex_Acoustic_SquarePro6.MouseLeave, Ex_Acoustic_SquarePro7.MouseLeave

        ' Resets the cursor on leaving these palette boxes.
        Me.Cursor = Cursors.Default

    End Sub
    '####################################################################################################
    '#  Sub: Ex_Acoustic_SquarePro_. MouseMove (All TOSPAD Acoustic_SquarePro Tiles)
    '#      Purpose: 
    '#            
    '#      Parameters:  
    '#
    '#      Returns: 
    '#
    '#   Date: 8/14/06
    '####################################################################################################
    Private Sub Ex_Acoustic_SquarePro_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
    Ex_Acoustic_SquarePro0.MouseMove, Ex_Acoustic_SquarePro1.MouseMove, Ex_Acoustic_SquarePro2.MouseMove, Ex_Acoustic_SquarePro4.MouseMove, Ex_Acoustic_SquarePro6.MouseMove, Ex_Acoustic_SquarePro7.MouseMove

        ' Forwards drag moves to the captured drag's tile slot.
        If Dragging = True Then                                 'Grabed a tile
            TileMouseMove(IntcurrentTile)
        ElseIf runcatalog = True Then
            Me.Cursor = Cursors.Default
        Else
            Me.Cursor = cCursors.customCursors(1)                                                           'custom Cursor 1 is the small rectangle
        End If
    End Sub

    '####################################################################################################
    '#  Sub: Ex_Acoustic_SquarePro_. MouseUp (All TOSPAD Acoustic_SquarePro Tiles)
    '#      Purpose: 
    '#            
    '#      Parameters:  
    '#
    '#      Returns: 
    '#
    '#   Date: 8/14/06
    '####################################################################################################
    Private Sub Ex_Acoustic_SquarePro_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
    Ex_Acoustic_SquarePro0.MouseUp, Ex_Acoustic_SquarePro1.MouseUp, Ex_Acoustic_SquarePro2.MouseUp, Ex_Acoustic_SquarePro4.MouseUp, Ex_Acoustic_SquarePro6.MouseUp, Ex_Acoustic_SquarePro7.MouseUp

        ' Ends the drag of the new square tile through the shared release path.
        Dim index As Short = IntcurrentTile

        If Dragging Then    'Grabed a tile
            TileMouseUp(index, False)
        End If
    End Sub

    '####################################################################################################
    '#  Sub: Ex_Flintwoo_. MouseDown (All TOSPAD Flintwoo Tiles)
    '#      Purpose: 
    '#            
    '#      Parameters:  
    '#
    '#      Returns: 
    '#
    '#   Date: 8/14/06
    '####################################################################################################
    Private Sub Ex_Flintwoo_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
    Ex_Flintwoo3.MouseDown, Ex_Flintwood0.MouseDown, Ex_Flintwood1.MouseDown

        ' Starts a Flintwood tile. Flintwood is in neither colour list in TileMouseDown, so it
        ' keeps whatever ButtonColor its slot holds.
        If e.Button = MouseButtons.Left And runcatalog = False Then
            newTile_MouseDown(ConvertStrToInt(CType(sender, PictureBox).Tag.ToString()), e, TOSPAD.TileTypes.Flintwood)
        End If
    End Sub

    '####################################################################################################
    '#  Sub: Ex_Flintwoo_. MouseLeave (All TOSPAD Flintwoo Tiles)
    '#      Purpose: 
    '#            
    '#      Parameters:  
    '#
    '#      Returns: 
    '#
    '#   Date: 8/14/06
    '####################################################################################################
    Private Sub Ex_Flintwoo_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    Ex_Flintwoo3.MouseLeave, Ex_Flintwood0.MouseLeave, Ex_Flintwood1.MouseLeave

        ' Resets the cursor on leaving a Flintwood palette box.
        Me.Cursor = Cursors.Default
    End Sub

    '####################################################################################################
    '#  Sub: Ex_Flintwoo_. MouseMove (All TOSPAD Flintwoo Tiles)
    '#      Purpose: 
    '#            
    '#      Parameters:  
    '#
    '#      Returns: 
    '#
    '#   Date: 8/14/06
    '####################################################################################################
    Private Sub Ex_Flintwoo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
    Ex_Flintwoo3.MouseMove, Ex_Flintwood0.MouseMove, Ex_Flintwood1.MouseMove

        ' Forwards drag moves to IntcurrentTile while a Flintwood tile is dragged.
        If Dragging = True Then     'Grabed a tile
            TileMouseMove(IntcurrentTile)
        ElseIf runcatalog = True Then
            Me.Cursor = Cursors.Default
        Else
            Me.Cursor = cCursors.customCursors(1)                                                           'custom Cursor 1 is the small rectangle
        End If
    End Sub

    '####################################################################################################
    '#  Sub: Ex_Flintwoo_. MouseUp (All TOSPAD Flintwoo Tiles)
    '#      Purpose: 
    '#            
    '#      Parameters:  
    '#
    '#      Returns: 
    '#
    '#   Date: 8/14/06
    '####################################################################################################
    Private Sub Ex_Flintwoo_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
    Ex_Flintwoo3.MouseUp, Ex_Flintwood0.MouseUp, Ex_Flintwood1.MouseUp

        ' Ends the Flintwood drag through TileMouseUp with TileEvent False.
        Dim index As Short = IntcurrentTile

        If Dragging Then    'Grabed a tile
            TileMouseUp(index, False)
        End If
    End Sub

    '####################################################################################################
    '#  Sub: Ex_Whiteboard_. MouseDown (All TOSPAD Whiteboard Tiles)
    '#      Purpose: 
    '#            
    '#      Parameters:  
    '#
    '#      Returns: 
    '#
    '#   Date: 8/14/06
    '####################################################################################################
    Private Sub Ex_Whiteboard_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
    Ex_Whiteboard1.MouseDown, Ex_Whiteboard2.MouseDown, Ex_Whiteboard3.MouseDown, Ex_Whiteboard4.MouseDown, Ex_Whiteboard5.MouseDown, Ex_Whiteboard6.MouseDown, _
    Ex_Whiteboard7.MouseDown, Ex_Whiteboard8.MouseDown

        ' The Tag still picks the height. The whiteboard option comes from the box name instead.
        If e.Button = MouseButtons.Left And runcatalog = False Then

            Dim sName As String = CType(sender, PictureBox).Name
            ' "Ex_Whiteboard" is 13 characters long, so this takes the digit right after it. For
            ' example, "Ex_Whiteboard5" gives "5", which selects SN.
            sName = sName.Substring(13, 1)
            ' Each option is shared by a pair of boxes, such as 1 and 2 for NN. A character
            ' outside 1 to 8 starts no drag.
            Select Case sName
                Case "2", "1"
                    newTile_MouseDown(ConvertStrToInt(CType(sender, PictureBox).Tag.ToString()), e, TOSPAD.TileTypes.Whiteboard, , , , , TOSPAD.WhiteBoardOptions.NN)
                Case "3", "4"
                    newTile_MouseDown(ConvertStrToInt(CType(sender, PictureBox).Tag.ToString()), e, TOSPAD.TileTypes.Whiteboard, , , , , TOSPAD.WhiteBoardOptions.NT)
                Case "5", "6"
                    newTile_MouseDown(ConvertStrToInt(CType(sender, PictureBox).Tag.ToString()), e, TOSPAD.TileTypes.Whiteboard, , , , , TOSPAD.WhiteBoardOptions.SN)
                Case "7", "8"
                    newTile_MouseDown(ConvertStrToInt(CType(sender, PictureBox).Tag.ToString()), e, TOSPAD.TileTypes.Whiteboard, , , , , TOSPAD.WhiteBoardOptions.ST)
            End Select
        End If
    End Sub

    '####################################################################################################
    '#  Sub: Ex_Whiteboard_. MouseLeave (All TOSPAD Whiteboard Tiles)
    '#      Purpose: 
    '#            
    '#      Parameters:  
    '#
    '#      Returns: 
    '#
    '#   Date: 8/14/06
    '####################################################################################################
    Private Sub Ex_Whiteboard_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    Ex_Whiteboard1.MouseLeave, Ex_Whiteboard2.MouseLeave, Ex_Whiteboard3.MouseLeave, Ex_Whiteboard4.MouseLeave, Ex_Whiteboard5.MouseLeave, Ex_Whiteboard6.MouseLeave, _
    Ex_Whiteboard7.MouseLeave, Ex_Whiteboard8.MouseLeave

        ' Resets the cursor on leaving a whiteboard palette box.
        Me.Cursor = Cursors.Default
    End Sub

    '####################################################################################################
    '#  Sub: Ex_Whiteboard_. MouseMove (All TOSPAD Whiteboard Tiles)
    '#      Purpose: 
    '#            
    '#      Parameters:  
    '#
    '#      Returns: 
    '#
    '#   Date: 8/14/06
    '####################################################################################################
    Private Sub Ex_Whiteboard_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
    Ex_Whiteboard1.MouseMove, Ex_Whiteboard2.MouseMove, Ex_Whiteboard3.MouseMove, Ex_Whiteboard4.MouseMove, Ex_Whiteboard5.MouseMove, Ex_Whiteboard6.MouseMove, _
    Ex_Whiteboard7.MouseMove, Ex_Whiteboard8.MouseMove

        ' Forwards whiteboard drag moves to the tile reserved at press time.
        If Dragging = True Then     'Grabed a tile
            TileMouseMove(IntcurrentTile)
        ElseIf runcatalog = True Then
            Me.Cursor = Cursors.Default
        Else
            Me.Cursor = cCursors.customCursors(1)                                                           'custom Cursor 1 is the small rectangle
        End If
    End Sub

    '####################################################################################################
    '#  Sub: Ex_Whiteboard_. MouseUp (All TOSPAD Whiteboard Tiles)
    '#      Purpose: 
    '#            
    '#      Parameters:  
    '#
    '#      Returns: 
    '#
    '#   Date: 8/14/06
    '####################################################################################################
    Private Sub Ex_Whiteboard_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
    Ex_Whiteboard1.MouseUp, Ex_Whiteboard2.MouseUp, Ex_Whiteboard3.MouseUp, Ex_Whiteboard4.MouseUp, Ex_Whiteboard5.MouseUp, Ex_Whiteboard6.MouseUp, _
    Ex_Whiteboard7.MouseUp, Ex_Whiteboard8.MouseUp

        ' Ends the whiteboard drag. The WhiteBoardOption set at press time stays on the placed
        ' tile.
        Dim index As Short = IntcurrentTile

        If Dragging Then    'Grabed a tile
            TileMouseUp(index, False)
        End If
    End Sub

    '####################################################################################################
    '#  Sub: Ex_Accessory_. MouseDown (All TOSPAD Accessory Tiles)
    '#      Purpose: 
    '#            
    '#      Parameters:  
    '#
    '#      Returns: 
    '#
    '#   Date: 8/14/06
    '####################################################################################################
    Private Sub Ex_Accessory_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
    Ex_Accessory0.MouseDown, Ex_Accessory1.MouseDown

        ' Starts an Accessory tile. Its type is not in TileMouseDown's colour lists, so its slot
        ' colour is kept.
        If e.Button = MouseButtons.Left And runcatalog = False Then
            newTile_MouseDown(ConvertStrToInt(CType(sender, PictureBox).Tag.ToString()), e, TOSPAD.TileTypes.Accessory)
        End If
    End Sub

    '####################################################################################################
    '#  Sub: Ex_Accessory_. MouseLeave (All TOSPAD Accessory Tiles)
    '#      Purpose: 
    '#            
    '#      Parameters:  
    '#
    '#      Returns: 
    '#
    '#   Date: 8/14/06
    '####################################################################################################
    Private Sub Ex_Accessory_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
    Ex_Accessory0.MouseLeave, Ex_Accessory1.MouseLeave

        ' Resets the cursor on leaving an accessory palette box.
        Me.Cursor = Cursors.Default
    End Sub

    '####################################################################################################
    '#  Sub: Ex_Accessory_. MouseMove (All TOSPAD Accessory Tiles)
    '#      Purpose: 
    '#            
    '#      Parameters:  
    '#
    '#      Returns: 
    '#
    '#   Date: 8/14/06
    '####################################################################################################
    Private Sub Ex_Accessory_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
    Ex_Accessory0.MouseMove, Ex_Accessory1.MouseMove

        ' Forwards drag moves while an accessory tile is held. The runcatalog check shows the
        ' default cursor during a lookup.
        If Dragging = True Then                                 'Grabed a tile
            TileMouseMove(IntcurrentTile)
        ElseIf runcatalog = True Then
            Me.Cursor = Cursors.Default
        Else
            Me.Cursor = cCursors.customCursors(1)                                                           'custom Cursor 1 is the small rectangle
        End If
    End Sub

End Class
