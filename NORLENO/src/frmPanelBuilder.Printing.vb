Imports System.IO

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs before the form closes. When PromptForSaving returns True the close is cancelled and
    ''' the form stays open; otherwise FormClosed follows and runs CloseBuilder.
    ''' </summary>
    Private Sub frmBuilder_FormClosing(ByVal sender As Object, _
        ByVal e As System.Windows.Forms.FormClosingEventArgs) _
        Handles Me.FormClosing

        If PromptForSaving() Then
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' Hides the builder, clears the 24 and 30 inch flags, then opens frmProjectBuilt as
    ''' a modal dialog. The caller, here the FormClosed handler, does not get control back until
    ''' that dialog is dismissed.
    ''' </summary>
    Private Sub CloseBuilder()

        Me.Hide()

        Dim strPanelType As String
        strPanelType = strPanelTypeName
        bool30inchadded = False
        bool24inchadded = False
        Dim f As New frmProjectBuilt
        f.ShowDialog()
    End Sub

    Private Sub frmBuilder_FormClosed(ByVal sender As Object, _
        ByVal e As System.Windows.Forms.FormClosedEventArgs) _
        Handles Me.FormClosed

        ' The project dialog opens only from here, after closing has gone through, so a close
        ' cancelled in FormClosing never reaches it.
        CloseBuilder()

    End Sub

    ''' <summary>
    ''' Copies option text for the loaded type into PanelOptionPreview(pnlPrintIndex), one row per
    ''' source in a fixed order: the top trim, then visible panels from cPanel(3) down to cPanel(0),
    ''' then placed tiles 0 to 14. Each row carries a part number, a side text, an IndexLevel and
    ''' three newline-joined texts in OC, OD and UL. pnlIndex starts at -1 and is raised before each
    ''' row, so rows start at 0. ItemCount ends up as the last row index, not the count: three rows
    ''' give 2.
    ''' </summary>
    Private Sub SetupPanelOptionStructure(ByVal pnlPrintIndex As Integer)

        Dim pnlIndex As Integer = -1
        Dim lIndex As Integer
        Dim j As Integer
        Dim k As Integer

        ''''''''''''''' PANEL TOPTRIM option'''''''''''''''''''''''''
        If cPanel(0).TopTrim_Gtable_Counter > 0 And cPanel(0).TopTrim <> cTLEPanel.PanelTopTrim.N Then
            ' A top-trim row is made only when the trim has at least one table column and the trim
            ' is not N. It always gets IndexLevel 10 and a blank side.
            pnlIndex = pnlIndex + 1
            ' Each block of ReDim Preserve grows the row arrays by one. The outer array is kept at
            ' size pnlPrintIndex so earlier types' rows survive. Every parallel inner array is
            ' resized to the new row index so they all stay the same length.
            ReDim Preserve PanelOptionPreview(pnlPrintIndex)
            ReDim Preserve PanelOptionPreview(pnlPrintIndex).Side(pnlIndex)
            ReDim Preserve PanelOptionPreview(pnlPrintIndex).PN(pnlIndex)
            ReDim Preserve PanelOptionPreview(pnlPrintIndex).OC(pnlIndex)
            ReDim Preserve PanelOptionPreview(pnlPrintIndex).OD(pnlIndex)
            ReDim Preserve PanelOptionPreview(pnlPrintIndex).UL(pnlIndex)
            ReDim Preserve PanelOptionPreview(pnlPrintIndex).IndexLevel(pnlIndex)
            ' In this block k holds the print slot and j walks the ON levels; the panel block
            ' below swaps the roles, with j as the slot and k as the level.
            k = pnlPrintIndex
            PanelOptionPreview(k).PN(pnlIndex) = cPanel(0).TopTrimPartnumber
            PanelOptionPreview(k).Side(pnlIndex) = " "
            PanelOptionPreview(k).IndexLevel(pnlIndex) = 10

            ' The outer loop walks table columns 1 to TopTrim_Gtable_Counter and the inner loop
            ' walks levels 1 to that column's TopTrimON_Level; both are 1-based.
            For lIndex = 1 To cPanel(0).TopTrim_Gtable_Counter
                For j = 1 To cPanel(0).TopTrimON_Level(lIndex)

                    '**********************************************
                    ' Panel option type
                    '**********************************************
                    ' .OC "ON Level" 
                    ' .ONs The text that describes the "ON Level".
                    If PanelOptionPreview(k).OC(pnlIndex) = "" Then
                        ' The first text goes in as is and each later one is appended after a line
                        ' break, so "A" then "B" give "A", newline, "B". An empty text met while
                        ' the field is still empty leaves it empty, so no leading blank line
                        ' appears.
                        PanelOptionPreview(k).OC(pnlIndex) = _
                        cPanel(0).TopTrimOption.ONs(lIndex, j)
                    Else
                        PanelOptionPreview(k).OC(pnlIndex) = PanelOptionPreview(k).OC(pnlIndex) & _
                            Environment.NewLine & cPanel(0).TopTrimOption.ONs(lIndex, j)
                    End If
                    ' .OD "OFF Level" .appl_type not appl type
                    ' .ODs The text that describes the "OFF" level or (not appl_type=false).
                    If PanelOptionPreview(k).OD(pnlIndex) = "" Then
                        PanelOptionPreview(k).OD(pnlIndex) = _
                            cPanel(0).TopTrimOption.ODs(lIndex, j)
                    Else
                        PanelOptionPreview(k).OD(pnlIndex) = PanelOptionPreview(k).OD(pnlIndex) & _
                            Environment.NewLine & cPanel(0).TopTrimOption.ODs(lIndex, j)
                    End If
                    ' .UL Xtra-Light.
                    ' .OLs The text that describes the Xtra-Light level.
                    If PanelOptionPreview(k).UL(pnlIndex) = "" Then
                        PanelOptionPreview(k).UL(pnlIndex) = _
                            cPanel(0).TopTrimOption.OLs(lIndex, j)
                    Else
                        PanelOptionPreview(k).UL(pnlIndex) = PanelOptionPreview(k).UL(pnlIndex) & _
                            Environment.NewLine & cPanel(0).TopTrimOption.OLs(lIndex, j)
                    End If

                Next j
            Next lIndex
        End If   '' end of Top Trim case


        ''''''''''''''' end of TOP TRIM '''''''''''''''''''


        For nIndex = 3 To 0 Step -1

            ' Panels are walked from 3 down to 0, so the row for cPanel(3) comes before the row
            ' for cPanel(0). Only visible panels with a non-zero GTable_Counter add a row.
            With cPanel(nIndex)

                If .Visible = True Then

                    If .GTable_Counter > 0 Then

                        ' .Visible
                        ' if it's true then it's on the screen.

                        '**********************************************
                        ' Panel option type
                        '**********************************************

                            pnlIndex = pnlIndex + 1
                            ReDim Preserve PanelOptionPreview(pnlPrintIndex)
                            ReDim Preserve PanelOptionPreview(pnlPrintIndex).Side(pnlIndex)
                            ReDim Preserve PanelOptionPreview(pnlPrintIndex).PN(pnlIndex)
                            ReDim Preserve PanelOptionPreview(pnlPrintIndex).OC(pnlIndex)
                            ReDim Preserve PanelOptionPreview(pnlPrintIndex).OD(pnlIndex)
                            ReDim Preserve PanelOptionPreview(pnlPrintIndex).UL(pnlIndex)
                            ReDim Preserve PanelOptionPreview(pnlPrintIndex).IndexLevel(pnlIndex)
                            j = pnlPrintIndex

                            PanelOptionPreview(j).PN(pnlIndex) = .PartNumber
                            PanelOptionPreview(j).Side(pnlIndex) = " "
                            ' IndexLevel is nIndex + 6, so panels 3, 2, 1 and 0 get levels 9, 8, 7
                            ' and 6, all below the top trim's 10.
                            PanelOptionPreview(j).IndexLevel(pnlIndex) = nIndex + 6

                            For pIndex = 1 To .GTable_Counter
                                For k = 1 To .FrameON_Level(pIndex)

                                    '**********************************************
                                    ' Panel option type
                                    '**********************************************
                                    '.OC "ON Level"
                                    If cPanel(nIndex).sifData.ONs(pIndex, k) <> "" Then

                                        ' Unlike the top-trim and tile blocks, a level whose ON
                                        ' text is empty is skipped whole here, so its OD and UL
                                        ' texts are not copied either.
                                        If PanelOptionPreview(j).OC(pnlIndex) = "" Then
                                            PanelOptionPreview(j).OC(pnlIndex) = _
                                                cPanel(nIndex).sifData.ONs(pIndex, k)
                                        Else
                                            PanelOptionPreview(j).OC(pnlIndex) = PanelOptionPreview(j).OC(pnlIndex) & _
                                                Environment.NewLine & cPanel(nIndex).sifData.ONs(pIndex, k)
                                        End If
                                        ' .OD "OFF Level" .appl_type not appl type
                                        ' .ODs The text that describes the "OFF" level or (not appl_type=false).
                                        If PanelOptionPreview(j).OD(pnlIndex) = "" Then
                                            PanelOptionPreview(j).OD(pnlIndex) = _
                                                cPanel(nIndex).sifData.ODs(pIndex, k)
                                        Else
                                            PanelOptionPreview(j).OD(pnlIndex) = PanelOptionPreview(j).OD(pnlIndex) & _
                                                Environment.NewLine & cPanel(nIndex).sifData.ODs(pIndex, k)
                                        End If
                                        ' .UL Xtra-Light.
                                        ' .OLs The text that describes the Xtra-Light level.
                                        If PanelOptionPreview(j).UL(pnlIndex) = "" Then
                                            PanelOptionPreview(j).UL(pnlIndex) = _
                                                cPanel(nIndex).sifData.OLs(pIndex, k)
                                        Else
                                            PanelOptionPreview(j).UL(pnlIndex) = PanelOptionPreview(j).UL(pnlIndex) & _
                                                Environment.NewLine & cPanel(nIndex).sifData.OLs(pIndex, k)
                                        End If

                                    End If ' if ON Level <> ""

                                Next k
                            Next pIndex

                    End If
                End If
            End With
        Next nIndex


        ''''''''''''''''''''''''''''ceil nd floor starts here

        For i = 0 To 14
            ' Tiles 0 to 14 are scanned in index order. A placed tile adds a row unless it is one
            ' of the eight glazed-back types or has no table columns.
            With cTile(i)

                ' .sifData.ONs() = The Panel Section number.
                ' .sifData.ODs() = The Horizontal cut
                ' .sifData.OLs() = The Vertical cut
                ' Then array of strings that describe the option for that row and colume.

                ' GTable_Counter = # of columns
                If .Placed Then
                    If Not .Type = TLEPAD.TileTypes.Architectural_Glazed_Corridor_Back And _
                       Not .Type = TLEPAD.TileTypes.Architectural_Glazed_Back And _
                       Not .Type = TLEPAD.TileTypes.Double_Architectural_Glazed_Back And _
                       Not .Type = TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor_Back And _
                       Not .Type = TLEPAD.TileTypes.Double_Glazed_Back And _
                       Not .Type = TLEPAD.TileTypes.Double_Glaze_Corridor_Back And _
                       Not .Type = TLEPAD.TileTypes.Glazed_Back And _
                       Not .Type = TLEPAD.TileTypes.Glazed_Corridor_Back Then
                        If .GTable_Counter > 0 Then
                            pnlIndex = pnlIndex + 1
                            ReDim Preserve PanelOptionPreview(pnlPrintIndex)
                            ReDim Preserve PanelOptionPreview(pnlPrintIndex).Side(pnlIndex)
                            ReDim Preserve PanelOptionPreview(pnlPrintIndex).PN(pnlIndex)
                            ReDim Preserve PanelOptionPreview(pnlPrintIndex).OC(pnlIndex)
                            ReDim Preserve PanelOptionPreview(pnlPrintIndex).OD(pnlIndex)
                            ReDim Preserve PanelOptionPreview(pnlPrintIndex).UL(pnlIndex)
                            ReDim Preserve PanelOptionPreview(pnlPrintIndex).IndexLevel(pnlIndex)

                            'added 21jul
                            PanelOptionPreview(pnlPrintIndex).PN(pnlIndex) = .PartNumber
                            ' Tile rows take their side text from the tile's location and use the
                            ' tile's VeritcalPosition as IndexLevel, where trim and panel rows use
                            ' a blank side and fixed levels.
                            PanelOptionPreview(pnlPrintIndex).Side(pnlIndex) = ConvertTileLocation_Str(.PanelLocation)
                            PanelOptionPreview(pnlPrintIndex).IndexLevel(pnlIndex) = .VeritcalPosition

                            ' Same joining rule as the blocks above, driven by GTable_Counter
                            ' columns and TileON_Level levels, with no skip for an empty ON text.
                            For lIndex = 1 To .GTable_Counter
                                For j = 1 To .TileON_Level(lIndex)
                                    If PanelOptionPreview(pnlPrintIndex).OC(pnlIndex) = "" Then
                                        PanelOptionPreview(pnlPrintIndex).OC(pnlIndex) = _
                                            .sifData.ONs(lIndex, j)
                                    Else
                                        PanelOptionPreview(pnlPrintIndex).OC(pnlIndex) = _
                                            PanelOptionPreview(pnlPrintIndex).OC(pnlIndex) & Environment.NewLine & .sifData.ONs(lIndex, j)
                                    End If
                                    If PanelOptionPreview(pnlPrintIndex).OD(pnlIndex) = "" Then
                                        PanelOptionPreview(pnlPrintIndex).OD(pnlIndex) = _
                                            .sifData.ODs(lIndex, j)
                                    Else
                                        PanelOptionPreview(pnlPrintIndex).OD(pnlIndex) = _
                                            PanelOptionPreview(pnlPrintIndex).OD(pnlIndex) & Environment.NewLine & .sifData.ODs(lIndex, j)
                                    End If
                                    If PanelOptionPreview(pnlPrintIndex).UL(pnlIndex) = "" Then
                                        PanelOptionPreview(pnlPrintIndex).UL(pnlIndex) = _
                                            .sifData.OLs(lIndex, j)
                                    Else
                                        PanelOptionPreview(pnlPrintIndex).UL(pnlIndex) = PanelOptionPreview(pnlPrintIndex).UL(pnlIndex) & Environment.NewLine & .sifData.OLs(lIndex, j)
                                    End If
                                Next j
                            Next lIndex
                        End If
                    End If
                End If
            End With
        Next i


        ' set the # of option in panelOptionpreview.
        ReDim Preserve PanelOptionPreview(pnlPrintIndex)
        PanelOptionPreview(pnlPrintIndex).ItemCount = pnlIndex

    End Sub

    ''' <summary>
    ''' Prints only a saved type; for a new type it shows a message instead. The selection dialog
    ''' opens only when the project folder holds at least one file, and an empty folder does nothing
    ''' and shows no message.
    ''' </summary>
    Private Sub DoPrint()

        ' Used for printing only.

        If newType = False Then

            Dim pfiles() As String
            pfiles = Directory.GetFiles(strTheProjectPath)
            If pfiles.Length > 0 Then
                Dim f As New frmPrintSelection
                f.ShowDialog()
                ' Activated prints the selection; Mono raises it only under a window manager
                If bPrint Then OnActivated(EventArgs.Empty)
            End If

        Else
            MsgBox("To print, You must save this panel type.", _
                MsgBoxStyle.Information)
        End If

    End Sub

    ''' <summary>
    ''' Previews only the current type, and only when outside panel 0 or 1 is visible; an unsaved
    ''' type gets a message and the preview stops.
    ''' </summary>
    Private Sub DoPrintPreview()

        If Outsidepanel(0).Visible = True Or Outsidepanel(1).Visible = True Then
            If newType = True Then
                MsgBox("To preview, You must save this panel type.", _
                    MsgBoxStyle.Information, "Panel Type Preview")
                Exit Sub
            End If

            ' SelectedTypes gets one slot per list entry, but only the entry equal to the current
            ' type name plus .pty is filled. The rest stay Nothing, which VB string comparison
            ' treats as equal to "", so SetPrintVariables skips them.
            ReDim SelectedTypes(lstTypesList.Items.Count - 1)

            Dim i As Integer
            Dim findstr As String
            findstr = strPanelTypeName & ".pty"

            ' If no list entry matches, every slot stays Nothing and no type is loaded, yet
            ' SetPrintVariables still opens the preview window.
            For i = 0 To lstTypesList.Items.Count - 1
                If findstr = CType(lstTypesList.Items(i), String) Then
                    SelectedTypes(i) = findstr
                    Exit For
                End If
            Next i

            ' A value of 1 sizes the preview arrays in SetPrintVariables for exactly one type.
            SelectedListIndex = 1   ' index into array to get 1st pty path

            ' DoEvents lets pending paint and input messages run before loading and previewing
            ' start.
            Application.DoEvents()
            SetPrintVariables(lstTypesList.Items.Count - 1, SelectedTypes)

        End If

    End Sub

    ''' <summary>
    ''' Builds "floor|ceil" position text. Each placed tile's Top minus 63 is comma-joined in tile
    ''' order, with inside tiles after the bar and all others before it. Outside tiles at Top 100
    ''' and 163 plus an inside tile at Top 80 give "37,100|17"; no placed tiles give "|".
    ''' </summary>
    Private Function ColorTextLabelTop() As String
        ' Used only for a preview.

        Dim i As Integer
        Dim cntrR_outside As Integer
        Dim cntrR_inside As Integer
        Dim Ceil() As Integer
        Dim Floor() As Integer
        Dim strFloor As String
        Dim strCeil As String

        ' Fifteen slots match the fifteen tiles scanned, so neither counter can pass index 14.
        ReDim Ceil(14) 'MAX # of tiles
        ReDim Floor(14) 'MAX # of tiles
        strFloor = ""
        strCeil = ""

        For i = 0 To 14

            With cTile(i)

                If .Placed = True Then

                    ' Any location other than PanelInside lands in the floor list. ColorTextLabel
                    ' differs here: it adds only PanelOutside tiles to its floor list.
                    If .PanelLocation = TLEPAD.PanelLocations.PanelInside Then
                        Ceil(cntrR_inside) = .Top - 63

                        If strCeil = "" Then
                            strCeil = CType(Ceil(cntrR_inside), String)
                        Else
                            strCeil = strCeil + "," + CType((Ceil(cntrR_inside)), String)
                        End If

                        cntrR_inside += 1
                    Else

                        Floor(cntrR_outside) = .Top - 63
                        If strFloor = "" Then
                            strFloor = CType(Floor(cntrR_outside), String)
                        Else
                            strFloor = strFloor + "," + CType((Floor(cntrR_outside)), String)
                        End If

                        cntrR_outside += 1
                    End If
                End If
            End With
        Next i


        ColorTextLabelTop = strFloor + "|" + strCeil

    End Function

    ''' <summary>
    ''' Names a tile's finish for the preview legend. Fabric tiles, marked by a Tag of "Fabric",
    ''' look up their color among ColorColor(1) to ColorColor(10) and return the matching ColorText
    ''' entry, or "" when none matches. Other tiles get a fixed word by type family, and unlisted
    ''' types get "".
    ''' </summary>
    Private Function FindTileColorLabel(ByVal TilesColor As System.Drawing.Color, _
    ByVal Index As Integer) As String

        Dim i As Short
        Dim TilesType As TLEPAD.TileTypes
        TilesType = cTile(Index).Type

        If cTile(Index).Tag.ToString = "Fabric" Then

            FindTileColorLabel = ""

            For i = 1 To 10
                ' Colors are compared by their ToString text, so a named color and an ARGB color
                ' with the same channels give different text and do not match. The first match
                ' wins.
                If TilesColor.ToString = ColorColor(i).ToString Then
                    FindTileColorLabel = ColorText(i)
                    Exit For
                End If
            Next

        Else

            ' Corridor, floor-flush and power/comm variants share their family's word. Every
            ' glazed back type maps to GLZ_BK, while the front glazed types map to GLAZED.
            Select Case cTile(Index).Type

                Case TLEPAD.TileTypes.Wood : FindTileColorLabel = "WOOD"
                Case TLEPAD.TileTypes.Wood_Corridor : FindTileColorLabel = "WOOD"
                Case TLEPAD.TileTypes.Wood_PowerComm : FindTileColorLabel = "WOOD"

                Case TLEPAD.TileTypes.BaseBoard : FindTileColorLabel = "BASEBD"
                Case TLEPAD.TileTypes.BaseBoard_Corridor : FindTileColorLabel = "BASEBD"

                Case TLEPAD.TileTypes.Accessory : FindTileColorLabel = "ACCSRY"
                Case TLEPAD.TileTypes.Whiteboard : FindTileColorLabel = "WHITEBD"

                Case TLEPAD.TileTypes.Glazed : FindTileColorLabel = "GLAZED"
                Case TLEPAD.TileTypes.Glazed_Corridor : FindTileColorLabel = "GLAZED"

                Case TLEPAD.TileTypes.Double_Glazed : FindTileColorLabel = "GLAZED"
                Case TLEPAD.TileTypes.Double_Glazed_Corridor : FindTileColorLabel = "GLAZED"

                Case TLEPAD.TileTypes.Architectural_Glazed : FindTileColorLabel = "GLAZED"
                Case TLEPAD.TileTypes.Architectural_Glazed_Corridor : FindTileColorLabel = "GLAZED"

                Case TLEPAD.TileTypes.Double_Architectural_Glazed : FindTileColorLabel = "GLAZED"
                Case TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor : FindTileColorLabel = "GLAZED"

                Case TLEPAD.TileTypes.Architectural : FindTileColorLabel = "ARCH"
                Case TLEPAD.TileTypes.Architectural_Corridor : FindTileColorLabel = "ARCH"
                Case TLEPAD.TileTypes.Architectural_FloorFlush : FindTileColorLabel = "ARCH"

                Case TLEPAD.TileTypes.Glazed_Back : FindTileColorLabel = "GLZ_BK"
                Case TLEPAD.TileTypes.Glazed_Corridor_Back : FindTileColorLabel = "GLZ_BK"

                Case TLEPAD.TileTypes.Double_Glazed_Back : FindTileColorLabel = "GLZ_BK"
                Case TLEPAD.TileTypes.Double_Glaze_Corridor_Back : FindTileColorLabel = "GLZ_BK"

                Case TLEPAD.TileTypes.Architectural_Glazed_Back : FindTileColorLabel = "GLZ_BK"
                Case TLEPAD.TileTypes.Architectural_Glazed_Corridor_Back : FindTileColorLabel = "GLZ_BK"

                Case TLEPAD.TileTypes.Double_Architectural_Glazed_Back : FindTileColorLabel = "GLZ_BK"
                Case TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor_Back : FindTileColorLabel = "GLZ_BK"

                Case TLEPAD.TileTypes.Architectural_FloorFlush_Corridor : FindTileColorLabel = "ARCH"

                Case TLEPAD.TileTypes.Metal : FindTileColorLabel = "METAL"
                Case TLEPAD.TileTypes.Metal_Corridor : FindTileColorLabel = "METAL"
                Case TLEPAD.TileTypes.Metal_FloorFlush : FindTileColorLabel = "METAL"
                Case TLEPAD.TileTypes.Metal_FloorFlush_Corridor : FindTileColorLabel = "METAL"
                Case TLEPAD.TileTypes.Metal_PowerComm : FindTileColorLabel = "METAL"

                Case Else : FindTileColorLabel = ""

            End Select

        End If

    End Function

    ''' <summary>
    ''' Builds "floor|ceil" finish labels from FindTileColorLabel for placed tiles in index order,
    ''' outside tiles before the bar and inside tiles after it. Tiles with any other location are
    ''' left out. Outside Wood and Metal tiles with one inside Glazed tile give "WOOD,METAL|GLAZED".
    ''' </summary>
    Private Function ColorTextLabel() As String
        ' Used only for a preview.

        Dim i As Integer
        Dim strFloor() As String
        Dim strFloor_TEMP As String = ""
        Dim cntrR_outside As Integer
        Dim strCeil() As String
        Dim strCeil_TEMP As String = ""
        Dim cntrR_inside As Integer

        ReDim strCeil(14) 'MAX # of tiles
        ReDim strFloor(14) 'MAX # of tiles
        strCeil_TEMP = ""
        strFloor_TEMP = ""
        For i = 0 To 14

            With cTile(i)

                If .Placed = True Then
                    'If the panel is inside.
                    If .PanelLocation = _
                    TLEPAD.PanelLocations.PanelInside Then

                        strCeil(cntrR_inside) = FindTileColorLabel(.ButtonColor, i)
                        ' An empty label met while the list is still empty is dropped, since the
                        ' next label replaces it. A later empty label leaves two commas side by
                        ' side, as in "WOOD,,METAL".
                        If strCeil_TEMP = "" Then
                            strCeil_TEMP = strCeil(cntrR_inside)
                        Else
                            strCeil_TEMP = strCeil_TEMP + "," + _
                            (strCeil(cntrR_inside))
                        End If
                        cntrR_inside += 1
                    End If

                    If .PanelLocation = _
                    TLEPAD.PanelLocations.PanelOutside Then

                        strFloor(cntrR_outside) = FindTileColorLabel(.ButtonColor, i)
                        If strFloor_TEMP = "" Then
                            strFloor_TEMP = strFloor(cntrR_outside)
                        Else
                            strFloor_TEMP = strFloor_TEMP + _
                            "," + (strFloor(cntrR_outside))
                        End If

                        cntrR_outside += 1
                    End If

                End If

            End With

        Next i

        ColorTextLabel = strFloor_TEMP + "|" + strCeil_TEMP

    End Function

    ''' <summary>
    ''' Loads each non-empty name in pnlTypeName(0 to pnlIndex) from the project folder and stores
    ''' its preview data in the next print slot, then shows the preview with the builder hidden.
    ''' SelectedListIndex sets the array sizes and must be at least the number of non-empty names,
    ''' since each loaded type takes one more slot.
    ''' </summary>
    Sub SetPrintVariables(ByVal pnlIndex As Integer, ByVal pnlTypeName() As String)

        ' Refreshes the cPanel and cTile arrays.
        Dim i As Integer
        Dim pnlPrintIndex As Integer
        ' PreviewPanelType, PanelTypeBitmap, strFabricLegend, Text_Notes and
        ' PreviewPanelTypeDescription are filled at pnlPrintIndex - 1, starting at 0.
        ' TileColorTextLabel and TileColorTextLabelTop are filled at pnlPrintIndex, starting at 1,
        ' which is why those two get one more slot.
        ReDim PreviewPanelType(SelectedListIndex - 1)
        ReDim TileColorTextLabel(SelectedListIndex)
        ReDim TileColorTextLabelTop(SelectedListIndex)
        ReDim PanelTypeBitmap(SelectedListIndex - 1)
        ReDim strFabricLegend(SelectedListIndex - 1, 1)
        Dim j As Integer
        ReDim Text_Notes(SelectedListIndex - 1, 2)

        ReDim PreviewPanelTypeDescription(SelectedListIndex - 1)
        ' Cut back to one element so rows from an earlier preview do not remain;
        ' SetupPanelOptionStructure grows it again as slots are filled.
        ReDim PanelOptionPreview(0)
        pnlPrintIndex = 1
        'Preview. Project being previewed.
        Preview = True
        For index = 0 To pnlIndex
            If Not pnlTypeName(index) = "" Then

                Dim slFullProjectPath As String = strTheProjectPath _
                    & "\" & pnlTypeName(index)

                ' A failed load jumps to NoType at the end, so later names are not tried, no
                ' preview is shown and Preview is set back to False.
                If Not Load_PTY(slFullProjectPath) Then
                    Preview = False
                    GoTo NoType
                End If

                ' Lets pending messages, paint included, run before the loaded values and the
                ' design image are read.
                Application.DoEvents()

                ' PreviewPanelType sets the filename image to display.
                PreviewPanelType(pnlPrintIndex - 1) = strTheProjectPath _
                    & "\" & strPanelTypeName & ".pty"
                ' PreviewPanelTypeDescription sets the text for the label underneath the image.
                PreviewPanelTypeDescription(pnlPrintIndex - 1) = _
                    cPanel(0).TypeDescription
                ' Builds TileColorTextLabel, the dialog that explans the colors and
                ' numbers associated with the transparents.image.
                TileColorTextLabel(pnlPrintIndex) = ColorTextLabel()
                ' Every value in this block reads cPanel, cTile and pnlDesign as just loaded, so
                ' it must stay between this load and the next one.
                TileColorTextLabelTop(pnlPrintIndex) = ColorTextLabelTop()

                '  duplicate image for printing
                PanelTypeBitmap(pnlPrintIndex - 1) = cCopy.GetFormImage(pnlDesign)

                'duplicate(copy) panel option structure to PanelOptionPreview for printing
                SetupPanelOptionStructure(pnlPrintIndex - 1)
                ' Current fabric color.
                For i = 0 To 1
                    ' Both columns of the legend slot take a result of FabricColorLegend, called
                    ' once per column.
                    strFabricLegend(pnlPrintIndex - 1, i) = FabricColorLegend()
                Next i

                For j = 0 To 2
                    ' Text_Note entries 0 to 2 are read for the type just loaded.
                    Text_Notes(pnlPrintIndex - 1, j) = Text_Note(j)
                Next j

                ' pnlPrintIndex rises only for names that were loaded, so skipped empty names
                ' leave no gap in the slots.
                pnlPrintIndex = pnlPrintIndex + 1
            End If
        Next index

        'return the Builder back from hiding
        Me.Visible = False
        ' The builder stays hidden while the preview window is open and is shown again when
        ' it closes; the design images were already captured above.
        ShowPrintPreview(SelectedListIndex)
        Call New frmPreview().ShowDialog()
        Me.Visible = True

        ' End of Preview.
        Preview = False
NoType:
    End Sub

    ''' <summary>
    ''' Turns off the print, preview, save, save-type, type-list, help and save-as controls.
    ''' EnableProjectPanel turns the same seven back on, so a control added to one method should be
    ''' added to the other.
    ''' </summary>
    Private Sub DisableProjectPanel()
        ' Disables the buttons on the project panel while
        ' locked in.

        mnuPrint.Enabled = False
        mnuPreviewPanelType.Enabled = False
        mnuSave.Enabled = False
        btnSaveType.Enabled = False
        ' Multiple Panel Type Pull down List.
        cboTypes.Enabled = False
        mnuHelp.Enabled = False
        mnuSaveAs.Enabled = False

    End Sub

    ''' <summary>
    ''' Turns back on exactly the controls that DisableProjectPanel turns off.
    ''' </summary>
    Private Sub EnableProjectPanel()
        ' use this function to enable the project toolbar while
        ' the builder is no longer called upon.

        mnuPrint.Enabled = True
        mnuPreviewPanelType.Enabled = True
        mnuSave.Enabled = True
        btnSaveType.Enabled = True
        ' Multiple Panel Type Pull down List.
        cboTypes.Enabled = True
        mnuHelp.Enabled = True
        mnuSaveAs.Enabled = True

    End Sub

    ''' <summary>
    ''' Updates the labels and images for cPanel(0). Door panels get a swing letter and door
    ''' pictures, other panels get raceway pictures chosen by frame style, and every panel then gets
    ''' its top-trim part number and label text.
    ''' </summary>
    Private Sub SetPanelOptionLabel()

        SetPanelTypeLabel()
        If cPanel(0).Type = cTLEPanel.PanelTypes.Door Then
            ' Right swing puts DoorOut outside and DoorIn inside for both lever handles, and left
            ' swing swaps them. With no handle, both swings use DoorOutNo outside and DoorInNo
            ' inside. A handle value not listed leaves the images as they were.
            If cPanel(0).DoorSwingRight = True Then
                lblDoorSwing.Text = "R"
                If cPanel(0).DoorHandle = cTLEPanel.DoorHandles.Lever_Deadbolt Then
                    Outsidepanel(0).BackgroundImage = My.Resources.DoorOut
                    Insidepanel(0).BackgroundImage = My.Resources.DoorIn

                ElseIf cPanel(0).DoorHandle = cTLEPanel.DoorHandles.Lever_NoLock Then
                    Outsidepanel(0).BackgroundImage = My.Resources.DoorOut
                    Insidepanel(0).BackgroundImage = My.Resources.DoorIn

                ElseIf cPanel(0).DoorHandle = cTLEPanel.DoorHandles.None Then
                    Outsidepanel(0).BackgroundImage = My.Resources.DoorOutNo
                    Insidepanel(0).BackgroundImage = My.Resources.DoorInNo

                End If
            Else
                lblDoorSwing.Text = "L"
                If cPanel(0).DoorHandle = cTLEPanel.DoorHandles.Lever_Deadbolt Then
                    Outsidepanel(0).BackgroundImage = My.Resources.DoorIn
                    Insidepanel(0).BackgroundImage = My.Resources.DoorOut

                ElseIf cPanel(0).DoorHandle = cTLEPanel.DoorHandles.Lever_NoLock Then
                    Outsidepanel(0).BackgroundImage = My.Resources.DoorIn
                    Insidepanel(0).BackgroundImage = My.Resources.DoorOut

                ElseIf cPanel(0).DoorHandle = cTLEPanel.DoorHandles.None Then
                    Outsidepanel(0).BackgroundImage = My.Resources.DoorOutNo
                    Insidepanel(0).BackgroundImage = My.Resources.DoorInNo

                End If
            End If
        Else
            ' Both raceway panels start with a single border. Only frame styles E and H clear it,
            ' styles X and Y keep it, and W and U show no image. Any other style keeps the
            ' previous image.
            InsidePanel_raceway.BorderStyle = BorderStyle.FixedSingle
            OutsidePanel_raceway.BorderStyle = BorderStyle.FixedSingle
            If cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.W Or cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.U Then
                OutsidePanel_raceway.BackgroundImage = Nothing
                InsidePanel_raceway.BackgroundImage = Nothing
            ElseIf cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.E Or cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.H Then
                OutsidePanel_raceway.BackgroundImage = My.Resources.BaseRaceway1
                InsidePanel_raceway.BackgroundImage = My.Resources.BaseRaceway1
                InsidePanel_raceway.BorderStyle = BorderStyle.None
                OutsidePanel_raceway.BorderStyle = BorderStyle.None
            ElseIf cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.X Or cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.Y Then
                OutsidePanel_raceway.BackgroundImage = My.Resources.BaseRacewayFF
                InsidePanel_raceway.BackgroundImage = My.Resources.BaseRacewayFF
            End If

        End If

        'Toptrim
        cPanel(0).TopTrimPartnumber = FindPartNumber_TopTrim(cPanel(0).TopTrim, "xx")

        ' The top-trim part number is looked up with "xx" and stored on cPanel(0) before
        ' AssignToptrimPartnumber runs; SetupPanelOptionStructure later reads it for the top-trim
        ' row.
        AssignToptrimPartnumber()
        lblTopTrimText.Text = ConvertPanelToptrim_Str(cPanel(0).TopTrim)

    End Sub

End Class
