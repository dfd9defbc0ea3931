Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    '*****************new/safe***************************

    ''' <summary>
    ''' Runs while the mouse is over an inside face. It converts the pointer to design coordinates
    ''' and, if Ctrl is held, picks the level from y1. It then sets the status bar side and level,
    ''' and shows the accept or reject insert cursor. InsertTile later relies on the Insert_Level
    ''' left here.
    ''' </summary>
    Private Sub InsidePanelMouseMove(ByVal index As Integer, ByVal ex As Integer, ByVal ey As Integer)
        Insidepanel(index).Cursor = Cursors.Default
        If Not Captured Then
            Status_Text_Icon("Right click for options.", Nothing)
        Else
            Status_Text_Icon("Inserting element...", Nothing)
            Insidepanel(index).Focus()

            ' With ex 15, a face Left of 40 and panelLeft 100, x1 is 155; y2 adds the carried
            ' tile's height, so the test covers the whole tile and not just the pointer.
            Dim x1 As Integer = ex + Insidepanel(index).Left + panelLeft
            Dim x2 As Integer = x1 + cTile(Captured_Index).Width
            Dim y1 As Integer = ey + Insidepanel(index).Top + panelTop
            Dim y2 As Integer = y1 + cTile(Captured_Index).Height
            Dim py1, py2, px1, px2 As Integer
            py1 = Insidepanel(index).Top + panelTop
            py2 = py1 + Insidepanel(index).Height
            px1 = Insidepanel(index).Left + panelLeft
            px2 = px1 + Insidepanel(index).Width

            If CtrL_Down Then
                Insert_Level = CheckTileLevel(y1)
                Status_Text_Icon(Insert_Level, Nothing)
                ' The tile's top must be strictly below the face top, and its bottom may overhang
                ' by up to 3 pixels.
                If y1 > py1 And y2 <= py2 + 3 Then
                    StatusBar.Items(2).Text = Insert_Level
                    StatusBar.Items(1).Text = "Inside"
                    ' Even inside the face, overlap with a placed tile or a level not allowed for
                    ' this tile type gives the reject cursor.
                    If BadInsertionPoint(x1, y1, y2) Then
                        Insidepanel(index).Cursor = InsertStatus(False)
                    Else
                        Insidepanel(index).Cursor = InsertStatus(True)
                    End If
                Else
                    ' placed in outsider boundary ... is wrong
                    Insidepanel(index).Cursor = InsertStatus(False)
                End If
            Else
                ' Without Ctrl there is no level check and the status side and level are left as
                ' they were.
                Cursor = Cursors.Arrow
            End If
        End If
    End Sub
    Private Sub InsidePanel_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles InsidePanel_1.MouseMove, InsidePanel_0.MouseMove
        '2) Check for the "Ctrl" Key and Captured Tile
        '2a) Check Y1 to make sure it's at the top of the innerpanel
        '2b) Check Status bar level and ToolTip for which Depth level
        '2c) Show _InsertCursor 
        '2d) Does not resize the Interior Elements.  It is either 20'' or Not
        '2e) Check Colors for match? (Maybe a new rule.. or is there one in existence)
        Dim index As Integer
        Dim ex As Integer
        Dim ey As Integer
        ' Every face must have its index as text in Tag, or the lookup fails.
        index = ConvertStrToInt(CType(sender, Control).Tag.ToString)
        ex = e.X
        ey = e.Y
        InsidePanelMouseMove(index, ex, ey)
    End Sub
    ''' <summary>
    ''' selectedPanelIndex is set on any button, but only a left click attempts an insert.
    ''' </summary>
    Private Sub InsidePanel_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles InsidePanel_1.MouseDown, InsidePanel_0.MouseDown
        selectedPanelIndex = ConvertStrToInt(CType(sender, Control).Tag.ToString)
        If e.Button = MouseButtons.Left Then InsertTile(RIEPAD.PanelLocations.PanelInside)
    End Sub
    ''' <summary>
    ''' One handler for every design surface, so leaving any of them wipes the hint and the tooltip.
    ''' </summary>
    Private Sub Panel_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pnlDesign.MouseLeave, OutsidePanel_1.MouseLeave, outsidePic_1.MouseLeave, lblPanelOut1.MouseLeave, InsidePanel_1.MouseLeave, InsidePanel_0.MouseLeave, OutsidePanel_0.MouseLeave, outsidePic_0.MouseLeave, lblPanelOut0.MouseLeave
        '1) Clear Tip Info in Status Bar
        '2) Clear Tip Info in Tooltip
        Status_Text_Icon("", Nothing)
        SetToolTips(CType(sender, Control), "", "", ToolTipIcon.None)
    End Sub
    Private Sub OutPanel_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles OutsidePanel_1.MouseDown, OutsidePanel_0.MouseDown
        selectedPanelIndex = ConvertStrToInt(CType(sender, Control).Tag.ToString)
        If e.Button = MouseButtons.Left Then InsertTile(RIEPAD.PanelLocations.PanelOutside)
    End Sub
    Private Sub lblPanelOut0_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblPanelOut1.MouseMove, lblPanelOut0.MouseMove
        '2) Check for the "Ctrl" Key and Captured Tile
        '2a) Check Y1 to make sure it's at the top of the outerpanel
        '2b) Check Status bar level and ToolTip for which Depth level
        '2c) Show _InsertCursor 
        '2d) Does not resize the Interior Elements.  It is either 20'' or Not
        '2e) Check Colors for match? (Maybe a new rule.. or is there one in existence)
        Dim index As Integer
        index = ConvertStrToInt(CType(sender, Control).Tag.ToString)
    End Sub
    ''' <summary>
    ''' Same test as the inside face, but the status text only gets the level once the tile fits the
    ''' face.
    ''' </summary>
    Private Sub OutsidePanelMouseMove(ByVal index As Integer, ByVal ex As Integer, ByVal ey As Integer)
        Outsidepanel(index).Cursor = Cursors.Default
        If Not Captured Then
            Status_Text_Icon("Right click for options.", Nothing)
        Else
            Outsidepanel(index).Focus()
            Dim x1 As Integer = ex + Outsidepanel(index).Left + panelLeft
            Dim x2 As Integer = x1 + cTile(Captured_Index).Width
            Dim y1 As Integer = ey + Outsidepanel(index).Top + panelTop
            Dim y2 As Integer = y1 + cTile(Captured_Index).Height

            Dim py1, py2, px1, px2 As Integer
            py1 = Outsidepanel(index).Top + panelTop
            py2 = py1 + Outsidepanel(index).Height
            px1 = Outsidepanel(index).Left + panelLeft
            px2 = px1 + Outsidepanel(index).Width

            If CtrL_Down Then
                Insert_Level = CheckTileLevel(y1)
                If y1 > py1 And y2 <= py2 + 3 Then
                    StatusBar.Items(2).Text = Insert_Level
                    StatusBar.Items(1).Text = "Outside"
                    If BadInsertionPoint(x1, y1, y2) Then
                        Outsidepanel(index).Cursor = InsertStatus(False)
                    Else
                        Outsidepanel(index).Cursor = InsertStatus(True)
                    End If
                Else
                    Outsidepanel(index).Cursor = InsertStatus(False)
                End If
            Else
                Cursor = Cursors.Arrow
            End If
        End If
    End Sub
    ''' <summary>
    ''' The picture's Tag selects the panel whose frame option and completeness drive the hint.
    ''' </summary>
    Private Sub outsidePic_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles outsidePic_1.MouseMove, outsidePic_0.MouseMove
        '1)Reset FrameON_Counter
        '2)Does not resize the Interior Elements.  It is either 20" or Not.
        '3)If FrameON_Counter > 0 then
        '4)If Cursor is over the right side of the Rieback.
        selectedPanelIndex = ConvertStrToInt(CType(sender, PictureBox).Tag.ToString)
        If cPanel(selectedPanelIndex).FrameON_Counter > 0 Then ShowPanelColorOption(selectedPanelIndex, sender, cPanel(selectedPanelIndex).PartNumber, False)
        If cPanel(selectedPanelIndex).Complete Then
            Status_Text_Icon("Right click for changing options.", Nothing)
        Else
            Status_Text_Icon("Option incomplete.Right click for Options.", Nothing)
        End If
    End Sub
    Private Sub OutsidePanel_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles OutsidePanel_1.MouseMove, OutsidePanel_0.MouseMove
        '2) Check for the "Ctrl" Key and Captured Tile
        '2a) Check Y1 to make sure it's at the top of the outerpanel
        '2b) Check Status bar level and ToolTip for which Depth level
        '2c) Show _InsertCursor 
        '2d) Does not resize the Interior Elements.  It is either 20'' or Not
        '2e) Check Colors for match? (Maybe a new rule.. or is there one in existence)
        Dim index As Integer
        Dim ex As Integer
        Dim ey As Integer
        index = ConvertStrToInt(CType(sender, Control).Tag.ToString)
        ex = e.X
        ey = e.Y
        OutsidePanelMouseMove(index, ex, ey)
    End Sub
    ''' <summary>
    ''' Ctrl only counts when a tile is already captured; pressing any other key cancels insert
    ''' mode.
    ''' </summary>
    Private Sub frmBuilder_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        '1) Check for "ctrl" key down
        If e.KeyCode = Keys.ControlKey And Captured = True Then
            CtrL_Down = True
            Dragging = False
        Else
            CtrL_Down = False
        End If
    End Sub
    ''' <summary>
    ''' Clears the side and level cells so a stale placement is not left in the status bar.
    ''' </summary>
    Private Sub frmBuilder_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        CtrL_Down = False
        StatusBar.Items(2).Text = ""
        StatusBar.Items(1).Text = ""
    End Sub
    ''' <summary>
    ''' Returns True to reject. The first check rejects a tile that would cover the top edge of a
    ''' placed tile. The remaining checks reject a level the tile type may not use. If no check
    ''' fires, the function returns the Boolean default, False.
    ''' </summary>
    Private Function BadInsertionPoint(ByVal X1 As Integer, ByVal Y1 As Integer, ByVal Y2 As Integer) As Boolean
        '1) Is the insertion inside, on top of a tile? If so, then bad insertion point.
        '2) Is the Tile 60 H?
        '3) Is the Tile being placed on a 20 level?
        Dim Y3 As Integer
        Dim X3 As Integer
        Dim X4 As Integer

        ' Only slots 0 to 20 of cTile are checked for overlap.
        For i As Integer = 0 To 20
            If cTile(i).Placed Then
                Y3 = cTile(i).Top + cTile(i).Height
                X3 = cTile(i).Left
                X4 = cTile(i).Left + cTile(i).Width
                ' Example: a placed tile at Left 100, Width 50, Top 200 gives an x range of 80 to
                ' 150. A drop at X1 90, Y1 190, Y2 230 starts above its top and reaches past 220,
                ' so it is rejected.
                If X1 <= X4 And X1 >= X3 - 20 Then If Y1 <= cTile(i).Top And Y2 > cTile(i).Top + 20 Then Return True
            End If
        Next
        ' A non-beam must be 20 high and sit on an odd level from 3 to 9. A beam is taken only on
        ' levels 1, 4, 6, 8 or 10.
        If cTile(Captured_Index).Type <> RIEPAD.Types.Beam Then
            If cTile(Captured_Index).TileHeight <> RIEPAD.Heights.TH_20 Then Return True
            'Allow insert only at levels 3, 5, 7, 9
            If (Insert_Level <> 3) And (Insert_Level <> 5) And (Insert_Level <> 7) And (Insert_Level <> 9) Then Return True
        Else
            'Allow insert only at levels 1, 4, 6, 8, 10 for a beam
            If (Insert_Level <> 1) And (Insert_Level <> 4) And (Insert_Level <> 6) And (Insert_Level <> 8) And (Insert_Level <> 10) Then Return True
        End If
    End Function
    ''' <summary>
    ''' Copies the carried tile into a free slot at the level and face chosen during the last Ctrl
    ''' mouse move. The copy is then snapped into place on that face and on the other side.
    ''' </summary>
    Private Sub InsertTile(ByVal TheLocation As RIEPAD.PanelLocations)
        'Inserts New Tile into Tile Array.
        If Captured And CtrL_Down And Ctrl_Insert Then
            Dim newIndex As Int16
            newIndex = FindAvailableTileIndex()
            ' FindAvailableTileIndex returns 100 when no slot is free.
            If newIndex = 100 Then
                MsgBox("Ran out of tiles to insert.", MsgBoxStyle.Critical, "  Could Not Find Available Tile")
                Exit Sub
            End If
            With cTile(newIndex)
                '1) Set Priority Rules for Dimplates
                '1a) Set x order
                '2) Set Proper Left Location for Tile
                .Index = newIndex
                .Enabled = True
                .Type = cTile(Captured_Index).Type
                .TileHeight = cTile(Captured_Index).TileHeight
                .WConfiguration = cTile(Captured_Index).WConfiguration
                .AConfiguration = cTile(Captured_Index).AConfiguration
                .ButtonColor = cTile(Captured_Index).ButtonColor
                .StackOnLevel = cTile(Captured_Index).StackOnLevel
                ' The level comes from the last mouse move, not the carried tile, so a move with
                ' Ctrl held must come before the click.
                .Level = Insert_Level
                .PanelLocation = TheLocation
                .Picture = cTile(Captured_Index).Picture
                .TileON_Counter = cTile(Captured_Index).TileON_Counter
                .sifData = cTile(Captured_Index).sifData
                .GTable_Counter = cTile(Captured_Index).GTable_Counter
                .TileON_Level = cTile(Captured_Index).TileON_Level
                .TileOptions = cTile(Captured_Index).TileOptions
                .TileOptionDescriptions = cTile(Captured_Index).TileOptionDescriptions
                ' Only the index and face are passed, so whatever this snap reads must already be
                ' set on the new tile. Complete and Visible follow the snap.
                SnapTileIntoPlace(newIndex, TheLocation, False)
                .Complete = cTile(Captured_Index).Complete
                .Visible = True
            End With
            ' Uses the face just stored on the tile, so it must run after the With block.
            SnaptileIntoOtherSide(newIndex, cTile(newIndex).PanelLocation)
        End If
    End Sub
    Private Sub pnlType_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlType.MouseMove
        If CtrL_Down Then
            ' Shows a custom cursor over the type panel while Ctrl insert mode is active.
            Cursor = cCursors.customCursors(5)
        Else
            Cursor = Cursors.Default
        End If
    End Sub
    Private Sub mnuInsertTile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuInsertTile.Click
        ' Starts a capture of the current tile, which is what Captured and Captured_Index later
        ' depend on.
        CaptureTile(IntcurrentTile)
    End Sub
    Private Sub mnuSelectAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSelectAll.Click
        ' Selects every entry one by one, since SetSelected works per item.
        For i As Integer = 0 To lstTypesList.Items.Count - 1
            lstTypesList.SetSelected(i, True)
        Next
    End Sub
End Class
