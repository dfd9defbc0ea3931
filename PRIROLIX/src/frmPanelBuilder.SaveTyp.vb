Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Math
Imports Microsoft.Win32
Imports System.IO
Partial Public Class frmPanelBuilder
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Maps the base panel height to its highest level: PH_30 gives 2, PH_42 and PH_51 give 3,
    ''' PH_66 gives 4 and PH_81 gives 5. LoadElementTypes repeats this mapping inline, so a new
    ''' height must be added in both places.
    ''' </summary>
    Private Function FindTheTopLevel() As Integer
        With cPanel(0)
            Select Case .pHeight
                Case cTSTPanel.PanelHeights.PH_30
                    Return 2
                Case cTSTPanel.PanelHeights.PH_42, cTSTPanel.PanelHeights.PH_51
                    Return 3
                Case cTSTPanel.PanelHeights.PH_66
                    Return 4
                Case cTSTPanel.PanelHeights.PH_81
                    Return 5
            End Select
        End With

    End Function
    ''' <summary>
    ''' Level of the add-on at slot A: the base top level plus one for each visible cPanel from 1 to
    ''' A. For example, a PH_42 base with cPanel(1) and cPanel(2) visible gives 3 + 2 = 5 for A = 2,
    ''' so each add-on sits one level above the visible ones below it.
    ''' </summary>
    Private Function FindAddOnTopLevel(ByVal A As Integer) As Integer
        Dim fatl As Integer = FindTheTopLevel()
        For i As Integer = 1 To A
            ' Hidden slots add nothing, so a hidden cPanel(1) leaves cPanel(2) directly on top of
            ' the base.
            If cPanel(i).Visible Then fatl += 1
        Next
        Return fatl
    End Function
    ''' <summary>
    ''' Fills typeItem level by level, for the inside face and then the outside face, and then adds
    ''' one entry per visible add-on panel. Each tile entry is preceded by its "^" place holds from
    ''' LoadPlaceHoldItem. Save_TYP sorts the list afterwards.
    ''' </summary>
    Private Sub LoadElementTypes()
        Dim i As Integer, LowestFound As Integer, TopLevel As Integer
        With cPanel(0)
            Select Case .pHeight
                Case cTSTPanel.PanelHeights.PH_81
                    TopLevel = 5
                Case cTSTPanel.PanelHeights.PH_66
                    TopLevel = 4
                Case cTSTPanel.PanelHeights.PH_51, cTSTPanel.PanelHeights.PH_42
                    TopLevel = 3
                Case cTSTPanel.PanelHeights.PH_30
                    TopLevel = 2
            End Select
        End With
        ' Each visible Outsidepanel adds one level on top of the base. For example, PH_66 with two
        ' visible outside panels loops levels up to 6.
        For i = 1 To 3
            If Outsidepanel(i).Visible Then TopLevel += 1
        Next
        ' With no base panel type, level 0 is skipped and both faces start at level 1.
        LowestFound = IIf(cPanel(0).Type = cTSTPanel.PanelTypes.PT_None, 1, 0)
        For i = LowestFound To TopLevel
            ' A level whose flag is set but which has no found tile, or whose tile is neither
            ' placed nor imported, gets no entry at all, not even a filler.
            If TileOn_InsideLevel(i) Then
                If boolFoundInside(i) Then
                    With cTile(intTileInside(i))
                        If .Placed Or .Imported Then
                            ' Glazed-back, architectural-glazed-back and open-back tiles get a "<
                            ' >" entry with type "None" and no place holds. Every other inside
                            ' tile gets its place holds plus a real entry.
                            If (.Type <> TSTPAD.TileTypes.Glazed_Back) And (.Type <> TSTPAD.TileTypes.Architectural_Glazed_Back) And (.Type <> TSTPAD.TileTypes.Open_Back) Then
                                Call LoadPlaceHoldItem(intTileInside(i))
                                ' The part number is written with every "xx" removed. The height
                                ' string comes from ItemHeight, which depends on the panel the
                                ' tile stacks on.
                                Call typeItem.LoadItemType(intTileInside(i), Replace(.PartNumber, "xx", ""), mTileInfo.ConvertTileType_TT_STR(.Type), .VeritcalPosition, .PanelLocation, ItemHeight(intTileInside(i), .TileHeight), False, False, .Specials.special)
                            Else
                                Call typeItem.LoadItemType(intTileInside(i), "< >", "None", .VeritcalPosition, .PanelLocation, ItemHeight(intTileInside(i), .TileHeight), True, False, False)
                            End If
                        End If
                    End With
                End If
            Else
                ' Filler for an empty inside level: "~", at this loop level as vertical position,
                ' location 1, with the level's own height string from TheLevelHeight.
                Call typeItem.LoadItemType(intTileInside(i), "~", "None", i, 1, mTileInfo.ConvertTileHeight_TH_STR(TheLevelHeight(i)), True, False, False)
            End If
            ' The outside face has no back-type test, so every placed or imported outside tile
            ' gets place holds and a real entry.
            If TileOn_OutsideLevel(i) Then
                If boolFoundOutside(i) Then
                    With cTile(intTileOutside(i))
                        If .Placed Or .Imported Then
                            Call LoadPlaceHoldItem(intTileOutside(i))
                            Call typeItem.LoadItemType(intTileOutside(i), Replace(.PartNumber, "xx", ""), mTileInfo.ConvertTileType_TT_STR(.Type), .VeritcalPosition, .PanelLocation, ItemHeight(intTileOutside(i), .TileHeight), False, False, .Specials.special)
                        End If
                    End With
                End If
            Else
                ' Same filler as the inside face, but at location 0, which marks the outside face.
                Call typeItem.LoadItemType(intTileOutside(i), "~", "None", i, 0, mTileInfo.ConvertTileHeight_TH_STR(TheLevelHeight(i)), True, False, False)
            End If
        Next

        ' Add-ons start at slot 1 when a base panel type exists and at slot 2 otherwise; slot 0 is
        ' never scanned here.
        If cPanel(0).Type <> cTSTPanel.PanelTypes.PT_None Then
            LowestFound = 1
        Else
            LowestFound = 2
        End If

        For i = LowestFound To 4
            With cPanel(i)
                If .Visible Then
                    ' Add-on entries drop the last two characters of the part number, take their
                    ' level from FindAddOnTopLevel and use location 2. A part number shorter than
                    ' two characters makes Substring throw, and Save_TYP reports the exception and
                    ' returns False.
                    Call typeItem.LoadItemType(i, .PartNumber.Substring(0, .PartNumber.Length - 2), "Panel Add-On", FindAddOnTopLevel(i), 2, .pHeightSTR, False, True, .Special.special)
                End If
            End With
        Next

    End Sub
    ''' <summary>
    ''' Returns the height string written for a tile entry. Stackable heights return "15" or "30"
    ''' depending on the height of the cPanel at StackOnLevel. A tile with StackOnLevel 0 or less
    ''' always gets "15" for these heights.
    ''' </summary>
    Private Function ItemHeight(ByVal Index As Integer, ByVal H As TSTPAD.TileHeights) As String
        With cTile(Index)
            Select Case H
                ' TH_36 always returns "6", whatever the stacking.
                Case TSTPAD.TileHeights.TH_36
                    Return "6"
                Case TSTPAD.TileHeights.TH_30
                    ' For example, a TH_30 tile with StackOnLevel 2 on a PH_30 panel returns "30";
                    ' on any other panel height it returns "15".
                    If .StackOnLevel > 0 Then
                        If cPanel(cTile(Index).StackOnLevel).pHeight = cTSTPanel.PanelHeights.PH_30 Then
                            Return "30"
                        Else
                            Return "15"
                        End If
                    Else
                        Return "15"

                    End If
                ' At levels 1 and 3, "30" requires that panel to be PH_30. At level 2, anything
                ' other than PH_15 returns "30".
                Case TSTPAD.TileHeights.TH_45
                    If .StackOnLevel > 0 Then
                        Select Case .StackOnLevel
                            Case 1
                                If cPanel(.StackOnLevel).pHeight = cTSTPanel.PanelHeights.PH_30 Then
                                    Return "30"
                                Else
                                    Return "15"
                                End If
                            Case 2
                                If cPanel(.StackOnLevel).pHeight = cTSTPanel.PanelHeights.PH_15 Then
                                    Return "15"
                                Else
                                    Return "30"
                                End If
                            Case 3
                                If cPanel(.StackOnLevel).pHeight = cTSTPanel.PanelHeights.PH_30 Then
                                    Return "30"
                                Else
                                    Return "15"
                                End If
                        End Select
                    Else
                        Return "15"
                    End If
                ' Only PH_15 and PH_30 panels give a result at each stacking level.
                Case TSTPAD.TileHeights.TH_60
                    If .StackOnLevel > 0 Then
                        Select Case .StackOnLevel
                            Case 3
                                If cPanel(.StackOnLevel).pHeight = cTSTPanel.PanelHeights.PH_15 Then
                                    Return "15"
                                ElseIf cPanel(.StackOnLevel).pHeight = cTSTPanel.PanelHeights.PH_30 Then
                                    Return "30"
                                End If
                            Case 2
                                If cPanel(.StackOnLevel).pHeight = cTSTPanel.PanelHeights.PH_15 Then
                                    Return "15"
                                ElseIf cPanel(.StackOnLevel).pHeight = cTSTPanel.PanelHeights.PH_30 Then
                                    Return "30"
                                End If
                            Case 1
                                If cPanel(.StackOnLevel).pHeight = cTSTPanel.PanelHeights.PH_30 Then
                                    Return "30"
                                ElseIf cPanel(.StackOnLevel).pHeight = cTSTPanel.PanelHeights.PH_15 Then
                                    Return "15"
                                End If
                        End Select
                    Else
                        Return "15"

                    End If
                ' At every stacking level 1 to 3, only a PH_15 panel gives "15"; any other height
                ' gives "30".
                Case TSTPAD.TileHeights.TH_75
                    If .StackOnLevel > 0 Then
                        Select Case .StackOnLevel
                            Case 3
                                If cPanel(.StackOnLevel).pHeight = cTSTPanel.PanelHeights.PH_15 Then
                                    Return "15"
                                Else
                                    Return "30"
                                End If
                            Case 2
                                If cPanel(.StackOnLevel).pHeight = cTSTPanel.PanelHeights.PH_15 Then
                                    Return "15"
                                Else
                                    Return "30"
                                End If
                            Case 1
                                If cPanel(.StackOnLevel).pHeight = cTSTPanel.PanelHeights.PH_15 Then
                                    Return "15"
                                Else
                                    Return "30"
                                End If
                        End Select
                    Else
                        Return "15"
                    End If
                ' Non-stackable heights use the generic tile height string.
                Case Else
                    Return mTileInfo.ConvertTileHeight_TH_STR(H)
            End Select

        End With
    End Function
    ''' <summary>
    ''' Adds the "^" entries, typed "Above Element", that fill the levels covered by a tall tile
    ''' beneath its own VeritcalPosition. Their count and heights depend on the tile height and the
    ''' heights of cPanel levels at and below StackOnLevel. Descending loops add the lowest position
    ''' first.
    ''' </summary>
    Private Sub LoadPlaceHoldItem(ByVal index As Integer)
        'Now place holds
        Dim x As Integer
        With cTile(index)
            Select Case .TileHeight
                ' A TH_30 tile needs one "15" hold at position - 1 when it is not stacked, or when
                ' it is stacked on a PH_15 panel. On any other panel it gets none.
                Case TSTPAD.TileHeights.TH_30
                    If .StackOnLevel <= 0 Then
                        ' Not on top of a panel need to add place hold
                        Call typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "15", True, False, False)
                    Else
                        If cPanel(.StackOnLevel).pHeight = cTSTPanel.PanelHeights.PH_15 Then
                            ' Have to place hold since on top of short panel
                            Call typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "15", True, False, False)

                        End If

                    End If
                ' For example, an unstacked TH_60 tile at position 5 gets three "15" holds at
                ' positions 2, 3 and 4. Stacked on a PH_30 panel it gets only two.
                Case TSTPAD.TileHeights.TH_60
                    If .StackOnLevel > 0 Then
                        Select Case .StackOnLevel
                            Case 3
                                If cPanel(.StackOnLevel).pHeight = cTSTPanel.PanelHeights.PH_15 Then
                                    ' At level 3 on a PH_15 panel, a 30 and a 15 below it collapse
                                    ' into two holds whose heights follow cPanel(2) and cPanel(1).
                                    ' Any other mix falls back to three "15" holds.
                                    If cPanel(1).pHeight = cTSTPanel.PanelHeights.PH_30 And cPanel(2).pHeight = cTSTPanel.PanelHeights.PH_15 Then
                                        Call typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "15", True, False, False)
                                        Call typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 2, .PanelLocation, "30", True, False, False)
                                    ElseIf cPanel(2).pHeight = cTSTPanel.PanelHeights.PH_30 And cPanel(1).pHeight = cTSTPanel.PanelHeights.PH_15 Then
                                        Call typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "30", True, False, False)
                                        Call typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 2, .PanelLocation, "15", True, False, False)
                                    Else
                                        For x = 3 To 1 Step -1
                                            Call typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - x, .PanelLocation, "15", True, False, False)
                                        Next
                                    End If
                                ElseIf cPanel(.StackOnLevel).pHeight = cTSTPanel.PanelHeights.PH_30 Then
                                    For x = 2 To 1 Step -1
                                        Call typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - x, .PanelLocation, "15", True, False, False)
                                    Next
                                End If
                            Case 2
                                If cPanel(.StackOnLevel).pHeight = cTSTPanel.PanelHeights.PH_15 Then
                                    ' At level 2 on a PH_15 panel, the height of cPanel(1) picks
                                    ' between three "15" holds and a "30" plus a "15".
                                    If cPanel(.StackOnLevel - 1).pHeight = cTSTPanel.PanelHeights.PH_15 Then
                                        For x = 3 To 1 Step -1
                                            Call typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - x, .PanelLocation, "15", True, False, False)
                                        Next
                                    ElseIf cPanel(.StackOnLevel - 1).pHeight = cTSTPanel.PanelHeights.PH_30 Then
                                        Call typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "30", True, False, False)
                                        Call typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 2, .PanelLocation, "15", True, False, False)
                                    End If
                                ElseIf cPanel(.StackOnLevel).pHeight = cTSTPanel.PanelHeights.PH_30 Then
                                    For x = 2 To 1 Step -1
                                        Call typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - x, .PanelLocation, "15", True, False, False)
                                    Next
                                End If
                            Case 1
                                If cPanel(.StackOnLevel).pHeight = cTSTPanel.PanelHeights.PH_30 Then
                                    For x = 2 To 1 Step -1
                                        Call typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - x, .PanelLocation, "15", True, False, False)
                                    Next
                                ElseIf cPanel(.StackOnLevel).pHeight = cTSTPanel.PanelHeights.PH_15 Then
                                    For x = 3 To 1 Step -1
                                        Call typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - x, .PanelLocation, "15", True, False, False)
                                    Next
                                End If
                        End Select
                    Else
                        For x = 3 To 1 Step -1
                            Call typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - x, .PanelLocation, "15", True, False, False)
                        Next
                    End If
                ' TH_75 uses four "15" holds when unstacked, and three or four when stacked,
                ' depending on the panels.
                Case TSTPAD.TileHeights.TH_75
                    If .StackOnLevel > 0 Then
                        Select Case .StackOnLevel
                            Case 3
                                If cPanel(.StackOnLevel).pHeight = cTSTPanel.PanelHeights.PH_15 Then
                                    ' For example, level 3 on PH_15 with cPanel(2) PH_15 and
                                    ' cPanel(1) PH_30 gives "15" at position - 1, "30" at - 2 and
                                    ' "15" at - 3.
                                    If cPanel(2).pHeight = cTSTPanel.PanelHeights.PH_15 And cPanel(1).pHeight = cTSTPanel.PanelHeights.PH_30 Then
                                        Call typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "15", True, False, False)
                                        Call typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 2, .PanelLocation, "30", True, False, False)
                                        Call typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 3, .PanelLocation, "15", True, False, False)
                                    ElseIf cPanel(2).pHeight = cTSTPanel.PanelHeights.PH_30 And cPanel(1).pHeight = cTSTPanel.PanelHeights.PH_15 Then
                                        Call typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "30", True, False, False)
                                        For x = 3 To 2 Step -1
                                            Call typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - x, .PanelLocation, "15", True, False, False)
                                        Next
                                    Else
                                        For x = 4 To 1 Step -1
                                            Call typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - x, .PanelLocation, "15", True, False, False)
                                        Next
                                    End If
                                Else
                                    For x = 3 To 1 Step -1
                                        Call typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - x, .PanelLocation, "15", True, False, False)
                                    Next
                                End If
                            Case 2
                                If cPanel(.StackOnLevel).pHeight = cTSTPanel.PanelHeights.PH_15 Then
                                    ' At level 2 on PH_15, a PH_15 cPanel(1) gives four "15"
                                    ' holds; otherwise a "30" at - 1 and two "15" holds at - 2 and
                                    ' - 3.
                                    If cPanel(1).pHeight = cTSTPanel.PanelHeights.PH_15 Then
                                        For x = 4 To 1 Step -1
                                            Call typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - x, .PanelLocation, "15", True, False, False)
                                        Next
                                    Else
                                        Call typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "30", True, False, False)
                                        For x = 3 To 2 Step -1
                                            Call typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - x, .PanelLocation, "15", True, False, False)
                                        Next
                                    End If
                                Else
                                    For x = 3 To 1 Step -1
                                        Call typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - x, .PanelLocation, "15", True, False, False)
                                    Next
                                End If
                            Case 1
                                If cPanel(.StackOnLevel).pHeight = cTSTPanel.PanelHeights.PH_15 Then
                                    For x = 4 To 1 Step -1
                                        Call typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - x, .PanelLocation, "15", True, False, False)
                                    Next
                                Else
                                    For x = 3 To 1 Step -1
                                        Call typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - x, .PanelLocation, "15", True, False, False)
                                    Next
                                End If
                        End Select
                    Else
                        For x = 4 To 1 Step -1
                            Call typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - x, .PanelLocation, "15", True, False, False)
                        Next
                    End If
                ' TH_36 always gets two "15" holds, ignoring StackOnLevel.
                Case TSTPAD.TileHeights.TH_36
                    For x = 2 To 1 Step -1
                        Call typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - x, .PanelLocation, "15", True, False, False)
                    Next
                ' TH_45 needs one or two holds: one "15" when stacked on a PH_30 panel, and one
                ' "30" when the panel below a PH_15 stack level is not PH_15.
                Case TSTPAD.TileHeights.TH_45
                    If .StackOnLevel > 0 Then
                        Select Case .StackOnLevel
                            Case 1
                                If cPanel(.StackOnLevel).pHeight = cTSTPanel.PanelHeights.PH_30 Then
                                    Call typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "15", True, False, False)
                                Else
                                    For x = 2 To 1 Step -1
                                        Call typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - x, .PanelLocation, "15", True, False, False)
                                    Next
                                End If
                            Case 2
                                If cPanel(.StackOnLevel).pHeight = cTSTPanel.PanelHeights.PH_15 Then
                                    ' For example, a tile at level 2 on PH_15 with cPanel(1) also
                                    ' PH_15 gets two "15" holds at positions - 1 and - 2.
                                    If cPanel(.StackOnLevel - 1).pHeight = cTSTPanel.PanelHeights.PH_15 Then
                                        For x = 2 To 1 Step -1
                                            Call typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - x, .PanelLocation, "15", True, False, False)
                                        Next
                                    Else
                                        Call typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "30", True, False, False)
                                    End If
                                Else
                                    Call typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "15", True, False, False)
                                End If
                            Case 3
                                If cPanel(.StackOnLevel).pHeight = cTSTPanel.PanelHeights.PH_30 Then
                                    Call typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "15", True, False, False)
                                Else
                                    If cPanel(.StackOnLevel - 1).pHeight = cTSTPanel.PanelHeights.PH_15 Then
                                        For x = 2 To 1 Step -1
                                            Call typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - x, .PanelLocation, "15", True, False, False)
                                        Next
                                    Else
                                        Call typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "30", True, False, False)
                                    End If
                                End If
                        End Select
                    Else
                        For x = 2 To 1 Step -1
                            Call typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - x, .PanelLocation, "15", True, False, False)
                        Next
                    End If
            End Select
        End With
    End Sub
    ''' <summary>
    ''' Rebuilds the item list from the current panel, then writes it either once as a special-size
    ''' file or once per allowed catalog width. Returns the result of the last write. If no width
    ''' passes WidthOK, it returns the default False.
    ''' </summary>
    Private Function Save_TYP(ByVal filePath As String) As Boolean
        Dim typFilePath As String = "", tFN As Integer, I As Integer
        ' A single file number is reused for every file written, so it is closed after each width.
        tFN = FreeFile()
        Try
            ' The path returned here is used only as the target of the special-size file; width
            ' files build their own names.
            typFilePath = KillExistingFile(filePath, ".typ")
            ' Resetting the count empties the list, so repeated saves do not append to old
            ' entries.
            typeItem.itemTypeCount = -1
            typeItem.SLCounter = typeItem.FindSLCounter
            ' Must run before sorting and before any write, since every file is written from the
            ' same loaded list.
            Call LoadElementTypes()
            typeItem.SortItemTypeStructure()
            ' A special-size panel writes just one file at makeSpecialWidth with code "SPC" and
            ' skips the width loop.
            If MakeSpecial() Then
                Save_TYP = Save_TYP_Parts(tFN, typFilePath, CInt(makeSpecialWidth()), "SPC")
                FileClose(tFN)
                Exit Function
            End If

            ' Tries widths 18, 24, 30, 36, 42, 48, 54 and 60. For example, width 24 writes
            ' filePath\24 followed by strPanelTypeName and ".typ", with the same entries as every
            ' other width.
            For I = 18 To 60 Step 6
                If WidthOK(I) Then
                    typFilePath = filePath & "\" & I & strPanelTypeName & ".typ"
                    Save_TYP = Save_TYP_Parts(tFN, typFilePath, I, CatalogCode)
                End If
                ' Runs on every pass, including widths that WidthOK rejects.
                FileClose(tFN)
            Next

        Catch ex As Exception
            ' Any failure closes the file, shows the full exception and returns False. Files
            ' already written for earlier widths remain on disk.
            FileClose(tFN)
            MsgBox(ex.Message + vbCr + ex.ToString, MsgBoxStyle.Information, "Save TYP File")
            Return False
        End Try

    End Function

End Class
