Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills a panel's frame options (isFrame True) or its top trim options (False) with a single
    ''' placeholder row, so the tooltip shows one entry instead of nothing. Counters become 1 and
    ''' the arrays are re-dimensioned to (1,1) because ShowPanelColorOption loops 1-based up to
    ''' those counters. A special part gets the Complete image and blank ON and OD entries;
    ''' otherwise the row reads "??" and the image becomes Incomplete.
    ''' </summary>
    Private Sub IncompleteOptions(ByVal isFrame As Boolean, _
                                  ByVal Index As Integer)

        With cPanel(Index)
            If Not isFrame Then
                ' Top Trim
                '--
                .TopTrimON_Counter = 1
                .TopTrim_Gtable_Counter = 1

                ' The top trim description always carries the fixed 36"w width suffix.
                .TopTrimOption.PD = strPanelToptrimDesc & " 36""w"

                ' ReDim without Preserve discards any options read earlier, so the placeholder
                ' fully replaces them.
                ReDim .TopTrimON_Level(1)
                ReDim .TopTrimOption.ONs(1, 1)
                ReDim .TopTrimOption.ODs(1, 1)
                ReDim .TopTrimOption.OGs(1, 1)
                ReDim .TopTrimOption.OLs(1, 1)

                ' Level 1 for group 1 makes the tooltip's inner loop run exactly once.
                .TopTrimON_Level(1) = 1
                .TopTrimOption.OGs(1, 1) = ""
                .TopTrimOption.OLs(1, 1) = ""

                ' For a special top trim, ONs and ODs keep their freshly re-dimensioned empty
                ' entries and TopTrimOptionComplete is left unchanged.
                If Not .SpecialTopTrim.special Then
                    .TopTrimOption.ONs(1, 1) = "??"
                    .TopTrimOption.ODs(1, 1) = "INCOMPLETE OPTIONS"
                    .TopTrimOptionComplete = False
                    picTopTrimOption.Image = My.Resources.Incomplete
                Else
                    picTopTrimOption.Image = My.Resources.Complete
                End If

            Else
                .FrameON_Counter = 1
                .GTable_Counter = 1


                ' The description is built from the panel's type and height string, with "36"
                ' passed as the width.
                .sifdata.PD = _
                        PanelDescriptionToolTip(cPanel(Index).Type, _
                                                cPanel(Index).pHeightSTR, "36")

                ' Panel
                '----
                ReDim .FrameON_Level(1)
                ReDim .sifdata.ONs(1, 1)
                ReDim .sifdata.ODs(1, 1)
                ReDim .sifdata.OGs(1, 1)
                ReDim .sifdata.OLs(1, 1)

                .FrameON_Level(1) = 1
                ' Complete is cleared before the special test. A special panel sets it again
                ' below, so the import colouring pass, which repaints the picture from Complete,
                ' keeps it Complete.
                .Complete = False

                .sifdata.OGs(1, 1) = ""
                .sifdata.OLs(1, 1) = ""

                If .Special.special Then
                    .Complete = True
                    outsidePic(Index).Image = My.Resources.Complete
                Else
                    .sifdata.ONs(1, 1) = "??"
                    .sifdata.ODs(1, 1) = "INCOMPLETE OPTIONS"
                    .Complete = False
                    outsidePic(Index).Image = My.Resources.Incomplete
                End If
            End If
        End With
    End Sub

    Private Sub mnuCatalogView_Panel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCatalogView_Panel.Click
        ' Opens the catalog view for whichever panel the mouse handlers last stored in
        ' selectedPanelIndex.
        CatalogView_Panel(selectedPanelIndex, True, True)
    End Sub

    Private Sub mnuCatalogView_Tile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCatalogView_Tile.Click

        ' The final flag passed to GetCatalogReader is True only when the current tile already has
        ' options.
        If cTile(IntcurrentTile).TileON_Counter > 0 Then
            GetCatalogReader(IntcurrentTile, cTile(IntcurrentTile).PartNumber, "36", _
                             False, False, True)
        Else
            GetCatalogReader(IntcurrentTile, cTile(IntcurrentTile).PartNumber, "36", _
                             False, False, False)
        End If

        ' Checked again after the reader returns, so a tile that still has no options ends up
        ' marked incomplete.
        If cTile(IntcurrentTile).TileON_Counter <= 0 Then cTile(IntcurrentTile).Complete = False

    End Sub

    Private Sub lblPanelOut_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblPanelOut1.MouseDown, lblPanelOut2.MouseDown, lblPanelOut3.MouseDown, lblPanelOut4.MouseDown, lblPanelOut0.MouseDown
        ' The label's Tag must hold the panel index; CType throws if the Tag cannot be converted
        ' to Integer.
        selectedPanelIndex = CType(CType(sender, Label).Tag, Integer)
    End Sub

    Private Sub outsidePic_MouseDown(ByVal sender As System.Object, ByVal e As MouseEventArgs) Handles outsidePic_1.MouseDown, outsidePic_2.MouseDown, outsidePic_3.MouseDown, outsidePic_4.MouseDown, outsidePic_0.MouseDown
        TopTrimOption = False
        selectedPanelIndex = CType(CType(sender, PictureBox).Tag, Integer)
    End Sub

    ''' <summary>
    ''' Builds and shows the option tooltip. It starts with the part number and description for
    ''' special parts, or the PD text otherwise, followed by a header. It then adds one
    ''' OptionsOnToolTip row per option, walking groups c from 1 to the group counter and rows d
    ''' from 1 to that group's level. The top trim branch always reads cPanel(0); the other branch
    ''' reads cPanel(selectedPanelIndex). Returns the text it set.
    ''' </summary>
    Private Function ShowPanelColorOption(ByVal index As Integer, _
                                          ByVal sender As Object, _
                                          Optional ByVal Title As String = "", _
                                          Optional ByVal isTopTrim As Boolean = False) As String

        Dim toolString As String
        Dim c As Integer, d As Integer
        ' The header is formatted by the same OptionsOnToolTip call as the option rows, with 1 as
        ' the counter, and is then underlined with dashes.
        Dim header As String = OptionsOnToolTip(1, "Option", "Description")
        header = header & _
        "-----------------------------------------------------"

        If isTopTrim Then
            If cPanel(0).SpecialTopTrim.special Then
                toolString = cPanel(0).SpecialTopTrim.sPartnumber & vbCr & _
                            cPanel(0).SpecialTopTrim.sPartDescription & vbCr & vbCr
            Else
                toolString = cPanel(0).TopTrimOption.PD & vbCr & vbCr
            End If

            toolString = toolString & header & vbCr

            With cPanel(0)
                ' When the group counter is 0, the text keeps the description and header with no
                ' rows.
                If .TopTrim_Gtable_Counter > 0 Then
                    If .TopTrimON_Counter > 0 Then
                        ' Example: after IncompleteOptions, both counters are 1 and level(1) is 1,
                        ' so exactly one "??" / "INCOMPLETE OPTIONS" row is added.
                        For c = 1 To .TopTrim_Gtable_Counter
                            For d = 1 To .TopTrimON_Level(c)
                                toolString = toolString & _
                                    OptionsOnToolTip(.TopTrimON_Counter, .TopTrimOption.ONs(c, d), _
                                                     .TopTrimOption.ODs(c, d))
                            Next
                        Next
                    Else
                        ' Groups exist but no options do, so the whole text becomes empty,
                        ' description included.
                        toolString = ""
                    End If
                End If
            End With
        Else
            With cPanel(selectedPanelIndex)
                If .Special.special Then
                    toolString = .Special.sPartnumber & vbCr & _
                          .Special.sPartDescription & vbCr & vbCr
                Else
                    toolString = .sifdata.PD & vbCr & vbCr
                End If

                toolString = toolString & header & vbCr

                If .GTable_Counter > 0 Then
                    If .FrameON_Counter > 0 Then
                        For c = 1 To .GTable_Counter
                            For d = 1 To .FrameON_Level(c)
                                toolString = toolString & _
                                    OptionsOnToolTip(.FrameON_Counter, .sifdata.ONs(c, d), _
                                                     .sifdata.ODs(c, d))
                            Next
                        Next
                    Else
                        toolString = ""
                    End If
                End If
            End With
        End If

        ' The tooltip is attached to the control that raised the event, with Title as its heading.
        SetToolTips(sender, toolString, Title, ToolTipIcon.Info)

        Status_Text_Icon("Right click for Options", Nothing)

        Return toolString
    End Function

    ''' <summary>
    ''' Adds one ListView row: the first string becomes the item and each further string a subitem,
    ''' in order. With no extra strings the loop runs from 0 to -1 and adds none.
    ''' </summary>
    Private Sub ListViewMakeRow( _
    ByVal lvw As ListView, _
    ByVal item_title As String, _
    ByVal ParamArray subitem_titles() As String)
        Dim new_item As ListViewItem = lvw.Items.Add(item_title)
        For i As Integer = subitem_titles.GetLowerBound(0) To _
                           subitem_titles.GetUpperBound(0)
            new_item.SubItems.Add(subitem_titles(i))
        Next i
    End Sub

    ''' <summary>
    ''' Adds to cPanel(0) the add-on panel described by row r of PanelAddOnData. The add-on type
    ''' comes from column 1 and the height from column 2.
    ''' </summary>
    Private Sub ImportingAddOnFrame(ByVal r As Integer)

        Dim theType As String = PanelAddOnData(1, r)
        Dim theHeight As String = Trim(PanelAddOnData(2, r))

        ' A missing type ends the call before any add-on is made or the 30-inch flag is touched.
        If theType Is Nothing Then Exit Sub

        ' Order matters: "TPXL" and "TPXD" both contain "TPX", so they must be tested before plain
        ' "TPX". The binary compare makes every match case-sensitive.
        If InStr(theType, "TPXL", CompareMethod.Binary) > 0 Then
            ' A lay-in add-on is always added at PH_15, whatever column 2 holds.
            cPanel(0).AddOn_Add(cTALNEDORPanel.PanelHeights.PH_15, _
                                cTALNEDORPanel.PanelTypes.AddOn_LayIn)
            AddOn_Added(3)

        ElseIf InStr(theType, "TPXD", CompareMethod.Binary) > 0 Then
            ' Heights are compared as trimmed strings. "15" and "06" map to PH_15 and PH_6; any
            ' other value, such as "30", "6" or blank, falls to PH_30.
            If theHeight = "15" Then
                cPanel(0).AddOn_Add(cTALNEDORPanel.PanelHeights.PH_15, _
                                    cTALNEDORPanel.PanelTypes.AddOn_TPM42)
                AddOn_Added(4)
            ElseIf theHeight = "06" Then
                cPanel(0).AddOn_Add(cTALNEDORPanel.PanelHeights.PH_6, _
                                    cTALNEDORPanel.PanelTypes.AddOn_TPM42)
                AddOn_Added(5)
            Else
                cPanel(0).AddOn_Add(cTALNEDORPanel.PanelHeights.PH_30, _
                                    cTALNEDORPanel.PanelTypes.AddOn_TPM42)
                AddOn_Added(6)
            End If

        ElseIf InStr(theType, "TPX", CompareMethod.Binary) > 0 Then
            If theHeight = "15" Then
                cPanel(0).AddOn_Add(cTALNEDORPanel.PanelHeights.PH_15, _
                                    cTALNEDORPanel.PanelTypes.AddOn)
                AddOn_Added(1)
            ElseIf theHeight = "06" Then
                cPanel(0).AddOn_Add(cTALNEDORPanel.PanelHeights.PH_6, _
                                    cTALNEDORPanel.PanelTypes.AddOn)
                AddOn_Added(0)
            Else
                cPanel(0).AddOn_Add(cTALNEDORPanel.PanelHeights.PH_30, _
                                    cTALNEDORPanel.PanelTypes.AddOn)
                AddOn_Added(2)
            End If
        End If

        ' Only an exact "30" sets bool30inchadded, so a blank height adds a PH_30 add-on above yet
        ' clears the flag. This also runs when no type pattern matched.
        If theHeight = "30" Then
            bool30inchadded = True
        Else
            bool30inchadded = False
        End If

    End Sub

    ''' <summary>
    ''' Imports one panel type from a chosen .mdb file. It loads the panel types and lets the user
    ''' pick one in frmImporting. For the chosen name it rebuilds the frame, top trim, tiles and
    ''' add-ons from the data tables and saves. Finally it repaints the completion images and
    ''' switches tabs. Any exception is shown in a message box, and the cursor and Wait are reset
    ''' after the Try on a normal finish or an exception.
    ''' </summary>
    Private Sub mnuImport_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) Handles mnuImport.Click
        Try

            Dim OpenFileDialogBox1 As New OpenFileDialog()

            With OpenFileDialogBox1
                .DefaultExt = "mdb"
                .Title = "Open mdb file for importing panel types"
                .FileName = ""
                .Filter = "mdb files (*. mdb) |*.mdb|All files (*.*)|*.*"
                ' Opens in the folder of the previous import, which is updated below.
                .InitialDirectory = strTheMDBPath
            End With

            If OpenFileDialogBox1.ShowDialog = DialogResult.OK Then
                If OpenFileDialogBox1.FileName <> "" Then

                    ' The chosen name must contain ".mdb" (in any case). Otherwise
                    ' importFileName is cleared and nothing is imported.
                    Dim FilePosition As Integer = _
                        InStrRev(OpenFileDialogBox1.FileName, ".mdb", -1, CompareMethod.Text)

                    If FilePosition > 0 Then

                        Dim c As Integer, r As Integer, idx As Integer, _
                            tries As Integer, slashPosition As Integer
                        importFileName = OpenFileDialogBox1.FileName

                        slashPosition = Math.Max(InStrRev(importFileName, "\"), InStrRev(importFileName, "/"))
                        ' Remembers the folder for the next dialog. For "C:\data\types.mdb",
                        ' slashPosition is 8 and Substring(0, 7) gives "C:\data".
                        strTheMDBPath = importFileName.Substring(0, slashPosition - 1)

                        ' Replaces the shared data module, so every later table read in this
                        ' import comes from this file.
                        cXpressPanelTypeData.DataModule = New cXpressPanelTypeData(importFileName)

                        dsPanelTypes = cXpressPanelTypeData.DataModule.GetPanelTypes
                        ' tableRows("panelTypes") gives the number of types; zero ends the import
                        ' with an error box.
                        Dim panelTypesCount As Integer = tableRows("panelTypes")

                        If panelTypesCount > 0 Then
                            Dim ImportPanelSelectDlg As New frmImporting
                            ' After the modal selection dialog closes, the choice is read back
                            ' from ImportPanelTypeIndex and Cancel.
                            ImportPanelSelectDlg.ShowDialog()
                            ImportPanelSelectDlg.Dispose()

                        Else
                            MsgBox("No panel type found in file - '" & _
                                   importFileName & "'", MsgBoxStyle.Critical, _
                                   "Importing panel types")
                            ' Exit Sub skips the reset after the Try, so the cursor is restored
                            ' here.
                            Me.Cursor = Cursors.Default
                            Exit Sub
                        End If

                        If ImportPanelTypeIndex < 0 Or Cancel Then
                            ' Cancel is reset before leaving so the next import is not treated as
                            ' cancelled.
                            Cancel = False
                            Exit Sub
                        End If

                        Status_Text_Icon("Importing panel type...", My.Resources.Button_Green)
                        Me.Cursor = Cursors.WaitCursor
                        ' Wait stays True until the reset after the Try block.
                        Wait = True

                        ' Get number of rows in Selected table in dataset
                        Dim RowCountPanelElement As Integer = _
                            tableRows("TypeElements")
                        Dim RowCountAddOnFrame As Integer = _
                            tableRows("AddOnPanels")

                        ' Scans rows 0 to ImportPanelTypeIndex and imports only rows whose
                        ' selected name matches column 0 of PanelFrameData. Each match starts from
                        ' ClearAll, so a later match replaces an earlier one.
                        For tries = 0 To ImportPanelTypeIndex
                            If ImportPanelTypeName(tries) = PanelFrameData(0, tries) Then
                                ClearAll()

                                ' Get the data for the frame
                                ImportingPanelFrame(tries)
                                ' Options are read after the frame. When none arrive,
                                ' IncompleteOptions inserts the placeholder row.
                                ImportingPanelFrameOptions(tries)

                                If cPanel(0).FrameON_Counter = 0 Then _
                                IncompleteOptions(True, 0)

                                ' Top trim options follow the same pattern and get a placeholder
                                ' when the counter stays 0.
                                ImportingToptrimOptions(tries)

                                If cPanel(0).TopTrimON_Counter = 0 Then _
                                IncompleteOptions(False, 0)
                                ' Tiles are cleared before the element rows are read, so only
                                ' tiles of this type end up flagged Imported.
                                ClearAllTiles()

                                'Add in the panel elements for the right type
                                For c = 0 To RowCountPanelElement - 1
                                    ' Element rows match on the type name in column 0, and each
                                    ' match is handed to ImportingElementType.
                                    If ImportPanelTypeName(tries) = _
                                    PanelElementData(0, c) Then _
                                    ImportingElementType(c)
                                Next

                                ' Base frame info and the option label are set after the elements
                                ' and before the add-ons.
                                SetBaseFrameInfo(cPanel(0).Type, True)
                                SetPanelOptionLabel()

                                'If there are add on panels then...
                                If RowCountAddOnFrame > 0 Then

                                    'Find the add on panels of this panel type
                                    For r = 0 To RowCountAddOnFrame - 1
                                        ' Add-on rows match on column 0. The option check after
                                        ' them uses the add-on's slot, cPanel(0).StackOnCount,
                                        ' where ImportingAddOnPanelOptions wrote its options.
                                        If ImportPanelTypeName(tries) = PanelAddOnData(0, r) Then
                                            ImportingAddOnFrame(r)
                                            ImportingAddOnPanelOptions(tries, r)
                                            If cPanel(cPanel(0).StackOnCount).FrameON_Counter = 0 Then _
                                            IncompleteOptions(True, cPanel(0).StackOnCount)
                                        End If
                                    Next
                                End If

                                ' All 15 tile slots are checked. Only slots flagged Imported are
                                ' snapped into place, with placeholder options when they have
                                ' none.
                                For idx = 0 To 14
                                    With cTile(idx)
                                        If .Imported Then ' if a tile is going to be imported


                                            If .TileON_Counter = 0 Then

                                                IncompleteOptions_Tile(idx)

                                            End If

                                            SnapTileIntoPlace(idx, .PanelLocation) 'snaps the tile into place

                                            ' Glazed, open and architectural glazed tiles also get
                                            ' their back piece placed after snapping.
                                            If .Type = TSTPAD.TileTypes.Glazed Or _
                                                .Type = TSTPAD.TileTypes.Open Or _
                                                .Type = TSTPAD.TileTypes.Architectural_Glazed _
                                                Then
                                                PlaceGlazeOpenBack(idx)

                                            End If

                                        End If
                                        ' Imported is cleared for every slot, so a later import
                                        ' starts without stale flags.
                                        .Imported = False
                                    End With
                                Next

                                ' Saves after each matched type, then shows that type's
                                ' description and name.
                                SaveFiles(True)
                                txtPanelTypeDescription.Text = cPanel(0).TypeDescription
                                cboTypes.Text = strPanelTypeName
                            End If
                        Next ' for

                        '-----Do the topTrim options-----
                        If cPanel(0).TopTrimON_Counter > 0 And _
                        cPanel(0).TopTrimOptionComplete Then

                            ' The top trim shows Complete only when it has options and
                            ' TopTrimOptionComplete is set. This replaces whatever image
                            ' IncompleteOptions chose; And evaluates both sides.
                            picTopTrimOption.Image = My.Resources.Complete
                        Else
                            picTopTrimOption.Image = My.Resources.Incomplete
                        End If

                        '-----Do the panel Coloring -----------
                        For idx = 0 To 4
                            ' Each of the five panels is repainted from FrameON_Counter and
                            ' Complete. IncompleteOptions leaves Complete False for a
                            ' placeholder panel unless it is special.
                            If cPanel(idx).FrameON_Counter > 0 And _
                               cPanel(idx).Complete Then

                                outsidePic(idx).Image = My.Resources.Complete
                            Else
                                outsidePic(idx).Image = My.Resources.Incomplete
                            End If

                        Next

                        SetPanelOptionLabel()

                        TabG_5.Checked = True

                        ' Modular types focus and raise the modular tab, and super types raise the
                        ' super tab. Other types leave the tabs as they are.
                        If cPanel(0).Type = cTALNEDORPanel.PanelTypes.Modular_Panel Or _
                           cPanel(0).Type = cTALNEDORPanel.PanelTypes.Modular_Panel_Raceway Then
                            tbModular.Focus()
                            tbModular.BringToFront()

                        ElseIf cPanel(0).Type = cTALNEDORPanel.PanelTypes.Super_Panel Or _
                               cPanel(0).Type = cTALNEDORPanel.PanelTypes.Super_Panel_Raceway Then
                            tbSuper.BringToFront()
                        End If
                    Else
                        ' Reached when the chosen name lacks ".mdb".
                        importFileName = vbNullString
                    End If
                End If
            End If

        Catch ex As Exception
            ' Errors from any step, including opening the data module, are shown as an information
            ' box.
            MsgBox(ex.Message, MsgBoxStyle.Information, "Importing panel type")
        End Try

        Me.Cursor = Cursors.Default
        Wait = False
    End Sub

    ''' <summary>
    ''' Turns a fit check into a cursor and status. False clears Ctrl_Insert and shows the red
    ''' status; True sets it and shows the green status. Ctrl_Insert is the gate InsertTile reads on
    ''' the next click.
    ''' </summary>
    Private Function InsertStatus(ByVal goodPoint As Boolean) As Cursor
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
        ' Captured gates every move handler and InsertTile, and Captured_Index names the template
        ' tile they copy.
        Captured_Index = Index
        Captured = True
    End Sub

    Private Sub InsidePanelMouseMove(ByVal index As Integer, _
                                     ByVal ex As Integer, ByVal ey As Integer)
        ' Determines if a tile can be put inside a panel and 
        ' what level it should be placed at.

        Dim X1 As Integer, Y1 As Integer
        Dim yTarget1 As Integer, yTarget2 As Integer, xTarget1 As Integer, _
            xTarget2 As Integer

        ' The cursor is reset to default first; the branches below override it only when a tile is
        ' captured and Ctrl is held.
        Insidepanel(index).Cursor = Cursors.Default

        ' With nothing captured, only the status hint changes.
        If Captured = False Then
            Status_Text_Icon("Right click for options.", Nothing)

            Exit Sub
        Else
            Status_Text_Icon("Inserting element...", Nothing)

            Insidepanel(index).Focus()

            ' Create the boundaries of the tile being moved
            ' relative to the mouse location.
            X1 = ex + Insidepanel(index).Left + panelLeft
            ' We are using x1 for xtarget1 because the mouse is 
            ' in clicked in the start of this tile.
            xTarget1 = X1
            ' Using x1 and the width of the tile, calculate the end
            ' of the tile.
            xTarget2 = xTarget1 + (cTile(Captured_Index).Width)
            ' Do the same for the vertical placement.
            Y1 = ey + Insidepanel(index).Top + panelTop
            ' Example: ey 15, panel Top 20 and panelTop 10 give Y1 = 45. A tile of height 100
            ' gives yTarget2 = 145.
            yTarget1 = Y1
            yTarget2 = yTarget1 + cTile(Captured_Index).Height

            Dim yPT1 As Integer, xPT1 As Integer, xPT2 As Integer, yPT2 As Integer
            ' Get the boundaries of the back panel that the
            ' tile is being moved in front of.
            yPT1 = Insidepanel(index).Top + panelTop
            ' yPT2 adds the panel's Height and 3 pixels of slack to yPT1, as a tile on the lowest
            ' level ends just below the panel. With Top 20, Height 230 and panelTop 10, yPT1 is 30
            ' and yPT2 is 263.
            yPT2 = yPT1 + Insidepanel(index).Height + 3
            xPT1 = Insidepanel(index).Left + panelLeft
            xPT2 = xPT1 + Insidepanel(index).Width

            ' Without Ctrl, only the arrow cursor is set and nothing is evaluated.
            If CtrL_Down = True Then
                ' Check the level that the tile would be inserted
                Insert_Level = CheckTileLevel(Y1)
                ' The status text gets the level number before the bounds test.
                Status_Text_Icon(Insert_Level, Nothing)

                ' The tile must start strictly below yPT1 and end at or above yPT2; for example,
                ' 45 > 30 and 145 <= 263 passes. No horizontal bounds test is made here, and
                ' BadInsertionPoint checks X1 only against placed tiles.
                If yTarget1 > yPT1 And yTarget2 <= yPT2 Then
                    ' Status item 2 shows the level and item 1 the face; KeyUp clears both.
                    StatusBar.Items.Item(2).Text = Insert_Level
                    StatusBar.Items.Item(1).Text = "Inside"

                    If BadInsertionPoint(xTarget1, yTarget1, _
                                         yTarget2, index) Then
                        Insidepanel(index).Cursor = InsertStatus(False)
                    Else
                        Insidepanel(index).Cursor = InsertStatus(True)
                    End If
                Else
                    ' Out of bounds, the form's cursor is set instead of the panel's, and
                    ' Ctrl_Insert is cleared.
                    Me.Cursor = InsertStatus(False)
                End If
            Else
                Me.Cursor = Cursors.Arrow
            End If
        End If

    End Sub

    Private Sub InsidePanel_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles InsidePanel_1.MouseMove, InsidePanel_2.MouseMove, InsidePanel_4.MouseMove, InsidePanel_3.MouseMove, InsidePanel_0.MouseMove
        ' The Tag must hold an integer string; e.X and e.Y are relative to the sending inner
        ' panel.
        Dim index As Integer = ConvertStrToInt(CType(sender, Control).Tag.ToString)
        Dim cx As Integer = e.X
        Dim cy As Integer = e.Y
        InsidePanelMouseMove(index, cx, cy)
    End Sub

    Private Sub InsideR_MouseMove(ByVal sender As Object, _
                                  ByVal e As System.Windows.Forms.MouseEventArgs) Handles InsideR.MouseMove
        ' Accounts for single panel style
        Dim cx As Integer = e.X + InsideR.Left
        ' Shifts the point by InsideR's own position and always treats it as panel 0.
        ' InsidePanelMouseMove then adds Insidepanel(0)'s offsets on top.
        Dim cy As Integer = e.Y + InsideR.Top
        InsidePanelMouseMove(0, cx, cy)
    End Sub

    Private Sub InsidePanel_MouseDown(ByVal sender As Object, _
                                    ByVal e As System.Windows.Forms.MouseEventArgs) _
                                    Handles InsidePanel_1.MouseDown, _
                                    InsidePanel_2.MouseDown, _
                                    InsidePanel_4.MouseDown, _
                                    InsidePanel_3.MouseDown, _
                                    InsidePanel_0.MouseDown, _
                                    InsideR.MouseDown
        ' InsideR also lands here, so its Tag decides the selected panel.
        selectedPanelIndex = ConvertStrToInt(CType(sender, Control).Tag.ToString)

        ' Only the left button inserts; InsertTile itself checks capture, Ctrl and the last fit
        ' result.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Place the tile inside the panel
            InsertTile(TSTPAD.PanelLocations.PanelInside)
        End If
    End Sub

    Private Sub Panel_MouseLeave(ByVal sender As Object, _
                                ByVal e As System.EventArgs) Handles _
                                pnlDesign.MouseLeave, _
                                InsidePanel_1.MouseLeave, _
                                OutsidePanel_1.MouseLeave, _
                                outsidePic_1.MouseLeave, _
                                InsidePanel_2.MouseLeave, _
                                OutsidePanel_2.MouseLeave, _
                                outsidePic_2.MouseLeave, _
                                OutsidePanel_3.MouseLeave, _
                                outsidePic_3.MouseLeave, _
                                OutsidePanel_4.MouseLeave, _
                                outsidePic_4.MouseLeave, _
                                InsidePanel_4.MouseLeave, _
                                InsidePanel_3.MouseLeave, _
                                OutsidePanel_0.MouseLeave, _
                                outsidePic_0.MouseLeave, _
                                OutsideR.MouseLeave, _
                                InsidePanel_0.MouseLeave, _
                                InsideR.MouseLeave

        ' Leaving any panel area clears the status and blanks the sender's tooltip.
        Status_Text_Icon("", Nothing)
        SetToolTips(sender, "", "", Nothing)

    End Sub

    Private Sub OutPanel_MouseDown(ByVal sender As Object, _
                                   ByVal e As System.Windows.Forms.MouseEventArgs) _
                                   Handles OutsidePanel_1.MouseDown, _
                                   OutsidePanel_2.MouseDown, _
                                   OutsidePanel_3.MouseDown, _
                                   OutsidePanel_4.MouseDown, _
                                   OutsidePanel_0.MouseDown, _
                                   OutsideR.MouseDown
        ' As with the inner panels, the Tag gives the panel index and a left click inserts on the
        ' outside face.
        selectedPanelIndex = ConvertStrToInt(CType(sender, Control).Tag.ToString)

        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Place the tile outside the panel
            InsertTile(TSTPAD.PanelLocations.PanelOutside)
        End If
    End Sub

    Private Sub OutsidePanelMouseMove(ByVal index As Integer, _
                                     ByVal ex As Integer, ByVal ey As Integer)
        ' Determines if a tile can be dropped outside the panel and
        ' what level it should be placed at.
        Dim X1 As Integer, Y1 As Integer
        Dim yTarget1 As Integer, yTarget2 As Integer, xTarget1 As Integer, xTarget2 As Integer

        ' Mirrors InsidePanelMouseMove for the outside face, except that it writes no "Inserting
        ' element..." or level text to the status area.
        Outsidepanel(index).Cursor = Cursors.Default

        If Captured = False Then
            Status_Text_Icon("Right click for options.", Nothing)

            Exit Sub
        Else
            Outsidepanel(index).Focus()

            ' Create the boundaries of the tile being moved
            ' relative to the mouse location.
            X1 = ex + Outsidepanel(index).Left + panelLeft
            ' We are using x1 for xtarget1 because the mouse is 
            ' in clicked in the start of this tile.
            xTarget1 = X1
            ' Using x1 and the width of the tile, calculate the end
            ' of the tile.
            xTarget2 = xTarget1 + (cTile(Captured_Index).Width)
            ' Do the same for the vertical placement.
            Y1 = ey + Outsidepanel(index).Top + panelTop
            yTarget1 = Y1
            yTarget2 = yTarget1 + cTile(Captured_Index).Height

            Dim yPT1 As Integer, xPT1 As Integer, xPT2 As Integer, yPT2 As Integer
            ' Get the boundaries of the back panel that the
            ' tile is being moved in front of.
            yPT1 = Outsidepanel(index).Top + panelTop
            yPT2 = yPT1 + Outsidepanel(index).Height + 3
            xPT1 = Outsidepanel(index).Left + panelLeft
            xPT2 = xPT1 + Outsidepanel(index).Width

            If CtrL_Down = True Then
                ' Check the level that the tile would be inserted
                Insert_Level = CheckTileLevel(Y1)

                ' The same vertical fit test as the inside face, against the outside panel's
                ' bounds.
                If yTarget1 > yPT1 And yTarget2 <= yPT2 Then

                    StatusBar.Items.Item(2).Text = Insert_Level
                    StatusBar.Items.Item(1).Text = "Outside"

                    If BadInsertionPoint(xTarget1, yTarget1, _
                                         yTarget2, index) Then
                        Outsidepanel(index).Cursor = InsertStatus(False)
                    Else
                        Outsidepanel(index).Cursor = InsertStatus(True)
                    End If
                Else
                    ' Out of bounds, the form's cursor is set and Ctrl_Insert is cleared, as in
                    ' the inside handler.
                    Me.Cursor = InsertStatus(False)
                End If
            Else
                Me.Cursor = Cursors.Arrow
            End If
        End If
    End Sub

    Private Sub OutsideR_MouseMove(ByVal sender As Object, _
                                   ByVal e As System.Windows.Forms.MouseEventArgs) Handles OutsideR.MouseMove
        ' Accounts for single panel style
        Dim cx As Integer = e.X + OutsideR.Left
        Dim cy As Integer = e.Y + OutsideR.Top
        ' The single-panel outside area is routed to panel 0 with its own position added.
        OutsidePanelMouseMove(0, cx, cy)
    End Sub

    Private Sub outsidePic_MouseMove(ByVal sender As Object, _
                                     ByVal e As System.Windows.Forms.MouseEventArgs) Handles outsidePic_1.MouseMove, outsidePic_2.MouseMove, outsidePic_3.MouseMove, outsidePic_4.MouseMove, outsidePic_0.MouseMove
        ' Hovering over a panel picture also changes selectedPanelIndex, so later menu actions act
        ' on the last hovered panel.
        selectedPanelIndex = ConvertStrToInt(CType(sender, PictureBox).Tag.ToString)

        ' The tooltip is shown only when the panel has frame options, with the part number as its
        ' title.
        If cPanel(selectedPanelIndex).FrameON_Counter > 0 Then
            ShowPanelColorOption(selectedPanelIndex, sender, _
                                 cPanel(selectedPanelIndex).PartNumber)
        End If

        If cPanel(selectedPanelIndex).Complete() Then
            Status_Text_Icon("Right click for changing options.", Nothing)
        Else
            Status_Text_Icon("Option incomplete.Right click for Options.", Nothing)
        End If
    End Sub

    Private Sub OutsidePanel_MouseMove(ByVal sender As Object, _
                                       ByVal e As System.Windows.Forms.MouseEventArgs) _
                                       Handles OutsidePanel_1.MouseMove, _
                                       OutsidePanel_2.MouseMove, _
                                       OutsidePanel_3.MouseMove, _
                                       OutsidePanel_4.MouseMove, _
                                       OutsidePanel_0.MouseMove


        ' Outside panel moves pass e.X and e.Y unchanged; the offsets are added in
        ' OutsidePanelMouseMove.
        Dim index As Integer = ConvertStrToInt(CType(sender, Control).Tag.ToString)
        Dim cx As Integer = e.X
        Dim cy As Integer = e.Y
        OutsidePanelMouseMove(index, cx, cy)
    End Sub

    Private Sub frmBuilder_KeyDown(ByVal sender As System.Object, _
                                   ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Ctrl counts only when a tile is already captured, so capturing after pressing Ctrl needs
        ' Ctrl pressed again. Any other key clears CtrL_Down.
        If e.KeyCode = Keys.ControlKey And Captured = True Then
            CtrL_Down = True
            Dragging = False
        Else
            CtrL_Down = False
        End If
    End Sub

    Private Sub frmBuilder_KeyUp(ByVal sender As System.Object, _
                                 ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Releasing any key ends Ctrl mode and clears the level and face text.
        CtrL_Down = False
        StatusBar.Items.Item(2).Text = ""
        StatusBar.Items.Item(1).Text = ""
    End Sub

    ''' <summary>
    ''' Returns True when the captured tile cannot go at this point. First it is rejected if its
    ''' left edge X1 lies within a placed tile's span (or up to 20 to its left) while Y1 is at or
    ''' above that tile's top and Y2 reaches more than 20 below it. Then rules by tile type, height
    ''' and Insert_Level apply. With no rejection it ends as False.
    ''' </summary>
    Private Function BadInsertionPoint(ByVal X1 As Integer, _
                                           ByVal Y1 As Integer, _
                                           ByVal Y2 As Integer, _
                                           ByVal panelIndex As Integer) As Boolean
        'This function checks for other tiles trying to be inserted.
        Dim t As Integer

        ' Checks all 15 slots, skipping unplaced tiles, without filtering by panel or face.
        For t = 0 To 14
            If cTile(t).Placed = True Then
                Dim tTopEdge As Integer
                Dim tBottomEdge As Integer
                Dim tLeftSide As Integer
                Dim tRightSide As Integer

                tTopEdge = cTile(t).Top
                tBottomEdge = tTopEdge + cTile(t).Height
                tLeftSide = cTile(t).Left
                tRightSide = cTile(t).Left + (cTile(t).Width)

                ' Example: a placed tile with Left 100, Width 50 and Top 200. X1 = 90 lies in
                ' 80..150, Y1 = 190 <= 200 and Y2 = 250 > 220, so the point is rejected; Y2 = 215
                ' would pass this test.
                If (X1 <= tRightSide And X1 >= tLeftSide - 20) And _
                   (Y1 <= tTopEdge And Y2 > tTopEdge + 20) Then
                    Return True
                End If
            End If
        Next t

        Select Case cTile(Captured_Index).Type

            ' These tile types are always rejected by this insertion path.
            Case TSTPAD.TileTypes.Access_Door, _
                 TSTPAD.TileTypes.Power, _
                 TSTPAD.TileTypes.Power_AD, _
                 TSTPAD.TileTypes.Wood_Power, _
                 TSTPAD.TileTypes.Wood_Power_Comm, _
                 TSTPAD.TileTypes.International_P_Comm
                Return True
            Case TSTPAD.TileTypes.Glazed, TSTPAD.TileTypes.Open, _
                  TSTPAD.TileTypes.Architectural_Glazed


                ' Glazed, open and architectural glazed tiles of TH_90 or taller are rejected;
                ' shorter ones end as False.
                Select Case cTile(Captured_Index).TileHeight
                    Case Is >= TSTPAD.TileHeights.TH_90
                        Return True
                End Select

            Case TSTPAD.TileTypes.BaseBoard
                ' Baseboard is accepted only when Insert_Level is below 1.
                If Insert_Level >= 1 Then
                    Return True
                End If
            Case Else
                ' For panels other than 0, the tile height string must equal the panel height
                ' string.
                If panelIndex > 0 Then
                    If ConvertPanelHeight_PH_STR _
                    (cPanel(panelIndex).pHeight, _
                     panelIndex) <> _
                     ConvertTileHeight_TH_STR(cTile(Captured_Index).TileHeight) Then
                        Return True
                    End If
                Else
                    ' Panel 0 rules by tile height. TH_6 fits only at level 3. TH_15 is rejected
                    ' at level 3 on a PH_42 panel, and TH_15 whiteboards also at level 2. TH_30
                    ' whiteboards are rejected at levels 3 and below on raceway panels. TH_36 fits
                    ' only on PH_42 at level 3. TH_45, TH_60 and TH_75 need at least levels 3, 4
                    ' and 5. Unlisted heights are accepted.
                    Select Case cTile(Captured_Index).TileHeight
                        Case TSTPAD.TileHeights.TH_6
                            If Insert_Level <> 3 Then
                                Return True
                            End If
                        Case TSTPAD.TileHeights.TH_15
                            If cPanel(0).pHeight = _
                            cTALNEDORPanel.PanelHeights.PH_42 _
                            And Insert_Level = 3 Then
                                Return True
                            ElseIf cTile(Captured_Index).Type = _
                            TSTPAD.TileTypes.Whiteboard Then
                                If Insert_Level = 2 Then
                                    Return True
                                End If
                            End If
                        Case TSTPAD.TileHeights.TH_30
                            If cTile(Captured_Index).Type = _
                             TSTPAD.TileTypes.Whiteboard Then
                                If (cPanel(0).Type = _
                                    cTALNEDORPanel.PanelTypes.Super_Panel_Raceway Or _
                                    cPanel(0).Type = _
                                    cTALNEDORPanel.PanelTypes.Modular_Panel_Raceway) _
                                    And Insert_Level <= 3 Then
                                    Return True
                                End If
                            End If
                        Case TSTPAD.TileHeights.TH_36
                            If cPanel(0).pHeight <> _
                            cTALNEDORPanel.PanelHeights.PH_42 Then
                                Return True
                            ElseIf Insert_Level <> 3 Then
                                Return True
                            End If
                        Case TSTPAD.TileHeights.TH_45
                            If Insert_Level < 3 Then
                                Return True
                            End If
                        Case TSTPAD.TileHeights.TH_60
                            If Insert_Level < 4 Then
                                Return True
                            End If
                        Case TSTPAD.TileHeights.TH_75
                            If Insert_Level < 5 Then
                                Return True
                            End If
                    End Select
                End If
        End Select
    End Function

    ''' <summary>
    ''' Inserts a copy of the captured tile into a free slot, at Insert_Level on the given face.
    ''' This happens only when a tile is captured, Ctrl is held and the last mouse move accepted the
    ''' point.
    ''' </summary>
    Private Sub InsertTile(ByVal TheLocation As TSTPAD.PanelLocations)
        ' Inserts a tile inside or outside the panel.
        Dim availableIndexTile As Short

        If Captured = True And CtrL_Down = True And Ctrl_Insert = True Then
            availableIndexTile = FindAvailableTileIndex()

            ' FindAvailableTileIndex returns 100 when no slot is free.
            If availableIndexTile = 100 Then
                MsgBox("Ran out of tiles to insert.", MsgBoxStyle.Critical, _
                       "  Could Not Find Available Tile")
                Exit Sub
            End If

            With cTile(availableIndexTile)
                .Index = availableIndexTile
                .Enabled = True
                .Type = cTile(Captured_Index).Type
                .TileHeight = cTile(Captured_Index).TileHeight
                .ButtonColor = cTile(Captured_Index).ButtonColor
                .Level = Insert_Level
                .PanelLocation = TheLocation
                .Picture = cTile(Captured_Index).Picture
                .Patterns = cTile(Captured_Index).Patterns
                .GlazingStyles = cTile(Captured_Index).GlazingStyles
                .ArchitecturalStyles = cTile(Captured_Index).ArchitecturalStyles
                .FinishStyle = cTile(Captured_Index).FinishStyle
                .TileON_Counter = cTile(Captured_Index).TileON_Counter
                .sifData = cTile(Captured_Index).sifData
                .GTable_Counter = cTile(Captured_Index).GTable_Counter
                .TileON_Level = cTile(Captured_Index).TileON_Level
                .TileOptions = cTile(Captured_Index).TileOptions
                .TileOptionDescriptions = cTile(Captured_Index).TileOptionDescriptions
                .PowerCutOut = cTile(Captured_Index).PowerCutOut

                ' The snap reads the level and location assigned above, so those must be set
                ' first.
                SnapTileIntoPlace(availableIndexTile, TheLocation) 'places the tile 
                ' Complete is taken from the template after snapping, overriding anything the snap
                ' left.
                .Complete = cTile(Captured_Index).Complete

                .Visible = True
            End With

            If cTile(Captured_Index).Type = TSTPAD.TileTypes.Glazed Or _
                cTile(Captured_Index).Type = TSTPAD.TileTypes.Open Or _
                cTile(Captured_Index).Type = TSTPAD.TileTypes.Architectural_Glazed _
                Then
                ' For glazed or open tiles, the slot that FindTile_OppositeSide_Index returns for
                ' the new tile is cleared (100 means none) before the back piece is placed.
                GlazedBackIndex = FindTile_OppositeSide_Index(availableIndexTile)
                If GlazedBackIndex <> 100 Then
                    ClearTile(GlazedBackIndex)

                End If
                PlaceGlazeOpenBack(availableIndexTile)
                ' Reset so the field carries nothing over to the next insert.
                GlazedBackIndex = 0

            End If

        End If

    End Sub

End Class
