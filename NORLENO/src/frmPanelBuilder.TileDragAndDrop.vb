Option Strict Off
Option Explicit On
Imports System
Imports Microsoft.VisualBasic
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every mouse move during a drag and does two things in order: it judges whether the
    ''' tile may be dropped where it now sits, then moves it after the cursor while keeping it
    ''' inside the work area.
    ''' </summary>
    Private Sub TileMouseMove(ByVal Index As Integer)

        Dim Ytile As Integer

        Dim Xtile As Integer

        Dim XPanel_Or_Corridor As Integer

        Dim Ycorrectedpanel As Integer

        Dim XPanel As Integer

        ' An Index of 100 means no tile slot could be claimed at mouse-down, so there is nothing
        ' to move.
        If Dragging Then
            If Not Index = 100 Then

                Dim TileLocation As New Point

                ' The cursor is taken in form client coordinates. Adding the negated grab offset
                ' keeps the grab point under the pointer. For example, a cursor at (300,200) on a
                ' tile grabbed at (10,4) gives a target of (292,198).
                TileLocation = Me.PointToClient(MousePosition)

                TileLocation.Offset(mouseX + 2, mouseY + 2)

                ' The right and bottom edges come from the tile's current position, before this
                ' call moves it. Placement is therefore judged on where the previous move left the
                ' tile.
                Xtile = cTile(Index).Left + cTile(Index).Width

                Ytile = cTile(Index).Top + cTile(Index).Height

                ' When panel 0 is of type PT_None, the shared right and bottom limits come from
                ' face 1. Otherwise they come from face 0, with the bottom extended by 18 pixels.
                ' For example, a face 0 Top of 40, Height of 300 and panelTop of 10 give a bottom
                ' limit of 368.
                If cPanel(0).Type = cTLEPanel.PanelTypes.PT_None Then
                    XPanel_Or_Corridor = Outsidepanel(1).Left + Outsidepanel(1).Width + panelLeft
                    Ycorrectedpanel = Outsidepanel(1).Top + Outsidepanel(1).Height + panelTop
                    XPanel = Insidepanel(1).Left + Insidepanel(1).Width + panelLeft

                Else
                    XPanel_Or_Corridor = Outsidepanel(0).Left + Outsidepanel(0).Width + panelLeft
                    Ycorrectedpanel = Outsidepanel(0).Top + Outsidepanel(0).Height + panelTop + 18
                    XPanel = Insidepanel(0).Left + Insidepanel(0).Width + panelLeft
                End If

                ' The inside faces share this bottom limit with the outside faces, but they use
                ' XPanel as their right limit.
                Dim YPanel As Integer = Ycorrectedpanel

                ' The four outside faces are tried in index order, then the four inside faces, and
                ' the first visible face that holds the tile wins. Each test allows 3 pixels of
                ' slack on the left, right and bottom, but the tile's top must lie strictly below
                ' the face's top. Face 0 alone lets the bottom equal the limit plus 3.
                If (Xtile < (XPanel_Or_Corridor + 3)) And (Ytile <= (Ycorrectedpanel + 3)) And (cTile(Index).Left > Outsidepanel(0).Left - 3 + panelLeft) And (cTile(Index).Top > Outsidepanel(0).Top + panelTop) And Outsidepanel(0).Visible = True Then
                    ' CheckIf_OK_ToPlaceTile gets the final say for the outside location; only a
                    ' pass marks the tile Place_OK, which the mouse-up reads.
                    If CheckIf_OK_ToPlaceTile(Index, TLEPAD.PanelLocations.PanelOutside) Then
                        cTile(Index).Placeable = TLEPAD.PlacementConstants.Place_OK
                    Else
                        CanNotPlace(Index)
                    End If

                ElseIf (Xtile < (XPanel_Or_Corridor + 3)) And (Ytile < (Ycorrectedpanel + 3)) And (cTile(Index).Left > Outsidepanel(1).Left - 3 + panelLeft) And (cTile(Index).Top > Outsidepanel(1).Top + panelTop) And Outsidepanel(1).Visible = True Then
                    If CheckIf_OK_ToPlaceTile(Index, TLEPAD.PanelLocations.PanelOutside) Then
                        cTile(Index).Placeable = TLEPAD.PlacementConstants.Place_OK
                    Else
                        CanNotPlace(Index)
                    End If

                ElseIf (Xtile < (XPanel_Or_Corridor + 3)) And (Ytile < (Ycorrectedpanel + 3)) And (cTile(Index).Left > Outsidepanel(2).Left - 3 + panelLeft) And (cTile(Index).Top > Outsidepanel(2).Top + panelTop) And Outsidepanel(2).Visible = True Then
                    If CheckIf_OK_ToPlaceTile(Index, TLEPAD.PanelLocations.PanelOutside) Then
                        cTile(Index).Placeable = TLEPAD.PlacementConstants.Place_OK

                    Else
                        CanNotPlace(Index)
                    End If

                ElseIf (Xtile < (XPanel_Or_Corridor + 3)) And (Ytile < (Ycorrectedpanel + 3)) And (cTile(Index).Left > Outsidepanel(3).Left - 3 + panelLeft) And (cTile(Index).Top > Outsidepanel(3).Top + panelTop) And Outsidepanel(3).Visible = True Then
                    If CheckIf_OK_ToPlaceTile(Index, TLEPAD.PanelLocations.PanelOutside) Then
                        cTile(Index).Placeable = TLEPAD.PlacementConstants.Place_OK

                    Else
                        CanNotPlace(Index)
                    End If

                ElseIf (Xtile < (XPanel + 3)) And (Ytile < (YPanel + 3)) And (cTile(Index).Left > (Insidepanel(0).Left - 3 + panelLeft)) And (cTile(Index).Top > (Insidepanel(0).Top + panelTop)) And Insidepanel(0).Visible = True Then
                    If CheckIf_OK_ToPlaceTile(Index, TLEPAD.PanelLocations.PanelInside) Then
                        cTile(Index).Placeable = TLEPAD.PlacementConstants.Place_OK
                    Else
                        CanNotPlace(Index)
                    End If

                ElseIf (Xtile < (XPanel + 3)) And (Ytile < (YPanel + 3)) And (cTile(Index).Left > (Insidepanel(1).Left - 3 + panelLeft)) And (cTile(Index).Top > (Insidepanel(1).Top + panelTop)) And Insidepanel(1).Visible = True Then
                    If CheckIf_OK_ToPlaceTile(Index, TLEPAD.PanelLocations.PanelInside) Then
                        cTile(Index).Placeable = TLEPAD.PlacementConstants.Place_OK
                    Else
                        CanNotPlace(Index)
                    End If

                ElseIf (Xtile < (XPanel + 3)) And (Ytile < (YPanel + 3)) And (cTile(Index).Left > (Insidepanel(2).Left - 3 + panelLeft)) And (cTile(Index).Top > (Insidepanel(2).Top + panelTop)) And Insidepanel(2).Visible = True Then
                    If CheckIf_OK_ToPlaceTile(Index, TLEPAD.PanelLocations.PanelInside) Then
                        cTile(Index).Placeable = TLEPAD.PlacementConstants.Place_OK
                    Else
                        CanNotPlace(Index)
                    End If


                ElseIf (Xtile < (XPanel + 3)) And (Ytile < (YPanel + 3)) And (cTile(Index).Left > (Insidepanel(3).Left - 3 + panelLeft)) And (cTile(Index).Top > (Insidepanel(3).Top + panelTop)) And Insidepanel(3).Visible = True Then
                    If CheckIf_OK_ToPlaceTile(Index, TLEPAD.PanelLocations.PanelInside) Then
                        cTile(Index).Placeable = TLEPAD.PlacementConstants.Place_OK
                    Else
                        CanNotPlace(Index)
                    End If

                Else
                    CanNotPlace(Index)
                End If
                ' Each edge test looks at both the target point and the tile's current position,
                ' so a tile already past an edge stays pinned to it. The area is bounded by
                ' pnlGroup's left, top and right sides and by the status bar's top. For example, a
                ' group Left of 0 and Width of 800 with a 100-wide tile give a right limit of 700,
                ' so a target X of 750 puts the tile at 700.
                If (TileLocation.X < pnlGroup.Left Or cTile(Index).Left < pnlGroup.Left) Then
                    If (TileLocation.Y < pnlGroup.Top Or cTile(Index).Top < pnlGroup.Top) Then
                        cTile(Index).TileMove(pnlGroup.Left, pnlGroup.Top)
                    Else
                        If (TileLocation.Y > (StatusBar.Top - cTile(Index).Height) Or cTile(Index).Top > (StatusBar.Top - cTile(Index).Height)) Then
                            cTile(Index).TileMove(pnlGroup.Left, StatusBar.Top - cTile(Index).Height)
                        Else
                            cTile(Index).TileMove(pnlGroup.Left, TileLocation.Y)
                        End If
                    End If
                Else
                    If (TileLocation.Y < pnlGroup.Top Or cTile(Index).Top < pnlGroup.Top) Then
                        If (TileLocation.X < pnlGroup.Left Or cTile(Index).Left < pnlGroup.Left) Then
                            cTile(Index).TileMove(pnlGroup.Left, pnlGroup.Top)
                        Else
                            If (TileLocation.X > (pnlGroup.Width + pnlGroup.Left - cTile(Index).Width) Or cTile(Index).Left > (pnlGroup.Width + pnlGroup.Left - cTile(Index).Width)) Then
                                cTile(Index).TileMove(pnlGroup.Width + pnlGroup.Left - cTile(Index).Width, pnlGroup.Top)
                            Else
                                cTile(Index).TileMove(TileLocation.X, pnlGroup.Top)
                            End If
                        End If
                    Else
                        If (TileLocation.Y > (StatusBar.Top - cTile(Index).Height) Or cTile(Index).Top > (StatusBar.Top - cTile(Index).Height)) Then
                            If (TileLocation.X > (pnlGroup.Width + pnlGroup.Left - cTile(Index).Width) Or cTile(Index).Left > (pnlGroup.Width + pnlGroup.Left - cTile(Index).Width)) Then
                                cTile(Index).TileMove(pnlGroup.Width + pnlGroup.Left - cTile(Index).Width, StatusBar.Top - cTile(Index).Height)
                            Else
                                cTile(Index).TileMove(TileLocation.X, StatusBar.Top - cTile(Index).Height)
                            End If
                        Else
                            If (TileLocation.X > (pnlGroup.Width + pnlGroup.Left - cTile(Index).Width) Or cTile(Index).Left > (pnlGroup.Width + pnlGroup.Left - cTile(Index).Width)) Then
                                cTile(Index).TileMove(pnlGroup.Width + pnlGroup.Left - cTile(Index).Width, TileLocation.Y)
                            Else
                                ' Only when no edge is reached does the tile take the unclamped
                                ' target location.
                                cTile(Index).Location = TileLocation
                            End If
                        End If
                    End If
                End If
            End If
        End If

    End Sub


    ''' <summary>
    ''' Ends a drag. TileEvent is True for an existing tile being moved and False for a new tile
    ''' pulled from the palette. A tile marked Place_NotOK is deleted or restored, a Place_OK tile
    ''' is snapped and finished, and any other Placeable value leaves the tile where it was dropped.
    ''' </summary>
    Private Sub TileMouseUp(ByVal Index As Integer, ByVal TileEvent As Boolean)
        ' Answer is consulted only after the confirmation box sets it; the default No is never
        ' read.
        Dim Answer As MsgBoxResult = MsgBoxResult.No
        If Dragging Then
            Dragging = False
            ' A rejected drop of an existing tile asks before deleting it, while a rejected new
            ' tile is cleared without asking.
            If cTile(Index).Placeable = TLEPAD.PlacementConstants.Place_NotOK Then
                If TileEvent Then
                    Answer = MsgBox("Are you sure you want to delete this tile?", _
                                  MsgBoxStyle.Question Or MsgBoxStyle.YesNo, _
                                  "  Confirm Delete")
                    If Answer = MsgBoxResult.No Then
                        ' Declining the delete returns the tile to the level and face it held
                        ' before the drag and snaps it there. If it had a glazed back, that back
                        ' is cleared and rebuilt from the restored front.
                        cTile(Index).Level = cTile(Index).PlacedLevel
                        cTile(Index).PanelLocation = cTile(Index).PlacedLocation
                        SnapTileIntoPlace(Index, cTile(Index).PanelLocation)
                        If Not GlazedBackIndex = 100 Then
                            ClearTile(GlazedBackIndex)
                            PlaceGlazeOpenBack(Index)
                        End If

                    Else
                        ClearTile(Index)
                    End If
                Else
                    ClearTile(Index)
                End If
                ' CheckForStrays runs after every removal on the rejected path, and the capture
                ' state is reset using 100 as its no-tile value.
                CheckForStrays()
                Captured = False
                Captured_Index = 100
            ElseIf cTile(Index).Placeable = TLEPAD.PlacementConstants.Place_OK Then
                ' The tile snaps to the face location that the last move recorded on it.
                SnapTileIntoPlace(Index, cTile(Index).PanelLocation)
                ' New tiles of these types open the tile options dialog modally, so its choices
                ' are in place before the part number is worked out below.
                If cTile(Index).Type = TLEPAD.TileTypes.Architectural Or _
                    cTile(Index).Type = TLEPAD.TileTypes.Architectural_Corridor Or _
                    cTile(Index).Type = TLEPAD.TileTypes.Architectural_FloorFlush Or _
                    cTile(Index).Type = TLEPAD.TileTypes.Architectural_FloorFlush_Corridor Or _
                    cTile(Index).Type = TLEPAD.TileTypes.Architectural_Glazed Or _
                    cTile(Index).Type = TLEPAD.TileTypes.Architectural_Glazed_Corridor Or _
                    cTile(Index).Type = TLEPAD.TileTypes.Double_Architectural_Glazed Or _
                    cTile(Index).Type = TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor Or _
                    cTile(Index).Type = TLEPAD.TileTypes.Glazed Or _
                    cTile(Index).Type = TLEPAD.TileTypes.Glazed_Corridor Or _
                    cTile(Index).Type = TLEPAD.TileTypes.Double_Glazed Or _
                    cTile(Index).Type = TLEPAD.TileTypes.Double_Glazed_Corridor Or _
                    cTile(Index).Type = TLEPAD.TileTypes.Acoustic_PowerComm Or _
                    cTile(Index).Type = TLEPAD.TileTypes.Fabric_PowerComm Or _
                    cTile(Index).Type = TLEPAD.TileTypes.Wood_PowerComm Or _
                    cTile(Index).Type = TLEPAD.TileTypes.International_PowerComm Or _
                    cTile(Index).Type = TLEPAD.TileTypes.Metal_PowerComm Then
                    If TileEvent = False Then
                        Dim o As New frmTileOptions
                        o.ShowDialog()
                        o.Dispose()
                    End If

                End If


                ' Only new tiles get a part number, built from the height converted to its string
                ' form and the tile's special width. RunCatalog is held True only for the catalog
                ' call; the palette handlers ignore clicks while it is set.
                If TileEvent = False Then
                    cTile(Index).PartNumber = FindPartNumber_Tile(Index, _
                                                                  ConvertTileHeight_TH_STR(cTile(Index).TileHeight), _
                                                                  cTile(Index).Specials.sWidth)
                    If boolCatalogView Then
                        RunCatalog = True
                        GetCatalogReader(Index, cTile(Index).PartNumber, "36", False, False, False)
                        RunCatalog = False

                    Else
                        IncompleteOptions_Tile(Index)
                    End If
                    AssignTilePartnumber(Index)
                    AssignTileImage(Index)
                End If
                ' For glazed fronts, any back found at mouse-down is cleared and a fresh one is
                ' built. A moved glazed tile therefore always ends with a back made from its new
                ' position.
                If cTile(Index).Type = TLEPAD.TileTypes.Glazed Or _
                    cTile(Index).Type = TLEPAD.TileTypes.Glazed_Corridor Or _
                    cTile(Index).Type = TLEPAD.TileTypes.Double_Glazed Or _
                    cTile(Index).Type = TLEPAD.TileTypes.Double_Glazed_Corridor Or _
                    cTile(Index).Type = TLEPAD.TileTypes.Double_Architectural_Glazed Or _
                    cTile(Index).Type = TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor Or _
                        cTile(Index).Type = TLEPAD.TileTypes.Architectural_Glazed Or _
                        cTile(Index).Type = TLEPAD.TileTypes.Architectural_Glazed_Corridor Then

                    If Not GlazedBackIndex = 100 Then ClearTile(GlazedBackIndex)

                    PlaceGlazeOpenBack(Index)

                End If


                ' The dropped tile is shown in the property window and captured. IntcurrentTile
                ' goes back to 100, and DoEvents lets pending repaints run before typeChanged is
                ' raised.
                ShowPropertyWindow(True)
                ShowTileProperties(True, Index)
                CaptureTile(Index)
                IntcurrentTile = 100
                Application.DoEvents()
                typeChanged = True

            End If
            ' These resets run for every finished drag, whatever the placement result was.
            IconRed = False
            IconGreen = False
            Status_Text_Icon(Me.StatusBar, "", My.Resources.Resources.Button_Default)
        End If
        ' This is reset even when no drag was active, so a back index never carries over to the
        ' next mouse-down.
        GlazedBackIndex = 100
    End Sub

    ''' <summary>
    ''' Builds the back tile for a glazed front in a free tile slot. It copies the front's height,
    ''' level, finish, power and glazing settings, always puts the copy on the inside face, and
    ''' gives it the back type that matches the front's type. The copy keeps Enabled False, so the
    ''' back does not itself receive mouse events.
    ''' </summary>
    Private Sub PlaceGlazeOpenBack(ByVal Index As Integer)

        Dim i As Short


        i = FindAvailableTileIndex()
        If i = 100 Then Exit Sub

        With cTile(i)
            ' The slot is hidden while its properties are copied and shown again once they are
            ' set.
            .Visible = False
            .Enabled = False
            .Index = i
            .TileHeight = cTile(Index).TileHeight
            .Level = cTile(Index).Level
            .Placed = True
            .Placeable = TLEPAD.PlacementConstants.Place_Default
            .PanelLocation = TLEPAD.PanelLocations.PanelInside
            .Caption = cTile(Index).Caption
            .Patterns = cTile(Index).Patterns
            .FinishStyle = cTile(Index).FinishStyle
            .PowerConfiguration = cTile(Index).PowerConfiguration
            .InterationalPowerConfiguration = cTile(Index).InterationalPowerConfiguration
            .TileFrameStyle = cTile(Index).TileFrameStyle
            .GlazingFinish = cTile(Index).GlazingFinish
            .VeritcalPosition = cTile(Index).VeritcalPosition
            .StackOnLevel = cTile(Index).StackOnLevel
            .Visible = True

            If cTile(Index).Type = TLEPAD.TileTypes.Glazed Then
                .Type = TLEPAD.TileTypes.Glazed_Back

            ElseIf cTile(Index).Type = TLEPAD.TileTypes.Glazed_Corridor Then
                .Type = TLEPAD.TileTypes.Glazed_Corridor_Back

            ElseIf cTile(Index).Type = TLEPAD.TileTypes.Double_Glazed Then
                .Type = TLEPAD.TileTypes.Double_Glazed_Back

            ElseIf cTile(Index).Type = TLEPAD.TileTypes.Double_Glazed_Corridor Then
                .Type = TLEPAD.TileTypes.Double_Glaze_Corridor_Back

            ElseIf cTile(Index).Type = TLEPAD.TileTypes.Double_Architectural_Glazed Then
                .Type = TLEPAD.TileTypes.Double_Architectural_Glazed_Back

            ElseIf cTile(Index).Type = TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor Then
                .Type = TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor_Back

            ElseIf cTile(Index).Type = TLEPAD.TileTypes.Architectural_Glazed Then
                .Type = TLEPAD.TileTypes.Architectural_Glazed_Back

            ElseIf cTile(Index).Type = TLEPAD.TileTypes.Architectural_Glazed_Corridor Then
                .Type = TLEPAD.TileTypes.Architectural_Glazed_Corridor_Back

            End If
            ' A back carries no part number of its own, and Place_Type mirrors the chosen back
            ' type.
            .PartNumber = ""
            .Place_Type = .Type
            .ButtonColor = cTile(Index).ButtonColor
            ' Snapping uses the inside location set above, and CheckForStrays runs once the back
            ' is in place.
            SnapTileIntoPlace(i, .PanelLocation)
            CheckForStrays()

        End With

    End Sub

    ''' <summary>
    ''' Starts a drag for both palette tiles and existing tiles. With TileEvent False it also stamps
    ''' the claimed slot with its type, index and height. It always raises the tile above the others
    ''' and records the grab offset for the move handler.
    ''' </summary>
    Private Sub TileMouseDown(ByVal Index As Int16, ByVal TP As TLEPAD.TileTypes, ByVal TH As TLEPAD.TileHeights, ByVal e As System.Windows.Forms.MouseEventArgs, ByVal TileEvent As Boolean)

        ' Property display is turned off for the whole drag; TileMouseUp turns it back on after a
        ' successful drop.
        ShowTileProperties(False, 0)

        If Not Index = 100 Then


            ' For the glazed types listed, the tile on the opposite face is looked up now, so the
            ' mouse-up can clear it once the front lands.
            GlazedBackIndex = 100
            If cTile(Index).Type = TLEPAD.TileTypes.Glazed Or _
                cTile(Index).Type = TLEPAD.TileTypes.Glazed_Corridor Or _
                cTile(Index).Type = TLEPAD.TileTypes.Double_Architectural_Glazed Or _
            cTile(Index).Type = TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor Or _
            cTile(Index).Type = TLEPAD.TileTypes.Double_Glaze_Corridor_Back Or _
            cTile(Index).Type = TLEPAD.TileTypes.Double_Glazed_Corridor Or _
            cTile(Index).Type = TLEPAD.TileTypes.Double_Glazed Or _
            cTile(Index).Type = TLEPAD.TileTypes.Architectural_Glazed Or _
            cTile(Index).Type = TLEPAD.TileTypes.Architectural_Glazed_Corridor Then
                GlazedBackIndex = FindTile_OppositeSide_Index(Index)
            End If

            Dragging = True
            ' The negated click point inside the tile becomes the offset that TileMouseMove adds
            ' to the cursor.
            mouseX = 0 - e.X
            mouseY = 0 - e.Y

            With cTile(Index)
                If TileEvent = False Then
                    .Type = TP
                    .Index = Index
                    .TileHeight = TH
                    .Visible = True
                End If
                .BringToFront()
            End With
            If Not TileEvent Then
                ' New acoustic, fabric and international power tiles take the colour currently
                ' shown in the status bar, along with the ACAD colour derived from it.
                If (TP = TLEPAD.TileTypes.Acoustic) Or (TP = TLEPAD.TileTypes.Fabric) Or _
                   (TP = TLEPAD.TileTypes.Acoustic_Corridor) Or (TP = TLEPAD.TileTypes.Acoustic_FloorFlush) Or _
                   (TP = TLEPAD.TileTypes.Acoustic_PowerComm) Or (TP = TLEPAD.TileTypes.Fabric_Corridor) Or _
                   (TP = TLEPAD.TileTypes.Fabric_FloorFlush) Or _
                   (TP = TLEPAD.TileTypes.Fabric_PowerComm) Or (TP = TLEPAD.TileTypes.International_PowerComm) Then
                    cTile(Index).ButtonColor = picStatusBarColor.BackColor
                    cTile(Index).ACADColor = cColor.FindACAD_Color(cTile(Index).ButtonColor)
                End If
            End If


        Else
            ' Index 100 means no free tile slot was found, so no drag begins.
            MsgBox("Run out of Tiles.")
            Dragging = False
        End If
    End Sub


    ''' <summary>
    ''' Shared entry for every palette picture box. Index is the palette position from the picture's
    ''' Tag and selects the tile height, so position 4 gives TH_20 and position 13 gives TH_5. The
    ''' Optional arguments let plain palettes pass only the tile type.
    ''' </summary>
    Private Sub newTile_MouseDown(ByVal Index As Integer, _
                                  ByVal e As System.Windows.Forms.MouseEventArgs, _
                    ByVal TileType As TLEPAD.TileTypes, _
                                    Optional ByVal Pattern As TLEPAD.TilePatterns = TLEPAD.TilePatterns.None, _
                                    Optional ByVal FS As TLEPAD.TileFrameStyles = TLEPAD.TileFrameStyles.N, _
                                    Optional ByVal GF As TLEPAD.GlazingFinishStyles = TLEPAD.GlazingFinishStyles.None, _
                                    Optional ByVal PWC As TLEPAD.PowerConfigurations = TLEPAD.PowerConfigurations.None, _
                                    Optional ByVal IPWC As TLEPAD.InternationalPowerConfigurations = TLEPAD.InternationalPowerConfigurations.None, _
                                    Optional ByVal Finish As TLEPAD.TileFinishStyles = TLEPAD.TileFinishStyles.None, _
                                    Optional ByVal WhiteBrdOptions As TLEPAD.WhiteBoardOptions = TLEPAD.WhiteBoardOptions.None)

        Me.Cursor = cCursors.customCursors(CursorContants.Place_Tile)

        ' FindAvailableTileIndex returns 100 when every tile slot is in use.
        IntcurrentTile = FindAvailableTileIndex()
        If IntcurrentTile = 100 Then
            MsgBox("Error - Ran out of Tiles to place.", _
                       MsgBoxStyle.Information, _
                       "  ProjectPanel - Error")
        Else
            ' The option values go onto the slot before TileMouseDown runs, because that method
            ' sets only the type, index and height.
            cTile(IntcurrentTile).Patterns = Pattern
            cTile(IntcurrentTile).TileFrameStyle = FS
            cTile(IntcurrentTile).GlazingFinish = GF
            cTile(IntcurrentTile).PowerConfiguration = PWC
            cTile(IntcurrentTile).InterationalPowerConfiguration = IPWC
            cTile(IntcurrentTile).FinishStyle = Finish
            cTile(IntcurrentTile).WhiteBoardOption = WhiteBrdOptions
            ' A position outside 0 to 13 starts no drag, although the slot has already been given
            ' the option values above.
            Select Case Index
                Case 0
                    Call TileMouseDown(IntcurrentTile, TileType, TLEPAD.TileHeights.TH_6, e, False)
                Case 1
                    Call TileMouseDown(IntcurrentTile, TileType, TLEPAD.TileHeights.TH_9, e, False)
                Case 2
                    Call TileMouseDown(IntcurrentTile, TileType, TLEPAD.TileHeights.TH_12, e, False)
                Case 3
                    Call TileMouseDown(IntcurrentTile, TileType, TLEPAD.TileHeights.TH_15, e, False)
                Case 4
                    Call TileMouseDown(IntcurrentTile, TileType, TLEPAD.TileHeights.TH_20, e, False)
                Case 5
                    Call TileMouseDown(IntcurrentTile, TileType, TLEPAD.TileHeights.TH_21, e, False)
                Case 6
                    Call TileMouseDown(IntcurrentTile, TileType, TLEPAD.TileHeights.TH_24, e, False)
                Case 7
                    Call TileMouseDown(IntcurrentTile, TileType, TLEPAD.TileHeights.TH_29, e, False)
                Case 8
                    Call TileMouseDown(IntcurrentTile, TileType, TLEPAD.TileHeights.TH_30, e, False)
                Case 9
                    Call TileMouseDown(IntcurrentTile, TileType, TLEPAD.TileHeights.TH_35, e, False)
                Case 10
                    Call TileMouseDown(IntcurrentTile, TileType, TLEPAD.TileHeights.TH_36, e, False)
                Case 11
                    Call TileMouseDown(IntcurrentTile, TileType, TLEPAD.TileHeights.TH_41, e, False)
                Case 12
                    Call TileMouseDown(IntcurrentTile, TileType, TLEPAD.TileHeights.TH_45, e, False)
                Case 13
                    Call TileMouseDown(IntcurrentTile, TileType, TLEPAD.TileHeights.TH_5, e, False)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handles a press on a tile already on the panels. A left press without Ctrl starts a move.
    ''' Any other press stops dragging and shows only the context menu items that suit the tile's
    ''' Tag, so every tile must have a Tag set.
    ''' </summary>
    Private Sub cTile_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim Title As TLEPAD = CType(sender, TLEPAD)
        Dim Index As Int16 = Title.Index
        IntcurrentTile = Index
        Dim Mouse_Move As Boolean
        ' VB compares before applying And, so this is True only for the left button with Ctrl not
        ' held.
        Mouse_Move = e.Button = Windows.Forms.MouseButtons.Left And CtrL_Down = False


        If Mouse_Move Then

            Cursor = cCursors.customCursors(CursorContants.Place_Tile)
            TileMouseDown(Index, cTile(Index).Type, cTile(Index).TileHeight, e, True)

        Else
            Dragging = False
            Select Case cTile(Index).Tag.ToString
                Case "Fabric"
                    mnuTileColor.Visible = True
                    mnuGlazingFinish.Visible = False
                    mnuPattern.Visible = False
                Case "Glazed"
                    mnuGlazingFinish.Visible = True
                    mnuPattern.Visible = False
                    mnuTileColor.Visible = False
                Case "Architectural", "Architectural Glazed"
                    mnuGlazingFinish.Visible = False
                    mnuPattern.Visible = True
                    mnuTileColor.Visible = False
                Case Else
                    mnuTileColor.Visible = False
                    mnuGlazingFinish.Visible = False
                    mnuPattern.Visible = False
            End Select

        End If
    End Sub


    ''' <summary>
    ''' Leaving a tile restores the default cursor and clears its tooltip.
    ''' </summary>
    Private Sub cTile_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        Cursor = Windows.Forms.Cursors.Default
        SetToolTips(CType(sender, Control), "", "", ToolTipIcon.None)
    End Sub


    ''' <summary>
    ''' Routes tile mouse moves. A left-button drag without Ctrl moves the tile. A plain hover
    ''' without Ctrl shows the default cursor and the right-click hint. With Ctrl held, the cursor
    ''' comes from InsertStatus.
    ''' </summary>
    Private Sub cTile_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim tile As TLEPAD = CType(sender, TLEPAD)
        Dim Index As Integer = tile.Index

        Dim Mouse_Move As Boolean = Dragging And _
       e.Button = System.Windows.Forms.MouseButtons.Left And CtrL_Down = False

        ' This is simply Ctrl not being held; it is reached only when no left-button drag is in
        ' progress.
        Dim Mouse_Enter As Boolean = CtrL_Down = False

        If Mouse_Move Then

            TileMouseMove(Index)
        ElseIf Mouse_Enter Then
            Me.Cursor = cCursors.customCursors(CursorContants.mDefault)
            Status_Text_Icon(Me.StatusBar, "Right click for Options", Nothing)

        Else
            Me.Cursor = InsertStatus(False)
        End If

    End Sub


    ''' <summary>
    ''' Finishes a move of an existing tile. Nothing happens while Ctrl is held or when no drag was
    ''' started.
    ''' </summary>
    Private Sub cTile_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim tile As TLEPAD = CType(sender, TLEPAD)
        Dim Index As Short = tile.Index
        If Dragging And CtrL_Down = False Then

            TileMouseUp(Index, True)

            Dragging = False
            ' The cursor set at mouse-down is put back only on this path; a drop from the palette
            ' does not reset it here.
            Cursor = Windows.Forms.Cursors.Default
        End If

    End Sub

    ''' <summary>
    ''' Palette handler for standard acoustic tiles. The picture's Tag holds its palette position as
    ''' text, which newTile_MouseDown turns into a height. Clicks are ignored while a catalog lookup
    ''' is running.
    ''' </summary>
    Private Sub Ex_Acoustic_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Acoustic0.MouseDown, Ex_Acoustic10.MouseDown, Ex_Acoustic12.MouseDown, Ex_Acoustic2.MouseDown, Ex_Acoustic4.MouseDown, Ex_Acoustic6.MouseDown, Ex_Acoustic8.MouseDown, Ex_Acoustic1.MouseDown, Ex_Acoustic3.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Left Then
            If RunCatalog Then
            Else
                Call newTile_MouseDown(ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), _
                                   e, _
                                   TLEPAD.TileTypes.Acoustic, _
                                   TLEPAD.TilePatterns.None, _
                                   TLEPAD.TileFrameStyles.N, _
                                   TLEPAD.GlazingFinishStyles.None, _
                                   TLEPAD.PowerConfigurations.None, _
                                   TLEPAD.InternationalPowerConfigurations.None, _
                                   TLEPAD.TileFinishStyles.None, _
                                   TLEPAD.WhiteBoardOptions.None)
            End If
        End If

    End Sub

    ''' <summary>
    ''' These floor-flush pictures create the floor-flush corridor acoustic type.
    ''' </summary>
    Private Sub Ex_Acoustic_FloorFlushCW_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Acoustic_FloorFlushCW20.MouseDown, Ex_Acoustic_FloorFlushCW29.MouseDown, Ex_Acoustic_FloorFlushCW35.MouseDown, Ex_Acoustic_FloorFlushCW41.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            If RunCatalog Then
            Else

                Call newTile_MouseDown(ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), _
                                      e, _
                                      TLEPAD.TileTypes.Acoustic_FloorFlush_Corridor, _
                                      TLEPAD.TilePatterns.None, _
                                      TLEPAD.TileFrameStyles.N, _
                                      TLEPAD.GlazingFinishStyles.None, _
                                      TLEPAD.PowerConfigurations.None, _
                                      TLEPAD.InternationalPowerConfigurations.None, _
                                      TLEPAD.TileFinishStyles.None, _
                                      TLEPAD.WhiteBoardOptions.None)

            End If
        End If
    End Sub

    ''' <summary>
    ''' Relies on newTile_MouseDown's Optional defaults for every setting after the tile type.
    ''' </summary>
    Private Sub Ex_Acoustic_Corridor0_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Acoustic_Corridor0.MouseDown, Ex_Acoustic_Corridor1.MouseDown, Ex_Acoustic_Corridor10.MouseDown, Ex_Acoustic_Corridor12.MouseDown, Ex_Acoustic_Corridor2.MouseDown, Ex_Acoustic_Corridor3.MouseDown, Ex_Acoustic_Corridor5.MouseDown, Ex_Acoustic_Corridor6.MouseDown, Ex_Acoustic_Corridor8.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            If RunCatalog Then
            Else
                Call newTile_MouseDown(ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), _
                                                                     e, _
                                                                     TLEPAD.TileTypes.Acoustic_Corridor)
            End If
        End If
    End Sub

    Private Sub Ex_Acoustic_FloorFlush20_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Acoustic_FloorFlush20.MouseDown, Ex_Acoustic_FloorFlush29.MouseDown, Ex_Acoustic_FloorFlush35.MouseDown, Ex_Acoustic_FloorFlush41.MouseDown

        If e.Button = Windows.Forms.MouseButtons.Left Then
            If RunCatalog Then
            Else
                Call newTile_MouseDown(ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), _
                               e, _
                               TLEPAD.TileTypes.Acoustic_FloorFlush, _
                               TLEPAD.TilePatterns.None, _
                               TLEPAD.TileFrameStyles.N, _
                               TLEPAD.GlazingFinishStyles.None, _
                               TLEPAD.PowerConfigurations.None, _
                               TLEPAD.InternationalPowerConfigurations.None, _
                               TLEPAD.TileFinishStyles.None, _
                               TLEPAD.WhiteBoardOptions.None)

            End If
        End If
    End Sub

    ''' <summary>
    ''' Double glazed tiles start with frame style S and a frost glazing finish.
    ''' </summary>
    Private Sub Ex_DoubleGlazed_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_DoubleGlazed12.MouseDown, Ex_DoubleGlazed15.MouseDown, Ex_DoubleGlazed21.MouseDown, Ex_DoubleGlazed24.MouseDown, Ex_DoubleGlazed30.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            If RunCatalog Then
            Else
                Call newTile_MouseDown(ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), _
                            e, _
                            TLEPAD.TileTypes.Double_Glazed, _
                            TLEPAD.TilePatterns.None, _
                            TLEPAD.TileFrameStyles.S, _
                            TLEPAD.GlazingFinishStyles.Frost, _
                            TLEPAD.PowerConfigurations.None, _
                            TLEPAD.InternationalPowerConfigurations.None, _
                            TLEPAD.TileFinishStyles.None, _
                            TLEPAD.WhiteBoardOptions.None)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Creates the same Double_Glazed type as the handler above, but with frame style W and a clear
    ''' glazing finish.
    ''' </summary>
    Private Sub Ex_DoubleGlazedSym_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_DoubleGlazedSym12.MouseDown, Ex_DoubleGlazedSym15.MouseDown, Ex_DoubleGlazedSym21.MouseDown, Ex_DoubleGlazedSym24.MouseDown, Ex_DoubleGlazedSym30.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left Then
            If RunCatalog Then
            Else
                Call newTile_MouseDown(ConvertStrToInt(CType(sender, PictureBox).Tag.ToString), _
                                e, _
                                TLEPAD.TileTypes.Double_Glazed, _
                                TLEPAD.TilePatterns.None, _
                                TLEPAD.TileFrameStyles.W, _
                                TLEPAD.GlazingFinishStyles.Clear, _
                                TLEPAD.PowerConfigurations.None, _
                                TLEPAD.InternationalPowerConfigurations.None, _
                                TLEPAD.TileFinishStyles.None, _
                                TLEPAD.WhiteBoardOptions.None)
            End If

        End If


    End Sub

End Class
