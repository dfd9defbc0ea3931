Imports System.Data.OleDb
Imports System.Drawing.Printing

Partial Public Class frmPanelBuilder

    Inherits System.Windows.Forms.Form

#Region " Public Function ColorTextLabel "

    ''' <summary>
    ''' Walks the fixed tile slots 0 to 20 and builds comma-separated label lists from placed tiles
    ''' only. Inside tiles add empty entries, and outside tiles add FindTileColorLabel text.
    ''' </summary>
    Private Function ColorTextLabel() As String
        Dim strTilesLabel() As String
        ' 21 entries, one per tile slot, so OutsideIndex cannot pass the upper bound.
        Dim strPanelLabel(20) As String
        Dim strTempLabel, strTempPanelLabel As String
        Dim InsideIndex, OutsideIndex As Integer
        Dim TileIndex As Integer

        strTempPanelLabel = ""
        ReDim strTilesLabel(20)
        strTempLabel = ""
        For TileIndex = 0 To 20
            If cTile(TileIndex).Placed Then
                If cTile(TileIndex).PanelLocation = RIEPAD.PanelLocations.PanelInside Then
                    ' Every inside entry is empty, so strTempLabel stays empty and its Else branch
                    ' is never reached.
                    strTilesLabel(InsideIndex) = ""
                    If strTempLabel = "" Then
                        strTempLabel = strTilesLabel(InsideIndex)
                    Else
                        strTempLabel = strTempLabel & "," & strTilesLabel(InsideIndex)
                    End If
                    InsideIndex = InsideIndex + 1
                End If
                If cTile(TileIndex).PanelLocation = RIEPAD.PanelLocations.PanelOutside Then
                    ' The first outside label starts the list and later ones are appended after a
                    ' comma. If the first label is empty, the next one replaces it: labels "", "X"
                    ' give "X".
                    strPanelLabel(OutsideIndex) = FindTileColorLabel(cTile(TileIndex).ButtonColor, TileIndex)
                    If strTempPanelLabel = "" Then
                        strTempPanelLabel = strPanelLabel(OutsideIndex)
                    Else
                        strTempPanelLabel = strTempPanelLabel & "," & strPanelLabel(OutsideIndex)
                    End If
                    OutsideIndex = OutsideIndex + 1
                End If
            End If
        Next TileIndex
        ColorTextLabel = strTempPanelLabel & "|" & strTempLabel
    End Function

#End Region

#Region " Public Procedure SetPrintVariables "

    ''' <summary>
    ''' Builds print-preview data for each non-empty name in pnlTypeName(0..pnlIndex). For each name
    ''' it loads the panel type file from the project folder, which rebuilds the design surface and
    ''' tile state. It then captures the name, description, colour labels, a bitmap of pnlDesign,
    ''' option structure, fabric legend and notes into the preview arrays. Finally it hides this
    ''' form and shows frmPreview modally.
    ''' </summary>
    Private Sub SetPrintVariables(ByVal pnlIndex As Integer, ByVal pnlTypeName() As String)
        Dim SetPrintIndex As Integer
        Dim i, j As Integer

        ' Zero-based arrays get SelectedListIndex entries (upper bound SelectedListIndex - 1). The
        ' label arrays are filled from index 1, so their upper bound is SelectedListIndex and slot
        ' 0 stays unused. With SelectedListIndex 3, PreviewPanelType covers 0..2 and
        ' TileColorTextLabel covers 0..3. The number of non-empty names must not exceed
        ' SelectedListIndex.
        ReDim PreviewPanelType(SelectedListIndex - 1)
        ReDim TileColorTextLabel(SelectedListIndex)
        ReDim TileColorTextLabelTop(SelectedListIndex)
        ReDim PanelTypeBitmap(SelectedListIndex - 1)
        ReDim strFabricLegend(SelectedListIndex - 1, 1)
        ReDim Text_Notes(SelectedListIndex - 1, 2)
        ReDim PanelOptionPreview(0)
        ReDim PreviewPanelTypeDescription(SelectedListIndex - 1)

        Preview = True
        ' Advances only for non-empty names, so blanks leave no gaps: names "A", "", "B" fill
        ' preview slots 0 and 1.
        SetPrintIndex = 1
        For i = 0 To pnlIndex

            If pnlTypeName(i) <> "" Then
                ' A failed load ends the whole routine at that point, and no preview dialog is
                ' shown.
                If (Load_PTY(strTheProjectPath & "\" & pnlTypeName(i))) = False Then
                    Preview = False
                    Exit Sub
                End If


                ' Processes pending window messages, such as repainting of the just-loaded design,
                ' before pnlDesign is captured as an image below.
                System.Windows.Forms.Application.DoEvents()

                PreviewPanelType(SetPrintIndex - 1) = strPanelTypeName
                PreviewPanelTypeDescription(SetPrintIndex - 1) = cPanel(0).TypeDescription
                ' Both label builders read the current cTile state, so they must run after
                ' Load_PTY for this name.
                TileColorTextLabel(SetPrintIndex) = ColorTextLabel()
                TileColorTextLabelTop(SetPrintIndex) = ColorTextLabelTop()
                PanelTypeBitmap(SetPrintIndex - 1) = cCopy.GetFormImage(pnlDesign)

                SetupPanelOptionStructure(SetPrintIndex - 1)

                ' Both legend columns receive the same FabricColorLegend result.
                For j = 0 To 1
                    strFabricLegend(SetPrintIndex - 1, j) = FabricColorLegend()
                Next j

                For j = 0 To 2
                    Text_Notes(SetPrintIndex - 1, j) = Text_Note(j)
                Next j

                SetPrintIndex = SetPrintIndex + 1
                PicturePanelType()

            End If
        Next i

        ' ShowDialog blocks until the preview closes, so the form stays hidden for exactly that
        ' time and is then shown again.
        Me.Visible = False
        ShowPrintPreview(SelectedListIndex)


        Dim PrintReview As New frmPreview()

        PrintReview.ShowDialog()
        PrintReview.Dispose()
        Me.Visible = True

        Preview = False
    End Sub

#End Region

#Region " Public Function FindTileColorLabel "

    ''' <summary>
    ''' Returns the legend text for one tile, and always "" for inside tiles. Fabric tiles are
    ''' identified by their Tag text, not by their Type. Their colour is matched against palette
    ''' slots 1 to 10 by comparing Color.ToString results, with a suffix added for whiteboard or
    ''' accessory configurations. Other types return a fixed type name. Whiteboard WF and accessory
    ''' AF tiles also append the colour of the tile found on the opposite side.
    ''' </summary>
    Private Function FindTileColorLabel(ByVal TilesColor As Color, ByVal Index As Integer) As String
        Dim ColorIdx As Int16
        Dim FindIndex As Integer
        Dim strManufacturer As String
        Dim FabricType As RIEPAD.Types

        If cTile(Index).PanelLocation = RIEPAD.PanelLocations.PanelInside Then
            Return ""
        End If

        FabricType = cTile(Index).Type

        ' Tag.ToString throws NullReferenceException for a tile whose Tag is Nothing.
        If cTile(Index).Tag.ToString = "Fabric" Then
            ' This stays the result when no palette slot matches, or when none of the three
            ' branches applies.
            FindTileColorLabel = ""
            ' This first branch is taken only when both configurations are None. For example,
            ' WConfiguration WF with AConfiguration None gives the colour text with the
            ' whiteboard suffix.
            If (cTile(Index).WConfiguration = RIEPAD.WhiteboardConfigurations.None) And (cTile(Index).AConfiguration = RIEPAD.AccessoryConfigurations.None) Then
                For ColorIdx = 1 To 10
                    If TilesColor.ToString = ColorColor(ColorIdx).ToString Then
                        FindTileColorLabel = ColorText(ColorIdx)
                        Exit For
                    End If
                Next ColorIdx
            ElseIf cTile(Index).WConfiguration = RIEPAD.WhiteboardConfigurations.WF Then
                For ColorIdx = 1 To 10
                    If TilesColor.ToString = ColorColor(ColorIdx).ToString Then
                        FindTileColorLabel = ColorText(ColorIdx) & "/Whiteboard"
                        Exit For
                    End If
                Next ColorIdx
            ElseIf cTile(Index).AConfiguration = RIEPAD.AccessoryConfigurations.AF Then
                For ColorIdx = 1 To 10
                    If TilesColor.ToString = ColorColor(ColorIdx).ToString Then
                        FindTileColorLabel = ColorText(ColorIdx) & "/Accessory"
                        Exit For
                    End If
                Next ColorIdx
            End If

            Exit Function
        End If


        ' The opposite-side index is only used by the WF and AF cases below, which read that
        ' tile's ButtonColor.
        FindIndex = FindPad_OppositeSide_Idx(Index)

        ' If a WF or AF colour has no palette match, or the configuration is neither value tested,
        ' the Select ends without a Return. The function then yields Nothing rather than "".
        Select Case FabricType
            Case RIEPAD.Types.Whiteboard
                If cTile(Index).WConfiguration = RIEPAD.WhiteboardConfigurations.WW Then
                    Return "Whiteboard"
                ElseIf cTile(Index).WConfiguration = RIEPAD.WhiteboardConfigurations.WF Then
                    For ColorIdx = 1 To 10
                        If cTile(FindIndex).ButtonColor.ToString = ColorColor(ColorIdx).ToString Then
                            Return "Whiteboard" & "/" & ColorText(ColorIdx)
                        End If
                    Next ColorIdx
                End If

            Case RIEPAD.Types.Accessory
                If cTile(Index).AConfiguration = RIEPAD.AccessoryConfigurations.AA Then
                    Return "Accessory"
                ElseIf cTile(Index).AConfiguration = RIEPAD.AccessoryConfigurations.AF Then
                    For ColorIdx = 1 To 10
                        If cTile(FindIndex).ButtonColor.ToString = ColorColor(ColorIdx).ToString Then
                            Return "Accessory" & "/" & ColorText(ColorIdx)
                        End If
                    Next ColorIdx
                End If

            Case RIEPAD.Types.Beam
                Return "Beam"
            Case RIEPAD.Types.Laminate
                Return "Laminate"
            Case RIEPAD.Types.Membrane
                Return "Membrane"
            Case RIEPAD.Types.Metal
                Return "Metal"
            Case RIEPAD.Types.Service_Beam
                Return "ServiceBeam"
            Case RIEPAD.Types.Translucent
                Return "Translucent"
            Case Else
                Return ""
        End Select

    End Function


#End Region


    ''' <summary>
    ''' Optionally reapplies TopMost from boolAlwaysOnTop. It then rebuilds the part-number list:
    ''' the list is cleared, and for each visible outside panel (indexes 0 and 1) the panel part
    ''' number is looked up from type and converted height with "xx". The result is stored on cPanel
    ''' and added to the list.
    ''' </summary>
    Private Sub ShowPanelOption(Optional ByVal ShowOption As Boolean = True)
        Dim index As Int16

        Dim TopTrimNumber As cOBRELIAPanel.TopTrims = cPanel(0).TopTrim

        If ShowOption Then

            Me.TopMost = False

            If boolAlwaysOnTop Then
                Me.TopMost = True
            Else
                Me.TopMost = False
            End If

        End If

        Call ClearPartnumberList()
        If Outsidepanel(0).Visible = True Then
            cPanel(0).PartNumber = FindPartNumber_Panel(cPanel(0).Type, ConvertPanelHeight_PH_STR(cPanel(0).pHeight), "xx")
            Call SetListPanelPartnumber(0, cPanel(0).PartNumber)
        End If
        If Outsidepanel(1).Visible = True Then
            cPanel(1).PartNumber = FindPartNumber_Panel(cPanel(1).Type, ConvertPanelHeight_PH_STR(cPanel(1).pHeight), "xx")
            Call SetListPanelPartnumber(1, cPanel(1).PartNumber)
        End If

    End Sub

#Region " Public Sub TileMove "

    ''' <summary>
    ''' Handles each mouse move of tile Index while Dragging is True. It first classifies the tile's
    ''' current rectangle against the outside, then the inside, panel 0 bounds and sets Placeable
    ''' through CheckIf_OK_ToPlaceTile or CanNotPlace. It then moves the tile toward the cursor,
    ''' clamped inside pnlGroup horizontally, at or below pnlGroup.Top, and above the status bar.
    ''' </summary>
    Private Sub TileMouseMove(ByVal Index As Integer)
        Dim X As Integer
        Dim Y As Integer
        Dim strTxt As String
        Dim MouseLoc As System.Drawing.Point
        Dim InsidePanelBottom, InsidePanelRight As Integer
        Dim OutsidePanelBottom, TileBoundsBottom, TileRight As Integer
        Dim OutsidePanelRight As Integer


        If Dragging Then
            ' 100 is the same "no tile" value used by OppositeSide and
            ' FindTile_OppositeSide_Index.
            If Index = 100 Then Exit Sub

            MouseLoc = New Point
            MouseLoc = Me.PointToClient(Control.MousePosition)

            MouseLoc.Offset(mouseX + 2, mouseY + 2)

            ' Despite their names, these hold the tile's right edge and bottom edge.
            TileRight = cTile(Index).Left + cTile(Index).Width
            TileBoundsBottom = cTile(Index).Top + cTile(Index).Height

            ' Outside panel right and bottom edges in form coordinates; OutsidePanelBottom actually
            ' holds the bottom edge.
            OutsidePanelRight = Outsidepanel(0).Left + Outsidepanel(0).Width + panelLeft
            OutsidePanelBottom = Outsidepanel(0).Top + Outsidepanel(0).Height + panelTop

            ' InsidePanelRight is the inside panel's right edge. InsidePanelBottom reuses the outside
            ' panel's bottom, so the inside test measures against the outside panel's bottom.
            InsidePanelRight = Insidepanel(0).Left + Insidepanel(0).Width + panelLeft
            InsidePanelBottom = OutsidePanelBottom

            'Outside Sizing

            If (((TileRight < OutsidePanelRight + 3 And TileBoundsBottom < OutsidePanelBottom + 3 And (cTile(Index).Left > (Outsidepanel(0).Left - 3) + panelLeft And cTile(Index).Top > Outsidepanel(0).Top + panelTop))) And Outsidepanel(0).Visible = True) Then
                ' Reached when the tile lies within outside panel 0, with 3 pixels of slack on
                ' left, right and bottom and none on top. For example, with Left 100, Width 200
                ' and panelLeft 10, the tile's left must exceed 107 and its right must stay below
                ' 313.
                If (CheckIf_OK_ToPlaceTile(Index, RIEPAD.PanelLocations.PanelOutside)) Then
                    cTile(Index).Placeable = RIEPAD.PlacementConstants.Place_OK
                Else

                    CanNotPlace(Index)
                End If
            ElseIf ((TileRight < InsidePanelRight + 3 And TileBoundsBottom < InsidePanelBottom + 3 And (cTile(Index).Left > (Insidepanel(0).Left - 3) + panelLeft And cTile(Index).Top > Insidepanel(0).Top + panelTop))) And Insidepanel(0).Visible = True Then

                ' Same test against inside panel 0. The outside test runs first, so a tile meeting
                ' both is treated as outside.
                If (CheckIf_OK_ToPlaceTile(Index, RIEPAD.PanelLocations.PanelInside)) Then
                    cTile(Index).Placeable = RIEPAD.PlacementConstants.Place_OK
                Else

                    CanNotPlace(Index)
                End If
            Else

                ' Anywhere off both panels is marked not placeable, though the tile still moves
                ' below.
                CanNotPlace(Index)
            End If
            ' Each branch tests both the cursor and the tile's current position against the
            ' limits: pnlGroup.Left, pnlGroup.Top, a right limit of pnlGroup.Left + Width − tile
            ' width, and a lowest top of StatusBar.Top − tile height. The tile is pinned to the
            ' edge that was crossed. With Left 0, Width 800 and tile width 120, the right limit is
            ' 680.
            If MouseLoc.X < pnlGroup.Left Or cTile(Index).Left < pnlGroup.Left Then
                If MouseLoc.Y < pnlGroup.Top Or cTile(Index).Top < pnlGroup.Top Then
                    cTile(Index).TileMove(pnlGroup.Left, pnlGroup.Top)
                ElseIf MouseLoc.Y > (StatusBar.Top - cTile(Index).Height) Or cTile(Index).Top > (StatusBar.Top - cTile(Index).Height) Then
                    cTile(Index).TileMove(pnlGroup.Left, StatusBar.Top - cTile(Index).Height)
                Else
                    cTile(Index).TileMove(pnlGroup.Left, MouseLoc.Y)
                End If
            ElseIf MouseLoc.Y < pnlGroup.Top Or cTile(Index).Top < pnlGroup.Top Then
                If MouseLoc.X < pnlGroup.Left Or cTile(Index).Left < pnlGroup.Left Then
                    cTile(Index).TileMove(pnlGroup.Left, pnlGroup.Top)
                ElseIf MouseLoc.X > ((pnlGroup.Width + pnlGroup.Left) - cTile(Index).Width) Or cTile(Index).Left > ((pnlGroup.Width + pnlGroup.Left) - cTile(Index).Width) Then
                    cTile(Index).TileMove((pnlGroup.Width + pnlGroup.Left) - cTile(Index).Width, pnlGroup.Top)
                Else
                    cTile(Index).TileMove(MouseLoc.X, pnlGroup.Top)
                End If
            ElseIf MouseLoc.Y > (StatusBar.Top - cTile(Index).Height) Or cTile(Index).Top > (StatusBar.Top - cTile(Index).Height) Then
                If MouseLoc.X > ((pnlGroup.Width + pnlGroup.Left) - cTile(Index).Width) Or cTile(Index).Left > ((pnlGroup.Width + pnlGroup.Left) - cTile(Index).Width) Then
                    cTile(Index).TileMove((pnlGroup.Width + pnlGroup.Left) - cTile(Index).Width, StatusBar.Top - cTile(Index).Height)
                Else
                    cTile(Index).TileMove(MouseLoc.X, StatusBar.Top - cTile(Index).Height)
                End If
            ElseIf MouseLoc.X > ((pnlGroup.Width + pnlGroup.Left) - cTile(Index).Width) Or cTile(Index).Left > ((pnlGroup.Width + pnlGroup.Left) - cTile(Index).Width) Then
                cTile(Index).TileMove((pnlGroup.Width + pnlGroup.Left) - cTile(Index).Width, MouseLoc.Y)
            Else
                ' Only when no limit is crossed is Location assigned directly, rather than going
                ' through TileMove.
                cTile(Index).Location = MouseLoc

                If OppositeSide <> 100 Then

                    ' PlacedColor is saved before ClearTile and restored after it, so the tile
                    ' keeps its colour whatever ClearTile resets.
                    Dim PlacedColor As Color

                    PlacedColor = cTile(OppositeSide).PlacedColor
                    Call ClearTile(OppositeSide)
                    cTile(OppositeSide).PlacedColor = PlacedColor

                End If

            End If
        End If

    End Sub

#End Region

#Region " Private Sub CanNotPlace "

    ''' <summary>
    ''' Marks the tile not placeable, with Panel2sides as its neutral location and level 0, and
    ''' clears the face and level text in the status bar. The red icon is drawn only when not
    ''' already showing.
    ''' </summary>
    Private Sub CanNotPlace(ByVal Index As Integer)
        cTile(Index).Placeable = RIEPAD.PlacementConstants.Place_NotOK
        cTile(Index).PanelLocation = RIEPAD.PanelLocations.Panel2sides

        cTile(Index).Level = 0
        StatusBar.Items.Item(2).Text = ""
        StatusBar.Items.Item(1).Text = ""

        If IconRed = False Then
            Status_Text_Icon("", My.Resources.Button_Red)
            IconRed = True
            IconGreen = False
        End If
    End Sub

#End Region

#Region " Checks "

#Region " Private Function CheckIfTileOverTile "
    ''' <summary>
    ''' Returns True as soon as tile Index overlaps any other placed tile. Vertical overlap has
    ''' three cases with 3 pixels of tolerance; horizontal overlap needs the moving tile's left or
    ''' right edge inside the other tile's span. Example: a placed tile spans 100..150 and the
    ''' moving tile is 50 high. Top 147 overlaps, since 147 &lt;= 147, but top 148 matches no case,
    ''' so a 2-pixel overlap is allowed.
    ''' </summary>
    Private Function CheckIfTileOverTile(ByVal Index As Integer) As Boolean
        Dim intIndex As Integer
        Dim TileOverTile As Boolean
        Dim iTileLeft, itileRight As Integer
        Dim itilePosOneTop As Integer
        Dim iTilePosonebottom As Integer
        Dim iTileTwoleft, iTileTworight As Integer
        Dim iTilePosTwoTop As Integer
        Dim iTilePosTwobottom As Integer

        Dim i As Integer
        For i = 0 To 20
            TileOverTile = False
            intIndex = i

            If intIndex <> Index Then
                If cTile(intIndex).Placed = True Then
                    'Tile just placed
                    'Tile Placed already
                    iTileLeft = cTile(intIndex).Left
                    itileRight = cTile(intIndex).Left + cTile(intIndex).Width
                    itilePosOneTop = cTile(intIndex).Top
                    iTilePosonebottom = cTile(intIndex).Top + cTile(intIndex).Height

                    iTileTwoleft = cTile(Index).Left
                    iTileTworight = cTile(Index).Left + cTile(Index).Width
                    iTilePosTwoTop = cTile(Index).Top
                    iTilePosTwobottom = cTile(Index).Top + cTile(Index).Height

                    If iTilePosTwoTop >= itilePosOneTop And iTilePosTwoTop <= (iTilePosonebottom - 3) Then 'tile 2 top is inside tile one
                        If iTileTwoleft >= iTileLeft And iTileTwoleft <= itileRight Then
                            Return True
                        ElseIf iTileTworight <= itileRight And iTileTworight >= iTileLeft Then
                            Return True
                        End If
                    ElseIf iTilePosTwobottom >= itilePosOneTop + 3 And iTilePosTwobottom <= iTilePosonebottom Then
                        If iTileTwoleft >= iTileLeft And iTileTwoleft <= itileRight Then
                            Return True
                        ElseIf iTileTworight <= itileRight And iTileTworight >= iTileLeft Then
                            Return True
                        End If
                    ElseIf iTilePosTwoTop <= itilePosOneTop And iTilePosTwobottom >= iTilePosonebottom Then ' One Inside Two
                        If iTileTwoleft >= iTileLeft And iTileTwoleft <= itileRight Then
                            Return True
                        ElseIf iTileTworight <= itileRight And iTileTworight >= iTileLeft Then
                            Return True
                        End If
                    End If
                End If
            End If
        Next i

        Return False

    End Function

#End Region

#Region " Private Function CheckIf_OK_ToPlaceTile "

    ''' <summary>
    ''' The level is derived from Top first so that CheckTilePlacement judges the current row. Level
    ''' rules are checked before overlap. On success the face is recorded, the status bar text is
    ''' rewritten only when it changes, the level is shown, and the icon turns green once.
    ''' </summary>
    Private Function CheckIf_OK_ToPlaceTile(ByVal Index As Integer, ByVal Location As RIEPAD.PanelLocations) As Boolean

        cTile(Index).Level = CheckTileLevel(cTile(Index).Top)
        ' If either face's panel 0 is hidden, no insert can be placed at all.
        If (Outsidepanel(0).Visible = False) Or (Insidepanel(0).Visible = False) Then

            PlaceResultFalse(Index)
            Return (False)
        End If
        If CheckTilePlacement(Index) = False Then
            'Can Either Not place
            PlaceResultFalse(Index)
            Return (False)
        ElseIf CheckIfTileOverTile(Index) = True Then
            'Can Either Not place
            PlaceResultFalse(Index)
            Return (False)
        Else
            ' PanelLocation is set only on success; each failure path resets it to Panel2sides
            ' through PlaceResultFalse.
            cTile(Index).PanelLocation = Location

            If cTile(Index).PanelLocation = RIEPAD.PanelLocations.PanelInside Then
                If StatusBar.Items.Item(1).Text <> "Inside" Then
                    StatusBar.Items.Item(1).Text = "Inside"
                End If
            ElseIf cTile(Index).PanelLocation = RIEPAD.PanelLocations.PanelOutside Then
                If StatusBar.Items.Item(1).Text <> "Outside" Then
                    StatusBar.Items.Item(1).Text = "Outside"
                End If
            End If
            With StatusBar
                .Items.Item(2).Text = "Level: " & cTile(Index).Level
                If IconGreen = False Then
                    Status_Text_Icon("", My.Resources.Button_Green)
                    IconGreen = True
                    IconRed = False
                End If
            End With


            Return (True)
        End If
    End Function
#End Region

    ''' <summary>
    ''' Returns the first other placed tile whose vertical span meets tile Index, or 100 when there
    ''' is none. Horizontal position is ignored, so a tile on the same face also counts. Example:
    ''' another tile spans 200..260 and this tile's bottom is 300. A top of 256 matches the first
    ''' case (256 &lt;= 257 and 300 &gt;= 260), while a top of 258 matches no case.
    ''' </summary>
    Private Function FindTile_OppositeSide_Index(ByVal Index As Integer) As Integer
        Dim intIndex As Integer
        Dim TileOverTile As Boolean
        Dim TileTopLeft, TileBottomRight As Integer
        Dim iTilePosOneTop As Integer
        Dim iTilePosonebottom As Integer
        Dim iTilePosTwoTop As Integer
        Dim iTilePosTwobottom As Integer
        Dim i As Integer

        For i = 0 To 20
            TileOverTile = False
            intIndex = i

            If intIndex <> Index Then
                If cTile(intIndex).Placed = True Then
                    'Tile just placed
                    'Tile Placed already
                    TileTopLeft = cTile(Index).Top
                    TileBottomRight = cTile(Index).Top + cTile(Index).Height
                    iTilePosOneTop = cTile(intIndex).Top
                    iTilePosonebottom = cTile(intIndex).Top + cTile(intIndex).Height

                    If TileTopLeft <= (iTilePosonebottom - 3) And TileBottomRight >= iTilePosonebottom Then
                        Return (intIndex)
                    ElseIf TileTopLeft >= iTilePosOneTop And TileBottomRight <= iTilePosonebottom Then
                        Return (intIndex)
                    ElseIf TileBottomRight >= (iTilePosOneTop + 3) And TileBottomRight <= iTilePosonebottom Then
                        Return (intIndex)
                    End If
                End If
            End If
        Next i
        Return (100)
    End Function

    Private Function CheckPlaceOpenGlazedTile(ByVal Index As Integer) As Boolean
        Dim i As Integer
        Dim y As Integer
        Dim FabricType As RIEPAD.Types

        i = FindTile_OppositeSide_Index(Index)
        FabricType = cTile(Index).Type

        Select Case FabricType
            Case RIEPAD.Types.Accessory, RIEPAD.Types.Whiteboard

        End Select

    End Function

    ''' <summary>
    ''' True when any placed service beam in slots 0 to 20 has power option P1 or P2; the tile being
    ''' checked is included in the scan.
    ''' </summary>
    Private Function CheckServiceBeamPlacement() As Boolean
        Dim iIndex As Integer

        For iIndex = 0 To 20
            With cTile(iIndex)
                If .Type = RIEPAD.Types.Service_Beam And .Placed = True Then
                    If .ServiceBeamPower = RIEPAD.ServiceBeamPowerOptions.P1 Or .ServiceBeamPower = RIEPAD.ServiceBeamPowerOptions.P2 Then
                        Return (True)
                    End If
                End If
            End With
        Next iIndex
        Return (False)
    End Function


#End Region

#Region " Check Tile Placement "

    ''' <summary>
    ''' Applies the level rules by type: beams go on levels 1, 4, 6, 8 or 10, and service beams only
    ''' on level 4. Any other type is judged by TileHeight. Most rejections post a red status
    ''' message. A height not listed below leaves the Select without a Return, so the result is
    ''' False.
    ''' </summary>
    Private Function CheckTilePlacement(ByVal I As Integer) As Boolean

        Select Case cTile(I).Type
            Case RIEPAD.Types.Beam
                If cTile(I).Level = 1 Or cTile(I).Level = 4 Or cTile(I).Level = 6 Or cTile(I).Level = 8 Or cTile(I).Level = 10 Then
                    Return True
                Else
                    Return False
                End If
            Case RIEPAD.Types.Service_Beam
                If cTile(I).Level = 4 Then
                    ' A level-4 service beam is refused when Check60HFabricScreenPlacement returns
                    ' True.
                    If Check60HFabricScreenPlacement() = True Then
                        Call Status_Text_Icon("Powered Service Beam has no matched width with 60"" H Fabric insert.", My.Resources.Button_Red)
                        Return (False)
                    End If

                    Return (True)
                Else
                    Call Status_Text_Icon("Cannot place on this position.", My.Resources.Button_Red)
                    Return False
                End If

            Case Else
                ' 28" and 48" inserts are allowed only on level 5 of a 51" panel.
                If cTile(I).TileHeight = RIEPAD.Heights.TH_28 Or cTile(I).TileHeight = RIEPAD.Heights.TH_48 Then
                    If cPanel(0).pHeight = cOBRELIAPanel.PanelHeights.PH_51 Then
                        If cTile(I).Level = 5 Then
                            Return True
                        Else
                            Call Status_Text_Icon("Cannot place on this position.", My.Resources.Button_Red)
                            Return False
                        End If
                    Else
                        Call Status_Text_Icon("A " & ConvertTileHeight_TH_STR(cTile(I).TileHeight) & """ high screen can only be specified on a 51"" Screen Assembly.", My.Resources.Button_Red)
                        Return False
                    End If
                ElseIf cTile(I).TileHeight = RIEPAD.Heights.TH_14 Then
                    If cTile(I).Level = 2 Then
                        Return True
                    Else
                        Call Status_Text_Icon("Can only be used on the level beneath the Service Beam.", My.Resources.Button_Red)
                        Return False
                    End If
                ElseIf cTile(I).TileHeight = RIEPAD.Heights.TH_20 Then
                    If cTile(I).Level = 3 Or cTile(I).Level = 5 Or cTile(I).Level = 7 Or cTile(I).Level = 9 Then
                        Return True
                    Else
                        Call Status_Text_Icon("Cannot place on this position.", My.Resources.Button_Red)
                        Return False
                    End If

                ElseIf cTile(I).TileHeight = RIEPAD.Heights.TH_40 Then
                    ' 40" inserts are refused on 51" and 28" panels without a status message;
                    ' otherwise they may go on levels 5, 7 or 9.
                    If cPanel(0).pHeight = cOBRELIAPanel.PanelHeights.PH_51 Or cPanel(0).pHeight = cOBRELIAPanel.PanelHeights.PH_28 Then
                        Return False
                    ElseIf cTile(I).Level = 5 Or cTile(I).Level = 7 Or cTile(I).Level = 9 Then
                        Return True
                    Else
                        Call Status_Text_Icon("Cannot place on this position.", My.Resources.Button_Red)
                        Return False
                    End If
                ElseIf cTile(I).TileHeight = RIEPAD.Heights.TH_60 Then
                    ' 60" inserts need level 7 or 9 and are refused while a powered service beam
                    ' is placed.
                    If cTile(I).Level = 7 Or cTile(I).Level = 9 Then

                        If CheckServiceBeamPlacement() = True Then
                            Call Status_Text_Icon("Powered Service Beam has no matched width with 60"" H Fabric insert.", My.Resources.Button_Red)
                            Return (False)
                        End If

                        Return True
                    Else
                        Call Status_Text_Icon("Cannot place on this position.", My.Resources.Button_Red)
                        Return False
                    End If
                ElseIf cTile(I).TileHeight = RIEPAD.Heights.TH_80 Then
                    ' 80" inserts are allowed only on level 9.
                    If cTile(I).Level = 9 Then
                        Return True
                    Else
                        Call Status_Text_Icon("Cannot place on this position.", My.Resources.Button_Red)
                        Return False
                    End If
                End If
        End Select

    End Function
#End Region

#Region " Private Sub PlaceResultFalse "
    ''' <summary>
    ''' Resets location, level and status text like CanNotPlace, but leaves Placeable and the icon
    ''' unchanged. TileMouseMove follows a False result from CheckIf_OK_ToPlaceTile with
    ''' CanNotPlace, which sets those.
    ''' </summary>
    Private Sub PlaceResultFalse(ByVal Index As Integer)
        cTile(Index).PanelLocation = RIEPAD.PanelLocations.Panel2sides
        cTile(Index).Level = 0
        StatusBar.Items.Item(1).Text = ""
        StatusBar.Items.Item(2).Text = ""
    End Sub
#End Region

#Region " Private Sub SetPanelPartLabels "

    ''' <summary>
    ''' Only placed tiles are changed. A powered service beam, meaning any power option other than
    ''' NP, gets a separate image from an unpowered one.
    ''' </summary>
    Private Sub AssignTileImage(ByVal Index As Integer)
        If cTile(Index).Placed = True Then
            If boolViewImgOnTile Then
                Select Case cTile(Index).Type
                    Case RIEPAD.Types.Fabric
                        cTile(Index).Picture = My.Resources.Fabric
                    Case RIEPAD.Types.Accessory
                        cTile(Index).Picture = My.Resources.Accessory
                    Case RIEPAD.Types.Beam
                        cTile(Index).Picture = My.Resources.Beam
                    Case RIEPAD.Types.Laminate
                        cTile(Index).Picture = My.Resources.Laminate
                    Case RIEPAD.Types.Membrane
                        cTile(Index).Picture = My.Resources.Membrane
                    Case RIEPAD.Types.Metal
                        cTile(Index).Picture = My.Resources.Metal
                    Case RIEPAD.Types.Service_Beam
                        If cTile(Index).ServiceBeamPower = RIEPAD.ServiceBeamPowerOptions.NP Then
                            cTile(Index).Picture = My.Resources.SeviceBeam
                        Else
                            cTile(Index).Picture = My.Resources.SeviceBeamP
                        End If
                    Case RIEPAD.Types.Translucent
                        cTile(Index).Picture = My.Resources.Translucent
                    Case RIEPAD.Types.Whiteboard
                        cTile(Index).Picture = My.Resources.Whiteboard
                End Select
            Else
                cTile(Index).Picture = Nothing
            End If
        End If
    End Sub

    Private Sub AssignAllTileImage()
        Dim intCtrlIndex As Integer

        For intCtrlIndex = 0 To 20
            AssignTileImage(intCtrlIndex)
        Next intCtrlIndex

    End Sub

    ''' <summary>
    ''' Shows either the stored panel part number or the base type caption, depending on
    ''' boolViewPartNumber.
    ''' </summary>
    Private Sub AssignPanelPartnumber(ByVal I As Integer)

        If boolViewPartNumber Then
            lblpanelout(I).Text = cPanel(I).PartNumber
        Else
            lblpanelout(I).Text = setBasePanelTypeCaption(cPanel(I).Type)
        End If
    End Sub

    ''' <summary>
    ''' Refresh repaints the tile so the new caption shows immediately; unplaced tiles keep their
    ''' caption.
    ''' </summary>
    Private Sub AssignTilePartnumber(ByVal I As Integer)
        If cTile(I).Placed = True Then
            If boolViewPartNumber Then
                cTile(I).Caption = cTile(I).PartNumber
            Else
                cTile(I).Caption = cTile(I).TypeSTR
            End If
            cTile(I).Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Covers all 21 tile slots and both panel labels.
    ''' </summary>
    Private Sub AssignAllPartNumber()
        Dim I As Integer
        For I = 0 To 20
            AssignTilePartnumber(I)
        Next I

        For I = 0 To 1
            AssignPanelPartnumber(I)
        Next
    End Sub

#End Region

#Region " Private Sub SnapTileIntoPlace "

    ''' <summary>
    ''' Moves tile Index to the left edge of the given face and to the top of its level row. Level 0
    ''' exits at once, leaving the tile unplaced and unmoved. The method then records the placement
    ''' snapshot, looks up the part number, stores VeritcalPosition as level − 1 (level 1 gives 0)
    ''' and brings the tile to the front. Unless e is True or catalog view is on, it calls
    ''' IncompleteOptions, then refreshes the caption and image.
    ''' </summary>
    Public Sub SnapTileIntoPlace(ByVal Index As Integer, ByVal TileLocation As RIEPAD.PanelLocations, Optional ByVal e As Boolean = False)
        With cTile(Index)
            If TileLocation = RIEPAD.PanelLocations.PanelInside Then
                Select Case .Level
                    Case 0 : Exit Sub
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
                        .Top = Tile_Level10
                End Select


            ElseIf TileLocation = RIEPAD.PanelLocations.PanelOutside Then
                Select Case .Level
                    Case 0 : Exit Sub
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


            ' A location other than inside or outside still reaches this point and marks the tile
            ' placed without moving it. PlacedLocation copies the tile's PanelLocation, not
            ' TileLocation.
            .Placeable = RIEPAD.PlacementConstants.Place_Default
            .Placed = True
            .Place_Type = .Type
            .PlacedLeft = .Left
            .PlacedTop = .Top
            .PlacedLevel = .Level
            .PlacedLocation = .PanelLocation
            ' The part number must be computed after Placed is set and before AssignTilePartnumber
            ' runs below, which shows it.
            .PartNumber = FindPartNumber_Tile(Index, ConvertTileHeight_TH_STR(.TileHeight), "xx")
            .VeritcalPosition = .Level - 1
            .Visible = True
            .BringToFront()
            ' Passing e as True skips IncompleteOptions for this snap.
            If e = False Then
                If boolCatalogView = False Then
                    Call IncompleteOptions(Index)
                End If
            End If
        End With

        AssignTilePartnumber(Index)
        AssignTileImage(Index)
        StatusBar.Items.Item(1).Text = ""
        StatusBar.Items.Item(2).Text = ""

    End Sub
#End Region


End Class
