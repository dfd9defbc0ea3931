Imports NORLENO.TLEPAD
Imports NORLENO.mDeclare
Imports NORLENO.cTLEPanel


Partial Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The options dialog is modal, so the part number is rebuilt only after it closes and reflects
    ''' the current tile's state at that point. FindPartNumber_Tile must run before
    ''' AssignTilePartnumber and AssignTileImage, which show the stored value.
    ''' </summary>
    Private Sub mnuGlazingFinish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuGlazingFinish.Click
        Dim fOptions As frmTileOptions = New frmTileOptions
        fOptions.ShowDialog()

        cTile(IntcurrentTile).PartNumber = FindPartNumber_Tile(IntcurrentTile, ConvertTileHeight_TH_STR(cTile(IntcurrentTile).TileHeight), cTile(IntcurrentTile).Specials.sWidth)
        AssignTilePartnumber(IntcurrentTile)
        AssignTileImage(IntcurrentTile)

        ' Only GlazingFinish and the image are copied to the tile on the opposite side. Its part
        ' number is not recomputed here.
        cTile(FindTile_OppositeSide_Index(IntcurrentTile)).GlazingFinish = cTile(IntcurrentTile).GlazingFinish    'assign same tile
        AssignTileImage(FindTile_OppositeSide_Index(IntcurrentTile))

    End Sub

    Private Sub mnuPattern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPattern.Click
        Dim fOptions As frmTileOptions = New frmTileOptions
        fOptions.ShowDialog()

        cTile(IntcurrentTile).PartNumber = FindPartNumber_Tile(IntcurrentTile, ConvertTileHeight_TH_STR(cTile(IntcurrentTile).TileHeight), cTile(IntcurrentTile).Specials.sWidth)
        AssignTilePartnumber(IntcurrentTile)
        AssignTileImage(IntcurrentTile)

        'if this tile is a glazed tile, assign the same pattern to the opposite side
        Select Case cTile(IntcurrentTile).Type
            ' The pattern is mirrored to the opposite side only for these glazed types. Any other
            ' tile type keeps the opposite tile's own pattern.
            Case TLEPAD.TileTypes.Glazed, _
                TLEPAD.TileTypes.Glazed_Corridor, _
                TLEPAD.TileTypes.Double_Glazed, _
                TLEPAD.TileTypes.Architectural_Glazed, _
                TLEPAD.TileTypes.Architectural_Glazed_Corridor, _
                TLEPAD.TileTypes.Double_Architectural_Glazed, _
                TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor

                cTile(FindTile_OppositeSide_Index(IntcurrentTile)).Patterns = cTile(IntcurrentTile).Patterns    'assign same tile
                AssignTileImage(FindTile_OppositeSide_Index(IntcurrentTile))

        End Select
    End Sub

    ''' <summary>
    ''' Recomputes the part number after the dialog closes, like the glazing and pattern handlers,
    ''' but copies nothing to the opposite side.
    ''' </summary>
    Private Sub mnupowertype_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPowerType.Click
        Dim fOptions As frmTileOptions = New frmTileOptions
        fOptions.ShowDialog()

        cTile(IntcurrentTile).PartNumber = FindPartNumber_Tile(IntcurrentTile, ConvertTileHeight_TH_STR(cTile(IntcurrentTile).TileHeight), cTile(IntcurrentTile).Specials.sWidth)
        AssignTilePartnumber(IntcurrentTile)
        AssignTileImage(IntcurrentTile)

    End Sub

    Private Sub mnuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClose.Click
        Close()
    End Sub

    Private Sub mnuSIFTag1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSIFTag1.Click
        ' The menu check is the source of truth. It is toggled first, then persisted and mirrored
        ' into bool_TAG1, so the file, the menu and the flag agree.
        mnuSIFTag1.Checked = Not mnuSIFTag1.Checked

        INI_Write("Options", "TAG 1", mnuSIFTag1.Checked, strPathINI)
        bool_TAG1 = mnuSIFTag1.Checked

    End Sub

    Private Sub mnuNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNew.Click
        Menu_Click("New")
    End Sub

    Private Sub mnuGraphic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuGraphic.Click
        Menu_Click("Graph")
    End Sub

    Private Sub mnuPN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPN.Click
        Menu_Click("PN")
    End Sub
    Private Sub Menu_Click(ByVal mnuName As String)
        Select Case mnuName
            Case "Open"
                Dim fd As New OpenFileDialog()
                With fd
                    .DefaultExt = "pty"
                    .Title = "Open PTY File"
                    .FileName = ""
                    .Filter = "pty files (*.pty)|*.pty|All files (*.*)|*.*"
                    .InitialDirectory = strTheProjectPath
                    If .ShowDialog = DialogResult.OK Then
                        ' InStrRev returns 0 when ".pty" does not occur anywhere in the chosen
                        ' path, so a file picked through the "All files" filter without that
                        ' extension is ignored and nothing is loaded.
                        Dim intGetValue As Integer = InStrRev(.FileName, ".pty", -1, CompareMethod.Text)
                        If intGetValue <= 0 Then
                            Exit Sub
                        End If
                        Dim myStream As System.IO.Stream
                        myStream = .OpenFile()
                        If Not (myStream Is Nothing) Then
                            ' Load_PTY is given the file name, not the stream; the stream is
                            ' closed afterwards in either outcome of the load.
                            If Load_PTY(.FileName) Then
                                Dim i As Integer = Math.Max(InStrRev(.FileName, "\"), InStrRev(.FileName, "/"))
                                If i > 0 Then
                                    ' The type name is the text between the last backslash and the
                                    ' four-character ".pty" suffix. For "C:\P\A66.pty" (12 chars),
                                    ' InStrRev gives 5, which as a zero-based start index points
                                    ' at "A", and the length is 12 - 5 - 4 = 3, giving "A66".
                                    strPanelTypeName = New String(.FileName.ToCharArray(i, .FileName.Length - i - 4))
                                End If
                                PicturePanelType()
                            Else
                                ' A failed load resets the list selection to the first entry
                                ' instead of drawing a panel type.
                                SelectedListIndex = 0
                            End If
                            myStream.Close()
                        End If
                    End If
                End With
            ' Each toggle case flips its Boolean and then calls the matching View routine, which
            ' syncs the menu check, the toolbar button and the settings file from that Boolean.
            ' The toolbar handler and the menu handlers both route through here.
            Case "PN"
                boolViewPartNumber = (Not boolViewPartNumber)
                ViewPN()
            Case "Graph"
                boolViewImgOnTile = (Not boolViewImgOnTile)
                ViewImg()
            Case "New"
                ClearAll()
            Case "OnTop"
                boolAlwaysOnTop = (Not boolAlwaysOnTop)
                AllWaysOnTop()
            Case "StatusBar"
                boolViewStatusBar = (Not boolViewStatusBar)
                ViewStatusbar()
            Case "Help"
                Dim frmA As New frmAbout
                frmA.Show()
        End Select
    End Sub

    ''' <summary>
    ''' Returns the designer to an empty state: frames and options are cleared, side panels are
    ''' hidden, the part list is emptied, labels are zeroed and the type and specials selection is
    ''' reset.
    ''' </summary>
    Private Sub ClearAll()
        Dim I As Integer
        ClearFrame()
        ClearFrameOptions(True, True)

        ' Indexes 0 to 3 cover the four outside, inside and label controls.
        For I = 0 To 3
            Outsidepanel(I).Visible = False
            Insidepanel(I).Visible = False
            pnlLabel(I).Visible = False
            cPanel(0).Type = PanelTypes.PT_None
        Next
        lstPanelPartnumber.Items.Clear()

        ' These placeholder texts are what the panel-type handlers see in the height labels until
        ' SetBaseFrameInfo runs again.
        lblTotalHeight.Text = "000"
        lblBaseHeight.Text = "00"
        lblAddOnHeight.Text = "00"
        lblNumberOfAddOn.Text = "(0)"

        'Reset raceways
        OutsidePanel_raceway.Visible = False
        InsidePanel_raceway.Visible = False
        lblDoorSwing.Visible = False

        ' Clears the flag that colour edits set, so the emptied design starts unmarked.
        typeChanged = False
        cboTypes.Text = ""
        pnlType.Visible = False
        ' Removing the context menus means right-clicks on the type and design panels show nothing
        ' until a type is set up again.
        pnlType.ContextMenuStrip = Nothing
        pnlDesign.ContextMenuStrip = Nothing
        ' Resets the specials state so a later specials dialog does not inherit the previous width
        ' or item kind.
        mSelriliaSpecials.specialWidth = ""
        mSelriliaSpecials.MakeSpecialItem = cSelriliaSpecials.BeltaraSpecialItems.None

        ' Forces a repaint so the cleared design panel is drawn at once.
        pnlDesign.Refresh()

    End Sub

    Private Sub mnuPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPath.Click
        ShowProjectpath()
        ' The form leaves always-on-top after the path dialog; boolAlwaysOnTop itself is not
        ' changed, so the next AllWaysOnTop call reapplies the saved choice.
        Me.TopMost = False
    End Sub

    ''' <summary>Shows the project path window (frmProjectExplorer), modal.</summary>
    Private Sub ShowProjectpath()
        Dim frm As New frmProjectExplorer
        frm.ShowDialog()
    End Sub

    Private Sub mnuOnTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOnTop.Click
        Menu_Click("OnTop")
    End Sub

    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        Menu_Click("Help")
    End Sub

    Private Sub mnuStatusbar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuStatusbar.Click
        Menu_Click("StatusBar")
    End Sub

    Private Sub mnuShowTip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuShowTip.Click
        boolViewTips = (Not boolViewTips)
        ShowTips()
    End Sub

    ''' <summary>
    ''' False selects the side/level option for SIF tag 3; the colour handler below passes True.
    ''' </summary>
    Private Sub mnuSIFTag3SideLevel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSIFTag3SideLevel.Click
        sifOption_Color(False)
    End Sub

    Private Sub mnuSIFTag3Color_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSIFTag3Color.Click
        sifOption_Color(True)
    End Sub

    Private Sub mnuSIFTAG2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSIFTAG2.Click
        ' Dropping TopMost keeps the input box from being hidden behind this form; the saved
        ' preference is restored at the end.
        Me.TopMost = False

        Dim strA As String = InputBox("" & vbLf & "Enter the new SIF Tag 2 value below:", "SIF Tag 2 Value")
        ' An empty answer, which InputBox also returns on Cancel, leaves the tag untouched.
        If strA <> "" Then
            txtTag2.Text = strA
            ' Values longer than 20 characters are cut to the first 20. A 25-character entry keeps
            ' characters 0 to 19, and the second Text assignment fires TextChanged again, so
            ' strsifTag2 ends up holding the truncated text.
            If txtTag2.TextLength > 20 Then
                txtTag2.Text = strA.Substring(0, 20)
            End If
            txtTag2.Focus()
        End If

        Me.TopMost = boolAlwaysOnTop
    End Sub

    Private Sub txtTag2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTag2.TextChanged
        ' Every change to the text box, typed or set in code, is copied into the global tag value.
        strsifTag2 = txtTag2.Text
    End Sub

    Private Sub mnuRemoveTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRemoveTop.Click
        AddOn_Remove()
    End Sub

    Private Sub mnuCRemoveTop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCRemoveTop.Click
        AddOn_Remove()
    End Sub

    Private Sub mnuCClearAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCClearAll.Click
        ClearAll()
    End Sub

    Private Sub mnuRemoveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRemoveAll.Click
        RemoveAllAddOns()
    End Sub

    Private Sub mnuCRemoveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCRemoveAll.Click
        RemoveAllAddOns()
    End Sub

    Private Sub mnuClearAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClearAll.Click
        ' ClearAllTiles runs only when CheckIfTilesPlaced reports that at least one tile is
        ' placed.
        If CheckIfTilesPlaced() Then ClearAllTiles()
    End Sub

    Private Sub mnuCClearAllElements_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCClearAllElements.Click
        If CheckIfTilesPlaced() Then ClearAllTiles()
    End Sub

    Private Sub mnuProperties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuProperties.Click
        ' The panel-level properties are shown: tile properties are turned off with a placeholder
        ' index of 0, unlike the tile menu, which passes True and the current tile.
        ShowPropertyWindow(True)
        ShowTileProperties(False, 0)
    End Sub

    Private Sub mnuCProperties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCProperties.Click
        ShowPropertyWindow(True)
    End Sub

    Private Sub mnuDeleteTile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDeleteTile.Click
        ' Strays are checked only after the tile is removed, because removing a tile can leave
        ' others in a state that CheckForStrays handles.
        ClearTile(IntcurrentTile)
        CheckForStrays()
    End Sub

    Private Sub mnuTileProperties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTileProperties.Click
        ShowTileProperties(True, IntcurrentTile)
        ShowPropertyWindow(True)
    End Sub

    Private Sub mnuMakeSpecials_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMakeSpecials.Click
        ' The item kind is set before the modal specials form opens so that the form starts with
        ' Element selected; ClearAll sets it back to None.
        mSelriliaSpecials.MakeSpecialItem = cSelriliaSpecials.BeltaraSpecialItems.Element
        Dim fSpecials As frmSpecials = New frmSpecials
        fSpecials.ShowDialog()

    End Sub

    Private Sub mnuMatch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMatch.Click
        MatchInside2Outside()
    End Sub

    Private Sub mnuCMatch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCMatch.Click
        MatchInside2Outside()
    End Sub

    Private Sub mnuTileToDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuTileToDefault.Click
        ' Copies the default colour onto the current tile and derives its ACAD colour from it,
        ' then marks the type as changed.
        cTile(IntcurrentTile).ButtonColor = picStatusBarColor.BackColor
        cTile(IntcurrentTile).ACADColor = cColor.FindACAD_Color(picStatusBarColor.BackColor)
        typeChanged = True
    End Sub

    Private Sub mnuDefaultToTile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDefaultToTile.Click
        ' The reverse copy only changes the default swatch; it touches no tile and does not set
        ' typeChanged.
        picStatusBarColor.BackColor = cTile(IntcurrentTile).ButtonColor
    End Sub

    Private Sub MnuToolBar_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MnuToolBar.ItemClicked
        ' Errors in this handler are not raised. A toolbar item whose Tag is Nothing is skipped
        ' silently; any other error is reported to the user after the action.
        On Error Resume Next
        Err.Clear()
        ' Tags mostly match the keys Menu_Click expects. "Status" maps to "StatusBar", while "Tip"
        ' and "Catalog" are handled inline.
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
                boolViewTips = (Not boolViewTips)
                ShowTips()
            Case "Exit"
                Me.Close()
            Case "Catalog"
                ' The catalog view state lives on the button check. It is copied to
                ' boolCatalogView and saved at once.
                btCatalogView.Checked = Not btCatalogView.Checked
                boolCatalogView = btCatalogView.Checked
                INI_Write("Options", "Catalog View", boolCatalogView, strPathINI)
        End Select
        If Err.Number <> 0 AndAlso e.ClickedItem.Tag IsNot Nothing Then
            MsgBox("The action could not be completed: " & Err.Description)
        End If
    End Sub

    'Color Tile Editing Part-----------------------------------------------------------------------------

    Private Sub EditTileColor(ByVal LoadColor As System.Drawing.Color, ByVal EditTile As Boolean)
        ' Builds two space-separated strings from palette slots 1 to 10, one of OLE colour
        ' integers and one of upper-cased labels, and hands them to the colour picker. For
        ' example, Color.Red becomes 255 and Color.Lime becomes 65280, giving "255 65280 ...".
        Dim ColorPal_Color As String = ""
        Dim ColorPal_label As String = ""
        Dim I As Short
        TopMost = False

        For I = 1 To 10
            If ColorPal_Color = "" Then
                ColorPal_Color = System.Drawing.ColorTranslator.ToOle(ColorColor(I))
            Else
                ColorPal_Color = ColorPal_Color & " " & System.Drawing.ColorTranslator.ToOle(ColorColor(I))
            End If
        Next
        For I = 1 To 10
            If I = 1 Then
                ColorPal_label = UCase(ColorText(I))
            Else
                ColorPal_label = ColorPal_label & " " & UCase(ColorText(I))
            End If
        Next

        ' The picker returns through cColor's properties, which are read below only when
        ' OkToChangeColor is set.
        cColor.LoadColorPicker(LoadColor, ColorPal_Color, ColorPal_label)

        ' When the picker is cancelled, nothing changes except the TopMost restore at the end.
        If cColor.OkToChangeColor Then
            If EditTile Then
                ' Tile indexes 0 to 14 are scanned. Every placed tile whose colour equals the
                ' colour being replaced is recoloured, so one edit recolours all tiles that shared
                ' the old colour.
                For I = 0 To 14
                    If cTile(I).Placed Then
                        If cTile(I).ButtonColor = cColor.PreviouseColor Then
                            cTile(I).ButtonColor = cColor.ColorToChangeTo
                            cTile(I).ACADColor = cColor.FindACAD_Color(cColor.ColorToChangeTo)
                        End If
                    End If
                Next
                ' The current tile is set explicitly as well, so it changes even when it is not
                ' placed or its colour differed from PreviouseColor.
                cTile(IntcurrentTile).ButtonColor = cColor.ColorToChangeTo
                cTile(IntcurrentTile).ACADColor = cColor.FindACAD_Color(cColor.ColorToChangeTo)
            Else
                ' When EditTile is False, only the default colour swatch in the status bar
                ' changes.
                picStatusBarColor.BackColor = cColor.ColorToChangeTo
            End If
            'Finally, make the two match--------------------------------
            For I = 1 To 10
                ' The picker's palette is copied back so that slot edits made in the picker carry
                ' over to the next call.
                ColorColor(I) = cColor.ColorPal_Color(I)
                ColorText(I) = cColor.ColorPal_Label(I)
            Next

            typeChanged = True

        End If

        ' TopMost is restored from the saved preference, since it was forced off before the picker
        ' opened.
        If boolAlwaysOnTop Then
            TopMost = True
        Else
            TopMost = False
        End If

    End Sub

    Private Sub mnuPopupTile_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles mnuPopupTile.Opening
        ' The power type item is shown only for the five PowerComm tile types; every other type
        ' hides it.
        If cTile(IntcurrentTile).Type = TileTypes.Acoustic_PowerComm Or cTile(IntcurrentTile).Type = TileTypes.Fabric_PowerComm Or _
                cTile(IntcurrentTile).Type = TileTypes.Wood_PowerComm Or cTile(IntcurrentTile).Type = TileTypes.International_PowerComm Or cTile(IntcurrentTile).Type = TileTypes.Metal_PowerComm Then
            mnuPowerType.Visible = True
        Else
            mnuPowerType.Visible = False
        End If

        ' Remove specials is enabled only for a tile that already carries special settings.
        If cTile(IntcurrentTile).Specials.special Then
            munRemoveSpecials.Enabled = True
        Else
            munRemoveSpecials.Enabled = False

        End If

    End Sub

    Private Sub mnuEditColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditColor.Click
        ' Edits starting from the current tile's colour, in tile mode, so matching placed tiles
        ' are recoloured too.
        EditTileColor(cTile(IntcurrentTile).ButtonColor, True)
    End Sub

    Private Sub picStatusBarColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picStatusBarColor.Click
        ' Edits the default colour only; no tile is changed.
        EditTileColor(picStatusBarColor.BackColor, False)
    End Sub

    '### Color Tile Editing ends ---------------------------------------------------------------------

    Private Sub mnuSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSave.Click
        SaveFiles(False)

    End Sub

    Private Sub mnuSaveAs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSaveAs.Click
        SaveAs()
    End Sub

    Private Sub mnuOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOpen.Click
        Menu_Click("Open")
    End Sub

    Private Sub lstTypesList_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstTypesList.KeyDown
        Select Case e.KeyCode
            Case Keys.Delete
                DeletPanelTypeSelected(lstTypesList)
            Case Keys.Enter
                ' Enter opens only when something is selected. Double-click below calls
                ' OpenPanelTypeSelected without this check.
                If SelectedListIndex >= 0 Then
                    OpenPanelTypeSelected()
                End If
        End Select

    End Sub

    Private Sub lstTypesList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstTypesList.DoubleClick
        OpenPanelTypeSelected()
    End Sub


    Private Sub mnuCOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCOpen.Click
        ' A negative index means no list selection, so the user is told and nothing is opened.
        If SelectedListIndex < 0 Then
            MsgBox("Please select one type to open.")
            Exit Sub
        End If
        OpenPanelTypeSelected()
    End Sub

    Private Sub mnuRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRefresh.Click
        lstTypesList.Refresh()
    End Sub

    Private Sub mnuDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDelete.Click
        Dim strTheSame As String = Nothing
        Dim intCounter As Integer
        ' MultiselectedIndex refreshes the selection index. The loop reads SelectedTypes from 0 to
        ' the list's item count minus one, looking for the type currently in the designer.
        SelectedListIndex = MultiselectedIndex()
        If SelectedListIndex > 0 Then
            For intCounter = 0 To lstTypesList.Items.Count - 1
                If SelectedTypes(intCounter) = strPanelTypeName & ".pty" Then
                    strTheSame = SelectedTypes(intCounter)
                End If
            Next
        End If
        ' When the deleted set included the open type, the designer is cleared. If no match was
        ' found, strTheSame stays Nothing, which VB compares as an empty string, so it never
        ' equals a name ending in ".pty".
        If DeletPanelTypeSelected(lstTypesList) Then
            If strTheSame = strPanelTypeName & ".pty" Then ClearAll()
        End If
    End Sub

    Private Sub mnuCPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCPreview.Click
        ' The preview gets the last list index and the SelectedTypes array that MultiselectedIndex
        ' filled.
        SelectedListIndex = MultiselectedIndex()
        If SelectedListIndex > 0 Then
            SetPrintVariables(lstTypesList.Items.Count - 1, SelectedTypes)
        Else
            MsgBox("Please select panel type(s) to preview.")
        End If
    End Sub

    Private Sub mnuPrintPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPreviewPanelType.Click
        DoPrintPreview()
    End Sub

    Private Sub mnuPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPrint.Click
        DoPrint()
    End Sub
    ''' <summary>
    ''' Loads each view preference with its default and applies it through its View routine. Because
    ''' those routines also write the value back, the settings file holds every one of these keys
    ''' after startup. CBool throws if a stored value is not Boolean text.
    ''' </summary>
    Private Sub GetPanelSettings()
        boolAlwaysOnTop = CBool(INI_Read("Options", "Always On Top", strPathINI, "True"))
        AllWaysOnTop()
        boolViewStatusBar = CBool(INI_Read("Options", "Status Bar", strPathINI, "True"))
        ViewStatusbar()
        boolViewPartNumber = CBool(INI_Read("Options", "Part Number", strPathINI, "True"))
        ViewPN()
        boolViewImgOnTile = CBool(INI_Read("Options", "Tile Image", strPathINI, "False"))
        ViewImg()
        boolViewTips = CBool(INI_Read("Options", "Show Tip", strPathINI, "True"))
        ShowTips()
        ' Tag 3 defaults to colour mode when the key is missing.
        If INI_Read("Options", "TAG 3 Is Color", strPathINI, "True") = "True" Then
            sifOption_Color(True)
        Else
            sifOption_Color(False)
        End If

        ' Tag 1 defaults to an empty string, so a missing key leaves tag 1 off.
        If INI_Read("Options", "TAG 1", strPathINI, "") = "True" Then
            mnuSIFTag1.Checked = True
            bool_TAG1 = True
        Else
            mnuSIFTag1.Checked = False
            bool_TAG1 = False
        End If
        ' Catalog view is only read and applied here, not written back.
        boolCatalogView = CBool(INI_Read("Options", "Catalog View", strPathINI, "True"))
        btCatalogView.Checked = boolCatalogView
    End Sub
    ''' <summary>
    ''' Keeps the form's TopMost, the toolbar button, the menu check and the settings file in line
    ''' with boolAlwaysOnTop.
    ''' </summary>
    Private Sub AllWaysOnTop()
        Me.TopMost = boolAlwaysOnTop
        btOnTop.Checked = boolAlwaysOnTop
        mnuOnTop.Checked = boolAlwaysOnTop
        Me.TopMost = boolAlwaysOnTop
        INI_Write("Options", "Always On Top", boolAlwaysOnTop, strPathINI)
    End Sub
    Private Sub ViewStatusbar()
        mnuStatusbar.Checked = boolViewStatusBar
        btStatus.Checked = boolViewStatusBar
        StatusBar.Visible = boolViewStatusBar
        ' The form height changes with the bar, using HeightNoStatusbar or HeightStatusbar, so no
        ' blank strip is left when the bar is hidden.
        If Not boolViewStatusBar Then
            Me.Height = HeightNoStatusbar
        Else
            Me.Height = HeightStatusbar
        End If
        INI_Write("Options", "Status Bar", boolViewStatusBar, strPathINI)
    End Sub
    Private Sub ViewPN()
        btPN.Checked = boolViewPartNumber
        mnuPN.Checked = boolViewPartNumber
        INI_Write("Options", "Part Number", boolViewPartNumber, strPathINI)
        ' Every tile's part number display is reassigned so the new setting shows at once.
        AssignAllPartNumber()
    End Sub
    Private Sub ViewImg()
        btGraphic.Checked = boolViewImgOnTile
        mnuGraphic.Checked = boolViewImgOnTile
        INI_Write("Options", "Tile Image", boolViewImgOnTile, strPathINI)
        ' Every tile image is reassigned so the new setting takes effect on all tiles.
        AssignAllTileImage()
    End Sub

    Private Sub ShowTips()
        mnuShowTip.Checked = boolViewTips
        btToolTip.Checked = boolViewTips
        ' Disabling the ToolTip component turns off all its tips without removing their texts.
        ToolTip.Active = boolViewTips
        INI_Write("Options", "Show Tip", boolViewTips, strPathINI)
    End Sub

    ''' <summary>
    ''' Keeps the two tag 3 menu items mutually exclusive, sets bool_TAG3_IsColor and saves the
    ''' choice as "True" or "False" text.
    ''' </summary>
    Private Sub sifOption_Color(ByVal optionColor As Boolean)
        If Not optionColor Then
            mnuSIFTag3SideLevel.Checked = True
            mnuSIFTag3Color.Checked = False
            bool_TAG3_IsColor = False
            INI_Write("Options", "TAG 3 Is Color", "False", strPathINI)
        Else
            mnuSIFTag3Color.Checked = True
            mnuSIFTag3SideLevel.Checked = False
            bool_TAG3_IsColor = True
            INI_Write("Options", "TAG 3 Is Color", "True", strPathINI)
        End If
    End Sub

    Private Sub Ex_Standard_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles _
                                      Ex_Standard0.MouseDown, Ex_Standard1.MouseDown, Ex_Standard2.MouseDown, _
                                     Ex_Standard3.MouseDown, Ex_Standard4.MouseDown

        ' The PictureBox Tag holds "0" to "4", which selects the height. An unmatched tag leaves
        ' pHeight as it was, because ClearAll does not reset it.
        Dim index As String = (CType(sender, PictureBox).Tag.ToString)

        ' The type is saved before ClearAll, which sets cPanel(0).Type to PT_None.
        origType = cPanel(0).Type
        ClearAll()

        Select Case index
            Case "0"
                cPanel(0).pHeight = PanelHeights.PH_36
            Case "1"
                cPanel(0).pHeight = PanelHeights.PH_42
            Case "2"
                cPanel(0).pHeight = PanelHeights.PH_51
            Case "3"
                cPanel(0).pHeight = PanelHeights.PH_66
            ' Tag "4" maps to the 30 height, so the tag order is not height order.
            Case "4"
                cPanel(0).pHeight = PanelHeights.PH_30
        End Select
        cPanel(0).Type = PanelTypes.Standard

        ' The name is read from lblTotalHeight only after SetBaseFrameInfo has run, since ClearAll
        ' has just set that label to "000".
        SetBaseFrameInfo(PanelTypes.Standard, False)
        strPanelTypeName = lblTotalHeight.Text
        cboTypes.Text = strPanelTypeName

    End Sub

    ''' <summary>
    ''' Only one semi-segmented example exists, so the height is fixed at 66 rather than taken from
    ''' a tag.
    ''' </summary>
    Private Sub Ex_Semi_Segmented_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Semi_Segmented3.MouseDown
        origType = cPanel(0).Type
        ClearAll()
        cPanel(0).pHeight = PanelHeights.PH_66

        cPanel(0).Type = PanelTypes.Semi_Segmented

        ' Type and height must be set on cPanel(0) before SetBaseFrameInfo builds the frame.
        SetBaseFrameInfo(cPanel(0).Type, False)
        strPanelTypeName = lblTotalHeight.Text
        cboTypes.Text = strPanelTypeName
    End Sub

    ''' <summary>
    ''' Works like the standard handler with the same tag-to-height map, but sets the type to
    ''' Segmented.
    ''' </summary>
    Private Sub Ex_Segmented_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Segmented0.MouseDown, Ex_Segmented1.MouseDown, Ex_Segmented2.MouseDown, Ex_Segmented3.MouseDown, Ex_Segmented4.MouseDown
        Dim index As String = (CType(sender, PictureBox).Tag.ToString)

        origType = cPanel(0).Type
        ClearAll()

        Select Case index
            Case "0"
                cPanel(0).pHeight = PanelHeights.PH_36
            Case "1"
                cPanel(0).pHeight = PanelHeights.PH_42
            Case "2"
                cPanel(0).pHeight = PanelHeights.PH_51
            Case "3"
                cPanel(0).pHeight = PanelHeights.PH_66
            Case "4"
                cPanel(0).pHeight = PanelHeights.PH_30
        End Select
        cPanel(0).Type = PanelTypes.Segmented
        SetBaseFrameInfo(cPanel(0).Type, False)
        ' The name shown in the type box comes from the total height label once the frame is
        ' built.
        strPanelTypeName = lblTotalHeight.Text
        cboTypes.Text = strPanelTypeName
    End Sub

End Class
