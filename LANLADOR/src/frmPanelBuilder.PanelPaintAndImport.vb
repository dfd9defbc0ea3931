Imports System.Math
Imports System.Data.OleDb
Imports System.IO
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "CatalogView"


    ''' <summary>
    ''' The hint is shown only below 20 characters; from 20 on, the KeyDown warning takes over.
    ''' </summary>
    Private Sub cboTypes_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cboTypes.MouseMove
        If cboTypes.Text.Length < 20 Then
            Status_Text_Icon("Click the combobox to change panel type name.", Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Each time the list opens it is rebuilt from scratch. When the base frame is visible it holds
    ''' 26 suggestions, the total height label text followed by a letter from A to Z (Chr 65 to 90);
    ''' for example "66" gives "66A" through "66Z". The typed text is saved first and put back
    ''' afterwards, so refilling the list leaves the user's entry in the box.
    ''' </summary>
    Private Sub cboTypes_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTypes.DropDown
        Dim s As Integer
        Dim temps As String = cboTypes.Text
        cboTypes.Items.Clear()
        ' With the base frame hidden, the list stays empty.
        If OutsidePanel_0.Visible Then

            For s = 65 To 90
                cboTypes.Items.Add(lblTotalHeight.Text & Chr(s))
            Next
        End If

        cboTypes.Text = temps

    End Sub

    ''' <summary>
    ''' Runs on every key press once the name has reached 20 characters, so the warning is repeated
    ''' as typing continues.
    ''' </summary>
    Private Sub cboTypes_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboTypes.KeyDown
        If cboTypes.Text.Length >= 20 Then
            Status_Text_Icon("Panel Type name must have no space and no longer than 20 characters", Nothing)
        End If
    End Sub
    ''' <summary>
    ''' Keeps strPanelTypeName in step with the box; the import sets the box from strPanelTypeName,
    ''' which runs this again with the same value.
    ''' </summary>
    Private Sub cboTypes_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTypes.TextChanged
        strPanelTypeName = cboTypes.Text
    End Sub
    ''' <summary>
    ''' TextUpdate is raised only by user edits, so pressing Enter after typing a name triggers the
    ''' save button.
    ''' </summary>
    Private Sub cboTypes_TextUpdate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTypes.TextUpdate
        Me.AcceptButton = btnSaveType
    End Sub


    ''' <summary>
    ''' The description always belongs to the base panel, cPanel(0); setting the box from code
    ''' during import also lands here.
    ''' </summary>
    Private Sub txtPanelTypeDiscription_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPanelTypeDescription.TextChanged
        Me.AcceptButton = btnSaveType
        cPanel(0).TypeDescription = txtPanelTypeDescription.Text
    End Sub

    ''' <summary>
    ''' The tooltip repeats the whole description so text wider than the box can still be read;
    ''' Leave clears it.
    ''' </summary>
    Private Sub txtPanelTypeDescription_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtPanelTypeDescription.MouseMove
        SetToolTips(sender, txtPanelTypeDescription.Text, "", ToolTipIcon.None)
    End Sub

    Private Sub txtPanelTypeDescription_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPanelTypeDescription.Leave
        SetToolTips(sender, "", "", ToolTipIcon.None)
    End Sub

    Private Sub fraSave_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles fraSave.MouseMove
        ShowPropertyWindow(False)
    End Sub


    Private Sub fraPanelInfo_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles fraPanelInfo.MouseMove
        ShowPropertyWindow(True)
    End Sub

    ''' <summary>
    ''' Builds the option tooltip text. It has a heading (special part number and description, or
    ''' the PD text), a blank line, a header row with a dashed rule, and then one row per option
    ''' name and description pair. The pairs are read from 1-based tables, groups 1 to the group
    ''' counter and levels 1 to each group's level count. isTopTrim picks the base panel's top trim;
    ''' otherwise the frame at selectedPanelIndex is used. The text is also returned.
    ''' </summary>
    Private Function ShowPanelColorOption(ByVal index As Integer, ByVal sender As Object, Optional ByVal Title As String = "", Optional ByVal isTopTrim As Boolean = False) As String
        Dim i As Integer
        Dim o As Integer
        Dim Hdr As String
        Dim msg As String
        ' The header goes through the same OptionsOnToolTip formatter as the option rows, passing
        ' 1 where the rows pass the option counter.
        Hdr = OptionsOnToolTip(1, "Option", "Description")
        Hdr = Hdr & "-----------------------------------------------------"


        If isTopTrim Then
            If (cpanel(0).SpecialTopTrim.special) Then
                msg = cpanel(0).SpecialTopTrim.sPartnumber & vbCr & cpanel(0).SpecialTopTrim.sPartDescription & vbCr & vbCr
                msg = msg & Hdr & vbCr
            Else
                msg = cpanel(0).TopTrimOption.PD & vbCr & vbCr
                msg = msg & Hdr & vbCr
            End If
            ' With no groups, the heading and header stay; with groups but a zero option counter,
            ' the text is emptied, so the tooltip shows nothing.
            If cPanel(0).TopTrim_Gtable_Counter > 0 Then
                If cPanel(0).TopTrimON_Counter > 0 Then
                    For i = 1 To cPanel(0).TopTrim_Gtable_Counter
                        For o = 1 To cPanel(0).TopTrimON_Level(i)
                            msg = msg & OptionsOnToolTip(cPanel(0).TopTrimON_Counter, cpanel(0).TopTrimOption.ONs(i, o), cpanel(0).TopTrimOption.ODs(i, o))
                        Next
                    Next
                Else
                    msg = ""
                End If
            End If


        Else
            ' Uses selectedPanelIndex, not the index argument; hovering the top trim label sets it
            ' to 0.
            If cPanel(selectedPanelIndex).Special.special Then
                msg = cPanel(selectedPanelIndex).Special.sPartnumber & vbCr & cPanel(selectedPanelIndex).Special.sPartDescription & vbCr & vbCr
                msg = msg & Hdr & vbCr
            Else
                msg = cPanel(selectedPanelIndex).sifData.PD & vbCr & vbCr

                msg = msg & Hdr & vbCr
            End If

            If cPanel(selectedPanelIndex).GTable_Counter > 0 Then
                If cPanel(selectedPanelIndex).FrameON_Counter > 0 Then
                    For i = 1 To cPanel(selectedPanelIndex).GTable_Counter
                        For o = 1 To cPanel(selectedPanelIndex).FrameON_Level(i)
                            msg = msg & OptionsOnToolTip(cPanel(selectedPanelIndex).FrameON_Counter, cPanel(selectedPanelIndex).sifData.ONs(i, o), cPanel(selectedPanelIndex).sifData.ODs(i, o))
                        Next
                    Next
                Else
                    msg = ""
                End If
            End If
        End If

        ' The tooltip and the status hint are set even when the text is empty.
        SetToolTips(sender, msg, Title, ToolTipIcon.Info)

        Status_Text_Icon("Right click for Options", Nothing)

        Return msg
    End Function

    ''' <summary>
    ''' The tooltip is attached to the status strip rather than to the picture itself.
    ''' </summary>
    Private Sub picStatusBarColor_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picStatusBarColor.MouseMove
        SetToolTips(StatusBar, "Default Fabric Color", "", ToolTipIcon.None)
    End Sub

    Private Sub lblDoorSwing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDoorSwing.Click
        ShowPanelOption()
    End Sub

    ''' <summary>
    ''' The cursor is updated on every move, but the swing message is shown only for door panels.
    ''' </summary>
    Private Sub lblDoorSwing_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblDoorSwing.MouseMove
        Dim lbl As String = " - Click to change door swing option."

        If CtrL_Down Then
            Me.Cursor = Cursors.No
        Else
            Me.Cursor = Cursors.Default
        End If
        If cPanel(0).Type = cTOSPanel.PanelTypes.Door_Panel Then
            If cPanel(0).DoorSwingRight Then
                lbl = "Door Swing - Right" & lbl
            Else
                lbl = "Door Swing - Left" & lbl
            End If
            Status_Text_Icon(lbl, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Shared by the top trim label and its picture.
    ''' </summary>
    Private Sub lblTopCap_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblToptrim.MouseDown, picTopTrimOption.MouseDown
        TopTrimOption = True
        If e.Button = Windows.Forms.MouseButtons.Left Then ' Clicking on TopTrim will show the top trim options 
            ShowPanelOption()
            TopTrimOption = False 'Reset top trim option

        Else
            ' Right click attaches the popup menu to both controls and leaves TopTrimOption True
            ' for the menu actions that follow.
            lblToptrim.ContextMenuStrip = Me.mnuPopupPanel 'Add right clicking menu of popup to label topcap
            picTopTrimOption.ContextMenuStrip = Me.mnuPopupPanel
        End If


    End Sub


    ''' <summary>
    ''' One leave handler clears the status text for the top trim label, its picture and the door
    ''' swing label.
    ''' </summary>
    Private Sub lblTopCap_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblToptrim.MouseLeave, picTopTrimOption.MouseLeave, lblDoorSwing.MouseLeave
        Status_Text_Icon("", Nothing)
    End Sub


    ''' <summary>
    ''' Hovering targets the base panel by setting selectedPanelIndex to 0. Only trims S and T get a
    ''' name; any other trim shows just the click hint.
    ''' </summary>
    Private Sub lblTopCap_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblToptrim.MouseMove

        selectedPanelIndex = 0
        Dim status As String = "  - Right click to change top trim type; left click for more options."
        Select Case cPanel(0).TopTrim
            Case cTOSPanel.TopTrims.S : status = "Top Trim, Square." & status
            Case cTOSPanel.TopTrims.T : status = "Top Trim, Standard." & status

        End Select
        Status_Text_Icon(status, Nothing)
    End Sub

#End Region

    Private Sub pnlDesign_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlDesign.Paint
        Dim myGraphics As Drawing.Graphics
        Dim strPP As String
        Dim panelPen As Pen = New Pen(Color.DarkBlue, 1)
        Dim myBrush As Brush = Brushes.DarkBlue
        myGraphics = e.Graphics
        Dim myFont As Font = New Font("Arial", 6.75)

        ' The guide is a dashed line across x 0 to 400 at y 85, with its caption just below it on
        ' the right.
        If Not Preview Then
            Dim aFrameLineColor As New System.Drawing.Pen(Color.DeepSkyBlue, 1)
            aFrameLineColor.DashStyle = Drawing2D.DashStyle.Dash
            myGraphics.DrawLine(aFrameLineColor, 0, 85, 400, 85)
            Using maxFont As New Font("Arial", 8)
                myGraphics.DrawString("Max Height", maxFont, Brushes.DeepSkyBlue, 280, 88)
            End Using
            aFrameLineColor.Dispose()
        End If
        Dim pY As Integer


        Dim i As Integer
        ' Dimension lines for the base panel are drawn only while its frame is visible.
        If Outsidepanel(0).Visible Then
            Dim PanelDistance As Integer = 293
            Dim heighttop As Integer
            Dim panelTop As Integer
            Dim startCap As System.Drawing.Drawing2D.LineCap = Drawing2D.LineCap.ArrowAnchor
            Dim endCap As System.Drawing.Drawing2D.LineCap = Drawing2D.LineCap.NoAnchor
            ' The frame's Top is relative to pnlType, so pnlType.Top is added to get pnlDesign
            ' coordinates.
            panelTop = Outsidepanel(0).Top + pnlType.Top
            ' A 36-inch panel is pinned to y 293, the same fixed line that taller panels are
            ' measured down to.
            If cPanel(0).pHeight = cTOSPanel.PanelHeights.PH_36 Then panelTop = PanelDistance
            ' The bottom mark covers the frame plus the raceway; for example, a top of 200, a
            ' frame of 120 and a raceway of 30 give 349.
            heighttop = panelTop + Outsidepanel(0).Height + OutsidePanel_raceway.Height - 1
            ' Chr(34) appends the inch mark to the height text.
            strPP = ConvertPanelHeight_PH_STR(cPanel(0).pHeight) & Chr(34)


            ' Door panels get only an overall dimension, split around its label at mid-frame, with
            ' the bottom mark 12 px above heighttop and no sub-sections.
            If cPanel(0).Type = cTOSPanel.PanelTypes.Door_Panel Then
                myGraphics.DrawLine(panelPen, 5, panelTop, 5, panelTop + CInt((Outsidepanel(0).Height / 2) - 5))
                myGraphics.DrawLine(panelPen, 5, panelTop + CInt((Outsidepanel(0).Height / 2) + 5), 5, heighttop - 12)
                myGraphics.DrawString(strPP, myFont, myBrush, 1, panelTop + CInt((Outsidepanel(0).Height / 2) - 5))
                myGraphics.DrawLine(panelPen, 1, heighttop - 12, 34, heighttop - 12)
                myGraphics.DrawLine(panelPen, 1, panelTop, 34, panelTop)
            ElseIf Outsidepanel(0).Visible Then
                ' The other types get the overall line on the left, then fixed sections on the
                ' right starting at y 293: 6", 26" and a 4" section ending at heighttop.
                myGraphics.DrawLine(panelPen, 5, panelTop, 5, panelTop + CInt((Outsidepanel(0).Height / 2) - 3))
                myGraphics.DrawLine(panelPen, 5, heighttop - CInt((Outsidepanel(0).Height / 2) - 3), 5, heighttop)
                myGraphics.DrawString(strPP, myFont, myBrush, 1, panelTop + CInt((Outsidepanel(0).Height / 2) + 1))

                myGraphics.DrawLine(panelPen, 1, heighttop, 34, heighttop)
                myGraphics.DrawLine(panelPen, 1, panelTop, 34, panelTop)
                strPP = "6" & Chr(34)
                ' Worked for y 293: the 6" label sits at 298, the 26" line runs 311 to 335 with
                ' its label at 335, and the line resumes at 346 down to heighttop - 12.
                myGraphics.DrawLine(panelPen, 24, PanelDistance, 24, PanelDistance + 4)
                myGraphics.DrawString(strPP, myFont, myBrush, 18, PanelDistance + 5)
                myGraphics.DrawLine(panelPen, 24, PanelDistance + 15, 24, PanelDistance + 18)

                myGraphics.DrawLine(panelPen, 22, PanelDistance + 18, 26, PanelDistance + 18)
                strPP = "26" & Chr(34)
                myGraphics.DrawLine(panelPen, 24, PanelDistance + 18, 24, PanelDistance + 42)
                myGraphics.DrawString(strPP, myFont, myBrush, 18, PanelDistance + 42)
                myGraphics.DrawLine(panelPen, 24, PanelDistance + 53, 24, heighttop - 12)
                myGraphics.DrawLine(panelPen, 22, heighttop - 12, 26, heighttop - 12)
                strPP = "4" & Chr(34)
                myGraphics.DrawLine(panelPen, 24, heighttop - 12, 24, heighttop - 10)
                myGraphics.DrawString(strPP, myFont, myBrush, 18, heighttop - 10)
                myGraphics.DrawLine(panelPen, 24, heighttop - 2, 24, heighttop)


                ' For power panels taller than 36, the part above y 293 is labelled with the
                ' height number less 36. With panelTop 200, (293 - 200) / 2 - 5 = 41.5, which CInt
                ' rounds to the even 42, so the line runs 200 to 242. The label is at 242 (42.5
                ' also rounds to 42), and the lower line runs 251 to 293.
                If cPanel(0).Type = cTOSPanel.PanelTypes.Power_Panel Then
                    If cPanel(0).pHeight <> cTOSPanel.PanelHeights.PH_36 Then
                        strPP = CInt(ConvertPanelHeight_PH_STR(cPanel(0).pHeight)) - 36 & Chr(34)
                        myGraphics.DrawLine(panelPen, 18, PanelDistance, 34, PanelDistance)
                        myGraphics.DrawLine(panelPen, 24, panelTop, 24, panelTop + CInt((PanelDistance - panelTop) / 2 - 5))
                        myGraphics.DrawString(strPP, myFont, myBrush, 18, panelTop + CInt((PanelDistance - panelTop) / 2 - 4))
                        myGraphics.DrawLine(panelPen, 24, PanelDistance - CInt((PanelDistance - panelTop) / 2 - 5), 24, PanelDistance)
                    End If
                Else
                    ' Other types split the upper part by height: 51 gets one section labelled the
                    ' height less 36, 66 gets two 15" sections with a divider at panelTop + 45,
                    ' and 81 gets three, with dividers at + 45 and + 90. These offsets are fixed
                    ' pixels, not derived from the frame height.
                    If cPanel(0).pHeight = cTOSPanel.PanelHeights.PH_51 Then
                        strPP = CInt(ConvertPanelHeight_PH_STR(cPanel(0).pHeight)) - 36 & Chr(34)
                        myGraphics.DrawLine(panelPen, 18, PanelDistance, 34, PanelDistance)
                        myGraphics.DrawLine(panelPen, 24, panelTop, 24, panelTop + 19)

                        myGraphics.DrawString(strPP, myFont, myBrush, 18, panelTop + 19)
                        myGraphics.DrawLine(panelPen, 24, panelTop + 29, 24, PanelDistance)
                    ElseIf cPanel(0).pHeight = cTOSPanel.PanelHeights.PH_66 Then
                        strPP = "15" & Chr(34)
                        myGraphics.DrawLine(panelPen, 18, PanelDistance, 34, PanelDistance)
                        myGraphics.DrawLine(panelPen, 24, panelTop, 24, panelTop + 19)
                        myGraphics.DrawString(strPP, myFont, myBrush, 18, panelTop + 19)
                        myGraphics.DrawLine(panelPen, 24, panelTop + 28, 24, PanelDistance - 45)
                        myGraphics.DrawLine(panelPen, 18, panelTop + 45, 34, panelTop + 45)
                        myGraphics.DrawLine(panelPen, 24, panelTop + 45, 24, panelTop + 62)
                        myGraphics.DrawString(strPP, myFont, myBrush, 18, panelTop + 63)
                        myGraphics.DrawLine(panelPen, 24, panelTop + 73, 24, PanelDistance)
                    ElseIf cPanel(0).pHeight = cTOSPanel.PanelHeights.PH_81 Then
                        strPP = "15" & Chr(34)
                        myGraphics.DrawLine(panelPen, 24, panelTop, 24, panelTop + 19)
                        myGraphics.DrawString(strPP, myFont, myBrush, 18, panelTop + 19)
                        myGraphics.DrawLine(panelPen, 24, panelTop + 28, 24, panelTop + 45)
                        myGraphics.DrawLine(panelPen, 18, panelTop + 45, 34, panelTop + 45)
                        myGraphics.DrawLine(panelPen, 18, PanelDistance, 34, PanelDistance)
                        myGraphics.DrawLine(panelPen, 24, panelTop + 45, 24, panelTop + 64)
                        myGraphics.DrawString(strPP, myFont, myBrush, 18, panelTop + 64)
                        myGraphics.DrawLine(panelPen, 24, panelTop + 71, 24, panelTop + 90)
                        myGraphics.DrawLine(panelPen, 18, panelTop + 90, 34, panelTop + 90)
                        myGraphics.DrawLine(panelPen, 24, panelTop + 90, 24, panelTop + 110)
                        myGraphics.DrawString(strPP, myFont, myBrush, 18, panelTop + 109)
                        myGraphics.DrawLine(panelPen, 24, panelTop + 118, 24, PanelDistance)
                    End If
                End If
            End If
        End If

        ' With no base type and panel 1 showing, only a tick at the bottom of panel 1 is drawn.
        If cPanel(0).Type = cTOSPanel.PanelTypes.PT_None And cPanel(1).Visible Then
            myGraphics.DrawLine(panelPen, 18, Outsidepanel(1).Top + pnlType.Top + Outsidepanel(1).Height, 34, Outsidepanel(1).Top + pnlType.Top + Outsidepanel(1).Height)
        End If


        ' Each visible stacked panel 1 to 3 gets a top tick and a dimension line split around its
        ' label. For example, a frame Height of 60 places the label at pY + 26 and the lower line
        ' from pY + 35 to pY + 60.
        For i = 1 To 3
            If Outsidepanel(i).Visible Then
                pY = Outsidepanel(i).Top + pnlType.Top
                strPP = ConvertPanelHeight_PH_STR(cPanel(i).pHeight) & Chr(34)
                myGraphics.DrawLine(panelPen, 18, pY, 34, pY) 'draws open back line

                myGraphics.DrawLine(panelPen, 24, pY, 24, pY + CInt(Outsidepanel(i).Height / 2 - 4))
                myGraphics.DrawString(strPP, myFont, myBrush, 18, pY + CInt(Outsidepanel(i).Height / 2 - 4))
                myGraphics.DrawLine(panelPen, 24, pY + CInt((Outsidepanel(i).Height / 2) + 5), 24, pY + Outsidepanel(i).Height)
            End If
        Next
        panelPen.Dispose()
        myFont.Dispose()
    End Sub


    Private Sub picTopTrimOption_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picTopTrimOption.MouseMove

        ' The tooltip is shown only when the top trim has options, titled with the top trim part
        ' number; otherwise the status says incomplete and the tooltip is cleared.
        If cPanel(0).TopTrimON_Counter > 0 Then
            ShowPanelColorOption(0, sender, cPanel(0).TopTrimPartnumber, True)
            Status_Text_Icon("Right click for changing options.", Nothing)

        Else
            Status_Text_Icon("Option incomplete. Right click for Options.", Nothing)
            SetToolTips(sender, "", "", ToolTipIcon.None)
        End If
    End Sub

    ''' <summary>
    ''' Adds one add-on frame to the base panel from row r of PanelAddOnData, where column 1 holds
    ''' the code and column 2 the height text.
    ''' </summary>
    Private Sub ImportingAddOnFrame(ByVal r As Integer)
        Dim S As String
        Dim temp As String
        S = PanelAddOnData(1, r)
        temp = Trim(PanelAddOnData(2, r))
        ' A missing code leaves the add-ons and bool6InchAdded untouched.
        If S Is Nothing Then Exit Sub
        ' PXL and PXD are tested before PX because both contain "PX"; in the other order they
        ' would be taken as plain add-ons. The comparison is case sensitive.
        If InStr(S, "PXL", CompareMethod.Binary) > 0 Then
            ' Lay-in add-ons are always 15 inches, whatever the height column holds.
            cPanel(0).AddOn_Add(cTOSPanel.PanelHeights.PH_15, cTOSPanel.PanelTypes.AddOn_LayIn)
            AddOn_Added(2)
        ElseIf InStr(S, "PXD", CompareMethod.Binary) > 0 Then

            ' Only "15" gives a 15-inch add-on; any other height text, "06" included, gives the
            ' 6-inch one. Each code and height pair has its own AddOn_Added index, from 0 to 4.
            If temp = "15" Then
                cPanel(0).AddOn_Add(cTOSPanel.PanelHeights.PH_15, cTOSPanel.PanelTypes.AddOn_PE42)
                AddOn_Added(4)
            Else
                cPanel(0).AddOn_Add(cTOSPanel.PanelHeights.PH_6, cTOSPanel.PanelTypes.AddOn_PE42)
                AddOn_Added(3)
            End If

        ElseIf InStr(S, "PX", CompareMethod.Binary) > 0 Then
            If temp = "15" Then

                cPanel(0).AddOn_Add(cTOSPanel.PanelHeights.PH_15, cTOSPanel.PanelTypes.AddOn)
                AddOn_Added(1)
            Else
                cPanel(0).AddOn_Add(cTOSPanel.PanelHeights.PH_6, cTOSPanel.PanelTypes.AddOn)
                AddOn_Added(0)
            End If

        End If

        ' Set from the height text alone, so it is updated even when no code matched, and a lay-in
        ' row with "6" still sets it.
        If temp = "06" Or temp = "6" Then bool6InchAdded = True Else bool6InchAdded = False

    End Sub
    Private Sub mnuImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuImport.Click
        Try

            Using openDialogBox As New Windows.Forms.OpenFileDialog

            With openDialogBox
                ' Set the filter property to control what type files are to be shown
                ' in the open dialog box
                .DefaultExt = "mdb"
                .Title = "Open mdb file for importing panel types"
                .FileName = ""
                ' The list offers .mdb files first, with all files as a fallback.
                .Filter = "mdb files (*. mdb) |*.mdb|All files (*.*)|*.*"
                .InitialDirectory = strTheMDBPath

                If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                    If .FileName <> "" Then
                        Dim j, m, te1, te2, t As Integer
                        ' Only names containing ".mdb" are imported; any other chosen file just
                        ' clears importFileName.
                        Dim Count As Integer = InStrRev(.FileName, ".mdb", -1, CompareMethod.Text)
                        If Count > 0 Then
                            importFileName = .FileName


                            ' Remembers the folder of the chosen file, so the next dialog opens
                            ' there; "folder\types.mdb" becomes "folder".
                            Dim temp As Integer = Math.Max(InStrRev(importFileName, "\"), InStrRev(importFileName, "/"))
                            strTheMDBPath = importFileName.Substring(0, temp - 1)

                            ' The shared data module is replaced by one reading the chosen file,
                            ' and all the table reads below go through it.
                            cXpressPanelTypeData.DataModule = New cXpressPanelTypeData(importFileName)
                            dsPanelTypes = cXpressPanelTypeData.DataModule.GetPanelTypes

                            If mXPressPanelTypeData.tableRows("panelTypes") > 0 Then
                                ' The modal dialog leaves the selection in ImportPanelTypeIndex,
                                ' ImportPanelTypeName and Cancel; Cancel is reset before leaving,
                                ' so the next import starts cleared.
                                Dim ImportP_T As New frmImporting
                                ImportP_T.ShowDialog()
                                ImportP_T.Dispose()
                            Else
                                MsgBox("No panel type found in the file - '" & importFileName & "'", MsgBoxStyle.Critical, "Importing panel types")
                                Exit Sub
                            End If
                            ' Exit Sub inside the Try still runs the Finally block, so the status,
                            ' cursor and Wait are reset on every early exit.
                            If ImportPanelTypeIndex < 0 Or Cancel Then Cancel = False : Exit Sub
                            Status_Text_Icon("Importing panel type...", My.Resources.Button_Green)

                            Me.Cursor = Cursors.WaitCursor
                            Wait = True
                            ' Row counts are read once, before the loop.
                            te1 = mXPressPanelTypeData.tableRows("TypeElements")
                            te2 = mXPressPanelTypeData.tableRows("AddOnPanels")

                            ' Only rows whose frame name matches the chosen name are imported.
                            ' Each match clears and rebuilds the whole design, then saves it, so
                            ' the last matched type stays on screen. The order is frame, frame
                            ' options, top trim options, cleared tiles, elements, base labels,
                            ' add-ons, then tiles.
                            For j = 0 To ImportPanelTypeIndex
                                If ImportPanelTypeName(j) = PanelFrameData(0, j) Then
                                    ClearAll()
                                    mXPressPanelTypeData.ImportingPanelFrame(j)
                                    mXPressPanelTypeData.ImportingPanelFrameOptions(j)
                                    ' A frame or top trim with no options is flagged incomplete at
                                    ' once.
                                    If cPanel(0).FrameON_Counter = 0 Then
                                        IncompleteOptions(True, 0)
                                    End If
                                    mXPressPanelTypeData.ImportingToptrimOptions(j)
                                    If cPanel(0).TopTrimON_Counter = 0 Then
                                        IncompleteOptions(False, 0)
                                    End If
                                    ClearAllTiles()

                                    ' Elements belong to a type when column 0 of their row holds
                                    ' the type name.
                                    For m = 0 To te1 - 1
                                        If ImportPanelTypeName(j) = PanelElementData(0, m) Then
                                            mXPressPanelTypeData.ImportingElementType(m)
                                        End If
                                    Next
                                    SetBaseFrameInfo(cPanel(0).Type, False)
                                    SetPanelOptionLabel()
                                    If te2 > 0 Then
                                        ' The bound te2 - 1 is worked out once, before te2 becomes
                                        ' the counter. The loop leaves te2 one past the last row,
                                        ' which equals the original count, so the next type's pass
                                        ' covers the same rows.
                                        For te2 = 0 To te2 - 1
                                            If ImportPanelTypeName(j) = PanelAddOnData(0, te2) Then
                                                ImportingAddOnFrame(te2)
                                                mXPressPanelTypeData.ImportingAddOnPanelOptions(j, te2)
                                                If cPanel(cPanel(0).StackOnCount).FrameON_Counter = 0 Then IncompleteOptions(True, cPanel(0).StackOnCount)
                                            End If
                                        Next
                                    End If
                                    ' All 15 tiles are checked. Imported is cleared on every tile,
                                    ' so the next type's pass only places the tiles it loaded
                                    ' itself.
                                    For t = 0 To 14
                                        With cTile(t)
                                            If .Imported Then
                                                If .TileON_Counter = 0 Then
                                                    IncompleteOptions_Tile(t)
                                                End If

                                                SnapTileIntoPlace(t, .PanelLocation)
                                                ' Glazed, open and architectural glazed tiles also
                                                ' get an open back placed.
                                                If .Type = TOSPAD.TileTypes.Glazed Or .Type = TOSPAD.TileTypes.Open _
                                                    Or .Type = TOSPAD.TileTypes.Architectural_Glazed Then PlaceGlazeOpenBack(t)
                                            End If
                                            .Imported = False
                                        End With
                                    Next
                                    ' The boxes are refilled after saving; setting the description
                                    ' runs its TextChanged handler, which writes the same text
                                    ' back to cPanel(0).
                                    SaveFiles(True)
                                    txtPanelTypeDescription.Text = cPanel(0).TypeDescription
                                    cboTypes.Text = strPanelTypeName
                                End If
                            Next

                            ' Part numbers are assigned once, after every chosen type has been
                            ' imported.
                            AssignAllPartNumber()

                            TabG_5.Checked = True


                            ' The tab page matching the base type is brought forward; the other
                            ' types leave the tabs as they are.
                            If cPanel(0).Type = cTOSPanel.PanelTypes.Modular_Power_Panel Then
                                tbModular.Focus()
                                tbModular.BringToFront()
                            ElseIf cPanel(0).Type = cTOSPanel.PanelTypes.Super_Panel Then
                                tbSuper.BringToFront()
                            ElseIf cPanel(0).Type = cTOSPanel.PanelTypes.Power_Panel Then
                                tbPower.BringToFront()
                            End If

                            ' A frame shows complete only when it is marked complete and has at
                            ' least one option.
                            For j = 0 To 3
                                If cPanel(j).Complete = True And cPanel(j).FrameON_Counter > 0 Then
                                    outsidePic(j).Image = My.Resources.Complete
                                Else
                                    outsidePic(j).Image = My.Resources.Incomplete
                                End If
                            Next

                            If cPanel(0).TopTrimON_Counter > 0 And cPanel(0).TopTrimOptionComplete Then
                                picTopTrimOption.Image = My.Resources.Complete
                            Else
                                picTopTrimOption.Image = My.Resources.Incomplete
                            End If

                        Else
                            importFileName = Nothing

                        End If
                    End If
                End If
            End With
            End Using

        Catch ex As Exception

            ' The full exception text is shown along with the message.
            MsgBox(ex.Message & vbCr & ex.ToString, MsgBoxStyle.Information, "ProjectPanel for T/O/S")
        Finally
            Status_Text_Icon("", Nothing)
            Me.Cursor = Cursors.Default
            Wait = False
        End Try
    End Sub

    ''' <summary>
    ''' With CatalogView set, this opens the catalog reader for the top trim (when TopTrimOption is
    ''' set) or for frame index, then refreshes that part's image; a zero option count forces it
    ''' incomplete. Without it, the part is simply marked incomplete. A top trim of N is skipped in
    ''' the catalog branch.
    ''' </summary>
    Private Sub CatalogView_Panel(ByVal index As Integer, Optional ByVal CatalogView As Boolean = True, Optional ByVal edition As Boolean = False)

        If CatalogView Then
            If TopTrimOption Then 'catalogview top trim
                If cPanel(0).TopTrim <> cTOSPanel.TopTrims.N Then
                    GetCatalogReader(index, cPanel(0).TopTrimPartnumber, "36", True, True, edition)
                    If cPanel(0).TopTrimON_Counter > 0 Then
                        If cPanel(0).TopTrimOptionComplete Then
                            picTopTrimOption.Image = My.Resources.Complete
                        Else
                            picTopTrimOption.Image = My.Resources.Incomplete
                        End If
                    Else
                        cPanel(0).TopTrimOptionComplete = False
                        picTopTrimOption.Image = My.Resources.Incomplete
                    End If
                End If
            Else
                GetCatalogReader(index, cPanel(index).PartNumber, "36", True, False, edition)
                If cPanel(index).FrameON_Counter > 0 Then
                    If cPanel(index).Complete Then
                        outsidePic(index).Image = My.Resources.Complete
                    Else
                        outsidePic(index).Image = My.Resources.Incomplete
                    End If
                Else
                    cPanel(index).Complete = False
                    outsidePic(index).Image = My.Resources.Incomplete
                End If
            End If
        Else
            If TopTrimOption Then 'catalogview top trim
                IncompleteOptions(False, 0)
                picTopTrimOption.Image = My.Resources.Incomplete
            Else
                IncompleteOptions(True, index)
                cPanel(index).Complete = False
                outsidePic(index).Image = My.Resources.Incomplete
            End If
        End If
    End Sub

End Class
