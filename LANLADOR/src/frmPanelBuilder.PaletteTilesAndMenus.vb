Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "ACCESSORY"
    '-------------------------------------------------------------------------------------------------------------------
    'ON MOUSE UP, try and place a tile on the selected cell.
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub Ex_Accessory_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Accessory1.MouseUp, _
                                                                                                                    Ex_Accessory0.MouseUp
        ' A release only matters while a drag is running; it then goes to TileMouseUp for the tile
        ' index held in mTileInfo.IntcurrentTile, with False as the second argument, the same call
        ' every palette group makes on mouse up.
        If Dragging = True Then TileMouseUp(mTileInfo.IntcurrentTile, False)
    End Sub
#End Region

#Region "GRILL CLICK"
    ''' <summary>
    ''' Every palette handler group below follows one pattern. A left press outside catalog mode
    ''' calls newTile_MouseDown with the tile number taken from the picture's Tag and a fixed set of
    ''' type and style values. Moves and releases are then forwarded while Dragging is True. Because
    ''' Windows Forms captures the mouse for the control that was pressed, the pressed picture keeps
    ''' getting MouseMove and MouseUp events until release, even when the pointer is over the
    ''' elevation.
    ''' </summary>
    Private Sub Ex_Grill_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Grill1.MouseDown, _
                                                                                                                   Ex_Grill3.MouseDown
        'A TILE IS CLICK ON IN INTIRORE_S
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            ' The Tag of each grill picture holds the tile number as text. Grill tiles carry no
            ' architectural style, glazing, pattern, finish or whiteboard option, so every one of
            ' those arguments is None.
            newTile_MouseDown(mComm.ConvertStrToInt(CType(sender, System.Windows.Forms.PictureBox).Tag.ToString), e, _
                  TOSPAD.TileTypes.Grill, TOSPAD.TileArchitecturalStyles.None, TOSPAD.TileGlazingStyles.None, _
                  TOSPAD.TilePatterns.None, TOSPAD.TileFinishStyles.None, TOSPAD.WhiteBoardOptions.None)
        End If
    End Sub

    '-------------------------------------------------------------------------------------------------------------------
    Private Sub Ex_Grill_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_Grill1.MouseLeave, _
                                                                                                 Ex_Grill3.MouseLeave
        ' Leaving a palette picture always restores the arrow, even in the middle of a drag; the
        ' next MouseMove sets the pointer again if the drag is still running.
        Cursor = Windows.Forms.Cursors.Default
    End Sub

    '-------------------------------------------------------------------------------------------------------------------
    'MANAGE THE MOUSE POINTER
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub Ex_Grill_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Grill1.MouseMove, _
                                                                                                                  Ex_Grill3.MouseMove
        ' While dragging, the pointer is left to TileMouseMove, which receives the current tile
        ' index. Otherwise the pointer shows whether a drag could start: the plain arrow in
        ' catalog mode, and custom cursor 1 from mDeclare.cCursors when a press would pick up a
        ' tile.
        If Dragging = True Then
            TileMouseMove(mTileInfo.IntcurrentTile)
        ElseIf runcatalog = True Then
            Cursor = Windows.Forms.Cursors.Default
        Else
            Cursor = mDeclare.cCursors.customCursors(1)
        End If
    End Sub

    '-------------------------------------------------------------------------------------------------------------------
    'ON MOUSE UP, try and place a tile on the selected cell.
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub Ex_Grill_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Grill1.MouseUp, _
                                                                                                                Ex_Grill3.MouseUp
        ' Same release rule as the other palette groups: nothing happens unless Dragging is True.
        If Dragging = True Then TileMouseUp(mTileInfo.IntcurrentTile, False)
    End Sub

#End Region

#Region "ACCESS DOOR CLICK"
    'IF A MOUSE CLICK ON THE TILE
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub Ex_AccessDoor_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_AccessDoor0.MouseDown
        ' VB's And evaluates both sides, but both are plain comparisons, so a right click or a
        ' press in catalog mode simply does nothing.
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            ' Access doors are the first tiles here to pass a finish style, TileFinishStyles.F;
            ' all other style arguments stay None.
            newTile_MouseDown(mComm.ConvertStrToInt(CType(sender, System.Windows.Forms.PictureBox).Tag.ToString), e, _
                        TOSPAD.TileTypes.Access_Door, TOSPAD.TileArchitecturalStyles.None, TOSPAD.TileGlazingStyles.None, _
                        TOSPAD.TilePatterns.None, TOSPAD.TileFinishStyles.F, TOSPAD.WhiteBoardOptions.None)
        End If
    End Sub
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub Ex_AccessDoor_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_AccessDoor0.MouseLeave
        Cursor = Windows.Forms.Cursors.Default
    End Sub
    '-------------------------------------------------------------------------------------------------------------------
    'MANAGE THE MOUSE POINTER
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub Ex_AccessDoor_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_AccessDoor0.MouseMove
        If Dragging = True Then
            TileMouseMove(mTileInfo.IntcurrentTile)
        ElseIf runcatalog = True Then
            Cursor = Windows.Forms.Cursors.Default
        Else
            Cursor = mDeclare.cCursors.customCursors(1)
        End If
    End Sub

    '-------------------------------------------------------------------------------------------------------------------
    'ON MOUSE UP, try and place a tile on the selected cell.
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub Ex_AccessDoor_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_AccessDoor0.MouseUp
        ' Completes the drag begun by Ex_AccessDoor_MouseDown by handing the current tile to
        ' TileMouseUp.
        If Dragging = True Then TileMouseUp(mTileInfo.IntcurrentTile, False)
    End Sub
#End Region

#Region "SPLIT ACCESS DOOR"
    'IF A MOUSE CLICK ON THE TILE
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub Ex_AccessSplitDoor_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_AccessSplitDoor0.MouseDown
        ' The split access door differs from the plain access door only in its tile type; it also
        ' passes finish style F.
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            newTile_MouseDown(mComm.ConvertStrToInt(CType(sender, System.Windows.Forms.PictureBox).Tag.ToString), e, _
                        TOSPAD.TileTypes.Split_Access_Door, TOSPAD.TileArchitecturalStyles.None, TOSPAD.TileGlazingStyles.None, _
                        TOSPAD.TilePatterns.None, TOSPAD.TileFinishStyles.F, TOSPAD.WhiteBoardOptions.None)
        End If
    End Sub
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub Ex_AccessSplitDoor_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_AccessSplitDoor0.MouseLeave
        Cursor = Windows.Forms.Cursors.Default
    End Sub
    '-------------------------------------------------------------------------------------------------------------------
    'MANAGE THE MOUSE POINTER
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub Ex_AccessSplitDoor_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_AccessSplitDoor0.MouseMove
        If Dragging = True Then
            TileMouseMove(mTileInfo.IntcurrentTile)
        ElseIf runcatalog = True Then
            Cursor = Windows.Forms.Cursors.Default
        Else
            Cursor = mDeclare.cCursors.customCursors(1)
        End If
    End Sub

    '-------------------------------------------------------------------------------------------------------------------
    'ON MOUSE UP, try and place a tile on the selected cell.
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub Ex_AccessSplitDoor_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_AccessSplitDoor0.MouseUp
        ' Release on the split door picture ends a running drag through TileMouseUp, as in the
        ' other groups.
        If Dragging = True Then TileMouseUp(mTileInfo.IntcurrentTile, False)
    End Sub
#End Region

#Region "ACCESS COVER"
    'IF A MOUSE CLICK ON THE TILE
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub Ex_AccessCover_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_AccessCover0.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            ' Access covers pass None for every style, like grills.
            newTile_MouseDown(mComm.ConvertStrToInt(CType(sender, System.Windows.Forms.PictureBox).Tag.ToString), e, _
                        TOSPAD.TileTypes.Access_Cover, TOSPAD.TileArchitecturalStyles.None, TOSPAD.TileGlazingStyles.None, _
                        TOSPAD.TilePatterns.None, TOSPAD.TileFinishStyles.None, TOSPAD.WhiteBoardOptions.None)
        End If
    End Sub
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub Ex_AccessCover_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_AccessCover0.MouseLeave
        Cursor = Windows.Forms.Cursors.Default
    End Sub

    '-------------------------------------------------------------------------------------------------------------------
    'MANAGE THE MOUSE POINTER
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub Ex_AccessCover_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_AccessCover0.MouseMove
        ' Unlike the other palette groups, hovering an access cover while not dragging also writes
        ' a hint to the status bar through Status_Text_Icon with no icon. This happens in catalog
        ' mode too, where the pointer then stays the default arrow.
        If Dragging = True Then
            TileMouseMove(mTileInfo.IntcurrentTile)
        Else
            Status_Text_Icon("Drag a element to place", Nothing)
            If runcatalog = True Then
                Cursor = Windows.Forms.Cursors.Default
            Else
                Cursor = mDeclare.cCursors.customCursors(1)
            End If
        End If
    End Sub

    '-------------------------------------------------------------------------------------------------------------------
    'ON MOUSE UP, try and place a tile on the selected cell.
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub Ex_AccessCover_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_AccessCover0.MouseUp
        ' A release on the cover picture ends a running drag, as elsewhere.
        If Dragging = True Then TileMouseUp(mTileInfo.IntcurrentTile, False)
    End Sub
#End Region

#Region "OPEN"
    'IF A MOUSE CLICK ON THE TILE
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub Ex_Open_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Open.MouseDown
        ' The Open tile is sent with TileTypes.Open and no styles; its tile number comes from the
        ' Tag of Ex_Open.
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            newTile_MouseDown(mComm.ConvertStrToInt(CType(sender, System.Windows.Forms.PictureBox).Tag.ToString), e, _
                        TOSPAD.TileTypes.Open, TOSPAD.TileArchitecturalStyles.None, TOSPAD.TileGlazingStyles.None, _
                       TOSPAD.TilePatterns.None, TOSPAD.TileFinishStyles.None, TOSPAD.WhiteBoardOptions.None)
        End If
    End Sub
    ''' <summary>
    ''' The Open picture gets its own leave handler, which restores the default arrow like the
    ''' others.
    ''' </summary>
    Private Sub Ex_Open_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_Open.MouseLeave
        Cursor = Windows.Forms.Cursors.Default
    End Sub
    '-------------------------------------------------------------------------------------------------------------------
    'MANAGE THE MOUSE POINTER
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub Ex_Open_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Open.MouseMove
        ' The pointer rule is the same as for grills: forward to TileMouseMove while dragging,
        ' otherwise the arrow in catalog mode or custom cursor 1.
        If Dragging = True Then
            TileMouseMove(mTileInfo.IntcurrentTile)

        ElseIf runcatalog = True Then
            Cursor = Windows.Forms.Cursors.Default
        Else
            Cursor = mDeclare.cCursors.customCursors(1)
        End If
    End Sub

    '-------------------------------------------------------------------------------------------------------------------
    'ON MOUSE UP, try and place a tile on the selected cell.
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub Ex_Open_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Open.MouseUp
        ' Releasing over Ex_Open ends a running drag through TileMouseUp.
        If Dragging = True Then TileMouseUp(mTileInfo.IntcurrentTile, False)
    End Sub
#End Region

#Region "GLAZED"
    'IF A MOUSE CLICK ON THE TILE
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub Glazed_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Glazed1.MouseDown, _
                                                                                                                  Ex_Glazed2.MouseDown, _
                                                                                                                  Ex_Glazed3.MouseDown, _
                                                                                                                  Ex_Glazed4.MouseDown, _
                                                                                                                  Ex_Glazed5.MouseDown, _
                                                                                                                  Ex_Glazed6.MouseDown, _
                                                                                                                  Ex_Glazed7.MouseDown, _
                                                                                                                  Ex_Glazed8.MouseDown
        ' The variant is read from the last character of the control name and the tile number from
        ' the Tag, so the name digit and the Tag carry separate meanings and both must stay as
        ' they are if these pictures are renamed or retagged.
        Dim intIndex As Integer
        Dim intTile As Integer
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            ' "Ex_Glazed" is nine characters long, so Substring(9, 1) is the single digit after
            ' it. For example "Ex_Glazed5" gives "5", which picks Case 5: a Glazed tile with
            ' glazing style D and pattern Standard. A name with a second digit, such as
            ' "Ex_Glazed10", would be read as 1.
            intIndex = mComm.ConvertStrToInt(CType(sender, System.Windows.Forms.PictureBox).Name.Substring(9, 1))
            intTile = mComm.ConvertStrToInt(CType(sender, System.Windows.Forms.PictureBox).Tag.ToString)
            ' The cases form a grid. Cases 1 to 4 use glazing S and cases 5 to 8 use glazing D.
            ' Within each half the patterns run Standard, Louvered, Circle and Dot_Solo. Only the
            ' Standard cases (1 and 5) use TileTypes.Glazed; the rest use Architectural_Glazed.
            Select Case intIndex
                Case 1
                    ' Case 1: plain glazed tile, glazing S, pattern Standard.
                    newTile_MouseDown(intTile, e, _
                            TOSPAD.TileTypes.Glazed, TOSPAD.TileArchitecturalStyles.None, TOSPAD.TileGlazingStyles.S, _
                            TOSPAD.TilePatterns.Standard, TOSPAD.TileFinishStyles.None, TOSPAD.WhiteBoardOptions.None)
                Case 2
                    newTile_MouseDown(intTile, e, _
                            TOSPAD.TileTypes.Architectural_Glazed, TOSPAD.TileArchitecturalStyles.None, TOSPAD.TileGlazingStyles.S, _
                            TOSPAD.TilePatterns.Louvered, TOSPAD.TileFinishStyles.None, TOSPAD.WhiteBoardOptions.None)
                Case 3
                    newTile_MouseDown(intTile, e, _
                            TOSPAD.TileTypes.Architectural_Glazed, TOSPAD.TileArchitecturalStyles.None, TOSPAD.TileGlazingStyles.S, _
                            TOSPAD.TilePatterns.Circle, TOSPAD.TileFinishStyles.None, TOSPAD.WhiteBoardOptions.None)
                Case 4
                    newTile_MouseDown(intTile, e, _
                            TOSPAD.TileTypes.Architectural_Glazed, TOSPAD.TileArchitecturalStyles.None, TOSPAD.TileGlazingStyles.S, _
                            TOSPAD.TilePatterns.Dot_Solo, TOSPAD.TileFinishStyles.None, TOSPAD.WhiteBoardOptions.None)
                Case 5
                    ' Case 5 repeats Case 1 with glazing D, just as Cases 6 to 8 repeat Cases 2 to
                    ' 4.
                    newTile_MouseDown(intTile, e, _
                            TOSPAD.TileTypes.Glazed, TOSPAD.TileArchitecturalStyles.None, TOSPAD.TileGlazingStyles.D, _
                            TOSPAD.TilePatterns.Standard, TOSPAD.TileFinishStyles.None, TOSPAD.WhiteBoardOptions.None)
                Case 6
                    newTile_MouseDown(intTile, e, _
                            TOSPAD.TileTypes.Architectural_Glazed, TOSPAD.TileArchitecturalStyles.None, TOSPAD.TileGlazingStyles.D, _
                            TOSPAD.TilePatterns.Louvered, TOSPAD.TileFinishStyles.None, TOSPAD.WhiteBoardOptions.None)
                Case 7
                    newTile_MouseDown(intTile, e, _
                            TOSPAD.TileTypes.Architectural_Glazed, TOSPAD.TileArchitecturalStyles.None, TOSPAD.TileGlazingStyles.D, _
                            TOSPAD.TilePatterns.Circle, TOSPAD.TileFinishStyles.None, TOSPAD.WhiteBoardOptions.None)
                Case 8
                    newTile_MouseDown(intTile, e, _
                            TOSPAD.TileTypes.Architectural_Glazed, TOSPAD.TileArchitecturalStyles.None, TOSPAD.TileGlazingStyles.D, _
                            TOSPAD.TilePatterns.Dot_Solo, TOSPAD.TileFinishStyles.None, TOSPAD.WhiteBoardOptions.None)
            End Select
        End If
    End Sub
    '-------------------------------------------------------------------------------------------------------------------
    'MANAGE THE MOUSE POINTER
    '-------------------------------------------------------------------------------------------------------------------
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub Glazed_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_Glazed1.MouseLeave, _
                                                                                           Ex_Glazed2.MouseLeave, _
                                                                                           Ex_Glazed3.MouseLeave, _
                                                                                           Ex_Glazed4.MouseLeave, _
                                                                                           Ex_Glazed5.MouseLeave, _
                                                                                           Ex_Glazed6.MouseLeave, _
                                                                                           Ex_Glazed7.MouseLeave, _
                                                                                           Ex_Glazed8.MouseLeave
        ' The Ex_Glazed1 to Ex_Glazed8 leave events are all wired here, so leaving any glazed
        ' picture runs this reset.
        Cursor = Windows.Forms.Cursors.Default
    End Sub
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub Glazed_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Glazed1.MouseMove, _
                                                                                                                Ex_Glazed2.MouseMove, _
                                                                                                                Ex_Glazed3.MouseMove, _
                                                                                                                Ex_Glazed4.MouseMove, _
                                                                                                                Ex_Glazed5.MouseMove, _
                                                                                                                Ex_Glazed6.MouseMove, _
                                                                                                                Ex_Glazed7.MouseMove, _
                                                                                                                Ex_Glazed8.MouseMove
        If Dragging = True Then
            TileMouseMove(mTileInfo.IntcurrentTile)
        ElseIf runcatalog = True Then
            Cursor = Windows.Forms.Cursors.Default
        Else
            Cursor = mDeclare.cCursors.customCursors(1)
        End If
    End Sub

    '-------------------------------------------------------------------------------------------------------------------
    'ON MOUSE UP, try and place a tile on the selected cell.
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub Glazed_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Glazed1.MouseUp, _
                                                                                                              Ex_Glazed2.MouseUp, _
                                                                                                              Ex_Glazed3.MouseUp, _
                                                                                                              Ex_Glazed4.MouseUp, _
                                                                                                              Ex_Glazed5.MouseUp, _
                                                                                                              Ex_Glazed6.MouseUp, _
                                                                                                              Ex_Glazed7.MouseUp, _
                                                                                                              Ex_Glazed8.MouseUp

        ' All eight glazed pictures share this release handler, which acts only while Dragging is
        ' True.
        If Dragging = True Then TileMouseUp(mTileInfo.IntcurrentTile, False)
    End Sub

#End Region

#Region "TACKABLE"

    'IF A MOUSE CLICK ON THE TILE
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub Ex_Tackable_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Tackable1.MouseDown, _
                                                                                                                     Ex_Tackable2.MouseDown, _
                                                                                                                     Ex_Tackable3.MouseDown, _
                                                                                                                     Ex_Tackable4.MouseDown, _
                                                                                                                     Ex_Tackable5.MouseDown, _
                                                                                                                     Ex_Tackable6.MouseDown, _
                                                                                                                     Ex_Tackable7.MouseDown, _
                                                                                                                     Ex_Tackable8.MouseDown, _
                                                                                                                     Ex_Tackable9.MouseDown, _
                                                                                                                     Ex_Tackable10.MouseDown, _
                                                                                                                     Ex_Tackable11.MouseDown, _
                                                                                                                     Ex_Tackable12.MouseDown, _
                                                                                                                     PictureBox3.MouseDown
        Dim intIndex As Integer
        ' Here the variant number is the whole rest of the control name, so two-digit names work.
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            ' "Ex_Tackable" is eleven characters long, so Substring(11) returns everything after
            ' it; "Ex_Tackable12" gives "12". Any name that yields no number from 1 to 12 matches
            ' no case, and no tile is started.
            intIndex = mComm.ConvertStrToInt(CType(sender, System.Windows.Forms.PictureBox).Name.Substring(11))
            ' Numbers 1 to 6 start a Tackable tile and 7 to 12 a Tackable_Square tile. In every
            ' case the tile number comes from the Tag, not from the name.
            Select Case intIndex
                Case 1, 2, 3, 4, 5, 6
                    ' CStr on the Tag converts the object to a string before ConvertStrToInt
                    ' parses it; the other groups call Tag.ToString instead.
                    newTile_MouseDown(mComm.ConvertStrToInt(CStr(CType(sender, System.Windows.Forms.PictureBox).Tag)), e, _
                            TOSPAD.TileTypes.Tackable, TOSPAD.TileArchitecturalStyles.None, TOSPAD.TileGlazingStyles.None, _
                            TOSPAD.TilePatterns.None, TOSPAD.TileFinishStyles.None, TOSPAD.WhiteBoardOptions.None)
                Case 7, 8, 9, 10, 11, 12
                    ' Square tackable variants: same arguments as Cases 1 to 6 except for the tile
                    ' type.
                    newTile_MouseDown(mComm.ConvertStrToInt(CStr(CType(sender, System.Windows.Forms.PictureBox).Tag)), e, _
                            TOSPAD.TileTypes.Tackable_Square, TOSPAD.TileArchitecturalStyles.None, TOSPAD.TileGlazingStyles.None, _
                            TOSPAD.TilePatterns.None, TOSPAD.TileFinishStyles.None, TOSPAD.WhiteBoardOptions.None)
            End Select
        End If
    End Sub
    '-------------------------------------------------------------------------------------------------------------------
    'MANAGE THE MOUSE POINTER
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub Ex_Tackable_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_Tackable1.MouseLeave, _
                                                                                                    Ex_Tackable2.MouseLeave, _
                                                                                                    Ex_Tackable3.MouseLeave, _
                                                                                                    Ex_Tackable4.MouseLeave, _
                                                                                                    Ex_Tackable5.MouseLeave, _
                                                                                                    Ex_Tackable6.MouseLeave, _
                                                                                                    Ex_Tackable7.MouseLeave, _
                                                                                                    Ex_Tackable8.MouseLeave, _
                                                                                                    Ex_Tackable9.MouseLeave, _
                                                                                                    Ex_Tackable10.MouseLeave, _
                                                                                                    Ex_Tackable11.MouseLeave, _
                                                                                                    Ex_Tackable12.MouseLeave, _
                                                                                                    PictureBox3.MouseLeave
        ' Ex_Tackable12 is in this leave list, as its move and release events are wired.
        Cursor = Windows.Forms.Cursors.Default
    End Sub
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub Ex_Tackable_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Tackable1.MouseMove, _
                                                                                                                      Ex_Tackable2.MouseMove, _
                                                                                                                      Ex_Tackable3.MouseMove, _
                                                                                                                      Ex_Tackable4.MouseMove, _
                                                                                                                      Ex_Tackable5.MouseMove, _
                                                                                                                      Ex_Tackable6.MouseMove, _
                                                                                                                      Ex_Tackable7.MouseMove, _
                                                                                                                      Ex_Tackable8.MouseMove, _
                                                                                                                      Ex_Tackable9.MouseMove, _
                                                                                                                      Ex_Tackable10.MouseMove, _
                                                                                                                      Ex_Tackable11.MouseMove, _
                                                                                                                      Ex_Tackable12.MouseMove, _
                                                                                                                      PictureBox3.MouseMove
        ' The pointer rule is the same as for the other palette groups.
        If Dragging = True Then
            TileMouseMove(mTileInfo.IntcurrentTile)

        ElseIf runcatalog = True Then
            Cursor = Windows.Forms.Cursors.Default
        Else
            Cursor = mDeclare.cCursors.customCursors(1)
        End If
    End Sub
    '-------------------------------------------------------------------------------------------------------------------
    'ON MOUSE UP, try and place a tile on the selected cell.
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub Ex_Tackable_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Tackable1.MouseUp, _
                                                                                                                    Ex_Tackable2.MouseUp, _
                                                                                                                    Ex_Tackable3.MouseUp, _
                                                                                                                    Ex_Tackable4.MouseUp, _
                                                                                                                    Ex_Tackable5.MouseUp, _
                                                                                                                    Ex_Tackable6.MouseUp, _
                                                                                                                    Ex_Tackable7.MouseUp, _
                                                                                                                    Ex_Tackable8.MouseUp, _
                                                                                                                    Ex_Tackable9.MouseUp, _
                                                                                                                    Ex_Tackable10.MouseUp, _
                                                                                                                    Ex_Tackable11.MouseUp, _
                                                                                                                    Ex_Tackable12.MouseUp, _
                                                                                                                    PictureBox3.MouseUp
        ' Ends a tackable drag on release, through the shared TileMouseUp call.
        If Dragging = True Then TileMouseUp(mTileInfo.IntcurrentTile, False)
    End Sub
#End Region

#Region "POWER\COMM"
    'IF A MOUSE CLICK ON THE TILE
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub Power_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Power1.MouseDown, _
                                                                                                                Ex_Power2.MouseDown, _
                                                                                                                Ex_Power3.MouseDown, _
                                                                                                                Ex_Power4.MouseDown
        Dim intIndex As Integer
        Dim intTile As Integer
        ' Power and communications tiles are told apart only by the name digit; their style
        ' arguments are all None.
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            ' "Ex_Power" is eight characters long, so Substring(8, 1) is the digit; "Ex_Power3"
            ' gives 3, which picks Power_Square.
            intIndex = mComm.ConvertStrToInt(CType(sender, System.Windows.Forms.PictureBox).Name.Substring(8, 1))
            intTile = mComm.ConvertStrToInt(CStr(CType(sender, System.Windows.Forms.PictureBox).Tag))
            ' 1 is Power, 2 Communications, 3 Power_Square and 4 Communications_Square, so the odd
            ' numbers are power and the even numbers communications.
            Select Case intIndex
                Case 1
                    newTile_MouseDown(intTile, e, TOSPAD.TileTypes.Power, TOSPAD.TileArchitecturalStyles.None, TOSPAD.TileGlazingStyles.None, TOSPAD.TilePatterns.None, TOSPAD.TileFinishStyles.None, TOSPAD.WhiteBoardOptions.None)
                Case 2
                    newTile_MouseDown(intTile, e, TOSPAD.TileTypes.Communications, TOSPAD.TileArchitecturalStyles.None, TOSPAD.TileGlazingStyles.None, TOSPAD.TilePatterns.None, TOSPAD.TileFinishStyles.None, TOSPAD.WhiteBoardOptions.None)
                Case 3
                    ' Square power variant, picked by the name "Ex_Power3".
                    newTile_MouseDown(intTile, e, TOSPAD.TileTypes.Power_Square, TOSPAD.TileArchitecturalStyles.None, TOSPAD.TileGlazingStyles.None, TOSPAD.TilePatterns.None, TOSPAD.TileFinishStyles.None, TOSPAD.WhiteBoardOptions.None)
                Case 4
                    newTile_MouseDown(intTile, e, TOSPAD.TileTypes.Communications_Square, TOSPAD.TileArchitecturalStyles.None, TOSPAD.TileGlazingStyles.None, TOSPAD.TilePatterns.None, TOSPAD.TileFinishStyles.None, TOSPAD.WhiteBoardOptions.None)
            End Select
        End If
    End Sub
    '-------------------------------------------------------------------------------------------------------------------
    'MANAGE THE MOUSE POINTER
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub Power_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_Power1.MouseLeave, _
                                                                                              Ex_Power2.MouseLeave, _
                                                                                              Ex_Power3.MouseLeave, _
                                                                                              Ex_Power4.MouseLeave
        Cursor = Windows.Forms.Cursors.Default
    End Sub
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub Power_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Power1.MouseMove, _
                                                                                                                Ex_Power2.MouseMove, _
                                                                                                                Ex_Power3.MouseMove, _
                                                                                                                Ex_Power4.MouseMove
        If Dragging = True Then
            TileMouseMove(mTileInfo.IntcurrentTile)
        ElseIf runcatalog = True Then
            Cursor = Windows.Forms.Cursors.Default
        Else
            Cursor = mDeclare.cCursors.customCursors(1)
        End If
    End Sub
    '-------------------------------------------------------------------------------------------------------------------
    'ON MOUSE UP, try and place a tile on the selected cell.
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub Power_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Power1.MouseUp, _
                                                                                                            Ex_Power2.MouseUp, _
                                                                                                            Ex_Power3.MouseUp, _
                                                                                                            Ex_Power4.MouseUp
        If Dragging = True Then TileMouseUp(mTileInfo.IntcurrentTile, False)
    End Sub

#End Region

#Region "ARCHITECTURAL"
    'IF A MOUSE CLICK ON THE TILE
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub Ex_Architectural_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Architectural5.MouseDown, _
                                                                                                                           Ex_Architectural6.MouseDown, _
                                                                                                                           Ex_Architectural7.MouseDown, _
                                                                                                                           Ex_Architectural8.MouseDown


        Dim intIndex As Integer
        Dim intTile As Integer
        ' Architectural tiles carry a style and a pattern, both chosen from the name digit.
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then

            ' "Ex_Architectural" is sixteen characters long, so Substring(16, 1) is the digit
            ' after it. The wired pictures are 5 to 8, so "Ex_Architectural7" gives 7, which picks
            ' style E with pattern Dot_Solo.
            intIndex = mComm.ConvertStrToInt(CType(sender, System.Windows.Forms.PictureBox).Name.Substring(16, 1))
            intTile = mComm.ConvertStrToInt(CStr(CType(sender, System.Windows.Forms.PictureBox).Tag))
            ' Each case covers a pair of digits. Across the pairs, style P and style E alternate,
            ' and the first two pairs use Circle while the last two use Dot_Solo.
            Select Case intIndex
                Case 1, 2
                    newTile_MouseDown(intTile, e, TOSPAD.TileTypes.Architectural, TOSPAD.TileArchitecturalStyles.P, TOSPAD.TileGlazingStyles.None, TOSPAD.TilePatterns.Circle, TOSPAD.TileFinishStyles.None, TOSPAD.WhiteBoardOptions.None)
                Case 3, 4
                    newTile_MouseDown(intTile, e, TOSPAD.TileTypes.Architectural, TOSPAD.TileArchitecturalStyles.E, TOSPAD.TileGlazingStyles.None, TOSPAD.TilePatterns.Circle, TOSPAD.TileFinishStyles.None, TOSPAD.WhiteBoardOptions.None)
                Case 5, 6
                    ' Digits 5 and 6 give style P with pattern Dot_Solo.
                    newTile_MouseDown(intTile, e, TOSPAD.TileTypes.Architectural, TOSPAD.TileArchitecturalStyles.P, TOSPAD.TileGlazingStyles.None, TOSPAD.TilePatterns.Dot_Solo, TOSPAD.TileFinishStyles.None, TOSPAD.WhiteBoardOptions.None)
                Case 7, 8
                    newTile_MouseDown(intTile, e, TOSPAD.TileTypes.Architectural, TOSPAD.TileArchitecturalStyles.E, TOSPAD.TileGlazingStyles.None, TOSPAD.TilePatterns.Dot_Solo, TOSPAD.TileFinishStyles.None, TOSPAD.WhiteBoardOptions.None)
            End Select
        End If
    End Sub
    '-------------------------------------------------------------------------------------------------------------------
    'MANAGE THE MOUSE POINTER
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub Ex_Architectural_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_Architectural5.MouseLeave, _
                                                                                                        Ex_Architectural6.MouseLeave, _
                                                                                                        Ex_Architectural7.MouseLeave, _
                                                                                                        Ex_Architectural8.MouseLeave
        Cursor = Windows.Forms.Cursors.Default
    End Sub
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub Ex_Architectural_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Architectural5.MouseMove, _
                                                                                                                           Ex_Architectural6.MouseMove, _
                                                                                                                           Ex_Architectural7.MouseMove, _
                                                                                                                           Ex_Architectural8.MouseMove
        If Dragging = True Then
            TileMouseMove(mTileInfo.IntcurrentTile)
        ElseIf runcatalog = True Then
            Cursor = Windows.Forms.Cursors.Default
        Else
            Cursor = mDeclare.cCursors.customCursors(1)
        End If
    End Sub
    '-------------------------------------------------------------------------------------------------------------------
    'ON MOUSE UP, try and place a tile on the selected cell.
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub Ex_Architectural_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Architectural5.MouseUp, _
                                                                                                                          Ex_Architectural6.MouseUp, _
                                                                                                                          Ex_Architectural7.MouseUp, _
                                                                                                                          Ex_Architectural8.MouseUp
        ' Release ends an architectural drag, as in the other groups.
        If Dragging = True Then TileMouseUp(mTileInfo.IntcurrentTile, False)
    End Sub

#End Region

#Region "ARCHITECTURAL ACCESS DOOR"
    'IF A MOUSE CLICK ON THE TILE
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub Ex_ArchitecturalAccessDoor_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_ArchitecturalAccessDoor2.MouseDown, _
                                                                                                                                    Ex_ArchitecturalAccessDoor4.MouseDown


        Dim intIndex As Integer
        Dim intTile As Integer
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            ' "Ex_ArchitecturalAccessDoor" is twenty-six characters long, so Substring(26, 1) is
            ' the trailing digit. The wired pictures are numbered 2 and 4.
            intIndex = mComm.ConvertStrToInt(CType(sender, System.Windows.Forms.PictureBox).Name.Substring(26, 1))
            intTile = mComm.ConvertStrToInt(CStr(CType(sender, System.Windows.Forms.PictureBox).Tag))
            ' The cases are written out of numeric order. 1 and 3 are Circle and 2 and 4 are
            ' Dot_Solo, while odd/even is not what picks the style: 1 and 2 are P, and 3 and 4 are
            ' E.
            Select Case intIndex
                Case 1
                    newTile_MouseDown(intTile, e, _
                   TOSPAD.TileTypes.Architectural_Access_Door, TOSPAD.TileArchitecturalStyles.P, TOSPAD.TileGlazingStyles.None, _
                   TOSPAD.TilePatterns.Circle, TOSPAD.TileFinishStyles.None, TOSPAD.WhiteBoardOptions.None)
                Case 3
                    newTile_MouseDown(intTile, e, _
                      TOSPAD.TileTypes.Architectural_Access_Door, TOSPAD.TileArchitecturalStyles.E, TOSPAD.TileGlazingStyles.None, _
                      TOSPAD.TilePatterns.Circle, TOSPAD.TileFinishStyles.None, TOSPAD.WhiteBoardOptions.None)
                Case 2
                    ' "Ex_ArchitecturalAccessDoor2" lands here: an architectural access door with
                    ' style P and pattern Dot_Solo.
                    newTile_MouseDown(intTile, e, _
                     TOSPAD.TileTypes.Architectural_Access_Door, TOSPAD.TileArchitecturalStyles.P, TOSPAD.TileGlazingStyles.None, _
                     TOSPAD.TilePatterns.Dot_Solo, TOSPAD.TileFinishStyles.None, TOSPAD.WhiteBoardOptions.None)
                Case 4
                    newTile_MouseDown(intTile, e, _
                    TOSPAD.TileTypes.Architectural_Access_Door, TOSPAD.TileArchitecturalStyles.E, TOSPAD.TileGlazingStyles.None, _
                    TOSPAD.TilePatterns.Dot_Solo, TOSPAD.TileFinishStyles.None, TOSPAD.WhiteBoardOptions.None)
            End Select
        End If
    End Sub
    '-------------------------------------------------------------------------------------------------------------------
    'MANAGE THE MOUSE POINTER
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub Ex_ArchitecturalAccessDoor_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_ArchitecturalAccessDoor2.MouseLeave, _
                                                                                                                   Ex_ArchitecturalAccessDoor4.MouseLeave
        Cursor = Windows.Forms.Cursors.Default
    End Sub
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub Ex_ArchitecturalAccessDoor_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_ArchitecturalAccessDoor2.MouseMove, _
                                                                                                                                  Ex_ArchitecturalAccessDoor4.MouseMove
        If Dragging = True Then
            TileMouseMove(mTileInfo.IntcurrentTile)
        ElseIf runcatalog = True Then
            Cursor = Windows.Forms.Cursors.Default
        Else
            Cursor = mDeclare.cCursors.customCursors(1)
        End If
    End Sub
    '-------------------------------------------------------------------------------------------------------------------
    'ON MOUSE UP, try and place a tile on the selected cell.
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub Ex_ArchitecturalAccessDoor_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_ArchitecturalAccessDoor2.MouseUp, _
                                                                                                                                  Ex_ArchitecturalAccessDoor4.MouseUp
        ' Release ends an architectural access door drag through TileMouseUp.
        If Dragging = True Then TileMouseUp(mTileInfo.IntcurrentTile, False)
    End Sub

#End Region
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub mnuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClose.Click
        ' Close raises the form's normal closing events, so any FormClosing logic elsewhere in the
        ' class still runs on this path.
        Me.Close()
    End Sub

    '-------------------------------------------------------------------------------------------------------------------
    'SIFTAG 1       
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub mnuSIFTag1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSIFTag1.Click
        ' Toggling first and then reading Checked means the value written and the value stored in
        ' bool_TAG1 are the new state.
        mnuSIFTag1.Checked = Not mnuSIFTag1.Checked
        ' CStr of a Boolean gives "True" or "False". That text is saved under the key "TAG 1" in
        ' the "Options" section of the INI file at strPathINI.
        mComm.INI_Write("Options", "TAG 1", CStr(mnuSIFTag1.Checked), strPathINI)
        ' Keeps the form-level flag in step with the menu tick, so other code can read bool_TAG1
        ' without looking at the menu.
        bool_TAG1 = CBool(mnuSIFTag1.Checked)
    End Sub

    '-------------------------------------------------------------------------------------------------------------------
    'FROM DROP DOWN MENU ( VIEW PATH , SHOW IMAGE ETC )
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub mnuNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNew.Click
        ' The menu handlers pass a fixed key string to Menu_Click; "New" clears the panel through
        ' ClearAll.
        Menu_Click("New")
    End Sub

    Private Sub mnuGraphic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuGraphic.Click
        ' "Graph" toggles image display on tiles.
        Menu_Click("Graph")
    End Sub

    Private Sub mnuPN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPN.Click
        Menu_Click("PN")
    End Sub

    '-------------------------------------------------------------------------------------------------------------------
    'OPTION MENU ( OPEN PANEL , EXIT AND HELP ) 
    '-------------------------------------------------------------------------------------------------------------------

    Private Sub Menu_Click(ByVal mnuName As String)
        ' Menu_Click dispatches on the key string. Unknown keys fall through the Select Case and
        ' do nothing, and each key must match its Case label exactly, capitals included.
        Dim strStream As IO.Stream
        Dim selectOpenDialog As OpenFileDialog
        Dim IntPointStart, IntPointLast As Integer
        Select Case mnuName
            Case "Open"
                ' A new dialog is created on each Open, so the file name starts empty and the
                ' folder starts at the project path every time.
                selectOpenDialog = New OpenFileDialog

                With selectOpenDialog
                    .DefaultExt = "pty"
                    .Title = "Open PTY File"
                    ' Filter index 1 shows only .pty files, but the second entry allows any file,
                    ' which the extension test below then rejects.
                    .FileName = ""
                    .Filter = "pty files (*.pty)|*.pty|All files (*.*)|*.*"
                    ' Starts browsing in strTheProjectPath.
                    .InitialDirectory = strTheProjectPath
                    If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                        'GET THE FILE NAME START AND RETURN IF THE FILE IS NOT A PTY FILE.
                        '-------------------------------------------------------------------------------------------------------------------
                        IntPointStart = InStrRev(.FileName, ".pty", -1, CompareMethod.Text)
                        ' InStrRev returns the 1-based position of the last ".pty", or 0 when it
                        ' is absent. A file chosen through "All files" without that text therefore
                        ' ends the sub here, before anything is opened.
                        If IntPointStart <= 0 Then Exit Sub
                        ' OpenFile opens the chosen file for reading. Load_PTY is then given the
                        ' file name, not this stream, and the stream is only closed at the end of
                        ' this block.
                        strStream = .OpenFile()
                        If strStream IsNot Nothing Then
                            'IF WE POSSES THE PANEL TYPE IN THE "LIST OF PANNELS" THEN GET THE PNTYPE
                            '-------------------------------------------------------------------------------------------------------------------
                            If Load_PTY(selectOpenDialog.FileName) = True Then

                                ' Position of the last backslash, 1-based, or 0 when there is
                                ' none; in that case the panel type name is left unchanged.
                                IntPointLast = Math.Max(InStrRev(selectOpenDialog.FileName, "\"), InStrRev(selectOpenDialog.FileName, "/"))
                                ' The 1-based position of the backslash, used as a 0-based start
                                ' index, lands on the first character after it, and the count
                                ' drops the four characters of ".pty". For example "C:\p\A.pty"
                                ' has length 10 with its last backslash at 5, so ToCharArray(5, 1)
                                ' yields "A".
                                If IntPointLast > 0 Then strPanelTypeName = selectOpenDialog.FileName.ToCharArray(IntPointLast, selectOpenDialog.FileName.Length - IntPointLast - 4)
                                'THIS WILL SHOW THE FILE NAME IN THE TOP DROP-DOWN MENU
                                '-------------------------------------------------------------------------------------------------------------------
                                PicturePanelType()

                            Else    'IF THE PNTYPE IS NOT MATCHED THEN GET PNTYPE.
                                ' When Load_PTY returns False, the panel type name is not updated
                                ' and SelectedListIndex is set back to 0.
                                SelectedListIndex = 0
                            End If
                            ' Closed on both the success and the failure branch of Load_PTY.
                            strStream.Close()
                        End If
                    End If
                End With
            Case "PN"
                ' Part-number display is held in mDeclare rather than on the form, so the flag is
                ' flipped there and ViewPN runs afterwards.
                mDeclare.boolViewPartNumber = Not mDeclare.boolViewPartNumber  'TOGGLE THE SHOW PN
                ViewPN()                                     'SHOW IMAGE OR NOT
            Case "Graph"
                'TOGGLE THE IMAGE VARIABLE
                '-------------------------------------------------------------------------------------------------------------------
                boolViewImgOnTile = Not boolViewImgOnTile
                ' Runs after boolViewImgOnTile has been toggled, so it sees the new setting.
                ViewImg()   'SHOW IMAGE OR NOT
            Case "New"
                ClearAll()
                ' ClearAll runs first, then typeChanged is reset to False, so the freshly cleared
                ' panel counts as unchanged.
                mDeclare.typeChanged = False

            Case "OnTop"
                'ONCLICK OF THE OPTION MENU THIS WILL SWITCH THE BOOLEAN CONDITION.
                '-------------------------------------------------------------------------------------------------------------------
                boolAlwaysOnTop = Not boolAlwaysOnTop
                ' Applies the always-on-top setting just flipped in boolAlwaysOnTop.
                AllWaysOnTop()
            Case "StatusBar"
                'ONCLICK OF THE OPTION MENU THIS WILL SWITCH THE BOOLEAN CONDITION.
                '-------------------------------------------------------------------------------------------------------------------
                boolViewStatusBar = Not boolViewStatusBar
                ' Applies the status bar visibility just flipped in boolViewStatusBar.
                ViewStatusbar()

            Case "Help"
                ' The About form opens modally, so the builder waits until it is closed.
                Dim FormHelp As New frmAbout
                FormHelp.ShowDialog()
        End Select
    End Sub
    '-------------------------------------------------------------------------------------------------------------------

    Private Sub mnuPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPath.Click
        'Make sure you looked atn this form It makes a difference.
        Dim frm As New frmProjectExplorer
        ' The explorer is modal. After it closes, TopMost is restored from boolAlwaysOnTop.
        frm.ShowDialog()
        Me.TopMost = boolAlwaysOnTop

    End Sub

    Private Sub mnuOnTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOnTop.Click
        Menu_Click("OnTop")
    End Sub

    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        Menu_Click("Help")
    End Sub

    Private Sub mnuStatusbar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuStatusbar.Click
        Menu_Click("StatusBar")
    End Sub

    Private Sub mnuShowTip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuShowTip.Click
        ' Flips the tip flag first, then applies it through ShowTips.
        boolViewTips = Not boolViewTips
        ShowTips()
    End Sub

    '-------------------------------------------------------------------------------------------------------------------
    Private Sub mnuSIFTag3SideLevel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSIFTag3SideLevel.Click
        ' Wired to mnuSIFTag3SideLevel and calls sifOption_Color with False; the colour item below
        ' passes True.
        sifOption_Color(False)
    End Sub

    '-------------------------------------------------------------------------------------------------------------------
    Private Sub mnuSIFTag3Color_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSIFTag3Color.Click
        ' Handles mnuSIFTag3Color; the only difference from the side-level handler is the True
        ' argument.
        sifOption_Color(True)
    End Sub

    'GET USERS INPUT AND IF NOT CANCEL, UPDATE THE TEXTBOX.
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub mnuSIFTAG2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSIFTAG2.Click
        Dim strtext As String
        ' TopMost is turned off while the input box is open and set from boolAlwaysOnTop once it
        ' closes.
        Me.TopMost = False
        ' InputBox returns an empty string both on Cancel and when OK is pressed with nothing
        ' typed, so both leave the current tag unchanged.
        strtext = InputBox(vbLf & "Enter the new SIF Tag 2 value below:", "SIF Tag 2 Value", "")
        ' Only a non-empty answer replaces the tag. Assigning txtTag2.Text raises TextChanged,
        ' which copies the new text into strsifTag2.
        If strtext <> "" Then
            txtTag2.Text = strtext
            ' Caps the value at 20 characters. A 25-character entry is first stored whole and then
            ' replaced by its first 20 characters; TextChanged fires both times, so strsifTag2
            ' ends with the 20-character text.
            If txtTag2.TextLength > 20 Then txtTag2.Text = strtext.Substring(0, 20)
            txtTag2.Focus()
        End If
        ' Restores the always-on-top setting after the prompt.
        Me.TopMost = boolAlwaysOnTop
    End Sub

    '-------------------------------------------------------------------------------------------------------------------
    Private Sub txtTag2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTag2.TextChanged
        ' The only writer of strsifTag2, so it always reflects the box, including text typed
        ' directly into it.
        strsifTag2 = txtTag2.Text
    End Sub

    'CHECKS TO SEE IF THERE ARE ANY ADD ONS.
    '-------------------------------------------------------------------------------------------------------------------
    Private Function FoundAddOn() As Boolean
        ' Only the first panel, cPanel(0), is examined. A Super_Panel counts as having an add-on
        ' when it is taller than 96 or has any stack-ons; for example a super panel of height 120
        ' with StackOnCount 0 returns True.
        If mDeclare.cPanel(0).Type = cTOSPanel.PanelTypes.Super_Panel Then
            ' The 96 limit is checked against pHeight with a strict greater-than, so a super panel
            ' of exactly 96 with no stack-ons returns False.
            If mDeclare.cPanel(0).pHeight > 96 Or mDeclare.cPanel(0).StackOnCount > 0 Then
                Return True
            Else
                Return False
            End If
        Else
            ' Every other panel type counts only stack-ons; a standard panel of height 120 with
            ' StackOnCount 0 returns False.
            If mDeclare.cPanel(0).StackOnCount > 0 Then
                Return True
            Else
                Return False
            End If
        End If
    End Function

    'THIS SUB WILL REMOVE THE HIGHEST ADDON AVAILABLE
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub mnuRemoveTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRemoveTop.Click
        ' Passes the current stack-on count of cPanel(0) to AddOn_Remove, so with three stack-ons
        ' the argument is 3. The menu is disabled when FoundAddOn is False, but a super panel over
        ' 96 can still enable it while the count is 0.
        AddOn_Remove(mDeclare.cPanel(0).StackOnCount)
    End Sub

    'THIS SUB WILL REMOVE THE HIGHEST ADDON AVAILABLE
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub mnuCRemoveTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCRemoveTop.Click
        ' Context-menu twin of mnuRemoveTop_Click, with the identical call.
        AddOn_Remove(mDeclare.cPanel(0).StackOnCount)
    End Sub

    'THIS SUB WILL REMOVE ALL ADDON'S.
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub mnuRemoveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRemoveAll.Click
        ' Both the Options item and the context item route to RemoveAllAddOns.
        RemoveAllAddOns()
    End Sub

    'THIS SUB WILL REMOVE ALL ADDON'S.
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub mnuCRemoveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCRemoveAll.Click
        RemoveAllAddOns()
    End Sub

    'THIS SUB WILL CLEAR THE INSIDE AND OUTSIDE ELEVATION ONLY AFTER IT CHECK IF TILES ARE PLACED,
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub mnuClearAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClearAll.Click
        ' ClearAllTiles runs only when CheckIfTilesPlaced reports placed tiles, so clearing an
        ' empty elevation does nothing.
        If mTileInfo.CheckIfTilesPlaced() Then ClearAllTiles()
    End Sub

    'THIS SUB WILL CLEAR THE INSIDE AND OUTSIDE ELEVATION ONLY AFTER IT CHECK IF TILES ARE PLACED,
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub mnuCClearAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCClearAll.Click
        If mTileInfo.CheckIfTilesPlaced() Then ClearAllTiles()
    End Sub

    'THIS SUB WILL DEACTIVATE REMOVE TOP, REMOVE ALL OR CLEAR ALL IF THERE IS NOTHING TO REMOVE.
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub mnuOptions_DropDownOpened(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuOptions.DropDownOpened
        ' The enabled states are recomputed every time the menu drops down, so they match the
        ' panel at that moment rather than when tiles were last changed.
        If FoundAddOn() = True Then
            mnuRemoveTop.Enabled = True
            mnuRemoveAll.Enabled = True
        Else
            mnuRemoveTop.Enabled = False
            mnuRemoveAll.Enabled = False
        End If

        ' Clear All follows the same placed-tile test that mnuClearAll_Click applies before
        ' clearing.
        If mTileInfo.CheckIfTilesPlaced() = True Then
            mnuClearAll.Enabled = True
        Else
            mnuClearAll.Enabled = False
        End If

    End Sub

    'THIS SUB WILL DEACTIVATE REMOVE TOP, REMOVE ALL OR CLEAR ALL IF THERE IS NOTHING TO REMOVE.
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub mnuPopupPanel_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles mnuPopupPanel.Opening
        ' Same tests as mnuOptions_DropDownOpened, applied to the context-menu copies of the
        ' items.
        If FoundAddOn() = True Then
            mnuCRemoveTop.Enabled = True
            mnuCRemoveAll.Enabled = True
        Else
            mnuCRemoveTop.Enabled = False
            mnuCRemoveAll.Enabled = False
        End If

        If mTileInfo.CheckIfTilesPlaced() = True Then
            mnuCClearAll.Enabled = True
        Else
            mnuCClearAll.Enabled = False
        End If
    End Sub
    '------------------------------------------------------------------------------------------------------------------
    'SHOW INFORMATION IN THE PROPERTY WINDOW WHILE IN PANEL
    '------------------------------------------------------------------------------------------------------------------
    Private Sub mnuProperties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuProperties.Click
        ' The property window is shown first; ShowTileProperties is then called with False and
        ' tile 0, which is the panel path, as opposed to mnuTileProperties_Click, which passes
        ' True and the current tile.
        ShowPropertyWindow(True)
        ShowTileProperties(False, 0)
    End Sub
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub mnuCProperties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCProperties.Click
        ShowPropertyWindow(True)
    End Sub
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub mnuDeleteTile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDeleteTile.Click
        ' The tile cleared is the one in mTileInfo.IntcurrentTile, the same index the tile context
        ' menu was opened for. CheckForStrays runs only after the clear, so it sees the elevation
        ' with that tile gone.
        mTileInfo.ClearTile(mTileInfo.IntcurrentTile)
        mTileInfo.CheckForStrays()
    End Sub
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub mnuTileProperties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTileProperties.Click
        ' Loads the current tile's properties before the window is shown, the reverse of the order
        ' used for panel properties.
        ShowTileProperties(True, mTileInfo.IntcurrentTile)
        ShowPropertyWindow(True)
    End Sub
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub mnuPopupTile_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles mnuPopupTile.Opening
        'SHOW THE INPUT MENU ONLY FOR SPECIAL TILES AND ENABLE REMOVE SPECIALS ONLY IF THE TILE HAS SPECIALS.
        '-------------------------------------------------------------------------------------------------------------------
        If mDeclare.cTile(mTileInfo.IntcurrentTile).Type = TOSPAD.TileTypes.Special Then
            ' Both decisions index cTile with IntcurrentTile, so that index must already point at
            ' the tile under the context menu when it opens.
            mnuInput.Visible = True
        Else
            mnuInput.Visible = False
        End If
        ' Remove Specials is enabled only for a tile whose Specials.special flag is set; for other
        ' tiles it stays visible but greyed.
        If mDeclare.cTile(mTileInfo.IntcurrentTile).Specials.special = True Then
            munRemoveSpecials.Enabled = True
        Else
            munRemoveSpecials.Enabled = False
        End If
    End Sub

    Private Sub mnuInputSpecial_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuInput.Click
        ' UseSpecialName is set to True before frmInput opens, so the input form can see it while
        ' it is shown.
        UseSpecialName = True
        Dim selform As New frmInput
        ' ShowDialog blocks until frmInput closes. The part number below is then recomputed
        ' whatever button closed the form.
        selform.ShowDialog()

        ' The tile height is converted to its string form by ConvertTileHeight_TH_STR and passed
        ' with "xx" to FindPartNumber_Tile. The result is stored on the current tile before
        ' AssignTilePartnumber runs, so that call sees the new number.
        mDeclare.cTile(mTileInfo.IntcurrentTile).PartNumber = mTileInfo.FindPartNumber_Tile(mTileInfo.IntcurrentTile, mTileInfo.ConvertTileHeight_TH_STR(mDeclare.cTile(mTileInfo.IntcurrentTile).TileHeight), "xx")
        ' Runs after the PartNumber field has been updated for the same tile index.
        mTileInfo.AssignTilePartnumber(mTileInfo.IntcurrentTile)
    End Sub

    'MATCH THE INSIDE ELEVATION TO THE OUTSIDE ELEVATION.
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub mnuMatch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMatch.Click
        MatchInside2Outside()
    End Sub

    Private Sub mnuCMatch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuCMatch.Click
        MatchInside2Outside()
    End Sub
    '-------------------------------------------------------------------------------------------------------------------
    Private Sub mnuTileToDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTileToDefault.Click
        'DEFAULT THE COLOR BACK TO THE DEFAULT BACKCOLOR
        '-------------------------------------------------------------------------------------------------------------------
        mDeclare.cTile(mTileInfo.IntcurrentTile).ButtonColor = picStatusBarColor.BackColor
        ' Both colours come from the status bar label's BackColor. The ACAD colour is looked up
        ' from that same colour with FindACAD_Color, so the button colour and the ACAD colour stay
        ' matched.
        mDeclare.cTile(mTileInfo.IntcurrentTile).ACADColor = mDeclare.cColor.FindACAD_Color(picStatusBarColor.BackColor)
        ' Marks the panel as modified; only the "New" branch of Menu_Click in this class sets
        ' typeChanged back to False.
        mDeclare.typeChanged = True


    End Sub

End Class
