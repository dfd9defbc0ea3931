Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Private Sub CheckOkPlaceAddOn(ByVal sender As System.Object, _
                                  ByVal Ok As Boolean, _
                                  ByVal msg As String)
        ' The cursor is chosen by two flags: a failed placement gets custom cursor 6, a good one
        ' gets the hand cursor, and both fall back to the default cursor while runcatalog is set;
        ' the status bar always shows msg with a red or green button. sender must be a Control or
        ' the cast throws.
        If Not Ok Then
            If Not runcatalog Then
                CType(sender, Control).Cursor = cCursors.customCursors(6)
            Else
                CType(sender, Control).Cursor = Cursors.Default
            End If
            Status_Text_Icon(msg, My.Resources.Button_Red)
        Else
            If Not runcatalog Then
                CType(sender, Control).Cursor = Cursors.Hand
            Else
                CType(sender, Control).Cursor = Cursors.Default
            End If
            Status_Text_Icon(msg, My.Resources.Button_Green)
        End If
    End Sub


    Private Sub SetBaseFrameInfo(ByVal pnltype As cBELROLIOPanel.PanelTypes, _
                                 Optional ByVal pnlOption As Boolean = False, _
                                 Optional ByVal newPanel As Boolean = False)

        ' Order matters: the raceway image and thumbnail highlight are set first, then
        ' SetPanelFrameHeights sizes the base and refreshes the height labels that the newPanel
        ' branch reads below.
        setBasePanelType(pnltype)
        ClearPartnumberList()
        SetExFrameImage(pnltype)
        SetPanelFrameHeights(0, cPanel(0).pHeight)
        If Outsidepanel(0).Visible Then
            ' The lookup uses the base type, the base height converted to its string form and a
            ' fixed "xx" argument; the TFR value and the list entry are only set when the outside
            ' base panel reports Visible.
            cPanel(0).PartNumber = FindPartNumber_Panel(cPanel(0).Type, _
                                                        cPanelInfo.ConvertPanelHeight_PH_STR(cPanel(0).pHeight), "xx")

            cPanel(0).TFR = LN_Value_TFR()
            SetListPanelPartnumber(0, cPanel(0).PartNumber)
        End If
        If newPanel Then

            ' lblTotalHeight.Text was just rewritten by SetPanelFrameHeights, so the type name and
            ' combo text take the current total height string.
            strPanelTypeName = lblTotalHeight.Text
            cboTypes.Text = strPanelTypeName
            TopTrimOption = False ' the frame reads its own options, even after a dismissed top trim popup
            ' runcatalog is raised only for the duration of the catalog call so cursor feedback
            ' stays on the default cursor while it runs.
            runcatalog = True
            CatalogView_Panel(0, boolCatalogView, False)
            runcatalog = False
            ' Cancel is set outside this method; when it is set, both the outside image and the
            ' top-trim option show the Incomplete image and the flag is reset so the next call
            ' starts clean.
            If Cancel Then
                IncompleteOptions(True, 0)
                outsidePic(0).Image = My.Resources.Incomplete
                IncompleteOptions(False, 0)
                picTopTrimOption.Image = My.Resources.Incomplete
                Cancel = False
            Else
                ShowPanelOption(ShowOptionWindow)
            End If
        End If
        ' Runs for every call, whether or not the part number was added to the list above.
        AssignPanelPartnumber(0)
    End Sub

    Private Sub setBasePanelType(ByVal pnlType As cBELROLIOPanel.PanelTypes)
        ' PT_None leaves both raceway images unchanged; the four flush-family types get the flush
        ' raceway and every other type, add-ons included, gets the elevated raceway.
        If pnlType <> cBELROLIOPanel.PanelTypes.PT_None Then

            If pnlType = cBELROLIOPanel.PanelTypes.Flush_Panel_Wall Or _
               pnlType = cBELROLIOPanel.PanelTypes.Convertible_Panel_Wall Or _
               pnlType = cBELROLIOPanel.PanelTypes.Flush_FH_Window_DG Or _
               pnlType = cBELROLIOPanel.PanelTypes.Flush_FH_Window_SG Then
                OutsidePanel_raceway.BackgroundImage = My.Resources.BaseRacewayFlush
                InsidePanel_raceway.BackgroundImage = My.Resources.BaseRacewayFlush
            Else
                OutsidePanel_raceway.BackgroundImage = My.Resources.ElevatedRaceway1
                InsidePanel_raceway.BackgroundImage = My.Resources.ElevatedRaceway1
            End If
        End If
    End Sub

    Public Function setBasePanelTypeCaption(ByVal pnlType As cBELROLIOPanel.PanelTypes) As String
        ' Besides returning the caption, this swaps the raceway images for the type; any type not
        ' listed, PT_None included, returns an empty string.
        setBasePanelType(pnlType)
        Select Case pnlType
            Case cBELROLIOPanel.PanelTypes.Elevated_Panel_Wall
                Return "Elevated Panel Wall"
            Case cBELROLIOPanel.PanelTypes.Flush_Panel_Wall
                Return "Flush Panel Wall"
            Case cBELROLIOPanel.PanelTypes.Convertible_Panel_Wall
                Return "Convertible Panel Wall"
            Case cBELROLIOPanel.PanelTypes.Elevated_FH_Window_DG
                Return "Elevated Window DG"
            Case cBELROLIOPanel.PanelTypes.Elevated_FH_Window_SG
                Return "Elevated Window SG"
            Case cBELROLIOPanel.PanelTypes.Flush_FH_Window_DG
                Return "Flush Window DG"
            Case cBELROLIOPanel.PanelTypes.Flush_FH_Window_SG
                Return "Flush Window SG"
            Case cBELROLIOPanel.PanelTypes.AddOn_Window_DG
                Return "Add-On Window DG"
            Case cBELROLIOPanel.PanelTypes.AddOn_Window_SG
                Return "Add-On Window SG"
            Case Else
                Return ""
        End Select
    End Function

    Private Sub ClearExFrameImage()
        ' Resets every thumbnail to its plain image; the convertible wall reuses the flush images,
        ' and all window slots share one image regardless of height.
        Ex_Flush_Wall(0).Image = My.Resources.Flush_29
        Ex_Flush_Wall(1).Image = My.Resources.Flush_42
        Ex_Flush_Wall(2).Image = My.Resources.Flush_51
        Ex_Flush_Wall(3).Image = My.Resources.flush_66

        Ex_Elevated_Wall(0).Image = My.Resources.elevated_29
        Ex_Elevated_Wall(1).Image = My.Resources.elevated_42
        Ex_Elevated_Wall(2).Image = My.Resources.elevated_51
        Ex_Elevated_Wall(3).Image = My.Resources.elevated_66

        Ex_Convertible_Wall(0).Image = My.Resources.Flush_29
        Ex_Convertible_Wall(1).Image = My.Resources.Flush_42
        Ex_Convertible_Wall(2).Image = My.Resources.Flush_51
        Ex_Convertible_Wall(3).Image = My.Resources.flush_66

        For panelCount As Integer = 0 To 3
            Ex_ElevatedSglWindow(panelCount).Image = My.Resources.ElevatedSignleGlazed66
            Ex_ElevatedDblWindow(panelCount).Image = My.Resources.ElevatedDoubleGlazed_66
            Ex_FlushSglWindow(panelCount).Image = My.Resources.FlushSignleGlazed66
            Ex_FlushDblWindow(panelCount).Image = My.Resources.FlushDoubleGlazed_66
        Next

        For panelCount As Integer = 0 To 5
            Ex_AddOnWinSgl(panelCount).Image = My.Resources.AddOnGlazedSingle
            Ex_AddOnWinDbl(panelCount).Image = My.Resources.AddOnGlazedDouble
        Next

    End Sub

    Private Sub SetExFrameImage(ByVal pnlType As cBELROLIOPanel.PanelTypes)
        'sets the selected panel type
        If pnlType = cBELROLIOPanel.PanelTypes.Flush_Panel_Wall Then
            ' Only the one thumbnail matching the base height is swapped to its "a" image. Other
            ' thumbnails keep what they had, so ClearExFrameImage must run beforehand to drop an
            ' earlier pick. A height with no case changes nothing.
            Select Case cPanel(0).pHeight
                Case cBELROLIOPanel.PanelHeights.PH_29
                    Ex_Flush_Wall(0).Image = My.Resources.Flush_29a
                Case cBELROLIOPanel.PanelHeights.PH_42
                    Ex_Flush_Wall(1).Image = My.Resources.Flush_42a
                Case cBELROLIOPanel.PanelHeights.PH_51
                    Ex_Flush_Wall(2).Image = My.Resources.Flush_51a
                Case cBELROLIOPanel.PanelHeights.PH_66
                    Ex_Flush_Wall(3).Image = My.Resources.flush_66a
            End Select
        ElseIf pnlType = cBELROLIOPanel.PanelTypes.Elevated_Panel_Wall Then

            Select Case cPanel(0).pHeight
                Case cBELROLIOPanel.PanelHeights.PH_29
                    Ex_Elevated_Wall(0).Image = My.Resources.elevated_29a
                Case cBELROLIOPanel.PanelHeights.PH_42
                    Ex_Elevated_Wall(1).Image = My.Resources.elevated_42a
                Case cBELROLIOPanel.PanelHeights.PH_51
                    Ex_Elevated_Wall(2).Image = My.Resources.elevated_51a
                Case cBELROLIOPanel.PanelHeights.PH_66
                    Ex_Elevated_Wall(3).Image = My.Resources.elevated_66a
            End Select

        ElseIf pnlType = cBELROLIOPanel.PanelTypes.Convertible_Panel_Wall Then
            Select Case cPanel(0).pHeight
                Case cBELROLIOPanel.PanelHeights.PH_29
                    Ex_Convertible_Wall(0).Image = My.Resources.Flush_29a
                Case cBELROLIOPanel.PanelHeights.PH_42
                    Ex_Convertible_Wall(1).Image = My.Resources.Flush_42a
                Case cBELROLIOPanel.PanelHeights.PH_51
                    Ex_Convertible_Wall(2).Image = My.Resources.Flush_51a
                Case cBELROLIOPanel.PanelHeights.PH_66
                    Ex_Convertible_Wall(3).Image = My.Resources.flush_66a
            End Select
        ElseIf pnlType = cBELROLIOPanel.PanelTypes.Elevated_FH_Window_DG Then
            ' For full-height windows the image is the same at every height; only the slot index
            ' follows the height, for example PH_42 changes slot 1.
            Select Case cPanel(0).pHeight
                Case cBELROLIOPanel.PanelHeights.PH_29
                    Ex_ElevatedDblWindow(0).Image = My.Resources.ElevatedDoubleGlazed_66a
                Case cBELROLIOPanel.PanelHeights.PH_42
                    Ex_ElevatedDblWindow(1).Image = My.Resources.ElevatedDoubleGlazed_66a
                Case cBELROLIOPanel.PanelHeights.PH_51
                    Ex_ElevatedDblWindow(2).Image = My.Resources.ElevatedDoubleGlazed_66a
                Case cBELROLIOPanel.PanelHeights.PH_66
                    Ex_ElevatedDblWindow(3).Image = My.Resources.ElevatedDoubleGlazed_66a
            End Select

        ElseIf pnlType = cBELROLIOPanel.PanelTypes.Elevated_FH_Window_SG Then
            Select Case cPanel(0).pHeight
                Case cBELROLIOPanel.PanelHeights.PH_29
                    Ex_ElevatedSglWindow(0).Image = My.Resources.ElevatedSignleGlazed66a
                Case cBELROLIOPanel.PanelHeights.PH_42
                    Ex_ElevatedSglWindow(1).Image = My.Resources.ElevatedSignleGlazed66a
                Case cBELROLIOPanel.PanelHeights.PH_51
                    Ex_ElevatedSglWindow(2).Image = My.Resources.ElevatedSignleGlazed66a
                Case cBELROLIOPanel.PanelHeights.PH_66
                    Ex_ElevatedSglWindow(3).Image = My.Resources.ElevatedSignleGlazed66a
            End Select

        ElseIf pnlType = cBELROLIOPanel.PanelTypes.Flush_FH_Window_DG Then

            Select Case cPanel(0).pHeight
                Case cBELROLIOPanel.PanelHeights.PH_29
                    Ex_FlushDblWindow(0).Image = My.Resources.FlushDoubleGlazed_66a
                Case cBELROLIOPanel.PanelHeights.PH_42
                    Ex_FlushDblWindow(1).Image = My.Resources.FlushDoubleGlazed_66a
                Case cBELROLIOPanel.PanelHeights.PH_51
                    Ex_FlushDblWindow(2).Image = My.Resources.FlushDoubleGlazed_66a
                Case cBELROLIOPanel.PanelHeights.PH_66
                    Ex_FlushDblWindow(3).Image = My.Resources.FlushDoubleGlazed_66a
            End Select
        ElseIf pnlType = cBELROLIOPanel.PanelTypes.Flush_FH_Window_SG Then
            Select Case cPanel(0).pHeight
                Case cBELROLIOPanel.PanelHeights.PH_29
                    Ex_FlushSglWindow(0).Image = My.Resources.FlushSignleGlazed66a
                Case cBELROLIOPanel.PanelHeights.PH_42
                    Ex_FlushSglWindow(1).Image = My.Resources.FlushSignleGlazed66a
                Case cBELROLIOPanel.PanelHeights.PH_51
                    Ex_FlushSglWindow(2).Image = My.Resources.FlushSignleGlazed66a
                Case cBELROLIOPanel.PanelHeights.PH_66
                    Ex_FlushSglWindow(3).Image = My.Resources.FlushSignleGlazed66a
            End Select
        ElseIf pnlType = cBELROLIOPanel.PanelTypes.AddOn_Window_SG Then
            ' Add-on thumbnails read the height of the panel at the index held in the base panel's
            ' StackOnCount rather than the base height; PH_9 through PH_37 map to slots 0 to 5.
            Select Case cPanel(cPanel(0).StackOnCount).pHeight
                Case cBELROLIOPanel.PanelHeights.PH_9
                    Ex_AddOnWinSgl(0).Image = My.Resources.AddOnGlazedSingle_a
                Case cBELROLIOPanel.PanelHeights.PH_13
                    Ex_AddOnWinSgl(1).Image = My.Resources.AddOnGlazedSingle_a
                Case cBELROLIOPanel.PanelHeights.PH_15
                    Ex_AddOnWinSgl(2).Image = My.Resources.AddOnGlazedSingle_a
                Case cBELROLIOPanel.PanelHeights.PH_22
                    Ex_AddOnWinSgl(3).Image = My.Resources.AddOnGlazedSingle_a
                Case cBELROLIOPanel.PanelHeights.PH_24
                    Ex_AddOnWinSgl(4).Image = My.Resources.AddOnGlazedSingle_a
                Case cBELROLIOPanel.PanelHeights.PH_37
                    Ex_AddOnWinSgl(5).Image = My.Resources.AddOnGlazedSingle_a
            End Select
        ElseIf pnlType = cBELROLIOPanel.PanelTypes.AddOn_Window_DG Then
            Select Case cPanel(cPanel(0).StackOnCount).pHeight
                Case cBELROLIOPanel.PanelHeights.PH_9
                    Ex_AddOnWinDbl(0).Image = My.Resources.AddOnGlazedDouble_a
                Case cBELROLIOPanel.PanelHeights.PH_13
                    Ex_AddOnWinDbl(1).Image = My.Resources.AddOnGlazedDouble_a
                Case cBELROLIOPanel.PanelHeights.PH_15
                    Ex_AddOnWinDbl(2).Image = My.Resources.AddOnGlazedDouble_a
                Case cBELROLIOPanel.PanelHeights.PH_22
                    Ex_AddOnWinDbl(3).Image = My.Resources.AddOnGlazedDouble_a
                Case cBELROLIOPanel.PanelHeights.PH_24
                    Ex_AddOnWinDbl(4).Image = My.Resources.AddOnGlazedDouble_a
                Case cBELROLIOPanel.PanelHeights.PH_37
                    Ex_AddOnWinDbl(5).Image = My.Resources.AddOnGlazedDouble_a
            End Select
        End If

    End Sub

    Private Sub SetPanelFrameHeights(ByVal index As Integer, _
                                     ByVal PnlHeight As cBELROLIOPanel.PanelHeights)

        ' Holds the computed top edge for the level being sized, and is reused later for the new
        ' top of the pnlType background.
        Dim panelMaxBottom As Integer

        cPanel(index).Visible = True
        pnlType.Visible = True

        ' The height enum value is used as a pixel count; the base is drawn 18 pixels shorter, so
        ' a value of 100 gives an 82-pixel base, while add-ons use their full value.
        If index = 0 Then PnlHeight -= 18

        ' This simplifies to OutsidePanel_raceway.Top. With the raceway top at 300 and an 82-pixel
        ' base, the base top becomes 218, so the base sits directly on the raceway.
        Dim baseTop As Integer = pnlType.Height - _
                              (pnlType.Height - OutsidePanel_raceway.Top)
        panelMaxBottom = baseTop - PnlHeight


        ''sets the panel bottom to the top of the below panel
        If index > 0 Then panelMaxBottom = Outsidepanel(index - 1).Top - PnlHeight


        ''' sets the Panel to the selected height
        Insidepanel(index).Height = PnlHeight
        ' Inside and outside views get identical height and top so the two previews stay in step;
        ' for add-ons the top is the level below's top minus the height, stacking upward.
        Insidepanel(index).Top = panelMaxBottom

        Outsidepanel(index).Height = PnlHeight
        Outsidepanel(index).Top = panelMaxBottom


        If index = 0 Then

            If cPanel(0).Type = cBELROLIOPanel.PanelTypes.Elevated_Panel_Wall Or _
               cPanel(0).Type = cBELROLIOPanel.PanelTypes.Flush_Panel_Wall Or _
               cPanel(0).Type = cBELROLIOPanel.PanelTypes.Convertible_Panel_Wall Then

                ' The third markers show only for the solid wall types when the base height value
                ' is above 87; window bases always hide them.
                If cPanel(0).pHeight > 87 Then
                    lblOutMark3.Visible = True
                    lblInMark3.Visible = True
                Else
                    lblOutMark3.Visible = False
                    lblInMark3.Visible = False
                End If

                ''sets the 2nd layer background frame to the panel frame image
                Outsidepanel(index).BackgroundImage = My.Resources.PanelFrame
                Insidepanel(index).BackgroundImage = My.Resources.PanelFrame
            Else
                lblOutMark3.Visible = False
                lblInMark3.Visible = False

                ''sets the 2nd layer background frame to the panel frame image
                Outsidepanel(index).BackgroundImage = My.Resources.GlazedFrame
                Insidepanel(index).BackgroundImage = My.Resources.GlazedFrame
            End If
        Else
            ''sets the 2nd layer background frame to the Glazed image
            Outsidepanel(index).BackgroundImage = My.Resources.GlazedFrame
            Insidepanel(index).BackgroundImage = My.Resources.GlazedFrame
        End If


        ''keeps the AddOn panles rows aligned or square to the base panle.
        If PnlHeight <> cBELROLIOPanel.PanelHeights.PH_0 Then
            ' Add-on rows are aligned to the base panel's left edge, except at height PH_0, where
            ' the left position is left unchanged.
            Insidepanel(index).Left = Insidepanel(0).Left
            Outsidepanel(index).Left = Outsidepanel(0).Left
        End If

        ' Lets pending window messages, including paints and queued events, run before the panels
        ' are shown, so event handlers can run in the middle of this method.
        Application.DoEvents()

        Insidepanel(index).Visible = True
        Outsidepanel(index).Visible = True

        ' Only levels 0 and 1 feed the labels, so the total is the base plus the first add-on:
        ' "42" and "15" give 57, which is implicitly converted back to text.
        lblBaseHeight.Text = cPanel(0).pHeightSTR
        lblAddOnHeight.Text = cPanel(1).pHeightSTR
        lblTotalHeight.Text = ConvertStrToInt(lblAddOnHeight.Text) + ConvertStrToInt(lblBaseHeight.Text)

        ' The stored total height is parsed back from the label text, so it follows the same
        ' conversion as what the user sees.
        cPanel(0).pHeightTotal = cPanelInfo.ConvertPanelHeight_STR_PH(lblTotalHeight.Text) 'totalheight
        ' A base label of "0" leaves the combo text alone; otherwise the combo is reset to the
        ' stored type name.
        If lblBaseHeight.Text <> "0" Then
            cboTypes.Text = strPanelTypeName
        End If

        'makes the panel sets stickto the base panel when resizing
        Dim anchr As AnchorStyles = AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        ' Anchoring is applied to levels 0 and 1 only, so both arrays need at least two entries.
        ' Anchoring to the bottom keeps the stack attached to the base when the form resizes.
        For lvl As Integer = 0 To 1
            Outsidepanel(lvl).Anchor = anchr
            Insidepanel(lvl).Anchor = anchr
        Next


        ' The bottom edge of pnlType stays fixed from here on. With top 100 and height 400 the
        ' bottom is 500; a base of 82 then gives height 133 and top 367, growing or shrinking
        ' upward.
        baseTop = pnlType.Height + pnlType.Top

        '  ''Resizes the 1st layer background to accomodate the selected panel height
        If index = 0 Then
            panelMaxBottom = baseTop - PnlHeight - 51
            pnlType.Height = PnlHeight + 51
        Else
            ' An add-on grows the background by its own height, with the top moved up by the same
            ' amount, so each added level enlarges the frame without moving its bottom.
            panelMaxBottom = baseTop - pnlType.Height - PnlHeight
            pnlType.Height += PnlHeight
        End If

        pnlType.Top = panelMaxBottom
        ' Stores the background top relative to pnlDesign's container by adding the pnlDesign and
        ' pnlGroup offsets.
        panelTop = pnlDesign.Top + pnlGroup.Top + pnlType.Top

        SetupPanelLevel()
        newType = True
        pnlDesign.Refresh()
    End Sub

    Private Sub ClearPartnumberList()
        With lstPanelPartnumber
            ' Clearing only when items exist makes this a no-op on an empty list.
            If .Items.Count > 0 Then .Items.Clear()
        End With
    End Sub

    Private Sub SetToolTips(ByVal sender As System.Object, _
                            ByVal text As String, _
                            Optional ByVal title As String = "", _
                            Optional ByVal ico As ToolTipIcon = ToolTipIcon.None)
        ' Title and icon are properties of the one shared ToolTip component, so they carry over to
        ' every control's tip shown afterward; the same text is echoed to the status bar with no
        ' icon.
        With ToolTip
            .ToolTipTitle = title
            .ToolTipIcon = ico
            .SetToolTip(CType(sender, Control), text)
            Status_Text_Icon(text, Nothing)
        End With
    End Sub

    Private Sub SetListPanelPartnumber(ByVal listCount As Integer, _
                                       ByVal PN As String)
        ' Level 0 is listed with a "Base: " prefix and any other level with "Add-On: "; the text
        ' comes from cPanel(listCount).PartNumber, which callers set before calling, as
        ' SetBaseFrameInfo does.
        If listCount = 0 Then
            lstPanelPartnumber.Items.Add("Base: " & cPanel(listCount).PartNumber)
        Else
            lstPanelPartnumber.Items.Add("Add-On: " & cPanel(listCount).PartNumber)
        End If


        ' Each listed entry also triggers AssignPanelPartnumber for the same level, so listing and
        ' assignment stay paired.
        AssignPanelPartnumber(listCount)
    End Sub

End Class
