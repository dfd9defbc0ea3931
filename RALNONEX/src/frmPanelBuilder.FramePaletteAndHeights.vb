Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Walks tiles 0 through 20 and clears every beam or service-beam tile, then calls
    ''' ShowTileProperties with False.
    ''' </summary>
    Private Sub ClearAllBeams()
        Dim X As Int16
        For X = 0 To 20
            If cTile(X).Type = RIEPAD.Types.Beam Or cTile(X).Type = RIEPAD.Types.Service_Beam Then
                ClearTile(X)
            End If
        Next X
        ShowTileProperties(False, 0)
    End Sub

    ''' <summary>
    ''' The counter text is parsed as Int16 and written back plus one, so it must hold a number; for
    ''' example "0" becomes "1". The count label then shows the current stack size, such as "(1)".
    ''' </summary>
    Private Sub SetAddOnInfo(ByVal index As Integer, ByVal count As Integer)
        lblClampOn(index).Text = CType(lblClampOn(index).Text, Int16) + 1
        lblNumberOfAddOn.Text = "(" & cPanel(0).StackOnCount & ")"
    End Sub

    ''' <summary>
    ''' The clamp-on hover handler refuses a second stacked screen, so removing slot 1 empties the
    ''' stack. With no stack-ons the method returns without touching the layout.
    ''' </summary>
    Private Sub RemoveAllAddOns()
        If cPanel(0).StackOnCount = 0 Then
            Exit Sub
        End If
        AddOn_Remove(1)
    End Sub

    ''' <summary>
    ''' Index selects which counter is decremented and which frame views are hidden, while stacks,
    ''' the top slot, is the one whose data is reset and whose height shrinks pnlType. For the
    ''' single clamp-on these are the same slot. Afterwards the part list, height labels and combo
    ''' text are rebuilt from cPanel.
    ''' </summary>
    Public Sub AddOn_Remove(ByVal Index As Integer)
        Dim stacks As Integer = cPanel(0).StackOnCount
        If cPanel(0).StackOnCount > 0 Then
            ' Heights other than 12 and 20 leave both clamp-on counters unchanged.
            Select Case cPanel(Index).pHeight
                Case cOBRELIAPanel.PanelHeights.PH_12
                    lblClampOn(0).Text = CType(lblClampOn(0).Text, Integer) - 1
                Case cOBRELIAPanel.PanelHeights.PH_20
                    lblClampOn(1).Text = CType(lblClampOn(1).Text, Integer) - 1
            End Select
            ' Resets every picker image, including the highlighted base, to its plain resource.
            ClearExFrameImage()
            Outsidepanel(Index).Visible = False
            Insidepanel(Index).Visible = False

            'get rid of addon info
            pnlType.Height = pnlType.Height - (Insidepanel(stacks).Height)
            pnlType.Top = pnlType.Top + Insidepanel(stacks).Height

            panelTop = pnlDesign.Top + pnlGroup.Top + pnlType.Top

            ' Returns the top slot to the empty state: zero height, no part number, type PT_None,
            ' not complete.
            With cPanel(stacks)
                .pHeight = cOBRELIAPanel.PanelHeights.PH_0
                .PartNumber = ""
                .Type = cOBRELIAPanel.Types.PT_None
                .sifData = Nothing
                .FrameON_Counter = 0
                .FrameOptions = ""
                .FrameOptionDescriptions = ""
                .Complete = False
                .GTable_Counter = 0
                .FrameON_Level = Nothing
            End With
            cPanel(0).StackOnCount = stacks - 1

            ' Runs only when lblAddOnHeight has text. With no stack-ons left it writes "0";
            ' otherwise it keeps a running total of the slot height strings. The label is set
            ' again from Find_TotalHeight_StackOnsSTR below.
            Dim i As Integer
            Dim total As Integer
            For i = 1 To stacks
                If (lblAddOnHeight.Text <> "") Then
                    If (cPanel(0).StackOnCount > 0) Then
                        lblAddOnHeight.Text = total + CInt(cPanel(i).pHeightSTR)
                        total = lblAddOnHeight.Text
                    Else
                        lblAddOnHeight.Text = "0"
                    End If
                End If
            Next i
            lblNumberOfAddOn.Text = "(" & cPanel(0).StackOnCount & ")"

            ' The list is cleared and refilled for slots 0 to StackOnCount so that the removed
            ' slot's line disappears. Each refill also calls AssignPanelPartnumber for that slot.
            ClearPartnumberList()
            Dim pn As Integer
            For pn = 0 To cPanel(0).StackOnCount
                SetListPanelPartnumber(pn, cPanel(pn).PartNumber)
            Next pn
        End If

        ' Same total rule as the end of SetPanelFrameHeights. For example, base "43" plus add-on
        ' "20" gives "63", while add-on "0" gives "43". Both texts must parse as Integer when the
        ' add-on part is numeric.
        lblBaseHeight.Text = cPanel(0).pHeightSTR 'here
        lblAddOnHeight.Text = cPanel(0).Find_TotalHeight_StackOnsSTR()
        If Not IsNumeric(lblAddOnHeight.Text) Or lblAddOnHeight.Text = "0" Then
            lblTotalHeight.Text = lblBaseHeight.Text
        Else
            lblTotalHeight.Text = CType(lblAddOnHeight.Text, Integer) + CType(lblBaseHeight.Text, Integer)
        End If
        cPanel(0).pHeightTotal = ConvertPanelHeight_STR_PH(lblTotalHeight.Text)

        ' strPanelTypeName mirrors the total height and is shown in cboTypes before pnlDesign is
        ' repainted.
        strPanelTypeName = lblTotalHeight.Text
        cboTypes.Text = strPanelTypeName
        pnlDesign.Refresh()

    End Sub

    ''' <summary>
    ''' The frame is cleared, the picker's Tag picks the base height, and SetBaseFrameInfo lays out
    ''' slot 0. The catalog view then reads the chosen frame; if it sets the shared Cancel flag the
    ''' type name is left as it was.
    ''' </summary>
    Private Sub Ex_ScreenAssembly_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_ScreenAssembly0.MouseDown, Ex_ScreenAssembly1.MouseDown, Ex_ScreenAssembly2.MouseDown, Ex_ScreenAssembly3.MouseDown, Ex_ScreenAssembly4.MouseDown
        ' The Tag must convert to Integer. A value outside 0 to 4 matches no Case, so pHeight is
        ' not set here.
        Dim Index As Integer = CType(CType(sender, PictureBox).Tag, Integer)
        ClearFrame()
        Select Case Index
            Case 0
                cPanel(0).pHeight = cOBRELIAPanel.PanelHeights.PH_23
            Case 1
                cPanel(0).pHeight = cOBRELIAPanel.PanelHeights.PH_43
            Case 2
                cPanel(0).pHeight = cOBRELIAPanel.PanelHeights.PH_51
            Case 3
                cPanel(0).pHeight = cOBRELIAPanel.PanelHeights.PH_63
            Case 4
                cPanel(0).pHeight = cOBRELIAPanel.PanelHeights.PH_83
        End Select

        cPanel(0).Type = cOBRELIAPanel.Types.Screen_Assembly

        SetBaseFrameInfo(cPanel(0).Type, False)

        runcatalog = True
        CatalogView_Panel(0, boolCatalogView, False, False)
        runcatalog = False

        ' Cancel is reset here so that the next catalog call starts from False.
        If Cancel = True Then
            Cancel = False
            Exit Sub
        End If

        ' SetPanelFrameHeights has already recomputed lblTotalHeight, so the combo shows the new
        ' total.
        strPanelTypeName = lblTotalHeight.Text
        cboTypes.Text = strPanelTypeName
    End Sub

    Private Sub Ex_ScreenAssembly_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_ScreenAssembly0.MouseMove, Ex_ScreenAssembly1.MouseMove, Ex_ScreenAssembly2.MouseMove, Ex_ScreenAssembly3.MouseMove, Ex_ScreenAssembly4.MouseMove
        CType(sender, Control).Cursor = Cursors.Hand
        Status_Text_Icon("Click to select a base frame.", Nothing)
    End Sub

    ''' <summary>
    ''' Acts only when the last hover set Stack_Ok. After AddOn_Add, the code treats
    ''' cPanel(0).StackOnCount as the slot of the new screen and then highlights it, sizes it,
    ''' counts it, lists it and opens the catalog view for it. A cancel in the catalog undoes all of
    ''' this through AddOn_Remove.
    ''' </summary>
    Private Sub Ex_ClampOn_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_ClampOn0.MouseDown, Ex_ClampOn1.MouseDown
        If Stack_Ok = True Then
            Dim Index As Integer = CType(CType(sender, PictureBox).Tag, Integer)
            Select Case Index
                Case 0
                    cPanel(0).AddOn_Add(cOBRELIAPanel.PanelHeights.PH_12, cOBRELIAPanel.Types.ClampOn_Screen)
                Case 1
                    cPanel(0).AddOn_Add(cOBRELIAPanel.PanelHeights.PH_20, cOBRELIAPanel.Types.ClampOn_Screen)
            End Select

            ' Stores the slot's own position in its Index field.
            cPanel(cPanel(0).StackOnCount).Index = cPanel(0).StackOnCount
            SetExFrameImage(cPanel(cPanel(0).StackOnCount).Type, cPanel(0).StackOnCount)
            SetPanelFrameHeights(cPanel(0).StackOnCount, cPanel(cPanel(0).StackOnCount).pHeight)

            ' Index here is the picker index (0 for 12, 1 for 20), which matches the counter that
            ' AddOn_Remove decrements by height.
            SetAddOnInfo(Index, cPanel(0).StackOnCount)

            SetListPanelPartnumber(cPanel(0).StackOnCount, cPanel(cPanel(0).StackOnCount).PartNumber)
            ' lblTotalHeight already includes the new screen because SetPanelFrameHeights
            ' recomputed it.
            strPanelTypeName = lblTotalHeight.Text
            cboTypes.Text = strPanelTypeName

            runcatalog = True
            CatalogView_Panel(cPanel(0).StackOnCount, boolCatalogView, False, False)
            runcatalog = False

            If Cancel = True Then
                AddOn_Remove(cPanel(0).StackOnCount)
                Cancel = False
            End If

        End If
    End Sub

    ''' <summary>
    ''' Restores the default cursor and clears the status text when the pointer leaves a picker.
    ''' </summary>
    Private Sub Ex_ScreenAssembly_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_ScreenAssembly0.MouseLeave, Ex_ScreenAssembly1.MouseLeave, Ex_ScreenAssembly2.MouseLeave, Ex_ScreenAssembly3.MouseLeave, Ex_ScreenAssembly4.MouseLeave, Ex_ClampOn0.MouseLeave, Ex_ClampOn1.MouseLeave
        CType(sender, Control).Cursor = Cursors.Default
        Status_Text_Icon("", Nothing)
    End Sub

    ''' <summary>
    ''' Recomputes Stack_Ok on every hover, but only while Wait is False; otherwise Stack_Ok keeps
    ''' its previous value. It is False with a red hint when no base frame is visible or a clamp-on
    ''' is already stacked, and True with a green hint otherwise.
    ''' </summary>
    Private Sub Ex_ClampON_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_ClampOn0.MouseMove, Ex_ClampOn1.MouseMove
        Dim msg As String = ""
        Dim Index As Integer = CType(CType(sender, PictureBox).Tag, Integer)
        If Wait = False Then
            If Outsidepanel(0).Visible = False Then
                Stack_Ok = False
                CheckOkPlaceAddOn(sender, Stack_Ok, "Please select base frame first.")
            Else
                ' The green hint is shown first and is immediately replaced by the red one when
                ' the stack is already full.
                CheckOkPlaceAddOn(sender, True, "Click to place Clamp-On screen.")
                If cPanel(0).StackOnCount >= 1 Then
                    Stack_Ok = False
                    CheckOkPlaceAddOn(sender, Stack_Ok, "Cannot place a Clamp-On to another Clamp-On.")
                Else
                    Stack_Ok = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Ok picks the red or green status icon and, outside a catalog run, the cursor: the hand when
    ''' placement is allowed, or the custom cursor from cCursors when it is refused. During a
    ''' catalog run the cursor is always the default.
    ''' </summary>
    Private Sub CheckOkPlaceAddOn(ByVal sender As Object, ByVal Ok As Boolean, ByVal msg As String)
        If Ok = False Then
            If runcatalog = False Then
                CType(sender, Control).Cursor = cCursors.customCursors(6)
            Else
                CType(sender, Control).Cursor = Cursors.Default
            End If
            Status_Text_Icon(msg, My.Resources.Button_Red)
        Else
            If runcatalog = False Then
                CType(sender, Control).Cursor = Cursors.Hand
            Else
                CType(sender, Control).Cursor = Cursors.Default
            End If
            Status_Text_Icon(msg, My.Resources.Button_Green)
        End If
    End Sub

    ''' <summary>
    ''' Order matters: the picker is highlighted, then slot 0 is sized and the totals are written,
    ''' then the part list is emptied, then ShowPanelOption is called.
    ''' </summary>
    Private Sub SetBaseFrameInfo(ByVal frameType As cOBRELIAPanel.Types, Optional ByVal pnlOption As Boolean = False)
        SetExFrameImage(frameType, 0)
        SetPanelFrameHeights(0, cPanel(0).pHeight)
        ClearPartnumberList()
        ShowPanelOption(pnlOption)
    End Sub

    ''' <summary>
    ''' Types other than screen assembly and clamp-on map to an empty string.
    ''' </summary>
    Private Function setBasePanelTypeCaption(ByVal pnlType As cOBRELIAPanel.Types) As String
        Select Case pnlType
            Case cOBRELIAPanel.Types.Screen_Assembly
                Return "Screen Assembly"
            Case cOBRELIAPanel.Types.ClampOn_Screen
                Return "Clamp-On Screen"
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Puts every picker back to its plain image. SetExFrameImage then swaps the selected one for
    ''' the resource with the "a" suffix.
    ''' </summary>
    Private Sub ClearExFrameImage()
        Ex_ScreenAssembly(0).Image = My.Resources.Screen23
        Ex_ScreenAssembly(1).Image = My.Resources.Screen43
        Ex_ScreenAssembly(2).Image = My.Resources.Screen51
        Ex_ScreenAssembly(3).Image = My.Resources.Screen63
        Ex_ScreenAssembly(4).Image = My.Resources.Screen83
        Ex_ClampOn(0).Image = My.Resources.Clamp_On12
        Ex_ClampOn(1).Image = My.Resources.Clamp_On20
    End Sub

    ''' <summary>
    ''' For a clamp-on, the height of slot index picks the picker; for a screen assembly, the height
    ''' of slot 0 is used whatever index is. Heights without a Case leave every image as it is.
    ''' </summary>
    Private Sub SetExFrameImage(ByVal pnlType As cOBRELIAPanel.Types, ByVal index As Integer)
        If pnlType = cOBRELIAPanel.Types.ClampOn_Screen Then
            Select Case cPanel(index).pHeight
                Case cOBRELIAPanel.PanelHeights.PH_12
                    Ex_ClampOn(0).Image = My.Resources.Clamp_On12a
                Case cOBRELIAPanel.PanelHeights.PH_20
                    Ex_ClampOn(1).Image = My.Resources.Clamp_On20a
            End Select
        ElseIf pnlType = cOBRELIAPanel.Types.Screen_Assembly Then
            Select Case cPanel(0).pHeight
                Case cOBRELIAPanel.PanelHeights.PH_23
                    Ex_ScreenAssembly(0).Image = My.Resources.Screen23a
                Case cOBRELIAPanel.PanelHeights.PH_43
                    Ex_ScreenAssembly(1).Image = My.Resources.Screen43a
                Case cOBRELIAPanel.PanelHeights.PH_51
                    Ex_ScreenAssembly(2).Image = My.Resources.Screen51a
                Case cOBRELIAPanel.PanelHeights.PH_63
                    Ex_ScreenAssembly(3).Image = My.Resources.Screen63a
                Case cOBRELIAPanel.PanelHeights.PH_83
                    Ex_ScreenAssembly(4).Image = My.Resources.Screen83a
            End Select
        End If
    End Sub

    Private Sub ClearLblMarker()
        lblOutMark1.Visible = False
        lblOutMark2.Visible = False
        lblOutMark3.Visible = False
        lblOutMark4.Visible = False
        lblOutMark5.Visible = False
        lblOutMark6.Visible = False
        lblOutMark7.Visible = False
        lblOutMark8.Visible = False
        lblOutMark9.Visible = False

        lblInMark1.Visible = False
        lblInMark2.Visible = False
        lblInMark3.Visible = False
        lblInMark4.Visible = False
        lblInMark5.Visible = False
        lblInMark6.Visible = False
        lblInMark7.Visible = False
        lblInMark8.Visible = False
        lblInMark9.Visible = False
    End Sub

    ''' <summary>
    ''' Lays out one stack slot. It resets the markers, places both frame views (the base above
    ''' lblPanelOut0, others on top of the slot below) and shows the markers for a screen assembly
    ''' base. It then sets clamp-on backgrounds, recomputes the height labels, and grows pnlType
    ''' upward so its bottom edge stays put.
    ''' </summary>
    Private Sub SetPanelFrameHeights(ByVal index As Integer, ByVal PnlHeight As cOBRELIAPanel.PanelHeights)
        ClearLblMarker()

        If index = 0 Then
            Select Case PnlHeight
                Case cOBRELIAPanel.PanelHeights.PH_23
                Case cOBRELIAPanel.PanelHeights.PH_43
                Case cOBRELIAPanel.PanelHeights.PH_51
                Case cOBRELIAPanel.PanelHeights.PH_63
                Case cOBRELIAPanel.PanelHeights.PH_83
            End Select
        End If

        'set that to true
        cPanel(index).Visible = True

        ' This reduces to lblPanelOut0.Top - 4. For example, a label Top of 200 gives y = 196, and
        ' a base of height h gets newTop = 196 - h. A slot above 0 sits directly on the slot
        ' below: if the base top is 153, a 20-high clamp-on gets 133.
        Dim y As Integer = pnlType.Height - (pnlType.Height - lblPanelOut0.Top + 4)
        Dim newTop As Integer = y - PnlHeight
        If index > 0 Then
            newTop = Outsidepanel(index - 1).Top - PnlHeight
        End If

        Insidepanel(index).Height = PnlHeight                'set the height
        Insidepanel(index).Top = newTop                      'place it
        Outsidepanel(index).Height = PnlHeight
        Outsidepanel(index).Top = newTop

        ' The bottom labels follow the lower edge of the base frame, not of the whole stack.
        lblBottomOut.Top = Outsidepanel(0).Top + Outsidepanel(0).Height
        lblBottomIn.Top = lblBottomOut.Top

        ' Markers are shown only for a screen assembly base, and every Top is measured up from
        ' Outsidepanel(0).Height. For example, with a height of 200, Mark9 sits at 187 and Mark8
        ' at 144. Mark1 is shown at its designer position. Each inside marker copies the Top of
        ' its outside pair.
        If cPanel(0).Type = cOBRELIAPanel.Types.Screen_Assembly Then
            'outside
            lblOutMark9.Top = Outsidepanel(0).Height - 12 - 1 '@ 71 height
            lblOutMark9.Visible = True
            lblOutMark1.Visible = True
            'inside
            lblInMark9.Top = lblOutMark9.Top
            lblInMark9.Visible = True
            lblInMark1.Visible = True

            'outside
            lblOutMark8.Top = Outsidepanel(0).Height - 56 '@ 71 height
            lblOutMark8.Visible = True
            'inside
            lblInMark8.Top = lblOutMark8.Top
            lblInMark8.Visible = True

            'Set Lower Marker
            Select Case cPanel(0).pHeight
                Case cOBRELIAPanel.PanelHeights.PH_43
                    'outside
                    lblOutMark7.Top = Outsidepanel(0).Height - 80 '@ 111 height
                    lblOutMark7.Visible = True
                    'inside
                    lblInMark7.Top = lblOutMark7.Top
                    lblInMark7.Visible = True

                    lblOutMark6.Top = Outsidepanel(0).Height - 92
                    lblOutMark6.Visible = True

                    lblInMark6.Top = lblOutMark6.Top
                    lblInMark6.Visible = True
                Case cOBRELIAPanel.PanelHeights.PH_51
                    'outside
                    lblOutMark7.Top = Outsidepanel(0).Height - 80 '@ 111 height
                    lblOutMark7.Visible = True
                    'inside
                    lblInMark7.Top = lblOutMark7.Top
                    lblInMark7.Visible = True

                    lblOutMark6.Top = Outsidepanel(0).Height - 92
                    lblOutMark6.Visible = True

                    lblInMark6.Top = lblOutMark6.Top
                    lblInMark6.Visible = True

                    lblOutMark4.Top = Outsidepanel(0).Height - 204 + 12
                    lblOutMark4.Visible = True
                    lblInMark4.Top = Outsidepanel(0).Height - 204 + 12
                    lblInMark4.Visible = True

                Case cOBRELIAPanel.PanelHeights.PH_63
                    'outside
                    lblOutMark7.Top = Outsidepanel(0).Height - 80
                    lblOutMark7.Visible = True
                    'inside
                    lblInMark7.Top = lblOutMark7.Top
                    lblInMark7.Visible = True

                    lblOutMark6.Top = Outsidepanel(0).Height - 92
                    lblOutMark6.Visible = True

                    lblInMark6.Top = lblOutMark6.Top
                    lblInMark6.Visible = True

                    'outside
                    lblOutMark5.Top = Outsidepanel(0).Height - 160 - 12
                    lblOutMark4.Top = Outsidepanel(0).Height - 160 - 12 + 12
                    lblOutMark4.Visible = True
                    lblOutMark5.Visible = True
                    'inside
                    lblInMark5.Top = Outsidepanel(0).Height - 160 - 12
                    lblInMark4.Top = Outsidepanel(0).Height - 160 - 12 + 12
                    lblInMark4.Visible = True
                    lblInMark5.Visible = True
                Case cOBRELIAPanel.PanelHeights.PH_83
                    'outside
                    lblOutMark7.Top = Outsidepanel(0).Height - 80
                    lblOutMark7.Visible = True
                    'inside
                    lblInMark7.Top = lblOutMark7.Top
                    lblInMark7.Visible = True

                    lblOutMark6.Top = Outsidepanel(0).Height - 92
                    lblOutMark6.Visible = True

                    lblInMark6.Top = lblOutMark6.Top
                    lblInMark6.Visible = True

                    'outside
                    lblOutMark5.Top = Outsidepanel(0).Height - 160 - 12
                    lblOutMark4.Top = Outsidepanel(0).Height - 160 - 12 + 12
                    lblOutMark4.Visible = True
                    lblOutMark5.Visible = True
                    'inside
                    lblInMark5.Top = Outsidepanel(0).Height - 160 - 12
                    lblInMark4.Top = Outsidepanel(0).Height - 160 - 12 + 12
                    lblInMark4.Visible = True
                    lblInMark5.Visible = True

                    lblOutMark3.Top = Outsidepanel(0).Height - 240 - 12
                    lblOutMark2.Top = Outsidepanel(0).Height - 240 - 12 + 12
                    lblOutMark2.Visible = True
                    lblOutMark3.Visible = True
                    'inside
                    lblInMark3.Top = Outsidepanel(0).Height - 240 - 12
                    lblInMark2.Top = Outsidepanel(0).Height - 240 - 12 + 12
                    lblInMark2.Visible = True
                    lblInMark3.Visible = True
            End Select
        End If
        ' A non-zero frame is aligned to the left edge of slot 0. Only the 12 and 20 heights get a
        ' clamp-on background; base frames keep their existing background.
        If PnlHeight <> cOBRELIAPanel.PanelHeights.PH_0 Then
            Insidepanel(index).Left = Insidepanel(0).Left
            Outsidepanel(index).Left = Outsidepanel(0).Left
            If PnlHeight = cOBRELIAPanel.PanelHeights.PH_12 Then
                Insidepanel(index).BackgroundImage = My.Resources.Frame_Clamp_On12
                Outsidepanel(index).BackgroundImage = My.Resources.Frame_Clamp_On12
            ElseIf PnlHeight = cOBRELIAPanel.PanelHeights.PH_20 Then
                Insidepanel(index).BackgroundImage = My.Resources.Frame_Clamp_On20
                Outsidepanel(index).BackgroundImage = My.Resources.Frame_Clamp_On20
            End If
        End If

        ' Pending window messages, paints included, are processed here before the frames are
        ' shown, so other event handlers can run at this point.
        Application.DoEvents()

        Insidepanel(index).Visible = True
        Outsidepanel(index).Visible = True

        lblBaseHeight.Text = cPanel(0).pHeightSTR 'here
        lblAddOnHeight.Text = cPanel(0).Find_TotalHeight_StackOnsSTR()
        If Not IsNumeric(lblAddOnHeight.Text) Or lblAddOnHeight.Text = "0" Then
            lblTotalHeight.Text = lblBaseHeight.Text
        Else
            lblTotalHeight.Text = CType(lblAddOnHeight.Text, Integer) + CType(lblBaseHeight.Text, Integer)
        End If
        cPanel(0).pHeightTotal = ConvertPanelHeight_STR_PH(lblTotalHeight.Text)
        ' The combo is set here only when the base text is not numeric or is "000"; otherwise the
        ' callers set it from lblTotalHeight.
        If Not IsNumeric(lblBaseHeight.Text) Or lblBaseHeight.Text = "000" Then
            cboTypes.Text = strPanelTypeName
        End If

        ' Anchoring to the bottom keeps slots 0 and 1 at the same distance from pnlType's lower
        ' edge while pnlType is resized below.
        Dim panelAchor As AnchorStyles = AnchorStyles.Left Or AnchorStyles.Bottom Or AnchorStyles.Right
        Dim i As Integer
        For i = 0 To 1
            Outsidepanel(i).Anchor = panelAchor
            Insidepanel(i).Anchor = panelAchor
        Next i

        'position the panel
        y = pnlType.Height + pnlType.Top
        If index = 0 Then
            newTop = y - PnlHeight - 20
            pnlType.Height = PnlHeight + 20
        Else
            newTop = y - pnlType.Height - PnlHeight
            pnlType.Height = pnlType.Height + PnlHeight
        End If
        pnlType.Top = newTop
        panelTop = pnlDesign.Top + pnlGroup.Top + pnlType.Top
        ' SetupPanelLevel is called only after panelTop reflects the new pnlType position.
        SetupPanelLevel()

        newType = True
        pnlDesign.Refresh()
    End Sub

    Private Sub ClearPartnumberList()
        Dim myList As ListBox = lstPanelPartnumber
        If myList.Items.Count > 0 Then
            myList.Items.Clear()
        End If
    End Sub

    ''' <summary>
    ''' The form has one ToolTip, so the title and icon set here apply to every control's tip until
    ''' the next call. The tip text is also copied to the status bar.
    ''' </summary>
    Private Sub SetToolTips(ByVal sender As Object, ByVal tipText As String, Optional ByVal title As String = "", Optional ByVal ico As ToolTipIcon = ToolTipIcon.None)
        Dim myTootTip As System.Windows.Forms.ToolTip = ToolTip
        myTootTip.ToolTipTitle = title
        myTootTip.ToolTipIcon = ico
        myTootTip.SetToolTip(CType(sender, Control), tipText)
        Status_Text_Icon(tipText, Nothing)
    End Sub

    ''' <summary>
    ''' Each call appends one line, so callers must add slot 0 first to keep "Base: " on top. The
    ''' text comes from cPanel(listCount).PartNumber, and AssignPanelPartnumber is then called for
    ''' the same slot.
    ''' </summary>
    Private Sub SetListPanelPartnumber(ByVal listCount As Integer, ByVal PN As String)
        If listCount = 0 Then
            lstPanelPartnumber.Items.Add("Base: " & cPanel(listCount).PartNumber)
        Else
            lstPanelPartnumber.Items.Add("Add-On: " & cPanel(listCount).PartNumber)
        End If
        AssignPanelPartnumber(listCount)
    End Sub

End Class
