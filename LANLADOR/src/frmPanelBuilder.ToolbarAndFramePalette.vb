Imports System.Drawing.Printing
Imports System.IO

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the current tile's button colour straight into the status-bar swatch; it bypasses the
    ''' colour picker and writes nothing to the INI file.
    ''' </summary>
    Private Sub mnuDefaultToTile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles mnuDefaultToTile.Click
        picStatusBarColor.BackColor = cTile(IntcurrentTile).ButtonColor
    End Sub

    ''' <summary>
    ''' Dispatches on the clicked item's Tag string, so a toolbar item does nothing unless its Tag
    ''' matches one of these cases exactly. On Error Resume Next means an item with no Tag is passed
    ''' over without a message; any other error is reported to the user after the action.
    ''' </summary>
    Private Sub MnuToolBar_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MnuToolBar.ItemClicked
        On Error Resume Next
        Err.Clear()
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
            ' The toolbar tag "Status" is forwarded under the different key "StatusBar", so
            ' Menu_Click must keep that spelling.
            Case "Status"
                Menu_Click("StatusBar")
            Case "Help"
                Menu_Click("Help")
            Case "Tip"
                ' The flag is flipped first because ShowTips reads it to update the menu, the
                ' button and the ToolTip, and to write the INI file.
                boolViewTips = Not boolViewTips
                ShowTips()
            Case "Exit"
                Me.Close()
            Case "Catalog"
                ' The button's own checked state is the source of truth here; the flag mirrors it
                ' and is saved at once, and later add-on placement passes boolCatalogView to
                ' CatalogView_Panel.
                btCatalogView.Checked = Not btCatalogView.Checked
                boolCatalogView = btCatalogView.Checked
                INI_Write("Options", "Catalog View", boolCatalogView, strPathINI)
        End Select
        If Err.Number <> 0 AndAlso e.ClickedItem.Tag IsNot Nothing Then
            MsgBox("The action could not be completed: " & Err.Description)
        End If

    End Sub

    Private Sub mnuPanelOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPanelOptions.Click
        ShowPanelOption()

    End Sub

    Private Sub mnuCPanel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCPanel.Click
        ShowPanelOption()
        If TopTrimOption = True Then TopTrimOption = False '--this temp veriable is used to assume that the PANEL only need to show the side raceway lines not the lines at the top of the panel lines added to the Top Trim 
    End Sub

    ''' <summary>
    ''' Runs the shared colour picker for either a tile (EditTile True) or the status-bar swatch
    ''' (EditTile False). The ten palette entries, indexes 1 to 10, are flattened into two
    ''' space-separated strings, one of OLE colour values and one of upper-cased labels. If the user
    ''' confirms, the new colour is applied and the picker's palette is copied back, so palette
    ''' edits carry into the next call.
    ''' </summary>
    Private Sub EditTileColor(ByVal LoadColor As System.Drawing.Color, ByVal EditTile As Boolean)
        Dim indx As Short
        Dim cTemp As String = ""
        Dim ColorLabel As String = ""
        ' TopMost is dropped while the picker is open and reset from boolAlwaysOnTop at the end,
        ' whether or not the user confirmed.
        Me.TopMost = False
        For indx = 1 To 10
            ' Testing for an empty accumulator keeps a separator off the front, so three colours
            ' give "a b c" with single spaces between and none at either end.
            If cTemp = "" Then
                cTemp = CStr(ColorTranslator.ToOle(ColorColor(indx)))
            Else
                cTemp = cTemp & " " & CStr(ColorTranslator.ToOle(ColorColor(indx)))
            End If
        Next
        For indx = 1 To 10
            ' Same joining rule as the colours, but it keys on the first index instead of an empty
            ' string; the result is the same when the first label is empty.
            If indx = 1 Then
                ColorLabel = UCase(ColorText(indx))
            Else
                ColorLabel = ColorLabel & " " & UCase(ColorText(indx))
            End If
        Next
        cColor.LoadColorPicker(LoadColor, cTemp, ColorLabel)
        If cColor.OkToChangeColor = True Then
            If EditTile = True Then
                ' Recolours every placed tile among indexes 0 to 14 that still has the picker's
                ' previous colour. For example, if tiles 2 and 5 are blue, tile 2 is current and
                ' red is chosen, both become red, and ACADColor is recomputed for each.
                For indx = 0 To 14
                    If cTile(indx).Placed = True Then
                        If cTile(indx).ButtonColor = cColor.PreviouseColor Then
                            cTile(indx).ButtonColor = cColor.ColorToChangeTo
                            cTile(indx).ACADColor = cColor.FindACAD_Color(cColor.ColorToChangeTo)
                        End If
                    End If
                Next
                ' The current tile is set unconditionally after the scan, even if it is not placed
                ' or its colour differed from PreviouseColor.
                cTile(IntcurrentTile).ButtonColor = cColor.ColorToChangeTo
                cTile(IntcurrentTile).ACADColor = cColor.FindACAD_Color(cColor.ColorToChangeTo)
            Else
                picStatusBarColor.BackColor = cColor.ColorToChangeTo
            End If
            ' Writing the picker's palette back into ColorColor and ColorText is what makes
            ' palette edits carry into the next call.
            For indx = 1 To 10
                ColorColor(indx) = cColor.ColorPal_Color(indx)
                ColorText(indx) = cColor.ColorPal_Label(indx)
            Next
            ' Marks the design as changed for both the tile and the swatch case; mnuDelete is the
            ' shown place that resets this flag.
            typeChanged = True
        End If
        ' Restores the window's stacking from the saved option rather than from the value TopMost
        ' had before the picker opened.
        If Me.boolAlwaysOnTop Then
            Me.TopMost = True
        Else
            Me.TopMost = False
        End If
    End Sub

    ''' <summary>
    ''' Starts the picker from the current tile's colour and recolours tiles.
    ''' </summary>
    Private Sub mnuEditColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditColor.Click
        EditTileColor(cTile(IntcurrentTile).ButtonColor, True)
    End Sub

    ''' <summary>
    ''' Starts the picker from the swatch's colour and changes only the swatch.
    ''' </summary>
    Private Sub picStatusBarColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picStatusBarColor.Click
        EditTileColor(picStatusBarColor.BackColor, False)

    End Sub

    ''' <summary>
    ''' Saves through the same routine as the toolbar's "Save" item, passing False.
    ''' </summary>
    Private Sub mnuSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSave.Click
        SaveFiles(False)
    End Sub

    Private Sub mnuSaveAs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSaveAs.Click
        SaveAs()
    End Sub

    Private Sub mnuOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOpen.Click
        ' Shares the "Open" key with the toolbar, so both routes behave the same.
        Menu_Click("Open")
    End Sub

    Private Sub lstTypesList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstTypesList.KeyDown
        'User push control do different action with each difference letter.
        Select Case e.KeyCode
            ' Delete runs DeletPanelTypeSelected with no check of SelectedListIndex; Enter opens
            ' only when an index of 0 or more is selected.
            Case System.Windows.Forms.Keys.Delete
                DeletPanelTypeSelected(lstTypesList)
            Case System.Windows.Forms.Keys.Enter
                If SelectedListIndex >= 0 Then OpenPanelTypeSelected()
        End Select
    End Sub

    Private Sub lstTypesList_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstTypesList.DoubleClick
        ' Unlike mnuCOpen and the Enter key, a double-click opens without first checking
        ' SelectedListIndex.
        OpenPanelTypeSelected()
    End Sub

    Private Sub mnuCOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCOpen.Click
        ' A negative index means nothing is selected, so the user is told and nothing is opened.
        If SelectedListIndex < 0 Then
            MsgBox("Please select one type to open.", MsgBoxStyle.Information, "Open File")
            Exit Sub
        End If
        OpenPanelTypeSelected()
    End Sub

    Private Sub mnuRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRefresh.Click
        ' Control.Refresh only repaints the list; it does not reread the stored types.
        lstTypesList.Refresh()
    End Sub

    ''' <summary>
    ''' Deletes the selected types and, if one of them is the type now being edited, clears the
    ''' design. The match is made before deleting because the selection is gone afterwards.
    ''' </summary>
    Private Sub mnuDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDelete.Click
        Dim CurrentType As String = Nothing
        ' The search only runs when MultiselectedIndex returns more than zero.
        SelectedListIndex = MultiselectedIndex()
        If SelectedListIndex > 0 Then
            ' SelectedTypes is indexed by list position up to Items.Count - 1, and entries are
            ' compared with the open type's name plus the ".pty" extension.
            For indx As Integer = 0 To lstTypesList.Items.Count - 1
                If SelectedTypes(indx) = strPanelTypeName & ".pty" Then CurrentType = (SelectedTypes(indx))
            Next
        End If
        DeletPanelTypeSelected(lstTypesList)
        ' If nothing matched, CurrentType stays Nothing and never equals a name ending in ".pty",
        ' so the open design is left alone.
        If CurrentType = strPanelTypeName & ".pty" Then
            ClearAll()
            ' Resetting typeChanged after ClearAll keeps the now-empty design from counting as an
            ' unsaved change.
            typeChanged = False
        End If
    End Sub

    Private Sub mnuCPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCPreview.Click
        SelectedListIndex = MultiselectedIndex()
        ' Preview needs MultiselectedIndex above zero; the last list index and the selection array
        ' are handed to SetPrintVariables.
        If SelectedListIndex > 0 Then
            SetPrintVariables(lstTypesList.Items.Count - 1, SelectedTypes)
        Else
            MsgBox("Please select panel type to preview.", MsgBoxStyle.Information, "Preview")
        End If
    End Sub

    Private Sub mnuPrintPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPrintPreview.Click
        ' Uses the same routine as the toolbar's "Preview" item.
        DoPrintPreview()
    End Sub

    Private Sub mnuPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPrint.Click
        ' Uses the same routine as the toolbar's "Print" item.
        DoPrint()
    End Sub

    ''' <summary>
    ''' Loads each view option from the Options section, using the given default when the key is
    ''' absent, then calls that option's apply routine. Each flag is set before its routine runs
    ''' because the routines read the flag. Most routines also write the value back, so defaults are
    ''' saved after the first load.
    ''' </summary>
    Private Sub GetPanelSettings()
        boolAlwaysOnTop = ConvertStrToBool(INI_Read("Options", "Always On Top", strPathINI, "True"))
        AllWaysOnTop()

        boolViewStatusBar = ConvertStrToBool(INI_Read("Options", "Status Bar", strPathINI, "True"))
        ViewStatusbar()

        boolViewPartNumber = ConvertStrToBool(INI_Read("Options", "Part Number", strPathINI, "True"))
        ViewPN()

        boolViewImgOnTile = ConvertStrToBool(INI_Read("Options", "Tile Image", strPathINI, "False"))
        ViewImg()
        boolViewTips = ConvertStrToBool(INI_Read("Options", "Show Tip", strPathINI, "True"))
        ShowTips()

        ' This key is compared with the literal string "True" rather than through
        ' ConvertStrToBool, and it defaults to True.
        If INI_Read("Options", "Tag 3 is color", strPathINI, "True") = "True" Then
            sifOption_Color(True)
        Else
            sifOption_Color(False)
        End If

        ' The default is an empty string, so a missing TAG 1 key leaves the option off.
        If INI_Read("Options", "TAG 1", strPathINI, "") = "True" Then
            mnuSIFTag1.Checked = True
            Me.bool_TAG1 = True
        Else
            mnuSIFTag1.Checked = False
            Me.bool_TAG1 = False
        End If

        ' Catalog view is only read and applied to the button here; it is written only when the
        ' toolbar toggles it.
        boolCatalogView = ConvertStrToBool(INI_Read("Options", "Catalog View", strPathINI, "True"))
        btCatalogView.Checked = boolCatalogView

    End Sub

    ''' <summary>
    ''' Syncs the form, the toolbar button and the menu item to boolAlwaysOnTop, then saves the
    ''' value.
    ''' </summary>
    Private Sub AllWaysOnTop()
        Me.TopMost = boolAlwaysOnTop
        btOnTop.Checked = boolAlwaysOnTop
        mnuOnTop.Checked = boolAlwaysOnTop
        Me.TopMost = boolAlwaysOnTop
        INI_Write("Options", "Always On Top", boolAlwaysOnTop, strPathINI)
    End Sub

    ''' <summary>
    ''' The form height switches between two stored heights, so showing or hiding the bar also grows
    ''' or shrinks the window.
    ''' </summary>
    Private Sub ViewStatusbar()
        mnuStatusbar.Checked = boolViewStatusBar
        btStatus.Checked = boolViewStatusBar
        Me.StatusBar.Visible = boolViewStatusBar
        If boolViewStatusBar = False Then
            Me.Height = HeightNoStatusbar
        Else
            Me.Height = HeightStatusbar
        End If
        INI_Write("Options", "Status Bar", boolViewStatusBar, strPathINI)
    End Sub
    ''' <summary>
    ''' The flag must already be set when AssignAllPartNumber runs, because the checks and the INI
    ''' write take their value from it first.
    ''' </summary>
    Private Sub ViewPN()
        btPN.Checked = boolViewPartNumber
        mnuPN.Checked = boolViewPartNumber
        INI_Write("Options", "Part Number", boolViewPartNumber, strPathINI)
        AssignAllPartNumber()
    End Sub
    ''' <summary>
    ''' Same order as ViewPN: sync the controls, save, then call AssignAllTileImage with the flag
    ''' already set.
    ''' </summary>
    Private Sub ViewImg()
        btGraphic.Checked = boolViewImgOnTile
        mnuGraphic.Checked = boolViewImgOnTile
        INI_Write("Options", "Tile Image", boolViewImgOnTile, strPathINI)
        AssignAllTileImage()
    End Sub
    Private Sub ShowTips()
        mnuShowTip.Checked = boolViewTips
        btToolTip.Checked = boolViewTips
        ' Setting ToolTip.Active to False turns off every tip shown by that component without
        ' removing their texts.
        ToolTip.Active = boolViewTips
        INI_Write("Options", "Show Tip", boolViewTips, strPathINI)
    End Sub

    ''' <summary>
    ''' Keeps the two menu items acting as a pair, so exactly one is checked. It stores the choice
    ''' in bool_TAG3_IsColor and saves it as the string "True" or "False".
    ''' </summary>
    Private Sub sifOption_Color(ByVal optionColor As Boolean)
        If Not optionColor Then
            mnuSIFTag3SideLevel.Checked = True
            mnuSIFTag3Color.Checked = False
            Me.bool_TAG3_IsColor = False
            INI_Write("Options", "tag 3 is color", "False", strPathINI)
        Else
            mnuSIFTag3Color.Checked = True
            mnuSIFTag3SideLevel.Checked = False
            Me.bool_TAG3_IsColor = True
            INI_Write("Options", "tag 3 is color", "True", strPathINI)
        End If
    End Sub

    ''' <summary>
    ''' Each picture box's Tag holds an index from 0 to 6 that picks the frame height in ascending
    ''' order, from PH_36 up to PH_81. ClearFrame runs first, so choosing a frame always starts a
    ''' fresh stack. A Tag outside 0 to 6 leaves pHeight as ClearFrame left it, but the type is
    ''' still set.
    ''' </summary>
    Private Sub Ex_BaseFrame_P_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_BaseFrame_P_0.MouseDown, Ex_BaseFrame_P_1.MouseDown, Ex_BaseFrame_P_2.MouseDown, Ex_BaseFrame_P_3.MouseDown, Ex_BaseFrame_P_4.MouseDown, Ex_BaseFrame_P_5.MouseDown, Ex_BaseFrame_P_6.MouseDown
        Dim indx As Integer = ConvertStrToInt(CType(sender, PictureBox).Tag.ToString)
        ClearFrame()
        Select Case indx
            Case 0
                cPanel(0).pHeight = cTOSPanel.PanelHeights.PH_36
            Case 1
                cPanel(0).pHeight = cTOSPanel.PanelHeights.PH_42
            Case 2
                cPanel(0).pHeight = cTOSPanel.PanelHeights.PH_51
            Case 3
                cPanel(0).pHeight = cTOSPanel.PanelHeights.PH_60
            Case 4
                cPanel(0).pHeight = cTOSPanel.PanelHeights.PH_66
            Case 5
                cPanel(0).pHeight = cTOSPanel.PanelHeights.PH_72
            Case 6
                cPanel(0).pHeight = cTOSPanel.PanelHeights.PH_81
        End Select
        cPanel(0).Type = cTOSPanel.PanelTypes.Power_Panel
        SetBaseFrameInfo(cPanel(0).Type, True)
    End Sub
    Private Sub Ex_PBaseFrame_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_BaseFrame_P_0.MouseLeave, Ex_BaseFrame_P_1.MouseLeave, Ex_BaseFrame_P_2.MouseLeave, Ex_BaseFrame_P_3.MouseLeave, Ex_BaseFrame_P_4.MouseLeave, Ex_BaseFrame_P_5.MouseLeave, Ex_BaseFrame_P_6.MouseLeave
        ' Reverts the hover cursor and status text set by the matching MouseMove handler.
        CType(sender, Control).Cursor = Cursors.Default
        Status_Text_Icon("", Nothing)
    End Sub
    Private Sub Ex_PBaseFrame_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_BaseFrame_P_0.MouseMove, Ex_BaseFrame_P_1.MouseMove, Ex_BaseFrame_P_2.MouseMove, Ex_BaseFrame_P_3.MouseMove, Ex_BaseFrame_P_4.MouseMove, Ex_BaseFrame_P_5.MouseMove, Ex_BaseFrame_P_6.MouseMove
        CType(sender, Control).Cursor = Cursors.Hand
        Status_Text_Icon("Click to select a base frame.", Nothing)
    End Sub

    ''' <summary>
    ''' Only the boxes with tags 0, 2, 4 and 6 are wired, so in practice the modular frame can be
    ''' PH_36, PH_51, PH_66 or PH_81.
    ''' </summary>
    Private Sub Ex_BaseFrame_MP_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_BaseFrame_MP_0.MouseDown, Ex_BaseFrame_MP_2.MouseDown, Ex_BaseFrame_MP_4.MouseDown, Ex_BaseFrame_MP_6.MouseDown
        Dim indx As Integer = ConvertStrToInt(CType(sender, PictureBox).Tag.ToString)
        ClearFrame()
        Select Case indx
            Case 0
                cPanel(0).pHeight = cTOSPanel.PanelHeights.PH_36
            Case 1
                cPanel(0).pHeight = cTOSPanel.PanelHeights.PH_42
            Case 2
                cPanel(0).pHeight = cTOSPanel.PanelHeights.PH_51
            Case 4
                cPanel(0).pHeight = cTOSPanel.PanelHeights.PH_66
            Case 6
                cPanel(0).pHeight = cTOSPanel.PanelHeights.PH_81
        End Select
        cPanel(0).Type = cTOSPanel.PanelTypes.Modular_Power_Panel
        SetBaseFrameInfo(cPanel(0).Type, True)
    End Sub
    Private Sub Ex_BaseFrame_MP_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_BaseFrame_MP_0.MouseLeave, Ex_BaseFrame_MP_2.MouseLeave, Ex_BaseFrame_MP_4.MouseLeave, Ex_BaseFrame_MP_6.MouseLeave
        CType(sender, Control).Cursor = Cursors.Default
        Status_Text_Icon("", Nothing)
    End Sub
    Private Sub Ex_BaseFrame_MP_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_BaseFrame_MP_0.MouseMove, Ex_BaseFrame_MP_2.MouseMove, Ex_BaseFrame_MP_4.MouseMove, Ex_BaseFrame_MP_6.MouseMove
        CType(sender, Control).Cursor = Cursors.Hand
        Status_Text_Icon("Click to select a base frame.", Nothing)
    End Sub

    ''' <summary>
    ''' The same pattern as the other base frames, with the boxes tagged 0, 2, 4 and 6 mapping to
    ''' PH_36, PH_51, PH_66 and PH_81 as a Super_Panel.
    ''' </summary>
    Private Sub Ex_BaseFrame_S_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_BaseFrame_S_0.MouseDown, Ex_BaseFrame_S_2.MouseDown, Ex_BaseFrame_S_4.MouseDown, Ex_BaseFrame_S_6.MouseDown
        Dim indx As Integer
        indx = ConvertStrToInt(CType(sender, PictureBox).Tag.ToString)
        ClearFrame()
        Select Case indx
            Case 0
                cPanel(0).pHeight = cTOSPanel.PanelHeights.PH_36
            Case 2
                cPanel(0).pHeight = cTOSPanel.PanelHeights.PH_51
            Case 4
                cPanel(0).pHeight = cTOSPanel.PanelHeights.PH_66
            Case 6
                cPanel(0).pHeight = cTOSPanel.PanelHeights.PH_81
        End Select
        cPanel(0).Type = cTOSPanel.PanelTypes.Super_Panel
        SetBaseFrameInfo(cPanel(0).Type, True)
    End Sub
    Private Sub Ex_BaseFrame_S_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_BaseFrame_S_0.MouseLeave, Ex_BaseFrame_S_2.MouseLeave, Ex_BaseFrame_S_4.MouseLeave, Ex_BaseFrame_S_6.MouseLeave
        CType(sender, Control).Cursor = Cursors.Default
        Status_Text_Icon("", Nothing)
    End Sub
    Private Sub Ex_BaseFrame_S_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_BaseFrame_S_0.MouseMove, Ex_BaseFrame_S_2.MouseMove, Ex_BaseFrame_S_4.MouseMove, Ex_BaseFrame_S_6.MouseMove
        CType(sender, Control).Cursor = Cursors.Hand
        Status_Text_Icon("mouseMove to select a base frame.", Nothing)
    End Sub

    ''' <summary>
    ''' The door frame has one fixed height, PH_81, so no Tag lookup is needed.
    ''' </summary>
    Private Sub Ex_Door_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Door.MouseDown
        Call ClearFrame()
        cPanel(0).pHeight = cTOSPanel.PanelHeights.PH_81
        cPanel(0).Type = cTOSPanel.PanelTypes.Door_Panel
        SetBaseFrameInfo(cPanel(0).Type, True)
    End Sub
    Private Sub Ex_Door_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_Door.MouseLeave
        CType(sender, Control).Cursor = Cursors.Default
        Status_Text_Icon("", Nothing)
    End Sub
    Private Sub Ex_Door_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Door.MouseMove
        CType(sender, Control).Cursor = Cursors.Hand
        Status_Text_Icon("Click to select a base frame.", Nothing)
    End Sub


    ''' <summary>
    ''' Places an add-on only if the last MouseMove over this box left Stack_Ok True. Tags map as
    ''' follows: 0 gives a PH_6 AddOn, 1 a PH_15 AddOn, 2 a PH_15 AddOn_LayIn, 3 a PH_6 AddOn_PE42
    ''' and 4 a PH_15 AddOn_PE42.
    ''' </summary>
    Private Sub Ex_AddFrame_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_AddFrame_0.MouseDown, Ex_AddFrame_1.MouseDown, Ex_AddFrame_2.MouseDown, Ex_AddFrame_3.MouseDown, Ex_AddFrame_4.MouseDown
        Dim indx As Integer
        If Stack_Ok = True Then
            indx = ConvertStrToInt(CType(sender, PictureBox).Tag.ToString)
            Select Case indx
                Case 4
                    cPanel(0).AddOn_Add(cTOSPanel.PanelHeights.PH_15, cTOSPanel.PanelTypes.AddOn_PE42)
                Case 3
                    ' A six-inch add-on sets bool6InchAdded, which makes MouseMove refuse any
                    ' further add-on.
                    bool6InchAdded = True
                    cPanel(0).AddOn_Add(cTOSPanel.PanelHeights.PH_6, cTOSPanel.PanelTypes.AddOn_PE42)
                Case 2
                    cPanel(0).AddOn_Add(cTOSPanel.PanelHeights.PH_15, cTOSPanel.PanelTypes.AddOn_LayIn)
                Case 1
                    cPanel(0).AddOn_Add(cTOSPanel.PanelHeights.PH_15, cTOSPanel.PanelTypes.AddOn)
                Case 0
                    bool6InchAdded = True
                    cPanel(0).AddOn_Add(cTOSPanel.PanelHeights.PH_6, cTOSPanel.PanelTypes.AddOn)
            End Select

            AddOn_Added(indx)
            ' StackOnCount indexes the newest add-on in cPanel, so this tests the one just added;
            ' a lay-in then blocks further stacking.
            If cPanel(cPanel(0).StackOnCount).Type = cTOSPanel.PanelTypes.AddOn_LayIn Then boolLayIn = True
            strPanelTypeName = lblTotalHeight.Text
            cboTypes.Text = strPanelTypeName
            ' Clears TopTrimOption, which a top trim popup closed with no action leaves set.
            TopTrimOption = False
            ' runcatalog is held True only around CatalogView_Panel, so any CheckOkPlaceAddOn call
            ' in that window sets the default cursor instead of the hand or refusal cursor.
            runcatalog = True
            CatalogView_Panel(cPanel(0).StackOnCount, boolCatalogView, False)
            runcatalog = False
            ' Cancel set during the catalog step undoes the placement by removing the top add-on,
            ' and the flag is reset for the next click.
            If Cancel = True Then
                AddOn_Remove(cPanel(0).StackOnCount)
                Cancel = False
            End If
        End If
    End Sub

    Private Sub Ex_AddFrame_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_AddFrame_0.MouseLeave, Ex_AddFrame_1.MouseLeave, Ex_AddFrame_2.MouseLeave, Ex_AddFrame_3.MouseLeave, Ex_AddFrame_4.MouseLeave
        Status_Text_Icon("", Nothing)
    End Sub

    ''' <summary>
    ''' Decides on hover whether the add-on under the mouse may be placed, setting Stack_Ok for
    ''' MouseDown and showing a green or red status hint. The checks run top-down and the first
    ''' match wins. The first call always shows the green hint, and only refusing branches replace
    ''' it, so branches that set Stack_Ok True keep that green message.
    ''' </summary>
    Private Sub Ex_AddFrame_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_AddFrame_0.MouseMove, Ex_AddFrame_1.MouseMove, Ex_AddFrame_2.MouseMove, Ex_AddFrame_3.MouseMove, Ex_AddFrame_4.MouseMove
        Dim ToolTiptext As String = ""
        Dim indx As Integer
        indx = ConvertStrToInt(CType(sender, PictureBox).Tag.ToString)
        If Wait = False Then
            Call CheckOkPlaceAddOn(sender, True, "Click to place Add - On to the panel.")
            ' A six-inch add-on, a lay-in, or three stacked add-ons block every further add-on,
            ' whatever the frame.
            If bool6InchAdded Then
                Stack_Ok = False
                Call CheckOkPlaceAddOn(sender, Stack_Ok, "Can not place above the 16 inch Add-On.")
            ElseIf boolLayIn Then
                Stack_Ok = False
                Call CheckOkPlaceAddOn(sender, Stack_Ok, "Can not place above the Lay-In Add-On Module.")
            ElseIf cPanel(0).StackOnCount >= 3 Then
                Stack_Ok = False
                Call CheckOkPlaceAddOn(sender, Stack_Ok, "Cannot place more that 3 Add-Ons to this panel.")
            ElseIf cPanel(0).pHeight >= 231 Then
                If cPanel(0).StackOnCount >= 1 Then
                    Stack_Ok = False
                    Call CheckOkPlaceAddOn(sender, Stack_Ok, "The panel has reached the max panel height.")
                ElseIf indx = 3 Or indx = 4 Then
                    Stack_Ok = False
                    Call CheckOkPlaceAddOn(sender, Stack_Ok, "The Add-On Module - PE42 only can be applied to the 42 inches height power panel.")
                ElseIf indx = 6 Then
                    Stack_Ok = False
                    Call CheckOkPlaceAddOn(sender, Stack_Ok, "The max panel height is 96""")
                End If
            ElseIf cPanel(0).pHeight = cTOSPanel.PanelHeights.PH_72 Then '72" check
                ' On a PH_72 frame, tags 1 and 2 are refused when exactly one add-on is stacked.
                ' For example, with one add-on stacked, tag 1 is refused but tag 0 is allowed;
                ' PE42 tags are always refused here.
                If indx = 1 Or indx = 2 Or indx = 6 Then
                    If cPanel(0).StackOnCount = 1 Then
                        Stack_Ok = False
                        Call CheckOkPlaceAddOn(sender, Stack_Ok, "The max panel height is 96""")
                    Else
                        Stack_Ok = True
                    End If
                ElseIf indx = 3 Or indx = 4 Then
                    Stack_Ok = False
                    Call CheckOkPlaceAddOn(sender, Stack_Ok, "The Add-On Module - PE42 only can be applied to the 42 inches height power panel.")
                Else
                    Stack_Ok = True
                End If
            ElseIf cPanel(0).pHeight = cTOSPanel.PanelHeights.PH_66 Then '66" check
                ' On a PH_66 frame, the only test is the count: two stacked add-ons block the next
                ' one.
                If cPanel(0).StackOnCount >= 2 Then
                    Stack_Ok = False
                    Call CheckOkPlaceAddOn(sender, Stack_Ok, "The max panel height is 96""")
                Else
                    Stack_Ok = True
                End If
            ElseIf cPanel(0).pHeight = cTOSPanel.PanelHeights.PH_60 Then '60" check
                ' On a PH_60 frame, tags 1 and 2 are refused when exactly two are stacked, the
                ' PE42 tags are refused, and anything else passes.
                If indx = 1 Or indx = 2 Then
                    If cPanel(0).StackOnCount = 2 Then
                        Stack_Ok = False
                        Call CheckOkPlaceAddOn(sender, Stack_Ok, "The max panel height is 96""")
                    Else
                        Stack_Ok = True
                    End If
                ElseIf indx = 3 Or indx = 4 Then
                    Stack_Ok = False
                    Call CheckOkPlaceAddOn(sender, Stack_Ok, "The Add-On Module - PE42 only can be applied to the 42 inches height power panel.")
                Else
                    Stack_Ok = True
                End If
            ElseIf cPanel(0).pHeight = cTOSPanel.PanelHeights.PH_0 Then '0 is NOT height
                ' With a PH_0 frame the first add-on is free; after that the new add-on must suit
                ' the top one. Tags 3 and 4 need a PE42 on top, tags 0 and 1 need a plain AddOn on
                ' top, and tag 2 needs anything but a PE42. A refusal here shows an empty red
                ' message.
                If cPanel(0).StackOnCount <= 0 Then
                    Stack_Ok = True
                Else
                    Select Case indx
                        Case 3, 4
                            If cPanel(cPanel(0).StackOnCount).Type = cTOSPanel.PanelTypes.AddOn_PE42 Then
                                Stack_Ok = True
                            Else
                                Stack_Ok = False
                                Call CheckOkPlaceAddOn(sender, Stack_Ok, "")
                            End If
                        Case 0, 1
                            If cPanel(cPanel(0).StackOnCount).Type = cTOSPanel.PanelTypes.AddOn Then
                                Stack_Ok = True
                            Else
                                Stack_Ok = False
                                Call CheckOkPlaceAddOn(sender, Stack_Ok, "")
                            End If
                        Case 2
                            If cPanel(cPanel(0).StackOnCount).Type <> cTOSPanel.PanelTypes.AddOn_PE42 Then
                                Stack_Ok = True
                            Else
                                Stack_Ok = False
                                Call CheckOkPlaceAddOn(sender, Stack_Ok, "")
                            End If
                    End Select
                End If
            ElseIf indx = 3 Or indx = 4 Then
                If cPanel(0).Type = cTOSPanel.PanelTypes.Power_Panel Then
                    If cPanel(0).pHeight = cTOSPanel.PanelHeights.PH_42 Then
                        Stack_Ok = True
                    Else
                        Stack_Ok = False
                        Call CheckOkPlaceAddOn(sender, Stack_Ok, "The Add-On Module - PE42 only can be applied to the 42 inches height power panel.")
                    End If
                Else
                    Stack_Ok = False
                    Call CheckOkPlaceAddOn(sender, Stack_Ok, "The Add-On Module - PE42 only can be applied to the 42 inches height power panel.")
                End If
            ElseIf cPanel(0).pHeight = cTOSPanel.PanelHeights.PH_42 Then '42" check
                Stack_Ok = False
                Call CheckOkPlaceAddOn(sender, Stack_Ok, "The 42 inches height power panel (PE42) only accepts the Add-On Module of PXDs.")
            Else
                Stack_Ok = True
            End If
        Else
            ' While Wait is set, every add-on is refused with an empty red message.
            Stack_Ok = False
            Call CheckOkPlaceAddOn(sender, Stack_Ok, "")
        End If
    End Sub

    ''' <summary>
    ''' Shows the outcome of a placement check through the cursor and a red or green status icon.
    ''' While runcatalog is True the cursor stays at the default. Otherwise a refusal uses custom
    ''' cursor 6 and an allowed placement uses the hand.
    ''' </summary>
    Private Sub CheckOkPlaceAddOn(ByVal sender As Object, ByVal Ok As Boolean, ByVal msg As String)
        If Ok = False Then
            If runcatalog = False Then
                CType(sender, Control).Cursor = cCursors.customCursors(6)
            Else
                If runcatalog Then CType(sender, Control).Cursor = Cursors.Default
            End If
            Call Status_Text_Icon(msg, My.Resources.Button_Red)
        Else
            If runcatalog = False Then
                CType(sender, Control).Cursor = Cursors.Hand
            Else
                If runcatalog Then CType(sender, Control).Cursor = Cursors.Default
            End If
            Call Status_Text_Icon(msg, My.Resources.Button_Green)
        End If
    End Sub

    ''' <summary>
    ''' The RadioButton's Tag is an index into both Pages and Tab_Page. CheckedChanged also fires
    ''' for the radio being unchecked, so this handler resets that radio's style to Standard as well
    ''' as making the checked one Flat. BringToFront runs in both cases, and nothing happens while
    ''' Wait is set.
    ''' </summary>
    Private Sub TabG_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles TabG_0.CheckedChanged, TabG_1.CheckedChanged, TabG_2.CheckedChanged, TabG_3.CheckedChanged, _
            TabG_4.CheckedChanged, TabG_5.CheckedChanged, TabG_6.CheckedChanged, TabG_7.CheckedChanged, _
            TabG_8.CheckedChanged, TabG_9.CheckedChanged, TabG_10.CheckedChanged, TabG_11.CheckedChanged, _
            TabG_12.CheckedChanged
        If Wait = False Then
            Dim indx As Integer = ConvertStrToInt(CType(sender, RadioButton).Tag.ToString)
            With Pages(indx)
                If .Checked Then
                    .FlatStyle = FlatStyle.Flat
                Else
                    .FlatStyle = FlatStyle.Standard
                End If
            End With
            Tab_Page(indx).BringToFront()
        End If
    End Sub
    Private Sub TabG_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabG_0.MouseLeave, TabG_1.MouseLeave, TabG_2.MouseLeave, TabG_3.MouseLeave, TabG_4.MouseLeave, TabG_5.MouseLeave, TabG_6.MouseLeave, TabG_7.MouseLeave, TabG_8.MouseLeave, TabG_9.MouseLeave, TabG_10.MouseLeave, TabG_11.MouseLeave, TabG_12.MouseLeave
        CType(sender, Control).Cursor = Cursors.Default
    End Sub
    Private Sub TabG_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabG_0.MouseMove, TabG_1.MouseMove, TabG_2.MouseMove, TabG_3.MouseMove, TabG_4.MouseMove, TabG_5.MouseMove, TabG_6.MouseMove, TabG_7.MouseMove, TabG_8.MouseMove, TabG_9.MouseMove, TabG_10.MouseMove, TabG_11.MouseMove, TabG_12.MouseMove
        CType(sender, Control).Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Only when one of the Outsidepanel views is visible, any click hides the tile properties, and
    ''' a right click assigns mnuPopupPanel to pnlDesign even when the click came from one of the
    ''' labels.
    ''' </summary>
    Private Sub pnlDesign_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlDesign.MouseDown, lblOutside.MouseDown, lblInside.MouseDown
        If Outsidepanel(0).Visible Or Outsidepanel(1).Visible Then
            Call ShowTileProperties(False, 0)
            If e.Button = Windows.Forms.MouseButtons.Right Then
                pnlDesign.ContextMenuStrip = mnuPopupPanel
            End If
        End If
    End Sub
    Private Sub pnlDesign_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblOutside.MouseLeave, lblInside.MouseLeave, lblDoorSwing.MouseLeave, lblPanelType.MouseLeave, pnlDesign.MouseLeave, OutsidePanel_raceway.MouseLeave, InsidePanel_raceway.MouseLeave
        ' Resets the form's own cursor, which MouseMove set, and clears the status text and this
        ' control's tooltip.
        Me.Cursor = Cursors.Default
        Status_Text_Icon("", Nothing)
        Call SetToolTips(CType(sender, Control), "", "", System.Windows.Forms.ToolTipIcon.None)
    End Sub
    Private Sub pnlDesign_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblOutside.MouseMove, lblInside.MouseMove, lblPanelType.MouseMove, pnlDesign.MouseMove, OutsidePanel_raceway.MouseMove, InsidePanel_raceway.MouseMove
        ' The form cursor shows "No" while CtrL_Down is set and the default otherwise; the
        ' right-click hint is shown either way.
        If CtrL_Down Then
            Me.Cursor = Cursors.No
        Else
            Me.Cursor = Cursors.Default
        End If
        Call Status_Text_Icon("Right click for Options", Nothing)
    End Sub

End Class
