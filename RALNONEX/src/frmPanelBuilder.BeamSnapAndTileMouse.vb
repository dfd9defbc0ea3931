Option Strict Off
Option Explicit On

Imports RALNONEX.RIEPAD

Partial Public Class frmPanelBuilder
	Inherits System.Windows.Forms.Form
	
    ''' <summary>
    ''' Takes a free slot and turns it into the mirror of tile Index on the other face, at the same
    ''' height, level and vertical position. It returns the new slot so the caller can fill in
    ''' catalog data. FindAvailableTileIndex returns 100 when no slot is free, and then no mirror
    ''' tile is made.
    ''' </summary>
    Private Function SnaptileIntoOtherSide(ByVal Index As Integer, ByVal LC As RIEPAD.PanelLocations) As Integer
        Dim idx As Short
        Dim tcolor As Color
        Dim aTile As RIEPAD
        idx = FindAvailableTileIndex()
        If idx <> 100 Then
            aTile = cTile(idx)
            aTile.Enabled = True
            aTile.Index = idx
            aTile.TileHeight = cTile(Index).TileHeight
            aTile.Level = cTile(Index).Level

            ' Two-sided configurations pair different types: a whiteboard in WF configuration gets
            ' a Fabric back, an accessory in AF gets a Fabric back. A fabric tile in AF or WF
            ' configuration gets the accessory or whiteboard back. Every other type is mirrored as
            ' itself.
            If cTile(Index).Type = Types.Whiteboard Then
                If cTile(Index).WConfiguration = WhiteboardConfigurations.WF Then
                    aTile.Type = Types.Fabric
                Else
                    aTile.Type = Types.Whiteboard
                End If
            ElseIf cTile(Index).Type = Types.Accessory Then
                If cTile(Index).AConfiguration = AccessoryConfigurations.AF Then
                    aTile.Type = Types.Fabric
                Else
                    aTile.Type = Types.Accessory
                End If
            ElseIf cTile(Index).Type = Types.Fabric Then
                If cTile(Index).AConfiguration = AccessoryConfigurations.AF Then
                    aTile.Type = Types.Accessory
                ElseIf cTile(Index).WConfiguration = WhiteboardConfigurations.WF Then
                    aTile.Type = Types.Whiteboard
                Else
                    aTile.Type = Types.Fabric
                End If
            Else
                aTile.Type = cTile(Index).Type
            End If

            ' Flips the face; any other location value leaves PanelLocation as the slot already
            ' had it.
            If LC = PanelLocations.PanelInside Then
                aTile.PanelLocation = PanelLocations.PanelOutside
            ElseIf LC = PanelLocations.PanelOutside Then
                aTile.PanelLocation = PanelLocations.PanelInside
            End If

            ' tcolor is never assigned, so it holds the default Color value. A slot that already
            ' carries a placed colour gets that colour as its button colour, and the two are then
            ' made equal.
            If aTile.PlacedColor <> tcolor Then
                aTile.ButtonColor = aTile.PlacedColor
            End If
            aTile.PlacedColor = aTile.ButtonColor

            aTile.VeritcalPosition = cTile(Index).VeritcalPosition
            aTile.ServiceBeamPower = cTile(Index).ServiceBeamPower
            ' Both configurations are copied so the mirror keeps the WF/AF pairing that chose its
            ' type above.
            aTile.WConfiguration = cTile(Index).WConfiguration
            aTile.AConfiguration = cTile(Index).AConfiguration

            ' The False flag matches a fresh placement, not a restored one. CheckForStrays then
            ' runs after the new tile is on the panel.
            SnapTileIntoPlace(idx, aTile.PanelLocation, False)

            aTile = Nothing
            CheckForStrays()
            Return idx
        End If
    End Function

    ''' <summary>
    ''' Copies the catalog result (counters, level, sif data, options, descriptions, completeness)
    ''' from tile Index onto tile myIndex, so both faces carry the same part data. A source index of
    ''' 100 is the code's "none found" value, and nothing is copied.
    ''' </summary>
    Private Sub MatchBothSide(ByVal Index As Integer, ByVal myIndex As Integer)


        Dim aTile As RIEPAD

        If Index <> 100 Then

            aTile = cTile(myIndex)
            aTile.TileON_Counter = cTile(Index).TileON_Counter
            aTile.GTable_Counter = cTile(Index).GTable_Counter
            aTile.TileON_Level = cTile(Index).TileON_Level
            aTile.sifData = cTile(Index).sifData
            aTile.TileOptions = cTile(Index).TileOptions
            aTile.TileOptionDescriptions = cTile(Index).TileOptionDescriptions
            aTile.Complete = cTile(Index).Complete

            aTile = Nothing
        End If
    End Sub


    ''' <summary>
    ''' Reports whether any placed beam or service beam sits one or two levels above tile index
    ''' among the 21 slots. If the loop finds none, the function ends without Return and yields
    ''' False.
    ''' </summary>
    Private Function FindPlasedBeamOnTop(ByVal index As Integer) As Boolean

        Dim i As Integer

        For i = 0 To 20
            With cTile(i)
                If .Placed Then

                    If .Level = cTile(index).Level + 1 Or _
                            .Level = cTile(index).Level + 2 Then

                        If .Type = Types.Beam Or .Type = Types.Service_Beam Then
                            Return True
                        End If

                    End If
                End If
            End With
        Next

    End Function

    ''' <summary>
    ''' Reports whether a placed beam or service beam sits below tile index at the level gap its
    ''' height implies. TH_40 checks 3 levels down, TH_60 checks 5 or 6, TH_80 checks 8, TH_20
    ''' checks 1 or 2, and every other height checks 1. For example, a TH_80 tile at level 9 looks
    ''' for a beam at level 1. With no match the result is False.
    ''' </summary>
    Private Function FindPlasedBeamOnBottom(ByVal index As Integer) As Boolean

        Dim i As Integer

        For i = 0 To 20
            With cTile(i)
                If .Placed Then

                    If .Type = Types.Beam Or .Type = Types.Service_Beam Then
                        If cTile(index).TileHeight = Heights.TH_40 Then
                            If .Level = cTile(index).Level - 3 Then
                                Return True
                            End If
                        ElseIf cTile(index).TileHeight = Heights.TH_60 Then
                            If .Level = cTile(index).Level - 5 Or _
                                    .Level = cTile(index).Level - 6 Then
                                Return True
                            End If
                        ElseIf cTile(index).TileHeight = Heights.TH_80 Then
                            If .Level = cTile(index).Level - 8 Then
                                Return True
                            End If
                        ElseIf cTile(index).TileHeight = Heights.TH_20 Then
                            If .Level = cTile(index).Level - 2 Then
                                Return True
                            ElseIf .Level = cTile(index).Level - 1 Then
                                Return True
                            End If
                        Else
                            If .Level = cTile(index).Level - 1 Then
                                Return True
                            End If
                        End If
                    End If

                End If
            End With
        Next

    End Function

    ''' <summary>
    ''' When auto beams are on and no beam is already above tile Index, places a pair of beams over
    ''' it: the first pass is the inside face and the second the outside face. The flag e is the
    ''' caller's TileEvent; when it is False, the outside beam also goes through the catalog.
    ''' </summary>
    Private Sub SnapBeamIntoTopPlace(ByVal Index As Integer, ByVal e As Boolean)

        If bool_AutoBeam And Not FindPlasedBeamOnTop(Index) Then

            Dim i As Integer
            Dim idx As Short
            Dim MR As MsgBoxResult

            ' A service beam is offered only above a TH_14 tile at level 2. Every other tile gets
            ' plain TH_3 beams without a prompt.
            If cTile(Index).Level = 2 And cTile(Index).TileHeight = Heights.TH_14 Then
                MR = MsgBox("Do you wish to place Service Beam?", MsgBoxStyle.YesNo, "Place Beam...")

            Else : MR = MsgBoxResult.No
            End If

            For i = 0 To 1
                idx = FindAvailableTileIndex()

                If idx <> 100 Then

                    Dim aTile As RIEPAD = cTile(idx)

                    aTile.Enabled = True
                    aTile.Index = idx

                    ' The Yes answer applies to both passes, but the power dialog opens only on
                    ' the first. SBMPower is read after it closes, so both service beams get the
                    ' same power.
                    If MR = MsgBoxResult.Yes Then
                        aTile.TileHeight = Heights.TH_9
                        aTile.Type = Types.Service_Beam

                        'assign power if it haven't been assigned
                        If i = 0 Then
                            Dim NewfrmPanel As New frmPlaceBeam
                            NewfrmPanel.ShowDialog()
                            NewfrmPanel.Dispose()
                        End If

                        aTile.ServiceBeamPower = SBMPower

                    Else
                        aTile.TileHeight = Heights.TH_3
                        aTile.Type = Types.Beam
                    End If

                    ' A TH_14 tile puts its beams two levels up and every other height one level
                    ' up. For example, a TH_14 tile at level 2 gets its beams at level 4.
                    If cTile(Index).TileHeight = Heights.TH_14 Then
                        aTile.Level = cTile(Index).Level + 2
                        aTile.VeritcalPosition = cTile(Index).VeritcalPosition + 2
                    Else
                        aTile.Level = cTile(Index).Level + 1
                        aTile.VeritcalPosition = cTile(Index).VeritcalPosition + 1
                    End If

                    If i = 0 Then
                        aTile.PanelLocation = PanelLocations.PanelInside
                    Else
                        aTile.PanelLocation = PanelLocations.PanelOutside
                    End If

                    SnapTileIntoPlace(idx, aTile.PanelLocation, False)

                    ' Only the outside beam is looked up in the catalog, and only for a fresh
                    ' placement, so one lookup serves the pair.
                    If aTile.PanelLocation = PanelLocations.PanelOutside And Not e Then
                        ShowCatalogView(idx)
                    End If

                    aTile = Nothing

                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' Same pattern as SnapBeamIntoTopPlace, but below the tile. Passes 2 and 3 play the roles of
    ''' the inside and outside faces, and the beam level depends on the tile's height and level.
    ''' </summary>
    Private Sub SnapBeamIntoBottomPlace(ByVal Index As Integer, ByVal e As Boolean)

        If bool_AutoBeam And Not FindPlasedBeamOnBottom(Index) Then

            Dim i As Integer
            Dim idx As Short
            Dim MR As MsgBoxResult

            ' The service beam prompt appears only for these height and level pairs. For example,
            ' TH_40 at level 7 or TH_60 at level 9 asks, while TH_40 at level 5 does not.
            If (cTile(Index).Level = 5 And cTile(Index).TileHeight = Heights.TH_20) _
                    Or (cTile(Index).Level = 7 And cTile(Index).TileHeight = Heights.TH_40) _
                    Or (cTile(Index).Level = 5 And cTile(Index).TileHeight = Heights.TH_28) _
                    Or (cTile(Index).Level = 9 And cTile(Index).TileHeight = Heights.TH_60) Then

                MR = MsgBox("Do you wish to place Service Beam?", MsgBoxStyle.YesNo, "Place Beam...")
            Else : MR = MsgBoxResult.No
            End If

            For i = 2 To 3
                idx = FindAvailableTileIndex()
                If idx <> 100 Then

                    Dim aTile As RIEPAD = cTile(idx)
                    aTile.Enabled = True
                    aTile.Index = idx

                    If MR = MsgBoxResult.Yes Then
                        aTile.TileHeight = Heights.TH_9
                        aTile.Type = Types.Service_Beam

                        'assign power if it haven't been assigned
                        If i = 2 Then
                            Dim NewfrmPanel As New frmPlaceBeam
                            NewfrmPanel.ShowDialog()
                            NewfrmPanel.Dispose()
                        End If

                        aTile.ServiceBeamPower = SBMPower

                    Else
                        aTile.TileHeight = Heights.TH_3
                        aTile.Type = Types.Beam
                    End If

                    ' Level offsets for the beam: TH_20/TH_14 go 2 down at level 3 and 1 down
                    ' otherwise, TH_28 goes 1, TH_40 goes 4 at level 5 and 3 otherwise, TH_48 goes
                    ' 4, TH_80 goes 8. For example, TH_40 at level 7 puts the beam at level 4.
                    If cTile(Index).TileHeight = Heights.TH_20 Or cTile(Index).TileHeight = Heights.TH_14 Then
                        If cTile(Index).Level = 3 Then
                            aTile.Level = cTile(Index).Level - 2
                        Else
                            aTile.Level = cTile(Index).Level - 1
                        End If

                    ElseIf cTile(Index).TileHeight = Heights.TH_28 Then
                        aTile.Level = cTile(Index).Level - 1
                    ElseIf cTile(Index).TileHeight = Heights.TH_40 Then
                        If cTile(Index).Level = 5 Then
                            aTile.Level = cTile(Index).Level - 4
                        Else
                            aTile.Level = cTile(Index).Level - 3
                        End If

                    ElseIf cTile(Index).TileHeight = Heights.TH_48 Then
                        aTile.Level = cTile(Index).Level - 4
                    ElseIf cTile(Index).TileHeight = Heights.TH_60 Then
                        If cTile(Index).Level = 9 Then
                            aTile.Level = cTile(Index).Level - 5
                        ElseIf cTile(Index).Level = 7 Then
                            aTile.Level = cTile(Index).Level - 6
                        End If
                    ElseIf cTile(Index).TileHeight = Heights.TH_80 Then
                        aTile.Level = cTile(Index).Level - 8

                    End If

                    If i = 2 Then
                        aTile.PanelLocation = PanelLocations.PanelInside
                    Else
                        aTile.PanelLocation = PanelLocations.PanelOutside
                    End If

                    SnapTileIntoPlace(idx, aTile.PanelLocation, False)

                    If aTile.PanelLocation = PanelLocations.PanelOutside And Not e Then
                        ShowCatalogView(idx)
                    End If

                    aTile = Nothing
                End If
            Next

        End If

    End Sub

    ''' <summary>
    ''' Finishes a drag. TileEvent is True when an already placed tile was moved and False when a
    ''' new tile came from the palette. A bad drop either deletes the tile or puts it back. A good
    ''' drop snaps it in, then mirrors it on the other face, fills catalog data, adds beams and
    ''' selects it.
    ''' </summary>
    Private Sub TileMouseUp(ByVal Index As Integer, ByVal TileEvent As Boolean)

        Dim mr As MsgBoxResult = _
                MsgBoxResult.No
        Dim oppositeSideIdx As Boolean

        If Not Dragging Then
            Return
        End If

        Dragging = False

        ' A moved tile dropped where it cannot go asks before deleting. Answering No puts it back
        ' at its saved level and face and continues as a placement, while Yes clears it. A new
        ' palette tile dropped badly is cleared without asking.
        If mDeclare.cTile(Index).Placeable = PlacementConstants.Place_NotOK Then

            If TileEvent Then
                mr = MsgBox("Are you sure you want to delete this Screen?", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "  Confirm Delete")
                If mr = MsgBoxResult.No Then
                    cTile(Index).Level = cTile(Index).PlacedLevel
                    cTile(Index).PanelLocation = cTile(Index).PlacedLocation
                    SnapTileIntoPlace(Index, cTile(Index).PanelLocation, True)
                    oppositeSideIdx = True
                Else
                    ClearTile(Index)
                    CheckForStrays()
                End If
            Else
                ClearTile(Index)
                CheckForStrays()
            End If

            Captured = False
            Captured_Index = 100

        ElseIf cTile(Index).Placeable = PlacementConstants.Place_OK Then

            SnapTileIntoPlace(Index, cTile(Index).PanelLocation, False)
            oppositeSideIdx = True
        End If

        If oppositeSideIdx Then
            Dim OppSideIdx As Integer

            ' New whiteboard and accessory tiles get their configuration from a modal dialog
            ' before the mirror is made. SnaptileIntoOtherSide picks the back type from that
            ' configuration, so this must come first. The part number is then looked up with "xx"
            ' as the third argument.
            If Not TileEvent Then

                If cTile(Index).Type = Types.Whiteboard Then
                    Dim newWhiteboardConfig As New frmWhiteboardCnfg
                    newWhiteboardConfig.ShowDialog()
                    newWhiteboardConfig.Dispose()
                    cTile(Index).WConfiguration = WhiteboardOption
                    cTile(Index).PartNumber = FindPartNumber_Tile(Index, ConvertTileHeight_TH_STR(cTile(Index).TileHeight), "xx")

                ElseIf cTile(Index).Type = Types.Accessory Then
                    Dim newAccessoryConfig As New frmAccessoryCnfg
                    newAccessoryConfig.ShowDialog()
                    newAccessoryConfig.Dispose()
                    cTile(Index).AConfiguration = AccessoryOption
                    cTile(Index).PartNumber = FindPartNumber_Tile(Index, ConvertTileHeight_TH_STR(cTile(Index).TileHeight), "xx")
                End If
                AssignTilePartnumber(Index)
            End If

            ' New tiles get their part data from the catalog across both faces. Moved tiles
            ' already have data, so it is copied onto the new mirror instead.
            OppSideIdx = SnaptileIntoOtherSide(Index, cTile(Index).PanelLocation)
            If Not TileEvent Then
                ShowCatalogView(Index, OppSideIdx)
            Else
                MatchBothSide(Index, OppSideIdx)
            End If

            ' Beams never trigger further beams. A set Cancel also skips them, and Cancel is
            ' cleared afterwards so it affects only this drop.
            If cTile(Index).Type <> Types.Beam And _
                    cTile(Index).Type <> Types.Service_Beam And Not Cancel Then

                SnapBeamIntoTopPlace(Index, TileEvent)
                SnapBeamIntoBottomPlace(Index, TileEvent)

            End If
            Cancel = False
            ShowPropertyWindow(True)
            ShowTileProperties(True, Index)
            CaptureTile(Index)
        End If

        ' Resets the current tile to the "none" value 100 and lets pending window messages run. It
        ' then clears the drag status icon and text whether or not the drop succeeded.
        intcurrentTile = 100
        Application.DoEvents()
        typeChanged = True
        IconRed = False
        IconGreen = False
        Status_Text_Icon("", My.Resources.Resources.Button_Default)

    End Sub

    ''' <summary>
    ''' Returns the smallest width from 18 to 114 in steps of 6 that WidthOK accepts. For example,
    ''' if 18 fails and 24 passes, the result is "24". If none passes, the function ends without
    ''' Return and the result is Nothing.
    ''' </summary>
    Private Function ValidWidth() As String
        Dim tmpDoorWid As Integer
        For tmpDoorWid = 18 To 114 Step 6
            If WidthOK(tmpDoorWid) Then
                Return tmpDoorWid.ToString()
            End If
        Next
    End Function

    ''' <summary>
    ''' Runs the catalog reader for one face and then shares its result with the other face.
    ''' opsideIndex is given by TileMouseUp for a new tile and defaults to -1.
    ''' </summary>
    Private Sub ShowCatalogView(ByVal index As Integer, Optional ByVal opsideIndex As Integer = -1)
        'runs the catalog reader to locate an appropriate part number
        Dim OppositSide As Integer = FindPad_OppositeSide_Idx(index)
        Dim retIdx As Integer

        If boolCatalogView Then
            runcatalog = True

            ' The lookup is always done on the outside face. When index is the inside tile, the
            ' mirror given in opsideIndex is looked up instead, and with no mirror index nothing
            ' is read.
            If cTile(index).PanelLocation = PanelLocations.PanelInside Then
                If opsideIndex <> -1 Then
                    GetCatalogReader(opsideIndex, cTile(opsideIndex).PartNumber, ValidWidth(), False, False)
                End If

            Else
                GetCatalogReader(index, cTile(index).PartNumber, ValidWidth(), False, False)
            End If
            runcatalog = False

            ' A positive TileON_Counter means the reader produced data, which is then copied to
            ' the first other placed tile on the same level. Without data, the tile is marked
            ' incomplete unless it is a WW whiteboard.
            If cTile(index).TileON_Counter > 0 Then
                MatchBothSide(index, OppositSide)
            Else
                If cTile(index).WConfiguration <> WhiteboardConfigurations.WW Then
                    cTile(index).Complete = False
                End If
            End If

        Else
            If cTile(index).WConfiguration = WhiteboardConfigurations.WW Then
                retIdx = FindPad_OppositeSide_Idx(index)

            Else
                retIdx = index
            End If
        End If
    End Sub

    ''' <summary>
    ''' Makes a disabled copy of tile Index on the inside face, with the same height, level,
    ''' caption, position and colour but an empty part number. FindAvailableTileIndex supplies the
    ''' slot, and CheckForStrays runs after the copy is snapped in.
    ''' </summary>
    Private Sub PlaceGlazeOpenBack(ByVal Index As Integer)
        Dim idx As Short
        Dim aTile As RIEPAD

        idx = FindAvailableTileIndex()
        aTile = cTile(idx)
        aTile.Enabled = False

        aTile.Index = idx
        aTile.TileHeight = cTile(Index).TileHeight
        aTile.Level = cTile(Index).Level
        aTile.PanelLocation = PanelLocations.PanelInside
        aTile.Caption = cTile(Index).Caption
        aTile.VeritcalPosition = cTile(Index).VeritcalPosition
        aTile.PartNumber = ""
        aTile.ButtonColor = cTile(Index).ButtonColor
        SnapTileIntoPlace(idx, aTile.PanelLocation, False)

        aTile = Nothing
        CheckForStrays()
    End Sub

    ''' <summary>
    ''' Returns the first placed tile among the 21 slots, other than Index itself, whose Level
    ''' equals that of Index. It returns 100 when there is none. The match uses only Level; the edge
    ''' values computed from Top and Height play no part in it.
    ''' </summary>
    Function FindPad_OppositeSide_Idx(ByVal Index As Integer) As Integer
        Dim idx As Integer
        Dim ptop, pbot As Integer
        Dim top, bot As Integer

        For idx = 0 To 20
            If idx <> Index Then
                If cTile(idx).Placed Then
                    ptop = cTile(idx).Top
                    pbot = cTile(idx).Top + cTile(idx).Height

                    top = cTile(Index).Top
                    bot = cTile(Index).Top + cTile(Index).Height

                    If cTile(Index).Level = cTile(idx).Level Then
                        Return idx
                    End If

                End If
            End If

        Next
        FindPad_OppositeSide_Idx = 100

    End Function

    ''' <summary>
    ''' Starts a drag for tile Index. For a palette press (TileEvent False), it first turns the free
    ''' slot into a visible tile of type TP and height TH. Index 100 means no slot was free, so a
    ''' message is shown and no drag starts.
    ''' </summary>
    Private Sub TileMouseDown(ByVal Index As Short, ByVal TP As Types, ByVal TH As Heights, ByVal e As MouseEventArgs, ByVal TileEvent As Boolean)

        ShowTileProperties(False, 0)

        If Index = 100 Then
            MsgBox("Run out of Screens.", MsgBoxStyle.Information, "Place Screens")
            Dragging = False
            Return
        End If

        OppositeSide = FindPad_OppositeSide_Idx(Index)

        Dragging = True
        ' The offsets are stored negated, so they hold the press position inside the tile with the
        ' opposite sign.
        mouseX = -e.X
        mouseY = -e.Y

        Dim aTile As RIEPAD = cTile(Index)

        If Not TileEvent Then
            aTile.Type = TP
            aTile.Index = Index
            aTile.TileHeight = TH
            aTile.Visible = True
        End If

        ' Raised above the other controls so the dragged tile draws on top of placed tiles.
        aTile.BringToFront()
        aTile = Nothing

        ' set the wall color 
        If Not TileEvent Then
            ' Only new fabric tiles take the colour currently shown in the status bar swatch.
            If TP = Types.Fabric Then
                cTile(Index).ButtonColor = Me.picStatusBarColor.BackColor
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shared start for every palette press: picks a free slot, stores the configurations and
    ''' service beam power on it, then starts the drag. The palette image's Tag (Index) chooses the
    ''' height, from 0 for TH_3 up to 9 for TH_80; an index outside 0 to 9 starts no drag.
    ''' </summary>
    Private Sub newTile_MouseDown(ByVal Index As Integer, ByVal e As MouseEventArgs, ByVal TileType As Types, Optional ByVal whiteboardCnfg As WhiteboardConfigurations = WhiteboardConfigurations.None, Optional ByVal AccessoryCnfg As AccessoryConfigurations = AccessoryConfigurations.None, Optional ByVal sbPower As ServiceBeamPowerOptions = ServiceBeamPowerOptions.NP)
        Me.Cursor = cCursors.customCursors(0)
        intcurrentTile = FindAvailableTileIndex()
        If intcurrentTile = 100 Then
            MsgBox("Error - Ran out of Screens to place.", MsgBoxStyle.Information, "  ProjectPanel - Error")
            Return
        End If

        With cTile(intcurrentTile)
            .WConfiguration = whiteboardCnfg
            .AConfiguration = AccessoryCnfg
            .ServiceBeamPower = sbPower
            ' SBMPower is also set globally, so a service beam dragged from the palette carries
            ' the same power that auto beam placement later reads.
            SBMPower = sbPower
        End With

        Select Case Index

            Case 0
                TileMouseDown(intcurrentTile, TileType, Heights.TH_3, e, False)
            Case 1
                TileMouseDown(intcurrentTile, TileType, Heights.TH_6, e, False)
            Case 2
                TileMouseDown(intcurrentTile, TileType, Heights.TH_9, e, False)
            Case 3, 4
                If Index = 3 Then
                    TileMouseDown(intcurrentTile, TileType, Heights.TH_14, e, False)
                Else
                    TileMouseDown(intcurrentTile, TileType, Heights.TH_20, e, False)
                End If
            Case 5
                TileMouseDown(intcurrentTile, TileType, Heights.TH_28, e, False)
            Case 6, 7
                If Index = 6 Then
                    TileMouseDown(intcurrentTile, TileType, Heights.TH_40, e, False)
                Else
                    TileMouseDown(intcurrentTile, TileType, Heights.TH_48, e, False)
                End If
            Case 8
                TileMouseDown(intcurrentTile, TileType, Heights.TH_60, e, False)
            Case 9
                TileMouseDown(intcurrentTile, TileType, Heights.TH_80, e, False)
        End Select

    End Sub

    Private Sub Ex_Laminate_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Laminate4.MouseDown, Ex_Laminate3.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            Dim Index As Integer = CInt(CType(sender, PictureBox).Tag)
            newTile_MouseDown(Index, e, Types.Laminate)
        End If
    End Sub

    Private Sub Ex_Metal_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Metal3.MouseDown, Ex_Metal4.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            Dim Index As Integer = CInt(CType(sender, PictureBox).Tag)
            newTile_MouseDown(Index, e, Types.Metal)
        End If
    End Sub

    Private Sub Ex_Accessory_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Accessory4.MouseDown, Ex_Accessory5.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            Dim Index As Integer = CInt(CType(sender, PictureBox).Tag)
            newTile_MouseDown(Index, e, Types.Accessory, WhiteboardConfigurations.None, AccessoryConfigurations.AA)
        End If
    End Sub

    Private Sub Ex_Membrane_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Membrane4.MouseDown, Ex_Membrane5.MouseDown, Ex_Membrane6.MouseDown, Ex_Membrane7.MouseDown, Ex_Membrane8.MouseDown, Ex_Membrane9.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            Dim Index As Integer = CInt(CType(sender, PictureBox).Tag)
            newTile_MouseDown(Index, e, Types.Membrane)
        End If
    End Sub

    Private Sub ex_Translucent_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ex_Translucent4.MouseDown, ex_Translucent5.MouseDown, ex_Translucent6.MouseDown, ex_Translucent7.MouseDown, ex_Translucent8.MouseDown, ex_Translucent9.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            Dim Index As Integer = CInt(CType(sender, PictureBox).Tag)
            newTile_MouseDown(Index, e, Types.Translucent)

        End If
    End Sub

    Private Sub Ex_Whiteboard_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Whiteboard4.MouseDown, Ex_Whiteboard5.MouseDown, Ex_Whiteboard6.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            Dim Index As Integer = CInt(CType(sender, PictureBox).Tag)
            newTile_MouseDown(Index, e, Types.Whiteboard, WhiteboardConfigurations.WW)
        End If
    End Sub

    Private Sub Ex_Beam_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Beam0.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            Dim Index As Integer = CInt(CType(sender, PictureBox).Tag)
            newTile_MouseDown(Index, e, Types.Beam)
        End If
    End Sub

    Private Sub Ex_SBeam_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_SBeam1.MouseDown, Ex_SBeam2.MouseDown, Ex_SBeam3.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            Dim Index As Integer = CInt(CType(sender, PictureBox).Tag)
            ' The character after "Ex_SBeam" (position 8) picks the power. Ex_SBeam1 gives P1,
            ' Ex_SBeam2 gives P2, and Ex_SBeam3 keeps the default NP.
            Dim SbIndex As Integer = CInt(CType(sender, PictureBox).Name.Substring(8, 1))
            Select Case SbIndex
                Case 3
                    newTile_MouseDown(Index, e, Types.Service_Beam)
                Case 1
                    newTile_MouseDown(Index, e, Types.Service_Beam, , , ServiceBeamPowerOptions.P1)
                Case 2
                    newTile_MouseDown(Index, e, Types.Service_Beam, , , ServiceBeamPowerOptions.P2)
            End Select
        End If
    End Sub

    Private Sub Ex_Fabric_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Fabric3.MouseDown, Ex_Fabric4.MouseDown, Ex_Fabric5.MouseDown, Ex_Fabric6.MouseDown, Ex_Fabric7.MouseDown, Ex_Fabric8.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Left And runcatalog = False Then
            Dim Index As Integer = CInt(CType(sender, PictureBox).Tag)
            newTile_MouseDown(Index, e, Types.Fabric)
        End If
    End Sub
    ''' <summary>
    ''' Every palette image resets the cursor when the pointer leaves it.
    ''' </summary>
    Private Sub Ex_Beam0_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_Beam0.MouseLeave, Ex_SBeam3.MouseLeave, Ex_SBeam2.MouseLeave, Ex_SBeam1.MouseLeave, Ex_Laminate4.MouseLeave, Ex_Laminate3.MouseLeave, Ex_Metal4.MouseLeave, Ex_Metal3.MouseLeave, Ex_Accessory4.MouseLeave, Ex_Accessory5.MouseLeave, Ex_Whiteboard4.MouseLeave, Ex_Whiteboard5.MouseLeave, Ex_Whiteboard6.MouseLeave, Ex_Membrane5.MouseLeave, Ex_Membrane7.MouseLeave, Ex_Membrane6.MouseLeave, Ex_Membrane9.MouseLeave, Ex_Fabric3.MouseLeave, Ex_Fabric4.MouseLeave, Ex_Fabric5.MouseLeave, Ex_Fabric6.MouseLeave, Ex_Fabric7.MouseLeave, Ex_Fabric8.MouseLeave, ex_Translucent4.MouseLeave, ex_Translucent5.MouseLeave, ex_Translucent6.MouseLeave, ex_Translucent7.MouseLeave, ex_Translucent8.MouseLeave, ex_Translucent9.MouseLeave, Ex_Membrane4.MouseLeave, Ex_Membrane8.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Windows Forms captures the mouse on a press, so moves during a drag from the palette arrive
    ''' at the source image. They are forwarded here to TileMouseMove for the tile being dragged.
    ''' </summary>
    Private Sub Ex_Beam0_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Beam0.MouseMove, Ex_SBeam3.MouseMove, Ex_SBeam2.MouseMove, Ex_SBeam1.MouseMove, Ex_Laminate4.MouseMove, Ex_Laminate3.MouseMove, Ex_Metal4.MouseMove, Ex_Metal3.MouseMove, Ex_Accessory4.MouseMove, Ex_Accessory5.MouseMove, Ex_Whiteboard4.MouseMove, Ex_Whiteboard5.MouseMove, Ex_Whiteboard6.MouseMove, Ex_Membrane5.MouseMove, Ex_Membrane7.MouseMove, Ex_Membrane6.MouseMove, Ex_Membrane9.MouseMove, Ex_Fabric3.MouseMove, Ex_Fabric4.MouseMove, Ex_Fabric5.MouseMove, Ex_Fabric6.MouseMove, Ex_Fabric7.MouseMove, Ex_Fabric8.MouseMove, ex_Translucent4.MouseMove, ex_Translucent5.MouseMove, ex_Translucent6.MouseMove, ex_Translucent7.MouseMove, ex_Translucent8.MouseMove, ex_Translucent9.MouseMove, Ex_Membrane4.MouseMove, Ex_Membrane8.MouseMove
        If Dragging = True Then
            TileMouseMove(intcurrentTile)
        Else
            If runcatalog Then
                Me.Cursor = Cursors.Default
            Else
                Me.Cursor = cCursors.customCursors(1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' The release also arrives at the palette image that was pressed, and ends the drag as a new
    ''' tile (TileEvent False).
    ''' </summary>
    Private Sub Ex_Beam0_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Beam0.MouseUp, Ex_SBeam3.MouseUp, Ex_SBeam2.MouseUp, Ex_SBeam1.MouseUp, Ex_Laminate4.MouseUp, Ex_Laminate3.MouseUp, Ex_Metal4.MouseUp, Ex_Metal3.MouseUp, Ex_Accessory4.MouseUp, Ex_Accessory5.MouseUp, Ex_Whiteboard4.MouseUp, Ex_Whiteboard5.MouseUp, Ex_Whiteboard6.MouseUp, Ex_Membrane5.MouseUp, Ex_Membrane7.MouseUp, Ex_Membrane6.MouseUp, Ex_Membrane9.MouseUp, Ex_Fabric3.MouseUp, Ex_Fabric4.MouseUp, Ex_Fabric5.MouseUp, Ex_Fabric6.MouseUp, Ex_Fabric7.MouseUp, Ex_Fabric8.MouseUp, ex_Translucent4.MouseUp, ex_Translucent5.MouseUp, ex_Translucent6.MouseUp, ex_Translucent7.MouseUp, ex_Translucent8.MouseUp, ex_Translucent9.MouseUp, Ex_Membrane4.MouseUp, Ex_Membrane8.MouseUp
        If Dragging = True Then
            TileMouseUp(intcurrentTile, False)
        End If
    End Sub

    ''' <summary>
    ''' Draws the caption on every placed tile; tiles of type None_PT are left blank.
    ''' </summary>
    Private Sub cTile_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Riepad0.Paint, Riepad1.Paint, Riepad2.Paint, Riepad3.Paint, Riepad4.Paint, Riepad5.Paint, Riepad6.Paint, Riepad7.Paint, Riepad8.Paint, Riepad9.Paint, Riepad10.Paint, Riepad11.Paint, Riepad12.Paint, Riepad13.Paint, Riepad14.Paint, Riepad15.Paint, Riepad16.Paint, Riepad17.Paint, Riepad18.Paint, Riepad19.Paint, Riepad20.Paint
        Dim Index As Int16 = CType(sender, RIEPAD).Index
        If cTile(Index).Type <> Types.None_PT Then
            RenderText(e, Index)
        End If
    End Sub

    ''' <summary>
    ''' Centres the caption in the tile. The size is measured with the tile's font, but the text is
    ''' drawn with the form's font. The offsets use "/", giving a Double that Option Strict Off
    ''' rounds to even. For example, width 101 and text width 40 give 30.5, which becomes 30.
    ''' </summary>
    Private Sub RenderText(ByVal e As PaintEventArgs, ByVal index As Integer)
        Dim FlagsTOP As TextFormatFlags
        Dim length As SizeF
        length = New System.Drawing.SizeF
        length = e.Graphics.MeasureString(cTile(index).Caption, cTile(index).Font)
        Dim Width As Integer = length.Width
        Dim Height As Integer = length.Height
        FlagsTOP = TextFormatFlags.Default
        TextRenderer.DrawText(e.Graphics, cTile(index).Caption, Me.Font, New Rectangle((cTile(index).Width - Width) / 2, (cTile(index).Height - Height) / 2, Width, Height), _
                              SystemColors.ControlText, FlagsTOP)

    End Sub

    ''' <summary>
    ''' A left click without Ctrl starts a drag of the placed tile (TileEvent True). Any other click
    ''' cancels dragging and shows the tile colour menu item only when the tile's Tag is "Fabric".
    ''' </summary>
    Private Sub cTile_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Riepad0.MouseDown, Riepad1.MouseDown, Riepad2.MouseDown, Riepad3.MouseDown, Riepad4.MouseDown, Riepad5.MouseDown, Riepad6.MouseDown, Riepad7.MouseDown, Riepad8.MouseDown, Riepad9.MouseDown, Riepad10.MouseDown, Riepad11.MouseDown, Riepad12.MouseDown, Riepad13.MouseDown, Riepad14.MouseDown, Riepad15.MouseDown, Riepad16.MouseDown, Riepad17.MouseDown, Riepad18.MouseDown, Riepad19.MouseDown, Riepad20.MouseDown
        intcurrentTile = CType(sender, RIEPAD).Index

        If e.Button = Windows.Forms.MouseButtons.Left And CtrL_Down = False Then
            Me.Cursor = cCursors.customCursors(0)
            TileMouseDown(intcurrentTile, cTile(intcurrentTile).Type, cTile(intcurrentTile).TileHeight, e, True)
        Else
            Dragging = False
            Dim typestr As String = cTile(intcurrentTile).Tag.ToString()
            If typestr = "Fabric" Then
                mnuTileColor.Visible = True
            Else
                mnuTileColor.Visible = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Leaving a placed tile restores the default cursor and sets an empty tooltip on it.
    ''' </summary>
    Private Sub cTile_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Riepad0.MouseLeave, Riepad1.MouseLeave, Riepad2.MouseLeave, Riepad3.MouseLeave, Riepad4.MouseLeave, Riepad5.MouseLeave, Riepad6.MouseLeave, Riepad7.MouseLeave, Riepad8.MouseLeave, Riepad9.MouseLeave, Riepad10.MouseLeave, Riepad11.MouseLeave, Riepad12.MouseLeave, Riepad13.MouseLeave, Riepad14.MouseLeave, Riepad15.MouseLeave, Riepad16.MouseLeave, Riepad17.MouseLeave, Riepad18.MouseLeave, Riepad19.MouseLeave, Riepad20.MouseLeave
        Me.Cursor = Cursors.Default
        SetToolTips(CType(sender, Control), "", "", ToolTipIcon.None)
    End Sub
End Class
