Option Strict Off
Option Explicit On

Imports System.Drawing.Color
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The order matters. The option markers are hidden first, DoEvents lets the form repaint
    ''' without them, and only then is pnlType captured, so the markers never appear in the image.
    ''' The capture is scaled by "0.85" and the markers are shown again afterwards.
    ''' </summary>
    Private Sub PicturePanelType()
        ShowOptionCheckMarkers(False)
        Application.DoEvents()
        Dim captured As Bitmap = cCopy.GetFormImage(pnlType)
        If bmpPanelType IsNot Nothing Then bmpPanelType.Dispose()
        bmpPanelType = ResizedBitmap("0.85", captured)
        captured.Dispose()
        ShowOptionCheckMarkers(True)
    End Sub

    ''' <summary>
    ''' Any error raised during capture or saving moves on to the next statement, so the caller gets
    ''' no result or exception either way.
    ''' </summary>
    Private Sub SavePanelBMP(ByVal filePath As String)
        On Error Resume Next

        Dim imageType As ImageFormat
        imageType = System.Drawing.Imaging.ImageFormat.Jpeg

        PicturePanelType()

        ' ImageFormat.ToString gives the format name, so a filePath of "C:\Proj\Type1" is saved as
        ' "C:\Proj\Type1.Jpeg".
        Dim imageFileName As String = filePath & "." & imageType.ToString
        bmpPanelType.Save(imageFileName.Replace("\"c, IO.Path.DirectorySeparatorChar), imageType)
    End Sub

    ''' <summary>
    ''' A taking value of False hides the markers and narrows pnlType to 245; True shows them again
    ''' and widens it to 325. Only placed tiles are touched, and the width changes only when at
    ''' least one outside panel is visible. Several visible panels just set the same width again.
    ''' </summary>
    Private Sub ShowOptionCheckMarkers(ByVal bShow As Boolean)
        Dim i As Integer
        Dim a As Integer

        For i = 0 To 14 'tiles default
            If cTile(i).Placed Then
                cTile(i).picOption.Visible = bShow
            End If
        Next i

        For a = 0 To 4 'panels default
            If Outsidepanel(a).Visible = True Then
                If bShow = False Then
                    pnlType.Width = 245
                Else
                    pnlType.Width = 325
                End If
            End If
        Next a

        ' With no top trim (N), the trim marker is left as it is, so a cleared trim never gets its
        ' marker shown again.
        If cPanel(0).TopTrim <> cTOSPanel.TopTrims.N Then
            picTopTrimOption.Visible = bShow
        End If
    End Sub

    ''' <summary>
    ''' Returns False only when the summed converted heights of the placed tiles fall short of a
    ''' target taken from lblTotalHeight. For example, a non-door total of 40 gives (40 - 4) * 2 =
    ''' 72, so placed tiles must add up to at least 72.
    ''' </summary>
    Private Function CheckIfPanelComplete() As Boolean
        Dim t As Integer
        Dim totalHeight As Integer = ConvertStrToInt(lblTotalHeight.Text)
        Dim ConvertedHeight As Integer
        Dim ConvertedTotalHeight As Integer

        ' A door panel is measured only when Outsidepanel(1) is visible. Otherwise the target is
        ' 0, the tile loop is skipped, 0 < 0 is false, and the panel counts as complete.
        If cPanel(0).Type = cTOSPanel.PanelTypes.Door_Panel Then
            If Outsidepanel(1).Visible = True Then
                ConvertedTotalHeight = (totalHeight - 81) * 2
            Else
                ConvertedTotalHeight = 0
            End If
        Else
            ConvertedTotalHeight = (totalHeight - 4) * 2
        End If

        If ConvertedTotalHeight <> 0 Then
            For t = 0 To 14 'tiles
                If cTile(t).Placed Then
                    ConvertedHeight = ConvertedHeight + _
                                    ConvertStrToInt(ConvertTileHeight_TH_STR(cTile(t).Height))
                End If
            Next t
        End If
        ' A target of 0 or less can never exceed the tile sum, so such panels always pass.
        If ConvertedHeight < ConvertedTotalHeight Then 'considers incomplete
            Return False
        End If

        Return True 'otherwise is complete

    End Function

    Private Sub btnSaveType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveType.Click 'SAVE PANEL TYPE
        SaveFiles(False)
    End Sub

    ''' <summary>
    ''' Printing needs a saved type. When the project folder holds no files, nothing happens and no
    ''' message is shown.
    ''' </summary>
    Private Sub DoPrint()
        If Not newType Then
            Dim PanelFiles() As String = Directory.GetFiles(strTheProjectPath)
            If PanelFiles.Length > 0 Then
                Dim pSelection As New frmPrintSelection
                pSelection.ShowDialog()
                If bPrint Then OnActivated(EventArgs.Empty)
            End If
        Else
            MsgBox("To print, You must save this panel type.", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' Fills entry m of PanelOptionPreview with parallel rows (PN, OC, OD, UL, Side, IndexLevel),
    ''' one per item that has option tables. The top trim comes first, then visible panels 0 to 4,
    ''' then placed tiles 0 to 14. Because index starts at -1, each new row advances it by one.
    ''' </summary>
    Private Sub SetupPanelOptionStructure(ByVal m As Integer)
        Dim a, i, g As Integer
        Dim index As Integer = -1
        Dim t As Integer

        'Panel top trim
        If cPanel(0).TopTrim_Gtable_Counter > 0 And Not cPanel(0).TopTrim = cTOSPanel.TopTrims.N Then

            index = index + 1
            ' This grows the outer array to m + 1 entries while keeping the earlier ones. Each
            ' inner array is then grown to index + 1 so all six stay the same length and a row's
            ' values share one index.
            ReDim Preserve PanelOptionPreview(m) 'set array size to receive
            ReDim Preserve PanelOptionPreview(m).PN(index)
            ReDim Preserve PanelOptionPreview(m).OC(index)
            ReDim Preserve PanelOptionPreview(m).OD(index)
            ReDim Preserve PanelOptionPreview(m).UL(index)
            ReDim Preserve PanelOptionPreview(m).Side(index)
            ReDim Preserve PanelOptionPreview(m).IndexLevel(index)

            'VARIABLES TO PRE-LOAD INDEX ITEMS
            t = m

            PanelOptionPreview(t).PN(index) = cPanel(0).TopTrimPartnumber
            PanelOptionPreview(t).Side(index) = " "
            ' Top trim rows use level 10, panels use a + 6 (6 to 10), and tiles use their own
            ' vertical position.
            PanelOptionPreview(t).IndexLevel(index) = 10 'just to make sure it will be rz'ed for tile or panel option the same time

            ' The option tables are 1-based. Each group a holds TopTrimON_Level(a) entries, and
            ' their codes, descriptions and labels are joined line by line: ONs "A" then "B"
            ' become "A" & NewLine & "B".
            For a = 1 To cPanel(0).TopTrim_Gtable_Counter
                For i = 1 To cPanel(0).TopTrimON_Level(a)
                    'ON 
                    If PanelOptionPreview(t).OC(index) = "" Then
                        PanelOptionPreview(t).OC(index) = cPanel(0).TopTrimOption.ONs(a, i)
                    Else
                        PanelOptionPreview(t).OC(index) += Environment.NewLine & cPanel(0).TopTrimOption.ONs(a, i)
                    End If

                    'OD
                    If PanelOptionPreview(t).OD(index) = "" Then
                        PanelOptionPreview(t).OD(index) = cPanel(0).TopTrimOption.ODs(a, i)
                    Else
                        PanelOptionPreview(t).OD(index) += Environment.NewLine & cPanel(0).TopTrimOption.ODs(a, i)
                    End If

                    'UL
                    If PanelOptionPreview(t).UL(index) = "" Then
                        PanelOptionPreview(t).UL(index) = cPanel(0).TopTrimOption.OLs(a, i)
                    Else
                        PanelOptionPreview(t).UL(index) += Environment.NewLine & cPanel(0).TopTrimOption.OLs(a, i)
                    End If
                Next i
            Next a
        End If

        'Panel
        For a = 0 To 4
            ' This uses cPanel visibility rather than Outsidepanel, unlike the part number rebuild
            ' in ShowPanelOption.
            If cPanel(a).Visible Then

                If cPanel(a).GTable_Counter > 0 Then
                    index = index + 1

                    ReDim Preserve PanelOptionPreview(m) 'set array size to receive
                    ReDim Preserve PanelOptionPreview(m).PN(index)
                    ReDim Preserve PanelOptionPreview(m).OC(index)
                    ReDim Preserve PanelOptionPreview(m).OD(index)
                    ReDim Preserve PanelOptionPreview(m).UL(index)
                    ReDim Preserve PanelOptionPreview(m).Side(index)
                    ReDim Preserve PanelOptionPreview(m).IndexLevel(index)

                    'VARIABLES TO PRE-LOAD INDEX ITEMS
                    t = m

                    PanelOptionPreview(t).PN(index) = cPanel(a).PartNumber
                    PanelOptionPreview(t).Side(index) = " "
                    PanelOptionPreview(t).IndexLevel(index) = a + 6

                    For i = 1 To cPanel(a).GTable_Counter
                        For g = 1 To cPanel(a).FrameON_Level(i)
                            ' Entries with no option code are skipped, and their description and
                            ' label go with them, so OC, OD and UL stay aligned line for line. The
                            ' top trim and tile loops add every entry.
                            If cPanel(a).sifData.ONs(i, g) <> "" Then
                                'ON 
                                If PanelOptionPreview(t).OC(index) = "" Then
                                    PanelOptionPreview(t).OC(index) = cPanel(a).sifData.ONs(i, g)
                                Else
                                    PanelOptionPreview(t).OC(index) += Environment.NewLine & cPanel(a).sifData.ONs(i, g)
                                End If

                                'OD
                                If PanelOptionPreview(t).OD(index) = "" Then
                                    PanelOptionPreview(t).OD(index) = cPanel(a).sifData.ODs(i, g)
                                Else
                                    PanelOptionPreview(t).OD(index) += Environment.NewLine & cPanel(a).sifData.ODs(i, g)
                                End If

                                'UL
                                If PanelOptionPreview(t).UL(index) = "" Then
                                    PanelOptionPreview(t).UL(index) = cPanel(a).sifData.OLs(i, g)
                                Else
                                    PanelOptionPreview(t).UL(index) += Environment.NewLine & cPanel(a).sifData.OLs(i, g)
                                End If
                            End If
                        Next g
                    Next i
                End If
            End If
        Next a

        'Tiles
        For a = 0 To 14
            With cTile(a)
                ' Back tile types never get a row, even when they have option tables. AndAlso
                ' skips the type tests for unplaced tiles.
                If .Placed AndAlso (Not .Type = TOSPAD.TileTypes.Glazed_Back _
                    And Not .Type = TOSPAD.TileTypes.Open_Back _
                    And Not .Type = TOSPAD.TileTypes.Architectural_Glazed_Back) Then

                    If .GTable_Counter > 0 Then

                        index = index + 1

                        ReDim Preserve PanelOptionPreview(m) 'set array size to receive
                        ReDim Preserve PanelOptionPreview(m).PN(index)
                        ReDim Preserve PanelOptionPreview(m).OC(index)
                        ReDim Preserve PanelOptionPreview(m).OD(index)
                        ReDim Preserve PanelOptionPreview(m).UL(index)
                        ReDim Preserve PanelOptionPreview(m).Side(index)
                        ReDim Preserve PanelOptionPreview(m).IndexLevel(index)

                        'VARIABLES TO PRE-LOAD INDEX ITEMS
                        PanelOptionPreview(m).PN(index) = .PartNumber
                        ' Tiles carry their panel side, while trim and panel rows use a single
                        ' space.
                        PanelOptionPreview(m).Side(index) = ConvertTileLocation_Str(.PanelLocation)
                        PanelOptionPreview(m).IndexLevel(index) = .VeritcalPosition

                        For i = 1 To .GTable_Counter
                            For g = 1 To .TileON_Level(i)
                                'ON 
                                If PanelOptionPreview(m).OC(index) = "" Then
                                    PanelOptionPreview(m).OC(index) = .sifData.ONs(i, g)
                                Else
                                    PanelOptionPreview(m).OC(index) += Environment.NewLine & .sifData.ONs(i, g)
                                End If

                                'OD
                                If PanelOptionPreview(m).OD(index) = "" Then
                                    PanelOptionPreview(m).OD(index) = .sifData.ODs(i, g)
                                Else
                                    PanelOptionPreview(m).OD(index) += Environment.NewLine & .sifData.ODs(i, g)
                                End If

                                'UL
                                If PanelOptionPreview(m).UL(index) = "" Then
                                    PanelOptionPreview(m).UL(index) = .sifData.OLs(i, g)
                                Else
                                    PanelOptionPreview(m).UL(index) += Environment.NewLine & .sifData.OLs(i, g)
                                End If
                            Next g
                        Next i

                    End If 'If .GTable_Counter > 0
                End If 'If .Placed 

            End With 'cTile(a)
        Next a

        ' This stores the last used row index, not the number of rows. A top trim plus two tiles
        ' gives 2, and an item with no option tables gives -1.
        If PanelOptionPreview Is Nothing OrElse PanelOptionPreview.Length <= m Then
            ReDim Preserve PanelOptionPreview(m)
        End If
        PanelOptionPreview(m).ItemCount = index

    End Sub

    ''' <summary>
    ''' Runs only when panel 0 or 1 is visible, and previews just the type named in cboTypes.
    ''' </summary>
    Private Sub DoPrintPreview()
        If cPanel(0).Visible = True Or cPanel(1).Visible = True Then

            If newType Then
                MsgBox("To preview, You must save this panel type.", MsgBoxStyle.Information, "Panel Type Preview")
            Else

                ' Every slot except the match stays Nothing. SetPrintVariables treats Nothing as
                ' equal to "" and skips it, so only the matching file is loaded.
                ReDim SelectedTypes(lstTypesList.Items.Count - 1)
                Dim SelectedPanelType As String = cboTypes.Text & ".pty"

                Dim i As Integer
                For i = 0 To lstTypesList.Items.Count - 1
                    If SelectedPanelType = CStr(lstTypesList.Items.Item(i)) Then
                        SelectedTypes(i) = SelectedPanelType
                        Exit For
                    End If
                Next i

                ' SetPrintVariables sizes its 0-based arrays as SelectedListIndex - 1 and its
                ' label arrays as SelectedListIndex, so 1 gives room for exactly one panel type.
                SelectedListIndex = 1 'only one panel type in list
                Application.DoEvents()

                SetPrintVariables(lstTypesList.Items.Count - 1, SelectedTypes)

            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds comma lists of each placed tile's Top minus 55. Tiles at any location other than
    ''' PanelInside go before "|", and inside tiles go after it. Outside tiles at Top 100 and 160
    ''' with an inside tile at 80 give "45,105|25", and no placed tiles gives "|".
    ''' </summary>
    Private Function ColorTextLabelTop() As String
        Dim result As String
        Dim i, length, pointer As Integer
        Dim Tile_Label_ColorTop() As Integer = New Integer(14) {}
        Dim Tile_Label_ColorBottom() As Integer = New Integer(14) {}
        Dim TileLabelTop As String = ""
        Dim TileLabelBottom As String = ""

        For i = 0 To 14
            If cTile(i).Placed Then
                If cTile(i).PanelLocation = TOSPAD.PanelLocations.PanelInside Then
                    Tile_Label_ColorBottom(length) = cTile(i).Top - 55
                    If TileLabelBottom = "" Then
                        ' Option Strict is Off, so the Integer converts to its decimal text
                        ' implicitly.
                        TileLabelBottom = Tile_Label_ColorBottom(length)
                    Else
                        TileLabelBottom += "," & Tile_Label_ColorBottom(length)
                    End If
                    length = length + 1
                Else
                    Tile_Label_ColorTop(pointer) = cTile(i).Top - 55
                    If TileLabelTop = "" Then
                        TileLabelTop = Tile_Label_ColorTop(pointer)
                    Else
                        TileLabelTop += "," & Tile_Label_ColorTop(pointer)
                    End If
                    pointer = pointer + 1
                End If
            End If
        Next i
        result = TileLabelTop & "|" & TileLabelBottom
        Return result
    End Function

    ''' <summary>
    ''' Same layout as ColorTextLabelTop but with colour or type labels from FindTileColorLabel.
    ''' Outside tiles come before "|" and inside tiles after it. Tiles at any other location are
    ''' dropped here, whereas ColorTextLabelTop puts them in the top half.
    ''' </summary>
    Private Function ColorTextLabel() As String
        Dim result As String
        Dim i, length, pointer As Integer
        Dim Tile_Label_Color() As String = New String(14) {}
        Dim Tile_Label_ColorInside() As String = New String(14) {}
        Dim TileLabel As String = ""
        Dim TileLabelInside As String = ""

        For i = 0 To 14
            If cTile(i).Placed Then
                If cTile(i).PanelLocation = TOSPAD.PanelLocations.PanelInside Then
                    Tile_Label_ColorInside(length) = FindTileColorLabel(cTile(i).ButtonColor, i)
                    If TileLabelInside = "" Then
                        TileLabelInside = Tile_Label_ColorInside(length)
                    Else
                        TileLabelInside += "," & Tile_Label_ColorInside(length)
                    End If
                    length = length + 1
                End If
                If cTile(i).PanelLocation = TOSPAD.PanelLocations.PanelOutside Then
                    Tile_Label_Color(pointer) = FindTileColorLabel(cTile(i).ButtonColor, i)
                    If TileLabel = "" Then
                        TileLabel = Tile_Label_Color(pointer)
                    Else
                        TileLabel += "," & Tile_Label_Color(pointer)
                    End If
                    pointer = pointer + 1
                End If
            End If
        Next i
        result = TileLabel & "|" & TileLabelInside
        Return result
    End Function

    ''' <summary>
    ''' Loads each named type in turn and records, for each one, its name, description, label
    ''' strings, pnlDesign image, option rows, fabric legend and notes. These are read from the
    ''' form's current panel and tile state straight after each load, so the order of steps inside
    ''' the loop matters.
    ''' </summary>
    Private Sub SetPrintVariables(ByVal pnlIndex As Integer, ByVal pnlTypeName() As String)
        'TILE COLOR LABEL
        ReDim PreviewPanelType(SelectedListIndex - 1)
        ReDim PreviewPanelTypeDescription(SelectedListIndex - 1)
        ReDim TileColorTextLabel(SelectedListIndex)
        ReDim TileColorTextLabelTop(SelectedListIndex)
        ReDim PanelTypeBitmap(SelectedListIndex - 1)
        ReDim strFabricLegend(SelectedListIndex - 1, 1)
        ReDim Text_Notes(SelectedListIndex - 1, 2)
        ReDim PanelOptionPreview(0) 'start out right sized

        Preview = True
        Dim p, a, t As Integer

        ' t counts loaded types from 1. Label arrays use t, and the other arrays use t - 1. The
        ' number of non-empty names must not exceed SelectedListIndex, or the indexes run past the
        ' arrays.
        t = 1

        For a = 0 To pnlIndex
            If pnlTypeName(a) = "" Then
                'do not load the blank spaces
            Else
                ' If a load fails, the method jumps to the end and shows no preview.
                If Not Load_PTY(strTheProjectPath & "\" & pnlTypeName(a)) Then
                    GoTo printCancelled
                End If
                Application.DoEvents()
                PreviewPanelType(t - 1) = strPanelTypeName
                PreviewPanelTypeDescription(t - 1) = cPanel(0).TypeDescription
                TileColorTextLabel(t) = ColorTextLabel()
                TileColorTextLabelTop(t) = ColorTextLabelTop()
                PanelTypeBitmap(t - 1) = cCopy.GetFormImage(pnlDesign)
                ' Passing t - 1 makes each call grow PanelOptionPreview by exactly one entry,
                ' after the ReDim to (0) above.
                SetupPanelOptionStructure(t - 1)

                'FABRIC COLOUR LEGEND
                For p = 0 To 1
                    ' Both legend columns get the result of FabricColorLegend.
                    strFabricLegend(t - 1, p) = FabricColorLegend()
                Next p

                'NOTES SECTION
                For p = 0 To 2
                    Text_Notes(t - 1, p) = Text_Note(p)
                Next p
                t = t + 1
                ' This refreshes bmpPanelType from the type just loaded.
                PicturePanelType()
            End If

        Next a

        'close it buddy
        Me.Visible = False
        ShowPrintPreview(SelectedListIndex)

        Dim previewForm As frmPreview
        previewForm = New frmPreview
        previewForm.ShowDialog()
        previewForm.Dispose()
        Me.Visible = True
        Preview = False
        Exit Sub

printCancelled:
        Preview = False
    End Sub

    ''' <summary>
    ''' Fabric tiles are named by matching their colour against ColorColor(1 to 10) and returning
    ''' the paired ColorText, or "" if none match. Other tiles get a short code by type, and unknown
    ''' types give "".
    ''' </summary>
    Private Function FindTileColorLabel(ByVal TilesColor As System.Drawing.Color, ByVal Index As Integer) As String
        Dim i As Short
        Dim thetype As Short
        thetype = cTile(Index).Type

        If cTile(Index).Tag.ToString = "Fabric" Then
            Dim result As String = ""
            For i = 1 To 10
                'test colour
                If TilesColor.ToString = ColorColor(i).ToString Then
                    result = ColorText(i)
                    Exit For
                End If
            Next i
            Return result
        Else
            Select Case thetype
                Case TOSPAD.TileTypes.Glazed
                    Return "Glzd"
                Case TOSPAD.TileTypes.Open
                    Return "Open"
                Case TOSPAD.TileTypes.Accessory
                    Return "Accsy"
                Case TOSPAD.TileTypes.Grill
                    Return "Grill"
                Case TOSPAD.TileTypes.Whiteboard
                    Return "Whtbd"
                Case TOSPAD.TileTypes.Flintwood
                    Return "Wood"
                ' Some types share a code: both glazed types give "Glzd", both back glazed types
                ' give "GlzBk", and both architectural types give "Arch".
                Case TOSPAD.TileTypes.Architectural_Glazed
                    Return "Glzd"
                Case TOSPAD.TileTypes.Architectural
                    Return "Arch"
                Case TOSPAD.TileTypes.Architectural_Access_Door
                    Return "Arch"
                Case TOSPAD.TileTypes.Glazed_Back
                    Return "GlzBk"
                Case TOSPAD.TileTypes.Open_Back
                    Return "OpnBk"
                Case TOSPAD.TileTypes.Architectural_Glazed_Back
                    Return "GlzBk"
                Case Else
                    Return ""
            End Select
        End If
    End Function

    ''' <summary>
    ''' TopMost is dropped so the modal options dialog cannot sit behind this form, then restored
    ''' from boolAlwaysOnTop once the dialog closes.
    ''' </summary>
    Private Sub ShowPanelOption()
        TopMost = False

        Dim OptionsForm As New frmOptionsPanel
        OptionsForm.ShowDialog()

        If boolAlwaysOnTop Then
            TopMost = True
        Else
            TopMost = False
        End If

        ' A cancelled dialog marks the options incomplete. The top trim image is either cleared
        ' together with its specials (no trim) or set to the Incomplete picture. Cancel is reset
        ' so the top trim check further down does not act on the same cancel.
        If Cancel Then
            IncompleteOptions(False, 0)
            If cPanel(0).TopTrim = cTOSPanel.TopTrims.N Then
                picTopTrimOption.Image = Nothing
                ClearTopTrimSpecials()
            Else
                picTopTrimOption.Image = My.Resources.Incomplete
            End If
            Cancel = False
        End If

        ' The part number list is cleared, then rebuilt from scratch for the visible outside
        ' panels 0 to 4, in that order. Each lookup passes "xx" as its third argument.
        ClearPartnumberList()

        If Outsidepanel(0).Visible Then
            cPanel(0).PartNumber = FindPartNumber_Panel(cPanel(0).Type, ConvertPanelHeight_PH_STR(cPanel(0).pHeight), "xx")
            SetListPanelPartnumber(0, cPanel(0).PartNumber)
        End If
        If Outsidepanel(1).Visible Then
            cPanel(1).PartNumber = FindPartNumber_Panel(cPanel(1).Type, ConvertPanelHeight_PH_STR(cPanel(1).pHeight), "xx")
            SetListPanelPartnumber(1, cPanel(1).PartNumber)
        End If
        If Outsidepanel(2).Visible Then
            cPanel(2).PartNumber = FindPartNumber_Panel(cPanel(2).Type, ConvertPanelHeight_PH_STR(cPanel(2).pHeight), "xx")
            SetListPanelPartnumber(2, cPanel(2).PartNumber)
        End If
        If Outsidepanel(3).Visible Then
            cPanel(3).PartNumber = FindPartNumber_Panel(cPanel(3).Type, ConvertPanelHeight_PH_STR(cPanel(3).pHeight), "xx")
            SetListPanelPartnumber(3, cPanel(3).PartNumber)
        End If
        If Outsidepanel(4).Visible Then
            cPanel(4).PartNumber = FindPartNumber_Panel(cPanel(4).Type, ConvertPanelHeight_PH_STR(cPanel(4).pHeight), "xx")
            SetListPanelPartnumber(4, cPanel(4).PartNumber)
        End If

        SetPanelOptionLabel()

        'Top trim options and boxes
        If cPanel(0).TopTrim = cTOSPanel.TopTrims.N Then
            cPanel(0).TopTrimOption = Nothing
            cPanel(0).TopTrimON_Counter = 0
            cPanel(0).TopTrim_Gtable_Counter = 0
            cPanel(0).TopTrimON_Level = Nothing
            picTopTrimOption.Image = Nothing
        Else

            ' TopTrimOption is True only while the top trim catalogue is open. A cancel there
            ' marks the options incomplete in the same way as above.
            TopTrimOption = True
            CatalogView_Panel(0, boolCatalogView, False)
            If Cancel Then
                IncompleteOptions(False, 0)
                Cancel = False
            End If
        End If
        TopTrimOption = False
    End Sub

    ''' <summary>
    ''' All three option pictures open the same dialog.
    ''' </summary>
    Private Sub PanelOptions_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PanelOptions1.Click, PanelOptions2.Click, Paneloptions3.Click
        ShowPanelOption()
    End Sub

    ''' <summary>
    ''' The Tag must hold the box's slot number in PanelOptions. The element at that slot is
    ''' restored to the small 16-pixel corner at Left 265, so it should be the same control as
    ''' sender.
    ''' </summary>
    Private Sub PanelOptions_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PanelOptions1.MouseLeave, PanelOptions2.MouseLeave, Paneloptions3.MouseLeave
        Dim tag_int As Integer
        tag_int = ConvertStrToInt(DirectCast(sender, PictureBox).Tag.ToString)
        DirectCast(sender, Control).Cursor = Cursors.Default

        With PanelOptions(tag_int)
            .Image = My.Resources.Page_Corner1
            .Height = 16
            .Left = 265
        End With

        Status_Text_Icon("", Nothing)
    End Sub

    ''' <summary>
    ''' The opposite of MouseLeave: it grows the corner to 31 pixels at Left 190 and shows a hand
    ''' cursor and hint until the mouse leaves.
    ''' </summary>
    Private Sub PanelOptions_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PanelOptions1.MouseMove, PanelOptions2.MouseMove, Paneloptions3.MouseMove
        Dim tag_int As Integer
        tag_int = ConvertStrToInt(DirectCast(sender, PictureBox).Tag.ToString)

        With PanelOptions(tag_int)
            .Image = My.Resources.Page_Corner2
            .Height = 31
            .Left = 190
        End With
        Status_Text_Icon("Click to select panel options", Nothing)
        DirectCast(sender, Control).Cursor = Cursors.Hand
    End Sub

End Class
