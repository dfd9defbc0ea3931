Option Strict Off
Option Explicit On
Imports System.EventArgs
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form


#Region "Form"


#Region "OpenSave Panel menu option"

    ''' <summary>
    ''' Toolbar and menu items are dispatched by their Tag string, not by the item object. An item
    ''' whose Tag matches no case is ignored. Because of On Error Resume Next, a runtime error in
    ''' any branch is swallowed and execution carries on with the next statement.
    ''' </summary>
    Private Sub MnuToolBar_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MnuToolBar.ItemClicked
        On Error Resume Next

        Select Case e.ClickedItem.Tag.ToString
            Case "New"
                Menu_Click("New")
            Case "Open"
                Menu_Click("Open")
            Case "Save"
                SaveFiles(False)
            Case "SaveAs"
                SaveAs()
            Case "Print"
                DoPrint()
            Case "Preview"
                DoPrintPreview()
            Case "PN"
                Menu_Click("PN")
            Case "Graph"
                Menu_Click("Graph")
            Case "OnTop"
                Menu_Click("OnTop")
            ' The "Status" tag is forwarded to Menu_Click under the name "StatusBar".
            Case "Status"
                Menu_Click("StatusBar")
            Case "Help"
                Menu_Click("Help")
            Case "Tip"
                ' Tips are toggled here rather than through Menu_Click. ShowTips then applies the
                ' new value and persists it.
                boolViewTips = Not boolViewTips
                ShowTips()
            Case "Exit"
                Me.Close()

            Case "Catalog"
                ' The button's own checked state is the source of truth: it is flipped first, then
                ' copied into boolCatalogView and saved. The next base-frame or add-on click
                ' passes that value to CatalogView_Panel.
                btCatalogView.Checked = Not (btCatalogView.Checked)

                boolCatalogView = btCatalogView.Checked
                INI_Write("Options", "Catalog View", CStr(boolCatalogView), strPathINI)

        End Select

    End Sub

#End Region '------------------------------------------------------------------------'OpenSave Panel menu option

#Region "Panel Options"

    Private Sub mnuPanelOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPanelOptions.Click
        ShowPanelOption()
    End Sub

    Private Sub mnuCPanel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCPanel.Click
        ShowPanelOption()
    End Sub

#End Region '------------------------------------------------------------------------'Panel Options

#Region "Edit Color"

    ''' <summary>
    ''' Opens the shared colour picker with the 10-entry palette, then applies the chosen colour
    ''' either to tiles (EditTile True) or to the status bar swatch (EditTile False). The palette is
    ''' 1-based (1 to 10), while tiles are 0-based (0 to 14).
    ''' </summary>
    Private Sub EditTileColor(ByVal LoadColor As Color, ByVal EditTile As Boolean)
        Dim i As Short
        Dim strSaveColorPickerOleColor As String = ""
        Dim strSaveColorPickerText As String = ""
        ' TopMost is dropped while the picker is open so this form cannot cover it. It is restored
        ' at the end from boolAlwaysOnTop, not from its earlier value.
        Me.TopMost = False

        ' Builds a space-separated list of OLE colour numbers. For example, if ColorColor(1) is
        ' pure red, ColorTranslator.ToOle gives 255 (OLE packs blue-green-red), so the string
        ' starts "255 ...".
        For i = 1 To 10
            If strSaveColorPickerOleColor = "" Then
                strSaveColorPickerOleColor = CStr(ColorTranslator.ToOle(ColorColor(i)))
            Else
                strSaveColorPickerOleColor = strSaveColorPickerOleColor & " " & CStr(ColorTranslator.ToOle(ColorColor(i)))
            End If
        Next

        ' Builds the matching space-separated list of labels in upper case, in the same order as
        ' the colour numbers. Position k in one string lines up with position k in the other.
        For i = 1 To 10
            If i = 1 Then
                strSaveColorPickerText = UCase(ColorText(i))
            Else
                strSaveColorPickerText = strSaveColorPickerText & " " & UCase(ColorText(i))
            End If
        Next

        cColor.LoadColorPicker(LoadColor, strSaveColorPickerOleColor, strSaveColorPickerText)

        ' Nothing below runs if the picker reports no change. In that case tiles, palette and
        ' typeChanged are all left alone.
        If cColor.OkToChangeColor Then
            If EditTile Then
                ' Every placed tile that still carries the colour the picker started from is
                ' recoloured, so one edit replaces that colour across the whole panel. Its ACAD
                ' colour is looked up again each time, keeping the two in step.
                For i = 0 To 14
                    If cTile(i).Placed = True Then
                        If cTile(i).ButtonColor = cColor.PreviouseColor Then
                            cTile(i).ButtonColor = cColor.ColorToChangeTo
                            cTile(i).ACADColor = cColor.FindACAD_Color(cColor.ColorToChangeTo)
                        End If
                    End If
                Next
                ' The current tile is always given the new colour, even if it was not placed or
                ' did not match the previous colour.
                cTile(IntcurrentTile).ButtonColor = cColor.ColorToChangeTo
                cTile(IntcurrentTile).ACADColor = cColor.FindACAD_Color(cColor.ColorToChangeTo)
            Else
                picStatusBarColor.BackColor = cColor.ColorToChangeTo
            End If
            ' The palette is copied back from the picker, so palette edits made in the dialog
            ' survive for the next call.
            For i = 1 To 10
                ColorColor(i) = cColor.ColorPal_Color(i)
                ColorText(i) = cColor.ColorPal_Label(i)
            Next
            ' The panel type is marked modified in both branches, including when only the status
            ' bar swatch was changed.
            typeChanged = True
        End If
        If boolAlwaysOnTop Then
            Me.TopMost = True
        Else
            Me.TopMost = False
        End If
    End Sub

    Private Sub mnuEditColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditColor.Click
        ' The current tile's colour is passed as the starting colour, which the picker then
        ' reports back as PreviouseColor for the matching loop.
        EditTileColor(cTile(IntcurrentTile).ButtonColor, True)
    End Sub


    Private Sub picStatusBarColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picStatusBarColor.Click
        EditTileColor(picStatusBarColor.BackColor, False)
    End Sub


#End Region '------------------------------------------------------------------------'Edit Color

#Region "Save"

    Private Sub mnuSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSave.Click
        SaveFiles(False)
    End Sub

#End Region '------------------------------------------------------------------------'Save

#Region "Save As"

    Private Sub mnuSaveAs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSaveAs.Click
        SaveAs()
    End Sub

#End Region '------------------------------------------------------------------------'Save As

#Region "Open"

    Private Sub mnuOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOpen.Click
        Menu_Click("Open")
    End Sub

#End Region '------------------------------------------------------------------------'Open

#Region "Type List"

    ''' <summary>
    ''' The Delete key calls DeletPanelTypeSelected without checking for a selection. Enter opens a
    ''' type only when SelectedListIndex is 0 or more.
    ''' </summary>
    Private Sub lstTypesList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstTypesList.KeyDown
        Select Case e.KeyCode
            Case Keys.Delete
                DeletPanelTypeSelected(lstTypesList)
            Case Keys.Enter
                If SelectedListIndex >= 0 Then
                    OpenPanelTypeSelected()
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Unlike the Enter key, double-click opens without checking SelectedListIndex.
    ''' </summary>
    Private Sub lstTypesList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstTypesList.DoubleClick
        OpenPanelTypeSelected()
    End Sub

#End Region '------------------------------------------------------------------------'Type List

#Region "Open/Delete/Refresh"

    Private Sub mnuCOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCOpen.Click
        ' A negative SelectedListIndex means nothing is selected; the user is told instead of
        ' opening.
        If SelectedListIndex < 0 Then
            MsgBox("Please select one type to open.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "ProjectPanel for Selrilia - Transit")
        Else
            OpenPanelTypeSelected()
        End If
    End Sub

    Private Sub mnuRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRefresh.Click
        ' Control.Refresh only invalidates and redraws the list box; its items are left as they
        ' are.
        lstTypesList.Refresh()
    End Sub

    ''' <summary>
    ''' Deletes the selected panel types. If the type that is currently open was among them, the
    ''' workspace is cleared.
    ''' </summary>
    Private Sub mnuDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDelete.Click
        Dim tStr As String = Nothing
        ' MultiselectedIndex refreshes SelectedListIndex (and, as used below, SelectedTypes)
        ' before the scan.
        SelectedListIndex = MultiselectedIndex()
        If SelectedListIndex > 0 Then
            For i As Integer = 0 To lstTypesList.Items.Count - 1
                ' Selected entries are file names, so the open type is matched with ".pty"
                ' appended. For example, strPanelTypeName "P42" matches an entry "P42.pty".
                If SelectedTypes(i) = strPanelTypeName & ".pty" Then
                    tStr = SelectedTypes(i)
                End If
            Next
        End If

        DeletPanelTypeSelected(lstTypesList)
        ' tStr stays Nothing when no match was found. VB compares Nothing as an empty string,
        ' which never equals name & ".pty", so nothing is cleared.
        If tStr = strPanelTypeName & ".pty" Then
            ClearAll()
            ' Reset after ClearAll so the emptied workspace does not count as a modified type.
            typeChanged = False
        End If
    End Sub

#End Region '------------------------------------------------------------------------'Open/Delete/Refresh

#Region "Print/Preview"

    Private Sub mnuCPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCPreview.Click
        ' Printing needs SelectedListIndex above 0 here, as returned by MultiselectedIndex.
        ' Otherwise the user gets a message and nothing is sent to SetPrintVariables.
        SelectedListIndex = MultiselectedIndex()
        If SelectedListIndex > 0 Then
            ' SetPrintVariables receives the highest list index (Count - 1) together with the
            ' selected names.
            SetPrintVariables(lstTypesList.Items.Count - 1, SelectedTypes)
        Else
            MsgBox("Please select panel type to print.", MsgBoxStyle.Information, "ProjectPanel for Selrilia - Transit")
        End If
    End Sub

    Private Sub mnuPrintPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPrintPreview.Click
        DoPrintPreview()
    End Sub

    Private Sub mnuPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPrint.Click
        DoPrint()
    End Sub

#End Region '------------------------------------------------------------------------'Print/Preview


#End Region '------------------------------------------------------------------------'Form

#Region "Sub"

    ''' <summary>
    ''' Loads every view option from the "Options" section and applies each one at once. Missing
    ''' keys fall back to True, except Tile Image (False) and TAG 1 (empty, so False). Under Option
    ''' Strict Off the returned strings "True"/"False" are converted to Boolean on assignment.
    ''' </summary>
    Private Sub GetPanelSettings()
        boolAlwaysOnTop = INI_Read("Options", "Always On Top", strPathINI, "True")
        ' Each apply routine also writes its value back, so loading rewrites the INI file with
        ' normalised values.
        AllWaysOnTop()
        boolViewStatusBar = INI_Read("Options", "Status Bar", strPathINI, "True")
        ViewStatusbar()
        boolViewPartNumber = INI_Read("Options", "Part Number", strPathINI, "True")
        ViewPN()
        boolViewImgOnTile = INI_Read("Options", "Tile Image", strPathINI, "False")
        ViewImg()
        boolViewTips = INI_Read("Options", "Show Tip", strPathINI, "True")
        ShowTips()
        ' The string is compared against "True" exactly rather than converted, so any other text
        ' selects side-level.
        If INI_Read("Options", "TAG 3 Is Color", strPathINI, "True") = "True" Then
            sifOption_Color(True)
        Else
            sifOption_Color(False)
        End If

        ' The empty default means a missing "TAG 1" key leaves the option off.
        If INI_Read("Options", "TAG 1", strPathINI, "") = "True" Then
            Me.mnuSIFTag1.Checked = True
            bool_TAG1 = True
        Else
            Me.mnuSIFTag1.Checked = False
            bool_TAG1 = False
        End If

        ' Only the button is updated here; boolCatalogView is later read by the base-frame and
        ' add-on handlers.
        boolCatalogView = INI_Read("Options", "Catalog View", strPathINI, "True")
        btCatalogView.Checked = boolCatalogView
    End Sub

    ''' <summary>
    ''' Keeps the form's TopMost, the toolbar button and the menu check equal to boolAlwaysOnTop,
    ''' then persists the value.
    ''' </summary>
    Private Sub AllWaysOnTop()
        Me.TopMost = boolAlwaysOnTop
        btOnTop.Checked = boolAlwaysOnTop
        mnuOnTop.Checked = boolAlwaysOnTop
        Me.TopMost = boolAlwaysOnTop
        INI_Write("Options", "Always On Top", CStr(boolAlwaysOnTop), strPathINI)
    End Sub

    ''' <summary>
    ''' Shows or hides the status bar and switches the form between the two stored heights. For
    ''' example, with HeightStatusbar 600 and HeightNoStatusbar 578, hiding the bar sets Height to
    ''' 578.
    ''' </summary>
    Private Sub ViewStatusbar()
        mnuStatusbar.Checked = boolViewStatusBar
        btStatus.Checked = boolViewStatusBar
        StatusBar.Visible = boolViewStatusBar
        If boolViewStatusBar = False Then
            Me.Height = HeightNoStatusbar
        Else
            Me.Height = HeightStatusbar
        End If
        INI_Write("Options", "Status Bar", CStr(boolViewStatusBar), strPathINI)
    End Sub
    ''' <summary>
    ''' Syncs the part-number button and menu, persists the flag, then makes AssignAllPartNumber
    ''' redraw every tile with the current setting.
    ''' </summary>
    Private Sub ViewPN()
        btPN.Checked = boolViewPartNumber
        mnuPN.Checked = boolViewPartNumber

        INI_Write("Options", "Part Number", CStr(boolViewPartNumber), strPathINI)

        AssignAllPartNumber()

    End Sub
    ''' <summary>
    ''' Syncs the tile-image button and menu, persists the flag, then applies it to all tiles
    ''' through AssignAllTileImage.
    ''' </summary>
    Private Sub ViewImg()
        btGraphic.Checked = boolViewImgOnTile
        mnuGraphic.Checked = boolViewImgOnTile

        INI_Write("Options", "Tile Image", CStr(boolViewImgOnTile), strPathINI)

        AssignAllTileImage()

    End Sub

    Private Sub ShowTips()
        mnuShowTip.Checked = boolViewTips
        btToolTip.Checked = boolViewTips


        ' Deactivating the ToolTip component turns off every tooltip on the form at once.
        Me.ToolTip.Active = boolViewTips

        INI_Write("Options", "Show Tip", CStr(boolViewTips), strPathINI)

    End Sub

    ''' <summary>
    ''' Makes the two TAG 3 menu items mutually exclusive and records the choice both in
    ''' bool_TAG3_IsColor and in the INI file. Each inner If always passes because its check box was
    ''' set on the line above.
    ''' </summary>
    Private Sub sifOption_Color(ByVal optionColor As Boolean)
        If optionColor = False Then
            mnuSIFTag3SideLevel.Checked = True
            If mnuSIFTag3SideLevel.Checked = True Then
                mnuSIFTag3Color.Checked = False
                bool_TAG3_IsColor = False
                INI_Write("Options", "TAG 3 Is Color", "False", strPathINI)
            End If
        Else
            mnuSIFTag3Color.Checked = True
            If mnuSIFTag3Color.Checked = True Then
                mnuSIFTag3SideLevel.Checked = False
                bool_TAG3_IsColor = True
                INI_Write("Options", "TAG 3 Is Color", "True", strPathINI)
            End If
        End If

    End Sub

#End Region '------------------------------------------------------------------------'Sub

#Region "Start With.."

#Region "Base Frame"

    ''' <summary>
    ''' Handles the five Modular_Panel_Raceway base-frame pictures. Each PictureBox Tag (0 to 4)
    ''' picks the height.
    ''' </summary>
    Private Sub Ex_BaseFrame_MPR_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles Ex_BaseFrame_MPR_0.MouseDown, Ex_BaseFrame_MPR_1.MouseDown, Ex_BaseFrame_MPR_2.MouseDown, Ex_BaseFrame_MPR_3.MouseDown, Ex_BaseFrame_MPR_4.MouseDown

        ' Tag is an Object; Option Strict Off lets it convert implicitly to Integer. A non-numeric
        ' Tag raises an error here.
        Dim nIndex As Integer = CType(sender, PictureBox).Tag

        cPanel(0).Index = 0
        ' Clearing comes before the height and type are set, so any previous stack is discarded
        ' and frame 0 starts fresh.
        ClearAll()
        ' Tag 0 maps to PH_30, 1 to PH_42, 2 to PH_51, 3 to PH_66 and 4 to PH_81. Any other value
        ' leaves pHeight as it was after ClearAll.
        Select Case nIndex
            Case 0
                cPanel(0).pHeight = cTSTPanel.PanelHeights.PH_30
            Case 1
                cPanel(0).pHeight = cTSTPanel.PanelHeights.PH_42
            Case 2
                cPanel(0).pHeight = cTSTPanel.PanelHeights.PH_51
            Case 3
                cPanel(0).pHeight = cTSTPanel.PanelHeights.PH_66
            Case 4
                cPanel(0).pHeight = cTSTPanel.PanelHeights.PH_81
        End Select

        cPanel(0).Type = cTSTPanel.PanelTypes.Modular_Panel_Raceway
        SetBaseFrameInfo(cPanel(0).Type, False)

        ' The total-height label's text, as it stands after SetBaseFrameInfo, becomes the panel
        ' type name and the combo box text.
        strPanelTypeName = Me.lblTotalHeight.Text
        Me.cboTypes.Text = strPanelTypeName
        ' runcatalog is raised only for the duration of the catalog step. Cancel is a shared flag
        ' that CatalogView_Panel's path can set.
        runcatalog = True
        CatalogView_Panel(0, boolCatalogView, False)
        ' On cancel, the flag is cleared first so the next action starts clean, then
        ' IncompleteOptions is called for frame 0.
        If Cancel = True Then
            Cancel = False
            Call IncompleteOptions(True, 0)
        End If
        runcatalog = False

    End Sub

    ''' <summary>
    ''' Same flow as the raceway handler but with type Modular_Panel. The five pictures map by Tag
    ''' to the same five heights.
    ''' </summary>
    Private Sub Ex_BaseFrame_MP_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles Ex_BaseFrame_MP_0.MouseDown, Ex_BaseFrame_MP_1.MouseDown, Ex_BaseFrame_MP_2.MouseDown, Ex_BaseFrame_MP_3.MouseDown, Ex_BaseFrame_MP_4.MouseDown
        Dim nIndex As Integer = CType(sender, PictureBox).Tag
        cPanel(0).Index = 0
        ClearAll()
        Select Case nIndex
            Case 0
                cPanel(0).pHeight = cTSTPanel.PanelHeights.PH_30
            Case 1
                cPanel(0).pHeight = cTSTPanel.PanelHeights.PH_42
            Case 2
                cPanel(0).pHeight = cTSTPanel.PanelHeights.PH_51
            Case 3
                cPanel(0).pHeight = cTSTPanel.PanelHeights.PH_66
            Case 4
                cPanel(0).pHeight = cTSTPanel.PanelHeights.PH_81
        End Select
        cPanel(0).Type = cTSTPanel.PanelTypes.Modular_Panel
        SetBaseFrameInfo(cPanel(0).Type, False)

        strPanelTypeName = Me.lblTotalHeight.Text
        Me.cboTypes.Text = strPanelTypeName

        runcatalog = True
        CatalogView_Panel(0, boolCatalogView, False)
        If Cancel = True Then
            Cancel = False
            Call IncompleteOptions(True, 0)
        End If
        runcatalog = False
    End Sub

    ''' <summary>
    ''' Shared by all ten modular pictures: restores the default cursor and clears the status text.
    ''' </summary>
    Private Sub Ex_BaseFrame_MP_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles Ex_BaseFrame_MP_0.MouseLeave, Ex_BaseFrame_MP_1.MouseLeave, Ex_BaseFrame_MP_2.MouseLeave, Ex_BaseFrame_MP_3.MouseLeave, Ex_BaseFrame_MP_4.MouseLeave, Ex_BaseFrame_MPR_0.MouseLeave, Ex_BaseFrame_MPR_1.MouseLeave, Ex_BaseFrame_MPR_2.MouseLeave, Ex_BaseFrame_MPR_3.MouseLeave, Ex_BaseFrame_MPR_4.MouseLeave
        CType(sender, Control).Cursor = System.Windows.Forms.Cursors.Default
        Status_Text_Icon("", Nothing)
    End Sub

    ''' <summary>
    ''' Shows the hand cursor and a hint while the mouse is over any modular base-frame picture.
    ''' </summary>
    Private Sub Ex_BaseFrame_MP_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles Ex_BaseFrame_MP_0.MouseMove, Ex_BaseFrame_MP_1.MouseMove, Ex_BaseFrame_MP_2.MouseMove, Ex_BaseFrame_MP_3.MouseMove, Ex_BaseFrame_MP_4.MouseMove, Ex_BaseFrame_MPR_0.MouseMove, Ex_BaseFrame_MPR_1.MouseMove, Ex_BaseFrame_MPR_2.MouseMove, Ex_BaseFrame_MPR_3.MouseMove, Ex_BaseFrame_MPR_4.MouseMove
        CType(sender, Control).Cursor = System.Windows.Forms.Cursors.Hand
        Status_Text_Icon("Click to select a base frame.", Nothing)
    End Sub

    ''' <summary>
    ''' Super_Panel_Raceway variant. ClearAll runs before Index is set here, the reverse of the
    ''' modular handlers.
    ''' </summary>
    Private Sub Ex_BaseFrame_SR_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles Ex_BaseFrame_SR0.MouseDown, Ex_BaseFrame_SR1.MouseDown, Ex_BaseFrame_SR2.MouseDown, Ex_BaseFrame_SR3.MouseDown, Ex_BaseFrame_SR4.MouseDown
        Dim nIndex As Integer = CType(sender, PictureBox).Tag
        ClearAll()
        cPanel(0).Index = 0
        Select Case nIndex
            Case 0
                cPanel(0).pHeight = cTSTPanel.PanelHeights.PH_30
            Case 1
                cPanel(0).pHeight = cTSTPanel.PanelHeights.PH_42
            Case 2
                cPanel(0).pHeight = cTSTPanel.PanelHeights.PH_51
            Case 3
                cPanel(0).pHeight = cTSTPanel.PanelHeights.PH_66
            Case 4
                cPanel(0).pHeight = cTSTPanel.PanelHeights.PH_81
        End Select
        cPanel(0).Type = cTSTPanel.PanelTypes.Super_Panel_Raceway
        SetBaseFrameInfo(cPanel(0).Type, False)

        strPanelTypeName = Me.lblTotalHeight.Text
        Me.cboTypes.Text = strPanelTypeName

        runcatalog = True
        CatalogView_Panel(0, boolCatalogView, False)
        If Cancel = True Then
            Cancel = False
            Call IncompleteOptions(True, 0)
        End If
        runcatalog = False
    End Sub

    ''' <summary>
    ''' Super_Panel variant, with the same Tag-to-height mapping (0 gives PH_30 up to 4 gives
    ''' PH_81).
    ''' </summary>
    Private Sub Ex_BaseFrame_S_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles Ex_BaseFrame_S0.MouseDown, Ex_BaseFrame_S1.MouseDown, Ex_BaseFrame_S2.MouseDown, Ex_BaseFrame_S3.MouseDown, Ex_BaseFrame_S4.MouseDown
        Dim nIndex As Integer = CType(sender, PictureBox).Tag
        ClearAll()
        cPanel(0).Index = 0
        Select Case nIndex
            Case 0
                cPanel(0).pHeight = cTSTPanel.PanelHeights.PH_30
            Case 1
                cPanel(0).pHeight = cTSTPanel.PanelHeights.PH_42
            Case 2
                cPanel(0).pHeight = cTSTPanel.PanelHeights.PH_51
            Case 3
                cPanel(0).pHeight = cTSTPanel.PanelHeights.PH_66
            Case 4
                cPanel(0).pHeight = cTSTPanel.PanelHeights.PH_81
        End Select
        cPanel(0).Type = cTSTPanel.PanelTypes.Super_Panel
        SetBaseFrameInfo(cPanel(0).Type, False)
        strPanelTypeName = Me.lblTotalHeight.Text
        Me.cboTypes.Text = strPanelTypeName

        runcatalog = True
        CatalogView_Panel(0, boolCatalogView, False)
        If Cancel = True Then
            Cancel = False
            Call IncompleteOptions(True, 0)
        End If
        runcatalog = False
    End Sub

    Private Sub Ex_BaseFrame_S_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles Ex_BaseFrame_S0.MouseLeave, Ex_BaseFrame_S1.MouseLeave, Ex_BaseFrame_S2.MouseLeave, Ex_BaseFrame_S3.MouseLeave, Ex_BaseFrame_S4.MouseLeave,
          Ex_BaseFrame_SR0.MouseLeave, Ex_BaseFrame_SR1.MouseLeave, Ex_BaseFrame_SR2.MouseLeave, Ex_BaseFrame_SR3.MouseLeave, _
          Ex_BaseFrame_SR4.MouseLeave

        ' Resets the cursor and status text for the super-panel pictures.
        CType(sender, Control).Cursor = System.Windows.Forms.Cursors.Default
        Status_Text_Icon("", Nothing)


    End Sub

    Private Sub Ex_BaseFrame_S_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles Ex_BaseFrame_S0.MouseMove, Ex_BaseFrame_S1.MouseMove, Ex_BaseFrame_S2.MouseMove, Ex_BaseFrame_S3.MouseMove, Ex_BaseFrame_S4.MouseMove, Ex_BaseFrame_SR0.MouseMove, Ex_BaseFrame_SR1.MouseMove, Ex_BaseFrame_SR2.MouseMove, Ex_BaseFrame_SR3.MouseMove, Ex_BaseFrame_SR4.MouseMove
        CType(sender, Control).Cursor = System.Windows.Forms.Cursors.Hand
        Status_Text_Icon("Click to select a base frame.", Nothing)
    End Sub

    ''' <summary>
    ''' The door base frame has a single fixed height, PH_81, so no Tag is read and Index is not
    ''' assigned. Otherwise it follows the same catalog and cancel flow as the other base frames.
    ''' </summary>
    Private Sub Ex_Door_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ex_Door.Click
        ClearAll()
        cPanel(0).pHeight = cTSTPanel.PanelHeights.PH_81
        cPanel(0).Type = cTSTPanel.PanelTypes.Door_Panel
        SetBaseFrameInfo(cPanel(0).Type, False)
        strPanelTypeName = Me.lblTotalHeight.Text
        Me.cboTypes.Text = strPanelTypeName

        runcatalog = True
        CatalogView_Panel(0, boolCatalogView, False)
        If Cancel = True Then
            Cancel = False
            Call IncompleteOptions(True, 0)
        End If
        runcatalog = False
    End Sub

    Private Sub Ex_Door_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_Door.MouseLeave
        CType(sender, Control).Cursor = System.Windows.Forms.Cursors.Default
        Status_Text_Icon("", Nothing)
    End Sub

    Private Sub Ex_Door_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Door.MouseMove
        CType(sender, Control).Cursor = System.Windows.Forms.Cursors.Hand
        Status_Text_Icon("Click to select a base frame.", Nothing)

    End Sub
#End Region '------------------------------------------------------------------------'Base Frame

#Region "AddFrame"

    ''' <summary>
    ''' Stacks one add-on frame onto the base frame. Tag picks the height and kind: 0, 1 and 2 are
    ''' AddOn at PH_6, PH_15 and PH_30; 3 is AddOn_LayIn at PH_15; 4, 5 and 6 are AddOn_TPM42 at
    ''' PH_6, PH_15 and PH_30.
    ''' </summary>
    Private Sub Ex_AddFrame_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_AddFrame0.MouseDown, Ex_AddFrame1.MouseDown, Ex_AddFrame2.MouseDown, Ex_AddFrame3.MouseDown, Ex_AddFrame4.MouseDown, Ex_AddFrame5.MouseDown, Ex_AddFrame6.MouseDown

        If Stack_Ok = False Then Exit Sub
        TopTrimOption = False
        Dim nIndex As Integer = CType(sender, PictureBox).Tag
        Select Case nIndex
            Case 6
                cPanel(0).AddOn_Add(cTSTPanel.PanelHeights.PH_30, cTSTPanel.PanelTypes.AddOn_TPM42)
            Case 5
                cPanel(0).AddOn_Add(cTSTPanel.PanelHeights.PH_15, cTSTPanel.PanelTypes.AddOn_TPM42)
            Case 4
                cPanel(0).AddOn_Add(cTSTPanel.PanelHeights.PH_6, cTSTPanel.PanelTypes.AddOn_TPM42)
            Case 3
                cPanel(0).AddOn_Add(cTSTPanel.PanelHeights.PH_15, cTSTPanel.PanelTypes.AddOn_LayIn)
            Case 2
                cPanel(0).AddOn_Add(cTSTPanel.PanelHeights.PH_30, cTSTPanel.PanelTypes.AddOn)
            Case 1
                cPanel(0).AddOn_Add(cTSTPanel.PanelHeights.PH_15, cTSTPanel.PanelTypes.AddOn)
            Case 0
                cPanel(0).AddOn_Add(cTSTPanel.PanelHeights.PH_6, cTSTPanel.PanelTypes.AddOn)
        End Select
        ' After AddOn_Add, cPanel(0).StackOnCount is used as the cPanel slot of the newest add-on,
        ' whose Index and TFR are filled in here.
        cPanel(cPanel(0).StackOnCount).Index = cPanel(0).StackOnCount
        cPanel(cPanel(0).StackOnCount).TFR = TFR_Value(cPanel(cPanel(0).StackOnCount).Type)
        ' nIndex, the picture Tag, is passed on, not the stack position.
        AddOn_Added(nIndex)


        strPanelTypeName = Me.lblTotalHeight.Text
        Me.cboTypes.Text = strPanelTypeName
        runcatalog = True
        CatalogView_Panel(cPanel(0).StackOnCount, boolCatalogView, False)

        ' Here runcatalog is dropped before the Cancel check. A cancelled catalog step removes the
        ' add-on that was just stacked and clears the flag.
        runcatalog = False
        If Cancel = True Then AddOn_Remove(cPanel(0).StackOnCount) : Cancel = False

    End Sub
    ''' <summary>
    ''' Refreshes everything for the newest add-on: frame height, frame picture, add-on info and the
    ''' part number in the list. The frame always comes from cPanel(0).StackOnCount; the index
    ''' argument reaches only SetAddOnInfo.
    ''' </summary>
    Public Sub AddOn_Added(ByVal index As Integer)
        'index = 0 base frame, index > 0 add on
        SetPanelFrameHeights(cPanel(0).StackOnCount, cPanel(cPanel(0).StackOnCount).pHeight)
        SetExFrameImage(cPanel(cPanel(0).StackOnCount).Type)
        SetAddOnInfo(index)
        SetListPanelPartnumber(cPanel(0).StackOnCount, cPanel(cPanel(0).StackOnCount).PartNumber)
    End Sub

    ''' <summary>
    ''' Clears the status text when the mouse leaves an add-on picture.
    ''' </summary>
    Private Sub Ex_AddFrame_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_AddFrame0.MouseLeave, Ex_AddFrame1.MouseLeave, Ex_AddFrame2.MouseLeave, Ex_AddFrame3.MouseLeave, Ex_AddFrame4.MouseLeave, Ex_AddFrame5.MouseLeave, Ex_AddFrame6.MouseLeave
        Status_Text_Icon("", Nothing)
    End Sub

#End Region '------------------------------------------------------------------------'AddFrame

#End Region '------------------------------------------------------------------------'Start With..
End Class
