Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Runtime.InteropServices.Marshal
Imports Microsoft.VisualBasic.ControlChars
Imports Microsoft.Win32


Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' With On Error Resume Next, a clicked item that has no Tag throws on ToString and the click
    ''' is silently ignored. The same is true of an error inside any branch. Most tags go to the
    ''' matching menu handler, but "Status" becomes "StatusBar". Tip and Catalog toggle their state
    ''' here.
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
            Case "Status"
                Menu_Click("StatusBar")
            Case "Help"
                Menu_Click("Help")
            Case "Tip"
                boolViewTips = Not boolViewTips
                ShowTips()

            Case "Exit"
                Me.Close()
            Case "Catalog"
                ' The catalog setting is stored straight away, so the next GetPanelSettings
                ' restores the checked state.
                btCatalogView.Checked = Not btCatalogView.Checked
                boolCatalogView = btCatalogView.Checked
                INI_Write("Options", "Catalog View", boolCatalogView, strPathINI)
        End Select
    End Sub

    Private Sub mnuPanelOptions_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuPanelOptions.Click
        ShowPanelOption(True)
    End Sub

    Private Sub mnuCPanel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuCPanel.Click
        ShowPanelOption(True)
    End Sub

    ''' <summary>
    ''' Shows the colour picker for either the current tile (EditTile True) or the status bar swatch
    ''' (EditTile False). The ten-entry palette goes in and comes back, so palette edits made in the
    ''' picker persist in ColorColor and ColorText.
    ''' </summary>
    Private Sub EditTileColor(ByVal LoadColor As System.Drawing.Color, ByVal EditTile As Boolean)
        Dim I As Short
        Dim LastColor, LastText As String

        LastColor = ""
        LastText = "" 'Get Color Palette Values
        ' TopMost is dropped while the picker is open and restored from boolAlwaysOnTop at the
        ' end. This happens whether or not the user accepts.
        Me.TopMost = False
        ' Palette slots run from 1 to 10. Each colour is passed as its OLE integer, separated by
        ' spaces. For example, a first slot of Red and a second of Blue start the string as "255
        ' 16711680".
        For I = 1 To 10
            If LastColor = "" Then
                LastColor = ColorTranslator.ToOle(ColorColor(I))
            Else
                LastColor = LastColor & " " & ColorTranslator.ToOle(ColorColor(I))
            End If
        Next I
        ' The labels are joined in the same slot order and upper-cased, so label N lines up with
        ' colour N.
        For I = 1 To 10
            If I = 1 Then
                LastText = UCase(ColorText(I))
            Else
                LastText = LastText & " " & UCase(ColorText(I))
            End If
        Next I


        cColor.LoadColorPicker(LoadColor, LastColor, LastText)

        If cColor.OkToChangeColor Then

            ' Every placed tile in slots 0 to 11 that still has the old colour is recoloured.
            ' Unplaced tiles keep theirs.
            If EditTile Then
                For I = 0 To 11
                    If cTile(I).Placed Then
                        If cTile(I).ButtonColor = cColor.PreviouseColor Then
                            cTile(I).ButtonColor = cColor.ColorToChangeTo
                            cTile(I).ACADColor = cColor.FindACAD_Color(cColor.ColorToChangeTo)
                        End If
                    End If
                Next I


                ' The current tile is always set, even when its colour did not match
                ' PreviouseColor.
                cTile(IntcurrentTile).ButtonColor = cColor.ColorToChangeTo
                cTile(IntcurrentTile).ACADColor = cColor.FindACAD_Color(cColor.ColorToChangeTo)

            Else
                picStatusBarColor.BackColor = cColor.ColorToChangeTo
            End If



            ' The palette is copied back only when the change is accepted. A cancelled picker
            ' leaves ColorColor and ColorText as they were.
            For I = 1 To 10
                ColorColor(I) = cColor.ColorPal_Color(I)
                ColorText(I) = cColor.ColorPal_Label(I)
            Next I
            ' Marks the panel type as modified after any accepted colour change, including a
            ' change to the status bar swatch alone.
            typeChanged = True

        End If
        If boolAlwaysOnTop Then
            Me.TopMost = True
        Else
            Me.TopMost = False
        End If

    End Sub

    Private Sub mnuEditColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuEditColor.Click
        EditTileColor(cTile(IntcurrentTile).ButtonColor, True)
    End Sub

    Private Sub ToolStripStatusLabel4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picStatusBarColor.Click
        EditTileColor(Me.picStatusBarColor.BackColor, False)
    End Sub

    Private Sub mnuSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSave.Click
        SaveFiles(False)
    End Sub

    Private Sub mnuSaveAs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuSaveAs.Click
        SaveAs()
    End Sub

    Private Sub mnuOpen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuOpen.Click
        Menu_Click("Open")
    End Sub

    Private Sub lstTypesList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstTypesList.KeyDown
        Select Case e.KeyCode
            Case Keys.Delete
                DeletPanelTypeSelected(lstTypesList)

            Case Keys.Return
                ' Return opens only when an item is selected. Delete always hands the list to
                ' DeletPanelTypeSelected.
                If SelectedListIndex >= 0 Then
                    OpenPanelTypeSelected()
                End If
        End Select


    End Sub

    Private Sub lstTypesList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstTypesList.DoubleClick
        OpenPanelTypeSelected()
    End Sub

    Private Sub mnuCOpen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuCOpen.Click

        If SelectedListIndex < 0 Then
            VB.MsgBox("Please select one type to open.", MsgBoxStyle.Information, "Open File")
        Else
            OpenPanelTypeSelected()
        End If

    End Sub

    Private Sub mnuRefresh_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuRefresh.Click
        lstTypesList.Refresh()

    End Sub

    ''' <summary>
    ''' Before deleting, checks whether the panel type now open (strPanelTypeName plus ".pty") is
    ''' among the selected files. If so, it clears the designer afterwards, so a deleted type is not
    ''' left showing.
    ''' </summary>
    Private Sub mnuDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuDelete.Click
        Dim CurrentPanelName As String = Nothing
        Dim I As Integer

        SelectedListIndex = MultiselectedIndex()

        ' The name is searched only when SelectedListIndex is above zero. Otherwise
        ' CurrentPanelName stays Nothing, which never equals the .pty name, so ClearAll is
        ' skipped.
        If SelectedListIndex > 0 Then

            ' SelectedTypes is read for every index up to the list's item count. If several
            ' entries matched, the last match would win, but all of them are the same name.
            For I = 0 To lstTypesList.Items.Count - 1
                If SelectedTypes(I) = strPanelTypeName & ".pty" Then
                    CurrentPanelName = SelectedTypes(I)
                End If
            Next I

        End If

        DeletPanelTypeSelected(lstTypesList)

        If CurrentPanelName = strPanelTypeName & ".pty" Then
            ClearAll()
        End If

    End Sub

    Private Sub mnuCPreview_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuCPreview.Click
        SelectedListIndex = MultiselectedIndex()
        If SelectedListIndex > 0 Then
            ' Passes the last list index and the SelectedTypes array so SetPrintVariables can walk
            ' the selection.
            SetPrintVariables(lstTypesList.Items.Count - 1, SelectedTypes)
        Else
            VB.MsgBox("Please select panel type to print.", MsgBoxStyle.Information, "Print Preview")
        End If
    End Sub

    Private Sub mnuPrintPreview_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuPrintPreview.Click
        DoPrintPreview()
    End Sub

    Private Sub mnuPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuPrint.Click
        DoPrint()
    End Sub

    ''' <summary>
    ''' Restores display options from the settings file. Each View method both applies its option
    ''' and writes it back, so loading also saves every default that was missing. Under Option
    ''' Strict Off, the strings read are converted implicitly to Boolean, so "True" or "False" work.
    ''' </summary>
    Private Sub GetPanelSettings()

        boolAlwaysOnTop = INI_Read("Options", "Always On Top", strPathINI, "True")
        AllWaysOnTop()

        boolViewStatusBar = INI_Read("Options", "Status Bar", strPathINI, "True")
        ViewStatusbar()

        boolViewPartNumber = INI_Read("Options", "Part Number", strPathINI, "True")
        ViewPN()

        boolViewImgOnTile = INI_Read("Options", "Fascia Image", strPathINI, "False")
        ViewImg()

        boolViewTips = INI_Read("Options", "Show Tip", strPathINI, "True")
        ShowTips()

        ' Tag 3 defaults to colour when no value is stored. TAG 1 defaults to "", so only an
        ' explicit "True" turns it on.
        If INI_Read("Options", "Tag 3 is color", strPathINI, "True") = "True" Then
            sifOption_Color(True)
        Else
            sifOption_Color(False)
        End If

        If INI_Read("Options", "TAG 1", strPathINI, "") = "True" Then
            mnuSIFTag1.Checked = True
            bool_TAG1 = True
        Else
            mnuSIFTag1.Checked = False
            bool_TAG1 = False
        End If

        ' The catalog view state is only reflected on the button here. Nothing else in this method
        ' acts on it.
        boolCatalogView = INI_Read("Options", "Catalog View", strPathINI, "True")
        btCatalogView.Checked = boolCatalogView
    End Sub

    Private Sub AllWaysOnTop()
        Me.TopMost = boolAlwaysOnTop
        Me.btOnTop.Checked = boolAlwaysOnTop
        Me.mnuOnTop.Checked = boolAlwaysOnTop
        Me.TopMost = boolAlwaysOnTop

        INI_Write("Options", "Always On Top", boolAlwaysOnTop, strPathINI)

    End Sub
    ''' <summary>
    ''' Switching the status bar resizes the window between the two stored heights, so those heights
    ''' must be set before this runs.
    ''' </summary>
    Private Sub ViewStatusbar()

        Me.mnuStatusbar.Checked = boolViewStatusBar
        btStatus.Checked = boolViewStatusBar

        Me.StatusBar.Visible = boolViewStatusBar

        If Not boolViewStatusBar Then
            Me.Height = HeightNoStatusbar
        Else
            Me.Height = HeightStatusbar
        End If
        INI_Write("Options", "Status Bar", boolViewStatusBar, strPathINI)

    End Sub
    ''' <summary>
    ''' The checks are updated and saved first, then every tile's part number is redrawn to match
    ''' boolViewPartNumber.
    ''' </summary>
    Private Sub ViewPN()
        btPN.Checked = boolViewPartNumber
        mnuPN.Checked = boolViewPartNumber
        INI_Write("Options", "Part Number", boolViewPartNumber, strPathINI)
        AssignAllPartNumber()
    End Sub
    ''' <summary>
    ''' Same pattern as ViewPN: the option is saved, then every tile image is redrawn for the new
    ''' setting.
    ''' </summary>
    Private Sub ViewImg()

        btGraphic.Checked = boolViewImgOnTile
        mnuGraphic.Checked = boolViewImgOnTile

        INI_Write("Options", "Fascia Image", boolViewImgOnTile, strPathINI)
        AssignAllTileImage()

    End Sub
    ''' <summary>
    ''' ToolTip.Active turns all tooltips on the form on or off at once, so SetToolTips calls still
    ''' run but show nothing while tips are off.
    ''' </summary>
    Private Sub ShowTips()
        mnuShowTip.Checked = boolViewTips
        btToolTip.Checked = boolViewTips
        ToolTip.Active = boolViewTips
        INI_Write("Options", "Show Tip", boolViewTips, strPathINI)
    End Sub

    ''' <summary>
    ''' Keeps the two tag 3 menu items mutually exclusive and stores the choice under the "tag 3 is
    ''' color" key.
    ''' </summary>
    Private Sub sifOption_Color(ByVal optionColor As Boolean)
        If Not optionColor Then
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

    ''' <summary>
    ''' After the modal options dialog closes, the current tile's part number is rebuilt from its
    ''' height string with "xx". The tile and its property pane are then refreshed. This runs even
    ''' if the dialog made no change.
    ''' </summary>
    Private Sub mnuPowerCommOption_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuPowerCommOption.Click
        Dim newForm As New frmPowerOptions
        newForm.ShowDialog()

        cTile(IntcurrentTile).PartNumber = FindPartNumber_Tile(IntcurrentTile, _
            ConvertTileHeight_TH_STR(cTile(IntcurrentTile).TileHeight), "xx")
        AssignTilePartnumber(IntcurrentTile)
        ShowTileProperties(True, 0)

    End Sub

    ''' <summary>
    ''' Same follow-up as the power option: the part number is recalculated and the display
    ''' refreshed once the dialog returns.
    ''' </summary>
    Private Sub mnuWhiteboardTrayOption_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuWhiteboardTrayOption.Click
        Dim newForm As New frmWhiteboardTrayOption
        newForm.ShowDialog()
        cTile(IntcurrentTile).PartNumber = FindPartNumber_Tile(IntcurrentTile, _
            ConvertTileHeight_TH_STR(cTile(IntcurrentTile).TileHeight), "xx")
        AssignTilePartnumber(IntcurrentTile)
        ShowTileProperties(True, 0)
    End Sub
    Private Sub TabG_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabG_0.CheckedChanged, _
        TabG_1.CheckedChanged, TabG_2.CheckedChanged, TabG_3.CheckedChanged, TabG_4.CheckedChanged, TabG_5.CheckedChanged, TabG_6.CheckedChanged, _
        TabG_7.CheckedChanged, TabG_8.CheckedChanged, TabG_9.CheckedChanged, TabG_10.CheckedChanged, TabG_11.CheckedChanged, TabG_12.CheckedChanged, _
        TabG_13.CheckedChanged
        ' Wait blocks tab switching while it is set. Otherwise the radio's Tag picks the page.
        If Wait Then Exit Sub
        Dim I As Integer = ConvertStrToInt(CType(sender, RadioButton).Tag.ToString)
        With Pages(I)
            ' CheckedChanged fires both for the radio losing the check and for the one gaining it.
            ' So each button's flat style follows its own Checked state, and the flat one marks
            ' the active tab.
            If .Checked Then .FlatStyle = FlatStyle.Flat Else .FlatStyle = FlatStyle.Standard
        End With

        Tab_Page(I).BringToFront()       'Show tab
    End Sub

    Private Sub TabG_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabG_0.MouseLeave, _
        TabG_1.MouseLeave, TabG_2.MouseLeave, TabG_3.MouseLeave, TabG_4.MouseLeave, TabG_5.MouseLeave, TabG_6.MouseLeave, _
        TabG_7.MouseLeave, TabG_8.MouseLeave, TabG_9.MouseLeave, TabG_10.MouseLeave, TabG_11.MouseLeave, TabG_12.MouseLeave, _
        TabG_13.MouseLeave
        CType(sender, Control).Cursor = Cursors.Default
    End Sub

    Private Sub TabG_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TabG_0.MouseMove, _
        TabG_1.MouseMove, TabG_2.MouseMove, TabG_3.MouseMove, TabG_4.MouseMove, TabG_5.MouseMove, TabG_6.MouseMove, _
        TabG_7.MouseMove, TabG_8.MouseMove, TabG_9.MouseMove, TabG_10.MouseMove, TabG_11.MouseMove, TabG_12.MouseMove, _
        TabG_13.MouseMove

        CType(sender, Control).Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Clicks on the blank design area clear the tile property view, but only once the outside
    ''' panel is showing. A right click attaches the popup menu so the context menu opens for that
    ''' same click.
    ''' </summary>
    Private Sub pnlDesign_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlDesign.MouseDown, lblInside.MouseDown
        If OutsidePanel_0.Visible Then
            ShowTileProperties(False, 0)
            If e.Button = Windows.Forms.MouseButtons.Right Then pnlDesign.ContextMenuStrip = mnuPopupPanel
        End If
    End Sub

    Private Sub pnlDesign_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlDesign.MouseMove
        If CtrL_Down Then
            Me.Cursor = Cursors.No
        Else
            Me.Cursor = Cursors.Default
        End If
        ' The hint is rewritten on every mouse move over the design area.
        Status_Text_Icon("Right click for Options", Nothing)
    End Sub

    Private Sub cboTypes_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles cboTypes.MouseMove
        ' Names under 20 characters get the usage hint. Longer names show the full name as the
        ' tooltip text instead.
        If cboTypes.Text.Length < 20 Then
            SetToolTips(CType(sender, Control), "Click to change panel type name.", "", System.Windows.Forms.ToolTipIcon.None)
        Else
            SetToolTips(CType(sender, Control), cboTypes.Text, "", System.Windows.Forms.ToolTipIcon.None)
        End If
    End Sub

    Private Sub cboTypes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTypes.Click
        ' Moves the caret to the end of the text. SendKeys queues the keystroke, so it is handled
        ' after the click completes.
        System.Windows.Forms.SendKeys.Send("{END}")
    End Sub

    ''' <summary>
    ''' The drop-down list is rebuilt on every open as the total height text followed by a letter
    ''' from A to Z (codes 65 to 90). For example, a label reading "48" gives "48A" through "48Z".
    ''' The list is empty when the outside panel is hidden.
    ''' </summary>
    Private Sub cboTypes_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTypes.DropDown
        Dim I As Integer
        Dim TypeName As String = Me.cboTypes.Text
        cboTypes.Items.Clear()
        If OutsidePanel_0.Visible Then
            For I = 65 To 90
                cboTypes.Items.Add(Me.lblTotalHeight.Text & Chr(I))
            Next I
        End If
        ' The typed text is put back after the list is cleared and refilled, so opening the list
        ' does not lose the name.
        Me.cboTypes.Text = TypeName
    End Sub

    Private Sub cboTypes_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboTypes.KeyDown
        ' This only posts a status message. The key itself is not cancelled, so the length limit
        ' is not enforced here.
        If cboTypes.Text.Length >= 20 Then
            Status_Text_Icon("Panel type name cannot be longer than 20 characters.", Nothing)
        End If
    End Sub

    Private Sub txtPanelTypeDiscription_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPanelTypeDescription.MouseLeave
        SetToolTips(CType(sender, Control), "", "", System.Windows.Forms.ToolTipIcon.None)
    End Sub

    ''' <summary>
    ''' Each edit is stored in cPanel(0) immediately. Making btnSaveType the AcceptButton lets Enter
    ''' save the type.
    ''' </summary>
    Private Sub txtPanelTypeDiscription_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPanelTypeDescription.TextChanged
        Me.AcceptButton = btnSaveType
        cPanel(0).TypeDescription = Me.txtPanelTypeDescription.Text
    End Sub

    Private Sub txtPanelTypeDiscription_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtPanelTypeDescription.MouseMove
        SetToolTips(CType(sender, Control), txtPanelTypeDescription.Text, "", System.Windows.Forms.ToolTipIcon.None)
    End Sub

    Private Sub cboTypes_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTypes.MouseLeave
        Status_Text_Icon("", Nothing)
        SetToolTips(CType(sender, Control), "", "", System.Windows.Forms.ToolTipIcon.None)
    End Sub

    ''' <summary>
    ''' Rewriting Text in upper case keeps strPanelTypeName upper case whatever the user typed, so
    ''' names later built from it, such as the .pty name in mnuDelete, use the same case.
    ''' </summary>
    Private Sub cboTypes_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTypes.TextChanged
        cboTypes.Text = UCase(cboTypes.Text)
        strPanelTypeName = cboTypes.Text
    End Sub

    Private Sub cboTypes_TextUpdate(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTypes.TextUpdate
        Me.AcceptButton = btnSaveType
        ' Sets Save as the Enter target after typing. The queued END key puts the caret back at
        ' the end, after the upper-case rewrite in TextChanged.
        System.Windows.Forms.SendKeys.Send("{END}")
    End Sub

    Private Sub fraSave_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles fraSave.MouseMove
        ShowPropertyWindow(False)
    End Sub

    Private Sub fraPanelInfo_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles fraPanelInfo.MouseMove
        ShowPropertyWindow(True)
    End Sub

    Private Sub lblPanelOut_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblPanelOut0.MouseDown, lblPanelOut1.MouseDown
        ' The label's Tag gives the panel index stored in selectedPanelIndex. ShowPanelColorOption
        ' reads the ON options from that index.
        selectedPanelIndex = ConvertStrToInt(CType(sender, Label).Tag.ToString)
    End Sub

    Private Sub outsidePic_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles outsidePic_0.MouseDown, outsidePic_1.MouseDown
        selectedPanelIndex = ConvertStrToInt(CType(sender, PictureBox).Tag.ToString)
    End Sub

    ''' <summary>
    ''' Builds the tooltip text and returns it. The text is either the top trim definition or the
    ''' panel's sifdata description, followed by a header, a dashed separator, and one
    ''' OptionsOnToolTip entry per frame and line.
    ''' </summary>
    Private Function ShowPanelColorOption(ByVal index As Integer, ByVal sender As Object, _
        Optional ByVal Title As String = "", Optional ByVal isTopTrim As Boolean = False) As String
        '  display any ON options that apply to the selected panel
        'also applies to internal frames
        Dim frame, line As Integer
        Dim OptionsFrame, returnStr As String
        OptionsFrame = OptionsOnToolTip(1, "Option", "Description")
        OptionsFrame = OptionsFrame & "-----------------------------------------------------"
        ' For the top trim, a special part number and description replace the standard
        ' TopTrimOption description when SpecialTopTrim.special is set.
        If isTopTrim Then

            'top trim definition & on tooltips
            If cPanel(0).SpecialTopTrim.special Then
                returnStr = cPanel(0).SpecialTopTrim.sPartnumber & Chr(13) & _
                            cPanel(0).SpecialTopTrim.sPartDescription & Chr(13) & _
                            Chr(13)
            Else
                returnStr = cPanel(0).TopTrimOption.PD & Chr(13) & Chr(13)
            End If


            returnStr = returnStr & OptionsFrame & Chr(13)
            ' With no G table frames, the result is just the description plus the header. When
            ' frames exist but no option is ON, the whole text becomes empty, so the tooltip shows
            ' nothing.
            If cPanel(0).TopTrim_Gtable_Counter > 0 Then
                If cPanel(0).TopTrimON_Counter > 0 Then
                    'determine if frame has some ON options and also list ON options associated with frame
                    For frame = 1 To cPanel(0).TopTrim_Gtable_Counter
                        ' TopTrimON_Level(frame) gives how many ON lines frame has, and those
                        ' lines are read from ONs and ODs at (frame, line). Frames are numbered
                        ' from 1.
                        For line = 1 To cPanel(0).TopTrimON_Level(frame)
                            returnStr = returnStr & OptionsOnToolTip( _
                                cPanel(0).TopTrimON_Counter, _
                                cPanel(0).TopTrimOption.ONs(frame, line), _
                                cPanel(0).TopTrimOption.ODs(frame, line))
                        Next line
                    Next frame
                Else
                    returnStr = ""
                End If
            End If
        Else
            'panel definition & on tooltips
            returnStr = cPanel(index).sifdata.PD & Chr(13) & Chr(13)
            returnStr = returnStr & OptionsFrame & Chr(13)
            ' The description comes from cPanel(index), but the frames and ON options come from
            ' cPanel(selectedPanelIndex). The two only agree when index equals the panel last
            ' clicked.
            If cPanel(selectedPanelIndex).GTable_Counter > 0 Then
                If cPanel(selectedPanelIndex).FrameON_Counter > 0 Then
                    'determine if frame has some ON options and also list ON options associated with frame
                    For frame = 1 To cPanel(selectedPanelIndex).GTable_Counter
                        For line = 1 To cPanel(selectedPanelIndex).FrameON_Level(frame)
                            returnStr = returnStr & OptionsOnToolTip( _
                                cPanel(selectedPanelIndex).FrameON_Counter, _
                                    cPanel(selectedPanelIndex).sifdata.ONs(frame, line), _
                                    cPanel(selectedPanelIndex).sifdata.ODs(frame, line))
                        Next line
                    Next frame
                Else
                    returnStr = ""
                End If
            End If
        End If
        ' The text is shown with the Title and an info icon, and also returned to the caller.
        SetToolTips(CType(sender, Control), returnStr, Title, _
            System.Windows.Forms.ToolTipIcon.Info)
        Status_Text_Icon("Right click for Options", Nothing)
        Return returnStr
    End Function

    Private Sub ToolStripStatusLabel4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picStatusBarColor.MouseMove
        ' Hovering the colour swatch titles the status bar tooltip with no body text.
        SetToolTips(Me.StatusBar, "", "Default Fabric Color", System.Windows.Forms.ToolTipIcon.None)
    End Sub

    Private Sub lblTopCap_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblToptrim.MouseDown, picTopTrimOption.MouseDown

        ' Records that the click came from the top trim. Nothing in this handler resets the flag.
        TopTrimOption = True
        ' A left click opens the options directly. Any other button attaches the popup menu to
        ' both top trim controls.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ShowPanelOption(True)
        Else
            lblToptrim.ContextMenuStrip = mnuPopupPanel
            picTopTrimOption.ContextMenuStrip = mnuPopupPanel
        End If
    End Sub

    Private Sub lblTopCap_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblToptrim.MouseLeave, picTopTrimOption.MouseLeave
        Status_Text_Icon("", Nothing)

    End Sub

    Private Sub lblTopCap_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblToptrim.MouseMove
        Dim str As String = "  - Right click to change top trim type; left click for more options."
        ' Only the T top trim gets the "Top Trim" prefix. Any other value leaves the message
        ' starting with "  - ".
        Select Case cPanel(0).TopTrim
            Case cBELROLIOPanel.TopTrims.T
                str = "Top Trim " & str
        End Select
        Status_Text_Icon(str, Nothing)
    End Sub

End Class
