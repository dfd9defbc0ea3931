Partial Public Class frmPanelBuilder
	Inherits System.Windows.Forms.Form

#Region "Declarations"
	
#End Region


#Region "Utility procedures"
    ''' <summary>
    ''' Refreshes one panel's or the top trim's status image. In catalog view it reads options
    ''' through GetCatalogReader, using cPanel(0).TopTrimPartnumber for the trim or
    ''' cPanel(index).PartNumber for a frame, and shows Complete only when options exist and the
    ''' complete flag is set. Otherwise it replaces the options with a single placeholder through
    ''' IncompleteOptions. The top trim always belongs to cPanel(0).
    ''' </summary>
    Private Sub CatalogView_Panel(ByVal index As Integer, Optional ByVal CatalogView As Boolean = True, Optional ByVal edition As Boolean = False, Optional ByVal isTopTrim As Boolean = False)
        If CatalogView Then
            If isTopTrim Then
                ' A trim type of N means no trim, so the image is removed rather than marked
                ' incomplete.
                If cPanel(0).TopTrim <> cTLEPanel.PanelTopTrim.N Then
                    GetCatalogReader(index, cPanel(0).TopTrimPartnumber, "36", True, True, edition)
                    ' A read that leaves zero option numbers counts as incomplete, and the flag is
                    ' reset so it agrees with the image.
                    If cPanel(0).TopTrimON_Counter > 0 Then
                        If cPanel(0).TopTrimOptionComplete Then
                            Me.picTopTrimOption.Image = My.Resources.Complete
                        Else
                            Me.picTopTrimOption.Image = My.Resources.Incomplete
                        End If
                    Else
                        cPanel(0).TopTrimOptionComplete = False
                        Me.picTopTrimOption.Image = My.Resources.Incomplete
                    End If
                Else
                    Me.picTopTrimOption.Image = Nothing
                End If
            Else
                GetCatalogReader(index, cPanel(index).PartNumber, "36", True, False, edition)
                If cPanel(index).FrameON_Counter > 0 Then
                    If cPanel(index).Complete Then
                        Me.outsidePic(index).Image = My.Resources.Complete
                    Else
                        Me.outsidePic(index).Image = My.Resources.Incomplete
                    End If
                Else
                    cPanel(index).Complete = False
                    Me.outsidePic(index).Image = My.Resources.Incomplete
                End If
            End If
        Else
            ' Here a non-special panel or trim ends as Incomplete, while a special one keeps the
            ' Complete image that IncompleteOptions gives it.
            If isTopTrim Then
                IncompleteOptions(False, 0)
                If Not cPanel(0).SpecialTopTrim.special Then Me.picTopTrimOption.Image = My.Resources.Incomplete
            Else
                IncompleteOptions(True, index)
                If Not cPanel(index).Special.special Then cPanel(index).Complete = False

                If Not cPanel(index).Special.special Then Me.outsidePic(index).Image = My.Resources.Incomplete
            End If
        End If
    End Sub

    ''' <summary>
    ''' Resets a panel's frame options, or its top trim options when isFrame is False, to exactly
    ''' one entry at position 1 with a counter of 1 and empty group and list values. Unless the part
    ''' is marked special, that entry becomes "??" with the description "INCOMPLETE OPTIONS" and the
    ''' status image shows Incomplete. The trim description is always built from cPanel(0).TopTrim,
    ''' and every caller passes 0 for the trim.
    ''' </summary>
    Private Sub IncompleteOptions(ByVal isFrame As Boolean, ByVal Index As Integer)
        With cPanel(Index)
            If isFrame = False Then
                .TopTrimON_Counter = 1
                .TopTrim_Gtable_Counter = 1
                ' The description is the trim's text form, a space, "36", a double-quote character
                ' (ChrW(34)) and "w".
                .TopTrimOption.PD = ConvertPanelToptrim_Str(cPanel(0).TopTrim) + " " + "36" + ChrW(34) + "w"

                ' ReDim without Preserve drops every earlier option. Each array gets an upper
                ' bound of 1, so only element (1,1) and level 1 are filled and index 0 stays
                ' unused.
                ReDim .TopTrimON_Level(1) : ReDim .TopTrimOption.ONs(1, 1) : ReDim .TopTrimOption.ODs(1, 1) : ReDim .TopTrimOption.OGs(1, 1) : ReDim .TopTrimOption.OLs(1, 1)
                .TopTrimON_Level(1) = 1
                .TopTrimOption.OGs(1, 1) = ""

                .TopTrimOption.OLs(1, 1) = ""

                ' For a special trim, ONs and ODs stay as ReDim left them, TopTrimOptionComplete
                ' is untouched and the image shows Complete.
                If Not .SpecialTopTrim.special Then
                    .TopTrimOption.ONs(1, 1) = "??" : .TopTrimOption.ODs(1, 1) = "INCOMPLETE OPTIONS" : .TopTrimOptionComplete = False : Me.picTopTrimOption.Image = My.Resources.Incomplete
                Else
                    Me.picTopTrimOption.Image = My.Resources.Complete
                End If
            Else
                .FrameON_Counter = 1
                .GTable_Counter = 1

                ' The frame description comes from the panel's type, its height string and "36".
                .sifData.PD = PanelDescriptionToolTip(cPanel(Index).Type, cPanel(Index).pHeightSTR, "36")

                ReDim .FrameON_Level(1) : ReDim .sifData.ONs(1, 1) : ReDim .sifData.ODs(1, 1) : ReDim .sifData.OGs(1, 1) : ReDim .sifData.OLs(1, 1)
                .FrameON_Level(1) = 1
                .sifData.OGs(1, 1) = ""
                .sifData.OLs(1, 1) = ""

                ' Same rule as the trim: a special frame keeps an empty placeholder and shows
                ' Complete, and only a non-special frame is marked "??" and incomplete.
                If .Special.special Then
                    Me.outsidePic(Index).Image = My.Resources.Complete
                Else
                    .sifData.ONs(1, 1) = "??" : .sifData.ODs(1, 1) = "INCOMPLETE OPTIONS" : .Complete = False : Me.outsidePic(Index).Image = My.Resources.Incomplete
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Turns an imported add-on part number and height string into an AddOn_Add call on cPanel(0),
    ''' then calls AddOn_Added with a fixed slot. KPOF gives 0 to 2, KPOW gives 3 to 5, KPOBW gives
    ''' 6 and 7, and KPOBF gives 8 and 9, ordered by height.
    ''' </summary>
    Private Sub ImportingAddOnFrame(ByVal r As Integer, ByVal addonPN As String, ByVal H As String)
        ' A missing part number skips both the add-on and the height flags.
        If addonPN Is Nothing Then Exit Sub

        ' The prefix may appear anywhere in the part number. For KPOW and KPOF, any height other
        ' than "15" or "24" falls to the 30 branch; for example, H = "" still adds PHA_30.
        If addonPN.IndexOf("KPOW") >= 0 Then
            If H = "15" Then
                cPanel(0).AddOn_Add(cTLEPanel.PanelHeights.PHA_15, cTLEPanel.PanelTypes.Symmetric)
                Me.AddOn_Added(3)
            ElseIf H = "24" Then
                cPanel(0).AddOn_Add(cTLEPanel.PanelHeights.PHA_24, cTLEPanel.PanelTypes.Symmetric)
                Me.AddOn_Added(4)
            Else
                cPanel(0).AddOn_Add(cTLEPanel.PanelHeights.PHA_30, cTLEPanel.PanelTypes.Symmetric)
                Me.AddOn_Added(5)
            End If


        ElseIf addonPN.IndexOf("KPOF") >= 0 Then
            If H = "15" Then
                cPanel(0).AddOn_Add(cTLEPanel.PanelHeights.PHA_15, cTLEPanel.PanelTypes.Non_Symmetric)
                Me.AddOn_Added(0)
            ElseIf H = "24" Then
                cPanel(0).AddOn_Add(cTLEPanel.PanelHeights.PHA_24, cTLEPanel.PanelTypes.Non_Symmetric)
                Me.AddOn_Added(1)
            Else
                cPanel(0).AddOn_Add(cTLEPanel.PanelHeights.PHA_30, cTLEPanel.PanelTypes.Non_Symmetric)
                Me.AddOn_Added(2)

            End If
        ElseIf addonPN.IndexOf("KPOBF") >= 0 Then
            ' The KPOBF and KPOBW groups only know "12" and "21"; any other height adds nothing.
            If H = "12" Then
                cPanel(0).AddOn_Add(cTLEPanel.PanelHeights.PHA_12, cTLEPanel.PanelTypes.Non_Symmetric)
                Me.AddOn_Added(8)
            ElseIf H = "21" Then
                cPanel(0).AddOn_Add(cTLEPanel.PanelHeights.PHA_21, cTLEPanel.PanelTypes.Non_Symmetric)
                Me.AddOn_Added(9)
            End If
        ElseIf addonPN.IndexOf("KPOBW") >= 0 Then
            If H = "12" Then
                cPanel(0).AddOn_Add(cTLEPanel.PanelHeights.PHA_12, cTLEPanel.PanelTypes.Symmetric)
                Me.AddOn_Added(6)
            ElseIf H = "21" Then
                cPanel(0).AddOn_Add(cTLEPanel.PanelHeights.PHA_21, cTLEPanel.PanelTypes.Symmetric)
                Me.AddOn_Added(7)
            End If
        End If

        ' The flags follow H even when no prefix matched. "30" sets bool30inchadded but leaves
        ' bool24inchadded as it was, so a "24" add-on followed by a "30" add-on leaves both True.
        ' Any height other than "24" or "30" clears both.
        If H = "24" Then
            bool24inchadded = True
        ElseIf H = "30" Then
            bool30inchadded = True
        Else
            bool24inchadded = False
            bool30inchadded = False
        End If
    End Sub

    ''' <summary>
    ''' Imports panel types from a chosen .mdb file. It opens the file through cXpressPanelTypeData
    ''' and lets frmImporting pick the types. For each picked type it rebuilds the frame, its
    ''' options, top trim, add-ons, elements and tiles, then saves. Afterwards it selects the view
    ''' for the panel type and recomputes every status image. Finally always clears the status bar,
    ''' cursor, Wait and ImportPanelTypeIndex, even after Exit Sub or an error.
    ''' </summary>
    Private Sub mnuImport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuImport.Click
		Dim ext As Integer, i As Integer, a As Integer, b As Integer
		
        Dim dlgOpen As OpenFileDialog

        Try
            dlgOpen = New OpenFileDialog

            With dlgOpen

                .DefaultExt = "mdb"
                .Title = "Open mdb file for importing panel types"
                .FileName = ""
                .Filter = "mdb files (*. mdb) |*.mdb|All files (*.*)|*.*"
                .InitialDirectory = strTheMDBPath

                If .ShowDialog = DialogResult.OK Then
                    If .FileName = "" Then Exit Sub
                    ' InStrRev gives the 1-based position of the last ".mdb" in any letter case, or 0 when
                    ' absent. A name without ".mdb" is not imported, and importFileName is cleared.
                    ext = InStrRev(.FileName, "." + "mdb", -1, CompareMethod.Text) 'Validate file type - mdb file only for importing

                    If ext > 0 Then
                        importFileName = .FileName

                        ' a is the 1-based position of the last backslash, so Substring(0, a - 1)
                        ' keeps the folder without it. For "C:\data\x.mdb", a = 8 and the result
                        ' is "C:\data". A name with no backslash gives a length of -1, which
                        ' throws and is reported by the Catch.
                        a = Math.Max(InStrRev(importFileName, "\"), InStrRev(importFileName, "/"))
                        strTheMDBPath = importFileName.Substring(0, a - 1)

                        ' Replaces the shared DataModule with one opened on the chosen file before
                        ' the panel type dataset is read from it.
                        cXpressPanelTypeData.DataModule = New cXpressPanelTypeData(importFileName)
                        dsPanelTypes = cXpressPanelTypeData.DataModule.GetPanelTypes()

                        ' Display the options available to import from here
                        If tableRows("panelTypes") > 0 Then
                            ' Modal; the choice comes back through ImportPanelTypeIndex,
                            ' ImportPanelTypeName and Cancel, which are read below.
                            Dim myfrmImporting As frmImporting = New frmImporting
                            myfrmImporting.ShowDialog()
                        Else
                            MsgBox("No panel type found in file - " + "'" + importFileName + "'", MsgBoxStyle.Critical, "Importing panel types")
                            Exit Sub
                        End If

                        ' A negative index means nothing was chosen. Cancel is reset here so the
                        ' next import is not skipped.
                        If ImportPanelTypeIndex < 0 Or Cancel Then
                            Cancel = False
                            Exit Sub
                        End If

                        Status_Text_Icon(StatusBar, "Importing panel type...", My.Resources.Button_Green)

                        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
                        Wait = True

                        ''we import from the dataset of panel types
                        b = tableRows("TypeElements")
                        ' Row counts that bound the add-on and element loops below; a is reused
                        ' here after holding the backslash position.
                        a = tableRows("AddOnPanels")

                        ' Entry i is imported only when the chosen name equals PanelFrameData(0,
                        ' i), so the selection list and the frame data must share one order. Each
                        ' match starts again with ClearAll.
                        For i = 0 To ImportPanelTypeIndex
                            If ImportPanelTypeName(i) = PanelFrameData(0, i) Then
                                ClearAll()
                                mXpressPanelTypeData.ImportingPanelFrame(i)

                                ' ImportingPanelFrame can set Cancel. The cursor and Wait are
                                ' restored here, and Finally restores them again.
                                If Cancel Then
                                    Cancel = False
                                    Me.Cursor = System.Windows.Forms.Cursors.Default
                                    Wait = False
                                    Exit Sub
                                End If
                                mXpressPanelTypeData.ImportingPanelFrameOptions(i)

                                ' With no base frame, the add-on part number comes from cPanel(1)
                                ' and its height from PanelFrameData(3, i), the column of the
                                ' imported type.
                                If cPanel(0).Type = cTLEPanel.PanelTypes.PT_None Then
                                    ImportingAddOnFrame(0, cPanel(1).PartNumber, PanelFrameData(3, i).Trim)

                                    ' Any frame whose import produced no option numbers gets the
                                    ' placeholder options, so it shows as incomplete instead of
                                    ' empty.
                                    If cPanel(1).FrameON_Counter = 0 Then IncompleteOptions(True, 1)
                                Else

                                    If cPanel(0).FrameON_Counter = 0 Then IncompleteOptions(True, 0)

                                    'check if top trim exists
                                    mXpressPanelTypeData.ImportingToptrimOptions(i)
                                    ' The trim placeholder is added only when a trim exists (not
                                    ' N) and no trim options were imported.
                                    If cPanel(0).TopTrimON_Counter = 0 AndAlso (cPanel(0).TopTrim <> cTLEPanel.PanelTopTrim.N) Then IncompleteOptions(False, 0)

                                    SetBaseFrameInfo(cPanel(0).Type, True)

                                    'update panel info in list
                                    SetListPanelPartnumber(0)

                                    'Set PanelOption label
                                    SetPanelOptionLabel()

                                End If


                                '' For the ADD ON::  Loop here to import the frame parameters for the add- on at location j
                                If a > 0 Then
                                    ' The add-on row j is matched by type name and passed as the
                                    ' row to ImportingAddOnPanelOptions, which fills the slot the
                                    ' add-on was just added to, cPanel(0).StackOnCount; that slot's
                                    ' option counter is checked.
                                    For j As Integer = 0 To a - 1
                                        If ImportPanelTypeName(i) = PanelAddOnData(0, j) Then
                                            ImportingAddOnFrame(j, PanelAddOnData(1, j), PanelAddOnData(2, j))

                                            mXpressPanelTypeData.ImportingAddOnPanelOptions(i, j)
                                            If cPanel(cPanel(0).StackOnCount).FrameON_Counter = 0 Then IncompleteOptions(True, cPanel(0).StackOnCount)

                                        End If

                                    Next j

                                End If

                                ' Elements are matched by type name the same way; with b = 0 the
                                ' loop does not run.
                                For j As Integer = 0 To b - 1 'importing the elements
                                    If ImportPanelTypeName(i) = PanelElementData(0, j) Then
                                        mXpressPanelTypeData.ImportingElementType(j)

                                    End If

                                Next j

                                '' We have imported the frame, the elements, the options, now, lets imports the tiles( tile options, their placement locations on the panel etc
                                For count As Integer = 0 To 14
                                    ' Fifteen tile slots, 0 to 14. Only slots flagged Imported are
                                    ' given placeholder options when they have none and are
                                    ' snapped to their recorded face. Imported is cleared on every
                                    ' slot so a later import does not snap them again.
                                    With cTile(count)
                                        If .Imported Then
                                            If .TileON_Counter = 0 Then IncompleteOptions_Tile(count)

                                            SnapTileIntoPlace(count, .PanelLocation)

                                            ' Glazed tiles of every kind, single or double,
                                            ' corridor or architectural, get PlaceGlazeOpenBack
                                            ' after snapping.
                                            If .Type = TLEPAD.TileTypes.Glazed Or .Type = TLEPAD.TileTypes.Glazed_Corridor Or .Type = TLEPAD.TileTypes.Architectural_Glazed Or .Type = TLEPAD.TileTypes.Architectural_Glazed_Corridor Or .Type = TLEPAD.TileTypes.Double_Glazed Or .Type = TLEPAD.TileTypes.Double_Glazed_Corridor Or .Type = TLEPAD.TileTypes.Double_Architectural_Glazed Or .Type = TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor Then PlaceGlazeOpenBack(count)
                                        End If
                                        .Imported = False
                                    End With

                                Next count

                                ' Saves after each imported type, before the description and name
                                ' fields are filled from it.
                                SaveFiles(True)

                                Me.txtPanelTypeDescription.Text = cPanel(0).TypeDescription

                                Me.cboTypes.Text = strPanelTypeName

                            End If

                        Next i

                        ' The view is chosen from the type left in cPanel(0) by the last import.
                        ' Any other type leaves the tab pages as they were.
                        Me.TabG_5.Checked = True

                        If cPanel(0).Type = cTLEPanel.PanelTypes.Segmented Then 'show segmented panel view

                            Me.tbSegmented.Focus()
                            Me.tbSegmented.BringToFront()
                        ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.SegmentedRail Then 'show SegmentedRail panel view
                            Me.Tab_Page5.Focus()
                            Me.Tab_Page5.BringToFront()

                        ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Semi_Segmented Then 'show semi segmented panel view
                            Me.tbSemi_Seg.BringToFront()

                        ElseIf cPanel(0).Type = cTLEPanel.PanelTypes.Standard Then 'show standard panel view
                            Me.tbstandard.BringToFront()
                        End If

                        ' Same rule as CatalogView_Panel: Complete needs both the complete flag
                        ' and at least one option number.
                        If cPanel(0).TopTrimOptionComplete And cPanel(0).TopTrimON_Counter > 0 Then
                            Me.picTopTrimOption.Image = My.Resources.Complete
                        Else
                            Me.picTopTrimOption.Image = My.Resources.Incomplete
                        End If

                        For i = 0 To 3
                            If cPanel(i).Complete And cPanel(i).FrameON_Counter > 0 Then
                                Me.outsidePic(i).Image = My.Resources.Complete

                            Else
                                Me.outsidePic(i).Image = My.Resources.Incomplete
                            End If
                        Next i

                    Else
                        importFileName = Nothing
                    End If

                End If

            End With
        Catch ex As Exception

            ' Any failure, including a bad path or a data error, is shown as a message; Finally
            ' still resets the form state.
            MsgBox(ex.Message, MsgBoxStyle.Information, STITLE)
        Finally
            Status_Text_Icon(StatusBar, "", Nothing)
            Me.Cursor = System.Windows.Forms.Cursors.Default
            Wait = False
            ' -1 marks "nothing chosen" for the next import.
            ImportPanelTypeIndex = -1
        End Try
	End Sub

    ''' <summary>
    ''' Records whether the pointed spot may take the captured tile, shows a red or green status
    ''' message, and returns the matching cursor from cCursors.customCursors.
    ''' </summary>
    Private Function InsertStatus(ByVal goodPoint As Boolean) As System.Windows.Forms.Cursor
        If goodPoint = False Then
            Ctrl_Insert = False
            Status_Text_Icon(StatusBar, "Cannot insert tile.", My.Resources.Button_Red)

            Return cCursors.customCursors(5)
        Else 'enable inserting tile

            Ctrl_Insert = True
            Status_Text_Icon(StatusBar, "Click to insert tile.", My.Resources.Button_Green)
            Return cCursors.customCursors(7)

        End If

    End Function

    ''' <summary>
    ''' Captured is what lets the mouse-move preview and InsertTile act; the index picks the tile to
    ''' copy.
    ''' </summary>
    Public Sub CaptureTile(ByVal Index As Integer)
        Captured_Index = Index
        Captured = True
    End Sub
#End Region

#Region "Mouse events"
    ''' <summary>
    ''' Converts the pointer to form coordinates and checks that the captured tile fits between the
    ''' face's top and bottom. It then asks BadInsertionPoint, and the cursor and Ctrl_Insert
    ''' reflect the answer. With no captured tile it only shows a hint.
    ''' </summary>
    Private Sub InsidePanelMouseMove(ByVal index As Integer, ByVal ex As Integer, ByVal ey As Integer)
        Me.Insidepanel(index).Cursor = Cursors.Default
        Dim Top_Y1, Top_Y2 As Integer, Bottom_YY1, Bottom_Y2 As Integer
        If Captured = False Then
            Status_Text_Icon(StatusBar, "Right click for options.", Nothing)
            Exit Sub
        End If
        Status_Text_Icon(StatusBar, "Inserting element...", Nothing)
        Insidepanel(index).Focus()

        ' Example: face Top 20, panelTop 100 and ey 30 give Top_Y1 = 150; a tile Height of 60
        ' gives Top_Y2 = 210.
        Top_Y1 = ey + 0 + Insidepanel(index).Top + panelTop
        Top_Y2 = Top_Y1 + cTile(Captured_Index).Height

        Bottom_YY1 = Insidepanel(index).Top + panelTop
        ' The face's Height is added, so Bottom_Y2 is the face's bottom. With Top 20 and Height
        ' 300, Bottom_YY1 = 120 and Bottom_Y2 = 420, so the example tile fits because 150 > 120
        ' and 210 <= 420.
        Bottom_Y2 = Bottom_YY1 + Insidepanel(index).Height

        Dim X2 As Integer
        Dim X1 As Integer
        X1 = ex + 0 + Insidepanel(index).Left + panelLeft
        X2 = X1 + cTile(Captured_Index).Width

        Dim Y1 As Integer
        Dim Y2 As Integer
        Y1 = Insidepanel(index).Left + panelLeft
        Y2 = Y1 + Insidepanel(index).Width

        ' Without Ctrl, Ctrl_Insert keeps its last value, but InsertTile also requires CtrL_Down,
        ' so no insert follows.
        If CtrL_Down Then
            Insert_Level = CheckTileLevel(Top_Y1)
            Status_Text_Icon(StatusBar, CStr(Insert_Level), Nothing)
            If Top_Y1 > Bottom_YY1 And Top_Y2 <= Bottom_Y2 Then
                StatusBar.Items(2).Text = CStr(Insert_Level)
                StatusBar.Items(1).Text = "Inside"
                If BadInsertionPoint(X1, Top_Y1, Top_Y2) Then
                    Me.Insidepanel(index).Cursor = InsertStatus(False)
                Else
                    Me.Insidepanel(index).Cursor = InsertStatus(True)
                End If

            Else
                ' Outside the vertical range, the form's cursor shows the refusal and Ctrl_Insert
                ' is cleared.
                Me.Cursor = InsertStatus(False)

            End If
        Else
            Me.Cursor = Cursors.Arrow
        End If
    End Sub

    Private Sub InsidePanel_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles InsidePanel_1.MouseMove, InsidePanel_3.MouseMove, InsidePanel_2.MouseMove, InsidePanel_0.MouseMove

        Dim ex As Int32, ey As Int32
        ' The Tag must hold the panel number as text; it selects the entry in Insidepanel.
        Dim index As Integer = ConvertStrToInt(CType(sender, Control).Tag.ToString())

        ex = e.X
        ey = e.Y

        InsidePanelMouseMove(index, ex, ey)
    End Sub

    ''' <summary>
    ''' The clicked face becomes selectedPanelIndex before InsertTile, which acts only on a left
    ''' click with a tile captured, Ctrl held and the point approved.
    ''' </summary>
    Private Sub InsidePanel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles InsidePanel_1.MouseDown, InsidePanel_3.MouseDown, InsidePanel_2.MouseDown, InsidePanel_0.MouseDown
        selectedPanelIndex = ConvertStrToInt(CType(sender, Control).Tag.ToString())

        If e.Button = Windows.Forms.MouseButtons.Left Then Call InsertTile(TLEPAD.PanelLocations.PanelInside)
    End Sub

    Private Sub OutPanel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles OutsidePanel_2.MouseDown, OutsidePanel_3.MouseDown, OutsidePanel_0.MouseDown, OutsidePanel_1.MouseDown
        selectedPanelIndex = ConvertStrToInt(CType(sender, Control).Tag.ToString())
        If e.Button = Windows.Forms.MouseButtons.Left Then Call InsertTile(TLEPAD.PanelLocations.PanelOutside)
    End Sub

    ''' <summary>
    ''' Hovering a status image or its part-number label shows the color option only once the panel
    ''' has option numbers.
    ''' </summary>
    Private Sub outsidePic_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles outsidePic_0.MouseMove, lblPanelPartnumber0.MouseMove, outsidePic_1.MouseMove, lblPanelPartnumber1.MouseMove, outsidePic_2.MouseMove, lblPanelPartnumber2.MouseMove, outsidePic_3.MouseMove, lblPanelPartnumber3.MouseMove
        selectedPanelIndex = ConvertStrToInt(CType(sender, Control).Tag.ToString())

        If cPanel(selectedPanelIndex).FrameON_Counter > 0 Then _
        ShowPanelColorOption(selectedPanelIndex, sender, cPanel(selectedPanelIndex).PartNumber, False)

        If cPanel(selectedPanelIndex).Complete Then
            Status_Text_Icon(StatusBar, "Right click for changing options.", Nothing)
        Else
            Status_Text_Icon(StatusBar, "Option incomplete. Right click for Options.", Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Same checks as InsidePanelMouseMove for the outside face. If CheckTileLevel throws, the
    ''' error is shown and Insert_Level keeps its previous value.
    ''' </summary>
    Private Sub OutsidePanelMouseMove(ByVal index As Integer, ByVal ex As Integer, ByVal ey As Integer)
        Outsidepanel(index).Cursor = Cursors.Default

        If Captured = False Then
            Status_Text_Icon(StatusBar, "Right click for options.", Nothing)
            Exit Sub
        End If
        Status_Text_Icon(StatusBar, "Inserting element...", Nothing)
        Outsidepanel(index).Focus()


        Dim Top_Y1, Top_Y2 As Integer, Bottom_YY1, Bottom_Y2 As Integer

        Top_Y1 = ey + 0 + Outsidepanel(index).Top + panelTop
        Top_Y2 = Top_Y1 + cTile(Captured_Index).Height
        Bottom_YY1 = Outsidepanel(index).Top + panelTop
        Bottom_Y2 = Bottom_YY1 + Outsidepanel(index).Height


        Dim X2 As Integer
        Dim X1 As Integer
        X1 = ex + 0 + Outsidepanel(index).Left + panelLeft
        X2 = X1 + cTile(Captured_Index).Width

        Dim Y1 As Integer
        Dim Y2 As Integer
        Y1 = Outsidepanel(index).Left + panelLeft
        Y2 = Y1 + Outsidepanel(index).Width


        ' The status bar's second and third items show the face and the level while Ctrl is held.
        If CtrL_Down Then
            Try
                Insert_Level = CheckTileLevel(Top_Y1)
            Catch ex2 As Exception
                MsgBox(ex2.ToString)

            End Try

            If Top_Y1 > Bottom_YY1 And Top_Y2 <= Bottom_Y2 Then
                StatusBar.Items(2).Text = CStr(Insert_Level)
                StatusBar.Items(1).Text = "Outside"
                If BadInsertionPoint(X1, Top_Y1, Top_Y2) Then
                    Me.Outsidepanel(index).Cursor = InsertStatus(False)
                Else
                    Me.Outsidepanel(index).Cursor = InsertStatus(True)

                End If

            Else
                Me.Cursor = InsertStatus(False)

            End If
        Else
            Me.Cursor = Cursors.Arrow
        End If
    End Sub

    Private Sub OutsidePanel_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles OutsidePanel_2.MouseMove, OutsidePanel_3.MouseMove, OutsidePanel_0.MouseMove, OutsidePanel_1.MouseMove

        Dim ex As Int32, ey As Int32
        Dim index As Integer = ConvertStrToInt(CType(sender, Control).Tag.ToString())

        ex = e.X
        ey = e.Y

        OutsidePanelMouseMove(index, ex, ey)

    End Sub
#End Region

#Region "Key events"
    ''' <summary>
    ''' Ctrl counts only while a tile is captured; any other key clears the flag.
    ''' </summary>
    Private Sub frmBuilder_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.ControlKey And Captured = True Then
            CtrL_Down = True
            Dragging = False
        Else
            CtrL_Down = False

        End If
    End Sub

    ''' <summary>
    ''' Releasing any key ends insert mode and blanks the face and level status items.
    ''' </summary>
    Private Sub frmBuilder_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp
        CtrL_Down = False
        StatusBar.Items(2).Text = ""
        StatusBar.Items(1).Text = ""
    End Sub

#End Region


    ''' <summary>
    ''' Returns True to refuse an insertion. First it checks overlap with placed tiles, then the
    ''' captured tile's own rules. It falls through to the Boolean default False only for a 15" tile
    ''' type not in the refused list, on a semi-segmented panel at level 2 or more, or on another
    ''' non-standard panel with pHeight of at least 180.
    ''' </summary>
    Private Function BadInsertionPoint(ByVal X1 As Integer, ByVal Y1 As Integer, ByVal Y2 As Integer) As Boolean
        Dim count As Integer
        ''See if current insertion conflicts with existing tiles
        For count = 0 To 14
            If cTile(count).Placed Then
                Dim TileT, TileB As Integer
                TileT = cTile(count).Top
                TileB = TileT + cTile(count).Height
                Dim TileL, TileR As Integer
                TileL = cTile(count).Left
                TileR = cTile(count).Left + cTile(count).Width

                ' Example: a placed tile with Left 100 and Width 50 covers X1 from 80 to 150. With
                ' TileT 200, a new span from 190 to 230 conflicts, while 190 to 215 does not,
                ' because it must reach more than 20 past the placed tile's top.
                If X1 <= TileR And X1 >= TileL - 20 Then
                    If (Y1 <= TileT And Y2 > TileT + 20) Or (Y1 > TileT And Y1 < TileB) Then
                        Return True
                    End If
                End If
            End If
        Next count

        ' Any TileHeight other than TH_15 is always refused.
        If cTile(Captured_Index).TileHeight = TLEPAD.TileHeights.TH_15 Then 'The current can be a 15" or full height tile
            Select Case cTile(Captured_Index).Type
                ' Power/comm and glazed tile types are refused even at 15".
                Case TLEPAD.TileTypes.Acoustic_PowerComm, TLEPAD.TileTypes.Fabric_PowerComm, TLEPAD.TileTypes.Wood_PowerComm, TLEPAD.TileTypes.International_PowerComm, TLEPAD.TileTypes.Glazed, TLEPAD.TileTypes.Glazed_Corridor, TLEPAD.TileTypes.Double_Glazed, TLEPAD.TileTypes.Double_Glazed_Corridor, TLEPAD.TileTypes.Architectural_Glazed, TLEPAD.TileTypes.Architectural_Glazed_Corridor, TLEPAD.TileTypes.Double_Architectural_Glazed, TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor, TLEPAD.TileTypes.Metal_PowerComm
                    Return True 'Cannot insert
                Case Else
                    Select Case cPanel(0).Type
                        Case cTLEPanel.PanelTypes.Standard
                            Return True 'Cannot insert
                        Case cTLEPanel.PanelTypes.Semi_Segmented

                            If Insert_Level < 2 Then Return True
                            'Can insert

                        Case Else
                            ' Example: pHeight 170 is refused, while 180 allows the insert.
                            If cPanel(0).pHeight < 180 Then Return True
                            'Can insert

                    End Select

            End Select
        Else
            'The current can be only a full height tile
            Return True 'Cannot insert

        End If

    End Function

    ''' <summary>
    ''' Fills a free tile slot with the captured tile's settings, adds the current level and the
    ''' given face, snaps it into place and then sets Complete and shows it. It does nothing unless
    ''' a tile is captured, Ctrl is held and the last mouse move approved the point.
    ''' </summary>
    Private Sub InsertTile(ByVal TheLocation As TLEPAD.PanelLocations)
        Dim TileCount As Short
        If Captured And CtrL_Down And Ctrl_Insert Then 'Inserting a tile
            TileCount = FindAvailableTileIndex()
            ' FindAvailableTileIndex returns 100 when no slot is free.
            If TileCount = 100 Then
                MsgBox("Ran out of tiles to insert.", MsgBoxStyle.Critical, "  Could Not Find Available Tile")
                Exit Sub
            End If

            cTile(TileCount).Index = TileCount
            cTile(TileCount).Enabled = True
            cTile(TileCount).Type = cTile(Captured_Index).Type
            cTile(TileCount).TileHeight = cTile(Captured_Index).TileHeight
            cTile(TileCount).ButtonColor = cTile(Captured_Index).ButtonColor

            cTile(TileCount).Level = Insert_Level
            cTile(TileCount).PanelLocation = TheLocation
            cTile(TileCount).Picture = cTile(Captured_Index).Picture
            cTile(TileCount).Patterns = cTile(Captured_Index).Patterns
            cTile(TileCount).PowerConfiguration = cTile(Captured_Index).PowerConfiguration
            cTile(TileCount).InterationalPowerConfiguration = cTile(Captured_Index).InterationalPowerConfiguration
            cTile(TileCount).TileFrameStyle = cTile(Captured_Index).TileFrameStyle
            cTile(TileCount).FinishStyle = cTile(Captured_Index).FinishStyle

            cTile(TileCount).TileON_Counter = cTile(Captured_Index).TileON_Counter
            cTile(TileCount).sifData = cTile(Captured_Index).sifData

            cTile(TileCount).GTable_Counter = cTile(Captured_Index).GTable_Counter

            cTile(TileCount).TileON_Level = cTile(Captured_Index).TileON_Level
            cTile(TileCount).TileOptions = cTile(Captured_Index).TileOptions

            cTile(TileCount).TileOptionDescriptions = cTile(Captured_Index).TileOptionDescriptions

            cTile(TileCount).VeritcalPosition = cTile(Captured_Index).VeritcalPosition


            cTile(TileCount).GlazingFinish = cTile(Captured_Index).GlazingFinish
            cTile(TileCount).ForeColor = cTile(Captured_Index).ForeColor

            cTile(TileCount).Specials = cTile(Captured_Index).Specials

            SnapTileIntoPlace(TileCount, TheLocation)
            ' Complete and Visible are set only after the tile has been snapped into place.
            cTile(TileCount).Complete = cTile(Captured_Index).Complete
            cTile(TileCount).Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Hovering the panel type area selects panel 0; with Ctrl held, the refusing cursor shows that
    ''' tiles cannot be inserted here.
    ''' </summary>
    Private Sub pnlType_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlType.MouseMove
        selectedPanelIndex = 0
        If CtrL_Down Then
            Me.Cursor = cCursors.customCursors(5)
        Else
            Me.Cursor = Cursors.Default
        End If
    End Sub

    Private Sub mnuInsertTile_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuInsertTile.Click
        ' Captures the current tile; holding Ctrl and moving over a face then previews the
        ' insertion.
        CaptureTile(IntcurrentTile)
    End Sub

End Class
