Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form
    Private a As Integer

#Region "Open Panel Type"
    ''' <summary>
    ''' Returns True and shows a message only when a file is already open and the requested name
    ''' equals the current panel type name plus ".pty"; otherwise returns False silently.
    ''' </summary>
    Private Function FileAlreadOpen(ByVal fileName As String) As Boolean
        If FileOpened AndAlso fileName = strPanelTypeName & ".pty" Then
            MsgBox("File already opened", MsgBoxStyle.Information, "ProjectPanel for Selrilia - Transit")
            Return True
        End If
        Return False
    End Function
    Private Sub OpenPanelTypeSelected()
        Dim lngMetaData As Integer
        Dim strFileName As String
        Dim strFullPath As String

        ' In multi-select mode SelectedIndex gives the lowest selected index, so only that item is
        ' opened; -1 means nothing is selected.
        lngMetaData = lstTypesList.SelectedIndex
        If (lngMetaData >= 0) Then

            strFileName = CStr(lstTypesList.Items(lngMetaData))
            strFullPath = strTheProjectPath & "\" & strFileName

            If (FileAlreadOpen(strFileName)) Then Exit Sub

            If Load_PTY(strFullPath) Then
                ' Setting the index while in single mode makes the opened item the selection
                ' before multiple selection is allowed again.
                lstTypesList.SelectionMode = SelectionMode.One
                lstTypesList.SelectedIndex = lngMetaData
                lstTypesList.SelectionMode = SelectionMode.MultiExtended
                ' Lets pending window messages run so the list is repainted before
                ' PicturePanelType draws the loaded type.
                Application.DoEvents()
                PicturePanelType()

            Else
                ' On a failed load the combo text is cleared so it doesn't name a type that was
                ' not loaded.
                cboTypes.Text = ""
            End If

        Else
            MsgBox("Please select a panel type to open.", MsgBoxStyle.Information, "ProjectPanel for Selrilia - Transit")
        End If

    End Sub

    ''' <summary>
    ''' Fills SelectedTypes with one slot per list item and returns how many items are selected. For
    ''' example, with 5 items and items 1 and 3 selected, it returns 2, slots 1 and 3 hold the names
    ''' and the other slots stay Nothing.
    ''' </summary>
    Private Function MultiselectedIndex() As Integer
        Dim MaxCount As Integer
        Dim Lcount As Integer
        Dim LoopCounter As Integer


        MaxCount = lstTypesList.Items.Count - 1

        ' ReDim without Preserve discards earlier contents, so names from a previous call never
        ' survive; an empty list gives ReDim(-1), an empty array and a result of 0.
        ReDim SelectedTypes(MaxCount)
        'check if selected
        For LoopCounter = 0 To MaxCount
            If (lstTypesList.GetSelected(LoopCounter)) Then
                Lcount += 1
                SelectedTypes(LoopCounter) = CStr(lstTypesList.Items(LoopCounter))

            End If

        Next LoopCounter

        Return Lcount

    End Function
#End Region
#Region "Set other form configuration"

    Private Sub SetAddOnInfo(ByVal index As Integer)
        ' Adds one to the counter shown for this add-on kind; the stack total itself comes from
        ' cPanel(0).StackOnCount.
        lblAddOnNumber(index).Text = CStr(CShort(lblAddOnNumber(index).Text) + 1)

        lblNumberOfAddOn.Text = "(" & cPanel(0).StackOnCount & ")"

    End Sub

    Private Sub RemoveAllAddOns()
        Dim lngCount As Integer

        If cPanel(0).StackOnCount = 0 Then Exit Sub

        ' Each AddOn_Remove call takes off the current top level, and the For bound is read once
        ' at the start, so the stack is emptied one level per pass.
        For lngCount = 1 To cPanel(0).StackOnCount
            AddOn_Remove(lngCount)
        Next

    End Sub

    ''' <summary>
    ''' Works on the topmost add-on, cPanel(StackOnCount): clears its tiles, updates the per-kind
    ''' counters, hides its panels, shrinks the design area, then recomputes heights, part numbers
    ''' and the type name.
    ''' </summary>
    Public Sub AddOn_Remove(ByVal Index As Integer)
        Dim lngLoopCount As Integer
        Dim lngThePanelIndex As Integer
        Dim lngAddOnHeight As Integer
        Dim lngCount As Integer

        lngThePanelIndex = cPanel(0).StackOnCount
        If cPanel(0).StackOnCount = 0 Then Exit Sub

        ' Tile slots run from 0 to 14; only placed tiles sitting on the level being removed are
        ' cleared.
        For lngCount = 0 To 14
            If cTile(lngCount).Placed AndAlso cTile(lngCount).StackOnLevel = lngThePanelIndex Then
                ClearTile(lngCount)
                ShowTileProperties(False, 0)
            End If

        Next

        ' Maps the add-on's type and height to the counter slot from 0 to 6, decrements it and
        ' restores that frame's default image. The 6 and 30 kinds also reset their bool6inchadded
        ' or bool30inchadded flag.
        Select Case cPanel(lngThePanelIndex).Type

            Case cTSTPanel.PanelTypes.AddOn

                Select Case cPanel(lngThePanelIndex).pHeight
                    Case cTSTPanel.PanelHeights.PH_6
                        lblAddOnNumber(0).Text = CStr(CInt(lblAddOnNumber(0).Text) - 1)
                        Ex_AddFrame(0).Image = My.Resources.Add_On_6
                        bool6inchadded = False

                    Case cTSTPanel.PanelHeights.PH_15
                        lblAddOnNumber(1).Text = CStr(CInt(lblAddOnNumber(1).Text) - 1)
                        Ex_AddFrame(1).Image = My.Resources.Add_On_15

                    Case cTSTPanel.PanelHeights.PH_30
                        lblAddOnNumber(2).Text = CStr(CInt(lblAddOnNumber(2).Text) - 1)
                        Ex_AddFrame(2).Image = My.Resources.Add_On_30
                        bool30inchadded = False

                End Select
            Case cTSTPanel.PanelTypes.AddOn_LayIn
                lblAddOnNumber(3).Text = CStr(CInt(lblAddOnNumber(3).Text) - 1)
                Ex_AddFrame(3).Image = My.Resources.Add_On_15
            Case cTSTPanel.PanelTypes.AddOn_TPM42
                Select Case cPanel(lngThePanelIndex).pHeight
                    Case cTSTPanel.PanelHeights.PH_6
                        lblAddOnNumber(4).Text = CStr(CInt(lblAddOnNumber(4).Text) - 1)
                        Ex_AddFrame(4).Image = My.Resources.Add_On_6
                        bool6inchadded = False
                    Case cTSTPanel.PanelHeights.PH_15
                        lblAddOnNumber(5).Text = CStr(CInt(lblAddOnNumber(5).Text) - 1)
                        Ex_AddFrame(5).Image = My.Resources.Add_On_15

                    Case cTSTPanel.PanelHeights.PH_30
                        lblAddOnNumber(6).Text = CStr(CInt(lblAddOnNumber(6).Text) - 1)
                        Ex_AddFrame(6).Image = My.Resources.Add_On_30
                        bool30inchadded = False
                End Select

        End Select

        Outsidepanel(lngThePanelIndex).Visible = False
        Insidepanel(lngThePanelIndex).Visible = False
        cPanel(lngThePanelIndex).Visible = False
        pnlLabel(lngThePanelIndex).Visible = Outsidepanel(lngThePanelIndex).Visible

        ' Shrinking the height and moving the top down by the same amount keeps the bottom edge
        ' fixed. For example, a height of 300 with a top of 50, minus a 60-high add-on, gives a
        ' height of 240 and a top of 110, so the bottom stays at 350.
        pnlType.Height = pnlType.Height - Insidepanel(lngThePanelIndex).Height
        pnlType.Top = pnlType.Top + Insidepanel(lngThePanelIndex).Height

        cPanel(lngThePanelIndex).pHeight = cTSTPanel.PanelHeights.PH_0
        cPanel(lngThePanelIndex).PartNumber = ""
        cPanel(lngThePanelIndex).Type = cTSTPanel.PanelTypes.PT_None


        ' The stack count is lowered only after the level's own data is reset, so the loops below
        ' no longer treat it as part of the stack.
        cPanel(0).StackOnCount = (lngThePanelIndex) - 1


        ' lngAddOnHeight starts at 0 and accumulates pHeightSTR level by level. When no add-ons
        ' remain, the add-on height becomes "0". An empty label is left untouched.
        For lngLoopCount = 1 To lngThePanelIndex
            If lblAddOnHeight.Text <> "" Then 'panel height
                If cPanel(0).StackOnCount > 0 Then
                    lblAddOnHeight.Text = CStr(lngAddOnHeight + CInt(cPanel(lngLoopCount).pHeightSTR))
                    lngAddOnHeight = CInt(lblAddOnHeight.Text)
                Else
                    lblAddOnHeight.Text = "0"
                End If
            End If
        Next
        lblBaseHeight.Text = cPanel(0).pHeightSTR
        ' The total equals the base when the add-on height is "0" or not numeric; otherwise the
        ' two are summed, so a base of "42" with add-ons of "15" gives "57".
        If Not IsNumeric(lblAddOnHeight.Text) Or lblAddOnHeight.Text = "0" Then lblTotalHeight.Text = lblBaseHeight.Text Else lblTotalHeight.Text = CStr(CInt(lblAddOnHeight.Text) + CInt(lblBaseHeight.Text))
        lblNumberOfAddOn.Text = "(" & cPanel(0).StackOnCount & ")"
        cPanel(0).pHeightTotal = ConvertPanelHeight_STR_PH(lblTotalHeight.Text)
        ClearPartnumberList()

        ' The part number list is rebuilt from scratch for the base (level 0) and every remaining
        ' add-on level.
        For lngCount = 0 To cPanel(0).StackOnCount

            SetListPanelPartnumber(lngCount, cPanel(lngCount).PartNumber)
        Next
        ' The total height text becomes the panel type name, which is also what FileAlreadOpen
        ' compares against.
        strPanelTypeName = lblTotalHeight.Text

        cboTypes.Text = strPanelTypeName
        ' Adds the nested Top offsets to get the stack's top relative to the form before
        ' SetupPanelLevel lays out the levels.
        panelTop = pnlDesign.Top + pnlGroup.Top + pnlType.Top
        SetupPanelLevel()
        pnlDesign.Refresh()
    End Sub
#End Region


    ''' <summary>
    ''' Switches between two fixed layouts: with properties shown, the info frame moves up to 210
    ''' and the save frame shrinks to 206; otherwise they take 373 and 374.
    ''' </summary>
    Private Sub ShowPropertyWindow(ByVal propertyON As Boolean)
        If propertyON Then
            fraPanelInfo.Top = 210
            fraSave.Height = 206
        Else

            fraPanelInfo.Top = 373
            fraSave.Height = 374
        End If
    End Sub



    Private Sub MatchInside2Outside()
        Dim answer As Short
        Dim lngIndex As Integer
        Dim result As MsgBoxResult


        If result = MsgBoxResult.No Then Exit Sub

        ' First pass: clears inside tiles, except the Glazed_Back, Open_Back and
        ' Architectural_Glazed_Back types, which stay where they are.
        For lngIndex = 0 To 14
            If cTile(lngIndex).PanelLocation = TSTPAD.PanelLocations.PanelInside AndAlso cTile(lngIndex).Placed Then
                If (Not cTile(lngIndex).Type = TSTPAD.TileTypes.Glazed_Back) And (Not cTile(lngIndex).Type = TSTPAD.TileTypes.Open_Back) And (Not cTile(lngIndex).Type = TSTPAD.TileTypes.Architectural_Glazed_Back) Then
                    ClearTile(lngIndex)
                    ShowTileProperties(False, 0)
                End If
            End If
        Next

        ' Second pass: copies each placed outside tile that isn't Glazed, Open or
        ' Architectural_Glazed into a free slot. New copies are marked PanelInside, so this loop
        ' skips them when it reaches their slots.
        For lngIndex = 0 To 14
            If (cTile(lngIndex).Placed And cTile(lngIndex).PanelLocation = TSTPAD.PanelLocations.PanelOutside) Then
                If (Not cTile(lngIndex).Type = TSTPAD.TileTypes.Glazed) And (Not cTile(lngIndex).Type = TSTPAD.TileTypes.Open) And (Not cTile(lngIndex).Type = TSTPAD.TileTypes.Architectural_Glazed) Then

                    answer = FindAvailableTileIndex()
                    ' A return of 100 means no free slot. Copying stops there, and tiles copied
                    ' earlier in the loop stay in place.
                    If answer <> 100 Then
                        With cTile(CInt(answer))
                            .Index = answer
                            .Enabled = True
                            .Placed = True
                            .Placeable = TSTPAD.PlacementConstants.Place_Default
                            .Type = cTile(lngIndex).Type
                            .Height = cTile(lngIndex).Height
                            .TileHeight = cTile(lngIndex).TileHeight
                            .ButtonColor = cTile(lngIndex).ButtonColor
                            .ACADColor = cTile(lngIndex).ACADColor
                            .StackOnLevel = cTile(lngIndex).StackOnLevel
                            .Level = cTile(lngIndex).Level
                            .PanelLocation = TSTPAD.PanelLocations.PanelInside
                            ' The copy keeps the source tile's Top and level, so it sits at the
                            ' same height on the inside face, while its Left moves to
                            ' insidePanelLeft.
                            .Top = cTile(lngIndex).Top
                            .Left = insidePanelLeft
                            .PlacedLeft = .Left
                            .PlacedLevel = cTile(lngIndex).Level
                            .AccessDoorFinish = cTile(lngIndex).AccessDoorFinish
                            .AccessDoorStyle = cTile(lngIndex).AccessDoorStyle
                            .WhiteBoardOption = cTile(lngIndex).WhiteBoardOption
                            .PowerApplication = cTile(lngIndex).PowerApplication
                            .PlacedLocation = .PanelLocation
                            .PlacedTop = cTile(lngIndex).Top
                            .Place_Type = cTile(lngIndex).Type
                            .PartNumber = cTile(lngIndex).PartNumber
                            .Caption = cTile(lngIndex).Caption
                            .Picture = cTile(lngIndex).Picture
                            .Patterns = cTile(lngIndex).Patterns
                            .GlazingStyles = cTile(lngIndex).GlazingStyles
                            .ArchitecturalStyles = cTile(lngIndex).ArchitecturalStyles
                            .FinishStyle = cTile(lngIndex).FinishStyle
                            .TileON_Counter = cTile(lngIndex).TileON_Counter
                            .sifData = cTile(lngIndex).sifData
                            .TileOptions = cTile(lngIndex).TileOptions
                            .TileOptionDescriptions = cTile(lngIndex).TileOptionDescriptions
                            .Complete = cTile(lngIndex).Complete
                            .VeritcalPosition = cTile(lngIndex).VeritcalPosition
                            .PowerCutOut = cTile(lngIndex).PowerCutOut
                            .GTable_Counter = cTile(lngIndex).GTable_Counter
                            .TileON_Level = cTile(lngIndex).TileON_Level
                            .Specials = cTile(lngIndex).Specials
                            ' Brought to the front and made visible so the copy is drawn above the
                            ' panel graphics.
                            .BringToFront()
                            .Visible = True

                        End With

                    Else
                        MsgBox("Ran out of index", MsgBoxStyle.Critical, "ProjectPanel for Selrilia - Transit")
                        Exit Sub


                    End If
                End If
            End If
        Next
    End Sub

End Class
