Option Strict Off
Option Explicit On

Imports System.Drawing.Drawing2D
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form
#Region "Functions-Subs"

    ''Read options from the .ini file and apply them.
    Private Sub GetPanelSettings()
        ' Each option is read with a fallback that applies when the key is missing, converted with
        ' CBool, and passed to its apply routine. Most apply routines write the value back, so
        ' loading also rewrites those keys as "True" or "False". A stored value that CBool cannot
        ' convert raises an exception, and this method does not catch it.
        boolAlwaysOnTop = CBool(INI_Read("Options", "Always On Top", strPathINI, "True"))
        AllWaysOnTop()
        boolViewStatusBar = CBool(INI_Read("Options", "Status Bar", strPathINI, "True"))
        ViewStatusbar()
        boolViewPartNumber = CBool(INI_Read("Options", "Part Number", strPathINI, "True"))
        ViewPN()
        boolViewImgOnTile = CBool(INI_Read("Options", "Screen Image", strPathINI, "False"))
        ViewImg()
        boolViewTips = CBool(INI_Read("Options", "Show Tip", strPathINI, "True"))
        ShowTips()
        ' Tag 3 is compared as text instead of converted. Any stored value that does not equal
        ' "True" selects the side-level choice.
        If INI_Read("Options", "Tag 3 is color", strPathINI, "True") = "True" Then
            sifOption_Color(True)
        Else
            sifOption_Color(False)
        End If
        ' The fallback is "", so a missing key turns tag 1 off. Unlike the options above, tag 1 is
        ' only applied to the menu and flag and is not written back here.
        If INI_Read("Options", "TAG 1", strPathINI, "") = "True" Then
            mnuSIFTag1.Checked = True
            bool_TAG1 = True
        Else
            mnuSIFTag1.Checked = False
            bool_TAG1 = False
        End If

        ' AutoPlaceBeam only mirrors the flag onto the menu check and does not write the file.
        ' Catalog view likewise only sets its toolbar button.
        bool_AutoBeam = CBool(INI_Read("Options", "AutoBeam", strPathINI, "True"))
        AutoPlaceBeam()
        boolCatalogView = CBool(INI_Read("Options", "Catalog View", strPathINI, "True"))
        btCatalogView.Checked = boolCatalogView
    End Sub

    Private Sub AutoPlaceBeam()
        ' This only mirrors the flag onto the menu item. Nothing is persisted here.
        mnuAutoBeam.Checked = bool_AutoBeam
    End Sub
    ''On Top Philosophy:
    ''Turn on top as default, update [Options], code and buttons accordingly.
    Private Sub AllWaysOnTop()
        ' boolAlwaysOnTop is the single source for the window state, the toolbar button and the
        ' menu item. The value is written straight away so the choice survives a restart.
        Me.TopMost = boolAlwaysOnTop
        btOnTop.Checked = boolAlwaysOnTop
        mnuOnTop.Checked = boolAlwaysOnTop
        Me.TopMost = boolAlwaysOnTop
        INI_Write("Options", "Always On Top", CStr(boolAlwaysOnTop), strPathINI)
    End Sub

    ''Status Bar Philosophy:
    ''Turn on status bar as default, update [Options], code and buttons accordingly.
    Private Sub ViewStatusbar()
        ' The menu item, toolbar button and bar visibility all follow one flag, so they cannot
        ' disagree after this call.
        mnuStatusbar.Checked = boolViewStatusBar
        btStatus.Checked = boolViewStatusBar
        StatusBar.Visible = boolViewStatusBar
        ' The form height switches between two stored heights so the window gains or loses exactly
        ' the bar's room. HeightNoStatusbar and HeightStatusbar must already hold real sizes when
        ' this runs, including on the first call from GetPanelSettings.
        If boolViewStatusBar = False Then
            Me.Height = HeightNoStatusbar
        Else
            Me.Height = HeightStatusbar
        End If
        INI_Write("Options", "Status Bar", CStr(boolViewStatusBar), strPathINI)
    End Sub

    ''Part Number Philosophy:
    ''Turn on part Number as default, update [Options], code and buttons accordingly.
    Private Sub ViewPN()
        ' Both toggles and the file are updated before AssignAllPartNumber runs. Every tile is
        ' reassigned on each call, including the initial load.
        btPN.Checked = boolViewPartNumber
        mnuPN.Checked = boolViewPartNumber
        INI_Write("Options", "Part Number", CStr(boolViewPartNumber), strPathINI)
        AssignAllPartNumber()
    End Sub

    ''Screen Image Philosophy:
    ''Display screen image on selected tiles by view menu 'Screen Image' or toolbar button, update [Options], code and buttons accordingly.
    Private Sub ViewImg()
        ' This has the same pattern as ViewPN: sync the button and menu, persist the value, then
        ' reassign images on all tiles through AssignAllTileImage.
        btGraphic.Checked = boolViewImgOnTile
        mnuGraphic.Checked = boolViewImgOnTile
        INI_Write("Options", "Screen Image", CStr(boolViewImgOnTile), strPathINI)
        AssignAllTileImage()
    End Sub

    ''Tip Philosophy:
    ''Enable ToolTip by option, update [Options], code and buttons accordingly.
    Private Sub ShowTips()
        mnuShowTip.Checked = boolViewTips
        btToolTip.Checked = boolViewTips
        ' Setting Active to False stops every tip of this component from showing, but the text set
        ' through SetToolTips is kept.
        ToolTip.Active = boolViewTips
        INI_Write("Options", "Show Tip", CStr(boolViewTips), strPathINI)
    End Sub

    ''Color option for sif TAG 3
    Private Sub sifOption_Color(ByVal optionColor As Boolean)
        ' Exactly one of the two menu items ends up checked, so the pair behaves like radio
        ' choices. The flag and the stored key always follow the checked item.
        If optionColor = False Then
            mnuSIFTag3SideLevel.Checked = True
            mnuSIFTag3Color.Checked = False
            bool_TAG3_IsColor = False
            INI_Write("Options", "tag 3 is color", "False", strPathINI)
        Else
            mnuSIFTag3Color.Checked = True
            mnuSIFTag3SideLevel.Checked = False
            bool_TAG3_IsColor = True
            INI_Write("Options", "tag 3 is color", "True", strPathINI)
        End If
    End Sub

    ''Tabs control
    ''Tabs control philosophy:
    ''RadioButton controls in array TabG look like common tabs control. The checked one gets flat style and brings its page to front.
    ''TabEvent: When mouse point to tab change the mouse cursor style.
    Private Sub TabG_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabG_1.CheckedChanged, TabG_6.CheckedChanged, TabG_7.CheckedChanged, TabG_8.CheckedChanged, TabG_9.CheckedChanged, TabG_2.CheckedChanged, TabG_3.CheckedChanged, TabG_4.CheckedChanged, TabG_5.CheckedChanged, TabG_0.CheckedChanged
        ' Wait is raised while an import or a save runs. A programmatic check change during that
        ' time then neither restyles a button nor reorders pages.
        If Wait = True Then Exit Sub

        ' Each radio button's Tag holds its index into Pages and Tab_Page. A Tag that is not
        ' numeric makes CInt throw. The event fires both for the button being checked and for the
        ' one being cleared, so each sender only restyles itself.
        Dim iCtrl As Integer = CInt(DirectCast(sender, RadioButton).Tag)
        ''Evaluate control by Tag property. If isn't checked, standard style.
        With Pages(iCtrl)
            If .Checked = True Then
                .FlatStyle = FlatStyle.Flat
            Else
                .FlatStyle = FlatStyle.Standard
            End If
        End With
        ' The page with the same index is raised above its siblings, which is what makes the radio
        ' buttons act as tabs.
        Tab_Page(iCtrl).BringToFront()
    End Sub

    ''Tabs control Event
    Private Sub TabG_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabG_1.MouseLeave, TabG_6.MouseLeave, TabG_7.MouseLeave, TabG_8.MouseLeave, TabG_9.MouseLeave, TabG_2.MouseLeave, TabG_3.MouseLeave, TabG_4.MouseLeave, TabG_5.MouseLeave, TabG_0.MouseLeave
        ' The cursor is set on the tab control itself, so it changes only while the pointer is
        ' over that tab.
        DirectCast(sender, Control).Cursor = Cursors.Default
    End Sub
    ''When mouse point to tab change mouse cursor style
    Private Sub TabG_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabG_1.MouseMove, TabG_6.MouseMove, TabG_7.MouseMove, TabG_8.MouseMove, TabG_9.MouseMove, TabG_2.MouseMove, TabG_3.MouseMove, TabG_4.MouseMove, TabG_5.MouseMove, TabG_0.MouseMove
        DirectCast(sender, Control).Cursor = Cursors.Hand
    End Sub
#End Region

    Private Sub pnlDesign_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlDesign.MouseDown, lblInside.MouseDown, lblOutside.MouseDown
        ' These handlers act only while outside panel 0 is shown. A click on the design area
        ' clears the tile property display. A right click attaches the panel popup menu, which
        ' stays attached for later clicks.
        If OutsidePanel_0.Visible = True Then
            ShowTileProperties(False, 0)
            If e.Button = Windows.Forms.MouseButtons.Right Then
                pnlDesign.ContextMenuStrip = mnuPopupPanel
            End If
        End If
    End Sub

    Private Sub pnlDesign_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlDesign.MouseMove, lblOutside.MouseMove, lblInside.MouseMove
        ' CtrL_Down is maintained elsewhere. While it is set, hovering the design area shows the
        ' "No" cursor.
        If CtrL_Down Then
            Me.Cursor = Cursors.No
        Else
            Me.Cursor = Cursors.Default
        End If
        Status_Text_Icon("Right click for Options", Nothing)
    End Sub

    Private Sub cboTypes_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cboTypes.MouseMove
        ' The hint appears only while the name is shorter than 20 characters. At 20 or more, the
        ' length warning from KeyDown takes over the status text.
        If cboTypes.Text.Length < 20 Then Status_Text_Icon("Click the combobox to change panel type name.", Nothing)
    End Sub

    Private Sub cboTypes_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTypes.DropDown
        ' The list is rebuilt each time it opens. It holds the total-height label text followed by
        ' each letter from A to Z (character codes 65 to 90); for example, a label reading X gives
        ' the items XA through XZ. The list is left empty when outside panel 0 is hidden.
        Dim intcboType As Integer
        Dim strTemp As String
        ' The current text is saved before Items.Clear and restored afterwards, so a typed name
        ' survives the rebuild.
        strTemp = cboTypes.Text
        cboTypes.Items.Clear()
        If OutsidePanel_0.Visible = True Then
            For intcboType = 65 To 90
                cboTypes.Items.Add(lblTotalHeight.Text & Chr(intcboType))
            Next
        End If
        cboTypes.Text = strTemp
    End Sub

    Private Sub cboTypes_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboTypes.KeyDown
        ' KeyDown runs before the key is applied, so the length tested is the length before this
        ' keystroke. The key is not blocked; this only warns. Spaces are not checked here.
        If cboTypes.Text.Length >= 20 Then
            Status_Text_Icon("Panel Type name must have no space and no longer than 20 characters", Nothing)
        End If
    End Sub

    Private Sub cboTypes_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTypes.TextChanged
        ' strPanelTypeName follows every change, including programmatic ones such as the import
        ' setting cboTypes.Text.
        strPanelTypeName = cboTypes.Text
    End Sub

    Private Sub cboTypes_TextUpdate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTypes.TextUpdate
        ' After the user types a name, pressing Enter triggers btnSaveType.
        Me.AcceptButton = btnSaveType
    End Sub

    Private Sub txtPanelTypeDiscription_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPanelTypeDescription.TextChanged
        ' A description edit also makes Enter save. The new text goes straight into panel 0's
        ' TypeDescription.
        Me.AcceptButton = btnSaveType
        ''Update Panel Type Description
        cPanel(0).TypeDescription = txtPanelTypeDescription.Text
    End Sub

    Private Sub txtPanelTypeDescription_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtPanelTypeDescription.MouseMove
        ' The tooltip text is the box's whole current content, refreshed on every mouse move.
        SetToolTips(CType(sender, TextBox), txtPanelTypeDescription.Text, "", ToolTipIcon.None)
    End Sub

    Private Sub txtPanelTypeDescription_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPanelTypeDescription.Leave
        ' The tip is emptied on Leave, so stale description text does not linger on the box.
        SetToolTips(CType(sender, Control), "", "", ToolTipIcon.None)
    End Sub

    Private Sub fraSave_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles fraSave.MouseMove
        ' The property window is hidden or shown purely by where the mouse moves. Hovering the
        ' save frame hides it and hovering the panel info frame shows it.
        ShowPropertyWindow(False)
    End Sub

    Private Sub fraPanelInfo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles fraPanelInfo.MouseMove
        ShowPropertyWindow(True)
    End Sub

    Private Sub lblPanelOut_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblPanelOut0.MouseDown, lblPanelOut1.MouseDown
        ' The label's Tag holds the panel index, 0 or 1. selectedPanelIndex is shared state read
        ' by ShowPanelColorOption and by the catalog view menu handler.
        Dim Index As Integer = CInt(CType(sender, Label).Tag)
        selectedPanelIndex = Index
    End Sub

    Private Sub outsidePic_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles outsidePic_1.MouseDown, outsidePic_0.MouseDown
        ' The picture boxes use the same Tag-to-index scheme as the panel labels, so either
        ' control can select the panel.
        Dim Index As Integer = CInt(CType(sender, PictureBox).Tag)
        selectedPanelIndex = Index
    End Sub

    Private Function ShowPanelColorOption(ByVal index As Integer, ByVal sender As Object, Optional ByVal Title As String = "", Optional ByVal isTopTrim As Boolean = False) As String
        ' The result starts with the product description, a blank line, a column header row from
        ' OptionsOnToolTip and a dashed rule. One row is then appended per option across each
        ' group i and its levels j, using 1-based indices that match the (1,1) placeholders made
        ' by IncompleteOptions. The same text is also set as the sender's tooltip.
        Dim i, j As Integer
        Dim str_SortON As String = OptionsOnToolTip(1, "Option", "Description")

        str_SortON += "-----------------------------------------------------"
        If isTopTrim = True Then
            ShowPanelColorOption = cPanel(0).TopTrimOption.PD & vbCr & vbCr
            ShowPanelColorOption = ShowPanelColorOption & str_SortON & vbCr
            ' With a group counter of 0, the result keeps only the header text. With groups
            ' present but an option counter of 0, the result is reset to "". For example, 2 groups
            ' with levels 3 and 1 give 4 option rows.
            If cPanel(0).TopTrim_Gtable_Counter > 0 Then
                If cPanel(0).TopTrimON_Counter > 0 Then
                    For i = 1 To cPanel(0).TopTrim_Gtable_Counter
                        For j = 1 To cPanel(0).TopTrimON_Level(i)
                            ShowPanelColorOption = ShowPanelColorOption & _
                                OptionsOnToolTip(cPanel(0).TopTrimON_Counter, _
                                            cPanel(0).TopTrimOption.ONs(i, j), _
                                            cPanel(0).TopTrimOption.ODs(i, j))
                        Next
                    Next
                Else
                    ShowPanelColorOption = ""
                End If
            End If
        Else
            ' In this branch, the description comes from cPanel(index), while the group counts and
            ' option rows come from cPanel(selectedPanelIndex).
            ShowPanelColorOption = cPanel(index).sifData.PD & vbCr & vbCr
            ShowPanelColorOption = ShowPanelColorOption & str_SortON & vbCr
            If cPanel(selectedPanelIndex).GTable_Counter > 0 Then
                If cPanel(selectedPanelIndex).FrameON_Counter > 0 Then
                    For i = 1 To cPanel(selectedPanelIndex).GTable_Counter
                        For j = 1 To cPanel(selectedPanelIndex).FrameON_Level(i)
                            ShowPanelColorOption = ShowPanelColorOption & _
                                OptionsOnToolTip(cPanel(selectedPanelIndex).FrameON_Counter, _
                                            cPanel(selectedPanelIndex).sifData.ONs(i, j), _
                                            cPanel(selectedPanelIndex).sifData.ODs(i, j))
                        Next
                    Next
                Else
                    ShowPanelColorOption = ""
                End If
            End If
        End If
        SetToolTips(CType(sender, Control), ShowPanelColorOption, Title, ToolTipIcon.Info)
        Status_Text_Icon("Right click for Options", Nothing)
    End Function

    Private Sub picStatusBarColor_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picStatusBarColor.MouseMove
        ' Only a title is set here, with empty text, on the status bar rather than on the picture
        ' box under the mouse.
        SetToolTips(StatusBar, "", "Default Fabric Color", ToolTipIcon.None)
    End Sub

    Private Sub lblTopCap_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' The flag is raised on any mouse button and is later consumed and cleared by
        ' mnuCatalogView_Panel_Click. Only a left click opens the option display.
        TopTrimOption = True
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ShowPanelOption(True)
        End If
    End Sub
    Private Sub lblTopCap_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        Status_Text_Icon("", Nothing)
    End Sub

    Private Sub lblTopCap_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim tempStr As String = "  - Right click to change top trim type; left click for more options."
        ' A prefix is added only for the two listed top trim kinds. Any other kind leaves the bare
        ' hint text.
        Select Case cPanel(0).TopTrim
            Case cOBRELIAPanel.TopTrims.T
                tempStr = "Top Trim " & tempStr
            Case cOBRELIAPanel.TopTrims.P
                tempStr = "Top Trim" & tempStr
        End Select
        Status_Text_Icon(tempStr, Nothing)
    End Sub

    Private Sub pnlDesign_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlDesign.Paint
        Dim Pen As New System.Drawing.Pen(System.Drawing.Color.DarkBlue, 1)
        ' All dimension marks are drawn in the strip at the left of pnlDesign, between x=1 and
        ' x=34.
        Dim h As Integer = 360
        Dim MaxPanel_W_Top As Integer
        Dim MaxPanel_W_Bot As Integer
        Dim strPanel_H As String
        Dim StrClient_H, str_W As String
        Dim My_Brush As System.Drawing.Brush = Brushes.DarkBlue
        Dim g As Graphics = e.Graphics
        Dim H_Font As New Font("Arial", 6.75)
        Dim H_Anchor, Bot_Anchor As LineCap
        Dim X, Y, S As Integer
        ''Show max height line when not in preview
        If Preview = False Then
            Dim PenC As New System.Drawing.Pen(System.Drawing.Color.DeepSkyBlue, 1)
            PenC.DashStyle = System.Drawing.Drawing2D.DashStyle.Dash
            g.DrawLine(PenC, 0, 34, 320, 34)
            Using MaxFont As New Font("Arial", 8)
                g.DrawString("Max Height", MaxFont, Brushes.DeepSkyBlue, 5, 36)
            End Using
            PenC.Dispose()
        End If
        ' Every dimension mark depends on outside panel 0 being visible, including the marks for
        ' panel 1.
        If Outsidepanel(0).Visible = True Then
            H_Anchor = LineCap.ArrowAnchor
            Bot_Anchor = LineCap.NoAnchor
            ' Y is the panel top in pnlDesign coordinates, found by adding pnlType's top to the
            ' panel's own top. X is reused as the bottom edge. For example, a top of 40 plus an
            ' offset of 10 with a height of 200 gives Y=50 and X=249.
            Y = Outsidepanel(0).Top + pnlType.Top
            If cPanel(0).pHeight > 92 Then h = Y
            X = Y + Outsidepanel(0).Height - 1
            ''''Draw first arrow
            strPanel_H = ConvertPanelHeight_PH_STR(cPanel(0).pHeight) & """"
            ' The full-height line at x=5 is split around its midpoint with a 12-pixel gap where
            ' the height text sits. With Y=50 and a height of 200, the lines run from 50 to 144
            ' and from 156 to 249, and the text starts at 144.
            g.DrawLine(Pen, 5, Y, 5, Y + CInt(Outsidepanel(0).Height / 2 - 6))
            g.DrawLine(Pen, 5, Y + CInt(Outsidepanel(0).Height / 2 + 6), 5, X)
            g.DrawString(strPanel_H, H_Font, My_Brush, 1, Y + CInt(Outsidepanel(0).Height / 2 - 6))
            ' Horizontal ticks close the dimension at the bottom and top edges.
            g.DrawLine(Pen, 1, X, 34, X)
            g.DrawLine(Pen, 1, Y, 34, Y)
            ' pHeight is compared with 92, 172 and 252 and with the PH_51 and PH_83 values to
            ' decide how many segment marks are stacked at x=24. The first boundary lies 92 pixels
            ' above the panel bottom, and each later one lies 80 pixels higher. For example, Y=50
            ' and a height of 320 give boundaries at 278, 198, 118 and 38.
            If cPanel(0).pHeight > 92 Then
                MaxPanel_W_Top = Outsidepanel(0).Top + pnlType.Top + Outsidepanel(0).Height - 92
                MaxPanel_W_Bot = MaxPanel_W_Top - 80
                Y = MaxPanel_W_Bot - 80
                S = Y - 80
                ' The segment labels are fixed text and are not measured from the drawing.
                str_W = "23"""
                ' This draws a tick at the first boundary, then the lowest segment down to the
                ' bottom edge, with a gap from +28 to +40 where its label sits.
                g.DrawLine(Pen, 18, MaxPanel_W_Top, 34, MaxPanel_W_Top)
                g.DrawLine(Pen, 24, MaxPanel_W_Top, 24, MaxPanel_W_Top + 28)
                g.DrawLine(Pen, 24, MaxPanel_W_Top + 40, 24, X)
                g.DrawString(str_W, H_Font, My_Brush, 18, MaxPanel_W_Top + 28)
                If cPanel(0).pHeight >= 172 Then
                    ''''Draw second arrow.
                    If cPanel(0).pHeight = cOBRELIAPanel.PanelHeights.PH_51 Then
                        str_W = "28"""
                        MaxPanel_W_Bot = MaxPanel_W_Top - 112
                        g.DrawLine(Pen, 24, MaxPanel_W_Bot, 24, MaxPanel_W_Bot + 35)
                        g.DrawLine(Pen, 24, MaxPanel_W_Bot + 44, 24, MaxPanel_W_Top)
                        g.DrawString(str_W, H_Font, My_Brush, 18, MaxPanel_W_Bot + 35)
                    Else
                        str_W = "20"""
                        g.DrawLine(Pen, 24, MaxPanel_W_Bot, 24, MaxPanel_W_Bot + 25)
                        g.DrawLine(Pen, 24, MaxPanel_W_Bot + 35, 24, MaxPanel_W_Top)
                        g.DrawString(str_W, H_Font, My_Brush, 18, MaxPanel_W_Bot + 25)
                        ' From 252 up, a third segment spans from Y, which now holds the third
                        ' boundary, to the second boundary, and a tick marks the second boundary.
                        If cPanel(0).pHeight >= 252 Then
                            g.DrawLine(Pen, 24, Y, 24, Y + 25)
                            g.DrawLine(Pen, 24, Y + 35, 24, MaxPanel_W_Bot)
                            g.DrawString(str_W, H_Font, My_Brush, 18, Y + 25)
                            g.DrawLine(Pen, 18, MaxPanel_W_Bot, 34, MaxPanel_W_Bot)
                            ' Only PH_83 adds a fourth segment, from S up to Y, and a tick at Y.
                            If cPanel(0).pHeight = cOBRELIAPanel.PanelHeights.PH_83 Then
                                g.DrawLine(Pen, 24, S, 24, S + 25)
                                g.DrawLine(Pen, 24, S + 35, 24, Y)
                                g.DrawString(str_W, H_Font, My_Brush, 18, S + 25)
                                g.DrawLine(Pen, 18, Y, 34, Y)
                            End If
                        End If
                    End If
                End If
            End If
            If Outsidepanel(1).Visible = True Then
                ' Panel 1's own height is marked at x=24 from its top, split at half its height
                ' with a gap from -4 to +5 for the label.
                MaxPanel_W_Top = Outsidepanel(1).Top + pnlType.Top
                StrClient_H = ConvertPanelHeight_PH_STR(cPanel(1).pHeight) & """"
                g.DrawLine(Pen, 18, MaxPanel_W_Top, 34, MaxPanel_W_Top)
                g.DrawLine(Pen, 24, MaxPanel_W_Top, 24, MaxPanel_W_Top + CInt(Outsidepanel(1).Height / 2 - 4))
                g.DrawString(StrClient_H, H_Font, My_Brush, 18, MaxPanel_W_Top + CInt(Outsidepanel(1).Height / 2 - 4))
                g.DrawLine(Pen, 24, MaxPanel_W_Top + CInt(Outsidepanel(1).Height / 2 + 5), 24, MaxPanel_W_Top + Outsidepanel(1).Height)
            End If
        End If
        ' The pen and the shared font are released here.
        Pen.Dispose()
        H_Font.Dispose()
    End Sub
    ''Import Panel Types
    ''Check filename extension
    ''Open mdb file
    ''Call modules to import data, clear files, save files.
    Private Sub mnuImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuImport.Click
        Dim MdbImportFileDialog As System.Windows.Forms.OpenFileDialog
        Dim ExtIndex, i, Rows, RowKeys As Integer
        Dim lastPart, iTiles, iColumn As Integer
        Dim importDLG As frmImporting
        Try
            ' The wait cursor and Wait are restored after the Try block. That block is reached on
            ' normal completion and after a caught exception.
            Me.Cursor = Cursors.WaitCursor
            Wait = True
            MdbImportFileDialog = New OpenFileDialog()
            With MdbImportFileDialog
                .DefaultExt = "mdb"
                .Title = "Open mdb file for importing panel types"
                .FileName = ""
                .Filter = "mdb files (*. mdb) |*.mdb|All files (*.*)|*.*"
                .InitialDirectory = strTheMDBPath
                If .ShowDialog = Windows.Forms.DialogResult.OK Then
                    If .FileName <> "" Then
                        ' InStrRev gives the 1-based position of the last ".mdb" anywhere in the
                        ' name, or 0. A name without it clears importFileName and nothing is
                        ' imported.
                        ExtIndex = InStrRev(.FileName, ".mdb", -1, CompareMethod.Text)
                        If ExtIndex > 0 Then
                            importFileName = .FileName
                            ' lastPart is the 1-based position of the last backslash, so
                            ' Substring(0, lastPart - 1) keeps the folder without its trailing
                            ' slash. For example, "D:\Types\x.mdb" has its last backslash at 9,
                            ' which gives "D:\Types". That folder is remembered as the next
                            ' starting folder.
                            lastPart = Math.Max(InStrRev(importFileName, "\"), InStrRev(importFileName, "/"))
                            strTheMDBPath = importFileName.Substring(0, lastPart - 1)

                            ' The shared DataModule is replaced on every import and opened on the
                            ' chosen file. dsTypes receives its types, and tableRows then counts
                            ' rows in the named table.
                            cXpressPanelTypeData.DataModule = New cXpressPanelTypeData(importFileName)
                            dsTypes = cXpressPanelTypeData.DataModule.GetPanelTypes()
                            Rows = tableRows("panelTypes")
                            If Rows > 0 Then
                                ' The modal importing dialog reports back only through
                                ' ImportPanelTypeIndex and Cancel.
                                importDLG = New frmImporting
                                importDLG.ShowDialog()
                                importDLG.Dispose()
                            Else
                                MsgBox("No panel type found in file - '" & importFileName & "'", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Importing panel types")
                                Me.Cursor = Cursors.Default
                                Wait = False
                                Exit Sub
                            End If

                            ' A negative index or a cancelled dialog ends the import. Cancel is
                            ' cleared first, so the next import does not start already cancelled.
                            If ImportPanelTypeIndex < 0 Or Cancel = True Then
                                Cancel = False
                                Me.Cursor = Cursors.Default
                                Wait = False
                                Exit Sub
                            Else
                                Me.Cursor = Cursors.WaitCursor
                                Wait = True
                                Rows = tableRows("panelTypes")
                                ' RowKeys bounds the scan over the TypeElements table further
                                ' down.
                                RowKeys = tableRows("TypeElements")
                                iColumn = tableRows("PanelFrameOptions")

                                ' The frame and its options are cleared once, before any type is
                                ' imported.
                                ClearFrame()
                                ClearFrameOptions()

                                ' Indices 0 through ImportPanelTypeIndex are visited. A type is
                                ' imported only where its chosen name equals column 0 of the frame
                                ' data at the same index. Its frame, frame options and top trim
                                ' are loaded, its screens and beams are cleared, and then its
                                ' elements are loaded.
                                For iTiles = 0 To ImportPanelTypeIndex
                                    If ImportPanelTypeName(iTiles) = PanelFrameData(0, iTiles) Then
                                        mXpressPanelTypeData.ImportingPanelFrame(iTiles)
                                        mXpressPanelTypeData.ImportingPanelFrameOptions(iTiles)
                                        mXpressPanelTypeData.ImportingToptrimOptions(iTiles)
                                        ClearAllInsetScreens()
                                        ClearAllBeams()
                                        ' Every element row in the table is scanned, and the rows
                                        ' whose column 0 names this type are imported.
                                        For i = 0 To RowKeys - 1
                                            If ImportPanelTypeName(iTiles) = PanelElementData(0, i) Then
                                                mXpressPanelTypeData.ImportingElementType(i)
                                            End If
                                        Next

                                        ' Saving happens inside the loop, before the next type's
                                        ' data is loaded into the same panel and tile state.
                                        SaveFiles(True)
                                    End If
                                Next

                                ' After the loop, the form shows whichever type was imported last.
                                SetBaseFrameInfo(cPanel(0).Type, False)
                                cboTypes.Text = strPanelTypeName
                                txtPanelTypeDescription.Text = cPanel(0).TypeDescription
                                ' Wait is lowered here, so the tab handler restyles the tab and
                                ' brings its page to front for this programmatic check.
                                Wait = False
                                TabG_5.Checked = True
                                If cPanel(0).Type = cOBRELIAPanel.Types.Screen_Assembly Then
                                    tbElevatedPanelWall.Focus()
                                    tbElevatedPanelWall.BringToFront()
                                End If

                                ' The frame status icon depends only on whether frame options were
                                ' found.
                                If cPanel(0).FrameON_Counter > 0 Then
                                    outsidePic(0).Image = My.Resources.Complete
                                Else
                                    outsidePic(0).Image = My.Resources.Incomplete
                                End If
                                cboTypes.Text = strPanelTypeName
                                ''Validate/Snap all tiles
                                For iTiles = 0 To 20
                                    With cTile(iTiles)
                                        If .Imported = True Then
                                            SnapTileIntoPlace(iTiles, .PanelLocation, False)
                                        End If
                                        .Imported = False
                                    End With
                                Next

                                ' The bitmap is written under the project path, named after the
                                ' panel type.
                                SavePanelBMP(strTheProjectPath & "\" & strPanelTypeName)

                            End If
                        Else
                            importFileName = Nothing
                        End If
                    End If
                End If
            End With
        Catch ex As Exception
            ' Any exception in the dialog, file or import steps is shown to the user as a message.
            MsgBox(ex.Message, MsgBoxStyle.Information, "Importing panel type")
        Finally
            If MdbImportFileDialog IsNot Nothing Then MdbImportFileDialog.Dispose()
        End Try
        Me.Cursor = Cursors.Default
        Wait = False
    End Sub

    ''Catalog View for Panel:
    ''Read catalog data for the panel and show complete or incomplete state.
    Private Sub CatalogView_Panel(ByVal index As Integer, Optional ByVal viewPanel As Boolean = True, Optional ByVal viewTopTrim As Boolean = False, Optional ByVal edition As Boolean = False)
        ' GetCatalogReader fills the panel's options from the catalog for the current ValidWidth.
        ' The icon shows complete only when options exist and Complete is set. A panel with no
        ' options is forced incomplete.
        If viewPanel Then
            GetCatalogReader(index, cPanel(index).PartNumber, ValidWidth, True, edition)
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
        Else
            ' Without the panel view, the frame options become a single placeholder and the panel
            ' is marked incomplete.
            IncompleteOptions(True, index)
            cPanel(index).Complete = False
            outsidePic(index).Image = My.Resources.Incomplete
        End If
    End Sub

    ''Set tile options to incomplete
    Private Sub IncompleteOptions(ByVal Index As Integer)
        ' A tile is reduced to one placeholder option, "??", described as "INCOMPLETE OPTIONS".
        ' The counters are set to 1 and the arrays get upper bound 1, so 1-based readers find
        ' exactly one valid entry at (1,1).
        cTile(Index).TileON_Counter = 1
        cTile(Index).GTable_Counter = 1
        ReDim cTile(Index).TileON_Level(1)
        ReDim cTile(Index).sifData.ONs(1, 1)
        ReDim cTile(Index).sifData.ODs(1, 1)
        ReDim cTile(Index).sifData.OGs(1, 1)
        ReDim cTile(Index).sifData.OLs(1, 1)
        cTile(Index).TileON_Level(1) = 1
        cTile(Index).sifData.OGs(1, 1) = ""
        cTile(Index).sifData.ONs(1, 1) = "??"
        cTile(Index).sifData.ODs(1, 1) = "INCOMPLETE OPTIONS"
        cTile(Index).Complete = False
        cTile(Index).sifData.OLs(1, 1) = ""
    End Sub

    ''Set frame or top trim options of a panel to incomplete
    Private Sub IncompleteOptions(ByVal isFrame As Boolean, ByVal Index As Integer)
        With cPanel(Index)
            ' With isFrame False, the top trim gets the placeholder and Complete is left
            ' unchanged. With isFrame True, the frame options get it and the panel is marked
            ' incomplete.
            If isFrame = False Then
                .TopTrimON_Counter = 1
                .TopTrim_Gtable_Counter = 1
                ReDim .TopTrimON_Level(1)
                ReDim .TopTrimOption.ONs(1, 1)
                ReDim .TopTrimOption.ODs(1, 1)
                ReDim .TopTrimOption.OGs(1, 1)
                ReDim .TopTrimOption.OLs(1, 1)
                .TopTrimON_Level(1) = 1
                .TopTrimOption.ONs(1, 1) = "??"
                .TopTrimOption.ODs(1, 1) = "INCOMPLETE OPTIONS"
                .TopTrimOption.OGs(1, 1) = ""
                .TopTrimOption.OLs(1, 1) = ""
            Else
                .FrameON_Counter = 1
                .GTable_Counter = 1
                ReDim .FrameON_Level(1)
                ReDim .sifData.ONs(1, 1)
                ReDim .sifData.ODs(1, 1)
                ReDim .sifData.OGs(1, 1)
                ReDim .sifData.OLs(1, 1)
                .FrameON_Level(1) = 1
                .sifData.ONs(1, 1) = "??"
                .sifData.ODs(1, 1) = "INCOMPLETE OPTIONS"
                .Complete = False
                .sifData.OGs(1, 1) = ""
                .sifData.OLs(1, 1) = ""
            End If
        End With
    End Sub

    ''New menu Catalog View
    Private Sub mnuCatalogView_Panel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCatalogView_Panel.Click
        ' The top trim flag raised by lblTopCap_MouseDown is passed on and then cleared, so it
        ' applies to this one menu use only.
        CatalogView_Panel(selectedPanelIndex, True, TopTrimOption, True)
        TopTrimOption = False
    End Sub
    ''Catalog View Philosophy for Tile:
    ''Get selected tile index and side, read catalog data and assign on selected tile.
    Private Sub mnuCatalogView_Tile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCatalogView_Tile.Click
        ' PadIndex is the tile on the opposite side of the current tile. When the current tile is
        ' on the inside, the catalog is read into that opposite tile, which is then matched onto
        ' the current one. Otherwise the current tile is read and matched onto the opposite one.
        Dim PadIndex As Integer = FindPad_OppositeSide_Idx(IntcurrentTile)
        Dim strPartNum As String
        If cTile(CInt(IntcurrentTile)).PanelLocation = RIEPAD.PanelLocations.PanelInside Then
            strPartNum = cTile(PadIndex).PartNumber
            ' The last argument is True only when the tile already has options, which selects
            ' GetCatalogReader's edit mode.
            If cTile(PadIndex).TileON_Counter > 0 Then
                GetCatalogReader(PadIndex, strPartNum, ValidWidth, False, True)
            Else
                GetCatalogReader(PadIndex, strPartNum, ValidWidth, False, False)
            End If
            ' A tile counts as complete when it has options, or when it has none but its
            ' whiteboard configuration is WW.
            If cTile(PadIndex).TileON_Counter > 0 Then
                cTile(PadIndex).Complete = True
            Else
                If cTile(PadIndex).WConfiguration = RIEPAD.WhiteboardConfigurations.WW Then
                    cTile(PadIndex).Complete = True
                Else
                    cTile(PadIndex).Complete = False
                End If
            End If
            MatchBothSide(PadIndex, IntcurrentTile)
        Else
            strPartNum = cTile(IntcurrentTile).PartNumber
            If cTile(IntcurrentTile).TileON_Counter > 0 Then
                GetCatalogReader(IntcurrentTile, strPartNum, ValidWidth, False, True)
            Else
                GetCatalogReader(IntcurrentTile, strPartNum, ValidWidth, False, False)
            End If
            ' The completion rule is the same as on the inside path, applied to the current tile.
            If cTile(IntcurrentTile).TileON_Counter > 0 Then
                cTile(IntcurrentTile).Complete = True
            Else
                If cTile(IntcurrentTile).WConfiguration = RIEPAD.WhiteboardConfigurations.WW Then
                    cTile(IntcurrentTile).Complete = True
                Else
                    cTile(IntcurrentTile).Complete = False
                End If
            End If
            MatchBothSide(IntcurrentTile, PadIndex)
        End If
    End Sub

    Private Function InsertStatus(ByVal goodPoint As Boolean) As Cursor
        ' Ctrl_Insert records whether a click may insert. The status text and icon follow it, and
        ' the returned cursor is custom cursor 5 or 7.
        If goodPoint = False Then
            Ctrl_Insert = False
            Status_Text_Icon("Cannot insert tile.", My.Resources.Button_Red)
            Return cCursors.customCursors(5)
        Else
            Ctrl_Insert = True
            Status_Text_Icon("Click to insert tile.", My.Resources.Button_Green)
            Return cCursors.customCursors(7)
        End If
    End Function

    Public Sub CaptureTile(ByVal Index As Integer)
        ' The index and the Captured flag are set together, so Captured_Index is meaningful only
        ' while Captured is raised.
        Captured_Index = Index
        Captured = True
    End Sub
End Class
