Option Explicit On

Imports System.Windows.Forms
Imports System.IO
Imports System.Data.OleDb
Imports QUALALIN.TDIPAD


Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Private Function FileAlreadOpen(fileName As String) As Boolean
        If FileOpened = True Then
            ' A match needs the list text to equal the loaded type name with ".pty" appended.
            ' Example: strPanelTypeName "Desk48" matches only the entry "Desk48.pty". In every
            ' other case the function reaches its end and returns the default False.
            If fileName = strPanelTypeName & ".pty" Then
                MsgBox("File already opened", MsgBoxStyle.Information, "Open File")
                Return True
            End If
        End If
    End Function

    ''' <summary>
    ''' Opens the panel type highlighted in the types list. In a multi-select list, SelectedIndex
    ''' gives the lowest selected index, so the first selected entry is the one opened. If that
    ''' entry is the type already loaded, FileAlreadOpen shows its message and the sub exits before
    ''' Load_PTY runs, so the tiles on screen are not reloaded.
    ''' </summary>
    Private Sub OpenPanelTypeSelected()

        Dim intSelectedFile As Integer = lstTypesList.SelectedIndex
        Dim strPanelFileName As String, strPathFileName As String

        If intSelectedFile >= 0 Then

            strPanelFileName = CStr(lstTypesList.Items(intSelectedFile))
            ' The list text is used as the file name, extension included, and is joined to the
            ' project folder with a backslash.
            strPathFileName = strTheProjectPath & "\" & strPanelFileName

            If FileAlreadOpen(strPanelFileName) Then
                Exit Sub
            End If

            If Load_PTY(strPathFileName) Then

                ' Switching to single selection and reselecting the opened index leaves only that
                ' entry highlighted. Multi-selection is then restored for batch actions such as
                ' MultiselectedIndex.
                lstTypesList.SelectionMode = SelectionMode.One
                lstTypesList.SelectedIndex = intSelectedFile
                lstTypesList.SelectionMode = SelectionMode.MultiExtended
                ' DoEvents lets the list repaint before PicturePanelType starts drawing the loaded
                ' type.
                System.Windows.Forms.Application.DoEvents()

                PicturePanelType()

            Else
                ' If the load fails, the type combo text is blanked so it does not show a type
                ' that was not loaded.
                cboTypes.Text = ""
            End If
        Else
            MsgBox("Please select a panel type to open.", MsgBoxStyle.Information, "Open File")
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds SelectedTypes with one slot for each list position and returns how many entries are
    ''' selected. Example: with 5 items and items 1 and 3 selected, the array has 5 slots, only
    ''' slots 1 and 3 hold names, and the function returns 2. Unselected slots stay Nothing, so
    ''' callers must skip empty slots rather than read the first N.
    ''' </summary>
    Private Function MultiselectedIndex() As Integer

        Dim ListCount As Integer, totalSelected As Integer
        Dim IndexCount As Integer

        ' With an empty list ListCount is -1, so ReDim makes a zero-length array, the loop does
        ' not run and the result is 0.
        ListCount = CInt(lstTypesList.Items.Count - 1)
        ReDim SelectedTypes(ListCount)

        For IndexCount = 0 To ListCount
            If lstTypesList.GetSelected(IndexCount) Then
                totalSelected = totalSelected + 1
                SelectedTypes(IndexCount) = CStr(lstTypesList.Items(IndexCount))
            End If
        Next IndexCount

        Return totalSelected

    End Function

    ''' <summary>
    ''' Fills the property labels from cTile(Index), or clears and hides them. Index defaults to 0
    ''' and must be a valid cTile index when ProVisible is True. The width label is only shown or
    ''' hidden here; its text is never set by this method.
    ''' </summary>
    Public Sub ShowTileProperties(ProVisible As Boolean, Optional ByVal Index As Integer = 0)
        Dim ColorNull As Color

        If ProVisible = True Then

            lblPropPanelType.Text = cTile(Index).TypeSTR
            lblPropPanelSide.Text = cTile(Index).PanelLocation.ToString
            lblPropPanelLevel.Text = CStr(cTile(Index).Level)
            ' The tile's height enum is turned into display text by ConvertTileHeight_TH_STR, and
            ' an inch suffix is added.
            lblPropPanelHeight.Text = ConvertTileHeight_TH_STR(cTile(Index).TileHeight) & " in."

            lblPropPanelColor.BackColor = cTile(Index).ButtonColor
            ' Location shows the tile's stack-on level as text, which is separate from the numeric
            ' Level shown above.
            lblPropPanelLocation.Text = cTile(Index).tStackOnLevelSTR
            lblPropPanelPartnum.Text = cTile(Index).PartNumber

            lblPropPanelType.Visible = ProVisible
            lblPropPanelSide.Visible = ProVisible
            lblPropPanelLevel.Visible = ProVisible
            lblPropPanelHeight.Visible = ProVisible
            lblPropPanelColor.Visible = ProVisible
            lblPropPanelLocation.Visible = ProVisible
            lblPropPanelWidth.Visible = ProVisible
            lblPropPanelPartnum.Visible = ProVisible

        Else
            lblPropPanelType.Text = ""
            lblPropPanelSide.Text = ""
            lblPropPanelLevel.Text = ""
            lblPropPanelHeight.Text = ""
            ' ColorNull is never assigned, so it holds the default Color structure and the swatch
            ' loses its tile colour.
            lblPropPanelColor.BackColor = ColorNull
            lblPropPanelLocation.Text = ""
            lblPropPanelPartnum.Text = ""

            lblPropPanelType.Visible = ProVisible
            lblPropPanelSide.Visible = ProVisible
            lblPropPanelLevel.Visible = ProVisible
            lblPropPanelHeight.Visible = ProVisible
            lblPropPanelColor.Visible = ProVisible
            lblPropPanelPartnum.Visible = ProVisible
            lblPropPanelLocation.Visible = ProVisible
            lblPropPanelWidth.Visible = ProVisible
        End If


    End Sub
    ''' <summary>
    ''' Switches between two fixed layouts. With properties on, the info frame spans from 203 to 433
    ''' and the save frame is 200 tall. With them off, the info frame shrinks to a 50-pixel strip
    ''' from 388 to 438 and the save frame grows to 382, taking the freed space.
    ''' </summary>
    Private Sub ShowPropertyWindow(ByVal propertyON As Boolean)
        If propertyON = True Then
            Me.fraPanelInfo.Top = 203
            Me.fraPanelInfo.Height = 230
            Me.fraSave.Height = 200
        Else
            Me.fraPanelInfo.Top = 388
            Me.fraPanelInfo.Height = 50
            Me.fraSave.Height = 382
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the inside face of the panel from the outside face in two passes. The first pass
    ''' removes placed inside tiles, except the two glazed BK types. The second copies every placed
    ''' outside tile, except window tiles, into a free tile slot as an inside tile at the same Top
    ''' and Level. Clearing first frees slots that FindAvailableTileIndex can then hand out.
    ''' </summary>
    Private Sub MatchInside2Outside()
        Dim I As Integer
        Dim J As Short
        Dim ret As MsgBoxResult

        If ret = MsgBoxResult.No Then
            Exit Sub

        Else
            ' Pass one runs over all 12 tile slots. The property panel is cleared after each
            ' removal so it never shows a tile that no longer exists.
            For I = 0 To 11
                If cTile(I).PanelLocation = PanelLocations.PanelInside Then
                    If cTile(I).Placed = True _
                       And cTile(I).Type <> TileTypes.SingleGlazed_BK _
                       And cTile(I).Type <> TileTypes.DoubleGlazed_BK Then
                        Call ClearTile(I)
                        Call ShowTileProperties(False)
                    End If
                End If
            Next I

            ' Copies are marked PanelInside, so when this loop later reaches a copy's slot it
            ' skips it. Tiles are therefore never copied twice, even when J is higher than I.
            For I = 0 To 11
                If cTile(I).Placed = True Then
                    If cTile(I).PanelLocation = PanelLocations.PanelOutside Then
                        'Do not move window tiles. Within the software
                        'window tiles are considered to exist inside the panel,
                        'even though they have to physically be on the outside
                        'of true three door bookcases.
                        If cTile(I).Type <> TileTypes.WindowDoubleD And _
                           cTile(I).Type <> TileTypes.WindowDoubleL And _
                           cTile(I).Type <> TileTypes.WindowSingleD And _
                           cTile(I).Type <> TileTypes.WindowSingleL Then
                            ' A result of 100 is treated as "no free slot". Copies made before the
                            ' shortage stay in place, and the sub exits without rolling them back.
                            J = FindAvailableTileIndex()
                            If J <> 100 Then
                                With cTile(J)
                                    .Index = J
                                    .Enabled = True
                                    .Placed = True
                                    ' The Placed* fields are set from the new position, so the
                                    ' copy's recorded placement is the inside panel rather than
                                    ' the source tile's outside spot.
                                    .Placeable = DragButton.PlacementConstants.Place_Default
                                    .Type = cTile(I).Type
                                    .Height = cTile(I).Height
                                    .TileHeight = cTile(I).TileHeight
                                    .Caption = cTile(I).Caption
                                    .ButtonColor = cTile(I).ButtonColor
                                    .ACADColor = cTile(I).ACADColor
                                    .StackOnLevel = cTile(I).StackOnLevel
                                    .Level = cTile(I).Level
                                    .PanelLocation = PanelLocations.PanelInside
                                    .Top = cTile(I).Top
                                    ' Only the horizontal position changes: the copy keeps the
                                    ' source tile's Top, so it lines up vertically with its
                                    ' outside original.
                                    .Left = insidePanelLeft
                                    .PlacedLeft = .Left
                                    .PlacedLevel = cTile(I).Level
                                    .PlacedLocation = .PanelLocation
                                    .PlacedTop = cTile(I).Top
                                    .Place_Type = cTile(I).Type
                                    .ForeColor = cTile(I).ForeColor
                                    .Picture = cTile(I).Picture
                                    .TileON_Counter = cTile(I).TileON_Counter
                                    .GTable_Counter = cTile(I).GTable_Counter
                                    .TileON_Level = cTile(I).TileON_Level
                                    .sifData = cTile(I).sifData
                                    .InternationalPowerCutOut = cTile(I).InternationalPowerCutOut
                                    .PowerOutletConfiguration = cTile(I).PowerOutletConfiguration
                                    .PowerCommOrientation = cTile(I).PowerCommOrientation
                                    .VertPowerCommOrientation = cTile(I).VertPowerCommOrientation
                                    .WhiteboardTrayOption = cTile(I).WhiteboardTrayOption
                                    .Imported = cTile(I).Imported
                                    .Specials = cTile(I).Specials
                                    .TileOptions = cTile(I).TileOptions
                                    .TileOptionDescriptions = cTile(I).TileOptionDescriptions
                                    .Complete = cTile(I).Complete
                                    .VeritcalPosition = cTile(I).VeritcalPosition
                                    .PartNumber = cTile(I).PartNumber
                                    ' BringToFront keeps the new tile drawn above the panel
                                    ' picture and the other controls.
                                    .BringToFront()
                                    .Visible = True
                                End With

                            Else
                                MsgBox("Ran out of tiles to place", MsgBoxStyle.Critical, "  No More Tiles Available")
                                Exit Sub
                            End If
                        End If
                    End If
                End If
            Next I
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the per-level occupancy tables for both faces of the panel. The flags for levels 0
    ''' to 6 are reset. Then, for each placed tile, its index is recorded against its level, the
    ''' level is marked as found, and that level plus every lower level a tall tile spans is marked
    ''' as occupied. intTileInside and intTileOutside are not reset, so an entry is meaningful only
    ''' where the matching boolFound flag is True. When two tiles share a level, the one with the
    ''' higher index is recorded.
    ''' </summary>
    Private Sub FindInsideOutsideTiles()
        Dim I As Short
        For I = 0 To 6
            boolFoundInside(I) = False
            boolFoundOutside(I) = False
            TileOn_OutsideLevel(I) = False
            TileOn_InsideLevel(I) = False

        Next I

        For I = 0 To 11
            If cTile(I).Placed = True Then
                If cTile(I).PanelLocation = PanelLocations.PanelInside Then
                    ' The Level test checks levels 1 to 6 in turn; a level outside that range
                    ' falls through to slot 0 at the end.
                    If cTile(I).Level = 1 Then
                        intTileInside(1) = I
                        boolFoundInside(1) = True
                        TileOn_InsideLevel(1) = True

                    ElseIf cTile(I).Level = 2 Then
                        intTileInside(2) = I
                        boolFoundInside(2) = True
                        TileOn_InsideLevel(2) = True

                        ' A TH_28 tile at level 2 also covers level 1, but level 1 is only marked
                        ' occupied: boolFoundInside(1) stays False unless a tile actually sits
                        ' there.
                        If cTile(I).TileHeight = TileHeights.TH_28 Then
                            TileOn_InsideLevel(1) = True
                        End If

                    ElseIf cTile(I).Level = 3 Then
                        intTileInside(3) = I
                        boolFoundInside(3) = True
                        TileOn_InsideLevel(3) = True

                    ElseIf cTile(I).Level = 4 Then
                        intTileInside(4) = I
                        boolFoundInside(4) = True
                        TileOn_InsideLevel(4) = True

                        ' Level 4 heights reach downward: TH_13 covers level 3, TH_35 covers 3 and
                        ' 2, and TH_41 covers 3, 2 and 1. Example: a TH_41 tile at level 4 marks
                        ' occupancy for levels 4, 3, 2 and 1.
                        If cTile(I).TileHeight = TileHeights.TH_13 Then
                            TileOn_InsideLevel(3) = True
                        End If
                        If cTile(I).TileHeight = TileHeights.TH_41 Then
                            TileOn_InsideLevel(3) = True
                            TileOn_InsideLevel(2) = True
                            TileOn_InsideLevel(1) = True
                        End If
                        If cTile(I).TileHeight = TileHeights.TH_35 Then
                            TileOn_InsideLevel(3) = True
                            TileOn_InsideLevel(2) = True
                        End If
                    ElseIf cTile(I).Level = 5 Then
                        intTileInside(5) = I
                        boolFoundInside(5) = True
                        TileOn_InsideLevel(5) = True

                        ' At level 5, TH_15 also covers level 4, and TH_22 covers levels 4 and 3.
                        If cTile(I).TileHeight = TileHeights.TH_15 Then
                            TileOn_InsideLevel(4) = True
                        End If
                        If cTile(I).TileHeight = TileHeights.TH_22 Then
                            TileOn_InsideLevel(3) = True
                            TileOn_InsideLevel(4) = True
                        End If
                    ElseIf cTile(I).Level = 6 Then
                        intTileInside(6) = I
                        boolFoundInside(6) = True
                        TileOn_InsideLevel(6) = True

                        ' At level 6, TH_24 covers level 5, TH_30 covers 5 and 4, and TH_37 covers
                        ' 5, 4 and 3. Other heights occupy only level 6.
                        If cTile(I).TileHeight = TileHeights.TH_24 Then
                            TileOn_InsideLevel(5) = True
                        End If
                        If cTile(I).TileHeight = TileHeights.TH_30 Then
                            TileOn_InsideLevel(5) = True
                            TileOn_InsideLevel(4) = True
                        End If
                        If cTile(I).TileHeight = TileHeights.TH_37 Then
                            TileOn_InsideLevel(5) = True
                            TileOn_InsideLevel(4) = True
                            TileOn_InsideLevel(3) = True
                        End If
                    Else
                        ' Any other Level value, such as 0, is collected in slot 0.
                        intTileInside(0) = I
                        boolFoundInside(0) = True
                        TileOn_InsideLevel(0) = True
                    End If

                ElseIf cTile(I).PanelLocation = PanelLocations.PanelOutside Then
                    If cTile(I).Level = 1 Then
                        intTileOutside(1) = I
                        boolFoundOutside(1) = True
                        TileOn_OutsideLevel(1) = True

                    ElseIf cTile(I).Level = 2 Then
                        intTileOutside(2) = I
                        boolFoundOutside(2) = True
                        TileOn_OutsideLevel(2) = True

                        If cTile(I).TileHeight = TileHeights.TH_28 Then
                            TileOn_OutsideLevel(1) = True
                        End If

                    ElseIf cTile(I).Level = 3 Then
                        intTileOutside(3) = I
                        boolFoundOutside(3) = True
                        TileOn_OutsideLevel(3) = True

                    ElseIf cTile(I).Level = 4 Then
                        intTileOutside(4) = I
                        boolFoundOutside(4) = True
                        TileOn_OutsideLevel(4) = True

                        If cTile(I).TileHeight = TileHeights.TH_13 Then
                            TileOn_OutsideLevel(3) = True
                        End If
                        If cTile(I).TileHeight = TileHeights.TH_41 Then
                            TileOn_OutsideLevel(3) = True
                            TileOn_OutsideLevel(2) = True
                            TileOn_OutsideLevel(1) = True
                        End If
                        If cTile(I).TileHeight = TileHeights.TH_35 Then
                            TileOn_OutsideLevel(3) = True
                            TileOn_OutsideLevel(2) = True
                        End If
                    ElseIf cTile(I).Level = 5 Then
                        intTileOutside(5) = I
                        boolFoundOutside(5) = True
                        TileOn_OutsideLevel(5) = True

                        If cTile(I).TileHeight = TileHeights.TH_15 Then
                            TileOn_OutsideLevel(4) = True
                        End If
                        If cTile(I).TileHeight = TileHeights.TH_22 Then
                            TileOn_OutsideLevel(3) = True
                            TileOn_OutsideLevel(4) = True
                        End If
                    ElseIf cTile(I).Level = 6 Then
                        intTileOutside(6) = I
                        boolFoundOutside(6) = True
                        TileOn_OutsideLevel(6) = True

                        If cTile(I).TileHeight = TileHeights.TH_24 Then
                            TileOn_OutsideLevel(5) = True
                        End If
                        If cTile(I).TileHeight = TileHeights.TH_30 Then
                            TileOn_OutsideLevel(5) = True
                            TileOn_OutsideLevel(4) = True
                        End If
                        If cTile(I).TileHeight = TileHeights.TH_37 Then
                            TileOn_OutsideLevel(5) = True
                            TileOn_OutsideLevel(4) = True
                            TileOn_OutsideLevel(3) = True
                        End If
                    Else
                        intTileOutside(0) = I
                        boolFoundOutside(0) = True
                        TileOn_OutsideLevel(0) = True
                    End If
                End If
            End If

        Next I

    End Sub

    ''' <summary>
    ''' Counts 2D components for the export: one for each of the two outside panel pictures that is
    ''' visible, plus one when the panel has a top trim. Example: both visible with trim gives 3;
    ''' neither visible and no trim gives 0.
    ''' </summary>
    Private Function Component2D() As Short
        Dim I As Integer
        Dim iComps As Short

        For I = 0 To 1
            If Outsidepanel(I).Visible = True Then
                iComps = CShort(iComps + 1)
            End If
        Next I

        With cPanel(0)
            If .TopTrim <> cBELROLIOPanel.TopTrims.N Then
                Component2D = CShort(iComps + 1)
            Else
                Component2D = iComps
            End If

        End With

    End Function

    ''' <summary>
    ''' Counts 3D components: one for the panel itself, one for each stack-on, one for a top trim,
    ''' and one for each placed tile that is not None_PT or a glazed BK type. Example: 2 stack-ons,
    ''' a trim and 3 qualifying tiles give 1 + 2 + 1 + 3 = 7.
    ''' </summary>
    Private Function Component3D() As Short
        Dim I As Short
        Dim iComps As Short

        iComps = 1

        With cPanel(0)
            ' Only a positive StackOnCount is added; zero or a negative count adds nothing.
            If .StackOnCount > 0 Then
                iComps = CShort(iComps + .StackOnCount)
            End If
            If .TopTrim <> cBELROLIOPanel.TopTrims.N Then
                iComps = CShort(iComps + 1)
            End If
        End With

        For I = 0 To 11
            With cTile(I)
                If .Placed = True And .Type <> TileTypes.None_PT _
                    And .Type <> TileTypes.SingleGlazed_BK And .Type <> TileTypes.DoubleGlazed_BK Then
                    iComps = CShort(iComps + 1)
                End If
            End With
        Next I

        Component3D = iComps

    End Function

    ''' <summary>
    ''' Writes one 3D component section to file number 1, which the caller must already have open.
    ''' The header joins iSym and MyComp, so iSym 2 with MyComp 5 gives "[Comp_2_5]". The layer
    ''' colour is written with a fixed "BELROLIO3" prefix, the insertion point and rotation come from
    ''' the caller, and EX is always 0.
    ''' </summary>
    Private Sub WriteSymbol_3D(ByVal MyComp As Integer, ByVal iSym As Integer, ByVal iWidth As Integer, ByVal SymType As String, ByVal RT As Short, _
                               ByVal iP As String, ByVal SymName As String, ByVal LayerColor As String)

        PrintLine(1, "")
        PrintLine(1, "[Comp_" & iSym & "_" & MyComp & "]")
        PrintLine(1, "CT=3D" & SymType)
        PrintLine(1, "LC=BELROLIO3" & LayerColor)
        PrintLine(1, "SN=" & SymName)
        PrintLine(1, "IP=" & iP)
        PrintLine(1, "RT=" & RT)
        PrintLine(1, "EX=0")

    End Sub
    ''' <summary>
    ''' Writes a 2D component section to file number 1 in the same header format. The layer colour
    ''' is written exactly as passed, the insertion point is always the origin, rotation is always
    ''' 0, and EX is always 1.
    ''' </summary>
    Private Sub WriteSymbol_2D(ByVal MyComp As Integer, ByVal iSym As Integer, ByVal iWidth As Integer, ByVal SymType As String _
                               , ByVal SymName As String, ByVal LColor As String)

        PrintLine(1, "")
        PrintLine(1, "[Comp_" & iSym & "_" & MyComp & "]")
        PrintLine(1, "CT=2D" & SymType)
        PrintLine(1, "LC=" & LColor)
        PrintLine(1, "SN=" & SymName)
        PrintLine(1, "IP=0,0,0")
        PrintLine(1, "RT=0")
        PrintLine(1, "EX=1")

    End Sub

    ''' <summary>
    ''' Builds the 2D top symbol name for the three panel-wall types as "-TT", the width, then "F_".
    ''' Example: width 48 gives "-TT48F_". Every other type, including the window types named in the
    ''' second case, returns the empty initial value.
    ''' </summary>
    Private Function Symbol2DName(ByVal PWidth As Integer, ByVal PT As cBELROLIOPanel.PanelTypes) As String

        Dim Type As String = ""
        With cPanel(0)
            Select Case PT
                Case cBELROLIOPanel.PanelTypes.Flush_Panel_Wall, cBELROLIOPanel.PanelTypes.Elevated_Panel_Wall, cBELROLIOPanel.PanelTypes.Convertible_Panel_Wall
                    Type = "-TT" & PWidth & "F_"

                Case cBELROLIOPanel.PanelTypes.Flush_FH_Window_DG, cBELROLIOPanel.PanelTypes.Elevated_FH_Window_DG, cBELROLIOPanel.PanelTypes.Elevated_FH_Window_SG _
                   , cBELROLIOPanel.PanelTypes.AddOn_Window_SG, cBELROLIOPanel.PanelTypes.AddOn_Window_DG


            End Select

            Return Type
        End With

    End Function

    ''' <summary>
    ''' Builds a ported-tile 2D name from the width and the face. Example: width 30 on the inside
    ''' gives "-TD30PI"; on the outside it gives "-TD30PO".
    ''' </summary>
    Private Function Symbol2DName(ByVal PWidth As Integer, ByVal PortedTile_Inside As Boolean) As String

        Dim Type As String, side As String


        If PortedTile_Inside = True Then
            side = "I"
        Else
            side = "O"
        End If
        Type = "-TD" & PWidth & "P" & side

        Return Type

    End Function

    ''' <summary>
    ''' The height comes from cPanel(PIndex), while the type comes from the PT argument. A
    ''' one-character height is left-padded with a zero, so the name always starts with a two-digit
    ''' height. Example: height "8", width 48, Flush_Panel_Wall gives "-0848FPW". The window types,
    ''' and any type not listed, return "".
    ''' </summary>
    Private Function Symbol3DName(ByVal PWidth As Integer, ByVal PT As cBELROLIOPanel.PanelTypes, ByVal PIndex As Integer) As String
        Dim Type As String = "", height As String
        height = cPanel(PIndex).pHeightSTR
        If height.Length() = 1 Then height = "0" & height

        With cPanel(0)
            Select Case PT
                Case cBELROLIOPanel.PanelTypes.Elevated_Panel_Wall
                    Type = "-" & height & PWidth & "EPW"

                Case cBELROLIOPanel.PanelTypes.Flush_Panel_Wall
                    Type = "-" & height & PWidth & "FPW"

                Case cBELROLIOPanel.PanelTypes.Convertible_Panel_Wall
                    Type = "-" & height & PWidth & "CPW"

                Case cBELROLIOPanel.PanelTypes.Flush_FH_Window_DG, cBELROLIOPanel.PanelTypes.Elevated_FH_Window_DG, cBELROLIOPanel.PanelTypes.Elevated_FH_Window_SG _
                   , cBELROLIOPanel.PanelTypes.AddOn_Window_SG, cBELROLIOPanel.PanelTypes.AddOn_Window_DG


            End Select

            Return Type

        End With

    End Function

    ''' <summary>
    ''' Returns the top-trim 3D name, such as "-60TT" for width 60, or "" when cPanel(0) has trim N,
    ''' so callers can test for an empty result.
    ''' </summary>
    Private Function Symbol3DName(ByVal PWidth As Integer) As String
        With cPanel(0)
            If .TopTrim <> cBELROLIOPanel.TopTrims.N Then
                Return "-" & PWidth & "TT"
            Else
                Return ""
            End If
        End With
    End Function

    ''' <summary>
    ''' Builds a tile's 3D name as "-", the height padded to two characters, the width, and a suffix
    ''' chosen by tile type. Example: height "9", width 36, TackableL gives "-0936ELF". Power tiles
    ''' add either the outlet configuration or the international cut-out, then the names of the
    ''' horizontal and vertical orientation enum values. WhiteboardL adds its tray option name. Any
    ''' unlisted type returns "".
    ''' </summary>
    Private Function Symbol3DName(ByVal PWidth As Integer, ByVal tileIndex As Integer, ByVal tileHeight As String) As String

        With cTile(tileIndex)
            ' Only a one-character height is padded. An empty string stays empty, and longer
            ' values pass through unchanged.
            If tileHeight.Length() = 1 Then
                tileHeight = "0" & tileHeight
            End If
            Dim symbol As String = "-" & tileHeight & PWidth
            Select Case .Type

                Case TileTypes.TackableL
                    Return symbol & "ELF"

                Case TileTypes.TackableD
                    Return symbol & "EUTR"

                Case TileTypes.SolidD
                    Return symbol & "ESD"

                Case TileTypes.FullHeightSolidD
                    Return symbol & "ESF"

                Case TileTypes.MetalL
                    Return symbol & "ELM"

                Case TileTypes.AccessoryD
                    Return symbol & "EUAR"

                Case TileTypes.AccessoryL
                    Return symbol & "ELA"

                Case TileTypes.WindowSingleD
                    Return symbol & "EWSR"

                Case TileTypes.WindowSingleL
                    Return symbol & "ELWS"

                Case TileTypes.WindowDoubleD
                    Return symbol & "EWDR"

                Case TileTypes.WindowDoubleL
                    Return symbol & "ELWD"

                Case TileTypes.FabricBaseFeedL
                    ' Base-feed tiles add only the horizontal orientation name, with no outlet
                    ' configuration.
                    Return symbol & "ELFB" & cTile(tileIndex).PowerCommOrientation.ToString()

                Case TileTypes.MetalBaseFeedL
                    Return symbol & "ELMB" & cTile(tileIndex).PowerCommOrientation.ToString()

                Case TileTypes.MetalPowerL
                    Return symbol & "ELCM" & cTile(tileIndex).PowerOutletConfiguration _
                           & cTile(tileIndex).PowerCommOrientation.ToString & cTile(tileIndex).VertPowerCommOrientation.ToString

                Case TileTypes.MetalPowerIntL
                    Return symbol & "ELCM" & cTile(tileIndex).InternationalPowerCutOut _
                    & cTile(tileIndex).PowerCommOrientation.ToString & cTile(tileIndex).VertPowerCommOrientation.ToString

                Case TileTypes.SolidPowerD
                    Return symbol & "ECL" & cTile(tileIndex).PowerOutletConfiguration _
                    & cTile(tileIndex).PowerCommOrientation.ToString & cTile(tileIndex).VertPowerCommOrientation.ToString

                Case TileTypes.SolidPowerIntD
                    Return symbol & "ECL" & cTile(tileIndex).InternationalPowerCutOut _
                    & cTile(tileIndex).PowerCommOrientation.ToString & cTile(tileIndex).VertPowerCommOrientation.ToString

                Case TileTypes.TackablePowerL
                    Return symbol & "ELCF" & cTile(tileIndex).PowerOutletConfiguration _
                   & cTile(tileIndex).PowerCommOrientation.ToString & cTile(tileIndex).VertPowerCommOrientation.ToString

                Case TileTypes.TackablePowerIntL
                    Return symbol & "ELCF" & cTile(tileIndex).InternationalPowerCutOut _
                   & cTile(tileIndex).PowerCommOrientation.ToString & cTile(tileIndex).VertPowerCommOrientation.ToString

                Case TileTypes.WhiteboardD
                    Return symbol & "EUWR"

                Case TileTypes.WhiteboardL
                    Return symbol & "EMB" & cTile(tileIndex).WhiteboardTrayOption.ToString()

                Case Else
                    Return ""

            End Select

        End With

    End Function

    ''' <summary>
    ''' The result depends only on the panel's height string, which is converted with
    ''' ConvertStrToInt and turned back into text.
    ''' </summary>
    Private Function AddOnIPZ(ByVal addOn1 As Boolean, ByVal addOn2 As Boolean,
                          ByVal addOn3 As Boolean, ByVal addOn4 As Boolean) As String

        Return CStr(ConvertStrToInt(cPanel(0).pHeightSTR))

    End Function

    ''' <summary>
    ''' Builds the "X,Y,Z" insertion point string. X is half the width plus 1.4375, and the /
    ''' operator divides as floating point. Example: width 48 gives 25.4375, and width 31 gives 15.5
    ''' + 1.4375 = 16.9375. Y and the height are inserted as given.
    ''' </summary>
    Private Function TileInsertionPoint_3D(ByVal iWidth As Integer _
                                           , ByVal Y As String, tHeight As String) As String
        Dim Value As String

        Value = CStr(iWidth / 2 + 1.4375) & "," & CStr(Y) & "," & tHeight

        Return Value

    End Function

    ''' <summary>
    ''' Maps a tile's level and Height to a base elevation string. Upper levels choose by the tile's
    ''' Height. Example: Upper_4 with Height 45 gives "36", and Upper_5 with Height 111 gives "29".
    ''' Any level not matched by a case reaches the final "0".
    ''' </summary>
    Private Function NewHeights(ByVal i As Short) As String
        Select Case cTile(i).Level
            Case TileLevels.None
                ' The None and Floor cases return the numbers 0 and 1, which VB converts to the
                ' strings "0" and "1".
                Return 0

            Case TileLevels.Floor
                Return 1

            Case TileLevels.Upper_1
                If cTile(i).Height = 84 Then
                    Return "1"
                Else
                    Return "7"
                End If

            Case TileLevels.Upper_2
                Return "29"

            Case TileLevels.Upper_3
                If cTile(i).Height = 39 Then
                    Return "29"
                Else
                    Return "36"
                End If

            Case TileLevels.Upper_4
                If cTile(i).Height = 66 Then
                    Return "29"
                ElseIf cTile(i).Height = 45 Then
                    Return "36"
                Else
                    Return "42"
                End If

            Case TileLevels.Upper_5
                If cTile(i).Height = 111 Then
                    Return "29"
                ElseIf cTile(i).Height = 90 Then
                    Return "36"
                ElseIf cTile(i).Height = 72 Then
                    Return "42"
                Else
                    Return "51"
                End If

        End Select

        Return "0"

    End Function

    ''' <summary>
    ''' Sets the X, Y and Z offsets by reference for a text attribute slot. Slots 4 to 7 step down
    ''' one unit each from Y = -2 to -5, and slots 8 to 11 share -6. Any other slot leaves the
    ''' caller's variables unchanged.
    ''' </summary>
    Private Sub TextPlacementLocation(ByVal iAttribute As Short, ByVal iWidth As Integer, ByVal iDepth As Double, ByRef X As Short, ByRef Y As Short, ByRef Z As Short)

        Select Case iAttribute
            Case 1 'DLN1
                X = 0
                Y = 0
                Z = 0
            Case 2 'DLN2
                X = 0
                Y = -1
                Z = 0
            Case 3 'TableInfo
                ' CShort rounds halves to the nearest even number. Example: width 25 gives 12.5,
                ' which becomes X = 12, while width 27 gives 13.5, which becomes 14. With width 48
                ' and depth 24, slot 3 gives X = 24 and Y = 29.
                X = CShort(iWidth / 2)
                Y = CShort(iDepth + 5)
                Z = 0
            Case 4 '  'Part Numbers
                X = CShort(iWidth / 2)
                Y = -2
                Z = 0
            Case 5
                X = CShort(iWidth / 2)
                Y = -3
                Z = 0
            Case 6
                X = CShort(iWidth / 2)
                Y = -4
                Z = 0
            Case 7
                X = CShort(iWidth / 2)
                Y = -5
                Z = 0
            Case 8, 9, 10, 11
                X = CShort(iWidth / 2)
                Y = -6
                Z = 0

        End Select

    End Sub


End Class
