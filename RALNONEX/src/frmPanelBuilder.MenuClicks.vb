Imports System
Imports System.IO
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "Vars"

#End Region


    ''' <summary>
    ''' Records the tile under the pointer in the shared IntcurrentTile, which the tile popup menu
    ''' and its handlers (delete, properties, color, power, configuration) then act on. With a
    ''' left-button drag under way and Ctrl up the tile is moved; with Ctrl up and no drag the
    ''' status bar shows a right-click hint; with Ctrl down the cursor comes from
    ''' InsertStatus(False).
    ''' </summary>
    Private Sub cTile_MouseMove( _
        ByVal sender As Object, _
        ByVal e As System.Windows.Forms.MouseEventArgs) Handles Riepad0.MouseMove, Riepad1.MouseMove, Riepad2.MouseMove, Riepad3.MouseMove, Riepad4.MouseMove, Riepad5.MouseMove, Riepad6.MouseMove, Riepad7.MouseMove, Riepad8.MouseMove, Riepad9.MouseMove, Riepad10.MouseMove, Riepad11.MouseMove, Riepad12.MouseMove, Riepad13.MouseMove, Riepad14.MouseMove, Riepad15.MouseMove, Riepad16.MouseMove, Riepad17.MouseMove, Riepad18.MouseMove, Riepad19.MouseMove, Riepad20.MouseMove

        ' Updated on every move, even when no drag is under way, so a later right click targets
        ' the last tile hovered.
        IntcurrentTile = CType(sender, RIEPAD).Index

        ' All three conditions must hold; holding Ctrl during a drag stops the moving without
        ' clearing Dragging, and releasing it lets the move resume.
        If Dragging And e.Button = Windows.Forms.MouseButtons.Left And CtrL_Down = False Then
            TileMouseMove(IntcurrentTile)
        ElseIf CtrL_Down = False Then
            Me.Cursor = cCursors.customCursors(1)
            ' Complete decides only which hint text the status bar shows.
            If cTile(IntcurrentTile).Complete = False Then
                Status_Text_Icon("Option Incomplete. Right click for Options", Nothing)
            Else
                Status_Text_Icon("Right click for changing options", Nothing)
            End If
        Else
            Me.Cursor = InsertStatus(False)
        End If

    End Sub

    ''' <summary>
    ''' Ends a drag on the tile last recorded by the MouseMove handler, not on sender. Dragging is
    ''' cleared after TileMouseUp, so that routine runs while the drag state is still set; with Ctrl
    ''' held the release is ignored and Dragging stays True.
    ''' </summary>
    Private Sub cTile_MouseUp( _
         ByVal sender As Object, _
         ByVal e As System.Windows.Forms.MouseEventArgs) Handles Riepad0.MouseUp, Riepad1.MouseUp, Riepad2.MouseUp, Riepad3.MouseUp, Riepad4.MouseUp, Riepad5.MouseUp, Riepad6.MouseUp, Riepad7.MouseUp, Riepad8.MouseUp, Riepad9.MouseUp, Riepad10.MouseUp, Riepad11.MouseUp, Riepad12.MouseUp, Riepad13.MouseUp, Riepad14.MouseUp, Riepad15.MouseUp, Riepad16.MouseUp, Riepad17.MouseUp, Riepad18.MouseUp, Riepad19.MouseUp, Riepad20.MouseUp

        If Dragging And CtrL_Down = False Then
            TileMouseUp(IntcurrentTile, True)
            Dragging = False
        End If

    End Sub

    Private Sub mnuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClose.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' The checkmark flips first, so both the INI value and the mirrored field receive the new
    ''' state.
    ''' </summary>
    Private Sub mnuSIFTag1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSIFTag1.Click
        ' make a boolean variable and if false then false if true then true
        mnuSIFTag1.Checked = Not mnuSIFTag1.Checked
        INI_Write("Options", "TAG 1", mnuSIFTag1.Checked, strPathINI)
        bool_TAG1 = mnuSIFTag1.Checked
    End Sub

#Region "File Options Events"

    Private Sub mnuNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNew.Click
        Menu_Click("New")
    End Sub

    Private Sub mnuGraphic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuGraphic.Click
        Menu_Click("Graph")
    End Sub

    Private Sub mnuPN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPN.Click
        Menu_Click("PN")
    End Sub

    ''' <summary>
    ''' Shared dispatcher for menu and toolbar commands keyed by the strings "Open", "PN", "Graph",
    ''' "New", "OnTop", "StatusBar" and "Help". Any other key falls through the Select and does
    ''' nothing. The toggle cases flip a field first and then call the routine that applies it.
    ''' </summary>
    Private Sub Menu_Click(ByVal mnuName As String)
        Dim intTypePos As Integer
        Dim intSlashPos As Integer
        Dim SelFile As OpenFileDialog
        Dim input As Stream

        Select Case mnuName
            Case "Open"
                SelFile = New OpenFileDialog()

                With SelFile
                    .DefaultExt = "pty"
                    .Title = "Open PTY File"
                    .FileName = ""
                    .Filter = "pty files (*.pty)|*.pty|All files (*.*)|*.*"
                    .InitialDirectory = strTheProjectPath
                    If .ShowDialog() = DialogResult.OK Then
                        ' InStrRev returns a 1-based position or 0; the check only needs ".pty" to
                        ' occur somewhere in the chosen path, and when it is absent the command
                        ' exits without loading.
                        intTypePos = InStrRev(.FileName, ".pty", -1, CompareMethod.Text)
                        If intTypePos > 0 Then
                            ' This stream is only tested for Nothing and then closed; the loading
                            ' itself goes through Load_PTY with the file name.
                            input = .OpenFile
                            If Not (input Is Nothing) Then

                                If Load_PTY(.FileName) Then
                                    ' The 1-based slash position equals the 0-based index of the
                                    ' first character after it, and the length drops the
                                    ' 4-character extension. Example: "C:\proj\abc.pty" has 15
                                    ' characters with the last slash at 8, so 15 - 8 - 4 = 3
                                    ' characters are taken from index 8, giving "abc".
                                    intSlashPos = InStrRev(.FileName.Replace("/"c, "\"c), "\")
                                    If intSlashPos > 0 Then
                                        strPanelTypeName = New String(.FileName.ToCharArray(intSlashPos, .FileName.Length - intSlashPos - 4))
                                    End If
                                    ' A path with no backslash leaves the previous
                                    ' strPanelTypeName in place before the picture is drawn.
                                    PicturePanelType()
                                Else
                                    ' On a failed load the list selection index is set to 0 and
                                    ' the panel picture is not redrawn.
                                    SelectedListIndex = 0
                                End If

                                input.Close()

                            End If
                        Else
                            Exit Sub
                        End If
                    End If
                End With

            Case "PN"
                boolViewPartNumber = Not boolViewPartNumber

                ViewPN()

            Case "Graph"
                boolViewImgOnTile = Not boolViewImgOnTile

                ViewImg()

            Case "New"
                ' Clears the frame and its options before SetPanelUp builds the new panel;
                ' typeChanged is reset last, so whatever those steps left in it, a new panel
                ' starts as unchanged.
                ClearFrame()
                ClearFrameOptions()

                SetPanelUp()
                'preparing to compair for save
                typeChanged = False

            Case "OnTop"
                boolAlwaysOnTop = Not boolAlwaysOnTop

                AllWaysOnTop()

            Case "StatusBar"
                boolViewStatusBar = Not boolViewStatusBar

                ViewStatusbar()

            Case "Help"
                Dim frm As New frmAbout

                frm.ShowDialog()

        End Select
    End Sub

#End Region

    ''' <summary>
    ''' After the modal project explorer closes, the form's topmost state is restored from the
    ''' always-on-top option.
    ''' </summary>
    Private Sub mnuPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPath.Click
        Dim frm As New frmProjectExplorer

        frm.ShowDialog()
        'this TopMost code is should be into the form proc in Visual Basic 6.0 but does not have this event
        Me.TopMost = boolAlwaysOnTop

    End Sub

#Region "Options Events"

    Private Sub mnuOnTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOnTop.Click
        Menu_Click("OnTop")
    End Sub

    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        Menu_Click("Help")
    End Sub

    Private Sub mnuStatusbar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuStatusbar.Click
        Menu_Click("StatusBar")
    End Sub

    ''' <summary>
    ''' Same toggle as the toolbar's "Tip" button; ShowTips runs after the flag flips.
    ''' </summary>
    Private Sub mnuShowTip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuShowTip.Click
        boolViewTips = Not boolViewTips

        ShowTips()
    End Sub
#End Region

    ''' <summary>
    ''' Handles mnuSIFTag3SideLevel and passes False to sifOption_Color; the paired color item below
    ''' passes True, so both choices go through that one routine.
    ''' </summary>
    Private Sub mnuSIFTag3SideLevel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSIFTag3SideLevel.Click

        sifOption_Color(False)

    End Sub

    Private Sub mnuSIFTag3Color_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSIFTag3Color.Click

        sifOption_Color(True)

    End Sub

    ''' <summary>
    ''' Prompts for SIF Tag 2 with TopMost off so the input box is not held beneath the form. An
    ''' empty reply, which InputBox also returns on Cancel, leaves the value unchanged.
    ''' </summary>
    Private Sub mnuSIFTAG2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSIFTAG2.Click
        Dim str As String
        TopMost = False
        str = InputBox(vbLf & "Enter the new SIF Tag 2 value below:", "SIF Tag 2 Value")
        If str <> "" Then
            txtTag2.Text = str
            ' Each Text assignment raises TextChanged, so strsifTag2 follows both the full and the
            ' cut value. Example: a 25-character entry is stored, then replaced by its first 20
            ' characters.
            If txtTag2.TextLength > 20 Then
                txtTag2.Text = str.Substring(0, 20)
            End If
            txtTag2.Focus()
        End If
        TopMost = boolAlwaysOnTop
    End Sub

    Private Sub txtTag2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTag2.TextChanged
        strsifTag2 = txtTag2.Text
    End Sub

    ''' <summary>
    ''' True when panel 0 has at least one stacked add-on; no other panel is checked. Both the
    ''' Options menu and the panel popup use it to enable their remove add-on items.
    ''' </summary>
    Private Function FoundAddOn() As Boolean

        If cPanel(0).StackOnCount > 0 Then
            FoundAddOn = True
        Else
            FoundAddOn = False
        End If

    End Function

#Region "Add On Options"

    ''' <summary>
    ''' Passes the current stack count as the argument; the item is enabled only when that count is
    ''' above zero, so it is at least 1 when reached from the menu.
    ''' </summary>
    Private Sub mnuRemoveTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRemoveTop.Click
        AddOn_Remove(cPanel(0).StackOnCount)
    End Sub

    Private Sub mnuCRemoveTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCRemoveTop.Click
        AddOn_Remove(cPanel(0).StackOnCount)
    End Sub

    ''' <summary>
    ''' The Options menu and popup versions of remove all both call RemoveAllAddOns.
    ''' </summary>
    Private Sub mnuRemoveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRemoveAll.Click
        RemoveAllAddOns()
    End Sub

    Private Sub mnuCRemoveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCRemoveAll.Click
        RemoveAllAddOns()
    End Sub

    ''' <summary>
    ''' CheckIfTilesPlaced is tested again here even though the same test already disables the item,
    ''' so the clear never runs with no tiles placed.
    ''' </summary>
    Private Sub mnuClearAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClearAll.Click
        If CheckIfTilesPlaced() Then
            ClearAllInsetScreens()
        End If
    End Sub

    Private Sub mnuCClearAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCClearAll.Click
        If CheckIfTilesPlaced() Then
            ClearAllInsetScreens()
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Recomputes the Enabled states every time the menu opens, so nothing else has to keep these
    ''' items in step with the add-on count or the placed tiles.
    ''' </summary>
    Private Sub mnuOptions_DropDownOpened(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOptions.DropDownOpened
        If FoundAddOn Then
            mnuRemoveTop.Enabled = True
            mnuRemoveAll.Enabled = True
        Else
            mnuRemoveTop.Enabled = False
            mnuRemoveAll.Enabled = False
        End If

        If CheckIfTilesPlaced() Then
            mnuClearAll.Enabled = True
        Else
            mnuClearAll.Enabled = False
        End If

    End Sub


    ''' <summary>
    ''' Popup counterpart of the Options menu handler, applying the same two tests to the popup's
    ''' own items.
    ''' </summary>
    Private Sub mnuPopupPanel_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles mnuPopupPanel.Opening
        If FoundAddOn Then
            mnuCRemoveTop.Enabled = True
            mnuCRemoveAll.Enabled = True
        Else
            mnuCRemoveTop.Enabled = False
            mnuCRemoveAll.Enabled = False
        End If

        If CheckIfTilesPlaced() Then
            mnuCClearAll.Enabled = True
        Else
            mnuCClearAll.Enabled = False
        End If

    End Sub

#Region "Properties Events"

    ''' <summary>
    ''' Opens the property window, then calls ShowTileProperties with False and index 0; the tile
    ''' command below calls the same two routines in the other order, with True and the current
    ''' tile.
    ''' </summary>
    Private Sub mnuProperties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuProperties.Click

        ShowPropertyWindow(True)
        ShowTileProperties(False, 0)

    End Sub

    Private Sub mnuCProperties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCProperties.Click

        ShowPropertyWindow(True)

    End Sub

    ''' <summary>
    ''' Clears the tile last hovered, then CheckForStrays runs over the changed layout.
    ''' </summary>
    Private Sub mnuDeleteTile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDeleteTile.Click

        ClearTile(IntcurrentTile)
        CheckForStrays()

    End Sub

    Private Sub mnuTileProperties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTileProperties.Click

        ShowTileProperties(True, IntcurrentTile)
        ShowPropertyWindow(True)

    End Sub

    ''' <summary>
    ''' Sets the popup items from the type and height of the tile last hovered. Power change is for
    ''' service beams only, configuration change for whiteboards and accessories. Insert is enabled
    ''' for any beam or any tile of height TH_20: a fabric tile at TH_20, for example, gets Insert
    ''' but neither change item.
    ''' </summary>
    Private Sub mnuPopupTile_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles mnuPopupTile.Opening

        If cTile(IntcurrentTile).Type = RIEPAD.Types.Service_Beam Then
            mnuChangeSBPower.Enabled = True
            mnuChangeWhiteboardCnfg.Enabled = False
        ElseIf (cTile(IntcurrentTile).Type = RIEPAD.Types.Whiteboard Or cTile(IntcurrentTile).Type = RIEPAD.Types.Accessory) Then
            mnuChangeWhiteboardCnfg.Enabled = True
            mnuChangeSBPower.Enabled = False
        Else
            mnuChangeSBPower.Enabled = False
            mnuChangeWhiteboardCnfg.Enabled = False
        End If
        If cTile(IntcurrentTile).Type = RIEPAD.Types.Beam Then
            mnuInsertTile.Enabled = True
            'Bug178
        ElseIf cTile(IntcurrentTile).TileHeight = RIEPAD.Heights.TH_20 Then
            mnuInsertTile.Enabled = True
            'end bug178
        Else
            mnuInsertTile.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' UseSpecialName is set before the input form opens and is not reset here. Once the form
    ''' closes, the part number is looked up again for the current tile at its own height with "xx",
    ''' and then AssignTilePartnumber is called for that tile.
    ''' </summary>
    Private Sub mnuInputSpecial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuInput.Click
        UseSpecialName = True

        Dim frmSpecialName As New frmInput

        frmSpecialName.ShowDialog()
        'This is the special name requested
        cTile(IntcurrentTile).PartNumber = FindPartNumber_Tile(IntcurrentTile, ConvertTileHeight_TH_STR(cTile(IntcurrentTile).TileHeight), "xx")

        AssignTilePartnumber(IntcurrentTile)

    End Sub

    ''' <summary>
    ''' Copies the default color onto the tile last hovered.
    ''' </summary>
    Private Sub mnuTileToDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTileToDefault.Click
        cTile(IntcurrentTile).ButtonColor = picStatusBarColor.BackColor
        'Fix the save changes and Save as issue
        typeChanged = True
    End Sub

    ''' <summary>
    ''' Copies the tile's color into the default; typeChanged is not set, since no tile changes.
    ''' </summary>
    Private Sub mnuDefaultToTile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDefaultToTile.Click
        picStatusBarColor.BackColor = cTile(IntcurrentTile).ButtonColor
    End Sub
#End Region

    '--AutoBeam Option
    Private Sub mnuAutoBeam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAutoBeam.Click

        'insert beams automatically
        bool_AutoBeam = mnuAutoBeam.Checked
        INI_Write("Options", "AutoBeam", bool_AutoBeam, strPathINI)

    End Sub

    ''' <summary>
    ''' The menu and popup items both call ClearAllBeams.
    ''' </summary>
    Private Sub mnuClearAllBeam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClearAllBeam.Click

        ClearAllBeams()

    End Sub

    Private Sub mnuCClearAllBeam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCClearAllBeam.Click

        ClearAllBeams()

    End Sub

#Region "Change Beam / Whiteboard"

    ''' <summary>
    ''' Shows frmPlaceBeam modally, then applies SBMPower to the current tile and to the tile
    ''' FindPad_OppositeSide_Idx pairs with it, so both faces become service beams with the same
    ''' power. On each tile, type and power are set before the part number lookup, and the image is
    ''' assigned before Refresh repaints it.
    ''' </summary>
    Private Sub mnuChangeSBPower_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuChangeSBPower.Click
        Dim IntOtherTile As Integer

        Dim frmMain As New frmPlaceBeam

        frmMain.ShowDialog()

        With cTile(IntcurrentTile)
            .ServiceBeamPower = SBMPower
            .Type = RIEPAD.Types.Service_Beam
            .PartNumber = FindPartNumber_Tile(IntcurrentTile, ConvertTileHeight_TH_STR(.TileHeight), "xx")
            AssignTilePartnumber(IntcurrentTile)
            AssignTileImage(IntcurrentTile)
            .Refresh()
        End With

        ' The opposite tile gets the same steps as the current one, including its own part number
        ' lookup.
        IntOtherTile = FindPad_OppositeSide_Idx(IntcurrentTile)

        With cTile(IntOtherTile)
            .ServiceBeamPower = SBMPower
            .Type = RIEPAD.Types.Service_Beam
            .PartNumber = FindPartNumber_Tile(IntOtherTile, ConvertTileHeight_TH_STR(.TileHeight), "xx")
            AssignTilePartnumber(IntOtherTile)
            AssignTileImage(IntOtherTile)
            .Refresh()
        End With

    End Sub

    ''' <summary>
    ''' The opposite tile index is found before any dialog opens, and the chosen configuration
    ''' decides what both faces become. WF or AF keeps the current tile a whiteboard or accessory
    ''' and turns the opposite tile into Fabric with the same configuration; WW or AA gives both
    ''' faces the same type. Any other configuration value is only stored on the current tile.
    ''' </summary>
    Private Sub mnuChangeWhiteboardCnfg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuChangeWhiteboardCnfg.Click

        Dim IntOtherTile As Integer

        IntOtherTile = FindPad_OppositeSide_Idx(IntcurrentTile)

        If cTile(IntcurrentTile).Type = RIEPAD.Types.Whiteboard Then
            Dim frmMain As New frmWhiteboardCnfg
            frmMain.ShowDialog()
            With cTile(IntcurrentTile)
                ' WhiteboardOption is read after frmWhiteboardCnfg closes.
                .WConfiguration = WhiteboardOption
                If .WConfiguration = RIEPAD.WhiteboardConfigurations.WF Then

                    If .Type = RIEPAD.Types.Whiteboard Then

                        .PartNumber = FindPartNumber_Tile(IntcurrentTile, ConvertTileHeight_TH_STR(.TileHeight), "xx")
                        AssignTilePartnumber(IntcurrentTile)
                        .Refresh()

                        cTile(IntOtherTile).Type = RIEPAD.Types.Fabric
                        cTile(IntOtherTile).WConfiguration = RIEPAD.WhiteboardConfigurations.WF
                        ' Inside the With block .TileHeight is the current tile's height, so the
                        ' opposite tile's part number is looked up with that height, not its own.
                        cTile(IntOtherTile).PartNumber = FindPartNumber_Tile(IntOtherTile, ConvertTileHeight_TH_STR(.TileHeight), "xx")
                        AssignTilePartnumber(IntOtherTile)
                        AssignTileImage(IntOtherTile)
                        cTile(IntOtherTile).Refresh()

                    ElseIf .Type = RIEPAD.Types.Fabric Then
                        .Type = RIEPAD.Types.Whiteboard
                        .PartNumber = FindPartNumber_Tile(IntcurrentTile, ConvertTileHeight_TH_STR(.TileHeight), "xx")
                        AssignTilePartnumber(IntcurrentTile)
                        AssignTileImage(IntcurrentTile)
                        .Refresh()

                        cTile(IntOtherTile).Type = RIEPAD.Types.Fabric
                        cTile(IntOtherTile).WConfiguration = RIEPAD.WhiteboardConfigurations.WF
                        cTile(IntOtherTile).PartNumber = FindPartNumber_Tile(IntOtherTile, ConvertTileHeight_TH_STR(.TileHeight), "xx")
                        AssignTilePartnumber(IntOtherTile)
                        AssignTileImage(IntOtherTile)
                        cTile(IntOtherTile).Refresh()

                    End If

                ' WW makes the opposite face a whiteboard too, carrying the same configuration.
                ElseIf .WConfiguration = RIEPAD.WhiteboardConfigurations.WW Then

                    If .Type = RIEPAD.Types.Whiteboard Then

                        .PartNumber = FindPartNumber_Tile(IntcurrentTile, ConvertTileHeight_TH_STR(.TileHeight), "xx")
                        .Refresh()
                        AssignTilePartnumber(IntcurrentTile)
                        AssignTileImage(IntcurrentTile)

                        cTile(IntOtherTile).Type = RIEPAD.Types.Whiteboard
                        cTile(IntOtherTile).WConfiguration = RIEPAD.WhiteboardConfigurations.WW
                        cTile(IntOtherTile).PartNumber = FindPartNumber_Tile(IntOtherTile, ConvertTileHeight_TH_STR(.TileHeight), "xx")
                        AssignTilePartnumber(IntOtherTile)
                        AssignTileImage(IntOtherTile)
                        cTile(IntOtherTile).Refresh()

                    ElseIf .Type = RIEPAD.Types.Fabric Then
                        .Type = RIEPAD.Types.Whiteboard
                        .PartNumber = FindPartNumber_Tile(IntcurrentTile, ConvertTileHeight_TH_STR(.TileHeight), "xx")
                        .Refresh()
                        AssignTilePartnumber(IntcurrentTile)
                        AssignTileImage(IntcurrentTile)

                        cTile(IntOtherTile).Type = RIEPAD.Types.Whiteboard
                        cTile(IntOtherTile).WConfiguration = RIEPAD.WhiteboardConfigurations.WW
                        cTile(IntOtherTile).PartNumber = FindPartNumber_Tile(IntOtherTile, ConvertTileHeight_TH_STR(.TileHeight), "xx")
                        AssignTilePartnumber(IntOtherTile)
                        AssignTileImage(IntOtherTile)
                        cTile(IntOtherTile).Refresh()

                    End If

                End If

            End With
        ElseIf cTile(IntcurrentTile).Type = RIEPAD.Types.Accessory Then
            'accessory
            Dim frmMain As New frmAccessoryCnfg
            ' AccessoryOption is read once the modal dialog closes.
            frmMain.ShowDialog()
            With cTile(IntcurrentTile)
                .AConfiguration = AccessoryOption
                ' AF pairs the accessory with a Fabric back and AA puts an accessory on both
                ' faces; as in the whiteboard branch, the opposite tile's part number uses the
                ' current tile's height.
                If .AConfiguration = RIEPAD.AccessoryConfigurations.AF Then

                    If .Type = RIEPAD.Types.Accessory Then

                        .PartNumber = FindPartNumber_Tile(IntcurrentTile, ConvertTileHeight_TH_STR(.TileHeight), "xx")
                        AssignTilePartnumber(IntcurrentTile)
                        AssignTileImage(IntcurrentTile)
                        .Refresh()

                        cTile(IntOtherTile).Type = RIEPAD.Types.Fabric
                        cTile(IntOtherTile).AConfiguration = RIEPAD.AccessoryConfigurations.AF
                        cTile(IntOtherTile).PartNumber = FindPartNumber_Tile(IntOtherTile, ConvertTileHeight_TH_STR(.TileHeight), "xx")
                        AssignTilePartnumber(IntOtherTile)
                        AssignTileImage(IntOtherTile)
                        cTile(IntOtherTile).Refresh()

                    ElseIf .Type = RIEPAD.Types.Fabric Then

                        .Type = RIEPAD.Types.Accessory
                        .PartNumber = FindPartNumber_Tile(IntcurrentTile, ConvertTileHeight_TH_STR(.TileHeight), "xx")
                        AssignTilePartnumber(IntcurrentTile)
                        AssignTileImage(IntcurrentTile)
                        .Refresh()

                        cTile(IntOtherTile).Type = RIEPAD.Types.Fabric
                        cTile(IntOtherTile).AConfiguration = RIEPAD.AccessoryConfigurations.AF
                        cTile(IntOtherTile).PartNumber = FindPartNumber_Tile(IntOtherTile, ConvertTileHeight_TH_STR(.TileHeight), "xx")
                        AssignTilePartnumber(IntOtherTile)
                        AssignTileImage(IntOtherTile)
                        cTile(IntOtherTile).Refresh()

                    End If

                ElseIf .AConfiguration = RIEPAD.AccessoryConfigurations.AA Then

                    If .Type = RIEPAD.Types.Accessory Then

                        .PartNumber = FindPartNumber_Tile(IntcurrentTile, ConvertTileHeight_TH_STR(.TileHeight), "xx")

                        .Refresh()
                        AssignTilePartnumber(IntcurrentTile)
                        AssignTileImage(IntcurrentTile)

                        cTile(IntOtherTile).Type = RIEPAD.Types.Accessory
                        cTile(IntOtherTile).AConfiguration = RIEPAD.AccessoryConfigurations.AA
                        cTile(IntOtherTile).PartNumber = FindPartNumber_Tile(IntOtherTile, ConvertTileHeight_TH_STR(.TileHeight), "xx")
                        AssignTilePartnumber(IntOtherTile)
                        AssignTileImage(IntOtherTile)
                        cTile(IntOtherTile).Refresh()

                    ElseIf .Type = RIEPAD.Types.Fabric Then

                        .Type = RIEPAD.Types.Accessory
                        .PartNumber = FindPartNumber_Tile(IntcurrentTile, ConvertTileHeight_TH_STR(.TileHeight), "xx")
                        .Refresh()
                        AssignTilePartnumber(IntcurrentTile)
                        AssignTileImage(IntcurrentTile)

                        cTile(IntOtherTile).Type = RIEPAD.Types.Accessory
                        cTile(IntOtherTile).AConfiguration = RIEPAD.AccessoryConfigurations.AA
                        cTile(IntOtherTile).PartNumber = FindPartNumber_Tile(IntOtherTile, ConvertTileHeight_TH_STR(.TileHeight), "xx")
                        AssignTilePartnumber(IntOtherTile)
                        AssignTileImage(IntOtherTile)
                        cTile(IntOtherTile).Refresh()

                    End If

                End If

            End With

        End If

    End Sub

#End Region

    ''' <summary>
    ''' Routes toolbar clicks by each button's Tag text; most tags reuse Menu_Click keys, though
    ''' "Status" maps to "StatusBar". Because of On Error Resume Next, errors raised in this handler
    ''' or the routines it calls are not reported to the user.
    ''' </summary>
    Private Sub MnuToolBar_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MnuToolBar.ItemClicked
        On Error Resume Next
        Select Case e.ClickedItem.Tag.ToString()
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
                'this is for the menu tips
                ShowTips()
            Case "Exit"
                Me.Close()
            Case "Catalog"
                ' The button's check is toggled here, then copied to boolCatalogView and saved to
                ' the INI file so the choice persists.
                btCatalogView.Checked = Not btCatalogView.Checked
                boolCatalogView = btCatalogView.Checked
                INI_Write("Options", "Catalog View", boolCatalogView, strPathINI)
        End Select
    End Sub

#Region "Panel Options Events"

    ''' <summary>
    ''' The menu and popup panel items both call ShowPanelOption(True).
    ''' </summary>
    Private Sub mnuPanelOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPanelOptions.Click

        ShowPanelOption(True)

    End Sub

    Private Sub mnuCPanel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCPanel.Click

        ShowPanelOption(True)

    End Sub

#End Region

#Region "Color Events"

    ''' <summary>
    ''' Opens the color picker on LoadColor and applies the result either to tiles (EditTile True)
    ''' or to the default color in the status bar. The ten palette colors go in as a space-separated
    ''' string of OLE color numbers, and the ten labels as a space-separated upper-case string.
    ''' After an accepted change the picker's palette is copied back, so edits made there persist.
    ''' </summary>
    Private Sub EditTileColor(ByVal LoadColor As System.Drawing.Color, ByVal EditTile As Boolean)
        'get color array from color management object
        'this is to get color array in the goot form as ole color array for the proc
        Dim i As Short
        Dim ColArry As String
        Dim ColLblArry As String

        'make no logical sense to do this only because no matter what
        ColArry = ""
        ColLblArry = ""
        TopMost = False

        For i = 1 To 10
            If ColArry = "" Then
                ' ToOle gives the color as a BGR integer; for example pure red (255, 0, 0) becomes
                ' 255. The first entry has no leading space.
                ColArry = System.Drawing.ColorTranslator.ToOle(ColorColor(i))
            Else
                ColArry = ColArry & " " & System.Drawing.ColorTranslator.ToOle(ColorColor(i))
            End If
        Next

        For i = 1 To 10
            If i = 1 Then
                ColLblArry = UCase(ColorText(i))
            Else
                ColLblArry = ColLblArry & " " & UCase(ColorText(i))
            End If
        Next
        'the New Proc call for color 
        cColor.LoadColorPicker(LoadColor, ColArry, ColLblArry)

        If cColor.OkToChangeColor Then
            'then assign to the tiles
            If EditTile Then
                ' Recolors every placed tile, indexes 0 to 20, whose color equals the picker's
                ' previous color, so all tiles sharing that color change together.
                ' System.Drawing.Color equality also compares whether a color is named, so a named
                ' color and an ARGB color of the same value do not match.
                For i = 0 To 20
                    If cTile(i).Placed Then
                        If cTile(i).ButtonColor = cColor.PreviouseColor Then
                            cTile(i).ButtonColor = cColor.ColorToChangeTo
                        End If
                    End If
                Next
                'added 08072008
                cTile(IntcurrentTile).ButtonColor = cColor.ColorToChangeTo
                ' The current tile gets the new color even if it did not match the previous one,
                ' and PlacedColor is set to match.
                cTile(IntcurrentTile).PlacedColor = cTile(IntcurrentTile).ButtonColor
            Else
                ' In this mode only the default color changes; no tile is touched.
                picStatusBarColor.BackColor = cColor.ColorToChangeTo
            End If
            'the color to change to should go back to color array
            For i = 1 To 10

                ' Palette slots 1 to 10 are read back from the picker, colors and labels alike.
                ColorColor(i) = cColor.ColorPal_Color(i)
                'added 08132008
                ColorText(i) = cColor.ColorPal_Label(i)

            Next
            'changing Tile Color
            typeChanged = True
        End If

        ' TopMost was turned off for the picker and is restored from the always-on-top option.
        If boolAlwaysOnTop Then
            TopMost = True
        Else
            TopMost = False
        End If
    End Sub

    Private Sub mnuEditColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditColor.Click
        EditTileColor(cTile(IntcurrentTile).ButtonColor, True)
    End Sub

    Private Sub picStatusBarColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picStatusBarColor.Click
        EditTileColor(picStatusBarColor.BackColor, False)
    End Sub

#End Region

    ''' <summary>
    ''' The Save, Save As and Open menu items reach the same routines as the toolbar buttons.
    ''' </summary>
    Private Sub mnuSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSave.Click

        SaveFiles(False)

    End Sub

    Private Sub mnuSaveAs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSaveAs.Click

        SaveAs()

    End Sub

    Private Sub mnuOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOpen.Click

        Menu_Click("Open")

    End Sub

    ''' <summary>
    ''' Delete removes the selected types through DeletPanelTypeSelected; Enter opens the selection
    ''' only when SelectedListIndex is above -1.
    ''' </summary>
    Private Sub lstTypesList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstTypesList.KeyDown

        Select Case e.KeyCode
            Case 46   'delete
                DeletPanelTypeSelected(lstTypesList)
            Case 13   'Enter
                If SelectedListIndex > -1 Then
                    OpenTypeselected()
                End If
        End Select

    End Sub

    ''' <summary>
    ''' A double click calls OpenTypeselected with no selection check, unlike Enter and the popup
    ''' Open item.
    ''' </summary>
    Private Sub lstTypesList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstTypesList.DoubleClick

        OpenTypeselected()

    End Sub

    Private Sub mnuCOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCOpen.Click

        ' With no selection, a message box asks the user to pick one instead of opening.
        If SelectedListIndex > -1 Then
            OpenTypeselected()
        Else
            MsgBox("Please select one type to open.", MsgBoxStyle.Information, "Open File")
        End If

    End Sub

    Private Sub mnuRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRefresh.Click

        ' Refresh repaints the list box; it does not reload its items.
        lstTypesList.Refresh()

    End Sub

    ''' <summary>
    ''' Deletes the selected types and, when the panel currently loaded is among them, resets the
    ''' editor exactly as New does, clearing typeChanged so the removed panel counts as unchanged.
    ''' </summary>
    Private Sub mnuDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDelete.Click
        Dim strLoadedTypeFile As String
        Dim i As Integer

        strLoadedTypeFile = Nothing

        ' The name match runs only when MultiselectedIndex returns more than 0; otherwise
        ' strLoadedTypeFile stays Nothing and the reset below cannot happen.
        SelectedListIndex = MultiselectedIndex()

        If SelectedListIndex > 0 Then
            For i = 0 To lstTypesList.Items.Count - 1
                ' Compares each SelectedTypes entry, up to the list's item count, with the loaded
                ' panel name plus ".pty".
                If SelectedTypes(i) = strPanelTypeName & ".pty" Then
                    strLoadedTypeFile = SelectedTypes(i)
                End If
            Next
        End If

        ' The loaded name is matched before deletion runs.
        DeletPanelTypeSelected(lstTypesList)

        'complebed the revers name
        If strLoadedTypeFile = strPanelTypeName & ".pty" Then
            'subprogramming name
            ClearFrame()
            ClearFrameOptions()

            SetPanelUp()
            'preparing to compair for save
            typeChanged = False

        End If

    End Sub

#Region "Print Preview 8/11/2008 Event"

    ''' <summary>
    ''' Preview receives the last list index and SelectedTypes only when MultiselectedIndex returns
    ''' more than 0; otherwise the user is asked to select a type.
    ''' </summary>
    Private Sub mnuCPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCPreview.Click

        SelectedListIndex = MultiselectedIndex()

        If SelectedListIndex > 0 Then

            SetPrintVariables(lstTypesList.Items.Count - 1, SelectedTypes)

        Else
            MsgBox("Please select panel type to print.", MsgBoxStyle.Information, "Print Preview")
            Exit Sub

        End If

    End Sub

    ''' <summary>
    ''' The Print Preview and Print menu items call the same routines as the toolbar buttons.
    ''' </summary>
    Private Sub mnuPrintPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPrintPreview.Click

        DoPrintPreview()

    End Sub

    Private Sub mnuPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPrint.Click

        DoPrint()

    End Sub

#End Region

End Class
