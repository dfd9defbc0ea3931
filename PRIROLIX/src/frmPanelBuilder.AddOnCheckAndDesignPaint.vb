Option Strict Off
Option Explicit On

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form
#Region "Change for catalog"

    ''' <summary>
    ''' Runs on every mouse move over an add-on thumbnail, whose Tag (0 to 6) picks the stacking
    ''' rule. It first reports the add-on as placeable and then overrides that where a rule fails,
    ''' so the allowed paths only set Stack_Ok and keep the green status. Example: a PH_66 base with
    ''' StackOnCount 1 and bool30inchadded False allows Tag 0, because 1 is below its limit of 2,
    ''' but refuses Tag 2, because 1 reaches its limit.
    ''' </summary>
    Private Sub Ex_AddFrame_MouseMove(ByVal sender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles Ex_AddFrame0.MouseMove, Ex_AddFrame1.MouseMove, Ex_AddFrame2.MouseMove, Ex_AddFrame3.MouseMove, Ex_AddFrame4.MouseMove, Ex_AddFrame5.MouseMove, Ex_AddFrame6.MouseMove
        Dim Indx As Integer
        Dim msg As String
        msg = ""
        ' The Tag must hold an integer, since CInt throws on text that is not numeric; it is read
        ' before the Wait check, so this applies even while Wait is set.
        Indx = CInt(DirectCast(sender, PictureBox).Tag)
        If Wait = True Then Exit Sub
        ' Optimistic default: the hand cursor and green message stay unless a branch below
        ' refuses.
        CheckOkPlaceAddOn(sender, True, "Click to place Add-On to the panel.")
        ' A count above 2 refuses every add-on; at 0 to 2 the per-Tag rules below decide.
        If cPanel(0).StackOnCount <= 2 Then
            ' Once bool6inchadded is set, no tag may be stacked, whatever the base height.
            If bool6inchadded = True Then
                Stack_Ok = False
                CheckOkPlaceAddOn(sender, Stack_Ok, "No other Add-On can be placed above the 16 inch Add-On.")
            Else
                Select Case Indx
                    ' Tags 0, 1 and 3 share one rule. They are refused when TPXDAdded is set or
                    ' the base is PH_42. PH_81 allows only an empty stack, PH_66 allows up to one
                    ' module and only without bool30inchadded, PH_51 allows up to one module when
                    ' bool30inchadded is set, and any other height allows.
                    Case 0, 1, 3
                        If TPXDAdded = True Then
                            Stack_Ok = False
                            CheckOkPlaceAddOn(sender, Stack_Ok, "Please select TPM42 Add-On modules.")
                        ElseIf cPanel(0).pHeight = cTSTPanel.PanelHeights.PH_42 Then
                            Stack_Ok = False
                            CheckOkPlaceAddOn(sender, Stack_Ok, "Please select TPM42 Add-On modules.")
                        ElseIf cPanel(0).pHeight = cTSTPanel.PanelHeights.PH_81 Then
                            If cPanel(0).StackOnCount >= 1 Then
                                Stack_Ok = False
                                CheckOkPlaceAddOn(sender, Stack_Ok, "The max panel height is 96"".")
                            Else
                                Stack_Ok = True
                            End If
                        ElseIf cPanel(0).pHeight = cTSTPanel.PanelHeights.PH_66 Then
                            If bool30inchadded = True Then
                                Stack_Ok = False
                                CheckOkPlaceAddOn(sender, Stack_Ok, "The max panel height is 96"".")
                            ElseIf cPanel(0).StackOnCount >= 2 Then
                                Stack_Ok = False
                                CheckOkPlaceAddOn(sender, Stack_Ok, "The max panel height is 96"".")
                            Else
                                Stack_Ok = True
                            End If
                        ElseIf cPanel(0).pHeight = cTSTPanel.PanelHeights.PH_51 Then
                            If bool30inchadded Then
                                If cPanel(0).StackOnCount >= 2 Then
                                    Stack_Ok = False
                                    CheckOkPlaceAddOn(sender, Stack_Ok, "The max panel height is 96"".")
                                Else
                                    Stack_Ok = True
                                End If
                            Else
                                Stack_Ok = True
                            End If
                        Else
                            Stack_Ok = True
                        End If
                    ' Tag 2 is stricter than tags 0, 1 and 3. PH_81 always refuses and PH_66
                    ' allows only an empty stack. PH_51 refuses with bool30inchadded and otherwise
                    ' allows up to one module. PH_30 and unlisted heights refuse once
                    ' bool30inchadded is set.
                    Case 2
                        If TPXDAdded = True Then
                            Stack_Ok = False
                            CheckOkPlaceAddOn(sender, Stack_Ok, "Please select TPM42 Add-On modules.")
                        ElseIf cPanel(0).pHeight = cTSTPanel.PanelHeights.PH_81 Then
                            Stack_Ok = False
                            CheckOkPlaceAddOn(sender, Stack_Ok, "The max panel height is 96"".")
                        ElseIf cPanel(0).pHeight = cTSTPanel.PanelHeights.PH_66 Then
                            If bool30inchadded Then
                                Stack_Ok = False
                                CheckOkPlaceAddOn(sender, Stack_Ok, "The max panel height is 96"".")
                            ElseIf cPanel(0).StackOnCount >= 1 Then
                                Stack_Ok = False
                                CheckOkPlaceAddOn(sender, Stack_Ok, "The max panel height is 96"".")
                            Else
                                Stack_Ok = True
                            End If
                        ElseIf cPanel(0).pHeight = cTSTPanel.PanelHeights.PH_51 Then
                            If bool30inchadded Then
                                Stack_Ok = False
                                CheckOkPlaceAddOn(sender, Stack_Ok, "The max panel height is 96"".")
                            ElseIf cPanel(0).StackOnCount >= 2 Then
                                Stack_Ok = False
                                CheckOkPlaceAddOn(sender, Stack_Ok, "The max panel height is 96"".")
                            Else
                                Stack_Ok = True
                            End If
                        ElseIf cPanel(0).pHeight = cTSTPanel.PanelHeights.PH_30 Then
                            If bool30inchadded Then
                                Stack_Ok = False
                                CheckOkPlaceAddOn(sender, Stack_Ok, "The max panel height is 96"".")
                            Else
                                Stack_Ok = True
                            End If
                        ElseIf cPanel(0).pHeight = cTSTPanel.PanelHeights.PH_42 Then
                            Stack_Ok = False
                            CheckOkPlaceAddOn(sender, Stack_Ok, "Please select TPM42 add-on modules.")
                        Else
                            If bool30inchadded = True Then
                                Stack_Ok = False
                                ' An empty message clears the status text while still showing the
                                ' red icon.
                                CheckOkPlaceAddOn(sender, Stack_Ok, "")
                            Else
                                Stack_Ok = True
                            End If
                        End If
                    ' Tags 4 to 6 test pHeight > 0 to tell a base panel from none. With a base
                    ' they require PH_42; without one they look at cPanel(1) and allow only when
                    ' it is hidden or is an AddOn_TPM42.
                    Case 4
                        If cPanel(0).pHeight > 0 Then
                            If cPanel(0).pHeight = cTSTPanel.PanelHeights.PH_42 Then
                                Stack_Ok = True
                            Else
                                Stack_Ok = False
                                CheckOkPlaceAddOn(sender, Stack_Ok, "TPM42 Add-On modules must be applied to 42"" height panels.")
                            End If
                        Else
                            If cPanel(1).Visible = False Then
                                Stack_Ok = True
                            Else
                                If cPanel(1).Type = cTSTPanel.PanelTypes.AddOn_TPM42 Then
                                    Stack_Ok = True
                                Else
                                    Stack_Ok = False
                                    CheckOkPlaceAddOn(sender, Stack_Ok, "")
                                End If
                            End If
                        End If
                    ' Tag 5 on a PH_42 base allows up to one stacked module when bool30inchadded
                    ' is set, and otherwise any count up to the outer limit.
                    Case 5
                        If cPanel(0).pHeight > 0 Then
                            If cPanel(0).pHeight = cTSTPanel.PanelHeights.PH_42 Then
                                If bool30inchadded Then
                                    If cPanel(0).StackOnCount >= 2 Then
                                        Stack_Ok = False
                                        CheckOkPlaceAddOn(sender, Stack_Ok, "The max panel height is 96"".")
                                    Else
                                        Stack_Ok = True
                                    End If
                                Else
                                    Stack_Ok = True
                                End If
                            Else
                                Stack_Ok = False
                                CheckOkPlaceAddOn(sender, Stack_Ok, "TPM42 Add-On modules must be applied to 42"" height panels.")
                            End If
                        Else
                            If cPanel(1).Visible = False Then
                                Stack_Ok = True
                            Else
                                If cPanel(1).Type = cTSTPanel.PanelTypes.AddOn_TPM42 Then
                                    Stack_Ok = True
                                Else
                                    Stack_Ok = False
                                    CheckOkPlaceAddOn(sender, Stack_Ok, "")
                                End If
                            End If
                        End If
                    ' Tag 6 refuses whenever bool30inchadded is set, in both the base and no-base
                    ' branches, and on a PH_42 base it allows up to one stacked module. Its
                    ' refusals carry an empty message, except the wrong-height one.
                    Case 6
                        If cPanel(0).pHeight > 0 Then
                            If bool30inchadded Then
                                Stack_Ok = False
                                CheckOkPlaceAddOn(sender, Stack_Ok, "")
                            ElseIf cPanel(0).pHeight = cTSTPanel.PanelHeights.PH_42 Then
                                If cPanel(0).StackOnCount >= 2 Then
                                    Stack_Ok = False
                                    CheckOkPlaceAddOn(sender, Stack_Ok, "")
                                Else
                                    Stack_Ok = True
                                End If
                            Else
                                Stack_Ok = False
                                CheckOkPlaceAddOn(sender, Stack_Ok, "TPM42 Add-On modules must be applied to 42"" height panels.")
                            End If
                        Else
                            If cPanel(1).Visible = False Then
                                Stack_Ok = True
                            Else
                                If cPanel(1).Type = cTSTPanel.PanelTypes.AddOn_TPM42 Then
                                    If bool30inchadded Then
                                        Stack_Ok = False
                                        CheckOkPlaceAddOn(sender, Stack_Ok, "")
                                    Else
                                        Stack_Ok = True
                                    End If
                                Else
                                    Stack_Ok = False
                                    CheckOkPlaceAddOn(sender, Stack_Ok, "")
                                End If
                            End If
                        End If
                End Select
            End If
        Else
            ' Reached when StackOnCount is 3 or more.
            Stack_Ok = False
            CheckOkPlaceAddOn(sender, Stack_Ok, "Cannot place more Add-On to this panel.")
        End If
    End Sub

    ''' <summary>
    ''' Applies the verdict to the hovered control and the status bar. A refusal sets
    ''' customCursors(6), or Default when runcatalog is True, and shows the red button icon. An
    ''' approval sets Hand, or Default when runcatalog is True, and shows the green icon. The
    ''' message is shown in both cases, so an empty one blanks the status text.
    ''' </summary>
    Private Sub CheckOkPlaceAddOn(ByVal sender As System.Object, ByVal Ok As Boolean, ByVal msg As String)
        If Ok = False Then
            If runcatalog = False Then
                DirectCast(sender, Control).Cursor = cCursors.customCursors(6)
            Else
                DirectCast(sender, Control).Cursor = Cursors.Default
            End If
            Status_Text_Icon(msg, My.Resources.Resources.Button_Red)
            Exit Sub
        End If
        If runcatalog = False Then
            DirectCast(sender, Control).Cursor = Cursors.Hand
        Else
            DirectCast(sender, Control).Cursor = Cursors.Default
        End If
        Status_Text_Icon(msg, My.Resources.Resources.Button_Green)
    End Sub

    ''' <summary>
    ''' Uses the sender's Tag to pick Pages(index), styles it flat while that entry is checked and
    ''' standard otherwise, then brings Tab_Page(index) to the front. CheckedChanged also fires when
    ''' a radio button loses its check, so the handler runs for that button too.
    ''' </summary>
    Private Sub TabG_CheckedChanged(ByVal sender As System.Object, ByVal eventArgs As System.EventArgs) Handles TabG_0.CheckedChanged, TabG_1.CheckedChanged, TabG_2.CheckedChanged, TabG_3.CheckedChanged, TabG_4.CheckedChanged, TabG_5.CheckedChanged, TabG_6.CheckedChanged, TabG_7.CheckedChanged, TabG_8.CheckedChanged, TabG_9.CheckedChanged, TabG_10.CheckedChanged, TabG_11.CheckedChanged, TabG_12.CheckedChanged
        Dim index As Integer
        If Wait = True Then Exit Sub
        With DirectCast(sender, RadioButton)
            index = CInt(.Tag)
            With Pages(index)
                If .Checked Then
                    .FlatStyle = FlatStyle.Flat
                Else
                    .FlatStyle = FlatStyle.Standard
                End If
            End With
            Tab_Page(index).BringToFront()
        End With
    End Sub

    Private Sub TabG_MouseLeave(ByVal sender As Object, ByVal eventArgs As System.EventArgs) Handles TabG_0.MouseLeave, TabG_1.MouseLeave, TabG_2.MouseLeave, TabG_3.MouseLeave, TabG_4.MouseLeave, TabG_5.MouseLeave, TabG_6.MouseLeave, TabG_7.MouseLeave, TabG_8.MouseLeave, TabG_9.MouseLeave, TabG_10.MouseLeave, TabG_11.MouseLeave, TabG_12.MouseLeave
        DirectCast(sender, Control).Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Hand while over a tab button; the MouseLeave handler above puts back Default.
    ''' </summary>
    Private Sub TabG_MouseMove(ByVal sender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles TabG_0.MouseMove, TabG_1.MouseMove, TabG_2.MouseMove, TabG_3.MouseMove, TabG_4.MouseMove, TabG_5.MouseMove, TabG_6.MouseMove, TabG_7.MouseMove, TabG_8.MouseMove, TabG_9.MouseMove, TabG_10.MouseMove, TabG_11.MouseMove, TabG_12.MouseMove
        DirectCast(sender, Control).Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Ignores clicks when neither cPanel(0) nor cPanel(1) is visible. Any other click hides the
    ''' tile properties through ShowTileProperties(False, 0). A right click also attaches
    ''' mnuPopupPanel to both pnlDesign and pnlType, so the menu is available from either.
    ''' </summary>
    Private Sub pnlDesign_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlDesign.MouseDown
        If (cPanel(0).Visible = False And cPanel(1).Visible = False) = True Then Exit Sub
        ShowTileProperties(False, 0)
        If e.Button = System.Windows.Forms.MouseButtons.Right Then
            pnlDesign.ContextMenuStrip = mnuPopupPanel
            pnlType.ContextMenuStrip = mnuPopupPanel
        End If
    End Sub

    ''' <summary>
    ''' The hint appears only while the name is under 20 characters; at 20 or more, the length
    ''' message from KeyDown is left in place.
    ''' </summary>
    Private Sub cboTypes_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cboTypes.MouseMove
        If cboTypes.Text.Length >= 20 Then Exit Sub
        Status_Text_Icon("Click to change panel type name.", Nothing)
    End Sub

    Private Sub cboTypes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTypes.Click
        ' SendKeys queues an End key press to the focused control, which moves the caret to the
        ' end of the name.
        SendKeys.Send("{END}")
    End Sub

    ''' <summary>
    ''' Rebuilds the list on each drop-down as the total-height label followed by one letter, Chr 65
    ''' to 90 being A to Z; with the label reading 66 the items run from 66A to 66Z. The list stays
    ''' empty when neither cPanel(0) nor cPanel(1) is visible. The typed text is saved before
    ''' Items.Clear and written back afterwards.
    ''' </summary>
    Private Sub cboTypes_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTypes.DropDown
        Dim counter As Integer
        Dim Str As String
        Str = cboTypes.Text
        cboTypes.Items.Clear()
        If cPanel(0).Visible Or cPanel(1).Visible Then
            For counter = 65 To 90
                cboTypes.Items.Add(lblTotalHeight.Text & Chr(counter))
            Next
        End If
        cboTypes.Text = Str
    End Sub

    ''' <summary>
    ''' Only reports the limit once the name has reached 20 characters; it does not cancel the key.
    ''' </summary>
    Private Sub cboTypes_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboTypes.KeyDown
        If cboTypes.Text.Length < 20 Then Exit Sub
        Status_Text_Icon("Panel type name cannot be longer than 20 characters.", Nothing)
    End Sub

    Private Sub cboTypes_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTypes.MouseLeave
        Status_Text_Icon("", Nothing)
    End Sub

    ''' <summary>
    ''' Forces the name to uppercase and copies it to strPanelTypeName, so each edit leaves the
    ''' stored name in uppercase and equal to the box.
    ''' </summary>
    Private Sub cboTypes_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTypes.TextChanged
        cboTypes.Text = UCase(cboTypes.Text)
        strPanelTypeName = cboTypes.Text
    End Sub

    ''' <summary>
    ''' Typing makes btnSaveType the form's AcceptButton, so Enter saves the type, and pushes the
    ''' caret to the end of the text.
    ''' </summary>
    Private Sub cboTypes_TextUpdate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTypes.TextUpdate
        Me.AcceptButton = Me.btnSaveType
        SendKeys.Send("{END}")
    End Sub

    ''' <summary>
    ''' Shows the swing side only for a Door_Panel base; for other types the status bar is left as
    ''' it is.
    ''' </summary>
    Private Sub lblDoorSwing_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblDoorSwing.MouseMove
        Dim msg As String
        msg = " - click to change door options."

        If cPanel(0).Type <> cTSTPanel.PanelTypes.Door_Panel Then Exit Sub
        If cPanel(0).DoorSwingRight Then
            msg = "Right Swing" & msg
        Else
            msg = "Left Swing" & msg
        End If
        Status_Text_Icon(msg, Nothing)
    End Sub

    Private Sub lblDoorSwing_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDoorSwing.Click
        ShowPanelOption()
    End Sub

    Private Sub lblTopTrim_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTopTrim.MouseLeave
        Status_Text_Icon("", Nothing)
    End Sub

    ''' <summary>
    ''' Square and standard trims put their name in front of the click hint. The N trim replaces the
    ''' whole message, so no click hint is shown for it, and any other value shows the hint alone.
    ''' </summary>
    Private Sub lblTopTrim_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblTopTrim.MouseMove
        Dim msg As String
        msg = "  - Right click to change top trim type; left click for more options."
        Select Case cPanel(0).TopTrim
            Case cTSTPanel.TopTrims.S
                msg = "Top Trim, Square." & msg
            Case cTSTPanel.TopTrims.R
                msg = "Top Trim, Standard." & msg
            Case cTSTPanel.TopTrims.N
                msg = "Top Trim, None."
        End Select
        Status_Text_Icon(msg, Nothing)
    End Sub

    Private Sub pnlGroup_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlGroup.MouseMove
        Status_Text_Icon("", Nothing)
    End Sub

    ''' <summary>
    ''' Draws height dimensions in pnlDesign coordinates, adding pnlType.Top to each Outsidepanel
    ''' top. Unless Preview is set, a dashed guide at y 80 marks the maximum height. The base panel
    ''' gets a full-height line at x 5, split around its height label. Non-door panels also get a
    ''' second column at x 24 made of 6 and 15 inch segments, and each visible stacked panel 1 to 3
    ''' gets its own labelled line at x 24.
    ''' </summary>
    Private Sub pnlDesign_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlDesign.Paint
        Dim cPen As New Pen(Color.DarkBlue, 1)
        Dim sBrush As Brush = Brushes.DarkBlue
        Dim Graphic As Graphics = e.Graphics
        Dim H As String
        Dim counter As Integer
        Dim font As New Font("Arial", 6.75)

        If Preview = False Then
            Dim cPen1 As New Pen(Color.DeepSkyBlue, 1)
            cPen1.DashStyle = Drawing2D.DashStyle.Dash

            Graphic.DrawLine(cPen1, 0, 80, 365, 80)
            Dim font_panel As New Font("Arial", 8)
            Graphic.DrawString("Max Height", font_panel, Brushes.DeepSkyBlue, 300, 66)
            font_panel.Dispose()
            cPen1.Dispose()
        End If
        If Outsidepanel(0).Visible Then


            Dim y1 As Integer
            Dim dy As Integer
            ' Right is a fixed y coordinate of 290, used as a segment boundary in the x 24 column,
            ' not as a horizontal position.
            Dim Right As Integer = 290
            Dim sStartCap As System.Drawing.Drawing2D.LineCap = Drawing2D.LineCap.ArrowAnchor
            Dim sEndCap As System.Drawing.Drawing2D.LineCap = Drawing2D.LineCap.NoAnchor

            ' y1 is the panel top and dy its bottom including the raceway, both measured in
            ' pnlDesign.
            y1 = Outsidepanel(0).Top + pnlType.Top
            dy = y1 + Outsidepanel(0).Height + OutsidePanel_raceway.Height
            H = ConvertPanelHeight_PH_STR(cPanel(0).pHeight, 0) & Chr(34)
            If cPanel(0).Type = cTSTPanel.PanelTypes.Door_Panel Then
                ' The outer line stops 5 pixels above the panel's midpoint and resumes 5 pixels
                ' below it to leave room for the label. With a height of 100 the gap runs from
                ' y1+45 to y1+55, and the text sits at y1+45. Door panels end the line and its
                ' bottom tick 18 pixels above dy.
                Graphic.DrawLine(cPen, 5, y1, 5, y1 + CInt(Outsidepanel(0).Height / 2 - 5))
                Graphic.DrawLine(cPen, 5, y1 + CInt(Outsidepanel(0).Height / 2 + 5), 5, dy - 18)
                Graphic.DrawString(H, font, sBrush, 1, y1 + CInt(Outsidepanel(0).Height / 2 - 5))
                Graphic.DrawLine(cPen, 1, dy - 18, 34, dy - 18)
                Graphic.DrawLine(cPen, 1, y1, 34, y1)
            Else
                Graphic.DrawLine(cPen, 5, y1, 5, y1 + CInt(Outsidepanel(0).Height / 2 - 5))
                Graphic.DrawLine(cPen, 5, y1 + CInt(Outsidepanel(0).Height / 2 + 5), 5, dy - 1)
                Graphic.DrawString(H, font, sBrush, 1, y1 + CInt(Outsidepanel(0).Height / 2 - 5))
                Graphic.DrawLine(cPen, 1, dy - 1, 34, dy - 1)

                Graphic.DrawLine(cPen, 1, y1, 34, y1)
                ' From here the x 24 column is drawn: a 6 inch mark just above the bottom, and a
                ' 15 inch segment from Right to Right+46.
                H = "6" & Chr(34)
                Graphic.DrawLine(cPen, 24, dy - 18, 24, dy - 14)
                Graphic.DrawString(H, font, sBrush, 18, dy - 14)

                Graphic.DrawLine(cPen, 24, dy - 4, 24, dy - 1)
                H = "15" & Chr(34)
                Graphic.DrawLine(cPen, 24, Right, 24, Right + 18)
                Graphic.DrawString(H, font, sBrush, 18, Right + 18)
                Graphic.DrawLine(cPen, 24, Right + 29, 24, Right + 45)
                Graphic.DrawLine(cPen, 18, Right + 46, 34, Right + 46)
                ' The upper part of the column depends on the height. PH_42 gets a 6 inch label.
                ' For PH_51, PH_66 and PH_81, H still holds the 15 inch text from above, so they
                ' get one, two and three 15 inch labels respectively, with ticks 45 pixels apart.
                If cPanel(0).pHeight = cTSTPanel.PanelHeights.PH_42 Then
                    H = "6" & Chr(34)
                    Graphic.DrawLine(cPen, 24, y1, 24, y1 + 4)
                    Graphic.DrawString(H, font, sBrush, 18, y1 + 4)

                    Graphic.DrawLine(cPen, 24, y1 + 14, 24, Right)
                    Graphic.DrawLine(cPen, 18, Right, 34, Right)
                ElseIf cPanel(0).pHeight = cTSTPanel.PanelHeights.PH_51 Then
                    Graphic.DrawLine(cPen, 24, y1, 24, y1 + 18)
                    Graphic.DrawString(H, font, sBrush, 18, y1 + 18)
                    Graphic.DrawLine(cPen, 24, y1 + 27, 24, Right)
                    Graphic.DrawLine(cPen, 18, Right, 34, Right)
                ElseIf cPanel(0).pHeight = cTSTPanel.PanelHeights.PH_66 Then

                    Graphic.DrawLine(cPen, 24, y1, 24, y1 + 18)
                    Graphic.DrawString(H, font, sBrush, 18, y1 + 18)
                    Graphic.DrawLine(cPen, 24, y1 + 27, 24, Right - 45)
                    Graphic.DrawLine(cPen, 18, y1 + 45, 34, y1 + 45)
                    Graphic.DrawLine(cPen, 24, y1 + 45, 24, y1 + 63)
                    Graphic.DrawString(H, font, sBrush, 18, y1 + 63)

                    Graphic.DrawLine(cPen, 24, y1 + 72, 24, Right)
                    Graphic.DrawLine(cPen, 18, Right, 34, Right)
                ElseIf cPanel(0).pHeight = cTSTPanel.PanelHeights.PH_81 Then
                    Graphic.DrawLine(cPen, 24, y1, 24, y1 + 18)
                    Graphic.DrawString(H, font, sBrush, 18, y1 + 18)
                    Graphic.DrawLine(cPen, 24, y1 + 27, 24, Right - 45)
                    Graphic.DrawLine(cPen, 18, y1 + 45, 34, y1 + 45)
                    Graphic.DrawLine(cPen, 24, y1 + 45, 24, y1 + 63)
                    Graphic.DrawString(H, font, sBrush, 18, y1 + 63)

                    Graphic.DrawLine(cPen, 24, y1 + 72, 24, Right)

                    Graphic.DrawLine(cPen, 18, y1 + 90, 34, y1 + 90)
                    Graphic.DrawLine(cPen, 24, y1 + 90, 24, y1 + 108)
                    Graphic.DrawString(H, font, sBrush, 18, y1 + 108)
                    Graphic.DrawLine(cPen, 24, y1 + 117, 24, Right)
                    Graphic.DrawLine(cPen, 18, Right, 34, Right)
                End If
                ' A further 15 inch segment is drawn above the bottom, ending with a short tick
                ' across x 22 to 26 at dy-18.
                H = "15" & Chr(34)
                Graphic.DrawLine(cPen, 24, dy - 60, 24, dy - 45)
                Graphic.DrawString(H, font, sBrush, 18, dy - 45)

                Graphic.DrawLine(cPen, 24, dy - 34, 24, dy - 16)
                Graphic.DrawLine(cPen, 22, dy - 18, 26, dy - 18)
            End If
        End If

        ' With no base type but a visible cPanel(1), a bottom tick closes the dimension of the
        ' lowest stacked panel.
        If cPanel(0).Type = cTSTPanel.PanelTypes.PT_None And cPanel(1).Visible Then
            Graphic.DrawLine(cPen, 18, Outsidepanel(1).Top + pnlType.Top + Outsidepanel(1).Height, 34, Outsidepanel(1).Top + pnlType.Top + Outsidepanel(1).Height)
        End If

        ' Each visible stacked panel gets a top tick and a line split around its centred label.
        ' With a Height of 45 the label sits at y1+18 and the line resumes at y1+28, because CInt
        ' rounds half to even, turning 18.5 into 18 and 27.5 into 28.
        For counter = 1 To 3
            If Outsidepanel(counter).Visible Then
                Dim y1 As Integer
                y1 = Outsidepanel(counter).Top + pnlType.Top
                H = ConvertPanelHeight_PH_STR(cPanel(counter).pHeight, counter) & Chr(34)
                Graphic.DrawLine(cPen, 18, y1, 34, y1)
                Graphic.DrawLine(cPen, 24, y1, 24, y1 + CInt(Outsidepanel(counter).Height / 2 - 4))
                Graphic.DrawString(H, font, sBrush, 18, y1 + CInt(Outsidepanel(counter).Height / 2 - 4))
                Graphic.DrawLine(cPen, 24, y1 + CInt(Outsidepanel(counter).Height / 2 + 5), 24, y1 + Outsidepanel(counter).Height)
            End If
        Next
        cPen.Dispose()
        font.Dispose()
    End Sub

    ''' <summary>
    ''' Shared by the label and its option picture. TopTrimOption is raised first so that the option
    ''' window's catalog update targets the top trim. A left click opens the options and lowers the
    ''' flag once ShowPanelOption returns; any other button attaches mnuPopupPanel to both controls
    ''' and leaves the flag raised.
    ''' </summary>
    Private Sub lblTopTrim_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblTopTrim.MouseDown, picTopTrimOption.MouseDown
        TopTrimOption = True
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ShowPanelOption()
            TopTrimOption = False
        Else
            lblTopTrim.ContextMenuStrip = mnuPopupPanel
            picTopTrimOption.ContextMenuStrip = mnuPopupPanel
        End If
    End Sub

    ''' <summary>
    ''' Both info pictures show the same scroll hint in the status bar and set the tooltip on
    ''' picInfo1.
    ''' </summary>
    Private Sub picInfo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picInfo2.MouseMove, picInfo1.MouseMove
        SetToolTips(picInfo1, "Use the scroll bar to view more elements.", "", ToolTipIcon.None)
        Status_Text_Icon("Use the scroll bar to view more elements.", Nothing)
    End Sub

    Private Sub picInfo_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picInfo1.MouseLeave, picInfo2.MouseLeave
        SetToolTips(picInfo1, "", "", ToolTipIcon.None)
    End Sub

    ''' <summary>
    ''' AutoScrollPosition.X is zero or negative as the tab scrolls right. The info picture stays
    ''' visible only within 15 pixels of the left edge, so an offset of -10 shows it and -20 hides
    ''' it. Its Left is reset to 0 on every scroll.
    ''' </summary>
    Private Sub tabSingleGlazed_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles tabSingleGlazed.Scroll
        Dim Pt As System.Drawing.Point
        picInfo1.Left = 0
        Pt = tabSingleGlazed.AutoScrollPosition
        If Pt.X = 0 Or tabSingleGlazed.AutoScrollPosition.X >= -15 Then
            picInfo1.Visible = True
        Else
            picInfo1.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Same rule as the single-glazed tab, applied to picInfo2.
    ''' </summary>
    Private Sub tabDoubleGlazed_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles tabDoubleGlazed.Scroll
        Dim Pt As System.Drawing.Point
        picInfo2.Left = 0
        Pt = tabDoubleGlazed.AutoScrollPosition
        If Pt.X = 0 Or tabDoubleGlazed.AutoScrollPosition.X >= -15 Then
            picInfo2.Visible = True
        Else
            picInfo2.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' When TopTrimON_Counter is above zero, the top trim's part number is shown through
    ''' ShowPanelColorOption. At zero the status reports the option as incomplete and the tooltip is
    ''' cleared.
    ''' </summary>
    Private Sub picTopTrimOption_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picTopTrimOption.MouseMove
        If cPanel(0).TopTrimON_Counter > 0 Then
            ShowPanelColorOption(0, sender, cPanel(0).TopTrimPartnumber, True)
            Status_Text_Icon("Right click for changing options.", Nothing)
        Else
            Status_Text_Icon("Option incomplete. Right click for Options.", Nothing)
            SetToolTips(sender, "", "", ToolTipIcon.None)
        End If
    End Sub

    ''' <summary>
    ''' Each edit copies the description into cPanel(0).TypeDescription and makes btnSaveType the
    ''' accept button, as the name box does.
    ''' </summary>
    Private Sub txtPanelTypeDiscription_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPanelTypeDescription.TextChanged
        Me.AcceptButton = Me.btnSaveType
        cPanel(0).TypeDescription = txtPanelTypeDescription.Text
    End Sub

    ''' <summary>
    ''' Hovering the save frame hides the property window; hovering the panel-info frame below shows
    ''' it again.
    ''' </summary>
    Private Sub fraSave_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles fraSave.MouseMove
        ShowPropertyWindow(False)
    End Sub

    Private Sub fraPanelInfo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles fraPanelInfo.MouseMove
        ShowPropertyWindow(True)
    End Sub

    Private Sub picStatusBarColor_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picStatusBarColor.MouseMove
        SetToolTips(StatusBar, "Default Fabric Color", "", ToolTipIcon.None)
    End Sub

    ''' <summary>
    ''' Refreshes a completion picture after a catalog lookup. With CatalogView, GetCatalogReader
    ''' runs for the top trim of cPanel(0) when TopTrimOption is set, and otherwise for
    ''' cPanel(index)'s part number. The picture shows Complete only when the relevant ON counter is
    ''' above zero and the matching complete flag is set; a zero counter also clears the flag.
    ''' Without CatalogView, the options are marked incomplete through IncompleteOptions; a special
    ''' panel or top trim keeps the Complete picture that IncompleteOptions gives it.
    ''' </summary>
    Private Sub CatalogView_Panel(ByVal index As Integer, Optional ByVal CatalogView As Boolean = True, Optional ByVal edition As Boolean = False)
        If CatalogView Then
            If TopTrimOption Then
                ' A top trim of N skips the lookup entirely, leaving the picture and the flag
                ' untouched.
                If cPanel(0).TopTrim <> cTSTPanel.TopTrims.N Then
                    GetCatalogReader(index, lblTopTrim.Text, "36", True, True, edition)
                    If cPanel(0).TopTrimON_Counter > 0 Then
                        If cPanel(0).TopTrimOptionComplete Then
                            picTopTrimOption.Image = My.Resources.Resources.Complete
                        Else
                            picTopTrimOption.Image = My.Resources.Resources.Incomplete
                        End If
                    Else
                        ' With no option turned on, the trim cannot count as complete, whatever
                        ' the flag held before.
                        cPanel(0).TopTrimOptionComplete = False
                        picTopTrimOption.Image = My.Resources.Resources.Incomplete
                    End If
                End If
            Else
                GetCatalogReader(index, cPanel(index).PartNumber, "36", True, False, edition)
                If cPanel(index).FrameON_Counter > 0 Then
                    If cPanel(index).Complete Then
                        outsidePic(index).Image = My.Resources.Resources.Complete
                    Else
                        outsidePic(index).Image = My.Resources.Resources.Incomplete
                    End If
                Else
                    cPanel(index).Complete = False
                    outsidePic(index).Image = My.Resources.Resources.Incomplete
                End If
            End If
        Else
            ' IncompleteOptions is given False with index 0 for the top trim, and True with the
            ' panel's index for a frame.
            If TopTrimOption Then
                IncompleteOptions(False, 0)
                If Not cPanel(0).SpecialTopTrim.special Then picTopTrimOption.Image = My.Resources.Resources.Incomplete
            Else
                IncompleteOptions(True, index)
                If Not cPanel(index).Special.special Then
                    cPanel(index).Complete = False
                    outsidePic(index).Image = My.Resources.Resources.Incomplete
                End If
            End If
        End If
    End Sub
#End Region

End Class
