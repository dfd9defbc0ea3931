Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "MOVING TILE BETWEEN PANELS"


    ''' <summary>
    ''' Builds the captured tile's rectangle in shared coordinates. For example, ex 10, panel Left 5
    ''' and panelLeft 100 give RatX1 115, and a tile Width of 40 gives RatX2 155.
    ''' </summary>
    Private Sub OutsidePanelMouseMove(ByVal index As Integer, ByVal ex As Integer, ByVal ey As Integer)
        '* track the placement of a captured tile and control the panels cursor.
        Dim RatX1 As Integer
        Dim RatX2 As Integer
        Dim RatY1 As Integer
        Dim RatY2 As Integer
        Dim RatUL As Integer
        Dim RatLL As Integer
        Dim RatLeft As Integer
        Dim RatRight As Integer
        ' Resets the cursor on every move so an insert cursor from an earlier position does not
        ' linger.
        Outsidepanel(index).Cursor = Cursors.[Default]
        If Captured = False Then
            Status_Text_Icon("Right click for options.", Nothing)
            Exit Sub
        End If
        Outsidepanel(index).Focus()
        RatX1 = ex + Outsidepanel(index).Left + panelLeft
        RatX2 = RatX1 + cTile(Captured_Index).Width
        RatY1 = ey + Outsidepanel(index).Top + panelTop
        RatY2 = RatY1 + cTile(Captured_Index).Height

        ' The valid vertical band runs from RatUL to RatLL, where RatLL adds the panel's Height
        ' plus 18 to RatUL. RatLeft and RatRight are computed but the band test uses only Y.
        RatUL = Outsidepanel(index).Top + panelTop
        RatLL = RatUL + Outsidepanel(index).Height + 18
        RatLeft = Outsidepanel(index).Left + panelLeft
        RatRight = RatLeft + Outsidepanel(index).Width
        ' Only while Control is held is the level tracked and the drop validated. Otherwise the
        ' form shows a plain arrow.
        If CtrL_Down Then
            '*TAKE CARE OF OUTSIDEPANEL MOVES
            'ADJUST INSERT LEVEL and StatusInfo
            Insert_Level = CheckTileLevel(RatY1)
            'Test for bad insertion point - over another tile

            If RatY1 > RatUL And RatY2 < RatLL Then
                ' Status item 2 shows the level and item 1 shows the area. frmBuilder_KeyUp blanks
                ' both.
                StatusBar.Items(2).Text = CType(Insert_Level, String)
                StatusBar.Items(1).Text = "Outside"
                ' InsertStatus(False) supplies the cursor that marks a rejected drop spot, and
                ' InsertStatus(True) the accepted one.
                If BadInsertionPoint(RatX1, RatY1, RatY2) Then
                    Outsidepanel(index).Cursor = Me.InsertStatus(False)
                Else
                    Outsidepanel(index).Cursor = Me.InsertStatus(True)
                End If
            Else
                'Mouse off panel
                Me.Cursor = InsertStatus(False)
            End If
        Else
            Me.Cursor = Cursors.Arrow
        End If

    End Sub
    Private Sub outsidePic_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles outsidePic_0.MouseMove, outsidePic_1.MouseMove
        ' The Tag holds the panel index as text. It is stored in the shared selectedPanelIndex
        ' field, which the following lines use to read cPanel.
        selectedPanelIndex = ConvertStrToInt(CType(sender, PictureBox).Tag.ToString)

        ' The colour option is offered only for panels that have a frame option counted.
        If cPanel(selectedPanelIndex).FrameON_Counter > 0 Then
            ShowPanelColorOption(selectedPanelIndex, sender, cPanel(selectedPanelIndex).PartNumber, False)
        End If
        If cPanel(selectedPanelIndex).Complete Then
            Status_Text_Icon("Right click for changing options.", Nothing)

        Else
            Status_Text_Icon("Option incomplete.Right click for Options.", Nothing)

        End If
    End Sub

    Private Sub OutsidePanel_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles OutsidePanel_0.MouseMove


        Dim x, y, index As Integer
        ' Mouse coordinates arrive relative to the sender, and OutsidePanelMouseMove converts them
        ' into shared coordinates.
        index = ConvertStrToInt(CType(sender, Control).Tag.ToString)
        x = e.X
        y = e.Y
        OutsidePanelMouseMove(index, x, y)
    End Sub
    Private Sub OutsidePanel_raceway_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles OutsidePanel_raceway.MouseMove, lblOutside.MouseMove

        Dim index As Integer
        index = ConvertStrToInt(CType(sender, Control).Tag.ToString)
    End Sub

    ''' <summary>
    ''' Control arms insert mode only when a tile is already captured. Any other key clears it,
    ''' including Control pressed with nothing captured.
    ''' </summary>
    Private Sub frmBuilder_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.ControlKey And Captured Then
            CtrL_Down = True
            Dragging = 0
        Else
            CtrL_Down = 0
        End If
    End Sub
    ''' <summary>
    ''' Releasing any key ends insert mode and clears the level and area shown by
    ''' OutsidePanelMouseMove.
    ''' </summary>
    Private Sub frmBuilder_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp

        CtrL_Down = 0
        StatusBar.Items(2).Text = ""
        StatusBar.Items(1).Text = ""
    End Sub
    ''' <summary>
    ''' Returns True when the drop must be refused. Only cTile entries 0 to 11 are checked for
    ''' overlap.
    ''' </summary>
    Private Function BadInsertionPoint(ByVal X1 As Integer, ByVal Y1 As Integer, ByVal Y2 As Integer) As Boolean
        Dim TY1, TY2, TX1, TX2 As Integer
        'see if new location over a previous placed tile.
        'or if tile is a pair tile.and location not set for only the middle panel.
        For I As Integer = 0 To 11
            If cTile(I).Placed = True Then
                TY1 = cTile(I).Top
                TY2 = TY1 + cTile(I).Height
                TX1 = cTile(I).Left
                TX2 = cTile(I).Left + cTile(I).Width
                ' X1 counts as overlapping from 20 units left of a placed tile to its right edge.
                ' For a tile at Left 100, Width 50 and Top 200, an X1 of 90 qualifies. Then Y1 190
                ' with Y2 230 is refused because 230 > 220, while Y2 215 is allowed.
                If (X1 <= TX2 And X1 >= TX1 - 20) Then
                    If (Y1 <= TY1 And Y2 > TY1 + 20) Then
                        Return True
                    End If
                End If
            End If
        Next
        ' The four window tile types are refused for every position.
        If cTile(Captured_Index).Type = TDIPAD.TileTypes.WindowDoubleD Or cTile(Captured_Index).Type = TDIPAD.TileTypes.WindowDoubleL Or cTile(Captured_Index).Type = TDIPAD.TileTypes.WindowSingleD Or cTile(Captured_Index).Type = TDIPAD.TileTypes.WindowSingleL Then
            Return True
        End If
        ' CheckTilePlacement has the final say on whether the level suits the captured tile.
        If Not CheckTilePlacement(Y1, Captured_Index) Then
            Return True
        End If
        Return False

    End Function

    ''' <summary>
    ''' Creates a copy of the captured tile at TheLocation. It does nothing unless Captured,
    ''' CtrL_Down and Ctrl_Insert are all true.
    ''' </summary>
    Private Sub InsertTile(ByVal TheLocation As TDIPAD.PanelLocations)
        If Captured And CtrL_Down And Ctrl_Insert Then
            Dim NextIndex As Short
            NextIndex = FindAvailableTileIndex()
            ' FindAvailableTileIndex returns 100 when no free tile slot remains.
            If NextIndex = 100 Then
                MsgBox("Ran out of tiles to insert.", _
                 MsgBoxStyle.Critical, "  Could Not Find Available Tile")
                Exit Sub
            End If
            ' Configuration comes from the captured tile, but Level comes from the tracked
            ' Insert_Level and the location comes from the argument.
            With cTile(NextIndex)
                .Index = NextIndex
                .Enabled = True
                .Type = cTile(Captured_Index).Type
                .TileHeight = cTile(Captured_Index).TileHeight
                .ButtonColor = cTile(Captured_Index).ButtonColor
                .Level = Insert_Level
                .PanelLocation = TheLocation
                .Picture = cTile(Captured_Index).Picture
                .TileON_Counter = cTile(Captured_Index).TileON_Counter
                .sifData = cTile(Captured_Index).sifData
                .GTable_Counter = cTile(Captured_Index).GTable_Counter
                .TileON_Level = cTile(Captured_Index).TileON_Level
                .TileOptions = cTile(Captured_Index).TileOptions
                .TileOptionDescriptions = cTile(Captured_Index).TileOptionDescriptions
                .PowerOutletConfiguration = cTile(Captured_Index).PowerOutletConfiguration
                .InternationalPowerCutOut = cTile(Captured_Index).InternationalPowerCutOut
                .PowerCommOrientation = cTile(Captured_Index).PowerCommOrientation
                .VertPowerCommOrientation = cTile(Captured_Index).VertPowerCommOrientation
                .WhiteboardTrayOption = cTile(Captured_Index).WhiteboardTrayOption
                ' Snapping happens before completeness is copied and before the tile is brought
                ' forward and shown, so it never appears unpositioned.
                SnapTileIntoPlace(NextIndex, TheLocation)
                ' Check Tile completeness
                .Complete = cTile(Captured_Index).Complete
                .BringToFront()
                .Visible = True
            End With
        End If

    End Sub


    Private Sub pnlType_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlType.MouseMove
        If CtrL_Down Then

            ' customCursors(5) marks insert mode over the type panel while Control is held.
            Me.Cursor = cCursors.customCursors(5)
        Else
            Me.Cursor = Cursors.Default
        End If
    End Sub

#End Region


    Private Sub mnuInsertTile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuInsertTile.Click
        ' Starts a drag of the tile the menu was opened on. The drag is later tracked by
        ' OutsidePanelMouseMove.
        CaptureTile(mTileInfo.IntcurrentTile)
    End Sub
    Private Sub mnuSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSelectAll.Click

        ' Selects entries one at a time. On an empty list the loop does not run.
        For L As Integer = 0 To lstTypesList.Items.Count - 1
            lstTypesList.SetSelected(L, True)
        Next
    End Sub

    Private Sub mnuCSpecial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCSpecial.Click
        ' frmSpecials reads MakeSpecialItem, so it must be set before the dialog opens.
        MakeSpecialItem = cSelriliaSpecials.BeltaraSpecialItems.TopTrim
        ' this is used to get the items special status
        Dim specialsForm As New frmSpecials()
        specialsForm.ShowDialog()
        ' Cancel is shared state set by the dialog. On cancel the part number and TopTrimOption
        ' are left as they were.
        If Cancel Then Exit Sub ' exit sub if Cancel button was clicked
        AssignToptrimPartnumber()
        ' Clearing this disables both top trim items the next time the popup opens.
        TopTrimOption = False
    End Sub


    Private Sub mnuPopupPanel_Opened(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPopupPanel.Opened
        ' A popup opened from anything but the top trim acts on the frame or add-on, even after a
        ' top trim popup that was closed unused.
        If mnuPopupPanel.SourceControl IsNot lblToptrim AndAlso mnuPopupPanel.SourceControl IsNot picTopTrimOption Then TopTrimOption = False
        ' Both items stay disabled unless top trim options apply and the trim is not N. Remove is
        ' enabled only when the trim is already special.
        If TopTrimOption Then
            If cPanel(0).TopTrim = cBELROLIOPanel.TopTrims.N Then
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
    End Sub


    Private Sub munRemoveSpecials_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles munRemoveSpecials.Click
        'clear tiles specials
        ClearTileSpecials(mTileInfo.IntcurrentTile)
        'Update tiles display of specials.
        cTile(mTileInfo.IntcurrentTile).Refresh()

        ' The part number is recomputed after the specials are cleared, so it reflects the plain
        ' tile.
        cTile(mTileInfo.IntcurrentTile).PartNumber = FindPartNumber_Tile(mTileInfo.IntcurrentTile, _
            ConvertTileHeight_TH_STR(cTile(mTileInfo.IntcurrentTile).TileHeight), "xx")
        AssignTilePartnumber(mTileInfo.IntcurrentTile)
    End Sub

    Private Sub mnuCRemoveSpecial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCRemoveSpecial.Click
        ' The specials are cleared and the part number is rebuilt with "xx" before reassignment,
        ' so that AssignToptrimPartnumber shows the plain top trim.
        ClearTopTrimSpecials()
        cPanel(0).TopTrimPartnumber = FindPartNumber_TopTrim(cPanel(0).TopTrim, "xx")
        AssignToptrimPartnumber()
        TopTrimOption = False
    End Sub

    Private Sub mnuMakeSpecials_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMakeSpecials.Click
        ' Unlike the top trim path, no Cancel check or part number assignment follows this dialog.
        MakeSpecialItem = cSelriliaSpecials.BeltaraSpecialItems.Element
        ' this is used to get the items special status
        Dim specialsForm As New frmSpecials()
        specialsForm.ShowDialog()
    End Sub


    ''' <summary>
    ''' Resets only cPanel(0)'s top trim special fields. Setting special to False disables Remove in
    ''' mnuPopupPanel_Opened.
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


    Private Sub cTile_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub
End Class
