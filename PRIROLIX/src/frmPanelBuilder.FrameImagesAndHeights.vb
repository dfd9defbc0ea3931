Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "Var/Arrays"

#End Region 'Var/Arrays

#Region "Sub Routines/Functions"
#Region "Adjustments"
    ''' <summary>
    ''' Puts every frame picture back to its unhighlighted image. SetExFrameImage only swaps in a
    ''' highlighted image and never restores the others, so calling this first is what leaves
    ''' exactly one frame highlighted.
    ''' </summary>
    Private Sub ClearExFrameImage()
        Ex_MPBaseFrame(0).Image = My.Resources.Base36
        Ex_MPBaseFrame(1).Image = My.Resources.Base42
        Ex_MPBaseFrame(2).Image = My.Resources.Base51
        Ex_MPBaseFrame(3).Image = My.Resources.Base66
        Ex_MPBaseFrame(4).Image = My.Resources.Base81

        Ex_AddFrame(0).Image = My.Resources.Add_On_6
        Ex_AddFrame(1).Image = My.Resources.Add_On_15
        Ex_AddFrame(2).Image = My.Resources.Add_On_30
        ' The lay-in slot shares the 15 add-on artwork, matching the highlighted image
        ' SetExFrameImage gives it.
        Ex_AddFrame(3).Image = My.Resources.Add_On_15
        Ex_AddFrame(4).Image = My.Resources.Add_On_6
        Ex_AddFrame(5).Image = My.Resources.Add_On_15
        Ex_AddFrame(6).Image = My.Resources.Add_On_30

        '***********************************************
        Ex_BaseFrame_S0.Image = My.Resources.Base36
        Ex_BaseFrame_S1.Image = My.Resources.Base42
        Ex_BaseFrame_S2.Image = My.Resources.Base51
        Ex_BaseFrame_S3.Image = My.Resources.Base66
        Ex_BaseFrame_S4.Image = My.Resources.Base81

        Ex_BaseFrame_SR0.Image = My.Resources.Base36_raceway
        Ex_BaseFrame_SR1.Image = My.Resources.Base42_raceway
        Ex_BaseFrame_SR2.Image = My.Resources.Base51_raceway
        Ex_BaseFrame_SR3.Image = My.Resources.Base66_raceway
        Ex_BaseFrame_SR4.Image = My.Resources.Base81_raceway

        Ex_BaseFrame_MPR_0.Image = My.Resources.Base36_raceway
        Ex_BaseFrame_MPR_1.Image = My.Resources.Base42_raceway
        Ex_BaseFrame_MPR_2.Image = My.Resources.Base51_raceway
        Ex_BaseFrame_MPR_3.Image = My.Resources.Base66_raceway
        Ex_BaseFrame_MPR_4.Image = My.Resources.Base81_raceway

        ' The door has a single picture, and SetExFrameImage highlights it whatever the panel
        ' height.
        Ex_Door.Image = My.Resources.door_81
    End Sub

    ''' <summary>
    ''' Highlights the picture that matches the chosen type and height. Base types read the height
    ''' of cPanel(0), while add-on types read the panel at index cPanel(0).StackOnCount, so that
    ''' count must be a valid index into cPanel. PT_None, or a height with no matching case, changes
    ''' nothing.
    ''' </summary>
    Private Sub SetExFrameImage(ByVal pnlType As cTALNEDORPanel.PanelTypes)
        If pnlType = cTALNEDORPanel.PanelTypes.PT_None Then
        ElseIf pnlType = cTALNEDORPanel.PanelTypes.Modular_Panel Then
            Select Case cPanel(0).pHeight
                Case cTALNEDORPanel.PanelHeights.PH_30
                    Ex_MPBaseFrame(0).Image = My.Resources.Base36_1
                Case cTALNEDORPanel.PanelHeights.PH_42
                    Ex_MPBaseFrame(1).Image = My.Resources.Base42_1
                Case cTALNEDORPanel.PanelHeights.PH_51
                    Ex_MPBaseFrame(2).Image = My.Resources.Base51_1
                Case cTALNEDORPanel.PanelHeights.PH_66
                    Ex_MPBaseFrame(3).Image = My.Resources.Base66_1
                Case cTALNEDORPanel.PanelHeights.PH_81
                    Ex_MPBaseFrame(4).Image = My.Resources.Base81_1
            End Select
        ElseIf pnlType = cTALNEDORPanel.PanelTypes.Super_Panel Then
            Select Case cPanel(0).pHeight
                Case cTALNEDORPanel.PanelHeights.PH_30
                    Ex_BaseFrame_S0.Image = My.Resources.Base36_1
                Case cTALNEDORPanel.PanelHeights.PH_42
                    Ex_BaseFrame_S1.Image = My.Resources.Base42_1
                Case cTALNEDORPanel.PanelHeights.PH_51
                    Ex_BaseFrame_S2.Image = My.Resources.Base51_1
                Case cTALNEDORPanel.PanelHeights.PH_66
                    Ex_BaseFrame_S3.Image = My.Resources.Base66_1
                Case cTALNEDORPanel.PanelHeights.PH_81
                    Ex_BaseFrame_S4.Image = My.Resources.Base81_1
            End Select

        ElseIf pnlType = cTALNEDORPanel.PanelTypes.Modular_Panel_Raceway Then
            Select Case cPanel(0).pHeight
                Case cTALNEDORPanel.PanelHeights.PH_30
                    Ex_BaseFrame_MPR_0.Image = My.Resources.Base36_raceway1
                Case cTALNEDORPanel.PanelHeights.PH_42
                    Ex_BaseFrame_MPR_1.Image = My.Resources.Base42_raceway1
                Case cTALNEDORPanel.PanelHeights.PH_51
                    Ex_BaseFrame_MPR_2.Image = My.Resources.Base51_raceway1
                Case cTALNEDORPanel.PanelHeights.PH_66
                    Ex_BaseFrame_MPR_3.Image = My.Resources.Base66_raceway1
                Case cTALNEDORPanel.PanelHeights.PH_81
                    Ex_BaseFrame_MPR_4.Image = My.Resources.Base81_raceway1
            End Select
        ElseIf pnlType = cTALNEDORPanel.PanelTypes.Super_Panel_Raceway Then
            Select Case cPanel(0).pHeight
                Case cTALNEDORPanel.PanelHeights.PH_30
                    Ex_BaseFrame_SR0.Image = My.Resources.Base36_raceway1
                Case cTALNEDORPanel.PanelHeights.PH_42
                    Ex_BaseFrame_SR1.Image = My.Resources.Base42_raceway1
                Case cTALNEDORPanel.PanelHeights.PH_51
                    Ex_BaseFrame_SR2.Image = My.Resources.Base51_raceway1
                Case cTALNEDORPanel.PanelHeights.PH_66
                    Ex_BaseFrame_SR3.Image = My.Resources.Base66_raceway1
                Case cTALNEDORPanel.PanelHeights.PH_81
                    Ex_BaseFrame_SR4.Image = My.Resources.Base81_raceway1
            End Select
        ElseIf pnlType = cTALNEDORPanel.PanelTypes.Door_Panel Then
            Ex_Door.Image = My.Resources.door_81_1

        ElseIf pnlType = cTALNEDORPanel.PanelTypes.AddOn Then
            ' For example, with StackOnCount 2 and that panel at PH_15, Ex_AddFrame(1) is
            ' highlighted; heights other than PH_6, PH_15 and PH_30 leave every add-on picture as
            ' it was.
            Select Case cPanel(cPanel(0).StackOnCount).pHeight
                Case cTALNEDORPanel.PanelHeights.PH_6
                    Ex_AddFrame(0).Image = My.Resources.Add_On_6_1
                Case cTALNEDORPanel.PanelHeights.PH_15
                    Ex_AddFrame(1).Image = My.Resources.Add_On_15_1
                Case cTALNEDORPanel.PanelHeights.PH_30
                    Ex_AddFrame(2).Image = My.Resources.Add_On_30_1
            End Select
        ElseIf pnlType = cTALNEDORPanel.PanelTypes.AddOn_LayIn Then
            ' The lay-in add-on has one slot, so its height is not consulted.
            Ex_AddFrame(3).Image = My.Resources.Add_On_15_1
        ElseIf pnlType = cTALNEDORPanel.PanelTypes.AddOn_TPM42 Then
            Select Case cPanel(cPanel(0).StackOnCount).pHeight
                Case cTALNEDORPanel.PanelHeights.PH_6
                    Ex_AddFrame(4).Image = My.Resources.Add_On_6_1
                Case cTALNEDORPanel.PanelHeights.PH_15
                    Ex_AddFrame(5).Image = My.Resources.Add_On_15_1
                Case cTALNEDORPanel.PanelHeights.PH_30
                    Ex_AddFrame(6).Image = My.Resources.Add_On_30_1
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Aligns the bottom edges of the three top-trim controls with newTop; a control 20 high with
    ''' newTop 100 gets Top 80.
    ''' </summary>
    Private Sub SetTopTrim(ByVal newTop As Integer)
        lblTopTrim.Top = newTop - lblTopTrim.Height
        lblTopTrimText.Top = newTop - lblTopTrimText.Height
        picTopTrimOption.Top = newTop - picTopTrimOption.Height
    End Sub

    ''' <summary>
    ''' Sizes and places the drawing for stack level index, then regrows pnlType upward around the
    ''' whole stack, refreshes the height labels and assigns the part number. Levels are stacked on
    ''' the one below, so level index - 1 must already be laid out before this is called for index.
    ''' </summary>
    Private Sub SetPanelFrameHeights(ByVal index As Integer, ByVal PnlHeight As cTALNEDORPanel.PanelHeights)
        Dim Olapdist As Integer ' 1 = 1 inch

        Dim minDist As Integer
        Dim totalDist As Integer

        Dim anchorD As AnchorStyles

        cPanel(index).Visible = True
        pnlType.Visible = True

        If cPanel(0).Type = cTALNEDORPanel.PanelTypes.Door_Panel Then
            ' The expression reduces to OutsidePanel_raceway.Top + OutsidePanel_raceway.Height, so
            ' door and empty types put their bottom on the raceway's bottom, while other types
            ' stop at the raceway's top. With the raceway at Top 200 and Height 10, that is 210
            ' against 200.
            totalDist = pnlType.Height + OutsidePanel_raceway.Height - (pnlType.Height - OutsidePanel_raceway.Top)
            pnlTopTrim.Visible = False
        ElseIf cPanel(0).Type = cTALNEDORPanel.PanelTypes.PT_None Then
            totalDist = pnlType.Height + OutsidePanel_raceway.Height - (pnlType.Height - OutsidePanel_raceway.Top)
            pnlTopTrim.Visible = False
        Else
            totalDist = pnlType.Height - (pnlType.Height - OutsidePanel_raceway.Top)
            pnlTopTrim.Visible = True
        End If

        ' PanelHeights values are used directly as pixel heights; subtracting one puts the
        ' drawing's bottom edge on totalDist.
        minDist = totalDist - PnlHeight

        ' With PT_None, levels 0 and 1 are both placed from the raceway; from level 2, and for
        ' other types from level 1, each drawing sits directly on the top of the one below.
        If cPanel(0).Type = cTALNEDORPanel.PanelTypes.PT_None Then
            If index > 1 Then
                minDist = Outsidepanel(index - 1).Top - PnlHeight
            End If
        ElseIf index > 0 Then
            minDist = Outsidepanel(index - 1).Top - PnlHeight
        End If

        ' Both menus follow the base panel's visibility, which is already True when index is 0.
        mnuCPanel.Enabled = cPanel(0).Visible
        mnuPanelOptions.Enabled = cPanel(0).Visible

        'inside panel
        Insidepanel(index).Height = PnlHeight
        Insidepanel(index).Top = minDist
        'outside panel
        Outsidepanel(index).Height = PnlHeight
        Outsidepanel(index).Top = minDist

        'mark outside panel
        If Not cPanel(0).Type = cTALNEDORPanel.PanelTypes.Door_Panel Then
            ' The four height marks are spaced 45 apart starting at 45, or at 18 for a PH_42 base,
            ' giving tops of 45, 90, 135, 180 or 18, 63, 108, 153; the inside marks copy the
            ' outside ones. Door panels hide all marks.
            lblOutMark0.Top = 45
            If cPanel(0).pHeight = cTALNEDORPanel.PanelHeights.PH_42 Then
                lblOutMark0.Top = 45 - 27
            End If

            lblOutMark1.Top = lblOutMark0.Top + 45
            lblOutMark2.Top = lblOutMark1.Top + 45
            lblOutMark3.Top = lblOutMark2.Top + 45
            'mark inside panel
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

        'Align with the first panel
        Insidepanel(index).Left = Insidepanel(0).Left
        Outsidepanel(index).Left = Outsidepanel(0).Left

        Insidepanel(index).Visible = True
        Outsidepanel(index).Visible = True

        lblBaseHeight.Text = cPanel(0).pHeightSTR
        lblAddOnHeight.Text = cPanel(0).Find_TotalHeight_StackOnsSTR()
        ' The total is the sum of the base and add-on heights parsed from the label texts, and it
        ' is written back to cPanel(0).pHeightTotal so the model matches what is shown.
        lblTotalHeight.Text = CStr(ConvertStrToInt(lblAddOnHeight.Text) + ConvertStrToInt(lblBaseHeight.Text))
        cPanel(0).pHeightTotal = ConvertPanelHeight_STR_PH(lblTotalHeight.Text)

        cboTypes.Text = strPanelTypeName

        ' Bottom-left anchoring is set before pnlType is resized below, so the drawings and labels
        ' keep their distance from pnlType's bottom edge as it grows upward and stay put on
        ' screen.
        anchorD = AnchorStyles.Bottom Or AnchorStyles.Left
        ' Each pnlLabel copies the top and visibility of its outside panel, keeping every label
        ' beside its level.
        For i As Integer = 0 To 4
            Outsidepanel(i).Anchor = anchorD
            Insidepanel(i).Anchor = anchorD
            pnlLabel(i).Top = Outsidepanel(i).Top
            pnlLabel(i).Visible = Outsidepanel(i).Visible
            pnlLabel(i).Anchor = anchorD
        Next

        'Checks for additional height
        Olapdist = 1
        ' totalDist is now pnlType's bottom edge. Each branch sets pnlType.Top to that bottom
        ' minus the new height, so the bottom stays fixed and the panel grows upward.
        totalDist = pnlType.Height + pnlType.Top
        If cPanel(0).Type = cTALNEDORPanel.PanelTypes.PT_None Then
            If index <= 1 Then
                minDist = totalDist - PnlHeight - (OutsidePanel_raceway.Height + pnlTopTrim.Height + pnlSideLabel.Height + Olapdist)
                ' The first level resets the height to the panel plus raceway, top trim, side
                ' label and Olapdist, and later levels add only their own height. Say PnlHeight is
                ' 42, the raceway 10, the trim 20 and the label 15: the height becomes 88, and a
                ' 15 add-on then makes it 103.
                pnlType.Height = PnlHeight + (OutsidePanel_raceway.Height + pnlTopTrim.Height + pnlSideLabel.Height + Olapdist)
            Else
                minDist = totalDist - pnlType.Height - PnlHeight
                pnlType.Height = pnlType.Height + PnlHeight
            End If
        Else
            If index = 0 Then
                If cPanel(0).Type = cTALNEDORPanel.PanelTypes.Door_Panel Then
                    ' Door panels leave the raceway height out of pnlType, unlike every other type
                    ' on the first level.
                    minDist = totalDist - PnlHeight - (pnlTopTrim.Height + pnlSideLabel.Height + Olapdist)
                    pnlType.Height = PnlHeight + (pnlTopTrim.Height + pnlSideLabel.Height + Olapdist)
                Else
                    minDist = totalDist - PnlHeight - (OutsidePanel_raceway.Height + pnlTopTrim.Height + pnlSideLabel.Height + Olapdist)
                    pnlType.Height = PnlHeight + (OutsidePanel_raceway.Height + pnlTopTrim.Height + pnlSideLabel.Height + Olapdist)
                End If

            Else
                minDist = totalDist - pnlType.Height - PnlHeight
                pnlType.Height = pnlType.Height + PnlHeight
            End If
        End If

        pnlType.Top = minDist

        ' Summing the three Top values gives the form position only while pnlType sits in pnlGroup
        ' inside pnlDesign, each directly nested.
        panelTop = pnlDesign.Top + pnlGroup.Top + pnlType.Top 'Real Location on Form

        SetupPanelLevel()

        ' OutsideR's bottom edge sits 45 above the base panel's height; for example, a base 81
        ' high and an OutsideR 10 high give Top 26. InsideR follows it.
        OutsideR.Top = Outsidepanel(0).Height - 45 - OutsideR.Height
        InsideR.Top = OutsideR.Top

        ' Set before AssignPanelPartnumber so the flag is already True while the part number is
        ' assigned.
        newType = True
        AssignPanelPartnumber(index)

        ' Refresh makes pnlDesign repaint at once with the new sizes and positions.
        pnlDesign.Refresh()
    End Sub

    ''' <summary>
    ''' Empties the part-number list, leaving it ready for SetListPanelPartnumber to refill.
    ''' </summary>
    Private Sub ClearPartnumberList()
        With lstPanelPartnumber
            If .Items.Count >= 0 Then
                .Items.Clear()
            End If
        End With

    End Sub

    ''' <summary>
    ''' Title and icon are properties of the single ToolTip component, so each call changes them for
    ''' every control that shares it. sender must be a Control, or CType throws an
    ''' InvalidCastException. The same text is also passed to Status_Text_Icon.
    ''' </summary>
    Private Sub SetToolTips(ByVal sender As Object, ByVal text As String, Optional ByVal title As String = "", Optional ByVal ico As ToolTipIcon = System.Windows.Forms.ToolTipIcon.None)
        With ToolTip
            .ToolTipTitle = title
            .ToolTipIcon = ico
            .SetToolTip(CType(sender, Control), text)
            Call Status_Text_Icon(text, Nothing)
        End With
    End Sub

    ''' <summary>
    ''' Adds one list entry for stack level listCount, reading the part number from cPanel at that
    ''' index: level 0 is labelled Base and every higher level Add-On.
    ''' </summary>
    Private Sub SetListPanelPartnumber(ByVal listCount As Integer, ByVal PN As String)
        If listCount = 0 Then
            lstPanelPartnumber.Items.Add("Base: " & cPanel(listCount).PartNumber)
        Else
            lstPanelPartnumber.Items.Add("Add-On: " & cPanel(listCount).PartNumber)
        End If
    End Sub
#End Region 'Adjustments
#End Region 'Sub Routines/Functions
End Class
