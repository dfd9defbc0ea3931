Imports VB = Microsoft.VisualBasic
Imports System.IO
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.Windows.Forms

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Writes the design as an INI-style text file with the sections [PanelBuilder Info], [Panels],
    ''' [Tiles] and [Color], using legacy VB file number 1 for every write. It returns True when
    ''' everything is written, or when the save is handed to SaveAs and that succeeds. It returns
    ''' False on an empty path, a declined overwrite or any exception.
    ''' </summary>
    Private Function Save_PTY(ByVal ptyFilePath As String) As Boolean
        ' These loop counters are shared by the sections below: x indexes panels, tiles and
        ' colours, i indexes the option group, and t indexes the entry within a group.
        Dim t As Integer
        Dim i As Integer
        Dim x As Integer
        Try

            Dim b As Boolean
            ' An empty path is rejected before any file is touched, and the cursor is set back to
            ' default, as on every early exit.
            If ptyFilePath = "" Then
                MsgBox("No file path specified to save to.", MsgBoxStyle.Exclamation, "  No Save Path Specified")
                Cursor = Cursors.Default
                Return False
            End If

            ' When ReplaceExistingFile is already set, the old file is deleted without asking;
            ' otherwise the user is asked only when a file already exists at the path.
            If ReplaceExistingFile = True Then
                Kill(ptyFilePath)
            ElseIf File.Exists(ptyFilePath) Then
                b = ConfirmFileOverwrite(strPanelTypeName, STITLE)
                If b = True Then
                    ' The flag is read again after the prompt. If it is now set, the old file is
                    ' deleted and the save continues here; if not, the save goes to SaveAs and its
                    ' result is returned without this method writing anything.
                    If ReplaceExistingFile = True Then
                        Kill(ptyFilePath)
                    Else
                        If SaveAs() Then
                            Return True
                        Else
                            Return False
                        End If
                    End If
                Else
                    ' Declining the overwrite leaves the existing file untouched, clears
                    ' typeChanged and reports failure.
                    typeChanged = False
                    Cursor = Cursors.Default
                    Return False
                End If
            End If

            'open the file that will contain the recipe information
            FileClose(1)
            ' FileClose(1) first releases any handle still bound to file number 1 so FileOpen can
            ' reuse it. Output mode creates the file or truncates it, so a failure from here on
            ' leaves a partial file.
            FileOpen(1, ptyFilePath, OpenMode.Output)


            ' The header, base and total heights, and all top-trim options are taken from the
            ' first panel, cPanel(0); only the total stack height comes from cPanel(1).
            With cPanel(0)

                'write the recipe information
                PrintLine(1, "[PanelBuilder Info]")
                PrintLine(1, "Name=ProjectPanel for Selrilia District")
                PrintLine(1, "Version=" & strVersion)
                PrintLine(1, "Location=" & My.Application.Info.DirectoryPath)
                PrintLine(1, "INI Location=" & strPathINI)
                PrintLine(1, "Panel Type=" & strPanelTypeName)
                PrintLine(1, "Panel Type Discription=" & .TypeDescription)
                'Write Config Info
                PrintLine(1, "")
                PrintLine(1, "[Panels]")
                PrintLine(1, "Base Height=" & .pHeightSTR)
                PrintLine(1, "Total Height=" & .pHeightTotalSTR)
                PrintLine(1, "Total Stack Height=" & cPanel(1).pHeightSTR)
                PrintLine(1, "strSifTag2=" & strsifTag2)

                ' write TOP OPTION STUFF
                PrintLine(1, "Top Trim Special=" & CStr(.SpecialTopTrim.special))
                ' The special top-trim details are written only when the special flag is True, so
                ' those keys are absent from the file otherwise.
                If .SpecialTopTrim.special = True Then
                    PrintLine(1, "Top Trim Special Width=" & .SpecialTopTrim.sWidth)
                    PrintLine(1, "Top Trim Special PartDesc=" & .SpecialTopTrim.sPartDescription)
                    PrintLine(1, "Top Trim Special ReportNote=" & .SpecialTopTrim.sReportNote)
                    PrintLine(1, "Top Trim Special SifNote=" & .SpecialTopTrim.sSIFNote)
                    PrintLine(1, "Top Trim Special ListPrice=" & .SpecialTopTrim.sListPrice)
                    PrintLine(1, "Top Trim Special CustomerRequest=" & .SpecialTopTrim.sPartnumber)
                End If
                PrintLine(1, "pTopTrim=" & CStr(.TopTrim))
                PrintLine(1, "" & 0 & "_trON_Complete=" & .TopTrimOptionComplete.ToString)
                PrintLine(1, "" & 0 & "_" & t & "_trON_Counter=" & .TopTrimON_Counter.ToString)
                PrintLine(1, "" & 0 & "_trGtable_Counter=" & .TopTrim_Gtable_Counter.ToString)
                ' Each option group gets one counter line recording how many entries it holds; for
                ' example, TopTrimON_Level(2)=3 produces "0_2_trON_G_Counter=3". These counts
                ' bound the entry loop further down.
                If .TopTrim_Gtable_Counter > 0 Then
                    For t = 1 To .TopTrim_Gtable_Counter
                        PrintLine(1, "" & 0 & "_" & t & "_trON_G_Counter=" & .TopTrimON_Level(t).ToString)
                    Next
                End If
                PrintLine(1, "" & 0 & "_" & t & "_trPD=" & .TopTrimOption.PD)
                PrintLine(1, "" & 0 & "_" & t & "_trPL=" & .TopTrimOption.PL)
                PrintLine(1, "" & 0 & "_" & t & "_trWT=" & .TopTrimOption.WT)
                PrintLine(1, "" & 0 & "_" & t & "_trPZ=" & .TopTrimOption.PZ)
                PrintLine(1, "" & 0 & "_" & t & "_trIM=" & .TopTrimOption.IM)
                PrintLine(1, "" & 0 & "_" & t & "_trCG=" & .TopTrimOption.CG)
                PrintLine(1, "" & 0 & "_" & t & "_trVO=" & .TopTrimOption.VO)
                ' Each top-trim option entry is keyed by panel 0, group i and entry t, so group 2
                ' entry 3 is written as "0_2_3_trON=", "0_2_3_trOD=", "0_2_3_trOG=" and
                ' "0_2_3_trOL=". Unlike the panel and tile loops, entries with an empty ON value
                ' are still written here.
                If .TopTrim_Gtable_Counter > 0 Then
                    For i = 1 To .TopTrim_Gtable_Counter
                        For t = 1 To .TopTrimON_Level(i)
                            PrintLine(1, "" & 0 & "_" & i & "_" & t & "_trON=" & .TopTrimOption.ONs(i, t))
                            PrintLine(1, "" & 0 & "_" & i & "_" & t & "_trOD=" & .TopTrimOption.ODs(i, t))
                            PrintLine(1, "" & 0 & "_" & i & "_" & t & "_trOG=" & .TopTrimOption.OGs(i, t))
                            PrintLine(1, "" & 0 & "_" & i & "_" & t & "_trOL=" & .TopTrimOption.OLs(i, t))
                        Next t
                    Next i
                End If
            End With

            'Write Panel Info
            For x = 0 To 1
                ' Both panels always get a Visible line. The detail block below is written only
                ' for a visible panel, so an invisible panel contributes just this one key.
                PrintLine(1, "" & x & "_Visible=" & Insidepanel(x).Visible)

                If Insidepanel(x).Visible = True Then
                    With cPanel(x)

                        ' Every panel key is prefixed with the panel index, for example "1_pType="
                        ' for the second panel, which keeps the two panels' values apart in one
                        ' section.
                        PrintLine(1, "" & x & "_pHeightSTR=" & .pHeightSTR)
                        PrintLine(1, "" & x & "_pType=" & CStr(.Type))
                        PrintLine(1, "" & x & "_pPartNumber=" & .PartNumber)
                        PrintLine(1, "" & x & "_pComplete=" & CStr(.Complete))
                        PrintLine(1, "" & x & "_pONCounter=" & CStr(.FrameON_Counter))
                        PrintLine(1, "" & x & "_pONCounter=" & CStr(.FrameON_Counter))
                        PrintLine(1, "" & x & "_pGtableCounter=" & CStr(.GTable_Counter))
                        If .GTable_Counter > 0 Then
                            For t = 1 To .GTable_Counter
                                PrintLine(1, "" & x & "_" & t & "_pONGtableCounter=" & .FrameON_Level(t).ToString)
                            Next t
                        End If

                        PrintLine(1, "" & x & "_pPD=" & .sifdata.PD)
                        PrintLine(1, "" & x & "_pPL=" & .sifdata.PL)
                        PrintLine(1, "" & x & "_pWT=" & .sifdata.WT)
                        PrintLine(1, "" & x & "_pPZ=" & .sifdata.PZ)
                        PrintLine(1, "" & x & "_pIM=" & .sifdata.IM)
                        PrintLine(1, "" & x & "_pCG=" & .sifdata.CG)
                        PrintLine(1, "" & x & "_pVO=" & .sifdata.VO)
                        ' Entries whose ON value is empty are skipped, so the group counters
                        ' written above can be larger than the number of entries actually present
                        ' in the file.
                        If .GTable_Counter > 0 Then
                            For i = 1 To .GTable_Counter
                                For t = 1 To .FrameON_Level(i)
                                    If .sifdata.ONs(i, t) <> "" Then
                                        ' For panel 0, an entry in the "Panel Type" group has its
                                        ' ON value replaced with the current panel type name
                                        ' before writing. This changes the in-memory sifdata as
                                        ' well as the file.
                                        If x = 0 And .sifdata.OGs(i, t) = "Panel Type" Then .sifdata.ONs(i, t) = strPanelTypeName
                                        PrintLine(1, "" & x & "_" & i & "_" & t & "_pON=" & .sifdata.ONs(i, t))
                                        PrintLine(1, "" & x & "_" & i & "_" & t & "_pOD=" & .sifdata.ODs(i, t))
                                        PrintLine(1, "" & x & "_" & i & "_" & t & "_pOG=" & .sifdata.OGs(i, t))
                                        PrintLine(1, "" & x & "_" & i & "_" & t & "_pOL=" & .sifdata.OLs(i, t))

                                    End If
                                Next t
                            Next i
                        End If

                    End With
                End If
            Next x
            PrintLine(1, "")
            PrintLine(1, "[Tiles]")
            ' Tile slots 0 through 11 are scanned, and a tile is written if it is either placed or
            ' imported.
            For x = 0 To 11
                If cTile(x).Placed = True Or cTile(x).Imported = True Then
                    With cTile(x)
                        ' Tiles of the SingleGlazed_BK and DoubleGlazed_BK types are left out even
                        ' when placed, so they contribute no keys at all.
                        If Not (.Type = TDIPAD.TileTypes.SingleGlazed_BK Or .Type = TDIPAD.TileTypes.DoubleGlazed_BK) Then
                            PrintLine(1, "" & "Tile_" & x & "_tPlaced=" & cTile(x).Placed)
                            PrintLine(1, "" & "Tile_" & x & "_tSpecial=" & .Specials.special)
                            PrintLine(1, "" & "Tile_" & x & "_tSpecialWidth=" & .Specials.sWidth)
                            PrintLine(1, "" & "Tile_" & x & "_tSpecialCustomerRequest=" & .Specials.sPartnumber)
                            PrintLine(1, "" & "Tile_" & x & "_tSpecialListPrice =" & .Specials.sListPrice)
                            PrintLine(1, "" & "Tile_" & x & "_tSpecialPartDescription=" & .Specials.sPartDescription)
                            PrintLine(1, "" & "Tile_" & x & "_tSpecialSIFNote=" & .Specials.sSIFNote)
                            PrintLine(1, "" & "Tile_" & x & "_tSpecialReportNote =" & .Specials.sReportNote)
                            PrintLine(1, "" & "Tile_" & x & "_tStackOnLevel=" & CStr(.StackOnLevel))
                            ' ToOle turns the button colour into an OLE colour integer, so the
                            ' colour is stored as a plain number rather than a name.
                            PrintLine(1, "" & "Tile_" & x & "_tColor=" & CStr(ColorTranslator.ToOle(.ButtonColor)))
                            PrintLine(1, "" & "Tile_" & x & "_tColor_ACAD=" & .ACADColor)
                            PrintLine(1, "" & "Tile_" & x & "_tHeightSTR=" & .HeightSTR)
                            PrintLine(1, "" & "Tile_" & x & "_tPowerOrin=" & CStr(.PowerCommOrientation))
                            PrintLine(1, "" & "Tile_" & x & "_tPowerVertOrin=" & CStr(.VertPowerCommOrientation))
                            PrintLine(1, "" & "Tile_" & x & "_tPowerIntCutOut=" & CStr(.InternationalPowerCutOut))
                            PrintLine(1, "" & "Tile_" & x & "_tPowerCutOut=" & CStr(.PowerOutletConfiguration))
                            PrintLine(1, "" & "Tile_" & x & "_tLevel=" & CStr(.Level))
                            PrintLine(1, "" & "Tile_" & x & "_tLocationSTR=" & CStr(.PanelLocation))
                            PrintLine(1, "" & "Tile_" & x & "_tType=" & CStr(.Type))

                            PrintLine(1, "" & "Tile_" & x & "_tPD=" & .sifData.PD)
                            PrintLine(1, "" & "Tile_" & x & "_tPl=" & .sifData.PL)
                            PrintLine(1, "" & "Tile_" & x & "_tWT=" & .sifData.WT)
                            PrintLine(1, "" & "Tile_" & x & "_tPZ=" & .sifData.PZ)
                            PrintLine(1, "" & "Tile_" & x & "_tIM=" & .sifData.IM)
                            PrintLine(1, "" & "Tile_" & x & "_tCG=" & .sifData.CG)
                            PrintLine(1, "" & "Tile_" & x & "_tVO=" & .sifData.VO)
                            PrintLine(1, "" & "Tile_" & x & "_tONCounter=" & CStr(.TileON_Counter))
                            PrintLine(1, "" & "Tile_" & x & "_tGtableCounter=" & CStr(.GTable_Counter))
                            ' Tile option counts follow the same group/entry keying as the panels,
                            ' prefixed with "Tile_" and the slot number instead of the panel
                            ' index; for example, slot 4 group 1 gives
                            ' "Tile_4_1_tONGtableCounter=".
                            If .GTable_Counter > 0 Then
                                For t = 1 To .GTable_Counter
                                    PrintLine(1, "" & "Tile_" & x & "_" & t & "_tONGtableCounter=" & CStr(.TileON_Level(t)))
                                Next
                            End If
                            If .GTable_Counter > 0 Then
                                For i = 1 To .GTable_Counter
                                    For t = 1 To .TileON_Level(i)
                                        ' As with the panels, tile entries with an empty ON value
                                        ' are skipped, so a group's written counter may exceed its
                                        ' entries in the file.
                                        If .sifData.ONs(i, t) <> "" Then
                                            PrintLine(1, "" & "Tile_" & x & "_" & i & "_" & t & "_tON=" & .sifData.ONs(i, t))
                                            PrintLine(1, "" & "Tile_" & x & "_" & i & "_" & t & "_tOD=" & .sifData.ODs(i, t))
                                            PrintLine(1, "" & "Tile_" & x & "_" & i & "_" & t & "_tOG=" & .sifData.OGs(i, t))
                                            PrintLine(1, "" & "Tile_" & x & "_" & i & "_" & t & "_tOL=" & .sifData.OLs(i, t))
                                        End If
                                    Next t
                                Next i
                            End If
                            ' The completion flag is written after all of the tile's options, as
                            ' the last key for that tile.
                            PrintLine(1, "" & "Tile_" & x & "_tComplete=" & CStr(.Complete))
                        End If
                    End With
                End If
            Next x


            PrintLine(1, "")
            PrintLine(1, "[Color]")
            ' Palette entries 1 to 10 are written, each as an OLE colour integer plus its label
            ' text; index 0 is not saved.
            For x = 1 To 10
                PrintLine(1, "" & "Color_" & x & "_Color=" & CStr(ColorTranslator.ToOle(ColorColor(x))))
                PrintLine(1, "" & "Color_" & x & "_Text=" & ColorText(x))
            Next x

            ' The file is closed before the list is refreshed and the status is shown, so all
            ' output is flushed by the time the success message appears.
            FileClose(1)
            lstTypesList.Refresh()

            Status_Text_Icon("File saved.", Nothing)
        Catch MyError As Exception
            ' Any exception shows its message, closes file number 1, resets the cursor and returns
            ' False. A file already opened for output stays truncated or partly written.
            MsgBox(MyError.Message, MsgBoxStyle.Information, "Save File")
            FileClose(1)
            Cursor = Cursors.Default
            Return False
        End Try

        Return True
    End Function

End Class
