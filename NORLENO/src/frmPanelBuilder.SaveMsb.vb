Imports System.IO
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the symbol library as INI-style sections: one [Global] block, then a [Sym_n] block
    ''' per symbol with component lines, and for 2D symbols seventeen [Attr_n_m] blocks; symbols
    ''' alternate 2D and 3D, one pair per allowed panel width.
    ''' </summary>
    Private Sub Save_MSB(ByVal FilePath As String)
        Dim WallWidth As Double
        Dim LineQty As Integer
        Dim ItemHold1 As String
        Dim ItemHold2 As String
        Dim ItemHold3 As String
        Dim ItemHold4 As String
        Dim i As Integer
        Dim k As Integer
        Dim WallDepth As Double
        Dim LineQtyDup As Integer
        Dim LineHold_2D As Integer
        Dim LineHold_3D As Integer
        Dim SymID As Short
        Dim AttrQty As Short
        Dim AttrNum As Short
        Dim SymbolNumber As Integer
        Dim SymbolHold As Integer
        Dim SymbolTypeHold As String
        Dim x As String
        Dim y As String
        Dim z As String
        Dim ItemHold As String
        Dim ex As Exception

        Try
            ' Called before anything else so the inside and outside tile arrays are set before the
            ' 3D tile loop reads them.
            Call FindInsideOutsideTiles()

            If FilePath = "" Then
                MsgBox("No file path specified to save to.", MsgBoxStyle.Exclamation, "  No Save Path Specified")
                Exit Sub
            End If

            ' The old file is deleted only when it exists and ReplaceExistingFile is True; And
            ' evaluates both sides.
            If System.IO.File.Exists(FilePath) = True And ReplaceExistingFile = True Then
                Kill(FilePath)
            End If

            ' Everything in this method writes through file number 1; closing it first avoids a
            ' "file already open" error if an earlier save left it open.
            FileClose(1)

            FileOpen(1, FilePath, OpenMode.Output)

            '------------------------------------------------------------------------
            'GET TOTAL SYMBOL COUNTS AND WALL WIDTH-------------------------------
            '------------------------------------------------------------------------
            'TOTAL COUNT------------------------------------------------------------
            LineQty = 0

            ' A special size yields exactly one width; otherwise every width from 24 to 60 in
            ' steps of 6 that passes WidthOK is counted, at most seven.
            If MakeSpecial() = True Then
                LineQty = 1
            Else
                For i = 24 To 60 Step 6
                    If WidthOK(i) Then LineQty = LineQty + 1
                Next i
            End If

            'ACCOUNT FOR BOTH 2D/3D
            LineQty = LineQty * 2
            ' Keeps the doubled count as the loop bound; for example, WidthOK true at 24 and 30
            ' gives LineQty 2, doubled to 4 symbols.
            LineQtyDup = LineQty

            'WALLWIDTH--------------------------------------------------------------
            If MakeSpecial() = True Then
                ' The special width is used as the single width.
                WallWidth = makeSpecialWidth()
            Else
                ' Starts at the smallest allowed width; later widths are reached by the step of 6
                ' at the end of each 3D symbol. If no width passes, WallWidth stays 0.
                For i = 24 To 60 Step 6
                    If WidthOK(i) Then
                        WallWidth = i
                        Exit For
                    End If
                Next i
            End If

            ' Fixed depth used for PD, for the W2 corner and for attribute text placement.
            WallDepth = 3
            '------------------------------------------------------------------------
            '------------------------------------------------------------------------


            '------------------------------------------------------------------------
            'WRITE GLOBAL LINES-----------------------------------------------------
            '------------------------------------------------------------------------
            PrintLine(1, "[Global]")
            ' Announces the doubled symbol count; the loop below writes a [Sym_n] block only for
            ' symbols whose WallWidth passes WidthOK.
            PrintLine(1, "NumSym=" & LineQty)
            PrintLine(1, "IF=" & CatalogCode)
            PrintLine(1, "TY=" & Trim(strPanelTypeName))
            PrintLine(1, "MF=BELTARA")
            PrintLine(1, "SS= ")
            PrintLine(1, "SL=-TESMT.SYL")
            '------------------------------------------------------------------------
            '------------------------------------------------------------------------

            For SymbolNumber = 1 To LineQtyDup

                ' Odd symbol numbers are 2D with 17 attributes, even ones 3D with none. At most 14
                ' symbols exist, so the odd numbers listed cover every 2D symbol.
                SymbolHold = SymbolNumber
                If SymbolNumber = 1 Or SymbolNumber = 3 Or SymbolNumber = 5 Or SymbolNumber = 7 Or SymbolNumber = 9 Or SymbolNumber = 11 Or SymbolNumber = 13 Or SymbolNumber = 15 Then
                    SymbolTypeHold = "2D"
                    SymID = Component2D()
                    AttrQty = 17
                Else
                    SymbolTypeHold = "3D"
                    SymID = Component3D()
                    AttrQty = 0
                End If

                ' Nothing, not even the section header, is written for a symbol whose current
                ' width fails WidthOK.
                If WidthOK(WallWidth) Then

                    '------------------------------------------------------------------------
                    'WRITE GLOBAL INFORMATION FOR EACH SYMBOL------------------------------
                    '------------------------------------------------------------------------
                    PrintLine(1, "")
                    PrintLine(1, "[Sym_" & SymbolHold & "]")
                    PrintLine(1, "NumComp=" & SymID)
                    PrintLine(1, "NumAttr=" & AttrQty)
                    ' Substring(0) returns the whole "2D" or "3D" text.
                    PrintLine(1, "ST=" & SymbolTypeHold.Substring(0))
                    PrintLine(1, "PW=" & WallWidth)
                    PrintLine(1, "PD=" & WallDepth)

                    PrintLine(1, "W1=-12,-12")
                    ' + binds tighter than &, so the sums are numeric: width 24 gives "W2=30,26".
                    PrintLine(1, "W2=" & WallWidth + 6 & "," & WallDepth + 23)

                    If SymbolTypeHold = "2D" Then
                        ' The block name joins the width and the type name, e.g. 36 and "Wall"
                        ' give "36Wall"; the 3D block adds "-3".
                        PrintLine(1, "BL=" & WallWidth.ToString & Trim(strPanelTypeName))
                    Else
                        PrintLine(1, "BL=" & WallWidth.ToString & Trim(strPanelTypeName) & "-3")
                    End If

                    PrintLine(1, "IP=0,0,0")
                    '------------------------------------------------------------------------
                    '------------------------------------------------------------------------

                    If SymbolTypeHold = "2D" Then
                        '----------------------------------------------------------------------------
                        '----------------------------------------------------------------------------
                        ' 2D
                        '----------------------------------------------------------------------------
                        '----------------------------------------------------------------------------

                        If Not cPanel(0).Type = cTLEPanel.PanelTypes.PT_None Then
                            ' Component numbers inside a symbol count from 1, so the base panel
                            ' takes 1 and, without one, the stacked panels start at 1.
                            LineHold_2D = 1

                            Select Case cPanel(0).Type
                                Case cTLEPanel.PanelTypes.Standard
                                    WriteSymbol_2D(LineHold_2D, SymbolHold, "Standard Panel", Symbol2DName(WallWidth, cTLEPanel.PanelTypes.Standard), "Panel_201-001")
                                Case cTLEPanel.PanelTypes.Segmented
                                    WriteSymbol_2D(LineHold_2D, SymbolHold, "Segmented Panel", Symbol2DName(WallWidth, cTLEPanel.PanelTypes.Segmented), "Panel_201-001")
                                Case cTLEPanel.PanelTypes.SegmentedRail
                                    WriteSymbol_2D(LineHold_2D, SymbolHold, "SegmentedRail Panel", Symbol2DName(WallWidth, cTLEPanel.PanelTypes.SegmentedRail), "Panel_201-001")
                                Case cTLEPanel.PanelTypes.Semi_Segmented
                                    WriteSymbol_2D(LineHold_2D, SymbolHold, "Semi-Segmented Panel", Symbol2DName(WallWidth, cTLEPanel.PanelTypes.Semi_Segmented), "Panel_201-001")
                                Case cTLEPanel.PanelTypes.Door
                                    WriteSymbol_2D(LineHold_2D, SymbolHold, "Door Panel", Symbol2DName(WallWidth, cTLEPanel.PanelTypes.Door), "Panel_201-001")
                            End Select
                        Else
                            LineHold_2D = 0
                        End If

                        ' Stacked panels sit at cPanel(1) to cPanel(StackOnCount); hidden ones are
                        ' skipped in 2D and do not use up a component number.
                        If cPanel(0).StackOnCount > 0 Then
                            For i = 1 To cPanel(0).StackOnCount
                                If cPanel(i).Visible Then
                                    LineHold_2D = LineHold_2D + 1
                                    Select Case cPanel(i).Type
                                        Case cTLEPanel.PanelTypes.Symmetric
                                            WriteSymbol_2D(LineHold_2D, SymbolHold, "Addon_Symmetric", Symbol2DName(WallWidth, cTLEPanel.PanelTypes.Symmetric), "Panel_201-001")
                                        Case cTLEPanel.PanelTypes.Non_Symmetric
                                            WriteSymbol_2D(LineHold_2D, SymbolHold, "Addon_Non_Symmetric", Symbol2DName(WallWidth, cTLEPanel.PanelTypes.Non_Symmetric), "Panel_201-001")
                                    End Select
                                End If
                            Next i
                        End If

                        'USE TOPTRIM HEIGHT LABLE FOR CUTTING TOP TRIM COMPONENT SIZE
                        If Not cPanel(0).TopTrim = cTLEPanel.PanelTopTrim.N Then
                            LineHold_2D = LineHold_2D + 1
                            ' Top trim component name built from the width, e.g. 48 gives
                            ' "-TE48TS".
                            WriteSymbol_2D(LineHold_2D, SymbolHold, "Top Trim", "-TE" & WallWidth & "TS", "Panel_201-001")
                        End If
                    Else
                        '----------------------------------------------------------------------------
                        '----------------------------------------------------------------------------
                        ' 3D
                        '----------------------------------------------------------------------------
                        '----------------------------------------------------------------------------

                        If Not cPanel(0).Type = cTLEPanel.PanelTypes.PT_None Then
                            LineHold_3D = 1

                            Select Case cPanel(0).Type
                                Case cTLEPanel.PanelTypes.Standard
                                    ' Base panel sits at the symbol origin with no rotation.
                                    WriteSymbol_3D(LineHold_3D, SymbolHold, "Standard Panel", 0, "0,0,0", Symbol3DName(WallWidth.ToString, cTLEPanel.PanelTypes.Standard), "Panel_201-001")
                                Case cTLEPanel.PanelTypes.Segmented
                                    WriteSymbol_3D(LineHold_3D, SymbolHold, "Segmented Panel", 0, "0,0,0", Symbol3DName(WallWidth.ToString, cTLEPanel.PanelTypes.Segmented), "Panel_201-001")
                                Case cTLEPanel.PanelTypes.SegmentedRail
                                    WriteSymbol_3D(LineHold_3D, SymbolHold, "SegmentedRail Panel", 0, "0,0,0", Symbol3DName(WallWidth.ToString, cTLEPanel.PanelTypes.SegmentedRail), "Panel_201-001")
                                Case cTLEPanel.PanelTypes.Semi_Segmented
                                    WriteSymbol_3D(LineHold_3D, SymbolHold, "Semi_Segmented Panel", 0, "0,0,0", Symbol3DName(WallWidth.ToString, cTLEPanel.PanelTypes.Semi_Segmented), "Panel_201-001")
                                Case cTLEPanel.PanelTypes.Door
                                    WriteSymbol_3D(LineHold_3D, SymbolHold, "Door Panel", 0, "0,0,0", Symbol3DName(WallWidth.ToString, cTLEPanel.PanelTypes.Door), "Panel_201-001")
                            End Select
                        Else
                            LineHold_3D = 0
                        End If

                        ' In 3D every stacked panel advances the component number, visible or not,
                        ' unlike the 2D branch.
                        If cPanel(0).StackOnCount > 0 Then
                            For i = 1 To cPanel(0).StackOnCount
                                ' The number advances before the type test, so a stacked panel
                                ' that is neither Symmetric nor Non_Symmetric still consumes a
                                ' number without writing a line.
                                LineHold_3D = LineHold_3D + 1
                                If cPanel(i).Type = cTLEPanel.PanelTypes.Symmetric Then
                                    ' The first stacked panel gets its Z from AddOnIPZ with the
                                    ' first flag set; higher ones use the second flag, and
                                    ' Symbol3DName gets the stack index i.
                                    If i = 1 Then
                                        WriteSymbol_3D(LineHold_3D, SymbolHold, "AddOn_Symmetric", 0, "0,0," & AddOnIPZ(True, False, False, False), Symbol3DName(CInt(WallWidth), i), "Panel_201-001")
                                    Else
                                        WriteSymbol_3D(LineHold_3D, SymbolHold, "AddOn_Symmetric", 0, "0,0," & AddOnIPZ(False, True, False, False), Symbol3DName(CInt(WallWidth), i), "Panel_201-001")
                                    End If
                                ElseIf cPanel(i).Type = cTLEPanel.PanelTypes.Non_Symmetric Then
                                    If i = 1 Then
                                        WriteSymbol_3D(LineHold_3D, SymbolHold, "AddOn_Non_Symmetric", 0, "0,0," & AddOnIPZ(True, False, False, False), Symbol3DName(CInt(WallWidth), i), "Panel_201-001")
                                    Else
                                        WriteSymbol_3D(LineHold_3D, SymbolHold, "AddOn_Non_Symmetric", 0, "0,0," & AddOnIPZ(False, True, False, False), Symbol3DName(CInt(WallWidth), i), "Panel_201-001")
                                    End If
                                End If
                            Next i
                        End If

                        ' Seven tile rows, 0 to 6, each possibly holding one inside and one
                        ' outside tile.
                        For k = 0 To 6

                            If boolFoundInside(k) = True Then
                                With cTile(intTileInside(k))
                                    ' Inside tiles of type None_PT or any glazed back variant are
                                    ' left out and take no component number.
                                    If Not .Type = TLEPAD.TileTypes.None_PT And _
                                    Not .Type = TLEPAD.TileTypes.Glazed_Back And _
                                    Not .Type = TLEPAD.TileTypes.Glazed_Corridor_Back And _
                                    Not .Type = TLEPAD.TileTypes.Double_Glazed_Back And _
                                    Not .Type = TLEPAD.TileTypes.Double_Glaze_Corridor_Back And _
                                    Not .Type = TLEPAD.TileTypes.Architectural_Glazed_Back And _
                                    Not .Type = TLEPAD.TileTypes.Architectural_Glazed_Corridor_Back And _
                                    Not .Type = TLEPAD.TileTypes.Double_Architectural_Glazed_Back And _
                                    Not .Type = TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor_Back Then

                                        LineHold_3D = LineHold_3D + 1

                                        ' Component name carries the running number, e.g.
                                        ' "In_Tile_4"; the layer text joins the colour label, a
                                        ' dash and ACADColor.
                                        WriteSymbol_3D(LineHold_3D, SymbolHold, "In_Tile_" & LineHold_3D, 0, TileInsertionPoint_3D(WallWidth, 0, NewHeights(intTileInside(k))) _
                                                    , Symbol3DName(WallWidth, intTileInside(k), .HeightSTR), FindTileColorLabel(.ButtonColor, intTileInside(k)) & "-" & .ACADColor)
                                    End If
                                End With
                            End If

                            '------OUTSIDE------
                            If boolFoundOutside(k) = True Then
                                ' Every found outside tile takes a number here, since each branch
                                ' below writes exactly one line.
                                LineHold_3D = LineHold_3D + 1
                                With cTile(intTileOutside(k))
                                    ' With no base panel, or a hidden one, glazed outside tiles
                                    ' are put at a fixed point instead of the height-based point
                                    ' used otherwise.
                                    If cPanel(0).Type = cTLEPanel.PanelTypes.PT_None Or _
                                    Not cPanel(0).Visible Then
                                        Select Case .Type

                                            'MOVE OUTSIDE GLASS TILES SO THAT THEY DON'T FLOAT AWAY
                                            Case TLEPAD.TileTypes.Glazed, _
                                            TLEPAD.TileTypes.Glazed_Corridor, _
                                            TLEPAD.TileTypes.Double_Glazed, _
                                            TLEPAD.TileTypes.Double_Glazed_Corridor, _
                                            TLEPAD.TileTypes.Architectural_Glazed, _
                                            TLEPAD.TileTypes.Architectural_Glazed_Corridor, _
                                            TLEPAD.TileTypes.Double_Architectural_Glazed, _
                                            TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor

                                                WriteSymbol_3D(LineHold_3D, SymbolHold, "Out_Tile_" & LineHold_3D, 0, "3.5,-1.125,1.4375", Symbol3DName(WallWidth, intTileOutside(k), .HeightSTR), FindTileColorLabel(.ButtonColor, intTileOutside(k)) & "-" & .ACADColor)
                                            Case Else
                                                ' Non-glazed outside tiles are rotated 180 degrees,
                                                ' at the same insertion point as inside tiles.
                                                WriteSymbol_3D(LineHold_3D, SymbolHold, "Out_Tile_" & LineHold_3D, 180, TileInsertionPoint_3D(WallWidth, 0, NewHeights(intTileOutside(k))) _
                                                    , Symbol3DName(WallWidth, intTileOutside(k), .HeightSTR), FindTileColorLabel(.ButtonColor, intTileOutside(k)) & "-" & .ACADColor)
                                        End Select

                                    Else
                                        Select Case .Type

                                            'MOVE GLASS TILES SO THAT THEY DON'T FLOAT AWAY
                                            Case TLEPAD.TileTypes.Glazed, _
                                            TLEPAD.TileTypes.Glazed_Corridor, _
                                            TLEPAD.TileTypes.Double_Glazed, _
                                            TLEPAD.TileTypes.Double_Glazed_Corridor, _
                                            TLEPAD.TileTypes.Architectural_Glazed, _
                                            TLEPAD.TileTypes.Architectural_Glazed_Corridor, _
                                            TLEPAD.TileTypes.Double_Architectural_Glazed, _
                                            TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor

                                                ' With a visible base panel, glazed outside tiles
                                                ' keep rotation 0 at the computed point; only
                                                ' non-glazed ones turn 180.
                                                WriteSymbol_3D(LineHold_3D, SymbolHold, "Out_Tile_" & LineHold_3D, 0, TileInsertionPoint_3D(WallWidth, 0, NewHeights(intTileOutside(k))) _
                                                    , Symbol3DName(WallWidth, intTileOutside(k), .HeightSTR), FindTileColorLabel(.ButtonColor, intTileOutside(k)) & "-" & .ACADColor)
                                            Case Else
                                                WriteSymbol_3D(LineHold_3D, SymbolHold, "Out_Tile_" & LineHold_3D, 180, TileInsertionPoint_3D(WallWidth, 0, NewHeights(intTileOutside(k))) _
                                                    , Symbol3DName(WallWidth, intTileOutside(k), .HeightSTR), FindTileColorLabel(.ButtonColor, intTileOutside(k)) & "-" & .ACADColor)
                                        End Select
                                    End If
                                End With
                            End If
                        Next

                        'USE TOPTRIM HEIGHT LABLE FOR CUTTING TOP TRIM COMPONENT SIZE
                        If Not cPanel(0).TopTrim = cTLEPanel.PanelTopTrim.N Then
                            LineHold_3D = LineHold_3D + 1
                            ' Trim sits 0.25 below the total height: a label of 64 gives the point
                            ' "0,0,63.75".
                            WriteSymbol_3D(LineHold_3D, SymbolHold, "TopTrim", 0, "0,0," & (ConvertStrToInt(lblTotalHeight.Text) - 0.25) _
                                    , Symbol3DName(WallWidth), "TopTrim-254")
                        End If

                        ' Moves to the next width only after the 3D symbol, so each 2D/3D pair
                        ' shares one width: with 24 and 30 allowed, Sym_1 and Sym_2 use 24, Sym_3
                        ' and Sym_4 use 30. Width 60 is never raised past 60.
                        If Not MakeSpecial() = True Then
                            If WallWidth < 60 Then WallWidth = WallWidth + 6
                            Do While WallWidth < 60 And Not WidthOK(WallWidth)
                                WallWidth = WallWidth + 6
                            Loop
                        End If
                    End If

                    If SymbolTypeHold = "2D" Then
                        ' Attributes 3, 16 and 17 get their own text layer, size and visibility;
                        ' the other fourteen share one style and are hidden (VI=0).
                        For AttrNum = 1 To 17
                            PrintLine(1, "")
                            PrintLine(1, "[Attr_" & SymbolHold & "_" & AttrNum & "]")

                            If AttrNum = 3 Then
                                PrintLine(1, "LC=Pnltext_221-007")
                                PrintLine(1, "TH=6")
                                PrintLine(1, "TW=0.5")
                                PrintLine(1, "VI=0")
                            ElseIf AttrNum = 16 Then
                                PrintLine(1, "LC=TK2PNL_TYPE-005")
                                PrintLine(1, "TH=5")
                                PrintLine(1, "TW=0.5")
                                PrintLine(1, "VI=1")
                            ElseIf AttrNum = 17 Then
                                PrintLine(1, "LC=TK2PNL_SIZE-005")
                                PrintLine(1, "TH=5")
                                PrintLine(1, "TW=0.5")
                                PrintLine(1, "VI=1")
                            Else
                                PrintLine(1, "LC=Specattr-003")
                                PrintLine(1, "TH=0.7171")
                                PrintLine(1, "TW=0.625")
                                PrintLine(1, "VI=0")
                            End If

                            ' x, y and z start at "0" and are read back after
                            ' TextPlacementLocation to build the comma-separated TP point.
                            x = "0"
                            y = "0"
                            z = "0"
                            TextPlacementLocation(AttrNum, WallWidth, WallDepth, x, y, z)
                            ItemHold = Trim(x) & "," & Trim(y) & "," & Trim(z)
                            PrintLine(1, "TP=" & ItemHold)

                            ' The four holders are emptied before FindAttribute, then written as
                            ' AT, AP, AV and AJ in that order.
                            ItemHold1 = ""
                            ItemHold2 = ""
                            ItemHold3 = ""
                            ItemHold4 = ""
                            FindAttribute(AttrNum, ItemHold1, ItemHold2, ItemHold3, ItemHold4, WallWidth)
                            PrintLine(1, "AT=" & ItemHold1)
                            PrintLine(1, "AP=" & ItemHold2)
                            PrintLine(1, "AV=" & ItemHold3)
                            PrintLine(1, "AJ=" & ItemHold4)
                        Next AttrNum
                    End If

                End If

            Next SymbolNumber

        Catch ex
            ' On any error the full exception is shown, the file is closed and the cursor is
            ' reset; the caller gets no result.
            MsgBox(ex.Message & vbCr & ex.ToString, MsgBoxStyle.Information, "Save MSB file")
            FileClose(1)
            Cursor = Cursors.Default
        End Try

        ' Reached after both a normal run and a handled error. The early exit for an empty path
        ' returns before this, while file number 1 is not yet open.
        FileClose(1)
    End Sub

#Region " Toolstrip "

    ''' <summary>
    ''' Asks for a .pty name, makes it the panel type name and saves; returns False when outside
    ''' panels 0 and 1 are both hidden, the dialog is cancelled or SaveFiles fails.
    ''' </summary>
    Private Function SaveAs() As Boolean
        Dim OrigPTYname As String
        Dim intDirect As Integer

        If Not Outsidepanel(0).Visible And Not Outsidepanel(1).Visible Then Exit Function

        Dim dlgSaveAs As New System.Windows.Forms.SaveFileDialog
        OrigPTYname = strPanelTypeName

        With dlgSaveAs
            .Title = "Save As"
            .Filter = "pty files (*.pty)|*.pty|All files (*.*)|*.*"
            .DefaultExt = "pty"
            .InitialDirectory = strTheProjectPath
            .FileName = strPanelTypeName & ".pty"

            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' InStrRev gives the 1-based position of the last backslash (or slash), which is
                ' the 0-based start of the name after it: "dir\Wall.pty" gives 4, and Substring(4)
                ' is "Wall.pty".
                intDirect = Math.Max(InStrRev(.FileName, "\"), InStrRev(.FileName, "/"))
                strPanelTypeName = .FileName.Substring(intDirect)
                ' Drops the last four characters, ".pty", leaving "Wall".
                strPanelTypeName = strPanelTypeName.Substring(0, strPanelTypeName.Length - 4)

                cboTypes.Text = strPanelTypeName

                ' Keeping the same name allows the old file to be deleted before rewriting; a new
                ' name leaves ReplaceExistingFile as it was.
                If strPanelTypeName = OrigPTYname Then
                    ReplaceExistingFile = True
                End If

                If Not SaveFiles(False) Then Return False

                Return True
            End If
        End With

    End Function

    ''' <summary>
    ''' Adds list prices over the visible outside panels and the placed or visible tiles, returning
    ''' the sum as text with thousands separators and two decimals.
    ''' </summary>
    Private Function TotalListPrice() As String
        Dim intCount As Integer
        Dim dblPriceHold As Double
        Dim dblTempPrice As Double

        ' Each visible entry among Outsidepanel 0 to 3 adds the price of the cPanel with the same
        ' index.
        For intCount = 0 To 3
            If Outsidepanel(intCount).Visible = True Then
                If Not cPanel(intCount).sifData.PL = "" Then
                    ' PL is text; an empty value counts as 0 and any other value is converted to
                    ' Double here, so a value that is not numeric raises an error.
                    dblTempPrice = cPanel(intCount).sifData.PL
                Else
                    dblTempPrice = 0.0
                End If
                dblPriceHold = dblPriceHold + dblTempPrice
            End If
        Next intCount

        ' Tiles 0 to 14 are priced when either Placed or Visible is True, so each tile counts at
        ' most once.
        For intCount = 0 To 14
            If cTile(intCount).Placed = True Or cTile(intCount).Visible Then
                If Not cTile(intCount).sifData.PL = "" Then
                    dblTempPrice = cTile(intCount).sifData.PL
                Else
                    dblTempPrice = 0.0
                End If
                dblPriceHold = dblPriceHold + dblTempPrice
            End If
        Next intCount

        ' For example a sum of 1234.5 is returned as "1,234.50".
        Return Format(dblPriceHold, "#,##0.00")
    End Function

#End Region

End Class
