Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "Save PTY"

    ''' <summary>
    ''' Writes the design as "key=value" lines in four sections ([PanelBuilder Info], [Panels],
    ''' [Tiles], [Color]) through the fixed VB file number 1. It returns True after a full write or
    ''' whatever SaveAs returns. It returns False for an empty path, a declined overwrite or any
    ''' exception.
    ''' </summary>
    Private Function Save_PTY(ByVal ptyFilePath As String, Optional ByVal Imported As Boolean = False) As Boolean
        ' N and ColN are shared loop indices reused across the top trim, panel and tile blocks;
        ' each loop resets them, so their values between loops are whatever the last loop left.
        Dim N As Integer
        Dim ColN As Integer
        Dim I As Short ' counter
        Dim X As cTLEPanel ' Panel object for current panel (0 - 3)
        Dim Y As TLEPAD 'Tile object for each grid

        Try
            ' An empty path stops before any file is touched, and the cursor is put back to the
            ' default before returning False.
            If ptyFilePath = "" Then
                MsgBox("No file path specified to save to.", MsgBoxStyle.Exclamation, Title:="  No Save Path Specified")

                Me.Cursor = Cursors.Default
                Return False
            End If

            ' With ReplaceExistingFile already set, the old file is deleted without a prompt; if
            ' no file exists at that path, Kill raises an error, which the Catch below turns into
            ' a message and False.
            If ReplaceExistingFile = True Then
                Kill(ptyFilePath)
            Else
                ' Dir returns an empty string when nothing matches, so a brand-new path skips the
                ' confirmation and goes straight to writing.
                If Dir(ptyFilePath) <> "" Then
                    ' ReplaceExistingFile is read again after the confirmation; if it is still
                    ' False, a new name is taken through SaveAs and its result is returned, so
                    ' nothing is written to ptyFilePath here.
                    If ConfirmFileOverwrite(strPanelTypeName, STITLE) = True Then
                        If ReplaceExistingFile = True Then
                            Kill(ptyFilePath)
                        Else
                            'new filename needed
                            If SaveAs() = True Then
                                Return True
                            Else
                                Return False
                            End If
                        End If
                    Else
                        ' Declining the overwrite clears typeChanged and leaves the existing file
                        ' as it was.
                        typeChanged = False
                        Me.Cursor = Cursors.Default
                        Return False
                    End If
                End If
            End If

            ' Closing number 1 first releases any earlier handle on that number so FileOpen
            ' doesn't fail; Output mode creates the file or truncates it.
            FileClose(1)
            FileOpen(1, ptyFilePath, OpenMode.Output)

            PrintLine(1, "[PanelBuilder Info]")
            PrintLine(1, "Name=ProjectPanel for Selrilia Leverage")
            PrintLine(1, "Version=" & strVersion)
            PrintLine(1, "Location=" & My.Application.Info.DirectoryPath)
            PrintLine(1, "INI Location=" & strPathINI)
            PrintLine(1, "Panel Type=" & strPanelTypeName)
            ' Panel 0 supplies the type description and all top trim data for the whole design;
            ' the other panels are written only in the loop below.
            X = cPanel(0)
            PrintLine(1, "Panel Type Description=" & X.TypeDescription)
            PrintLine(1, "")
            PrintLine(1, "[Panels]")
            ' Heights are saved as the labels' display text, not as numbers, so a reader gets
            ' exactly what the form showed.
            PrintLine(1, "Base Height=" & lblBaseHeight.Text)
            PrintLine(1, "Total Height=" & lblTotalHeight.Text)
            PrintLine(1, "Total Stack Height=" & lblAddOnHeight.Text)

            PrintLine(1, "CatalogCode=" & CatalogCode)
            PrintLine(1, "strSifTag2=" & strsifTag2)
            ' Booleans are concatenated as "True" or "False". The six special detail lines follow
            ' only when this is True, so a reader must treat them as optional.
            PrintLine(1, "Top Trim Special=" & X.SpecialTopTrim.special)
            If X.SpecialTopTrim.special = True Then
                PrintLine(1, "Top Trim Special Width=" & X.SpecialTopTrim.sWidth)
                PrintLine(1, "Top Trim Special PartDesc=" & X.SpecialTopTrim.sPartDescription)
                PrintLine(1, "Top Trim Special ReportNote=" & X.SpecialTopTrim.sReportNote)
                PrintLine(1, "Top Trim Special SifNote=" & X.SpecialTopTrim.sSIFNote)
                PrintLine(1, "Top Trim Special ListPrice=" & X.SpecialTopTrim.sListPrice)
                PrintLine(1, "Top Trim Special CustomerRequest=" & X.SpecialTopTrim.sPartnumber)
            End If
            PrintLine(1, "Top Trim=" & X.TopTrim)
            ' Top trim option lines are written only when a top trim other than PanelTopTrim.N is
            ' chosen.
            If X.TopTrim <> cTLEPanel.PanelTopTrim.N Then
                PrintLine(1, 0 & "_trON_Complete=" & X.TopTrimOptionComplete.ToString)

                PrintLine(1, 0 & "_" & N & "_trON_Counter=" & X.TopTrimON_Counter.ToString)


                PrintLine(1, 0 & "_trGtable_Counter=" & X.TopTrim_Gtable_Counter.ToString)

                ' Each column's row count is written before the option entries, so a reader knows
                ' how many rows to expect in column N.
                If X.TopTrim_Gtable_Counter > 0 Then
                    For N = 1 To X.TopTrim_Gtable_Counter
                        PrintLine(1, 0 & "_" & N & "_trON_G_Counter=" & X.TopTrimON_Level(N).ToString)
                    Next
                End If

                PrintLine(1, 0 & "_" & N & "_trPD=" & X.TopTrimOption.PD)
                PrintLine(1, 0 & "_" & N & "_trPL=" & X.TopTrimOption.PL)
                PrintLine(1, 0 & "_" & N & "_trWT=" & X.TopTrimOption.WT)
                PrintLine(1, 0 & "_" & N & "_trPZ=" & X.TopTrimOption.PZ)
                PrintLine(1, 0 & "_" & N & "_trIM=" & X.TopTrimOption.IM)
                PrintLine(1, 0 & "_" & N & "_trCG=" & X.TopTrimOption.CG)
                PrintLine(1, 0 & "_" & N & "_trVO=" & X.TopTrimOption.VO)

                ' The option arrays are indexed (column, row) from 1, and every entry is written
                ' even when its name is empty. For example, two columns with levels 3 and 1 give
                ' keys 0_1_1, 0_1_2, 0_1_3 and 0_2_1, each with four lines.
                If X.TopTrim_Gtable_Counter > 0 Then
                    For ColN = 1 To X.TopTrim_Gtable_Counter
                        For N = 1 To X.TopTrimON_Level(ColN)
                            PrintLine(1, 0 & "_" & ColN & "_" & N & "_trON=" & X.TopTrimOption.ONs(ColN, N))
                            PrintLine(1, 0 & "_" & ColN & "_" & N & "_trOD=" & X.TopTrimOption.ODs(ColN, N))
                            PrintLine(1, 0 & "_" & ColN & "_" & N & "_trOG=" & X.TopTrimOption.OGs(ColN, N))
                            PrintLine(1, 0 & "_" & ColN & "_" & N & "_trOL=" & X.TopTrimOption.OLs(ColN, N))
                        Next
                    Next
                End If
            End If
            X = Nothing
            'panel
            For I = 0 To 3
                ' There are four panel slots, 0 to 3. Visibility is taken from the Insidepanel(I)
                ' control rather than from X.Visible. The Visible line is always written, and
                ' everything else only for visible panels.
                X = cPanel(I)
                PrintLine(1, I & "_Visible=" & Insidepanel(I).Visible)
                If Insidepanel(I).Visible = True Then
                    PrintLine(1, I & "_pHeightSTR=" & X.pHeightSTR)
                    PrintLine(1, I & "_pType=" & X.Type)
                    ' Colours are stored as OLE colour integers, so ColorTranslator.FromOle can
                    ' turn them back into Color values.
                    PrintLine(1, I & "_pColor=" & System.Drawing.ColorTranslator.ToOle(X.PanelColor))
                    PrintLine(1, I & "_pColor_ACAD=" & X.PanelACADColor)
                    PrintLine(1, I & "_pPartNumber=" & X.PartNumber)
                    PrintLine(1, I & "_Special=" & X.Special.special)
                    If X.Special.special = True Then
                        PrintLine(1, I & "_Special Width=" & X.Special.sWidth)
                        PrintLine(1, I & "_PartDesc=" & X.Special.sPartDescription)
                        PrintLine(1, I & "_ReportNote=" & X.Special.sReportNote)
                        PrintLine(1, I & "_Special SifNote=" & X.Special.sSIFNote)
                        PrintLine(1, I & "_Special ListPrice=" & X.Special.sListPrice)
                        PrintLine(1, I & "_Special CustomerRequest=" & X.Special.sPartnumber)
                    End If
                    PrintLine(1, I & "_pFrameStyle=" & X.panelFrameStyle)
                    PrintLine(1, I & "_pComplete=" & X.Complete)
                    PrintLine(1, I & "_pONCounter=" & X.FrameON_Counter)
                    PrintLine(1, I & "_pGtableCounter=" & X.GTable_Counter)
                    ' Per-column row counts come first, as in the top trim block, giving the
                    ' reader the bounds for the option keys below.
                    If X.GTable_Counter > 0 Then
                        For N = 1 To X.GTable_Counter
                            PrintLine(1, I & "_" & N & "_pONGtableCounter=" & X.FrameON_Level(N).ToString)
                        Next
                    End If

                    PrintLine(1, I & "_pPD=" & X.sifData.PD)
                    PrintLine(1, I & "_pPL=" & X.sifData.PL)
                    PrintLine(1, I & "_pWT=" & X.sifData.WT)
                    PrintLine(1, I & "_pPZ=" & X.sifData.PZ)
                    PrintLine(1, I & "_pIM=" & X.sifData.IM)
                    PrintLine(1, I & "_pCG=" & X.sifData.CG)
                    PrintLine(1, I & "_pVO=" & X.sifData.VO)

                    If X.GTable_Counter > 0 Then
                        For ColN = 1 To X.GTable_Counter
                            For N = 1 To X.FrameON_Level(ColN)
                                ' Entries with an empty option name are skipped entirely, so the
                                ' saved ColN and N indices can have gaps.
                                If X.sifData.ONs(ColN, N) <> "" Then
                                    ' Before writing, an option in the "Panel Type" group takes
                                    ' the current panel type name. For panel 0 this always
                                    ' happens. For panel 1 it happens only when X.Type is PT_None
                                    ' or X.Visible is False. The change is made on X.sifData
                                    ' itself.
                                    If I = 0 Then
                                        If X.sifData.OGs(ColN, N) = "Panel Type" Then
                                            X.sifData.ONs(ColN, N) = strPanelTypeName
                                        End If
                                    ElseIf I = 1 Then
                                        If X.Type = cTLEPanel.PanelTypes.PT_None Or X.Visible = False Then
                                            If X.sifData.OGs(ColN, N) = "Panel Type" Then
                                                X.sifData.ONs(ColN, N) = strPanelTypeName
                                            End If
                                        End If
                                    End If
                                    PrintLine(1, I & "_" & ColN & "_" & N & "_pON=" & X.sifData.ONs(ColN, N))
                                    PrintLine(1, I & "_" & ColN & "_" & N & "_pOD=" & X.sifData.ODs(ColN, N))
                                    PrintLine(1, I & "_" & ColN & "_" & N & "_pOG=" & X.sifData.OGs(ColN, N))
                                    PrintLine(1, I & "_" & ColN & "_" & N & "_pOL=" & X.sifData.OLs(ColN, N))
                                End If
                            Next N
                        Next ColN
                    End If

                    ' Door swing and handle are saved only for panel 0 when it is a Door, under
                    ' 0_-prefixed keys.
                    If I = 0 And X.Type = cTLEPanel.PanelTypes.Door Then
                        PrintLine(1, 0 & "_pDoorSwingRight=" & X.DoorSwingRight)
                        PrintLine(1, 0 & "_pDoorHandle=" & X.DoorHandle)
                    End If
                End If
                X = Nothing
            Next I
            PrintLine(1, "")
            PrintLine(1, "[Tiles]")

            ' There are fifteen tile slots, 0 to 14, each written under a "Tile_I_" prefix.
            For I = 0 To 14

                Y = cTile(I)
                ' Only placed tiles are saved, and the eight glazed back and corridor-back
                ' variants are excluded even when placed, so a skipped slot leaves no keys at all
                ' in the file.
                If Y.Placed = True AndAlso Y.Type <> TLEPAD.TileTypes.Architectural_Glazed_Corridor_Back And _
            Y.Type <> TLEPAD.TileTypes.Architectural_Glazed_Back And _
            Y.Type <> TLEPAD.TileTypes.Double_Architectural_Glazed_Back And _
            Y.Type <> TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor_Back And _
            Y.Type <> TLEPAD.TileTypes.Double_Glazed_Back And _
            Y.Type <> TLEPAD.TileTypes.Double_Glaze_Corridor_Back And _
            Y.Type <> TLEPAD.TileTypes.Glazed_Back And _
            Y.Type <> TLEPAD.TileTypes.Glazed_Corridor_Back Then

                    PrintLine(1, "Tile_" & I & "_tPlaced=" & Y.Placed)
                    ' Unlike panels, a tile writes all its special fields whether or not
                    ' Specials.special is True.
                    PrintLine(1, "Tile_" & I & "_tSpecial=" & Y.Specials.special)
                    PrintLine(1, "Tile_" & I & "_tSpecialWidth=" & Y.Specials.sWidth)
                    PrintLine(1, "Tile_" & I & "_tSpecialCustomerRequest=" & Y.Specials.sPartnumber)
                    PrintLine(1, "Tile_" & I & "_tSpecialListPrice =" & Y.Specials.sListPrice)
                    PrintLine(1, "Tile_" & I & "_tSpecialPartDescription=" & Y.Specials.sPartDescription)
                    PrintLine(1, "Tile_" & I & "_tSpecialSIFNote=" & Y.Specials.sSIFNote)
                    PrintLine(1, "Tile_" & I & "_tSpecialReportNote =" & Y.Specials.sReportNote)
                    PrintLine(1, "Tile_" & I & "_tStackOnLevel=" & Y.StackOnLevel)
                    PrintLine(1, "Tile_" & I & "_tColor=" & System.Drawing.ColorTranslator.ToOle(Y.ButtonColor))
                    PrintLine(1, "Tile_" & I & "_tColor_ACAD=" & Y.ACADColor)
                    PrintLine(1, "Tile_" & I & "_tHeightSTR=" & Y.HeightSTR)
                    PrintLine(1, "Tile_" & I & "_tLevel=" & Y.Level)
                    PrintLine(1, "Tile_" & I & "_tLocationSTR=" & Y.PanelLocation)
                    PrintLine(1, "Tile_" & I & "_tPartNumber=" & Y.PartNumber)
                    PrintLine(1, "Tile_" & I & "_tType=" & Y.Type)
                    PrintLine(1, "Tile_" & I & "_tPattern=" & Y.Patterns)
                    PrintLine(1, "Tile_" & I & "_tFinish=" & Y.FinishStyle)
                    PrintLine(1, "Tile_" & I & "_tFrameStyle=" & Y.TileFrameStyle)
                    PrintLine(1, "Tile_" & I & "_tIntPowerCnfg=" & Y.InterationalPowerConfiguration)
                    PrintLine(1, "Tile_" & I & "_tPowerCnfg=" & Y.PowerConfiguration)
                    PrintLine(1, "Tile_" & I & "_tGlazingFinish=" & Y.GlazingFinish)
                    PrintLine(1, "Tile_" & I & "_tVerticalPosition=" & Y.VeritcalPosition)
                    PrintLine(1, "Tile_" & I & "_tWhiteBoardOptions=" & Y.WhiteBoardOption)
                    PrintLine(1, "Tile_" & I & "_tPD=" & Y.sifData.PD)
                    PrintLine(1, "Tile_" & I & "_tPl=" & Y.sifData.PL)
                    PrintLine(1, "Tile_" & I & "_tWT=" & Y.sifData.WT)
                    PrintLine(1, "Tile_" & I & "_tPZ=" & Y.sifData.PZ)
                    PrintLine(1, "Tile_" & I & "_tIM=" & Y.sifData.IM)
                    PrintLine(1, "Tile_" & I & "_tCG=" & Y.sifData.CG)
                    PrintLine(1, "Tile_" & I & "_tVO=" & Y.sifData.VO)
                    PrintLine(1, "Tile_" & I & "_tONCounter=" & Y.TileON_Counter)
                    PrintLine(1, "Tile_" & I & "_tGtableCounter=" & Y.GTable_Counter)

                    ' Per-column row counts again precede the option entries and set the N range
                    ' for each column ColN.
                    If Y.GTable_Counter > 0 Then
                        For N = 1 To Y.GTable_Counter
                            PrintLine(1, "Tile_" & I & "_" & N & "_tONGtableCounter=" & Y.TileON_Level(N))
                        Next
                    End If

                    If Y.GTable_Counter > 0 Then
                        For ColN = 1 To Y.GTable_Counter
                            For N = 1 To Y.TileON_Level(ColN)
                                ' As for panels, options with an empty name are left out, but no
                                ' "Panel Type" substitution is done for tiles.
                                If Y.sifData.ONs(ColN, N) <> "" Then
                                    PrintLine(1, "Tile_" & I & "_" & ColN & "_" & N & "_tON=" & Y.sifData.ONs(ColN, N))
                                    PrintLine(1, "Tile_" & I & "_" & ColN & "_" & N & "_tOD=" & Y.sifData.ODs(ColN, N))
                                    PrintLine(1, "Tile_" & I & "_" & ColN & "_" & N & "_tOG=" & Y.sifData.OGs(ColN, N))
                                    PrintLine(1, "Tile_" & I & "_" & ColN & "_" & N & "_tOL=" & Y.sifData.OLs(ColN, N))
                                End If
                            Next N
                        Next ColN
                    End If

                    ' tComplete is the last key written for each saved tile.
                    PrintLine(1, "Tile_" & I & "_tComplete=" & Y.Complete)
                End If
                Y = Nothing
            Next I

            PrintLine(1, "")
            PrintLine(1, "[Color]")

            ' The palette holds ten entries indexed 1 to 10. Each has an OLE colour integer and
            ' its label from ColorText.
            For I = 1 To 10
                PrintLine(1, "Color_" & I & "_Color=" & System.Drawing.ColorTranslator.ToOle(ColorColor(I)))
                PrintLine(1, "Color_" & I & "_Text=" & ColorText(I))
            Next I

            ' Closing number 1 flushes the buffered lines to disk; until then, the file may be
            ' incomplete.
            FileClose(1)

            lstTypesList.Refresh()

            ' The status bar reports success only after the file is closed and the list has been
            ' redrawn.
            Status_Text_Icon(Me.StatusBar, "File saved.", Nothing)
        Catch ex As Exception
            ' The full exception text is shown. The file number is then closed, so a partly
            ' written file stays on disk with whatever lines were written before the failure.
            MsgBox(ex.Message & vbCr & ex.ToString, MsgBoxStyle.Information, "Save Pty File")
            FileClose(1)

            Me.Cursor = Cursors.Default
            Return False
        End Try
        ' This is reached only when the whole file has been written and closed without an error.
        Return True

    End Function

#End Region
End Class
