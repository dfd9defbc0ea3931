Imports Microsoft.VisualBasic.FileSystem
Imports Microsoft.Win32.Registry
Imports PRIROLIX.CLS_PBT
Imports System.IO
Imports PRIROLIX.TSTPAD

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the current design to FilePath with ".pty" appended, as an INI-style text file with
    ''' [PanelBuilder Info], [Panels], [Tiles] and [Color] sections, written through legacy file
    ''' number 1 with FileOpen and PrintLine. Before anything is written it decides what to do about
    ''' an existing file: delete it, ask the user, or hand the save to SaveAs. Panel data comes from
    ''' cPanel, filtered by the visibility of the matching Insidepanel, tile data from cTile, and
    ''' the palette from ColorColor and ColorText. Keys encode their indices as prefixes, such as
    ''' panel, g-table level and option position. It returns True on success or SaveAs's result, and
    ''' False after a declined overwrite or any exception.
    ''' </summary>
    Private Function Save_PTY(ByVal FilePath As String, Optional ByVal Imported As Boolean = False) As Boolean
        Dim i As Integer
        Dim J As Integer

        Dim num As Short
        Dim SavePath As String
        ' The extension is always appended here, so callers pass the path without ".pty".
        SavePath = FilePath & ".pty"

        Try

            If FilePath = "" Then
                MsgBox("No file path specified to save to.", MsgBoxStyle.Exclamation, "  No Save Path Specified")

                Cursor = Cursors.Default
                Return False
            End If

            ' When ReplaceExistingFile is already True the old file is deleted without asking;
            ' otherwise the user is asked only if a file already exists at SavePath.
            If ReplaceExistingFile Then
                Kill(SavePath)
            Else
                If IO.File.Exists(SavePath) Then

                    ' ReplaceExistingFile is read again after ConfirmFileOverwrite returns; if it
                    ' is still False, nothing is written here and the method returns whatever
                    ' SaveAs returns.
                    If ConfirmFileOverwrite(strPanelTypeName, STITLE) Then
                        If ReplaceExistingFile Then
                            Kill(SavePath)
                        Else
                            If SaveAs() Then
                                Return True
                            Else
                                Return False
                            End If
                        End If
                    Else
                        ' Declining the overwrite clears typeChanged and returns False without
                        ' touching the existing file.
                        typeChanged = False
                        Cursor = Cursors.Default
                        Return False
                    End If
                End If
            End If

            ' Closing file number 1 first releases any handle still open on that number so
            ' FileOpen can reuse it; Output mode creates the file or truncates it.
            FileClose(1)
            FileOpen(1, SavePath, OpenMode.Output)

            PrintLine(1, "[PanelBuilder Info]")
            PrintLine(1, "Name=" & "ProjectPanel for Selrilia Transit")
            PrintLine(1, "Version=" & strVersion)
            PrintLine(1, "Location=" & My.Application.Info.DirectoryPath)
            PrintLine(1, "INI Location=" & strPathINI)
            PrintLine(1, "Panel Type=" & strPanelTypeName)

            ' The type description, the top trim special and the top trim options are all taken
            ' from panel 0 only.
            PrintLine(1, "Panel Type Description=" & cPanel(0).TypeDescription)

            PrintLine(1, "")

            PrintLine(1, "[Panels]")
            PrintLine(1, "Base Height=" & lblBaseHeight.Text)
            PrintLine(1, "Total Height=" & lblTotalHeight.Text)
            PrintLine(1, "Total Stack Height=" & lblAddOnHeight.Text)
            PrintLine(1, "strSifTag2=" & strsifTag2)
            ' The special's detail lines follow only when this flag is True, so a reader must
            ' check the flag before expecting them.
            PrintLine(1, "Top Trim Special=" & CStr(cPanel(0).SpecialTopTrim.special))
            If cPanel(0).SpecialTopTrim.special = True Then
                PrintLine(1, "Top Trim Special Width=" & cPanel(0).SpecialTopTrim.sWidth)
                PrintLine(1, "Top Trim Special PartDesc=" & cPanel(0).SpecialTopTrim.sPartDescription)
                PrintLine(1, "Top Trim Special ReportNote=" & cPanel(0).SpecialTopTrim.sReportNote)
                PrintLine(1, "Top Trim Special SifNote=" & cPanel(0).SpecialTopTrim.sSIFNote)
                PrintLine(1, "Top Trim Special ListPrice=" & cPanel(0).SpecialTopTrim.sListPrice)
                PrintLine(1, "Top Trim Special CustomerRequest=" & cPanel(0).SpecialTopTrim.sPartnumber)
            End If
            PrintLine(1, "pTopTrim=" & CStr(cPanel(0).TopTrim))
            ' Top trim keys carry a "0_" prefix for the base panel, for example
            ' "0_0_trON_Counter=".
            PrintLine(1, CStr(0) + "_trON_Complete=" & cPanel(0).TopTrimOptionComplete.ToString)
            PrintLine(1, CStr(0) + "_" + CStr(0) + "_trON_Counter=" & cPanel(0).TopTrimON_Counter.ToString)

            ' The g-table counter is written before the per-level counts, so a reader knows how
            ' many "0_j_trON_G_Counter" lines follow; j runs from 1 to the counter, and index 0 is
            ' not used.
            PrintLine(1, CStr(0) + "_trGtable_Counter=" + cPanel(0).TopTrim_Gtable_Counter.ToString)
            'Save GTable Info
            If cPanel(0).TopTrim_Gtable_Counter > 0 Then
                For j = 1 To cPanel(0).TopTrim_Gtable_Counter
                    PrintLine(1, CStr(0) + "_" + CStr(j) + "_trON_G_Counter=" & cPanel(0).TopTrimON_Level(j).ToString)
                Next j
            End If
            'trON ConnectionData
            PrintLine(1, CStr(0) + "_" + CStr(0) + "_trPD=" & cPanel(0).TopTrimOption.PD)
            PrintLine(1, CStr(0) + "_" + CStr(0) + "_trPL=" & cPanel(0).TopTrimOption.PL)
            PrintLine(1, CStr(0) + "_" + CStr(0) + "_trWT=" & cPanel(0).TopTrimOption.WT)
            PrintLine(1, CStr(0) + "_" + CStr(0) + "_trPZ=" & cPanel(0).TopTrimOption.PZ)
            PrintLine(1, CStr(0) + "_" + CStr(0) + "_trIM=" & cPanel(0).TopTrimOption.IM)
            PrintLine(1, CStr(0) + "_" + CStr(0) + "_trCG=" & cPanel(0).TopTrimOption.CG)
            PrintLine(1, CStr(0) + "_" + CStr(0) + "_trVO=" & cPanel(0).TopTrimOption.VO)
            ' Each level j adds TopTrimON_Level(j) entries of four lines each (ON, OD, OG, OL);
            ' for example, a counter of 2 with levels 3 and 1 gives keys 0_1_1 to 0_1_3 and 0_2_1.
            ' Unlike the panel and tile loops, empty option numbers are written here too.
            If cPanel(0).TopTrim_Gtable_Counter > 0 Then
                For j = 1 To cPanel(0).TopTrim_Gtable_Counter
                    For i = 1 To cPanel(0).TopTrimON_Level(j)
                        PrintLine(1, CStr(0) + "_" + CStr(j) + "_" + CStr(i) + "_trON=" & cPanel(0).TopTrimOption.ONs(j, i))
                        PrintLine(1, CStr(0) + "_" + CStr(j) + "_" + CStr(i) + "_trOD=" & cPanel(0).TopTrimOption.ODs(j, i))
                        PrintLine(1, CStr(0) + "_" + CStr(j) + "_" + CStr(i) + "_trOG=" & cPanel(0).TopTrimOption.OGs(j, i))
                        PrintLine(1, CStr(0) + "_" + CStr(j) + "_" + CStr(i) + "_trOL=" & cPanel(0).TopTrimOption.OLs(j, i))
                    Next i
                Next j
            End If

            ' There are five panel slots, 0 to 4. The Visible line is always written, but the rest
            ' only for visible slots, so a hidden slot leaves just "n_Visible=False".
            For num = 0 To 4
                PrintLine(1, CStr(num) + "_Visible=" & Insidepanel(num).Visible)
                If Insidepanel(num).Visible = True Then
                    With cPanel(num)
                        PrintLine(1, CStr(num) + "_pHeightSTR=" & .pHeightSTR)
                        PrintLine(1, CStr(num) + "_pType=" & CInt(.Type))
                        ' ToOle stores the colour as an OLE integer, which ColorTranslator.FromOle
                        ' turns back into a Color when the file is read.
                        PrintLine(1, CStr(num) + "_pColor=" & CStr(System.Drawing.ColorTranslator.ToOle(.PanelColor)))
                        PrintLine(1, CStr(num) + "_pColor_ACAD=" & .PanelACADColor)
                        PrintLine(1, CStr(num) + "_pPartNumber=" & .PartNumber)
                        PrintLine(1, CStr(num) + "_Special=" & .Special.special)
                        ' As with the top trim, the special's detail lines exist only when the
                        ' flag is True.
                        If .Special.special = True Then
                            PrintLine(1, CStr(num) + "_Special Width=" & .Special.sWidth)
                            PrintLine(1, CStr(num) + "_PartDesc=" & .Special.sPartDescription)
                            PrintLine(1, CStr(num) + "_ReportNote=" & .Special.sReportNote)
                            PrintLine(1, CStr(num) + "_Special SifNote=" & .Special.sSIFNote)
                            PrintLine(1, CStr(num) + "_Special ListPrice=" & .Special.sListPrice)
                            PrintLine(1, CStr(num) + "_Special CustomerRequest=" & .Special.sPartnumber)
                        End If
                        PrintLine(1, CStr(num) + "_pComplete=" & CStr(.Complete))
                        PrintLine(1, CStr(num) + "_pONCounter=" & CStr(.FrameON_Counter))
                        PrintLine(1, CStr(num) + "_pGtableCounter=" & CStr(.GTable_Counter))
                        ' The per-level option counts come before the option entries, keyed like
                        ' "2_1_pONGtableCounter=" for panel 2, level 1.
                        If .GTable_Counter > 0 Then
                            For J = 1 To .GTable_Counter
                                PrintLine(1, CStr(num) + "_" + CStr(J) + "_pONGtableCounter=" & .FrameON_Level(J).ToString)
                            Next J
                        End If

                        PrintLine(1, CStr(num) + "_pPD=" & .sifdata.PD)
                        PrintLine(1, CStr(num) + "_pPL=" & .sifdata.PL)
                        PrintLine(1, CStr(num) + "_pWT=" & .sifdata.WT)
                        PrintLine(1, CStr(num) + "_pPZ=" & .sifdata.PZ)
                        PrintLine(1, CStr(num) + "_pIM=" & .sifdata.IM)
                        PrintLine(1, CStr(num) + "_pCG=" & .sifdata.CG)
                        PrintLine(1, CStr(num) + "_pVO=" & .sifdata.VO)

                        If .GTable_Counter > 0 Then
                            For i = 1 To .GTable_Counter
                                For J = 1 To .FrameON_Level(i)
                                    ' Entries with an empty option number are skipped, so the file
                                    ' can hold fewer entries than FrameON_Level gives, and a
                                    ' reader cannot assume every index is present.
                                    If .sifdata.ONs(i, J) <> "" Then
                                        ' For the base panel, a "Panel Type" group option has its
                                        ' number overwritten in memory with strPanelTypeName
                                        ' before it is written, so the saved file and the live
                                        ' data both follow the current type name.
                                        If num = 0 AndAlso .sifdata.OGs(i, J) = "Panel Type" Then
                                            .sifdata.ONs(i, J) = strPanelTypeName
                                        End If
                                        ' Key example: panel 2, level 1, position 3 gives
                                        ' "2_1_3_pON=".
                                        PrintLine(1, CStr(num) + "_" + CStr(i) + "_" + CStr(J) + "_pON=" & .sifdata.ONs(i, J))
                                        PrintLine(1, CStr(num) + "_" + CStr(i) + "_" + CStr(J) + "_pOD=" & .sifdata.ODs(i, J))
                                        PrintLine(1, CStr(num) + "_" + CStr(i) + "_" + CStr(J) + "_pOG=" & .sifdata.OGs(i, J))
                                        PrintLine(1, CStr(num) + "_" + CStr(i) + "_" + CStr(J) + "_pOL=" & .sifdata.OLs(i, J))
                                    End If

                                Next J
                            Next i

                        End If

                        ' The door settings are always read from panel 0 and keep the "0_" prefix,
                        ' whichever visible slot num is being written.
                        If cPanel(0).Type = cTSTPanel.PanelTypes.Door_Panel Then
                            PrintLine(1, CStr(0) + "_pDoorSwingRight=" & cPanel(0).DoorSwingRight)
                            PrintLine(1, CStr(0) + "_pDoorHandle=" & cPanel(0).DoorHandle)

                        End If

                    End With
                End If
            Next num

            PrintLine(1, "")
            'Save Tile Info


            PrintLine(1, "[Tiles]")
            ' There are fifteen tile slots. Only placed tiles that are not one of the three back
            ' types are written, so any other slot leaves no lines at all.
            For num = 0 To 14
                If cTile(num).Placed = True Then
                    With cTile(num)
                        If Not (.Type = TileTypes.Open_Back) And Not (.Type = TileTypes.Glazed_Back) And _
                        Not (.Type = TileTypes.Architectural_Glazed_Back) Then
                            PrintLine(1, "Tile_" + CStr(num) + "_tPlaced=" & cTile(num).Placed)
                            ' Unlike the panels, a tile's special fields are written whether or
                            ' not its special flag is set.
                            PrintLine(1, "Tile_" + CStr(num) + "_tSpecial=" & .Specials.special)

                            PrintLine(1, "Tile_" + CStr(num) + "_tSpecialWidth=" & .Specials.sWidth)
                            PrintLine(1, "Tile_" + CStr(num) + "_tSpecialCustomerRequest=" & .Specials.sPartnumber)
                            ' This key has a space before the equals sign, and a reader has to
                            ' match that text exactly; the same holds for tSpecialReportNote.
                            PrintLine(1, "Tile_" + CStr(num) + "_tSpecialListPrice =" & .Specials.sListPrice)

                            PrintLine(1, "Tile_" + CStr(num) + "_tSpecialPartDescription=" & .Specials.sPartDescription)
                            PrintLine(1, "Tile_" + CStr(num) + "_tSpecialSIFNote=" & .Specials.sSIFNote)

                            PrintLine(1, "Tile_" + CStr(num) + "_tSpecialReportNote =" & .Specials.sReportNote)

                            PrintLine(1, "Tile_" + CStr(num) + "_tStackOnLevel=" & CStr(.StackOnLevel))

                            PrintLine(1, "Tile_" + CStr(num) + "_tColor=" & CStr(System.Drawing.ColorTranslator.ToOle(.ButtonColor)))

                            PrintLine(1, "Tile_" + CStr(num) + "_tHeightSTR=" & .HeightSTR)
                            PrintLine(1, "Tile_" + CStr(num) + "_tLevel=" & CStr(.Level))
                            ' The tile's PanelLocation is stored under the key name tLocationSTR.
                            PrintLine(1, "Tile_" + CStr(num) + "_tLocationSTR=" & CStr(.PanelLocation))
                            PrintLine(1, "Tile_" + CStr(num) + "_tPartNumber=" & .PartNumber)
                            PrintLine(1, "Tile_" + CStr(num) + "_tType=" & CStr(.Type))
                            PrintLine(1, "Tile_" + CStr(num) + "_tPattern=" & CStr(.Patterns))
                            PrintLine(1, "Tile_" + CStr(num) + "_tGStyle=" & CStr(.GlazingStyles))
                            PrintLine(1, "Tile_" + CStr(num) + "_tAStyle=" & CStr(.ArchitecturalStyles))
                            PrintLine(1, "Tile_" + CStr(num) + "_tADStyle=" & CStr(.AccessDoorStyle))
                            PrintLine(1, "Tile_" + CStr(num) + "_tPApp=" & CStr(.PowerApplication))
                            PrintLine(1, "Tile_" + CStr(num) + "_tFinish=" & CStr(.FinishStyle))
                            ' The property name VeritcalPosition is used as it stands, while the
                            ' key is written as tVerticalPosition.
                            PrintLine(1, "Tile_" + CStr(num) + "_tVerticalPosition=" & CStr(.VeritcalPosition))
                            PrintLine(1, "Tile_" + CStr(num) + "_tPowerCutOut=" & CStr(.PowerCutOut))
                            PrintLine(1, "Tile_" + CStr(num) + "_tWhiteBoardOptions=" & CStr(.WhiteBoardOption))
                            PrintLine(1, "Tile_" + CStr(num) + "_tAccessDoorFinish=" & CStr(.AccessDoorFinish))
                            PrintLine(1, "Tile_" + CStr(num) + "_tPD=" & .sifData.PD)
                            PrintLine(1, "Tile_" + CStr(num) + "_tPl=" & .sifData.PL)
                            PrintLine(1, "Tile_" + CStr(num) + "_tWT=" & .sifData.WT)
                            PrintLine(1, "Tile_" + CStr(num) + "_tPZ=" & .sifData.PZ)
                            PrintLine(1, "Tile_" + CStr(num) + "_tIM=" & .sifData.IM)
                            PrintLine(1, "Tile_" + CStr(num) + "_tCG=" & .sifData.CG)
                            PrintLine(1, "Tile_" + CStr(num) + "_tVO=" & .sifData.VO)
                            PrintLine(1, "Tile_" + CStr(num) + "_tONCounter=" & CStr(.TileON_Counter))
                            PrintLine(1, "Tile_" + CStr(num) + "_tGtableCounter=" & CStr(.GTable_Counter))
                            ' The counts and entries follow the same order and skipping rule as
                            ' the panels, with keys prefixed "Tile_n_", for example
                            ' "Tile_3_1_2_tON=".
                            If .GTable_Counter > 0 Then
                                For J = 1 To .GTable_Counter
                                    PrintLine(1, "Tile_" + CStr(num) + "_" + CStr(J) + "_tONGtableCounter=" & CStr(.TileON_Level(J)))
                                Next J
                            End If
                            If .GTable_Counter > 0 Then
                                For i = 1 To .GTable_Counter
                                    For J = 1 To .TileON_Level(i)
                                        If .sifData.ONs(i, J) <> "" Then
                                            PrintLine(1, "Tile_" + CStr(num) + "_" + CStr(i) + "_" + CStr(J) + "_tON=" & .sifData.ONs(i, J))
                                            PrintLine(1, "Tile_" + CStr(num) + "_" + CStr(i) + "_" + CStr(J) + "_tOD=" & .sifData.ODs(i, J))
                                            PrintLine(1, "Tile_" + CStr(num) + "_" + CStr(i) + "_" + CStr(J) + "_tOG=" & .sifData.OGs(i, J))
                                            PrintLine(1, "Tile_" + CStr(num) + "_" + CStr(i) + "_" + CStr(J) + "_tOL=" & .sifData.OLs(i, J))
                                        End If
                                    Next J
                                Next i

                            End If

                            ' Each written tile ends with its Complete flag.
                            PrintLine(1, "Tile_" + CStr(num) + "_tComplete=" & CStr(.Complete))

                        End If
                    End With
                End If
            Next num

            'Save Color Info
            PrintLine(1, "")
            PrintLine(1, "[Color]")

            ' The palette is saved for indices 1 to 10 only, so anything at index 0 of ColorColor
            ' or ColorText is not kept.
            For num = 1 To 10
                PrintLine(1, "Color_" + CStr(num) + "_Color=" & CStr(System.Drawing.ColorTranslator.ToOle(ColorColor(num))))
                PrintLine(1, "Color_" + CStr(num) + "_Text=" & ColorText(num))
            Next num

            ' The file is closed before the list refresh and the status message, so all the data
            ' is flushed to disk by the time "File saved." is shown.
            FileClose(1)

            lstTypesList.Refresh()

            Call Status_Text_Icon("File saved.", Nothing)

        Catch exception As System.Exception
            ' Any failure while deleting or writing lands here. File 1 is closed so a half-written
            ' file does not keep its handle, and the cursor is reset as on the other early exits.
            MsgBox(exception.Message, MsgBoxStyle.Information, "ProjectPanel for Selrilia - Transit")
            FileClose(1)

            Cursor = Cursors.Default
            Return False
        End Try

        ' This is reached only after a complete write; the SaveAs branch returns earlier with its
        ' own result.
        Return True

    End Function


End Class
