Imports NORLENO.TLEPAD
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "


#End Region

    '------------------------- set different properties to use for different Base panel
    Private Sub setBasePanelTypes(ByVal pnlType As cTLEPanel.PanelTypes)
        ' Only the base frame (index 0) gets a background here. PT_None, Symmetric and
        ' Non_Symmetric match no case, so they leave every image and visibility as it was.
        Select Case pnlType
            Case cTLEPanel.PanelTypes.Standard, cTLEPanel.PanelTypes.Semi_Segmented, cTLEPanel.PanelTypes.Segmented, cTLEPanel.PanelTypes.SegmentedRail
                Outsidepanel(0).BackgroundImage = My.Resources.Frame
                Insidepanel(0).BackgroundImage = My.Resources.Frame
                OutsidePanel_raceway.Visible = True
                InsidePanel_raceway.Visible = True
                lblPanelType.Visible = True
                pnlTopTrim.Visible = True
                lblDoorSwing.Visible = False

                mnuCPanel.Enabled = True
                mnuPanelOptions.Enabled = True

            Case cTLEPanel.PanelTypes.Door
                Outsidepanel(0).BackgroundImage = My.Resources.DoorOut
                Insidepanel(0).BackgroundImage = My.Resources.DoorIn
                ' The door artwork has no raceway, so both raceway strips are hidden.
                ' SetPanelFrameHeights leaves the raceway height out of the type panel height for
                ' doors, to match.
                OutsidePanel_raceway.Visible = False
                InsidePanel_raceway.Visible = False
                lblPanelType.Visible = True
                pnlTopTrim.Visible = True
                lblDoorSwing.Visible = True

                mnuCPanel.Enabled = True
                mnuPanelOptions.Enabled = True

        End Select

    End Sub
    '----------------------------------------------------------------- clear the images of all the pannel in the extention panel
    Private Sub ClearExFrameImage()
        'back to default image
        Ex_Standard(0).Image = My.Resources.Standard36
        ' Each picture box keeps a fixed position in its array, so the index-to-height mapping
        ' here must stay in step with the one in SetExFrameImage, e.g. Standard slot 4 is the 30
        ' picture.
        Ex_Standard(1).Image = My.Resources.Standard42
        Ex_Standard(2).Image = My.Resources.Standard51
        Ex_Standard(3).Image = My.Resources.Standard66
        Ex_Standard(4).Image = My.Resources.Standard30
        '----------------------------------------------- add on frames
        Ex_AddFrame(0).Image = My.Resources.Add_On_15
        Ex_AddFrame(1).Image = My.Resources.Add_On_24
        Ex_AddFrame(2).Image = My.Resources.Add_On_30
        ' The same three add-on pictures appear twice, once for Non_Symmetric slots 0 to 2 and
        ' once for Symmetric slots 3 to 5.
        Ex_AddFrame(3).Image = My.Resources.Add_On_15
        Ex_AddFrame(4).Image = My.Resources.Add_On_24
        Ex_AddFrame(5).Image = My.Resources.Add_On_30
        Ex_AddFrame(6).Image = My.Resources.Add_On_15
        Ex_AddFrame(7).Image = My.Resources.Add_On_24
        Ex_AddFrame(8).Image = My.Resources.Add_On_15
        Ex_AddFrame(9).Image = My.Resources.Add_On_24
        Ex_AddFrame(10).Image = My.Resources.Add_On_6
        Ex_AddFrame(11).Image = My.Resources.Add_On_6
        '-------------------------------------------------- segmented
        Ex_Segmented(0).Image = My.Resources.Segmented36
        Ex_Segmented(1).Image = My.Resources.Segmented42
        Ex_Segmented(2).Image = My.Resources.Segmented51
        Ex_Segmented(3).Image = My.Resources.Segmented66
        Ex_Segmented(4).Image = My.Resources.Segmented30
        '------------------------------------------------------------ segmented rail
        Ex_SegmentedRail(0).Image = My.Resources.SegmentedRail36
        Ex_SegmentedRail(1).Image = My.Resources.SegmentedRail42
        Ex_SegmentedRail(2).Image = My.Resources.SegmentedRail51
        Ex_SegmentedRail(3).Image = My.Resources.SegmentedRail66
        '------------------------------------------------------- semi-segmented
        Ex_Semi_Segmented3.Image = My.Resources.Semi_Segmented66

        Ex_Door.Image = My.Resources.door_81     'door
        '------------------------------------------------------------------default corners in panel option panel of exgtesion panel
        Dim i As Integer
        ' Resets the five corner pictures so no corner option still looks chosen from a previous
        ' panel.
        For i = 0 To 4
            With PanelOptions(i)
                .Image = My.Resources.Page_Corner1 'clear all the pic in panel option
            End With
        Next i
    End Sub

    '------------------------------------------------------------------------ set different frame images as selected 
    Private Sub SetExFrameImage(ByVal pnlType As cTLEPanel.PanelTypes)
        ' Puts the "_1" (selected) picture on one gallery box. Call it after ClearExFrameImage so
        ' only the current choice shows as selected. A height with no matching case leaves every
        ' picture unchanged.
        Select Case pnlType
            Case cTLEPanel.PanelTypes.PT_None
                '----------------------------------------------------------------------------- do nothing
            Case cTLEPanel.PanelTypes.Standard
                ' Base types are keyed on the base frame's height, cPanel(0).pHeight.
                Select Case cPanel(0).pHeight
                    Case cTLEPanel.PanelHeights.PH_30
                        Ex_Standard(4).Image = My.Resources.Standard30_1
                    Case cTLEPanel.PanelHeights.PH_36
                        Ex_Standard(0).Image = My.Resources.Standard36_1
                    Case cTLEPanel.PanelHeights.PH_42
                        Ex_Standard(1).Image = My.Resources.Standard42_1
                    Case cTLEPanel.PanelHeights.PH_51
                        Ex_Standard(2).Image = My.Resources.Standard51_1
                    Case cTLEPanel.PanelHeights.PH_66
                        Ex_Standard(3).Image = My.Resources.Standard66_1
                End Select
            Case cTLEPanel.PanelTypes.Segmented
                Select Case cPanel(0).pHeight
                    Case cTLEPanel.PanelHeights.PH_30
                        Ex_Segmented(4).Image = My.Resources.Segmented30_1
                    Case cTLEPanel.PanelHeights.PH_36
                        Ex_Segmented(0).Image = My.Resources.Segmented36_1
                    Case cTLEPanel.PanelHeights.PH_42
                        Ex_Segmented(1).Image = My.Resources.Segmented42_1
                    Case cTLEPanel.PanelHeights.PH_51
                        Ex_Segmented(2).Image = My.Resources.Segmented51_1
                    Case cTLEPanel.PanelHeights.PH_66
                        Ex_Segmented(3).Image = My.Resources.Segmented66_1

                End Select

            Case cTLEPanel.PanelTypes.SegmentedRail
                ' The rail gallery has no 30 slot, so a 30-high segmented-rail base highlights
                ' nothing.
                Select Case cPanel(0).pHeight
                    Case cTLEPanel.PanelHeights.PH_36
                        Ex_SegmentedRail(0).Image = My.Resources.SegmentedRail36_1
                    Case cTLEPanel.PanelHeights.PH_42
                        Ex_SegmentedRail(1).Image = My.Resources.SegmentedRail42_1
                    Case cTLEPanel.PanelHeights.PH_51
                        Ex_SegmentedRail(2).Image = My.Resources.SegmentedRail51_1
                    Case cTLEPanel.PanelHeights.PH_66
                        Ex_SegmentedRail(3).Image = My.Resources.SegmentedRail66_1
                End Select

            Case cTLEPanel.PanelTypes.Semi_Segmented
                Ex_Semi_Segmented3.Image = My.Resources.Semi_Segmented66_1
            Case cTLEPanel.PanelTypes.Door
                Ex_Door.Image = My.Resources.door_81_1
            Case cTLEPanel.PanelTypes.Non_Symmetric
                ' Add-on types are keyed on the top add-on, cPanel(StackOnCount), so only the most
                ' recently stacked frame is highlighted. For example, with two add-ons it reads
                ' cPanel(2).
                Select Case cPanel(cPanel(0).StackOnCount).pHeight
                    Case cTLEPanel.PanelHeights.PHA_15
                        Ex_AddFrame(0).Image = My.Resources.Add_On_15_1
                    Case cTLEPanel.PanelHeights.PHA_12
                        ' 12 and 21 heights have their own slots (8 and 9) but reuse the 15 and 24
                        ' pictures; a 9 height uses the 6 picture in slot 11.
                        Ex_AddFrame(8).Image = My.Resources.Add_On_15_1
                    Case cTLEPanel.PanelHeights.PHA_9
                        Ex_AddFrame(11).Image = My.Resources.Add_On_6_1
                    Case cTLEPanel.PanelHeights.PHA_24
                        Ex_AddFrame(1).Image = My.Resources.Add_On_24_1
                    Case cTLEPanel.PanelHeights.PHA_21
                        Ex_AddFrame(9).Image = My.Resources.Add_On_24_1
                    Case cTLEPanel.PanelHeights.PHA_30
                        Ex_AddFrame(2).Image = My.Resources.Add_On_30_1
                End Select
            Case cTLEPanel.PanelTypes.Symmetric
                Select Case cPanel(cPanel(0).StackOnCount).pHeight
                    Case cTLEPanel.PanelHeights.PHA_15
                        Ex_AddFrame(3).Image = My.Resources.Add_On_15_1
                    Case cTLEPanel.PanelHeights.PHA_9
                        ' Symmetric add-ons use slots 3 to 7 and 10, parallel to the non-symmetric
                        ' slots above.
                        Ex_AddFrame(10).Image = My.Resources.Add_On_6_1
                    Case cTLEPanel.PanelHeights.PHA_12
                        Ex_AddFrame(6).Image = My.Resources.Add_On_15_1
                    Case cTLEPanel.PanelHeights.PHA_24
                        Ex_AddFrame(4).Image = My.Resources.Add_On_24_1
                    Case cTLEPanel.PanelHeights.PHA_21
                        Ex_AddFrame(7).Image = My.Resources.Add_On_24_1
                    Case cTLEPanel.PanelHeights.PHA_30
                        Ex_AddFrame(5).Image = My.Resources.Add_On_30_1
                End Select
        End Select

    End Sub
    Private Sub SetTopTrim(ByVal newTop As Integer)
        ' Places each top-trim control so its bottom edge sits one pixel above newTop. For
        ' example, newTop 100 with a 20-high label gives Top 79.
        lblTopTrim.Top = newTop - lblTopTrim.Height - 1
        lblTopTrimText.Top = newTop - lblTopTrimText.Height - 1
        picTopTrimOption.Top = newTop - picTopTrimOption.Height - 1
        '----------------------------------------------- turn on top trim image
        lblTopTrim.Visible = True
        lblTopTrimText.Visible = True
    End Sub
    '-------------------------------------------------------------------set the selected frame heights
    Private Sub SetPanelFrameHeights(ByVal index As Integer, ByVal PnlHeight As cTLEPanel.PanelHeights)
        Dim t, t2, ltop As Integer
        ' Sizes and stacks the frame at index on both faces, places the segment marks, updates the
        ' height labels, then resizes pnlType so its bottom edge stays fixed while it grows
        ' upward.
        cPanel(index).Visible = True
        pnlType.Visible = True

        If cPanel(0).Type = cTLEPanel.PanelTypes.Door Then
            ' Both formulas cancel pnlType.Height. For Door and PT_None, t2 is the raceway's
            ' bottom (Top + Height); otherwise t2 is the raceway's top, so the base frame's bottom
            ' meets the raceway. For example, raceway Top 40 and Height 20 give 60 or 40.
            t2 = pnlType.Height + OutsidePanel_raceway.Height - (pnlType.Height - OutsidePanel_raceway.Top)
        ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.PT_None Then
            t2 = pnlType.Height + OutsidePanel_raceway.Height - (pnlType.Height - OutsidePanel_raceway.Top)
        Else
            t2 = pnlType.Height - (pnlType.Height - OutsidePanel_raceway.Top)
        End If

        t = t2 - PnlHeight
        'getting the top of the panel for little repair when changing the size of a panel
        If cPanel(0).Type = cTLEPanel.PanelTypes.PT_None Then
            mnuPanelOptions.Enabled = False
            ' With no base type, index 1 is placed like a base frame from the raceway; only index
            ' 2 and up are stacked on the frame below.
            If index > 1 Then
                t = Outsidepanel(index - 1).Top - PnlHeight
            End If

        Else
            If index > 0 Then
                ' Stacks the frame directly on top of the previous one: its Top is the previous
                ' Top minus its own height, so its bottom touches the previous frame's top.
                t = Outsidepanel(index - 1).Top - PnlHeight
            End If
        End If

        With Insidepanel(index)

            ' The PanelHeights value is used directly as a pixel height, and both faces get the
            ' same Top so they stay aligned.
            .Height = PnlHeight
            .Top = t
        End With
        With Outsidepanel(index)
            .Height = PnlHeight
            .Top = t
        End With

        '-------------------------------------------------------------- Set the defaule width and pos of design mark
        lblOutMark0.Width = 115
        lblInMark0.Width = 115

        '--------------------------------------------------Set the Outside mark of segmented 
        If cPanel(0).Type = cTLEPanel.PanelTypes.Segmented Then

            ' Segmented: mark 0 goes 90 above the bottom for the 42 height, 45 above it for the 30
            ' height, and at 45 from the top otherwise. Marks 1 to 3 then follow at 45-pixel steps
            ' down.
            If cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_42 Then
                lblOutMark0.Top = CInt(cPanel(0).pHeight) - 90
            ElseIf cPanel(0).pHeight = cTLEPanel.PanelHeights.PH_30 Then
                lblOutMark0.Top = CInt(cPanel(0).pHeight) - 45
            Else
                lblOutMark0.Top = 45
            End If

            lblOutMark1.Top = lblOutMark0.Top + 45
            lblOutMark2.Top = lblOutMark1.Top + 45
            lblOutMark3.Top = lblOutMark2.Top + 45

            ' Inside marks always copy the outside marks' Tops so both faces show the same segment
            ' lines.
            lblInMark0.Top = lblOutMark0.Top
            lblInMark1.Top = lblOutMark1.Top
            lblInMark2.Top = lblOutMark2.Top
            lblInMark3.Top = lblOutMark3.Top

            lblOutMark3.Visible = True
            lblOutMark2.Visible = True
            lblOutMark1.Visible = True
            lblOutMark0.Visible = True

            lblInMark3.Visible = True
            lblInMark2.Visible = True
            lblInMark1.Visible = True
            lblInMark0.Visible = True

        ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.SegmentedRail Then
            lblOutMark0.Visible = True
            lblInMark0.Visible = True
            lblOutMark1.Visible = False
            lblInMark1.Visible = False
            lblOutMark2.Visible = False
            lblInMark2.Visible = False
            lblOutMark3.Visible = False
            lblInMark3.Visible = False

            ' Segmented rail: mark 0 sits 72 above the frame bottom. From a height of 108 up, two
            ' more marks follow going upward. For example, 150 gives 78, then 60 (18 higher), then
            ' 15 (45 higher), and mark 3 stays hidden.
            lblOutMark0.Top = CInt(cPanel(0).pHeight) - 72
            If CInt(cPanel(0).pHeight) >= 108 Then
                lblOutMark1.Top = lblOutMark0.Top - 18
                lblOutMark1.Visible = True
                lblInMark1.Visible = True

                lblOutMark2.Top = lblOutMark1.Top - 45
                lblOutMark2.Visible = True
                lblInMark2.Visible = True

                lblInMark3.Top = lblOutMark2.Top - 45
                lblOutMark3.Visible = False
                lblInMark3.Visible = False
            End If

            lblInMark0.Top = lblOutMark0.Top
            lblInMark1.Top = lblOutMark1.Top
            lblInMark2.Top = lblOutMark2.Top
            lblInMark3.Top = lblOutMark3.Top
        ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Semi_Segmented Then
            lblOutMark0.Top = 45
            lblOutMark1.Top = lblOutMark0.Top + 45
            lblOutMark0.Visible = True
            lblOutMark1.Visible = True
            lblOutMark2.Visible = False
            lblOutMark3.Visible = False

            lblInMark0.Top = lblOutMark0.Top
            lblInMark1.Top = lblOutMark1.Top
            lblInMark0.Visible = True
            lblInMark1.Visible = True
            lblInMark2.Visible = False
            lblInMark3.Visible = False

        ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Standard Then

            ' Standard: one mark 90 above the bottom, shown only when the base is at least 108
            ' high. For example, 120 puts it at 30; shorter bases hide it.
            If CInt(cPanel(0).pHeight) >= 108 Then
                ltop = CInt(cPanel(0).pHeight) - 90
                lblOutMark0.Top = ltop
                lblOutMark0.Visible = True
                lblInMark0.Visible = True
            Else
                lblOutMark0.Visible = False
                lblInMark0.Visible = False
            End If

            lblInMark0.Top = lblOutMark0.Top
            lblOutMark1.Visible = False
            lblInMark1.Visible = False
            lblOutMark2.Visible = False
            lblOutMark3.Visible = False
            lblInMark2.Visible = False
            lblInMark3.Visible = False

        Else
            lblOutMark3.Visible = False
            lblOutMark2.Visible = False
            lblOutMark1.Visible = False
            lblOutMark0.Visible = False

            lblInMark3.Visible = False
            lblInMark2.Visible = False
            lblInMark1.Visible = False
            lblInMark0.Visible = False
        End If

        ' A zero height removes the frame at this index from both faces; any other height
        ' re-aligns it horizontally with the base frame.
        If PnlHeight = cTLEPanel.PanelHeights.PH_0 Then
            Insidepanel(index).Visible = False
            Outsidepanel(index).Visible = False
        Else
            Insidepanel(index).Left = Insidepanel(0).Left
            Insidepanel(index).Visible = True
            Insidepanel(index).Top = t
            Outsidepanel(index).Left = Outsidepanel(0).Left
            Outsidepanel(index).Visible = True
            Outsidepanel(index).Top = t
        End If

        ' With no base type, the previous base-height text is kept and still counts toward the
        ' total.
        If cPanel(0).Type <> cTLEPanel.PanelTypes.PT_None Then lblBaseHeight.Text = cPanel(0).pHeightSTR

        lblAddOnHeight.Text = cPanel(0).Find_TotalHeight_StackOnsSTR
        ' The total is the numeric sum of the two label texts, written back as text. It is then
        ' converted into the base panel's pHeightTotal, so the labels must hold parseable heights
        ' before this line.
        lblTotalHeight.Text = ConvertStrToInt(lblAddOnHeight.Text) + ConvertStrToInt(lblBaseHeight.Text)

        cPanel(0).pHeightTotal = ConvertPanelHeight_STR_PH(lblTotalHeight.Text, 0)

        cboTypes.Text = strPanelTypeName

        ' Bottom-left anchoring keeps the frames and their labels pinned to pnlType's bottom when
        ' pnlType is resized further down.
        Dim tmpPanelAnchor As System.Windows.Forms.AnchorStyles = CType(System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles)
        For i As Integer = 0 To 3
            Outsidepanel(i).Anchor = tmpPanelAnchor
            Insidepanel(i).Anchor = tmpPanelAnchor
            pnlLabel(i).Visible = Outsidepanel(i).Visible
            pnlLabel(i).Top = Outsidepanel(i).Top
            pnlLabel(i).Anchor = tmpPanelAnchor
        Next i

        ' t2 is now pnlType's bottom edge, the fixed line it grows upward from.
        t2 = pnlType.Height + pnlType.Top

        If cPanel(0).Type = cTLEPanel.PanelTypes.PT_None Then

            If index <= 1 Then
                ' Base size: the frame height plus raceway, top trim, side label and one pixel,
                ' with Top moved so the bottom stays put.
                t = t2 - PnlHeight - (OutsidePanel_raceway.Height + pnlTopTrim.Height + pnlSideLabel.Height + 1) 'adust top due to increasing the heigh
                pnlType.Height = PnlHeight + (OutsidePanel_raceway.Height + pnlTopTrim.Height + pnlSideLabel.Height + 1) ' adjust height when increase in size
            Else
                ' Each add-on grows pnlType by its own height and shifts it up by the same amount.
                ' For example, Top 300 and Height 200 with a 90 add-on become Top 210 and Height
                ' 290, still ending at 500.
                t = t2 - pnlType.Height - PnlHeight
                pnlType.Height = pnlType.Height + PnlHeight
            End If

        Else

            If index = 0 Then
                If cPanel(0).Type = cTLEPanel.PanelTypes.Door Then
                    ' Doors leave out the raceway height because the raceway is hidden for them in
                    ' setBasePanelTypes.
                    t = t2 - PnlHeight - (pnlTopTrim.Height + pnlSideLabel.Height + 1) 'adust top due to increasing the heigh
                    pnlType.Height = PnlHeight + (pnlTopTrim.Height + pnlSideLabel.Height + 1) ' adjust height when increase in size
                Else
                    t = t2 - PnlHeight - (OutsidePanel_raceway.Height + pnlTopTrim.Height + pnlSideLabel.Height + 1) 'adust top due to increasing the heigh
                    pnlType.Height = PnlHeight + (OutsidePanel_raceway.Height + pnlTopTrim.Height + pnlSideLabel.Height + 1) ' adjust height when increase in size
                End If

            Else
                t = t2 - pnlType.Height - PnlHeight
                pnlType.Height = pnlType.Height + PnlHeight
            End If

        End If

        pnlType.Top = t
        panelTop = pnlDesign.Top + pnlGroup.Top + pnlType.Top

        ' Runs after pnlType.Top is final, since it works from the updated layout.
        SetupPanelLevel()

        newType = True

        ' A hidden base panel is reset to no top trim.
        If cPanel(0).Visible = False Then cPanel(0).TopTrim = cTLEPanel.PanelTopTrim.N

        pnlDesign.Refresh()
    End Sub

    '-----------------------------------------------------------------clear the partnumber lst
    Private Sub ClearPartnumberList()
        ' Removes all entries, so the list holds only what the caller adds next.
        With lstPanelPartnumber
            If .Items.Count > 0 Then
                .Items.Clear()
            End If
        End With
    End Sub

    Private Sub SetToolTips(ByVal sender As Object, ByVal text As String, Optional ByVal title As String = "", Optional ByVal ico As ToolTipIcon = ToolTipIcon.None)

        ' ToolTipTitle and ToolTipIcon belong to the single shared ToolTip component, so they
        ' apply to every control's tip shown afterwards, not just sender's. The same text is also
        ' echoed to the status bar.
        With ToolTip
            .ToolTipTitle = title
            .ToolTipIcon = ico
            .SetToolTip(sender, text)
            Status_Text_Icon(StatusBar, text, Nothing)
        End With
    End Sub

    Private Sub SetListPanelPartnumber(ByVal listCount As Integer)
        ClearPartnumberList()

        ' listCount is inclusive, so listCount + 1 entries are added, and cPanel must hold that
        ' many. Entry 0 is always labelled as the base and the rest as add-ons.
        For i As Integer = 0 To listCount
            If i = 0 Then
                lstPanelPartnumber.Items.Add("Base: " + cPanel(i).PartNumber)
            Else
                lstPanelPartnumber.Items.Add("Add-On: " + cPanel(i).PartNumber)
            End If
            AssignPanelPartnumber(i)
        Next


    End Sub

    Private Sub ShowPropertyWindow(ByVal propertyON As Boolean)

        ' Switches between two fixed layouts. In both, fraPanelInfo ends near the same bottom (208
        ' + 261 = 469, 385 + 85 = 470), and fraSave takes the height the info frame gives up.
        If propertyON = True Then
            With fraPanelInfo
                .Top = 208
                .Height = 261
            End With
            fraSave.Height = 200
        Else
            With fraPanelInfo
                .Top = 385
                .Height = 85
            End With
            fraSave.Height = 382
        End If
    End Sub

    '------------------------------------------------------------------Match all the placed insdie tile to the cooresponding outside tile
    Private Sub MatchInside2Outside()

        Dim e As MsgBoxResult
        If e = MsgBoxResult.No Then Exit Sub
        ' First pass over the 15 tile slots: clears every placed inside tile except glazed-back
        ' kinds. Those are kept because the second pass skips the glazed outside tiles they pair
        ' with.
        For i As Integer = 0 To 14
            If cTile(i).PanelLocation = PanelLocations.PanelInside AndAlso cTile(i).Placed = True AndAlso cTile(i).Type <> TileTypes.Glazed_Back And cTile(i).Type <> TileTypes.Glazed_Corridor_Back And cTile(i).Type <> TileTypes.Double_Architectural_Glazed_Back And cTile(i).Type <> TileTypes.Double_Architectural_Glazed_Corridor_Back And cTile(i).Type <> TileTypes.Double_Glaze_Corridor_Back And cTile(i).Type <> TileTypes.Double_Glazed_Back And cTile(i).Type <> TileTypes.Architectural_Glazed_Back And cTile(i).Type <> TileTypes.Architectural_Glazed_Corridor_Back Then
                'make sure the one outside and one inside are different if user selects simetrical with same pane option.
                'The needed tile cannot be removed.
                cTile(i).Enabled = False '----- do not use cTile(i).Placed = False because tile would then be placeed in a non-inside layer 
                ClearTile(i)
                ' Closes the property display, which could otherwise still show a tile that has
                ' just been cleared.
                ShowTileProperties(False, 0)
            End If
        Next i

        '------------------------------------------------------------ go through all tiles
        For i As Integer = 0 To 14  'go through all  panel
            ' Second pass: every placed, non-glazed outside tile gets a copy on the inside face at
            ' the same Top and at insidePanelLeft. The copies land in slots within this same 0 to
            ' 14 range but are marked PanelInside, so this loop never copies them again.
            If cTile(i).Placed = True And cTile(i).PanelLocation = PanelLocations.PanelOutside Then
                'match every outside tile to back tile.
                If cTile(i).Type <> TileTypes.Glazed And cTile(i).Type <> TileTypes.Glazed_Corridor And cTile(i).Type <> TileTypes.Double_Architectural_Glazed And cTile(i).Type <> TileTypes.Double_Architectural_Glazed_Corridor And cTile(i).Type <> TileTypes.Double_Glazed_Corridor And cTile(i).Type <> TileTypes.Double_Glazed And cTile(i).Type <> TileTypes.Architectural_Glazed And cTile(i).Type <> TileTypes.Architectural_Glazed_Corridor Then

                    ' FindAvailableTileIndex reports 100 when no slot is free; slots freed by the
                    ' first pass can be reused here.
                    Dim j As Short = FindAvailableTileIndex()
                    If j <> 100 Then
                        With cTile(j)
                            .Index = j
                            .Enabled = True
                            .Placed = True
                            .Placeable = PlacementConstants.Place_Default
                            .Type = cTile(i).Type
                            .Height = cTile(i).Height
                            .TileHeight = cTile(i).TileHeight
                            .Caption = cTile(i).Caption
                            .ButtonColor = cTile(i).ButtonColor
                            .ACADColor = cTile(i).ACADColor
                            .StackOnLevel = cTile(i).StackOnLevel
                            .Level = cTile(i).Level

                            ' The Placed* fields are filled from the same values as the live
                            ' position, so the copy starts with its placed state already matching
                            ' where it is drawn.
                            .PanelLocation = PanelLocations.PanelInside
                            .Top = cTile(i).Top
                            .Left = insidePanelLeft

                            .PlacedLeft = .Left
                            .PlacedLevel = cTile(i).Level
                            .PlacedLocation = .PanelLocation
                            .PlacedTop = cTile(i).Top

                            .Place_Type = cTile(i).Type
                            .PartNumber = cTile(i).PartNumber
                            .Caption = cTile(i).Caption
                            .Picture = cTile(i).Picture
                            .Patterns = cTile(i).Patterns
                            .PowerConfiguration = cTile(i).PowerConfiguration
                            .InterationalPowerConfiguration = cTile(i).InterationalPowerConfiguration
                            .TileFrameStyle = cTile(i).TileFrameStyle
                            .FinishStyle = cTile(i).FinishStyle

                            .TileON_Counter = cTile(i).TileON_Counter
                            .sifData = cTile(i).sifData
                            .GTable_Counter = cTile(i).GTable_Counter
                            .TileON_Level = cTile(i).TileON_Level
                            .TileOptions = cTile(i).TileOptions
                            .TileOptionDescriptions = cTile(i).TileOptionDescriptions
                            .VeritcalPosition = cTile(i).VeritcalPosition
                            .GlazingFinish = cTile(i).GlazingFinish
                            .Complete = cTile(i).Complete
                            .ForeColor = cTile(i).ForeColor
                            .Specials = cTile(i).Specials

                            ' The copy is brought in front of the inside frame so it is drawn over
                            ' it.
                            .BringToFront()
                            .Visible = True
                        End With
                    Else
                        ' Stops at the first tile that finds no free slot; copies already made
                        ' stay placed, and later outside tiles are left without inside copies.
                        MsgBox("Ran out of tiles to place", MsgBoxStyle.Critical, "  No More Tiles Available")
                        Exit Sub
                    End If

                End If
            End If
        Next i

    End Sub

End Class
