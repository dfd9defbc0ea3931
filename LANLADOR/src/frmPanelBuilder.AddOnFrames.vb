Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Private Function FileAlreadOpen(ByVal fileName As String) As Boolean
        ' The list item text is compared with the current type name plus ".pty", so list items
        ' carry the extension. When nothing is open or the name differs, the function falls
        ' through and returns the default False.
        If FileOpened AndAlso fileName = strPanelTypeName & ".pty" Then
            MsgBox("File already opened", MsgBoxStyle.Information, "Open File")
            Return True
        End If
    End Function

    Private Sub OpenPanelTypeSelected()
        'Open panel type file selected in the list box 
        Dim LSI As Integer = lstTypesList.SelectedIndex
        If LSI >= 0 Then
            ' The selected item is a file name relative to the project folder, joined with a
            ' backslash to build the full path for Load_PTY.
            Dim strFileNameReOpen As String = CStr(lstTypesList.Items.Item(LSI))
            Dim ffname As String = strTheProjectPath & "\" & strFileNameReOpen
            If FileAlreadOpen(strFileNameReOpen) Then Exit Sub
            If Load_PTY(ffname) Then
                lstTypesList.SelectionMode = SelectionMode.One 'this is added so selection via shift will work 
                lstTypesList.SelectedIndex = LSI
                lstTypesList.SelectionMode = SelectionMode.MultiExtended
                ' Lets pending list box messages run before PicturePanelType draws the loaded
                ' type.
                Application.DoEvents()
                PicturePanelType()
            Else
                ' A failed load leaves the type combo blank rather than showing the name that
                ' could not be opened.
                cboTypes.Text = ""
            End If
        Else
            MsgBox("Please select a panel type to open.", MsgBoxStyle.Information, "Open File")
        End If
    End Sub

    Private Function MultiselectedIndex() As Integer
        ' With an empty list this is -1, so the ReDim gives an empty array, the loop is skipped
        ' and the function returns 0.
        Dim maxPanelCount As Integer = lstTypesList.Items.Count - 1
        ' ReDim without Preserve drops the previous selection. SelectedTypes keeps one slot per
        ' list item, not one per selection.
        ReDim SelectedTypes(maxPanelCount)
        Dim idxCount As Integer = Nothing
        For cnt As Integer = 0 To maxPanelCount
            If lstTypesList.GetSelected(cnt) Then
                idxCount = idxCount + 1
                ' Selected names stay at their list position and unselected slots stay Nothing.
                ' For example, with five items and items 1 and 3 selected, the function returns 2
                ' and SelectedTypes holds Nothing, item 1, Nothing, item 3, Nothing. Callers must
                ' skip the Nothing slots.
                SelectedTypes(cnt) = CType(lstTypesList.Items(cnt), String)
            End If
        Next
        Return idxCount
    End Function

    Public Sub AddOn_Added(ByVal index As Integer)
        ' The new add-on is read from cPanel(StackOnCount), so the caller must already have raised
        ' StackOnCount and filled that cPanel entry. The index argument only picks which kind
        ' counter SetAddOnInfo bumps.
        SetPanelFrameHeights(cPanel(0).StackOnCount, cPanel(cPanel(0).StackOnCount).pHeight)
        SetExFrameImage(cPanel(cPanel(0).StackOnCount).Type)
        SetAddOnInfo(index)
        SetListPanelPartnumber(cPanel(0).StackOnCount, cPanel(cPanel(0).StackOnCount).PartNumber)
    End Sub

    Private Sub SetAddOnInfo(ByVal index As Integer)
        ' The counter label must already hold numeric text. CShort fails on an empty or
        ' non-numeric label. AddOn_Remove decrements the same label by type and height, so the two
        ' mappings must stay in step.
        lblAddOnNumber(index).Text = CStr(CShort(lblAddOnNumber(index).Text) + 1)
        lblNumberOfAddOn.Text = "(" & cPanel(0).StackOnCount & ")"
        ' The flag is cleared again in AddOn_Remove when a 6 add-on or PE42 6 is taken off.
        If cPanel(cPanel(0).StackOnCount).pHeight = cTOSPanel.PanelHeights.PH_6 Then bool6InchAdded = True
    End Sub

    Private Sub RemoveAllAddOns()
        If cPanel(0).Type = cTOSPanel.PanelTypes.Super_Panel Then
            If cPanel(0).StackOnCount > 0 Then
                ' The loop bound is read once on entry. AddOn_Remove ignores the index it is given
                ' and always removes the top add-on, so the loop runs once per add-on counted at
                ' the start.
                For cnt As Integer = 1 To cPanel(0).StackOnCount
                    AddOn_Remove(cnt)
                Next
            End If
            'This will also remove any 3ft tiles.
            If cPanel(0).pHeight > 96 Then
                cPanel(0).pHeight = cTOSPanel.PanelHeights.PH_36
                SetPanelFrameHeights(0, cPanel(0).pHeight)
                For idx As Integer = 0 To 14
                    If cTile(idx).Placed Then
                        If cTile(idx).Level >= 3 Then
                            ClearTile(idx)
                        End If
                    End If
                Next
                ClearPartnumberList()
                cPanel(0).PartNumber = FindPartNumber_Panel(cPanel(0).Type, ConvertPanelHeight_PH_STR(cPanel(0).pHeight), "xx")
                SetListPanelPartnumber(0, cPanel(0).PartNumber)
            End If
        ElseIf cPanel(0).StackOnCount > 0 Then
            For cnt As Integer = 1 To cPanel(0).StackOnCount
                AddOn_Remove(cnt)
            Next
        End If
    End Sub

    Public Sub AddOn_Remove(ByVal Index As Integer)
        'This removes an AddOn (wave) when the spinButt dn is clicked.
        'Remember AddOns are set from 1-5 not 0-4 during the build
        Dim oldAddOn As Integer = cPanel(0).StackOnCount
        Dim cnt As Integer
        Dim TotHeight As Integer
        Dim T As Integer
        If cPanel(0).StackOnCount > 0 Then
            'Clear any tiles on the add-on and/or clear any tiles on panel taller than this current item
            'In case user wants to land-in first, then go back and set # of add-ons
            For cnt = 0 To 14
                ' Tiles are matched by StackOnLevel against the add-on being removed, so tiles
                ' sitting on lower levels or on the base panel are kept.
                If cTile(cnt).Placed AndAlso cTile(cnt).StackOnLevel = oldAddOn Then
                    ClearTile(cnt)
                    ShowTileProperties(False, 0)
                End If
            Next cnt

            ' Each case decrements the counter label and restores the frame image for that kind.
            ' The index used here must equal the one passed to SetAddOnInfo when the add-on was
            ' added.
            Select Case cPanel(oldAddOn).Type
                Case cTOSPanel.PanelTypes.AddOn
                    'Take away an add-on
                    Select Case cPanel(oldAddOn).pHeight
                        Case cTOSPanel.PanelHeights.PH_6
                            lblAddOnNumber(0).Text = ConvertStrToInt(lblAddOnNumber(0).Text) - 1
                            Ex_AddFrame(0).Image = My.Resources.Add_On_6
                            bool6InchAdded = False
                        Case cTOSPanel.PanelHeights.PH_15
                            lblAddOnNumber(1).Text = ConvertStrToInt(lblAddOnNumber(1).Text) - 1
                            Ex_AddFrame(1).Image = My.Resources.Add_On_15
                    End Select
                Case cTOSPanel.PanelTypes.AddOn_LayIn
                    'Take away a lay in
                    lblAddOnNumber(2).Text = ConvertStrToInt(lblAddOnNumber(2).Text) - 1
                    Ex_AddFrame(2).Image = My.Resources.Add_On_15
                    boolLayIn = False
                Case cTOSPanel.PanelTypes.AddOn_PE42
                    'Take away PE42
                    Select Case cPanel(oldAddOn).pHeight
                        Case cTOSPanel.PanelHeights.PH_6
                            lblAddOnNumber(3).Text = ConvertStrToInt(lblAddOnNumber(3).Text) - 1
                            Ex_AddFrame(3).Image = My.Resources.Add_On_6
                            bool6InchAdded = False
                        Case cTOSPanel.PanelHeights.PH_15
                            lblAddOnNumber(4).Text = ConvertStrToInt(lblAddOnNumber(4).Text) - 1
                            Ex_AddFrame(4).Image = My.Resources.Add_On_15
                    End Select
            End Select

            ' The face panels are hidden rather than disposed, so Component2D, which counts
            ' visible outside panels, stops counting this level.
            Outsidepanel(oldAddOn).Visible = False
            Insidepanel(oldAddOn).Visible = False
            pnlLabel(oldAddOn).Visible = Outsidepanel(oldAddOn).Visible
            ' pnlType shrinks by the removed height and its top moves down by the same amount, so
            ' its bottom edge stays fixed. For example, a height of 300 at top 50, losing a
            ' 40-high add-on, becomes a height of 260 at top 90, with the bottom still at 350.
            pnlType.Height = pnlType.Height - Insidepanel(oldAddOn).Height
            pnlType.Top = pnlType.Top + Insidepanel(oldAddOn).Height
            ' The cPanel entry is reset to no height, no part number and no type so that a later
            ' add-on can reuse this level.
            cPanel(oldAddOn).pHeight = cTOSPanel.PanelHeights.PH_0
            cPanel(oldAddOn).PartNumber = ""
            cPanel(oldAddOn).Type = cTOSPanel.PanelTypes.PT_None
            ClearAddOnSpecials(oldAddOn)


            'Change the panel's add-on parameters.
            cPanel(0).StackOnCount = oldAddOn - 1

            'Change the heights listed for the panel and all the add-ons
            For cnt = 1 To oldAddOn
                If Not lblAddOnHeight.Text = "" Then
                    If cPanel(0).StackOnCount > 0 Then
                        lblAddOnHeight.Text = TotHeight + ConvertStrToInt(cPanel(cnt).pHeightSTR)
                        TotHeight = ConvertStrToInt(lblAddOnHeight.Text)
                    Else
                        lblAddOnHeight.Text = "0"
                    End If
                End If
            Next
            lblNumberOfAddOn.Text = "(" & cPanel(0).StackOnCount & ")"

            'Clear the partnumbers then add them
            ClearPartnumberList()
            ' The list was just cleared, so it is refilled in stack order with the base panel
            ' first and then the add-ons that remain.
            For cnt = 0 To cPanel(0).StackOnCount    'the base count is 0 for panel, 1-5 for add-ons
                SetListPanelPartnumber(cnt, cPanel(cnt).PartNumber)
            Next cnt
        ElseIf cPanel(0).Type = cTOSPanel.PanelTypes.Super_Panel Then
            'This will depend on the base panel height
            If cPanel(0).pHeight > 96 Then
                'Clear any tiles higher than 3'
                T = Outsidepanel(0).Top + panelTop
                ' Tiles whose top is at or below T and whose bottom is within 46 units of it are
                ' cleared. For example, with T = 120, a tile spanning 130 to 160 is cleared, while
                ' one spanning 110 to 140 is kept.
                For idx As Integer = 0 To 14
                    If cTile(idx).Placed Then
                        If cTile(idx).Top >= T And cTile(idx).Bottom <= T + 45 + 1 Then
                            ClearTile(idx)
                        End If
                    End If
                Next
                ' When there are no add-ons, each step down takes 45 off a super panel's base
                ' height, for example 110 to 65. The part number is then looked up again for the
                ' new height.
                cPanel(0).pHeight = cPanel(0).pHeight - 45
                SetPanelFrameHeights(0, cPanel(0).pHeight)
                ClearPartnumberList()
                cPanel(0).PartNumber = FindPartNumber_Panel(cPanel(0).Type, ConvertPanelHeight_PH_STR(cPanel(0).pHeight), "xx")
                SetListPanelPartnumber(0, cPanel(0).PartNumber)
            End If
        End If
        ' These closing steps run on every call, even with nothing to remove. They rebuild the
        ' height labels from the panel data.
        lblBaseHeight.Text = cPanel(0).pHeightSTR
        lblAddOnHeight.Text = cPanel(0).Find_TotalHeight_StackOnsSTR
        ' The total is the numeric sum of the two labels, for example base "65" plus add-ons "15"
        ' gives "80".
        lblTotalHeight.Text = ConvertStrToInt(lblAddOnHeight.Text) + ConvertStrToInt(lblBaseHeight.Text)
        cPanel(0).pHeightTotal = ConvertPanelHeight_STR_PH(lblTotalHeight.Text)
        ' The type name becomes the total height text. FileAlreadOpen compares this name plus
        ' ".pty" with the list item, so a panel totalling 80 matches "80.pty".
        strPanelTypeName = lblTotalHeight.Text
        cboTypes.Text = strPanelTypeName
        ' This must be recomputed after pnlType.Top moved, and before SetupPanelLevel and the
        ' redraw run.
        panelTop = pnlDesign.Top + pnlGroup.Top + pnlType.Top
        SetupPanelLevel()
        pnlDesign.Refresh()
    End Sub

    Private Sub ShowPropertyWindow(ByVal propertyON As Boolean)
        If propertyON Then
            ' The two states trade space: the info frame grows to 232 with its top at 208, while
            ' the save frame shrinks to 204. Closed, the info frame is 54 high at top 384 and the
            ' save frame grows to 378. Either way the info frame ends near 440.
            With fraPanelInfo
                .Top = 208
                .Height = 232
            End With
            fraSave.Height = 204
        Else
            With fraPanelInfo
                .Top = 384
                .Height = 54
            End With
            fraSave.Height = 378
        End If
    End Sub

    Private Sub MatchInside2Outside()
        Dim intIndex As Short
        Dim cnt As Integer
        Dim intChoice As MsgBoxResult
        If intChoice = vbNo Then Exit Sub

        'Delete all inside tiles except glazed & Open
        For cnt = 0 To 14
            If cTile(cnt).PanelLocation = TOSPAD.PanelLocations.PanelInside AndAlso _
                cTile(cnt).Placed AndAlso (cTile(cnt).Type <> TOSPAD.TileTypes.Glazed_Back And _
                cTile(cnt).Type <> TOSPAD.TileTypes.Open_Back And cTile(cnt).Type <> TOSPAD.TileTypes.Architectural_Glazed_Back) Then
                ClearTile(cnt)
                ShowTileProperties(False, 0)
            End If
        Next

        'Copy the outside tiles to inside
        For cnt = 0 To 14
            ' The 15 tile slots are one pool shared by both faces, so a copy may land in a slot
            ' freed by the delete pass. Copies are marked inside, so when the loop later reaches a
            ' freshly filled slot the outside test skips it.
            If cTile(cnt).Placed And cTile(cnt).PanelLocation = TOSPAD.PanelLocations.PanelOutside Then
                If cTile(cnt).Type <> TOSPAD.TileTypes.Glazed And cTile(cnt).Type <> TOSPAD.TileTypes.Open And cTile(cnt).Type <> TOSPAD.TileTypes.Architectural_Glazed Then
                    intIndex = FindAvailableTileIndex()
                    ' FindAvailableTileIndex returns 100 when no slot is free. Copies already made
                    ' before that point stay placed.
                    If intIndex <> 100 Then
                        With cTile(intIndex)
                            .Index = intIndex
                            .Enabled = True
                            .Placed = True
                            .Placeable = TOSPAD.PlacementConstants.Place_Default
                            .Type = cTile(cnt).Type
                            .Height = cTile(cnt).Height
                            .TileHeight = cTile(cnt).TileHeight
                            .Caption = cTile(cnt).Caption
                            .ButtonColor = cTile(cnt).ButtonColor
                            .ACADColor = cTile(cnt).ACADColor
                            .StackOnLevel = cTile(cnt).StackOnLevel
                            .Level = cTile(cnt).Level
                            .PanelLocation = TOSPAD.PanelLocations.PanelInside
                            ' The copy keeps the outside tile's vertical position and level but
                            ' takes the inside face's left edge, so it lines up opposite its
                            ' source.
                            .Top = cTile(cnt).Top
                            .Left = insidePanelLeft
                            .PlacedLeft = .Left
                            .PlacedLevel = cTile(cnt).Level
                            .PlacedLocation = .PanelLocation
                            .PlacedTop = cTile(cnt).Top
                            .Place_Type = cTile(cnt).Type
                            .PartNumber = cTile(cnt).PartNumber
                            .Caption = cTile(cnt).Caption
                            .Picture = cTile(cnt).Picture
                            .Patterns = cTile(cnt).Patterns
                            .GlazingStyles = cTile(cnt).GlazingStyles
                            .ArchitecturalStyles = cTile(cnt).ArchitecturalStyles
                            .FinishStyle = cTile(cnt).FinishStyle
                            .TileON_Counter = cTile(cnt).TileON_Counter
                            .Specials = cTile(cnt).Specials
                            .sifData = cTile(cnt).sifData
                            .GTable_Counter = cTile(cnt).GTable_Counter
                            .TileON_Level = cTile(cnt).TileON_Level
                            .TileOptions = cTile(cnt).TileOptions
                            .TileOptionDescriptions = cTile(cnt).TileOptionDescriptions
                            .Complete = cTile(cnt).Complete
                            .VeritcalPosition = cTile(cnt).VeritcalPosition
                            .BringToFront()
                            .Visible = True
                        End With
                    Else
                        MsgBox("Ran out of tiles to place", MsgBoxStyle.Critical, "  No More Tiles Available")
                        Exit Sub
                    End If
                End If
            End If
        Next
    End Sub

    Private Sub FindInsideOutsideTiles()
        ' Only the flags are reset. The index arrays keep old values, so an intTileInside or
        ' intTileOutside entry should only be read where the matching boolFound flag is True.
        For cnt As Short = 1 To 7
            boolFoundInside(cnt) = False
            boolFoundOutside(cnt) = False
            TileOn_OutsideLevel(cnt) = False
            TileOn_InsideLevel(cnt) = False
        Next
        For cnt As Short = 0 To 14
            'Find the first tiles by level inside and outside to place power on 
            If cTile(cnt).Placed Then
                If cTile(cnt).PanelLocation = TOSPAD.PanelLocations.PanelInside Then
                    ' When several tiles share a level, the highest slot index wins because later
                    ' slots overwrite the entry.
                    If cTile(cnt).Level = 1 Then
                        intTileInside(1) = cnt
                        boolFoundInside(1) = True
                        TileOn_InsideLevel(1) = True
                    ElseIf cTile(cnt).Level = 2 Then
                        intTileInside(2) = cnt
                        boolFoundInside(2) = True
                        TileOn_InsideLevel(2) = True
                        ' A 32-high tile on level 2 also covers level 1, so level 1 is marked
                        ' occupied without being counted as found.
                        If cTile(cnt).TileHeight = TOSPAD.TileHeights.TH_32 Then TileOn_InsideLevel(1) = True
                    ElseIf cTile(cnt).Level = 3 Then
                        intTileInside(3) = cnt
                        boolFoundInside(3) = True
                        TileOn_InsideLevel(3) = True
                    ElseIf cTile(cnt).Level = 4 Then
                        intTileInside(4) = cnt
                        boolFoundInside(4) = True
                        TileOn_InsideLevel(4) = True
                        ' A 30-high whiteboard on level 4 or 5 also marks the level below it as
                        ' occupied, in the same way as the 32-high tile on level 2.
                        If cTile(cnt).Type = TOSPAD.TileTypes.Whiteboard And cTile(cnt).TileHeight = TOSPAD.TileHeights.TH_30 Then TileOn_InsideLevel(3) = True
                    ElseIf cTile(cnt).Level = 5 Then
                        intTileInside(5) = cnt
                        boolFoundInside(5) = True
                        TileOn_InsideLevel(5) = True
                        If cTile(cnt).Type = TOSPAD.TileTypes.Whiteboard And cTile(cnt).TileHeight = TOSPAD.TileHeights.TH_30 Then TileOn_InsideLevel(4) = True
                    ElseIf cTile(cnt).Level = 6 Then
                        intTileInside(6) = cnt
                        boolFoundInside(6) = True
                        TileOn_InsideLevel(6) = True
                    ElseIf cTile(cnt).Level = 7 Then
                        intTileInside(7) = cnt
                        boolFoundInside(7) = True
                        TileOn_InsideLevel(7) = True
                    End If
                ElseIf cTile(cnt).PanelLocation = TOSPAD.PanelLocations.PanelOutside Then
                    If cTile(cnt).Level = 1 Then
                        intTileOutside(1) = cnt
                        boolFoundOutside(1) = True
                        TileOn_OutsideLevel(1) = True
                    ElseIf cTile(cnt).Level = 2 Then
                        intTileOutside(2) = cnt
                        boolFoundOutside(2) = True
                        TileOn_OutsideLevel(2) = True
                        If cTile(cnt).TileHeight = TOSPAD.TileHeights.TH_32 Then TileOn_OutsideLevel(1) = True
                    ElseIf cTile(cnt).Level = 3 Then
                        intTileOutside(3) = cnt
                        boolFoundOutside(3) = True
                        TileOn_OutsideLevel(3) = True
                    ElseIf cTile(cnt).Level = 4 Then
                        intTileOutside(4) = cnt
                        boolFoundOutside(4) = True
                        TileOn_OutsideLevel(4) = True
                        If cTile(cnt).Type = TOSPAD.TileTypes.Whiteboard And cTile(cnt).TileHeight = TOSPAD.TileHeights.TH_30 Then TileOn_OutsideLevel(3) = True
                    ElseIf cTile(cnt).Level = 5 Then
                        intTileOutside(5) = cnt
                        boolFoundOutside(5) = True
                        TileOn_OutsideLevel(5) = True
                        If cTile(cnt).Type = TOSPAD.TileTypes.Whiteboard And cTile(cnt).TileHeight = TOSPAD.TileHeights.TH_30 Then TileOn_OutsideLevel(4) = True
                    ElseIf cTile(cnt).Level = 6 Then
                        intTileOutside(6) = cnt
                        boolFoundOutside(6) = True
                        TileOn_OutsideLevel(6) = True
                    ElseIf cTile(cnt).Level = 7 Then
                        intTileOutside(7) = cnt
                        boolFoundOutside(7) = True
                        TileOn_OutsideLevel(7) = True
                    End If
                End If
            End If
        Next
    End Sub

    Private Function Component2D() As Short
        Dim componentTotal As Short
        For cnt As Integer = 0 To 4
            ' The count covers the outside face panels for stack levels 0 to 4, plus one for top
            ' trim when trim is not N.
            If Outsidepanel(cnt).Visible Then componentTotal = componentTotal + 1
        Next
        If cPanel(0).TopTrim <> cTOSPanel.TopTrims.N Then componentTotal = componentTotal + 1
        Return componentTotal
    End Function

    Private Function Component3D() As Short
        Dim cTotals As Short
        For cnt As Short = 0 To 4
            ' The count covers visible cPanel entries for levels 0 to 4, plus trim, plus every
            ' placed tile except None_PT and the three back types. For example, a base panel with
            ' two add-ons, trim and four tiles, one of them glazed back, gives 3 + 1 + 3 = 7.
            If cPanel(cnt).Visible Then cTotals = cTotals + 1
        Next
        If cPanel(0).TopTrim <> cTOSPanel.TopTrims.N Then cTotals = cTotals + 1

        For cnt As Short = 0 To 14
            With cTile(cnt)
                If .Placed Then
                    If .Type <> TOSPAD.TileTypes.None_PT And .Type <> TOSPAD.TileTypes.Glazed_Back And .Type <> TOSPAD.TileTypes.Open_Back And .Type <> TOSPAD.TileTypes.Architectural_Glazed_Back Then
                        cTotals = cTotals + 1
                    End If
                End If

            End With
        Next
        Return cTotals

    End Function

    Private Sub WriteSymbol_3D(ByVal MyComp As Integer, ByVal iSym As Integer, ByVal iWidth As Integer, ByVal SymType As String, ByVal RT As Short, ByVal iP As String, ByVal SymName As String, ByVal LayerColor As String)
        ' Writes to file number 1, which must already be open for output when this runs. Each call
        ' adds a blank line and then one [Comp_iSym_MyComp] section.
        PrintLine(1, "")
        PrintLine(1, "[Comp_" & iSym & "_" & MyComp & "]")
        PrintLine(1, "CT=3D" & SymType)
        ' The 3D layer name is prefixed with TOS3. The 2D writer below uses the colour as given,
        ' with a fixed insertion point, zero rotation and EX=1.
        PrintLine(1, "LC=TOS3" & LayerColor)
        PrintLine(1, "SN=" & SymName)
        PrintLine(1, "IP=" & iP)
        PrintLine(1, "RT=" & RT)
        PrintLine(1, "EX=0")
    End Sub

    Private Sub WriteSymbol_2D(ByVal MyComp As Integer, ByVal iSym As Integer, ByVal iWidth As Integer, ByVal SymType As String, ByVal SymName As String, ByVal LColor As String)
        PrintLine(1, "")
        PrintLine(1, "[Comp_" & iSym & "_" & MyComp & "]")
        PrintLine(1, "CT=2D" & SymType)
        PrintLine(1, "LC=" & LColor)
        PrintLine(1, "SN=" & SymName)
        PrintLine(1, "IP=0,0,0")
        PrintLine(1, "RT=0")
        PrintLine(1, "EX=1")
    End Sub

    Private Function Symbol2DName(ByVal PWidth As Integer, ByVal PT As cTOSPanel.PanelTypes) As String
        With cPanel(0)
            ' Power, modular power and super panels share the F_ suffix, and all three add-on
            ' types share FA. A door uses DR or DL depending on swing, for example width 48 with
            ' right swing gives "-TS48DR". Any other type returns an empty string.
            Select Case PT
                Case cTOSPanel.PanelTypes.Power_Panel
                    Return "-TS" & PWidth & "F_"
                Case cTOSPanel.PanelTypes.Modular_Power_Panel : Return "-TS" & PWidth & "F_"
                Case cTOSPanel.PanelTypes.Super_Panel : Return "-TS" & PWidth & "F_"
                Case cTOSPanel.PanelTypes.AddOn, cTOSPanel.PanelTypes.AddOn_LayIn, cTOSPanel.PanelTypes.AddOn_PE42
                    Return "-TS" & PWidth & "FA"
                Case cTOSPanel.PanelTypes.Door_Panel
                    If cPanel(0).DoorSwingRight Then
                        Return "-TS" & PWidth & "DR"
                    Else : Return "-TS" & PWidth & "DL"
                    End If
                Case Else : Return ""
            End Select
        End With

    End Function

    ''' <summary>
    ''' This overload names the ported tile symbol for the inside or outside face, for example width
    ''' 30 inside gives "-TS30PI".
    ''' </summary>
    Private Function Symbol2DName(ByVal PWidth As Integer, ByVal PortedTile_Inside As Boolean) As String
        If PortedTile_Inside Then
            Return "-TS" & PWidth & "PI"
        Else
            Return "-TS" & PWidth & "PO"
        End If
    End Function


    Private Function Symbol3DName(ByVal PWidth As Integer, ByVal PT As cTOSPanel.PanelTypes) As String
        ' The name joins the base panel's height text, the width and a type suffix. For example, a
        ' height of "65", width 48 and a super panel give "-6548FS3". Add-ons fall to Case Else
        ' here and need the overload that takes the add-on level.
        Dim pH As String = cPanel(0).pHeightSTR
        Dim TileWide As String = PWidth
        With cPanel(0)
            Select Case PT
                Case cTOSPanel.PanelTypes.Power_Panel
                    Return "-" & pH & TileWide & "F_3"
                Case cTOSPanel.PanelTypes.Modular_Power_Panel : Return "-" & pH & TileWide & "FM3"
                Case cTOSPanel.PanelTypes.Super_Panel : Return "-" & pH & TileWide & "FS3"
                    'Add-Ons handled in a seperate name
                Case cTOSPanel.PanelTypes.Door_Panel
                    If cPanel(0).DoorSwingRight Then
                        ' Door names add R or L for swing and a handle letter: B for ball, D for
                        ' lever deadbolt, H for lever with no lock and N for none. An unknown
                        ' handle returns an empty string.
                        Select Case cPanel(0).DoorHandle
                            Case cTOSPanel.DoorHandles.Ball : Return "-" & pH & TileWide & "DRB3"
                            Case cTOSPanel.DoorHandles.Lever_Deadbolt : Return "-" & pH & TileWide & "DRD3"
                            Case cTOSPanel.DoorHandles.Lever_NoLock : Return "-" & pH & TileWide & "DRH3"
                            Case cTOSPanel.DoorHandles.None : Return "-" & pH & TileWide & "DRN3"
                            Case Else : Return ""
                        End Select
                    Else
                        Select Case cPanel(0).DoorHandle
                            Case cTOSPanel.DoorHandles.Ball : Return "-" & pH & TileWide & "DLB3"
                            Case cTOSPanel.DoorHandles.Lever_Deadbolt : Return "-" & pH & TileWide & "DLD3"
                            Case cTOSPanel.DoorHandles.Lever_NoLock : Return "-" & pH & TileWide & "DLH3"
                            Case cTOSPanel.DoorHandles.None : Return "-" & pH & TileWide & "DLN3"
                            Case Else : Return ""
                        End Select
                    End If
                Case Else : Return ""
            End Select
        End With
    End Function

    Private Function Symbol3DName(ByVal PWidth As Integer, ByVal AddOnCounter As Integer) As String
        ' This overload uses the add-on's own height, not the base panel's. AddOn and AddOn_PE42
        ' get the same S_3 name, and the lay-in gets SL3.
        Dim pH As String = cPanel(AddOnCounter).pHeightSTR
        Dim TileWide As String = PWidth
        Select Case cPanel(AddOnCounter).Type
            Case cTOSPanel.PanelTypes.AddOn, cTOSPanel.PanelTypes.AddOn_PE42 : Return "-" & pH & TileWide & "S_3"
            Case cTOSPanel.PanelTypes.AddOn_LayIn : Return "-" & pH & TileWide & "SL3"
            Case Else : Return ""
        End Select
    End Function

    Private Function Symbol3DName(ByVal PWidth As Integer) As String
        Dim TileWide As String = PWidth
        ' Returns Nothing when there is no trim, which is the same condition under which the
        ' component counts leave trim out. For example, width 30 gives "-030T_3".
        If cPanel(0).TopTrim <> cTOSPanel.TopTrims.N Then
            Return "-0" & TileWide & "T_3"
        Else
            Return Nothing
        End If
    End Function
End Class
