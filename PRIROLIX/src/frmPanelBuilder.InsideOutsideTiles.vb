Imports System.Drawing.Drawing2D
Imports Microsoft.Win32
Imports PRIROLIX.PBCabinetData
Imports System.Drawing.Printing

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "Variable Initialization"

#End Region

#Region "Automatic Drawing Functions"
    ''' <summary>
    ''' Rebuilds the found and coverage flags for both panel sides from the 15 entries of cTile,
    ''' reading tile level, height, side and StackOnLevel together with the heights in cPanel, so
    ''' callers can ask which levels are free before drawing; the result depends on whether
    ''' cPanel(0) is visible, which selects one of two rule sets.
    ''' </summary>
    Private Sub FindInsideOutsideTiles()

        Dim ctr As Int16
        Dim myPad As TSTPAD

        ' All four flag arrays are cleared here because the later code only ever sets flags to
        ' True, so without this reset levels from an earlier configuration would stay marked; the
        ' arrays must already hold at least eight elements, and the intTile arrays are not
        ' cleared.
        For ctr = 0 To 7
            boolFoundInside(ctr) = False
            boolFoundOutside(ctr) = False

            TileOn_OutsideLevel(ctr) = False
            TileOn_InsideLevel(ctr) = False
        Next

        ' cTile is scanned at indices 0 to 14, and each tile is handled on its own, so the
        ' coverage flags end up as the union of every placed tile's reach.
        For ctr = 0 To 14
            myPad = cTile(ctr)
            With myPad
                ' Unplaced tiles set no flag and leave intTile slots untouched.
                If .Placed = True Then
                    ' With cPanel(0) visible, levels 1 to 7 are handled and a tall tile's reach
                    ' may depend on the panel it stacks on; with it hidden, the rule set in the
                    ' Else branch only knows levels 1 to 3.
                    If cPanel(0).Visible = True Then
                        ' A tile whose PanelLocation is neither inside nor outside falls through
                        ' both branches and is ignored.
                        If .PanelLocation = TSTPAD.PanelLocations.PanelInside Then
                            ' A level 1 tile marks only its own level, as there is nothing beneath
                            ' it to cover.
                            If .Level = 1 Then
                                intTileInside(1) = ctr
                                boolFoundInside(1) = True
                                TileOn_InsideLevel(1) = True
                            ElseIf .Level = 2 Then
                                intTileInside(2) = ctr
                                boolFoundInside(2) = True
                                TileOn_InsideLevel(2) = True
                                ' A 30 tile on level 2 always reaches down over level 1 in this
                                ' branch, without checking the panel below.
                                If .TileHeight = TSTPAD.TileHeights.TH_30 Then
                                    TileOn_InsideLevel(1) = True
                                End If
                            ElseIf .Level = 3 Then
                                intTileInside(3) = ctr
                                boolFoundInside(3) = True
                                TileOn_InsideLevel(3) = True
                                ' At level 3 a 36 tile always spans levels 1 and 2, with no stack
                                ' check.
                                If .TileHeight = TSTPAD.TileHeights.TH_36 Then
                                    TileOn_InsideLevel(1) = True
                                    TileOn_InsideLevel(2) = True
                                ElseIf .TileHeight = TSTPAD.TileHeights.TH_30 Then
                                    ' A StackOnLevel above 0 means the reach depends on cPanel at
                                    ' that index; otherwise the fixed reach below is used.
                                    If .StackOnLevel > 0 Then
                                        ' Example: StackOnLevel 2 with cPanel(2) at PH_15 flags
                                        ' levels 2 and 3; with any other height only level 3 is
                                        ' flagged.
                                        If cPanel(.StackOnLevel).pHeight = cTALNEDORPanel.PanelHeights.PH_15 Then
                                            TileOn_InsideLevel(2) = True
                                        End If
                                    Else
                                        TileOn_InsideLevel(2) = True
                                    End If

                                ' For a 45 tile at level 3 only cPanel(StackOnLevel) is checked,
                                ' not the panel beneath it as on higher levels.
                                ElseIf .TileHeight = TSTPAD.TileHeights.TH_45 Then
                                    If .StackOnLevel > 0 Then
                                        ' Example: StackOnLevel 1 with cPanel(1) at PH_30 gives
                                        ' levels 2 and 3; any other height gives levels 1, 2 and
                                        ' 3.
                                        If cPanel(.StackOnLevel).pHeight = cTALNEDORPanel.PanelHeights.PH_30 Then
                                            TileOn_InsideLevel(2) = True
                                        Else
                                            TileOn_InsideLevel(1) = True
                                            TileOn_InsideLevel(2) = True
                                        End If
                                    Else
                                        TileOn_InsideLevel(1) = True
                                        TileOn_InsideLevel(2) = True
                                    End If

                                End If
                            ' From level 4 up, a 30 height on either cPanel(StackOnLevel) or the
                            ' panel just below it shortens the downward reach by one level.
                            ElseIf .Level = 4 Then
                                intTileInside(4) = ctr
                                boolFoundInside(4) = True
                                TileOn_InsideLevel(4) = True
                                ' Example: a 60 tile at level 4 with StackOnLevel 3, where
                                ' cPanel(3) is not PH_30 but cPanel(2) is, flags levels 2, 3 and
                                ' 4; if neither is PH_30 it flags levels 1 to 4.
                                If .TileHeight = TSTPAD.TileHeights.TH_60 Then
                                    If .StackOnLevel > 0 Then
                                        ' The test against cPanel(StackOnLevel - 1) runs only when
                                        ' the first test fails, and it needs StackOnLevel of at
                                        ' least 1, which the enclosing check guarantees.
                                        If cPanel(.StackOnLevel).pHeight = cTALNEDORPanel.PanelHeights.PH_30 Then
                                            TileOn_InsideLevel(2) = True
                                            TileOn_InsideLevel(3) = True
                                        ElseIf cPanel(.StackOnLevel - 1).pHeight = cTALNEDORPanel.PanelHeights.PH_30 Then
                                            TileOn_InsideLevel(2) = True
                                            TileOn_InsideLevel(3) = True
                                        Else
                                            TileOn_InsideLevel(1) = True
                                            TileOn_InsideLevel(2) = True
                                            TileOn_InsideLevel(3) = True
                                        End If
                                    Else
                                        TileOn_InsideLevel(1) = True
                                        TileOn_InsideLevel(2) = True
                                        TileOn_InsideLevel(3) = True
                                    End If

                                ' A 45 tile at level 4 reaches two levels down, or one level when
                                ' either checked panel is PH_30.
                                ElseIf .TileHeight = TSTPAD.TileHeights.TH_45 Then
                                    If .StackOnLevel > 0 Then
                                        If cPanel(.StackOnLevel).pHeight = cTALNEDORPanel.PanelHeights.PH_30 Then
                                            TileOn_InsideLevel(3) = True
                                        ElseIf cPanel(.StackOnLevel - 1).pHeight = cTALNEDORPanel.PanelHeights.PH_30 Then
                                            TileOn_InsideLevel(3) = True
                                        Else
                                            TileOn_InsideLevel(2) = True
                                            TileOn_InsideLevel(3) = True
                                        End If
                                    Else
                                        TileOn_InsideLevel(2) = True
                                        TileOn_InsideLevel(3) = True
                                    End If
                                ' A 30 tile at level 4 reaches level 3 only if the stacked panel
                                ' is PH_15, or always when StackOnLevel is 0 or below.
                                ElseIf .TileHeight = TSTPAD.TileHeights.TH_30 Then
                                    If .StackOnLevel > 0 Then
                                        If cPanel(.StackOnLevel).pHeight = cTALNEDORPanel.PanelHeights.PH_15 Then
                                            TileOn_InsideLevel(3) = True
                                        End If
                                    Else
                                        TileOn_InsideLevel(3) = True
                                    End If
                                End If
                            ' Level 5 follows the level 4 pattern moved up one level, with a 75
                            ' tile as the tallest case.
                            ElseIf .Level = 5 Then
                                intTileInside(5) = ctr
                                boolFoundInside(5) = True
                                TileOn_InsideLevel(5) = True
                                ' Example: a 75 tile with StackOnLevel 2 and cPanel(2) at PH_30
                                ' flags levels 2 to 5; with neither cPanel(2) nor cPanel(1) at
                                ' PH_30 it flags levels 1 to 5.
                                If .TileHeight = TSTPAD.TileHeights.TH_75 Then
                                    If .StackOnLevel > 0 Then
                                        If cPanel(.StackOnLevel).pHeight = cTALNEDORPanel.PanelHeights.PH_30 Then
                                            TileOn_InsideLevel(2) = True
                                            TileOn_InsideLevel(3) = True
                                            TileOn_InsideLevel(4) = True
                                        ElseIf cPanel(.StackOnLevel - 1).pHeight = cTALNEDORPanel.PanelHeights.PH_30 Then
                                            TileOn_InsideLevel(2) = True
                                            TileOn_InsideLevel(3) = True
                                            TileOn_InsideLevel(4) = True
                                        Else
                                            TileOn_InsideLevel(1) = True
                                            TileOn_InsideLevel(2) = True
                                            TileOn_InsideLevel(3) = True
                                            TileOn_InsideLevel(4) = True
                                        End If
                                    Else
                                        TileOn_InsideLevel(1) = True
                                        TileOn_InsideLevel(2) = True
                                        TileOn_InsideLevel(3) = True
                                        TileOn_InsideLevel(4) = True
                                    End If

                                ' A 60 tile at level 5 covers levels 3 and 4, plus level 2 unless
                                ' one of the two checked panels is PH_30.
                                ElseIf .TileHeight = TSTPAD.TileHeights.TH_60 Then
                                    If .StackOnLevel > 0 Then
                                        If cPanel(.StackOnLevel).pHeight = cTALNEDORPanel.PanelHeights.PH_30 Then
                                            TileOn_InsideLevel(3) = True
                                            TileOn_InsideLevel(4) = True
                                        ElseIf cPanel(.StackOnLevel - 1).pHeight = cTALNEDORPanel.PanelHeights.PH_30 Then
                                            TileOn_InsideLevel(3) = True
                                            TileOn_InsideLevel(4) = True
                                        Else
                                            TileOn_InsideLevel(2) = True
                                            TileOn_InsideLevel(3) = True
                                            TileOn_InsideLevel(4) = True
                                        End If
                                    Else
                                        TileOn_InsideLevel(2) = True
                                        TileOn_InsideLevel(3) = True
                                        TileOn_InsideLevel(4) = True
                                    End If
                                ' A 45 tile at level 5 covers level 4, plus level 3 unless one of
                                ' the two checked panels is PH_30.
                                ElseIf .TileHeight = TSTPAD.TileHeights.TH_45 Then
                                    If .StackOnLevel > 0 Then
                                        If cPanel(.StackOnLevel).pHeight = cTALNEDORPanel.PanelHeights.PH_30 Then
                                            TileOn_InsideLevel(4) = True
                                        ElseIf cPanel(.StackOnLevel - 1).pHeight = cTALNEDORPanel.PanelHeights.PH_30 Then
                                            TileOn_InsideLevel(4) = True
                                        Else
                                            TileOn_InsideLevel(3) = True
                                            TileOn_InsideLevel(4) = True
                                        End If
                                    Else
                                        TileOn_InsideLevel(3) = True
                                        TileOn_InsideLevel(4) = True
                                    End If
                                ' Same PH_15 rule as the 30 tiles on levels 3 and 4, applied to
                                ' level 4.
                                ElseIf .TileHeight = TSTPAD.TileHeights.TH_30 Then
                                    If .StackOnLevel > 0 Then
                                        If cPanel(.StackOnLevel).pHeight = cTALNEDORPanel.PanelHeights.PH_15 Then
                                            TileOn_InsideLevel(4) = True
                                        End If
                                    Else
                                        TileOn_InsideLevel(4) = True
                                    End If
                                End If
                            ' Level 6 ignores StackOnLevel: each height reaches a fixed number of
                            ' levels down, and a height not listed marks only level 6.
                            ElseIf .Level = 6 Then
                                intTileInside(6) = ctr
                                boolFoundInside(6) = True
                                TileOn_InsideLevel(6) = True
                                ' Example: a 75 tile at level 6 flags levels 2 to 6, and a 30 tile
                                ' flags levels 5 and 6.
                                If .TileHeight = TSTPAD.TileHeights.TH_75 Then
                                    TileOn_InsideLevel(5) = True
                                    TileOn_InsideLevel(4) = True
                                    TileOn_InsideLevel(3) = True
                                    TileOn_InsideLevel(2) = True
                                ElseIf .TileHeight = TSTPAD.TileHeights.TH_60 Then
                                    TileOn_InsideLevel(5) = True
                                    TileOn_InsideLevel(4) = True
                                    TileOn_InsideLevel(3) = True
                                ElseIf .TileHeight = TSTPAD.TileHeights.TH_45 Then
                                    TileOn_InsideLevel(5) = True
                                    TileOn_InsideLevel(4) = True
                                ElseIf .TileHeight = TSTPAD.TileHeights.TH_30 Then
                                    TileOn_InsideLevel(5) = True
                                End If
                            ' A level 7 tile marks only itself, whatever its height.
                            ElseIf .Level = 7 Then
                                intTileInside(7) = ctr
                                boolFoundInside(7) = True
                                TileOn_InsideLevel(7) = True

                            Else
                                ' Any level outside 1 to 7 is stored in slot 0, so slot 0 collects
                                ' tiles with a level value of 0, negative, or above 7.
                                intTileInside(0) = ctr
                                boolFoundInside(0) = True
                                TileOn_InsideLevel(0) = True
                            End If
                        ' The outside branch applies exactly the same rules as the inside one,
                        ' writing to the outside arrays, so a change to one side's rules must be
                        ' repeated here to keep both sides consistent.
                        ElseIf .PanelLocation = TSTPAD.PanelLocations.PanelOutside Then

                            ' Level 1 outside tile marks only itself, as on the inside.
                            If .Level = 1 Then
                                intTileOutside(1) = ctr
                                boolFoundOutside(1) = True
                                TileOn_OutsideLevel(1) = True
                            ElseIf .Level = 2 Then
                                intTileOutside(2) = ctr
                                boolFoundOutside(2) = True
                                TileOn_OutsideLevel(2) = True
                                If .TileHeight = TSTPAD.TileHeights.TH_30 Then
                                    TileOn_OutsideLevel(1) = True
                                End If
                            ElseIf .Level = 3 Then
                                intTileOutside(3) = ctr
                                boolFoundOutside(3) = True
                                TileOn_OutsideLevel(3) = True
                                If .TileHeight = TSTPAD.TileHeights.TH_36 Then
                                    TileOn_OutsideLevel(1) = True
                                    TileOn_OutsideLevel(2) = True
                                ElseIf .TileHeight = TSTPAD.TileHeights.TH_30 Then
                                    If .StackOnLevel > 0 Then
                                        If cPanel(.StackOnLevel).pHeight = cTALNEDORPanel.PanelHeights.PH_15 Then
                                            TileOn_OutsideLevel(2) = True
                                        End If
                                    Else
                                        TileOn_OutsideLevel(2) = True
                                    End If
                                ElseIf .TileHeight = TSTPAD.TileHeights.TH_45 Then
                                    If .StackOnLevel > 0 Then
                                        If cPanel(.StackOnLevel).pHeight = cTALNEDORPanel.PanelHeights.PH_30 Then
                                            TileOn_OutsideLevel(2) = True
                                        Else
                                            TileOn_OutsideLevel(1) = True
                                            TileOn_OutsideLevel(2) = True
                                        End If
                                    Else
                                        TileOn_OutsideLevel(1) = True
                                        TileOn_OutsideLevel(2) = True
                                    End If
                                End If
                            ElseIf .Level = 4 Then
                                intTileOutside(4) = ctr
                                boolFoundOutside(4) = True
                                TileOn_OutsideLevel(4) = True
                                If .TileHeight = TSTPAD.TileHeights.TH_60 Then
                                    If .StackOnLevel > 0 Then
                                        If cPanel(.StackOnLevel).pHeight = cTALNEDORPanel.PanelHeights.PH_30 Then
                                            TileOn_OutsideLevel(2) = True
                                            TileOn_OutsideLevel(3) = True
                                        ElseIf cPanel(.StackOnLevel - 1).pHeight = cTALNEDORPanel.PanelHeights.PH_30 Then
                                            TileOn_OutsideLevel(2) = True
                                            TileOn_OutsideLevel(3) = True
                                        Else
                                            TileOn_OutsideLevel(1) = True
                                            TileOn_OutsideLevel(2) = True
                                            TileOn_OutsideLevel(3) = True
                                        End If
                                    Else
                                        TileOn_OutsideLevel(1) = True
                                        TileOn_OutsideLevel(2) = True
                                        TileOn_OutsideLevel(3) = True
                                    End If

                                ElseIf .TileHeight = TSTPAD.TileHeights.TH_45 Then
                                    If .StackOnLevel > 0 Then
                                        If cPanel(.StackOnLevel).pHeight = cTALNEDORPanel.PanelHeights.PH_30 Then
                                            TileOn_OutsideLevel(3) = True
                                        ElseIf cPanel(.StackOnLevel - 1).pHeight = cTALNEDORPanel.PanelHeights.PH_30 Then
                                            TileOn_OutsideLevel(3) = True
                                        Else
                                            TileOn_OutsideLevel(2) = True
                                            TileOn_OutsideLevel(3) = True
                                        End If
                                    Else
                                        TileOn_OutsideLevel(2) = True
                                        TileOn_OutsideLevel(3) = True
                                    End If
                                ElseIf .TileHeight = TSTPAD.TileHeights.TH_30 Then
                                    If .StackOnLevel > 0 Then
                                        If cPanel(.StackOnLevel).pHeight = cTALNEDORPanel.PanelHeights.PH_15 Then
                                            TileOn_OutsideLevel(3) = True
                                        End If
                                    Else
                                        TileOn_OutsideLevel(3) = True
                                    End If
                                End If
                            ElseIf .Level = 5 Then
                                intTileOutside(5) = ctr
                                boolFoundOutside(5) = True
                                TileOn_OutsideLevel(5) = True
                                If .TileHeight = TSTPAD.TileHeights.TH_75 Then
                                    If .StackOnLevel > 0 Then
                                        If cPanel(.StackOnLevel).pHeight = cTALNEDORPanel.PanelHeights.PH_30 Then
                                            TileOn_OutsideLevel(2) = True
                                            TileOn_OutsideLevel(3) = True
                                            TileOn_OutsideLevel(4) = True
                                        ElseIf cPanel(.StackOnLevel - 1).pHeight = cTALNEDORPanel.PanelHeights.PH_30 Then
                                            TileOn_OutsideLevel(2) = True
                                            TileOn_OutsideLevel(3) = True
                                            TileOn_OutsideLevel(4) = True
                                        Else
                                            TileOn_OutsideLevel(1) = True
                                            TileOn_OutsideLevel(2) = True
                                            TileOn_OutsideLevel(3) = True
                                            TileOn_OutsideLevel(4) = True
                                        End If
                                    Else
                                        TileOn_OutsideLevel(1) = True
                                        TileOn_OutsideLevel(2) = True
                                        TileOn_OutsideLevel(3) = True
                                        TileOn_OutsideLevel(4) = True
                                    End If

                                ElseIf .TileHeight = TSTPAD.TileHeights.TH_60 Then
                                    If .StackOnLevel > 0 Then
                                        If cPanel(.StackOnLevel).pHeight = cTALNEDORPanel.PanelHeights.PH_30 Then
                                            TileOn_OutsideLevel(3) = True
                                            TileOn_OutsideLevel(4) = True
                                        ElseIf cPanel(.StackOnLevel - 1).pHeight = cTALNEDORPanel.PanelHeights.PH_30 Then
                                            TileOn_OutsideLevel(3) = True
                                            TileOn_OutsideLevel(4) = True
                                        Else
                                            TileOn_OutsideLevel(2) = True
                                            TileOn_OutsideLevel(3) = True
                                            TileOn_OutsideLevel(4) = True
                                        End If
                                    Else
                                        TileOn_OutsideLevel(2) = True
                                        TileOn_OutsideLevel(3) = True
                                        TileOn_OutsideLevel(4) = True
                                    End If
                                ElseIf .TileHeight = TSTPAD.TileHeights.TH_45 Then
                                    If .StackOnLevel > 0 Then
                                        If cPanel(.StackOnLevel).pHeight = cTALNEDORPanel.PanelHeights.PH_30 Then
                                            TileOn_OutsideLevel(4) = True
                                        ElseIf cPanel(.StackOnLevel - 1).pHeight = cTALNEDORPanel.PanelHeights.PH_30 Then
                                            TileOn_OutsideLevel(4) = True
                                        Else
                                            TileOn_OutsideLevel(3) = True
                                            TileOn_OutsideLevel(4) = True
                                        End If
                                    Else
                                        TileOn_OutsideLevel(3) = True
                                        TileOn_OutsideLevel(4) = True
                                    End If
                                ElseIf .TileHeight = TSTPAD.TileHeights.TH_30 Then
                                    If .StackOnLevel > 0 Then
                                        If cPanel(.StackOnLevel).pHeight = cTALNEDORPanel.PanelHeights.PH_15 Then
                                            TileOn_OutsideLevel(4) = True
                                        End If
                                    Else
                                        TileOn_OutsideLevel(4) = True
                                    End If
                                End If
                            ' Level 6 outside uses the fixed reach table without a stack check,
                            ' matching the inside level 6 rules.
                            ElseIf .Level = 6 Then

                                intTileOutside(6) = ctr
                                boolFoundOutside(6) = True
                                TileOn_OutsideLevel(6) = True
                                If .TileHeight = TSTPAD.TileHeights.TH_75 Then
                                    TileOn_OutsideLevel(5) = True
                                    TileOn_OutsideLevel(4) = True
                                    TileOn_OutsideLevel(3) = True
                                    TileOn_OutsideLevel(2) = True
                                ElseIf .TileHeight = TSTPAD.TileHeights.TH_60 Then
                                    TileOn_OutsideLevel(5) = True
                                    TileOn_OutsideLevel(4) = True
                                    TileOn_OutsideLevel(3) = True
                                ElseIf .TileHeight = TSTPAD.TileHeights.TH_45 Then
                                    TileOn_OutsideLevel(5) = True
                                    TileOn_OutsideLevel(4) = True
                                ElseIf .TileHeight = TSTPAD.TileHeights.TH_30 Then
                                    TileOn_OutsideLevel(5) = True
                                End If
                            ' Level 7 outside marks only itself.
                            ElseIf .Level = 7 Then
                                intTileOutside(7) = ctr
                                boolFoundOutside(7) = True
                                TileOn_OutsideLevel(7) = True

                            Else
                                ' Levels outside 1 to 7 on the outside side also go to slot 0.
                                intTileOutside(0) = ctr
                                boolFoundOutside(0) = True
                                TileOn_OutsideLevel(0) = True

                            End If
                        End If
                    Else
                        ' With cPanel(0) hidden, only levels 1 to 3 are recognised; a tile on any
                        ' other level sets no flag and no intTile slot, and StackOnLevel is used
                        ' as a cPanel index without the greater-than-zero check used above.
                        If .PanelLocation = TSTPAD.PanelLocations.PanelInside Then
                            If .Level = 1 Then
                                intTileInside(1) = ctr
                                boolFoundInside(1) = True
                                TileOn_InsideLevel(1) = True
                            ElseIf .Level = 2 Then
                                intTileInside(2) = ctr
                                boolFoundInside(2) = True
                                TileOn_InsideLevel(2) = True
                                If .TileHeight = TSTPAD.TileHeights.TH_30 Then
                                    ' Unlike the visible branch, a 30 tile at level 2 here reaches
                                    ' level 1 only when cPanel(StackOnLevel) is PH_15; a 45 tile
                                    ' always reaches it.
                                    If cPanel(.StackOnLevel).pHeight = cTALNEDORPanel.PanelHeights.PH_15 Then TileOn_InsideLevel(1) = True
                                ElseIf .TileHeight = TSTPAD.TileHeights.TH_45 Then
                                    TileOn_InsideLevel(1) = True
                                End If
                            ElseIf .Level = 3 Then
                                intTileInside(3) = ctr
                                boolFoundInside(3) = True
                                TileOn_InsideLevel(3) = True
                                ' At level 3 with the panel hidden, the reach comes from the
                                ' heights of cPanel(StackOnLevel) and, for 45 tiles, the panel
                                ' below it.
                                If .TileHeight = TSTPAD.TileHeights.TH_30 Then
                                    ' Example: a 30 tile with StackOnLevel 2 flags level 2 only
                                    ' when cPanel(2) is PH_15; otherwise only level 3 is set.
                                    If cPanel(.StackOnLevel).pHeight = cTALNEDORPanel.PanelHeights.PH_15 Then TileOn_InsideLevel(2) = True
                                ElseIf .TileHeight = TSTPAD.TileHeights.TH_45 Then
                                    ' Example: with StackOnLevel 2, cPanel(2) and cPanel(1) both
                                    ' PH_15 give levels 1 to 3; cPanel(2) PH_15 over cPanel(1)
                                    ' PH_30 gives levels 2 and 3; cPanel(2) PH_30 gives levels 2
                                    ' and 3; any other combination gives only level 3. Reading
                                    ' cPanel(StackOnLevel - 1) needs StackOnLevel of at least 1.
                                    If .StackOnLevel > 0 AndAlso cPanel(.StackOnLevel).pHeight = cTALNEDORPanel.PanelHeights.PH_15 Then
                                        If cPanel(.StackOnLevel - 1).pHeight = cTALNEDORPanel.PanelHeights.PH_15 Then
                                            TileOn_InsideLevel(2) = True
                                            TileOn_InsideLevel(1) = True
                                        ElseIf cPanel(.StackOnLevel - 1).pHeight = cTALNEDORPanel.PanelHeights.PH_30 Then
                                            TileOn_InsideLevel(2) = True
                                        End If
                                    ElseIf cPanel(.StackOnLevel).pHeight = cTALNEDORPanel.PanelHeights.PH_30 Then
                                        TileOn_InsideLevel(2) = True
                                    End If
                                ' A 60 tile at level 3 always reaches levels 1 and 2, without
                                ' reading any panel height.
                                ElseIf .TileHeight = TSTPAD.TileHeights.TH_60 Then
                                    TileOn_InsideLevel(2) = True
                                    TileOn_InsideLevel(1) = True
                                End If
                            End If
                        ' Outside side of the hidden-panel rules, mirroring the inside branch
                        ' above line by line.
                        ElseIf .PanelLocation = TSTPAD.PanelLocations.PanelOutside Then
                            If .Level = 1 Then
                                intTileOutside(1) = ctr
                                boolFoundOutside(1) = True
                                TileOn_OutsideLevel(1) = True
                            ElseIf .Level = 2 Then
                                intTileOutside(2) = ctr
                                boolFoundOutside(2) = True
                                TileOn_OutsideLevel(2) = True
                                If .TileHeight = TSTPAD.TileHeights.TH_30 Then
                                    ' Same rule as the inside: a 30 tile reaches level 1 only over
                                    ' a PH_15 panel, while a 45 tile always does.
                                    If cPanel(.StackOnLevel).pHeight = cTALNEDORPanel.PanelHeights.PH_15 Then TileOn_OutsideLevel(1) = True
                                ElseIf .TileHeight = TSTPAD.TileHeights.TH_45 Then
                                    TileOn_OutsideLevel(1) = True
                                End If
                            ElseIf .Level = 3 Then
                                intTileOutside(3) = ctr
                                boolFoundOutside(3) = True
                                TileOn_OutsideLevel(3) = True
                                If .TileHeight = TSTPAD.TileHeights.TH_30 Then
                                    ' Outside 30 tile at level 3 reaches level 2 only when
                                    ' cPanel(StackOnLevel) is PH_15.
                                    If cPanel(.StackOnLevel).pHeight = cTALNEDORPanel.PanelHeights.PH_15 Then TileOn_OutsideLevel(2) = True
                                ElseIf .TileHeight = TSTPAD.TileHeights.TH_45 Then
                                    ' Same height combinations as the inside 45 case decide
                                    ' whether levels 1 and 2, level 2 alone, or neither are
                                    ' flagged.
                                    If .StackOnLevel > 0 AndAlso cPanel(.StackOnLevel).pHeight = cTALNEDORPanel.PanelHeights.PH_15 Then
                                        If cPanel(.StackOnLevel - 1).pHeight = cTALNEDORPanel.PanelHeights.PH_15 Then
                                            TileOn_OutsideLevel(2) = True
                                            TileOn_OutsideLevel(1) = True
                                        ElseIf cPanel(.StackOnLevel - 1).pHeight = cTALNEDORPanel.PanelHeights.PH_30 Then
                                            TileOn_OutsideLevel(2) = True
                                        End If
                                    ElseIf cPanel(.StackOnLevel).pHeight = cTALNEDORPanel.PanelHeights.PH_30 Then
                                        TileOn_OutsideLevel(2) = True
                                    End If
                                ' Outside 60 tile at level 3 always flags levels 1 and 2.
                                ElseIf .TileHeight = TSTPAD.TileHeights.TH_60 Then
                                    TileOn_OutsideLevel(2) = True
                                    TileOn_OutsideLevel(1) = True
                                End If
                            End If
                        End If
                    End If
                End If
            End With
        Next
    End Sub
#End Region

#Region "3D Drawing Functions"
    ''' <summary>
    ''' Counts the pieces drawn in the 2D output: each visible panel among cPanel(0) to cPanel(4),
    ''' plus one for top trim. Example: cPanel(0) and cPanel(1) visible with a top trim other than N
    ''' gives 3.
    ''' </summary>
    Private Function Component2D() As Int16
        Dim ctr As Int32
        Dim PCount As Int16
        ' Only indices 0 to 4 are counted, so cPanel must hold at least five entries.
        For ctr = 0 To 4
            If cPanel(ctr).Visible = True Then PCount += 1
        Next
        ' Top trim is read from cPanel(0) only and adds at most one piece, however many panels are
        ' visible.
        If cPanel(0).TopTrim <> cTALNEDORPanel.TopTrims.N Then
            PCount += 1
        End If
        Return PCount
    End Function

    ''' <summary>
    ''' Counts the pieces for the 3D output: the base panel, its stacked panels, the top trim, and
    ''' placed tiles. Example: a visible base with StackOnCount 2, a top trim and four placed tiles
    ''' gives 1 + 2 + 1 + 4 = 8.
    ''' </summary>
    Private Function Component3D() As Int16
        Dim ctr As Int16
        Dim PCount As Int16

        ' PCount starts at 0, so a hidden base panel adds nothing while its StackOnCount and trim
        ' are still counted.
        With cPanel(0)
            If .Visible = True Then PCount = 1
            ' StackOnCount is added directly, so a value of 0 or below leaves the count unchanged.
            If .StackOnCount > 0 Then PCount += .StackOnCount
            If .TopTrim <> cTALNEDORPanel.TopTrims.N Then PCount += 1
        End With

        ' Each placed entry in cTile 0 to 14 adds one piece, unless its type is one of the back
        ' tile types.
        For ctr = 0 To 14
            With cTile(ctr)
                If .Placed = True AndAlso ((.Type <> TSTPAD.TileTypes.Glazed_Back) AndAlso (.Type <> TSTPAD.TileTypes.Open_Back) AndAlso (.Type <> TSTPAD.TileTypes.Architectural_Glazed_Back)) Then PCount += 1
            End With
        Next
        Return PCount
    End Function

    ''' <summary>
    ''' Writes one 3D component section to file number 1, which must already be open for output (for
    ''' example through FileOpen) before this is called; iWidth is not written.
    ''' </summary>
    Private Sub WriteSymbol_3D(ByVal MyComp As Int32, ByVal iSym As Integer, ByVal iWidth As Integer, ByVal SymType As String, ByVal RT As Int16, ByVal iP As String, ByVal SymName As String, ByVal LayerColor As String)
        ' The blank line separates this section from the previous one in the file.
        PrintLine(1, "")
        ' The section header joins iSym and MyComp, so iSym 2 and MyComp 5 give [Comp_2_5]; each
        ' pair must be unique to keep sections distinct.
        PrintLine(1, "[Comp_" & iSym & "_" & MyComp & "]")
        PrintLine(1, "CT=3D" & SymType)
        ' The layer value is the fixed prefix TOS3 followed by LayerColor, unlike the 2D writer,
        ' which writes LColor unchanged.
        PrintLine(1, "LC=TOS3" & LayerColor)
        PrintLine(1, "SN=" & SymName)
        PrintLine(1, "IP=" & iP)
        PrintLine(1, "RT=" & RT)
        ' Unlike the 2D writer, the insert point and rotation come from the caller and EX is 0.
        PrintLine(1, "EX=0")
    End Sub
    ''' <summary>
    ''' Writes one 2D component section to file number 1 in the same key layout as WriteSymbol_3D,
    ''' but with a fixed origin insert point, zero rotation and EX of 1; iWidth is not written.
    ''' </summary>
    Private Sub WriteSymbol_2D(ByVal MyComp As Int32, ByVal iSym As Integer, ByVal iWidth As Integer, ByVal SymType As String, ByVal SymName As String, ByVal LColor As String)
        PrintLine(1, "")
        PrintLine(1, "[Comp_" & iSym & "_" & MyComp & "]")
        PrintLine(1, "CT=2D" & SymType)
        PrintLine(1, "LC=" & LColor)
        PrintLine(1, "SN=" & SymName)
        ' Every 2D symbol is inserted at the origin with no rotation, whatever the caller passes.
        PrintLine(1, "IP=0,0,0")
        PrintLine(1, "RT=0")
        PrintLine(1, "EX=1")
    End Sub


    ''' <summary>
    ''' Builds the 2D symbol name suffix from the width and panel type. Example: width 48 with
    ''' Modular_Panel gives "-TT48F_", and a right-swing Door_Panel gives "-TT48DR".
    ''' </summary>
    Private Function Symbol2DName(PWidth As Integer, PT As cTALNEDORPanel.PanelTypes) As String
        With cPanel(0)
            ' Modular, Super and both raceway types share the F_ suffix, and the three AddOn types
            ' share FA.
            Select Case PT
                Case cTALNEDORPanel.PanelTypes.Modular_Panel
                    Return "-TT" & PWidth & "F_"
                Case cTALNEDORPanel.PanelTypes.Super_Panel
                    Return "-TT" & PWidth & "F_"
                Case cTALNEDORPanel.PanelTypes.Door_Panel
                    ' Door swing is always read from cPanel(0), not from a panel matched to PT.
                    If cPanel(0).DoorSwingRight = True Then
                        Return "-TT" & PWidth & "DR"
                    Else
                        Return "-TT" & PWidth & "DL"
                    End If
                Case cTALNEDORPanel.PanelTypes.AddOn
                    Return "-TT" & PWidth & "FA"
                Case cTALNEDORPanel.PanelTypes.AddOn_LayIn
                    Return "-TT" & PWidth & "FA"
                Case cTALNEDORPanel.PanelTypes.AddOn_TPM42
                    Return "-TT" & PWidth & "FA"
                Case cTALNEDORPanel.PanelTypes.Modular_Panel_Raceway
                    Return "-TT" & PWidth & "F_"
                Case cTALNEDORPanel.PanelTypes.Super_Panel_Raceway
                    Return "-TT" & PWidth & "F_"
            End Select
        End With
        ' A panel type not listed in the Select Case yields an empty string, so callers get no
        ' symbol name for it.
        Return ""
    End Function
    ''' <summary>
    ''' Overload for ported tiles: the side flag picks the suffix, so width 30 gives "-TT30PI" when
    ''' inside is True and "-TT30PO" when it is False.
    ''' </summary>
    Private Function Symbol2DName(PWidth As Integer, PortedTile_Inside As Boolean) As String
        If PortedTile_Inside Then
            Return "-TT" & PWidth & "PI"
        Else
            Return "-TT" & PWidth & "PO"
        End If
    End Function
#End Region


End Class
