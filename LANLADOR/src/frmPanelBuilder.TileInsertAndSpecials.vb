Imports System.Math
Imports LANLADOR.TOSPAD

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets a top trim (isFrame False) or a frame to a single option slot at index 1, and marks
    ''' it incomplete unless a special is attached; the picture box shows the matching image.
    ''' </summary>
    Private Sub IncompleteOptions(ByVal isFrame As Boolean, ByVal Index As Integer)
        With cPanel(Index)
            If isFrame = False Then 'its a Top Trim
                .TopTrimON_Counter = 1
                .TopTrim_Gtable_Counter = 1
                ' The tooltip text is always built from panel 0's top trim, whatever Index is
                ' passed.
                .TopTrimOption.PD = TopTrimOptionToolTip(cPanel(0).TopTrim, "36")
                ' ReDim without Preserve drops earlier option data, leaving only element 1 in use
                ' (arrays run 0..1).
                ReDim .TopTrimON_Level(1)
                ReDim .TopTrimOption.ONs(1, 1)
                ReDim .TopTrimOption.ODs(1, 1)
                ReDim .TopTrimOption.OGs(1, 1)
                ReDim .TopTrimOption.OLs(1, 1)
                .TopTrimON_Level(1) = 1
                ' New String array elements start as Nothing, so the group and level cells are set
                ' to empty strings explicitly.
                .TopTrimOption.OGs(1, 1) = ""
                .TopTrimOption.OLs(1, 1) = ""
                ' With a special top trim, ONs and ODs are left as Nothing and
                ' TopTrimOptionComplete is not changed here.
                If .SpecialTopTrim.special = False Then
                    .TopTrimOption.ONs(1, 1) = "??"
                    .TopTrimOption.ODs(1, 1) = "INCOMPLETE OPTIONS"
                    .TopTrimOptionComplete = False
                    picTopTrimOption.Image = My.Resources.Resources.Incomplete
                Else
                    picTopTrimOption.Image = My.Resources.Resources.Complete
                End If
            Else 'its a frame
                .FrameON_Counter = 1
                .GTable_Counter = 1
                ' The description is built from the panel's own Type and height string.
                .sifData.PD = PanelDescriptionToolTip(cPanel(Index).Type, cPanel(Index).pHeightSTR, "36")
                ReDim .FrameON_Level(1)
                ReDim .sifData.ONs(1, 1)
                ReDim .sifData.ODs(1, 1)
                ReDim .sifData.OGs(1, 1)
                ReDim .sifData.OLs(1, 1)
                .FrameON_Level(1) = 1
                ' Complete is cleared before the special test. A special frame sets it again below,
                ' so it is not marked incomplete and matches the Complete image.
                .Complete = False
                .sifData.OGs(1, 1) = ""
                .sifData.OLs(1, 1) = ""
                If .Special.special Then
                    .Complete = True
                    outsidePic(Index).Image = My.Resources.Resources.Complete
                Else
                    .sifData.ONs(1, 1) = "??"
                    .sifData.ODs(1, 1) = "INCOMPLETE OPTIONS"
                    .Complete = False
                    outsidePic(Index).Image = My.Resources.Resources.Incomplete
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Resets a tile to a single option slot at index 1 and, unless it is special, marks it
    ''' incomplete ("??", "INCOMPLETE OPTIONS"), as the frame and top trim above.
    ''' </summary>
    Private Sub IncompleteOptions_Tile(ByVal Index As Integer)
        With cTile(Index)
            .TileON_Counter = 1
            .GTable_Counter = 1
            ReDim .TileON_Level(1)
            ReDim .sifData.ONs(1, 1)
            ReDim .sifData.ODs(1, 1)
            ReDim .sifData.OGs(1, 1)
            ReDim .sifData.OLs(1, 1)
            .TileON_Level(1) = 1
            .sifData.OGs(1, 1) = ""
            .sifData.OLs(1, 1) = ""
            If .Specials.special = False Then
                .sifData.ONs(1, 1) = "??"
                .sifData.ODs(1, 1) = "INCOMPLETE OPTIONS"
                .Complete = False
            End If
        End With
    End Sub

    ''' <summary>
    ''' Opens the catalog for the selected panel, falling back from panel 0 to panel 1 when panel 0
    ''' is hidden.
    ''' </summary>
    Private Sub mnuCatalogView_Panel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCatalogView_Panel.Click
        'If the selectedPanelIndex was not set, when in panelView, set it to 0 or 1 automatically
        'if that panel is not visible, do not show catalog of panel.
        If selectedPanelIndex = 0 Then
            ' Example: with index 0, panel 0 hidden and panel 1 visible, the catalog opens for
            ' panel 1; if both are hidden, nothing opens.
            If cPanel(0).Visible = False Then
                If cPanel(1).Visible = False Then
                    Exit Sub
                Else
                    selectedPanelIndex = 1
                End If
            End If
        End If
        CatalogView_Panel(selectedPanelIndex, True, True)
        ' Resetting TopTrimOption makes the next popup at index 0 disable both special menu items.
        TopTrimOption = False
    End Sub

    Private Sub mnuCatalogView_Tile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCatalogView_Tile.Click
        ' The last argument is True only when the tile already has option entries (TileON_Counter
        ' > 0).
        If cTile(IntcurrentTile).TileON_Counter > 0 Then
            GetCatalogReader(IntcurrentTile, _
                             cTile(IntcurrentTile).PartNumber, _
                             "36", _
                              False, _
                              False, _
                              True)
        Else
            GetCatalogReader(IntcurrentTile, _
                             cTile(IntcurrentTile).PartNumber, _
                             "36", _
                              False, _
                              False, _
                              False)
        End If

        ' The counter is read again after GetCatalogReader, so this test reflects any change that
        ' call made.
        If cTile(IntcurrentTile).TileON_Counter > 0 Then
            ' Access doors get their finish style recomputed and their image redrawn after a
            ' catalog visit.
            If cTile(IntcurrentTile).Type = TileTypes.Access_Door Or cTile(IntcurrentTile).Type = TileTypes.Split_Access_Door Then
                cTile(IntcurrentTile).FinishStyle = TileFinishStyle(IntcurrentTile)
                Call AssignTileImage(IntcurrentTile)
            End If
        Else
            ' A tile left with no option entries is marked incomplete.
            cTile(IntcurrentTile).Complete = False
        End If
    End Sub

    ''' <summary>
    ''' Sets Ctrl_Insert, which InsertTile checks on the next click, writes a red or green status,
    ''' and returns the cursor the caller should show.
    ''' </summary>
    Private Function InsertStatus(ByVal goodPoint As Boolean) As Cursor
        If goodPoint = False Then
            Ctrl_Insert = False
            Status_Text_Icon("Cannot insert tile.", My.Resources.Button_Red)
            Return cCursors.customCursors(5)
        Else
            Ctrl_Insert = True
            Status_Text_Icon("Click to insert tile.", My.Resources.Button_Green)
            Return cCursors.customCursors(7)
        End If
    End Function

    ''' <summary>
    ''' Starts copy mode: later mouse moves and clicks treat Captured_Index as the tile to
    ''' duplicate.
    ''' </summary>
    Sub CaptureTile(ByVal Index As Integer)
        Captured_Index = Index
        Captured = True
    End Sub

    ''' <summary>
    ''' Decides while Ctrl is held whether the captured tile may be inserted inside panel index at
    ''' the pointer, which is given in that panel's coordinates.
    ''' </summary>
    Private Sub InsidePanelMouseMove(ByVal index As Integer, ByVal ex As Integer, ByVal ey As Integer)

        Insidepanel(index).Cursor = Cursors.Default
        If Captured = False Then
            Status_Text_Icon("Right click for options.", Nothing)
        Else
            Status_Text_Icon("Inserting element...", Nothing)
            Insidepanel(index).Focus()
            Dim X1, X2, Y1, Y2 As Integer
            ' The pointer and the captured tile's size give the new tile's rectangle in the same
            ' space as the placed tiles: X1 and Y1 are its top-left corner and Y2 its bottom edge.
            X1 = ex + Insidepanel(index).Left + panelLeft
            X2 = X1 + cTile(Captured_Index).Width
            Y1 = ey + Insidepanel(index).Top + panelTop
            Y2 = Y1 + cTile(Captured_Index).Height
            'for checking if in the bottom, above pop up
            Dim BottomY1, BottomY2, BottomX1, BottomX2 As Integer
            BottomY1 = Insidepanel(index).Top + panelTop
            ' The upper limit adds the panel's Bottom to BottomY1; for example Top 10, panelTop 40
            ' and Height 300 give BottomY1 50 and BottomY2 360.
            BottomY2 = BottomY1 + Insidepanel(index).Bottom
            BottomX1 = Insidepanel(index).Left + panelLeft
            BottomX2 = BottomX1 + Insidepanel(index).Width
            If CtrL_Down = True Then
                ' The level comes from the tile's top edge and is shown in the status bar before
                ' the range test.
                Insert_Level = CheckTileLevel(Y1)
                Status_Text_Icon(Insert_Level, Nothing)
                ' The whole tile must lie vertically between the limits; in the example above, Y1
                ' must exceed 50 and Y2 must be at most 360.
                If Y1 > BottomY1 And Y2 <= BottomY2 Then
                    StatusBar.Items(2).Text = Insert_Level
                    StatusBar.Items(1).Text = "Inside"
                    ' Glazed, open and architectural glazed tiles are always refused on the
                    ' inside; outside they are accepted, and InsertTile then builds their back.
                    If cTile(Captured_Index).Type = TileTypes.Glazed Or _
                       cTile(Captured_Index).Type = TileTypes.Open Or _
                       cTile(Captured_Index).Type = TileTypes.Architectural_Glazed Then
                        Insidepanel(index).Cursor = InsertStatus(False)
                    ElseIf BadInsertionPoint(X1, Y1, Y2) = True Then 'if bad point=true cannot insert
                        Insidepanel(index).Cursor = InsertStatus(False)
                    Else
                        Insidepanel(index).Cursor = InsertStatus(True)
                    End If
                Else
                    ' Out of range, the refusal cursor goes on the panel.
                    Insidepanel(index).Cursor = InsertStatus(False)
                End If  'end bad value check
            Else
                ' Without Ctrl, moving over a panel with a captured tile only resets the form
                ' cursor and inserts nothing.
                Me.Cursor = Cursors.Arrow
            End If 'end ctrl flage check
        End If 'end capture flag check

    End Sub

    Private Sub InsidePanel_MouseMove(ByVal sender As Object, _
                                      ByVal e As System.Windows.Forms.MouseEventArgs) _
                                      Handles InsidePanel_4.MouseMove, _
                                              InsidePanel_2.MouseMove, _
                                              InsidePanel_3.MouseMove, _
                                              InsidePanel_1.MouseMove, _
                                              InsidePanel_0.MouseMove
        Dim Tag As Integer
        Dim ex, ey As Integer
        ' The control's Tag holds the panel index used for all the panel arrays.
        Tag = ConvertStrToInt(CType(sender, Control).Tag.ToString)
        ex = e.X
        ey = e.Y
        InsidePanelMouseMove(Tag, ex, ey)
    End Sub

    Private Sub InsideR_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles InsideR.MouseMove
        Dim ex, ey As Integer
        ' InsideR's coordinates are shifted by its own position and then handled as if over inside
        ' panel 0.
        ex = e.X + InsideR.Left
        ey = e.Y + InsideR.Top
        InsidePanelMouseMove(0, ex, ey)
    End Sub

    Private Sub InsidePanel_MouseDown(ByVal sender As Object, _
                  ByVal e As System.Windows.Forms.MouseEventArgs) _
                  Handles InsidePanel_4.MouseDown, _
                          InsidePanel_2.MouseDown, _
                          InsidePanel_3.MouseDown, _
                          InsidePanel_1.MouseDown, _
                          InsidePanel_0.MouseDown, _
                          InsideR.MouseDown
        ' Any mouse button selects the panel, which the popup and special menus depend on; only
        ' the left button tries an insert.
        selectedPanelIndex = ConvertStrToInt(CType(sender, Control).Tag.ToString)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            InsertTile(PanelLocations.PanelInside)
        End If
    End Sub

    Private Sub Panel_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPanelOut4.MouseLeave, lblPanelOut2.MouseLeave, lblPanelOut0.MouseLeave, lblPanelOut1.MouseLeave, lblPanelOut3.MouseLeave, OutsidePanel_4.MouseLeave, OutsidePanel_2.MouseLeave, OutsidePanel_0.MouseLeave, OutsidePanel_1.MouseLeave, OutsidePanel_3.MouseLeave, InsidePanel_4.MouseLeave, InsidePanel_2.MouseLeave, InsidePanel_0.MouseLeave, InsidePanel_1.MouseLeave, InsidePanel_3.MouseLeave, OutsideR.MouseLeave, InsideR.MouseLeave, outsidePic_0.MouseLeave, outsidePic_4.MouseLeave, outsidePic_2.MouseLeave, outsidePic_1.MouseLeave, outsidePic_3.MouseLeave
        ' Clears the status text and the tooltip when the pointer leaves any panel surface, label
        ' or option picture.
        Status_Text_Icon("", Nothing)
        SetToolTips(sender, "", "", ToolTipIcon.None)
    End Sub

    Private Sub OutPanel_MouseDown(ByVal sender As Object, _
              ByVal e As System.Windows.Forms.MouseEventArgs) _
              Handles OutsidePanel_0.MouseDown, _
                      OutsidePanel_1.MouseDown, _
                      OutsidePanel_2.MouseDown, _
                      OutsidePanel_3.MouseDown, _
                      OutsidePanel_4.MouseDown, _
                      OutsideR.MouseDown
        ' Outside counterpart of InsidePanel_MouseDown: selects the panel, and a left click tries
        ' to insert on the outside face.
        selectedPanelIndex = ConvertStrToInt(CType(sender, Control).Tag.ToString)
        If e.Button = Windows.Forms.MouseButtons.Left Then
            InsertTile(PanelLocations.PanelOutside)
        End If
    End Sub

    Private Sub lblPanelOut_MouseMove(ByVal sender As Object, _
                                      ByVal e As System.Windows.Forms.MouseEventArgs) _
                                      Handles lblPanelOut0.MouseMove, _
                                              lblPanelOut1.MouseMove, _
                                              lblPanelOut2.MouseMove, _
                                              lblPanelOut3.MouseMove, _
                                              lblPanelOut4.MouseMove
        Dim x1, y1 As Integer
        'label.tag = panel index
        selectedPanelIndex = ConvertStrToInt(CType(sender, Control).Tag.ToString)
        ' Label coordinates are offset by the label's position so they match the outside panel's
        ' coordinates; selectedPanelIndex changes as a side effect.
        x1 = e.X + lblpanelpartnumber(selectedPanelIndex).Left
        y1 = e.Y + lblpanelpartnumber(selectedPanelIndex).Top
        OutsidePanelMouseMove(selectedPanelIndex, x1, y1)
    End Sub

    ''' <summary>
    ''' Same placement test as InsidePanelMouseMove for the outside face, except that glazed and
    ''' open tiles are not refused up front.
    ''' </summary>
    Private Sub OutsidePanelMouseMove(ByVal index As Integer, _
                                      ByVal ex As Integer, _
                                      ByVal ey As Integer)
        Outsidepanel(index).Cursor = Cursors.Default
        If Captured = False Then
            Status_Text_Icon("Right click for options.", Nothing)
        Else
            Outsidepanel(index).Focus()
            Dim X1, X2, Y1, Y2 As Integer
            X1 = ex + Outsidepanel(index).Left + panelLeft
            X2 = X1 + cTile(Captured_Index).Width
            Y1 = ey + Outsidepanel(index).Top + panelTop
            Y2 = Y1 + cTile(Captured_Index).Height
            'for checking if in the bottom, above pop up
            Dim BottomY1, BottomY2, BottomX1, BottomX2 As Integer
            BottomY1 = Outsidepanel(index).Top + panelTop
            BottomY2 = BottomY1 + Outsidepanel(index).Bottom
            BottomX1 = Outsidepanel(index).Left + panelLeft
            BottomX2 = BottomX1 + Outsidepanel(index).Width
            If CtrL_Down = True Then
                Insert_Level = CheckTileLevel(Y1)
                ' Same vertical range rule as the inside test; only then is the status bar filled
                ' with the level and "Outside".
                If Y1 > BottomY1 And Y2 <= BottomY2 Then
                    StatusBar.Items(2).Text = Insert_Level
                    StatusBar.Items(1).Text = "Outside"
                    ' Only the overlap and level rules in BadInsertionPoint decide here.
                    If BadInsertionPoint(X1, Y1, Y2) = True Then
                        Outsidepanel(index).Cursor = InsertStatus(False)
                    Else
                        Outsidepanel(index).Cursor = InsertStatus(True)
                    End If
                Else
                    Outsidepanel(index).Cursor = InsertStatus(False)
                End If  'end test for good point
            Else
                Me.Cursor = Cursors.Arrow
            End If 'end if ctrlflag
        End If 'end capture flag check

    End Sub

    Private Sub outsidePic_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles outsidePic_0.MouseMove, outsidePic_1.MouseMove, outsidePic_2.MouseMove, outsidePic_3.MouseMove, outsidePic_4.MouseMove
        selectedPanelIndex = ConvertStrToInt(CType(sender, PictureBox).Tag.ToString)
        ' The panel colour option is shown only when the frame has option entries.
        If cPanel(selectedPanelIndex).FrameON_Counter > 0 Then
            ShowPanelColorOption(selectedPanelIndex, sender, cPanel(selectedPanelIndex).PartNumber, False)
        End If
        If cPanel(selectedPanelIndex).Complete Then
            Status_Text_Icon("Right click for changing options.", Nothing)
        Else
            Status_Text_Icon("Option incomplete.Right click for Options.", Nothing)
        End If
    End Sub
    Private Sub OutsideR_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles OutsideR.MouseMove
        Dim ex, ey As Integer
        ' OutsideR is handled like InsideR: offset by its own position and treated as outside
        ' panel 0.
        ex = e.X + OutsideR.Left
        ey = e.Y + OutsideR.Top
        OutsidePanelMouseMove(0, ex, ey)

    End Sub

    Private Sub OutsidePanel_MouseMove(ByVal sender As Object, _
                                       ByVal e As System.Windows.Forms.MouseEventArgs) _
                                       Handles OutsidePanel_0.MouseMove, _
                                               OutsidePanel_1.MouseMove, _
                                               OutsidePanel_2.MouseMove, _
                                               OutsidePanel_3.MouseMove, _
                                               OutsidePanel_4.MouseMove
        Dim Tag As Integer
        Dim ex, ey As Integer
        ' Converts the sender's Tag to a panel index and passes the raw panel-local coordinates
        ' on.
        Tag = ConvertStrToInt(CType(sender, Control).Tag.ToString)
        ex = e.X
        ey = e.Y
        OutsidePanelMouseMove(Tag, ex, ey)
    End Sub

    ''' <summary>
    ''' Ctrl mode starts only if a tile has been captured; pressing any other key, or Ctrl with
    ''' nothing captured, clears it.
    ''' </summary>
    Private Sub frmBuilder_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        'can also use to capture f1 for help.
        'and o for options.
        If e.KeyCode = Keys.ControlKey And Captured = True Then
            CtrL_Down = True
            Dragging = False
        Else
            CtrL_Down = False
        End If
    End Sub

    Private Sub frmBuilder_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Releasing any key ends Ctrl mode and blanks the location and level cells of the status
        ' bar.
        CtrL_Down = False
        StatusBar.Items(2).Text = ""
        StatusBar.Items(1).Text = ""
    End Sub

    ''' <summary>
    ''' Returns True when the captured tile cannot go at the given position: either it would overlap
    ''' a placed tile, or Insert_Level does not fit the tile's type and height; otherwise the
    ''' function returns False.
    ''' </summary>
    Private Function BadInsertionPoint(ByVal X1 As Integer, ByVal Y1 As Integer, ByVal Y2 As Integer) As Boolean
        Dim N As Integer
        'check if another tile is alraeady in the point to insert to.
        'If there is no glazing can insert to if a Tile is there, but space is left. or IF THERE ARE NO LEFT/RIGHT neighbors
        'IF DELETING A TILE ON LEFT/RIGHT THERE MUST BE TWO CALLS TO Left_Right_Position.
        For N = 0 To 14
            If cTile(N).Placed = True Then
                ' Example: a placed tile with Left 100, Width 50, Top 200 and Height 30 blocks any X1
                ' from 80 to 150 when Y1 is at most 200 and Y2 is greater than 220, or when Y1 lies
                ' between 200 and 230.
                Dim X1Bottom, Y1Bottom, X1Top, Y1Top As Integer
                Y1Top = cTile(N).Top 'X1, Y1Top, ALL MAKE UP THE TOP LINE OF A TILE. CHECKING ANALAGOUS TO XYT
                Y1Bottom = cTile(N).Top + cTile(N).Height
                X1Bottom = cTile(N).Left
                X1Top = cTile(N).Left + cTile(N).Width
                'top check, and checks below to arch t t/lower g level. // bottom level (arch w/t top/bottom/lowrr t), and checks above to arch t t/middle g
                If X1 <= X1Top And _
                  X1 >= X1Bottom - 20 And _
                  ((Y1 <= Y1Top And Y2 > Y1Top + 20) Or (Y1 > Y1Top And Y1 < Y1Bottom)) Then

                    Return True
                End If
            End If
        Next N
        ' Level rules: access doors and covers need level 2, height 26 needs 1, height 32 needs 2,
        ' whiteboard or special height 30 needs at least 4, other height 30 tiles have no level
        ' limit, and all other heights need at least 3.
        Select Case cTile(Captured_Index).Type
            Case TOSPAD.TileTypes.Access_Door, TileTypes.Split_Access_Door, TileTypes.Architectural_Access_Door, TileTypes.Access_Cover
                If Insert_Level <> 2 Then
                    Return True
                End If
            Case Else
                ' Example: a height 26 tile at Insert_Level 2 is refused; at level 1 it passes,
                ' provided it overlaps nothing.
                If cTile(Captured_Index).TileHeight = TOSPAD.TileHeights.TH_26 Then
                    If Insert_Level <> 1 Then
                        Return True
                    End If
                ElseIf cTile(Captured_Index).TileHeight = TOSPAD.TileHeights.TH_32 Then
                    If Insert_Level <> 2 Then
                        Return True
                    End If
                ElseIf cTile(Captured_Index).TileHeight = TOSPAD.TileHeights.TH_30 Then
                    If cTile(Captured_Index).Type = TOSPAD.TileTypes.Whiteboard Or cTile(Captured_Index).Type = TileTypes.Special Then
                        If Insert_Level < 4 Then
                            Return True
                        End If
                    End If
                Else
                    If Insert_Level < 3 Then
                        Return True
                    End If
                End If
        End Select
    End Function

    ''' <summary>
    ''' Runs on a click and inserts only when a tile is captured, Ctrl is down and the last mouse
    ''' move set Ctrl_Insert.
    ''' </summary>
    Private Sub InsertTile(ByVal TheLocation As PanelLocations)
        Dim NewIndex As Short
        If Captured = True Then
            If CtrL_Down = True Then
                If Ctrl_Insert = True Then
                    ' The code treats 100 as "no free tile", as the message below reports, and
                    ' aborts the insert.
                    NewIndex = FindAvailableTileIndex()
                    If NewIndex = 100 Then
                        MsgBox("Ran out of tiles to insert.", MsgBoxStyle.ApplicationModal + MsgBoxStyle.Critical, "  Could Not Find Available Tile")
                        Exit Sub
                    End If
                    ' The new tile takes the captured tile's appearance, options and specials;
                    ' only its index, level and panel side come from the insert itself.
                    With cTile(NewIndex)
                        'index is set, everything is a copy of teh one selected for copy,except its index, and its X/Y location.
                        .Index = NewIndex
                        .Enabled = True
                        .GlazingStyles = cTile(Captured_Index).GlazingStyles
                        .ArchitecturalStyles = cTile(Captured_Index).ArchitecturalStyles
                        .BringToFront()
                        .Type = cTile(Captured_Index).Type
                        .TileHeight = cTile(Captured_Index).TileHeight
                        .ButtonColor = cTile(Captured_Index).ButtonColor
                        ' The level and side used here come from the last mouse move and the panel
                        ' that was clicked.
                        .Level = Insert_Level
                        .PanelLocation = TheLocation
                        .Picture = cTile(Captured_Index).Picture
                        .Patterns = cTile(Captured_Index).Patterns
                        .FinishStyle = cTile(Captured_Index).FinishStyle
                        .TileON_Counter = cTile(Captured_Index).TileON_Counter
                        .sifData = cTile(Captured_Index).sifData
                        .GTable_Counter = cTile(Captured_Index).GTable_Counter
                        .TileON_Level = cTile(Captured_Index).TileON_Level
                        .TileOptions = cTile(Captured_Index).TileOptions
                        .TileOptionDescriptions = cTile(Captured_Index).TileOptionDescriptions
                        .VeritcalPosition = cTile(Captured_Index).VeritcalPosition
                        .ForeColor = cTile(Captured_Index).ForeColor
                        .Specials = cTile(Captured_Index).Specials
                        ' Placement happens before Complete and Visible are set, so the tile is
                        ' shown only after it has been snapped.
                        SnapTileIntoPlace(NewIndex, TheLocation)
                        .Complete = cTile(Captured_Index).Complete
                        .Visible = True
                    End With 'end withthe tile to insert
                    ' For glazed and open tiles, a tile already on the opposite side is cleared,
                    ' and PlaceGlazeOpenBack then fills that side for the new tile.
                    If cTile(Captured_Index).Type = TileTypes.Glazed Or _
                    cTile(Captured_Index).Type = TileTypes.Open Or _
                    cTile(Captured_Index).Type = TileTypes.Architectural_Glazed Then
                        'set gloazed tiles back
                        GlazedBackIndex = FindTile_OppositeSide_Index(NewIndex)
                        ' The same value 100 means no opposite tile was found, so nothing is
                        ' cleared.
                        If GlazedBackIndex <> 100 Then
                            ClearTile(GlazedBackIndex)
                        End If
                        PlaceGlazeOpenBack(NewIndex)
                        GlazedBackIndex = 0
                    End If
                End If 'end good to insert
            End If 'end CTRL key is DOWN
        End If 'end captured tile is not nullled out
    End Sub

    Private Sub pnlType_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlType.MouseMove
        ' While Ctrl is held, the type area shows the same cursor as a refused insert.
        If CtrL_Down = True Then
            Me.Cursor = cCursors.customCursors(5)
        Else
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub mnuInsertTile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuInsertTile.Click
        ' Uses the current tile as the copy source for later Ctrl-click inserts.
        CaptureTile(IntcurrentTile)
    End Sub

    Private Sub mnuSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSelectAll.Click
        'Select Items
        Dim LCV As Integer
        ' Selects every entry of the types list one by one.
        For LCV = 0 To lstTypesList.Items.Count - 1
            lstTypesList.SetSelected(LCV, True)
        Next
    End Sub

    Private Sub mnuMakeSpecials_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMakeSpecials.Click
        ' MakeSpecialItem is set before the modal dialog opens, so its value is in place while
        ' frmSpecials runs.
        MakeSpecialItem = cSelriliaSpecials.BeltaraSpecialItems.Element
        Dim SelectSpecials As New frmSpecials
        SelectSpecials.ShowDialog()
    End Sub

    Private Sub mnuCSpecial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCSpecial.Click
        'selected panel index can not be -1, if its zero it should be the top trim
        'if its 1 or 2  it is the add on.
        If selectedPanelIndex <= 0 Then
            MakeSpecialItem = cSelriliaSpecials.BeltaraSpecialItems.TopTrim
        Else
            MakeSpecialItem = cSelriliaSpecials.BeltaraSpecialItems.AddOn
        End If
        Dim SelectSpecials As New frmSpecials
        SelectSpecials.ShowDialog()
        ' Cancel is a flag set outside this method; once the dialog closes, part numbers are
        ' reassigned only if it is not set.
        If Cancel = True Then Exit Sub
        If MakeSpecialItem = cSelriliaSpecials.BeltaraSpecialItems.AddOn Then
            AssignPanelPartnumber(selectedPanelIndex)
        ElseIf MakeSpecialItem = cSelriliaSpecials.BeltaraSpecialItems.TopTrim Then
            AssignToptrimPartnumber()
        End If
        ' Like the catalog view, this resets TopTrimOption, so index 0 disables the special items
        ' until it is set again.
        TopTrimOption = False
    End Sub

    ''' <summary>
    ''' Enables the make and remove special items to match the current target, so remove is enabled
    ''' only when a special exists.
    ''' </summary>
    Private Sub mnuPopupPanel_Opened(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPopupPanel.Opened
        ' A popup opened from anything but the top trim acts on the frame or add-on, even after a
        ' top trim popup that was closed unused.
        If mnuPopupPanel.SourceControl IsNot lblToptrim AndAlso mnuPopupPanel.SourceControl IsNot picTopTrimOption Then TopTrimOption = False
        'for every case, the item should show the desired option, enabled, and visable.
        'an "Undo" option should be made visable if the panel has a special on it.
        If selectedPanelIndex = 0 Then
            'two options reflect the different methods of selection for tt options.
            If TopTrimOption = True Then
                ' At index 0, specials apply only when TopTrimOption is set and a top trim other
                ' than N is present.
                If cPanel(0).TopTrim = cTOSPanel.TopTrims.N Then
                    mnuCSpecial.Enabled = False
                    mnuCRemoveSpecial.Enabled = False
                Else
                    mnuCSpecial.Enabled = True
                    If cPanel(0).SpecialTopTrim.special Then
                        mnuCRemoveSpecial.Enabled = True
                    Else
                        mnuCRemoveSpecial.Enabled = False
                    End If
                End If
            Else
                mnuCSpecial.Enabled = False
                mnuCRemoveSpecial.Enabled = False
            End If
        Else
            ' For any other panel, a special can always be made; it can be removed only if one is
            ' attached.
            mnuCSpecial.Enabled = True
            If cPanel(selectedPanelIndex).Special.special Then
                mnuCRemoveSpecial.Enabled = True
            Else
                mnuCRemoveSpecial.Enabled = False
            End If
        End If
    End Sub

    Private Sub munRemoveSpecials_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles munRemoveSpecials.Click
        ' Clears the tile's specials, repaints it, and recomputes its part number with the plain
        ' width "xx", which frmSpecials had replaced by the special width.
        ClearTileSpecials(IntcurrentTile)
        cTile(IntcurrentTile).Refresh()
        cTile(IntcurrentTile).PartNumber = FindPartNumber_Tile(IntcurrentTile, ConvertTileHeight_TH_STR(cTile(IntcurrentTile).TileHeight), "xx")
        AssignTilePartnumber(IntcurrentTile)
    End Sub

    Private Sub mnuCRemoveSpecial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCRemoveSpecial.Click
        ' Uses the same index rule as mnuCSpecial_Click: 0 or below targets the top trim.
        If selectedPanelIndex <= 0 Then
            ClearTopTrimSpecials()
            cPanel(0).TopTrimPartnumber = FindPartNumber_TopTrim(cPanel(0).TopTrim, "xx")
        Else
            ClearAddOnSpecials(selectedPanelIndex)
            cPanel(selectedPanelIndex).PartNumber = FindPartNumber_Panel(cPanel(selectedPanelIndex).Type, ConvertPanelHeight_PH_STR(cPanel(selectedPanelIndex).pHeight), "xx")
        End If
        ' AssignPanelPartnumber is called after either branch.
        AssignPanelPartnumber(selectedPanelIndex)
        ' Like Make Special and the catalog view, this resets TopTrimOption.
        TopTrimOption = False
    End Sub
    ''' <summary>
    ''' Puts the add-on special back to its empty values (width "xx", price "0.00"), and special =
    ''' False is the flag the popup and IncompleteOptions test.
    ''' </summary>
    Private Sub ClearAddOnSpecials(ByVal I As Integer)
        With cPanel(I)
            .Special.sWidth = "xx"
            .Special.sPartnumber = ""
            .Special.sPartDescription = ""
            .Special.sSIFNote = ""
            .Special.sReportNote = ""
            .Special.sListPrice = "0.00"
            .Special.special = False
        End With
    End Sub
    ''' <summary>
    ''' Same reset as ClearAddOnSpecials, applied to panel 0's top trim special.
    ''' </summary>
    Private Sub ClearTopTrimSpecials()
        With cPanel(0)
            .SpecialTopTrim.sWidth = "xx"
            .SpecialTopTrim.sPartnumber = ""
            .SpecialTopTrim.sPartDescription = ""
            .SpecialTopTrim.sSIFNote = ""
            .SpecialTopTrim.sReportNote = ""
            .SpecialTopTrim.sListPrice = "0.00"
            .SpecialTopTrim.special = False
        End With
    End Sub

    Private Sub pnlTopTrim_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlTopTrim.MouseMove
        ' Hovering the top trim makes panel 0 the target, so the popup and special menus act on
        ' the top trim.
        selectedPanelIndex = 0
    End Sub

End Class
