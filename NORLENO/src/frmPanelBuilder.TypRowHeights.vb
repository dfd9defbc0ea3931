Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Counts tile rows up to and including panel A. It starts from the rows the main panel
    ''' cPanel(0) contributes itself, then adds one for each visible cPanel entry from the first
    ''' add-on index through A. For example, a Standard PH_42 main panel without frame style X or Y
    ''' gives a base of 1; with cPanel(1) and cPanel(2) both visible and A = 2, the result is 3. If
    ''' A is below the start index, the loop is skipped and only the base is returned.
    ''' </summary>
    Private Function FindAddOnTopLevel(ByVal A As Integer) As Integer
        '* function running on the current outer panel
        'returns the toplevel of given panel
        '* toplevel on forms is corresponds to an accumulative total number
        'of visible rows of tiles.  The last visible panel (non blank) should
        'be approximately the standard rail height.

        Dim z, l As Integer
        Dim c As Integer
        ' Base rows come first, so add-on rows accumulate on top of the main panel's own rows.
        l = FindBaseTopLevel()
        ' When the main panel has a real type, add-on panels start at index 1. When its type is
        ' PT_None, index 1 is skipped as well, counting begins at 2, and the base is 0.
        If cPanel(0).Type <> cTLEPanel.PanelTypes.PT_None Then
            c = 1
        Else
            c = 2
        End If
        ' Only Visible entries count, so hidden add-on panels between c and A don't raise the
        ' level.
        For z = c To A
            If cPanel(z).Visible = True Then
                l += 1
            End If
        Next

        Return l
    End Function


    ''' <summary>
    ''' Maps the main panel's type and height to the number of tile rows it occupies before any
    ''' add-on panels, plus one more for frame style X or Y. Example: Segmented at PH_51 gives 2,
    ''' and with frame style X it returns 3.
    ''' </summary>
    Private Function FindBaseTopLevel() As Integer
        Dim l As Integer
        Dim z As Integer
        If cPanel(0).Type <> cTLEPanel.PanelTypes.PT_None Then
            ' Type and height pairs with no case below leave l at its default of 0 before the
            ' frame adjustment.
            Select Case (cPanel(0).Type)
                Case (cTLEPanel.PanelTypes.Segmented)
                    Select Case (cPanel(0).pHeight)
                        Case (cTLEPanel.PanelHeights.PH_30)
                            l = 1
                        Case (cTLEPanel.PanelHeights.PH_36)
                            l = 1
                        Case (cTLEPanel.PanelHeights.PH_42)
                            l = 2
                        Case (cTLEPanel.PanelHeights.PH_51)
                            l = 2
                        Case (cTLEPanel.PanelHeights.PH_66)
                            l = 3
                    End Select
                ' Semi_Segmented always yields 2 rows, whatever its height.
                Case (cTLEPanel.PanelTypes.Semi_Segmented)
                    l = 2

                Case (cTLEPanel.PanelTypes.Standard)
                    Select Case (cPanel(0).pHeight)
                        Case (cTLEPanel.PanelHeights.PH_30)
                            l = 0
                        Case (cTLEPanel.PanelHeights.PH_36)
                            l = 0
                        Case (cTLEPanel.PanelHeights.PH_42)
                            l = 1
                        Case (cTLEPanel.PanelHeights.PH_51)
                            l = 1
                        Case (cTLEPanel.PanelHeights.PH_66)
                            l = 1
                    End Select
                ' SegmentedRail has no PH_30 case, so at that height the table leaves l at 0 and
                ' only the frame adjustment can raise it.
                Case (cTLEPanel.PanelTypes.SegmentedRail)
                    Select Case (cPanel(0).pHeight)
                        Case (cTLEPanel.PanelHeights.PH_36)
                            l = 1
                        Case (cTLEPanel.PanelHeights.PH_42)
                            l = 2
                        Case (cTLEPanel.PanelHeights.PH_51)
                            l = 2
                        Case (cTLEPanel.PanelHeights.PH_66)
                            l = 3
                    End Select
            End Select
            ' The frame adjustment runs after the type table, so it adds to every type, including
            ' those whose table value stayed 0.
            If cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.X _
                       Or cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.Y Then
                l += 1
            End If
            Return l
        Else
            ' z is only declared and never assigned, so a PT_None main panel always yields 0 here.
            Return z
        End If
    End Function

    ''' <summary>
    ''' Writes one item record as key=value lines to a file opened through the Visual Basic
    ''' file-number functions, so fileNumber must already refer to an open output file. The order is
    ''' fixed: the IT=ITEM header, the five supplied values, four keys with empty values, the END=IT
    ''' terminator and a blank separator. vt is written under the IOR key and H under IHT.
    ''' </summary>
    Private Sub Placeholder(ByVal fileNumber As Integer, ByVal tp As String, ByVal td As String, ByVal vt As String, _
                            ByVal sd As String, ByVal H As String)
        ' The header line opens the record and END=IT below closes it, so the pair must stay
        ' balanced for the record to be read as one item.
        PrintLine(fileNumber, "IT=ITEM")
        PrintLine(fileNumber, "ITP=" & tp)
        PrintLine(fileNumber, "ITD=" & td)
        PrintLine(fileNumber, "IOR=" & vt)
        PrintLine(fileNumber, "ISD=" & sd)
        PrintLine(fileNumber, "IHT=" & H)
        ' These four keys are always emitted with empty values, so every record carries the same
        ' set of keys.
        PrintLine(fileNumber, "IFR=")
        PrintLine(fileNumber, "IFS=")
        PrintLine(fileNumber, "IMG=")
        PrintLine(fileNumber, "ICG=")
        PrintLine(fileNumber, "END=IT")
        ' A blank line separates this record from the next one written to the same file.
        PrintLine(fileNumber, "")
    End Sub
    ''' <summary>
    ''' Returns the tile height for row L of the panel, counting rows from 1. Rows covered by the
    ''' main panel cPanel(0) get fixed heights chosen by its type and height. Rows that belong to an
    ''' add-on panel take that add-on's PHA_15, PHA_24 or PHA_30 height, and which cPanel index is
    ''' read shifts with the main panel's type and height. When no branch returns (an add-on is
    ''' hidden or has another height), the function ends without a Return and yields the default
    ''' value of TLEPAD.TileHeights.
    ''' </summary>
    Private Function TheLevelHeight(ByVal L As Integer) As TLEPAD.TileHeights
        ' For row 1, Semi_Segmented and any type not tested here fall to TH_30.
        If L = 1 Then
            'first tile heights on segmented panels
            If cPanel(0).Type = cTLEPanel.PanelTypes.Segmented Then
                Return TLEPAD.TileHeights.TH_15
            ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.SegmentedRail Then
                Return TLEPAD.TileHeights.TH_24
            ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Standard Then
                If cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_30 Then
                    Return TLEPAD.TileHeights.TH_24
                Else
                    Return TLEPAD.TileHeights.TH_30
                End If
            Else
                Return TLEPAD.TileHeights.TH_30
            End If
        ElseIf L = 2 Then
            ' For Standard at PH_30 or PH_36, row 2 comes from add-on 1; at PH_42 and above, fixed
            ' heights apply instead.
            If cPanel(0).Type = cTLEPanel.PanelTypes.Standard Then
                Select Case (cPanel(0).pHeight)
                    Case (cTLEPanel.PanelHeights.PH_30)
                        ' Example: Standard PH_30 with Outsidepanel(1) visible and cPanel(1) at
                        ' PHA_24 gives TH_24. If that outer panel is hidden, the Select ends with
                        ' no value returned.
                        If (Outsidepanel(1).Visible = True) Then
                            If cPanel(1).pHeight = cTLEPanel.PanelHeights.PHA_15 Then
                                Return TLEPAD.TileHeights.TH_15
                            ElseIf cPanel(1).pHeight = cTLEPanel.PanelHeights.PHA_24 Then
                                Return TLEPAD.TileHeights.TH_24
                            ElseIf cPanel(1).pHeight = cTLEPanel.PanelHeights.PHA_30 Then
                                Return TLEPAD.TileHeights.TH_30
                            End If
                        End If
                    Case (cTLEPanel.PanelHeights.PH_36)
                        If (Outsidepanel(1).Visible = True) Then
                            If cPanel(1).pHeight = cTLEPanel.PanelHeights.PHA_15 Then
                                Return TLEPAD.TileHeights.TH_15
                            ElseIf cPanel(1).pHeight = cTLEPanel.PanelHeights.PHA_24 Then
                                Return TLEPAD.TileHeights.TH_24
                            ElseIf cPanel(1).pHeight = cTLEPanel.PanelHeights.PHA_30 Then
                                Return TLEPAD.TileHeights.TH_30
                            End If
                        End If
                    ' Taller Standard panels keep fixed row-2 heights: TH_6 at PH_42, TH_15 at
                    ' PH_51 and TH_30 at PH_66.
                    Case (cTLEPanel.PanelHeights.PH_42)
                        Return TLEPAD.TileHeights.TH_6
                    Case (cTLEPanel.PanelHeights.PH_51)
                        Return TLEPAD.TileHeights.TH_15
                    Case (cTLEPanel.PanelHeights.PH_66)
                        Return TLEPAD.TileHeights.TH_30
                End Select
            Else
                ' Non-Standard types keep fixed row-2 heights: Segmented gets TH_6 at PH_30 and
                ' TH_15 at other heights, SegmentedRail gets TH_6, and anything else gets TH_15.
                If cPanel(0).Type = cTLEPanel.PanelTypes.Segmented Then
                    If cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_30 Then
                        Return TLEPAD.TileHeights.TH_6
                    Else
                        Return TLEPAD.TileHeights.TH_15
                    End If
                ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.SegmentedRail Then
                    Return TLEPAD.TileHeights.TH_6
                Else
                    Return TLEPAD.TileHeights.TH_15
                End If
            End If
        ElseIf L = 3 Then
            ' Standard PH_30 and PH_36 read add-on 2 for row 3, while every other Standard height
            ' reads add-on 1.
            If cPanel(0).Type = cTLEPanel.PanelTypes.Standard Then
                Select Case cPanel(0).pHeight
                    Case cTLEPanel.PanelHeights.PH_30, cTLEPanel.PanelHeights.PH_36
                        If (Outsidepanel(2).Visible = True) Then
                            If cPanel(2).pHeight = cTLEPanel.PanelHeights.PHA_15 Then
                                Return TLEPAD.TileHeights.TH_15
                            ElseIf cPanel(2).pHeight = cTLEPanel.PanelHeights.PHA_24 Then
                                Return TLEPAD.TileHeights.TH_24
                            ElseIf cPanel(2).pHeight = cTLEPanel.PanelHeights.PHA_30 Then
                                Return TLEPAD.TileHeights.TH_30
                            End If
                        End If
                    Case Else
                        If (Outsidepanel(1).Visible = True) Then
                            If cPanel(1).pHeight = cTLEPanel.PanelHeights.PHA_15 Then
                                Return TLEPAD.TileHeights.TH_15
                            ElseIf cPanel(1).pHeight = cTLEPanel.PanelHeights.PHA_24 Then
                                Return TLEPAD.TileHeights.TH_24
                            ElseIf cPanel(1).pHeight = cTLEPanel.PanelHeights.PHA_30 Then
                                Return TLEPAD.TileHeights.TH_30
                            End If
                        End If
                End Select
            ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Segmented Then
                ' Segmented at PH_30 or PH_36 hands row 3 to add-on 1. Taller Segmented panels
                ' keep fixed heights: TH_6 at PH_42, and TH_15 at PH_51 and PH_66.
                Select Case cPanel(0).pHeight
                    Case cTLEPanel.PanelHeights.PH_30, cTLEPanel.PanelHeights.PH_36
                        If (Outsidepanel(1).Visible = True) Then
                            If cPanel(1).pHeight = cTLEPanel.PanelHeights.PHA_15 Then
                                Return TLEPAD.TileHeights.TH_15
                            ElseIf cPanel(1).pHeight = cTLEPanel.PanelHeights.PHA_24 Then
                                Return TLEPAD.TileHeights.TH_24
                            ElseIf cPanel(1).pHeight = cTLEPanel.PanelHeights.PHA_30 Then
                                Return TLEPAD.TileHeights.TH_30
                            End If
                        End If
                    Case cTLEPanel.PanelHeights.PH_42
                        Return TLEPAD.TileHeights.TH_6
                    Case cTLEPanel.PanelHeights.PH_51, cTLEPanel.PanelHeights.PH_66
                        Return TLEPAD.TileHeights.TH_15
                End Select
            ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.SegmentedRail Then
                Select Case (cPanel(0).pHeight)
                    Case (cTLEPanel.PanelHeights.PH_36)
                        ' This branch tests cPanel(1).Visible, the same flag FindAddOnTopLevel
                        ' counts, instead of Outsidepanel(1).Visible.
                        If (cPanel(1).Visible = True) Then
                            If cPanel(1).pHeight = cTLEPanel.PanelHeights.PHA_15 Then
                                Return TLEPAD.TileHeights.TH_15
                            ElseIf cPanel(1).pHeight = cTLEPanel.PanelHeights.PHA_24 Then
                                Return TLEPAD.TileHeights.TH_24
                            ElseIf cPanel(1).pHeight = cTLEPanel.PanelHeights.PHA_30 Then
                                Return TLEPAD.TileHeights.TH_30
                            End If
                        End If
                    Case (cTLEPanel.PanelHeights.PH_42)
                        Return TLEPAD.TileHeights.TH_6
                    ' SegmentedRail heights other than PH_36 and PH_42 give TH_15 for row 3.
                    Case Else
                        Return TLEPAD.TileHeights.TH_15
                End Select
            Else
                ' Semi_Segmented and any other type give TH_15 for row 3.
                Return TLEPAD.TileHeights.TH_15
            End If
        ElseIf L = 4 Then
            If cPanel(0).Type = cTLEPanel.PanelTypes.Standard Then
                ' The comparison is on the numeric value of the PanelHeights member. Below 108, a
                ' Standard panel's row 4 has no mapping and nothing is returned.
                If cPanel(0).pHeight >= 108 Then
                    If (Outsidepanel(2).Visible = True) Then
                        If cPanel(2).pHeight = cTLEPanel.PanelHeights.PHA_15 Then
                            Return TLEPAD.TileHeights.TH_15
                        ElseIf cPanel(2).pHeight = cTLEPanel.PanelHeights.PHA_24 Then
                            Return TLEPAD.TileHeights.TH_24
                        ElseIf cPanel(2).pHeight = cTLEPanel.PanelHeights.PHA_30 Then
                            Return TLEPAD.TileHeights.TH_30
                        End If
                    End If
                End If
            ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Semi_Segmented Then
                ' Semi_Segmented takes row 4 from add-on 1 and row 5 from add-on 2.
                If (Outsidepanel(1).Visible = True) Then
                    If cPanel(1).pHeight = cTLEPanel.PanelHeights.PHA_15 Then
                        Return TLEPAD.TileHeights.TH_15
                    ElseIf cPanel(1).pHeight = cTLEPanel.PanelHeights.PHA_24 Then
                        Return TLEPAD.TileHeights.TH_24
                    ElseIf cPanel(1).pHeight = cTLEPanel.PanelHeights.PHA_30 Then
                        Return TLEPAD.TileHeights.TH_30
                    End If
                End If
            ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.SegmentedRail Then
                ' SegmentedRail takes row 4 from add-on 2 at PH_36 and from add-on 1 at PH_42 or
                ' PH_51; any other height gets TH_15.
                Select Case (cPanel(0).pHeight)
                    Case (cTLEPanel.PanelHeights.PH_36)
                        If (cPanel(2).Visible = True) Then
                            If cPanel(2).pHeight = cTLEPanel.PanelHeights.PHA_15 Then
                                Return TLEPAD.TileHeights.TH_15
                            ElseIf cPanel(2).pHeight = cTLEPanel.PanelHeights.PHA_24 Then
                                Return TLEPAD.TileHeights.TH_24
                            ElseIf cPanel(2).pHeight = cTLEPanel.PanelHeights.PHA_30 Then
                                Return TLEPAD.TileHeights.TH_30
                            End If
                        End If
                    Case cTLEPanel.PanelHeights.PH_42, cTLEPanel.PanelHeights.PH_51
                        If (cPanel(1).Visible = True) Then
                            If cPanel(1).pHeight = cTLEPanel.PanelHeights.PHA_15 Then
                                Return TLEPAD.TileHeights.TH_15
                            ElseIf cPanel(1).pHeight = cTLEPanel.PanelHeights.PHA_24 Then
                                Return TLEPAD.TileHeights.TH_24
                            ElseIf cPanel(1).pHeight = cTLEPanel.PanelHeights.PHA_30 Then
                                Return TLEPAD.TileHeights.TH_30
                            End If
                        End If
                    Case Else
                        Return TLEPAD.TileHeights.TH_15
                End Select
            Else
                ' Remaining types, including Segmented, choose the add-on by height: add-on 2 at
                ' PH_36, add-on 1 at PH_42 or PH_51, and a fixed TH_15 at PH_66. PH_30 has no
                ' case.
                Select Case cPanel(0).pHeight
                    Case cTLEPanel.PanelHeights.PH_36
                        If (cPanel(2).Visible = True) Then
                            If cPanel(2).pHeight = cTLEPanel.PanelHeights.PHA_15 Then
                                Return TLEPAD.TileHeights.TH_15
                            ElseIf cPanel(2).pHeight = cTLEPanel.PanelHeights.PHA_24 Then
                                Return TLEPAD.TileHeights.TH_24
                            ElseIf cPanel(2).pHeight = cTLEPanel.PanelHeights.PHA_30 Then
                                Return TLEPAD.TileHeights.TH_30
                            End If
                        End If
                    Case cTLEPanel.PanelHeights.PH_42, cTLEPanel.PanelHeights.PH_51
                        If (cPanel(1).Visible = True) Then
                            If cPanel(1).pHeight = cTLEPanel.PanelHeights.PHA_15 Then
                                Return TLEPAD.TileHeights.TH_15
                            ElseIf cPanel(1).pHeight = cTLEPanel.PanelHeights.PHA_24 Then
                                Return TLEPAD.TileHeights.TH_24
                            ElseIf cPanel(1).pHeight = cTLEPanel.PanelHeights.PHA_30 Then
                                Return TLEPAD.TileHeights.TH_30
                            End If
                        End If
                    Case cTLEPanel.PanelHeights.PH_66
                        Return TLEPAD.TileHeights.TH_15
                End Select
            End If
        ElseIf L = 5 Then
            ' Row 5 on a Standard panel always comes from add-on 3, provided its outer panel is
            ' visible.
            If cPanel(0).Type = cTLEPanel.PanelTypes.Standard Then
                If (Outsidepanel(3).Visible = True) Then
                    If cPanel(3).pHeight = cTLEPanel.PanelHeights.PHA_15 Then
                        Return TLEPAD.TileHeights.TH_15
                    ElseIf cPanel(3).pHeight = cTLEPanel.PanelHeights.PHA_24 Then
                        Return TLEPAD.TileHeights.TH_24
                    ElseIf cPanel(3).pHeight = cTLEPanel.PanelHeights.PHA_30 Then
                        Return TLEPAD.TileHeights.TH_30
                    End If
                End If
            ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Semi_Segmented Then
                If (Outsidepanel(2).Visible = True) Then
                    If cPanel(2).pHeight = cTLEPanel.PanelHeights.PHA_15 Then
                        Return TLEPAD.TileHeights.TH_15
                    ElseIf cPanel(2).pHeight = cTLEPanel.PanelHeights.PHA_24 Then
                        Return TLEPAD.TileHeights.TH_24
                    ElseIf cPanel(2).pHeight = cTLEPanel.PanelHeights.PHA_30 Then
                        Return TLEPAD.TileHeights.TH_30
                    End If
                End If
            ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.SegmentedRail Then
                ' SegmentedRail row 5 comes from add-on 3 at PH_36, from add-on 2 at PH_42 or
                ' PH_51, and from add-on 1 for any other height.
                Select Case cPanel(0).pHeight
                    Case (cTLEPanel.PanelHeights.PH_36)
                        If (Outsidepanel(3).Visible = True) Then
                            If cPanel(3).pHeight = cTLEPanel.PanelHeights.PHA_15 Then
                                Return TLEPAD.TileHeights.TH_15
                            ElseIf cPanel(3).pHeight = cTLEPanel.PanelHeights.PHA_24 Then
                                Return TLEPAD.TileHeights.TH_24
                            ElseIf cPanel(3).pHeight = cTLEPanel.PanelHeights.PHA_30 Then
                                Return TLEPAD.TileHeights.TH_30
                            End If
                        End If
                    Case (cTLEPanel.PanelHeights.PH_42), (cTLEPanel.PanelHeights.PH_51)
                        If (Outsidepanel(2).Visible = True) Then
                            If cPanel(2).pHeight = cTLEPanel.PanelHeights.PHA_15 Then
                                Return TLEPAD.TileHeights.TH_15
                            ElseIf cPanel(2).pHeight = cTLEPanel.PanelHeights.PHA_24 Then
                                Return TLEPAD.TileHeights.TH_24
                            ElseIf cPanel(2).pHeight = cTLEPanel.PanelHeights.PHA_30 Then
                                Return TLEPAD.TileHeights.TH_30
                            End If
                        End If
                    Case Else
                        If (Outsidepanel(1).Visible = True) Then
                            If cPanel(1).pHeight = cTLEPanel.PanelHeights.PHA_15 Then
                                Return TLEPAD.TileHeights.TH_15
                            ElseIf cPanel(1).pHeight = cTLEPanel.PanelHeights.PHA_24 Then
                                Return TLEPAD.TileHeights.TH_24
                            ElseIf cPanel(1).pHeight = cTLEPanel.PanelHeights.PHA_30 Then
                                Return TLEPAD.TileHeights.TH_30
                            End If
                        End If
                End Select
            ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Segmented Then
                ' Segmented row 5 reads add-on 1 at PH_66 and add-on 2 at PH_42 or PH_51. PH_30
                ' and PH_36 have no case, and neither do types not listed above.
                Select Case cPanel(0).pHeight
                    Case (cTLEPanel.PanelHeights.PH_66)
                        If (Outsidepanel(1).Visible = True) Then
                            If cPanel(1).pHeight = cTLEPanel.PanelHeights.PHA_15 Then
                                Return TLEPAD.TileHeights.TH_15
                            ElseIf cPanel(1).pHeight = cTLEPanel.PanelHeights.PHA_24 Then
                                Return TLEPAD.TileHeights.TH_24
                            ElseIf cPanel(1).pHeight = cTLEPanel.PanelHeights.PHA_30 Then
                                Return TLEPAD.TileHeights.TH_30
                            End If
                        End If
                    Case (cTLEPanel.PanelHeights.PH_42), (cTLEPanel.PanelHeights.PH_51)
                        If (Outsidepanel(2).Visible = True) Then
                            If cPanel(2).pHeight = cTLEPanel.PanelHeights.PHA_15 Then
                                Return TLEPAD.TileHeights.TH_15
                            ElseIf cPanel(2).pHeight = cTLEPanel.PanelHeights.PHA_24 Then
                                Return TLEPAD.TileHeights.TH_24
                            ElseIf cPanel(2).pHeight = cTLEPanel.PanelHeights.PHA_30 Then
                                Return TLEPAD.TileHeights.TH_30
                            End If
                        End If
                End Select
            End If
        ElseIf L = 6 Then
            ' Row 6 is TH_15 regardless of panel type.
            Return TLEPAD.TileHeights.TH_15
        Else
            ' Any other L, including 0, negatives and rows past 6, falls to TH_5.
            Return TLEPAD.TileHeights.TH_5
        End If
    End Function

    ''' <summary>
    ''' Converts a tile height into the string written as an item's IHT value. When stacking is
    ''' positive, the height of add-on panel cPanel(stacking) is converted by
    ''' ConvertPanelHeight_PH_STR and both H and level_count are ignored. Otherwise H, level_count
    ''' (the row number) and the main panel's type pick a fixed string. Tile heights with no case,
    ''' and cases whose inner conditions all fail, drop out of the Select and return "0".
    ''' </summary>
    Private Function ItemHeight(ByVal level_count As Integer, ByVal H As TLEPAD.TileHeights, _
                                Optional stacking As Integer = 0) As String

        ' The default of 0 leaves stacking off, and negative values take the same path.
        If stacking > 0 Then
            Return ConvertPanelHeight_PH_STR(cPanel(stacking).pHeight, cPanel(stacking).Type)
        Else

            Select Case H
                Case TLEPAD.TileHeights.TH_9
                    Return "9"
                Case TLEPAD.TileHeights.TH_12
                    Return "6"
                Case TLEPAD.TileHeights.TH_21
                    ' Only SegmentedRail and Segmented are handled here; Standard and
                    ' Semi_Segmented fall through to "0".
                    If cPanel(0).Type = cTLEPanel.PanelTypes.SegmentedRail Then
                        Return "15"
                    ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Segmented Then
                        Return "6"
                    End If
                ' Example: TH_29 on row 2 gives "9", and on any other row gives "24".
                Case TLEPAD.TileHeights.TH_29
                    If level_count = 2 Then
                        Return "9"
                    Else
                        Return "24"
                    End If
                Case TLEPAD.TileHeights.TH_15
                    Return "15"
                Case TLEPAD.TileHeights.TH_20
                    Return "15"
                Case TLEPAD.TileHeights.TH_24
                    ' Standard panels get "24" only at PH_30; other Standard heights and
                    ' Semi_Segmented fall through to "0".
                    If cPanel(0).Type = cTLEPanel.PanelTypes.Segmented Then
                        Return "9"
                    ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Standard Then
                        If cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_30 Then
                            Return "24"
                        End If
                    ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.SegmentedRail Then
                        Return "24"
                    End If
                ' Example: TH_30 on row 2 gives "15" for Segmented, "6" for SegmentedRail and "30"
                ' for any other type. On rows 3 or 4 it gives "15" for every type, and on all
                ' other rows "30".
                Case TLEPAD.TileHeights.TH_30
                    If level_count = 2 Then
                        If cPanel(0).Type = cTLEPanel.PanelTypes.Segmented Then
                            Return "15"
                        ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.SegmentedRail Then
                            Return "6"
                        Else
                            Return "30"
                        End If
                    Else
                        If level_count = 3 Or level_count = 4 Then
                            Return "15"
                        Else
                            Return "30"
                        End If
                    End If
                ' TH_35 on row 2 gives "6" for SegmentedRail and "15" otherwise; every other row
                ' gives "30".
                Case TLEPAD.TileHeights.TH_35
                    If level_count = 2 Then
                        If cPanel(0).Type = cTLEPanel.PanelTypes.SegmentedRail Then
                            Return "6"
                        Else
                            Return "15"
                        End If
                    Else
                        Return "30"
                    End If
                ' TH_36 gives "15" only on row 4 and "6" on every other row, whatever the panel
                ' type.
                Case TLEPAD.TileHeights.TH_36
                    If level_count = 4 Then
                        Return "15"
                    Else
                        Return "6"
                    End If
                Case TLEPAD.TileHeights.TH_41
                    Return "6"
                Case TLEPAD.TileHeights.TH_45
                    Return "15"
                Case TLEPAD.TileHeights.TH_5
                    Return "5"
                Case TLEPAD.TileHeights.TH_6
                    Return "6"
            End Select
            ' Reached when H has no case or an inner If matched nothing, so the record gets "0"
            ' rather than an empty IHT value.
            Return "0"
        End If
    End Function
End Class
