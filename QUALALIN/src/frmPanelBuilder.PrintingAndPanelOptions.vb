Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "Declations----------------------------------------------------------"
    'Panel Components
    'TDIPAD definitions; arrays to create many of the same object


#End Region

#Region "Functions---Checking Panel----"
    ''' <summary>
    ''' Returns False when the placed tiles fill fewer buttons than the panel height needs; any
    ''' height outside the four listed ones always counts as complete.
    ''' </summary>
    Private Function CheckIfPanelComplete() As Boolean
        Dim i As Integer
        Dim ButtonHigh As Integer
        Dim TilesHeight As Integer
        Dim CurrentTileHeight As Integer

        ' Required button count per height, e.g. PH_42 needs 8 buttons.
        Select Case mPanelInfo.TotalHeight
            Case cBELROLIOPanel.PanelHeights.PH_29
                ButtonHigh = 4
            Case cBELROLIOPanel.PanelHeights.PH_42
                ButtonHigh = 8
            Case cBELROLIOPanel.PanelHeights.PH_51
                ButtonHigh = 10
            Case cBELROLIOPanel.PanelHeights.PH_66
                ButtonHigh = 12
            Case Else
                ButtonHigh = 0
        End Select
        CurrentTileHeight = mPanelBuilder.ConvertStrToInt(lblTotalHeight.Text)
        ' For an Integer, Nothing is 0, so an unknown height skips the sum and 0 < 0 gives True.
        If ButtonHigh <> Nothing Then
            ' Tile slots are always 0 to 11.
            For i = 0 To 11
                If cTile(i).Placed Then
                    ' The "/" makes a Double, and storing the sum back in the Integer rounds it.
                    ' Example: two placed tiles whose height text is 32 give 4 + 4 = 8 buttons,
                    ' which meets the PH_42 need of 8.
                    TilesHeight = TilesHeight + (CInt(mTileInfo.ConvertTileHeight_TH_STR(cTile(i).Height)) / 8) 'each button is 8
                End If
            Next i
        End If

        If TilesHeight < ButtonHigh Then Return False Else Return True
    End Function
#End Region

#Region "Printing-----"
    ''' <summary>
    ''' Takes the picture of pnlType without the option markers, leaves it in bmpPanelType scaled to
    ''' 0.85, then shows the markers again.
    ''' </summary>
    Private Sub PicturePanelType()
        ShowOptionCheckMarkers(False)
        ' Lets the hidden markers repaint before the panel is captured; without it they could
        ' still show in the picture.
        System.Windows.Forms.Application.DoEvents()

        bmpPanelType = cCopy.GetFormImage(pnlType)

        bmpPanelType = mPanelBuilder.ResizedBitmap("0.85", bmpPanelType)

        ShowOptionCheckMarkers(True)

    End Sub

    ''' <summary>
    ''' Writes the panel picture as a JPEG; On Error Resume Next means a failed capture or save ends
    ''' silently with no file.
    ''' </summary>
    Private Sub SavePanelBMP(ByVal filePath As String)
        On Error Resume Next

        Dim thePict As System.Drawing.Imaging.ImageFormat = System.Drawing.Imaging.ImageFormat.Jpeg

        Call PicturePanelType()

        ' ImageFormat.Jpeg.ToString() gives "Jpeg", so a path "C:\x\Type1" is saved as
        ' "C:\x\Type1.Jpeg".
        Dim fileName As String = filePath & "." & thePict.ToString()
        bmpPanelType.Save(fileName.Replace("\"c, IO.Path.DirectorySeparatorChar), thePict)

    End Sub


    ''' <summary>
    ''' A True argument shows the option markers and False hides them, but only for placed tiles,
    ''' visible outside panels and a top trim other than N.
    ''' </summary>
    Private Sub ShowOptionCheckMarkers(ByVal bShow As Boolean)
        Dim i As Integer

        For i = 0 To 11
            If cTile(i).Placed = True Then
                cTile(i).picOption.Visible = bShow
            End If
        Next i

        For i = 0 To 1
            If Outsidepanel(i).Visible = True Then
                outsidePic(i).Visible = bShow
            End If
        Next i

        If cPanel(0).TopTrim <> cBELROLIOPanel.TopTrims.N Then
            picTopTrimOption.Visible = bShow
        End If

    End Sub

    Private Sub btnSaveType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveType.Click
        Call SaveFiles(False)

    End Sub

    ''' <summary>
    ''' Opens print selection only for a saved type, and only when the project folder holds at least
    ''' one file; an empty folder does nothing and shows no message.
    ''' </summary>
    Private Sub DoPrint()
        Dim aryPtyCounted() As String

        If newType = False Then
            aryPtyCounted = System.IO.Directory.GetFiles(strTheProjectPath)
            If aryPtyCounted.Length > 0 Then
                Dim OpenProject As frmPrintSelection = New frmPrintSelection
                OpenProject.ShowDialog()
                ' Activated prints the selection; Mono raises it only under a window manager
                If bPrint Then OnActivated(EventArgs.Empty)

            End If
        Else
            MsgBox("To print, You must save this panel type.", _
            MsgBoxStyle.Information, Nothing)
        End If

    End Sub

    ''' <summary>
    ''' Fills PanelOptionPreview(m) with one row per part that has options (top trim, then visible
    ''' panels, then tiles). PN, OC, OD, UL, Side and IndexLevel are parallel arrays indexed by the
    ''' row number.
    ''' </summary>
    Private Sub SetupPanelOptionStructure(ByVal m As Integer)
        Dim x As Integer
        Dim i As Integer
        Dim j As Integer


        Dim TotalOptionCount As Integer


        'count total options on panel
        If cPanel(0).TopTrim_Gtable_Counter > 0 And cPanel(0).TopTrim <> cBELROLIOPanel.TopTrims.N Then
            ' Preserve keeps the rows already built for earlier entries m while the outer array
            ' grows to m.
            ReDim Preserve PanelOptionPreview(m)
            ReDim Preserve PanelOptionPreview(m).PN(TotalOptionCount)
            ReDim Preserve PanelOptionPreview(m).OC(TotalOptionCount)
            ReDim Preserve PanelOptionPreview(m).OD(TotalOptionCount)
            ReDim Preserve PanelOptionPreview(m).UL(TotalOptionCount)
            ReDim Preserve PanelOptionPreview(m).Side(TotalOptionCount)
            ReDim Preserve PanelOptionPreview(m).IndexLevel(TotalOptionCount)

            PanelOptionPreview(m).PN(TotalOptionCount) = cPanel(0).TopTrimPartnumber
            PanelOptionPreview(m).Side(TotalOptionCount) = " "
            PanelOptionPreview(m).IndexLevel(TotalOptionCount) = 5
            ' Option numbers, descriptions and the OLs values are each joined with new lines into
            ' one cell, e.g. codes "A" and "B" become "A" + NewLine + "B".
            For j = 1 To cPanel(0).TopTrim_Gtable_Counter
                For x = 1 To cPanel(0).TopTrimON_Level(j)
                    If PanelOptionPreview(m).OC(TotalOptionCount) = "" Then
                        PanelOptionPreview(m).OC(TotalOptionCount) = _
                           cPanel(0).TopTrimOption.ONs(j, x)
                    Else
                        PanelOptionPreview(m).OC(TotalOptionCount) = PanelOptionPreview(m).OC(TotalOptionCount) _
                        & System.Environment.NewLine & cPanel(0).TopTrimOption.ONs(j, x)

                    End If
                    If PanelOptionPreview(m).OD(TotalOptionCount) = "" Then
                        PanelOptionPreview(m).OD(TotalOptionCount) = _
                        cPanel(0).TopTrimOption.ODs(j, x)

                    Else
                        PanelOptionPreview(m).OD(TotalOptionCount) = PanelOptionPreview(m).OD(TotalOptionCount) _
                        & System.Environment.NewLine & cPanel(0).TopTrimOption.ODs(j, x)
                    End If
                    If PanelOptionPreview(m).UL(TotalOptionCount) = "" Then
                        PanelOptionPreview(m).UL(TotalOptionCount) = _
                        cPanel(0).TopTrimOption.OLs(j, x)
                    Else
                        PanelOptionPreview(m).UL(TotalOptionCount) = PanelOptionPreview(m).UL(TotalOptionCount) _
                        & System.Environment.NewLine & cPanel(0).TopTrimOption.OLs(j, x)
                    End If
                Next x
            Next j
        End If

        ' Only the first two panels are looked at, and only visible ones with option tables.
        For i = 0 To 1

            If cPanel(i).Visible = True Then

                If cPanel(i).GTable_Counter > 0 Then
                    ' The row is advanced when a top trim exists or for panel 1, so with top trim N
                    ' panel 0 takes index 0.
                    If cPanel(0).TopTrim <> cBELROLIOPanel.TopTrims.N Or i > 0 Then TotalOptionCount = TotalOptionCount + 1

                    ReDim Preserve PanelOptionPreview(m)
                    ReDim Preserve PanelOptionPreview(m).PN(TotalOptionCount)
                    ReDim Preserve PanelOptionPreview(m).OC(TotalOptionCount)
                    ReDim Preserve PanelOptionPreview(m).OD(TotalOptionCount)
                    ReDim Preserve PanelOptionPreview(m).UL(TotalOptionCount)
                    ReDim Preserve PanelOptionPreview(m).Side(TotalOptionCount)
                    ReDim Preserve PanelOptionPreview(m).IndexLevel(TotalOptionCount)

                    PanelOptionPreview(m).PN(TotalOptionCount) = cPanel(i).PartNumber
                    PanelOptionPreview(m).Side(TotalOptionCount) = " "
                    ' Panel rows get IndexLevel 3 for panel 0 and 4 for panel 1.
                    PanelOptionPreview(m).IndexLevel(TotalOptionCount) = i + 3

                    For j = 1 To cPanel(i).GTable_Counter
                        For x = 1 To cPanel(i).FrameON_Level(j)
                            ' Empty option codes are skipped for panels, unlike the top trim and
                            ' tile loops.
                            If cPanel(i).sifdata.ONs(j, x) <> "" Then
                                If PanelOptionPreview(m).OC(TotalOptionCount) = "" Then
                                    PanelOptionPreview(m).OC(TotalOptionCount) = _
                                       cPanel(i).sifdata.ONs(j, x)
                                Else
                                    PanelOptionPreview(m).OC(TotalOptionCount) = PanelOptionPreview(m).OC(TotalOptionCount) _
                                    & System.Environment.NewLine & cPanel(i).sifdata.ONs(j, x)

                                End If
                                If PanelOptionPreview(m).OD(TotalOptionCount) = "" Then
                                    PanelOptionPreview(m).OD(TotalOptionCount) = _
                                    cPanel(i).sifdata.ODs(j, x)

                                Else
                                    PanelOptionPreview(m).OD(TotalOptionCount) = PanelOptionPreview(m).OD(TotalOptionCount) _
                                    & System.Environment.NewLine & cPanel(i).sifdata.ODs(j, x)
                                End If
                                If PanelOptionPreview(m).UL(TotalOptionCount) = "" Then
                                    PanelOptionPreview(m).UL(TotalOptionCount) = _
                                    cPanel(i).sifdata.OLs(j, x)
                                Else
                                    PanelOptionPreview(m).UL(TotalOptionCount) = PanelOptionPreview(m).UL(TotalOptionCount) _
                                    & System.Environment.NewLine & cPanel(i).sifdata.OLs(j, x)
                                End If
                            End If
                        Next x
                    Next j
                End If
            End If
        Next i

        For i = 0 To 11
            With cTile(i)


                ' Tiles of the SingleGlazed_BK and DoubleGlazed_BK types never get an option row.
                If .Placed = True And .Type <> TDIPAD.TileTypes.SingleGlazed_BK And .Type <> TDIPAD.TileTypes.DoubleGlazed_BK Then
                    If .GTable_Counter > 0 Then
                        ' Each tile row always takes the next index after the rows before it.
                        TotalOptionCount = TotalOptionCount + 1

                        ReDim Preserve PanelOptionPreview(m)
                        ReDim Preserve PanelOptionPreview(m).PN(TotalOptionCount)
                        ReDim Preserve PanelOptionPreview(m).OC(TotalOptionCount)
                        ReDim Preserve PanelOptionPreview(m).OD(TotalOptionCount)
                        ReDim Preserve PanelOptionPreview(m).UL(TotalOptionCount)
                        ReDim Preserve PanelOptionPreview(m).Side(TotalOptionCount)
                        ReDim Preserve PanelOptionPreview(m).IndexLevel(TotalOptionCount)

                        PanelOptionPreview(m).PN(TotalOptionCount) = .PartNumber
                        ' Tile rows carry their side text and vertical position, where frame rows
                        ' use a blank side and fixed levels.
                        PanelOptionPreview(m).Side(TotalOptionCount) = mTileInfo.ConvertTileLocation_Str(.PanelLocation)
                        PanelOptionPreview(m).IndexLevel(TotalOptionCount) = .VeritcalPosition
                        For j = 1 To .GTable_Counter
                            For x = 1 To .TileON_Level(j)
                                If PanelOptionPreview(m).OC(TotalOptionCount) = "" Then
                                    PanelOptionPreview(m).OC(TotalOptionCount) = _
                                      .sifData.ONs(j, x)
                                Else
                                    PanelOptionPreview(m).OC(TotalOptionCount) = PanelOptionPreview(m).OC(TotalOptionCount) _
                                    & System.Environment.NewLine & .sifData.ONs(j, x)

                                End If
                                If PanelOptionPreview(m).OD(TotalOptionCount) = "" Then
                                    PanelOptionPreview(m).OD(TotalOptionCount) = _
                                    .sifData.ODs(j, x)
                                Else
                                    PanelOptionPreview(m).OD(TotalOptionCount) = PanelOptionPreview(m).OD(TotalOptionCount) _
                                    & System.Environment.NewLine & .sifData.ODs(j, x)
                                End If
                                If PanelOptionPreview(m).UL(TotalOptionCount) = "" Then
                                    PanelOptionPreview(m).UL(TotalOptionCount) = _
                                     .sifData.OLs(j, x)
                                Else
                                    PanelOptionPreview(m).UL(TotalOptionCount) = PanelOptionPreview(m).UL(TotalOptionCount) _
                                    & System.Environment.NewLine & .sifData.OLs(j, x)
                                End If
                            Next x
                        Next j
                    End If
                End If
            End With
        Next i
        ' Itemcount holds the last row index used, not the number of rows. Example: top trim,
        ' panel 0 and one tile with options give rows 0, 1 and 2, so Itemcount is 2.
        ReDim Preserve PanelOptionPreview(m)
        PanelOptionPreview(m).Itemcount = TotalOptionCount
    End Sub

    ''' <summary>
    ''' Previews only the current type and only when Outsidepanel(0) is visible; an unsaved type
    ''' gets a message instead.
    ''' </summary>
    Private Sub DoPrintPreview()
        Dim i As Integer
        If Outsidepanel(0).Visible = True Then
            If newType = True Then
                MsgBox("To print preview, You must save this panel type.", _
                MsgBoxStyle.Information, "Print Preview")

            Else
                Dim strPanelTypeSelected As String
                ' One slot per list entry; only the entry that matches the current name plus
                ' ".pty" is filled, and SetPrintVariables skips the empty slots.
                ReDim SelectedTypes(lstTypesList.Items.Count - 1)
                strPanelTypeSelected = strPanelTypeName & ".pty"
                For i = 0 To lstTypesList.Items.Count - 1
                    If strPanelTypeSelected = CStr(lstTypesList.Items(i)) Then
                        SelectedTypes(i) = strPanelTypeSelected
                        Exit For
                    End If
                Next i
                ' Tells SetPrintVariables to size its arrays for one type.
                SelectedListIndex = 1
                System.Windows.Forms.Application.DoEvents()
                SetPrintVariables(lstTypesList.Items.Count - 1, SelectedTypes)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Builds "outside|inside" lists of tile Top values minus 50, in tile slot order. Example:
    ''' outside tiles at Top 150 and 250 and an inside tile at 100 give "100,200|50".
    ''' </summary>
    Private Function ColorTextLabelTop() As String
        Dim i As Integer
        Dim srInnerTileTexts() As Integer
        Dim srOuterTileTexts() As Integer
        Dim TileInnerPlace As Integer
        Dim TileOuterPlace As Integer
        Dim MainTopTileTexts As String
        Dim mainInnerTopTileTexts As String

        ' Fifteen slots are more than the twelve tile slots can fill.
        ReDim srInnerTileTexts(14)
        ReDim srOuterTileTexts(14)
        MainTopTileTexts = ""
        mainInnerTopTileTexts = ""

        For i = 0 To 11
            If cTile(i).Placed Then
                ' Every placed tile not marked PanelInside goes to the outside list here.
                If cTile(i).PanelLocation = TDIPAD.PanelLocations.PanelInside Then
                    srInnerTileTexts(TileInnerPlace) = cTile(i).Top - 50
                    If mainInnerTopTileTexts = "" Then
                        mainInnerTopTileTexts = srInnerTileTexts(TileInnerPlace)
                    Else
                        mainInnerTopTileTexts = mainInnerTopTileTexts & "," & srInnerTileTexts(TileInnerPlace)
                    End If
                    TileInnerPlace += 1
                Else
                    srOuterTileTexts(TileOuterPlace) = cTile(i).Top - 50
                    If MainTopTileTexts = "" Then
                        MainTopTileTexts = srOuterTileTexts(TileOuterPlace)
                    Else
                        MainTopTileTexts = MainTopTileTexts & "," & srOuterTileTexts(TileOuterPlace)
                    End If
                    TileOuterPlace += 1
                End If
            End If
        Next i

        Return MainTopTileTexts & "|" & mainInnerTopTileTexts
    End Function

    ''' <summary>
    ''' Builds "outside|inside" lists of tile labels from FindTileColorLabel in tile slot order, in
    ''' the same form as ColorTextLabelTop. Unlike that function, it skips tiles whose location is
    ''' neither inside nor outside.
    ''' </summary>
    Private Function ColorTextLabel() As String
        Dim TileOuterPlace As Integer
        Dim TileInnerPlace As Integer
        Dim srOuterTileTexts(14) As String
        Dim MainTileTexts As String
        Dim srInnerTileTexts(14) As String
        Dim mainInnerTileTexts As String
        Dim i As Integer

        MainTileTexts = ""
        mainInnerTileTexts = ""

        For i = 0 To 11
            If cTile(i).Placed Then
                If cTile(i).PanelLocation = TDIPAD.PanelLocations.PanelInside Then
                    srInnerTileTexts(TileInnerPlace) = FindTileColorLabel(cTile(i).ButtonColor, i)
                    If mainInnerTileTexts = "" Then
                        mainInnerTileTexts = srInnerTileTexts(TileInnerPlace)
                    Else
                        mainInnerTileTexts = mainInnerTileTexts & "," & srInnerTileTexts(TileInnerPlace)
                    End If
                    TileInnerPlace += 1
                End If
                If cTile(i).PanelLocation = TDIPAD.PanelLocations.PanelOutside Then
                    srOuterTileTexts(TileOuterPlace) = FindTileColorLabel(cTile(i).ButtonColor, i)
                    If MainTileTexts = "" Then
                        MainTileTexts = srOuterTileTexts(TileOuterPlace)
                    Else
                        MainTileTexts = MainTileTexts & "," & srOuterTileTexts(TileOuterPlace)
                    End If
                    TileOuterPlace += 1
                End If
            End If
        Next i
        Return MainTileTexts & "|" & mainInnerTileTexts
    End Function


    ''' <summary>
    ''' Loads each named .pty from the project folder in turn and gathers its name, description,
    ''' labels, panel image, option rows, fabric legend and notes into shared arrays. It then hides
    ''' this form while the modal preview runs.
    ''' </summary>
    Sub SetPrintVariables(ByVal pnlIndex As Integer, ByVal pnlTypeName() As String)
        Dim i As Integer
        Dim j As Integer
        Dim localIndex As Integer
        'Texts
        ReDim PreviewPanelType(SelectedListIndex - 1)
        ReDim TileColorTextLabel(SelectedListIndex)
        ReDim TileColorTextLabelTop(SelectedListIndex)
        ReDim PanelTypeBitmap(SelectedListIndex - 1)

        ReDim strFabricLegend(SelectedListIndex - 1, 1)
        ReDim Text_Notes(SelectedListIndex - 1, 2)
        ReDim PreviewPanelTypeDescription(SelectedListIndex - 1)

        ' Resets the option rows so that SetupPanelOptionStructure starts each preview from one
        ' empty entry.
        ReDim PanelOptionPreview(0)

        Preview = True
        ' localIndex counts loaded types from 1; most arrays store at localIndex - 1, but the
        ' label arrays store at localIndex.
        localIndex = 1
        For i = 0 To pnlIndex
            If pnlTypeName(i) <> "" Then
                ' A type that fails to load ends the whole routine before any preview is shown.
                If Load_PTY(strTheProjectPath & "\" & pnlTypeName(i)) = False Then
                    Preview = False
                    Exit Sub 'problem leave
                End If
                ' Lets the loaded panel draw before its labels and picture are taken from the
                ' controls.
                System.Windows.Forms.Application.DoEvents()

                PreviewPanelType(localIndex - 1) = strPanelTypeName
                PreviewPanelTypeDescription(localIndex - 1) = cPanel(0).TypeDescription

                TileColorTextLabel(localIndex) = ColorTextLabel()
                TileColorTextLabelTop(localIndex) = ColorTextLabelTop()

                ' The preview image is captured from pnlDesign, while PicturePanelType captures
                ' pnlType.
                PanelTypeBitmap(localIndex - 1) = cCopy.GetFormImage(pnlDesign)

                Call SetupPanelOptionStructure(localIndex - 1)
                For j = 0 To 1
                    ' Both legend columns receive the result of a separate call to
                    ' FabricColorLegend.
                    strFabricLegend(localIndex - 1, j) = FabricColorLegend()
                Next j
                For j = 0 To 2
                    Text_Notes(localIndex - 1, j) = Text_Note(j)
                Next j
                localIndex = localIndex + 1

                PicturePanelType()
            End If
        Next i
        Me.Visible = False

        ' Passes the type count to ShowPrintPreview, then shows frmPreview modally and shows this
        ' form again after it closes.
        ShowPrintPreview(SelectedListIndex)
        Dim frmPrintPreview As New frmPreview
        frmPrintPreview.ShowDialog()
        Me.Visible = True
        Preview = False
    End Sub

    ''' <summary>
    ''' Gives the short label printed for a tile: the fabric colour name for tackable and fabric
    ''' types, and a fixed word for the others.
    ''' </summary>
    Private Function FindTileColorLabel(ByVal TilesColor As System.Drawing.Color, ByVal Index As Integer) As String
        Dim i As Int16
        Dim strTileFabric As String
        Dim strTileType As TDIPAD.TileTypes
        strTileType = cTile(Index).Type
        Select Case strTileType
            Case TDIPAD.TileTypes.TackableD, TDIPAD.TileTypes.TackableL, TDIPAD.TileTypes.TackablePowerL, _
            TDIPAD.TileTypes.TackablePowerIntL, TDIPAD.TileTypes.FabricBaseFeedL
                strTileFabric = ""
                ' Colours are matched by their ToString text against ColorColor(1) to
                ' ColorColor(10); an unmatched colour gives an empty label.
                For i = 1 To 10
                    If TilesColor.ToString = ColorColor(i).ToString Then
                        strTileFabric = ColorText(i)
                        Exit For
                    End If
                Next i
                Return strTileFabric
            Case TDIPAD.TileTypes.WindowDoubleD
                Return "DblGlz"
            Case TDIPAD.TileTypes.WindowDoubleL
                Return "DblGlz"
            Case TDIPAD.TileTypes.WindowSingleD
                Return "SglGlz"
            Case TDIPAD.TileTypes.WindowSingleL
                Return "SglGlz"
            Case TDIPAD.TileTypes.SolidD
                Return "Solid"
            Case TDIPAD.TileTypes.WhiteboardD
                Return "WhiteBd"
            Case TDIPAD.TileTypes.WhiteboardL
                Return "WhiteBd"
            Case TDIPAD.TileTypes.AccessoryD, TDIPAD.TileTypes.AccessoryL
                Return "Accessory"
            Case Else
                Return ""
        End Select

    End Function
#End Region

#Region "Panel Option Clicks"

    ''' <summary>
    ''' With True it first shows the modal options dialog and stops if that dialog was cancelled. It
    ''' then sets the panel label and either clears all top trim option data (top trim N) or opens
    ''' the top trim catalog.
    ''' </summary>
    Private Sub ShowPanelOption(Optional ByVal ShowOption As Boolean = False)
        If ShowOption = True Then 'calls option detail
            ' Drops TopMost so the modal dialog can appear above this form, then restores the
            ' user's setting.
            Me.TopMost = False
            Dim OptionsForm As frmOptionsPanel = New frmOptionsPanel()
            OptionsForm.ShowDialog()
            If boolAlwaysOnTop = True Then
                Me.TopMost = True
            Else
                Me.TopMost = False
            End If
            ' Cancel is a shared flag; it is reset to False here so the next dialog starts clean.
            If Cancel = True Then
                IncompleteOptions(False, 0)
                If cPanel(0).TopTrim = cBELROLIOPanel.TopTrims.N Then
                    picTopTrimOption.Image = Nothing
                Else
                    picTopTrimOption.Image = My.Resources.Incomplete
                End If
                Cancel = False
                Exit Sub
            End If
        End If
        Call SetPanelOptionLabel()
        If cPanel(0).TopTrim = cBELROLIOPanel.TopTrims.N Then
            ' With no top trim, the top trim option tables and counters are emptied, so
            ' SetupPanelOptionStructure adds no top trim row.
            With cPanel(0)
                .TopTrimOption = Nothing
                .TopTrimON_Counter = 0
                .TopTrim_Gtable_Counter = 0
                .TopTrimON_Level = Nothing
                Call ClearTopTrimSpecials()
                Call AssignToptrimPartnumber()
            End With
            Call ClearTopTrimSpecials()
            picTopTrimOption.Image = Nothing
        Else 'call toptrim catalog
            ' The flag is set only around this catalog call and cleared below on every path that
            ' reaches the end.
            TopTrimOption = True
            CatalogView_Panel(0, boolCatalogView, False)
            If Cancel = True Then
                IncompleteOptions(False, 0)
                ' A cancelled catalog leaves the top trim marked with the Incomplete image.
                picTopTrimOption.Image = My.Resources.Incomplete
                Cancel = False
            End If
        End If
        TopTrimOption = False

    End Sub

#End Region

End Class
