Imports System.Drawing.Printing

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "save"
    ''' <summary>
    ''' Writes the current design to ptyFilePath as INI-style text in four sections: [PanelBuilder
    ''' Info], [Panels], [Tiles] and [Color]. It returns True when the file is written in full or
    ''' when the work is handed to SaveAs and that succeeds. It returns False for an empty path, a
    ''' declined overwrite, a failed SaveAs or any error while writing. Every False path resets the
    ''' cursor to the default first.
    ''' </summary>
    Private Function Save_PTY(ByVal ptyFilePath As String) As Boolean
        Try

            ' In Visual Basic a Nothing string also equals "", so a missing path is caught here as
            ' well as an empty one.
            If ptyFilePath = "" Then
                MsgBox("No file path specified to save to.", MsgBoxStyle.Exclamation, "  No Save Path Specified")
                Me.Cursor = Cursors.Default
                Return False
            End If

            If ReplaceExistingFile = True Then 'have saved before and now doing a save as so delete old file
                ' The existence of the file is not checked first. If no file is at the path, Kill
                ' raises an error that the Catch below reports, and the method returns False.
                Kill(ptyFilePath)
            Else
                'New
                If Dir(ptyFilePath, FileAttribute.Normal) <> "" Then
                    'If confirmed then continue, else abort.
                    If ConfirmFileOverwrite(strPanelTypeName, "ProjectPanel for T/O/S") = True Then 'confirm that the user does want to overwrite...show dialog form
                        ' ReplaceExistingFile is tested again after the user confirms. When it is
                        ' still False, nothing is written to this path. The result of SaveAs
                        ' becomes this method's result instead.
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
                        ' When the user declines, typeChanged is cleared and the method stops
                        ' before any file is opened, so the existing file is left untouched.
                        typeChanged = False
                        Me.Cursor = Cursors.Default
                        Return False
                    End If
                End If
            End If


            ' File number 1 is used for every write below. Opening a number that is already open
            ' raises an error, so it is closed first.
            FileClose(1) 'just in case it was open from another function, rather than check, close it.
            ' Output mode creates the file or empties an existing one, so every key below is
            ' written fresh.
            FileOpen(1, ptyFilePath, OpenMode.Output)

            'write the header of the file for the SV file
            PrintLine(1, "[PanelBuilder Info]")
            ' The header records the running application's folder and INI path as they are at save
            ' time.
            PrintLine(1, "Name=" & "ProjectPanel for Selrilia TOS")
            PrintLine(1, "Version=" & strVersion)
            PrintLine(1, "Location=" & My.Application.Info.DirectoryPath)
            PrintLine(1, "INI Location=" & strPathINI)
            PrintLine(1, "Panel Type=" & strPanelTypeName)
            ' The header description and the base and total heights all come from panel 0 only.
            PrintLine(1, "Panel Type Description=" & cPanel(0).TypeDescription)
            PrintLine(1, "")

            'Panel Section
            Dim fPanelsIndex As Integer

            PrintLine(1, "[Panels]")
            PrintLine(1, "Base Height=" & cPanel(0).pHeightSTR)
            PrintLine(1, "Total Height=" & cPanel(0).pHeightTotalSTR)
            ' The stack height is computed by a call at save time rather than read from a stored
            ' field.
            PrintLine(1, "Total Stack Height=" & cPanel(0).Find_TotalHeight_StackOnsSTR())
            PrintLine(1, "strSifTag2=" & strsifTag2)

            ' Concatenating a Boolean writes the text True or False. The five special top trim
            ' lines follow only when it is True.
            PrintLine(1, "Top Trim Special=" & cPanel(0).SpecialTopTrim.special)
            If cPanel(0).SpecialTopTrim.special Then
                PrintLine(1, "Top Trim Special Width=" & cPanel(0).SpecialTopTrim.sWidth)
                PrintLine(1, "Top Trim Special PartDesc=" & cPanel(0).SpecialTopTrim.sPartDescription)
                PrintLine(1, "Top Trim Special ReportNote=" & cPanel(0).SpecialTopTrim.sReportNote)
                PrintLine(1, "Top Trim Special SifNote=" & cPanel(0).SpecialTopTrim.sSIFNote)
                PrintLine(1, "Top Trim Special ListPrice=" & cPanel(0).SpecialTopTrim.sListPrice)
                PrintLine(1, "Top Trim Special CustomerRequest=" & cPanel(0).SpecialTopTrim.sPartnumber)
            End If

            ' Keys in this block carry the prefix 0 because only panel 0's top trim is written. An
            ' example key is 0_trON_Counter.
            PrintLine(1, "pTopTrim=" & cPanel(0).TopTrim) 'saving top trim ON codes from Panel 0; anticipate more but currently only one.
            PrintLine(1, 0 & "_trON_Complete=" & cPanel(0).TopTrimOptionComplete.ToString)
            PrintLine(1, 0 & "_trON_Counter=" & cPanel(0).TopTrimON_Counter.ToString)
            PrintLine(1, 0 & "_trGtable_Counter=" & cPanel(0).TopTrim_Gtable_Counter.ToString)

            Dim z As Integer, i As Integer
            If cPanel(0).TopTrim_Gtable_Counter > 0 Then
                For i = 1 To cPanel(0).TopTrim_Gtable_Counter
                    ' One line is written per G-table, counting from 1. For example, a counter of
                    ' 2 with levels 3 and 1 writes 0_1_trON_G_Counter=3 and 0_2_trON_G_Counter=1.
                    PrintLine(1, 0 & "_" & i & "_trON_G_Counter=" & cPanel(0).TopTrimON_Level(i).ToString)
                Next
            End If

            PrintLine(1, 0 & "_trPD=" & cPanel(0).TopTrimOption.PD)
            PrintLine(1, 0 & "_trPL=" & cPanel(0).TopTrimOption.PL)
            PrintLine(1, 0 & "_trWT=" & cPanel(0).TopTrimOption.WT)
            PrintLine(1, 0 & "_trPZ=" & cPanel(0).TopTrimOption.PZ)
            PrintLine(1, 0 & "_trIM=" & cPanel(0).TopTrimOption.IM)
            PrintLine(1, 0 & "_trCG=" & cPanel(0).TopTrimOption.CG)
            PrintLine(1, 0 & "_trVO=" & cPanel(0).TopTrimOption.VO)

            ' The outer loop walks each G-table z, and the inner loop walks that table's levels i.
            ' Each entry writes four lines. With levels 3 and 1, four entries give 16 lines, from
            ' 0_1_1_trON to 0_2_1_trOL. Unlike the panel and tile blocks, empty top trim entries
            ' are written too.
            If cPanel(0).TopTrim_Gtable_Counter > 0 Then
                For z = 1 To cPanel(0).TopTrim_Gtable_Counter
                    For i = 1 To cPanel(0).TopTrimON_Level(z)
                        PrintLine(1, 0 & "_" & z & "_" & i & "_trON=" & cPanel(0).TopTrimOption.ONs(z, i))
                        PrintLine(1, 0 & "_" & z & "_" & i & "_trOD=" & cPanel(0).TopTrimOption.ODs(z, i))
                        PrintLine(1, 0 & "_" & z & "_" & i & "_trOG=" & cPanel(0).TopTrimOption.OGs(z, i))
                        PrintLine(1, 0 & "_" & z & "_" & i & "_trOL=" & cPanel(0).TopTrimOption.OLs(z, i))
                    Next
                Next
            End If

            'write out the variables to the pty file for each panel
            Dim numPanels As Short = 0

            ' Panel slots 0 to 4 are visited. The _Visible line is always written, but the panel's
            ' settings follow only when its Insidepanel is visible.
            Do Until numPanels = 5

                PrintLine(1, numPanels & "_Visible=" & Insidepanel(numPanels).Visible)
                If Insidepanel(numPanels).Visible = True Then

                    Dim obj As cTOSPanel = cPanel(numPanels)

                    PrintLine(1, numPanels & "_pHeightSTR=" & obj.pHeightSTR)
                    PrintLine(1, numPanels & "_pType=" & obj.Type)
                    PrintLine(1, numPanels & "_pPartNumber=" & obj.PartNumber)
                    PrintLine(1, numPanels & "_Special=" & obj.Special.special)

                    If obj.Special.special Then
                        PrintLine(1, numPanels & "_Special Width=" & obj.Special.sWidth)
                        PrintLine(1, numPanels & "_PartDesc=" & obj.Special.sPartDescription)
                        PrintLine(1, numPanels & "_ReportNote=" & obj.Special.sReportNote)
                        PrintLine(1, numPanels & "_Special SifNote=" & obj.Special.sSIFNote)
                        PrintLine(1, numPanels & "_Special ListPrice=" & obj.Special.sListPrice)
                        PrintLine(1, numPanels & "_Special CustomerRequest=" & obj.Special.sPartnumber)
                    End If

                    ' These are the completion flag and the ON and G-table counters that a reader
                    ' needs to know how many indexed option lines follow.
                    PrintLine(1, numPanels & "_pComplete=" & obj.Complete)
                    PrintLine(1, numPanels & "_pONCounter=" & obj.FrameON_Counter)

                    PrintLine(1, numPanels & "_pGtableCounter=" & obj.GTable_Counter)

                    If obj.GTable_Counter > 0 Then
                        For i = 1 To obj.GTable_Counter
                            ' The per-table level counts are written before the option entries,
                            ' using the same 1-based numbering as the loops below.
                            PrintLine(1, numPanels & "_" & i & "_pONGtableCounter=" & obj.FrameON_Level(i).ToString)
                        Next
                    End If

                    PrintLine(1, numPanels & "_pPD=" & obj.sifData.PD)
                    PrintLine(1, numPanels & "_pPL=" & obj.sifData.PL)
                    PrintLine(1, numPanels & "_pWT=" & obj.sifData.WT)
                    PrintLine(1, numPanels & "_pPZ=" & obj.sifData.PZ)
                    PrintLine(1, numPanels & "_pIM=" & obj.sifData.IM)
                    PrintLine(1, numPanels & "_pCG=" & obj.sifData.CG)
                    PrintLine(1, numPanels & "_pVO=" & obj.sifData.VO)

                    If cPanel(numPanels).GTable_Counter > 0 Then
                        For z = 1 To cPanel(numPanels).GTable_Counter
                            For i = 1 To cPanel(numPanels).FrameON_Level(z)
                                ' An entry with an empty ON is skipped entirely, along with its
                                ' OD, OG and OL. A file can therefore hold fewer option keys than
                                ' the level counts suggest.
                                If obj.sifData.ONs(z, i) = "" Then
                                    'do not save as the new test write function will take care of that.
                                Else
                                    ' This applies only to panel 0. An entry in the Panel Type
                                    ' group has its ON overwritten with strPanelTypeName before it
                                    ' is written. The value is stored back into sifData, so saving
                                    ' also changes the in-memory options.
                                    If numPanels = 0 Then 'this rule should probably be refactored - we are going for getting it done right now.
                                        If obj.sifData.OGs(z, i) = "Panel Type" Then
                                            obj.sifData.ONs(z, i) = strPanelTypeName
                                        End If
                                    End If
                                    PrintLine(1, numPanels & "_" & z & "_" & i & "_pON=" & obj.sifData.ONs(z, i))
                                    PrintLine(1, numPanels & "_" & z & "_" & i & "_pOD=" & obj.sifData.ODs(z, i))
                                    PrintLine(1, numPanels & "_" & z & "_" & i & "_pOG=" & obj.sifData.OGs(z, i))
                                    PrintLine(1, numPanels & "_" & z & "_" & i & "_pOL=" & obj.sifData.OLs(z, i))
                                End If
                            Next
                        Next
                    End If

                    If numPanels = 0 Then
                        ' Door swing and handle are written only for panel 0, and only when its
                        ' type is Door_Panel.
                        If cPanel(0).Type = cTOSPanel.PanelTypes.Door_Panel Then
                            PrintLine(1, 0 & "_pDoorSwingRight=" & cPanel(0).DoorSwingRight)
                            PrintLine(1, 0 & "_pDoorHandle=" & cPanel(0).DoorHandle)
                        End If
                    End If

                    ' Only the local reference is cleared here. The panel in cPanel is kept.
                    obj = Nothing

                End If
                numPanels = numPanels + 1
            Loop

            'write out the variables to the pty file for each tile
            PrintLine(1, "")
            PrintLine(1, "[Tiles]")

            numPanels = 0

            ' Tile slots 0 to 14 are visited. A tile is considered only if it is Placed or
            ' Imported.
            Do Until numPanels = 15

                If cTile(numPanels).Placed Or cTile(numPanels).Imported Then

                    Dim obj As TOSPAD = cTile(numPanels)

                    ' Tiles of the three back types are skipped entirely. Their slot numbers still
                    ' advance, so the saved tile numbers can have gaps.
                    If obj.Type <> TOSPAD.TileTypes.Glazed_Back And obj.Type <> TOSPAD.TileTypes.Open_Back And obj.Type <> TOSPAD.TileTypes.Architectural_Glazed_Back Then 'the back glass 10s are special tiles and are permutations of the pbFrame on the fly not fixed set tiles.
                        ' Placed is read from the tile itself, so an imported tile that is not
                        ' placed is saved with tPlaced=False.
                        PrintLine(1, "Tile_" & numPanels & "_tPlaced=" & cTile(numPanels).Placed)
                        PrintLine(1, "Tile_" & numPanels & "_tSpecial=" & obj.Specials.special)
                        PrintLine(1, "Tile_" & numPanels & "_tSpecialWidth=" & obj.Specials.sWidth)
                        PrintLine(1, "Tile_" & numPanels & "_tSpecialCustomerRequest=" & obj.Specials.sPartnumber)
                        PrintLine(1, "Tile_" & numPanels & "_tSpecialListPrice =" & obj.Specials.sListPrice)
                        PrintLine(1, "Tile_" & numPanels & "_tSpecialPartDescription=" & obj.Specials.sPartDescription)
                        PrintLine(1, "Tile_" & numPanels & "_tSpecialSIFNote=" & obj.Specials.sSIFNote)
                        PrintLine(1, "Tile_" & numPanels & "_tSpecialReportNote =" & obj.Specials.sReportNote)
                        PrintLine(1, "Tile_" & numPanels & "_tStackOnLevel=" & obj.StackOnLevel)
                        ' ToOle stores the colour as an OLE colour integer. Reading the file back
                        ' needs ColorTranslator.FromOle to restore it.
                        PrintLine(1, "Tile_" & numPanels & "_tColor=" & ColorTranslator.ToOle(obj.ButtonColor))
                        PrintLine(1, "Tile_" & numPanels & "_tColor_ACAD=" & obj.ACADColor)
                        PrintLine(1, "Tile_" & numPanels & "_tHeightSTR=" & obj.HeightSTR)
                        PrintLine(1, "Tile_" & numPanels & "_tLevel=" & obj.Level)
                        PrintLine(1, "Tile_" & numPanels & "_tLocationSTR=" & obj.PanelLocation)
                        PrintLine(1, "Tile_" & numPanels & "_tType=" & obj.Type)
                        PrintLine(1, "Tile_" & numPanels & "_tPattern=" & obj.Patterns)
                        PrintLine(1, "Tile_" & numPanels & "_tGStyle=" & obj.GlazingStyles)
                        PrintLine(1, "Tile_" & numPanels & "_tAStyle=" & obj.ArchitecturalStyles)
                        PrintLine(1, "Tile_" & numPanels & "_tFStyle=" & obj.FinishStyle)
                        PrintLine(1, "Tile_" & numPanels & "_tWhiteBoardOptions=" & obj.WhiteBoardOption)

                        PrintLine(1, "Tile_" & numPanels & "_tPD=" & obj.sifData.PD)
                        PrintLine(1, "Tile_" & numPanels & "_tPl=" & obj.sifData.PL)
                        PrintLine(1, "Tile_" & numPanels & "_tWT=" & obj.sifData.WT)
                        PrintLine(1, "Tile_" & numPanels & "_tPZ=" & obj.sifData.PZ)
                        PrintLine(1, "Tile_" & numPanels & "_tIM=" & obj.sifData.IM)
                        PrintLine(1, "Tile_" & numPanels & "_tCG=" & obj.sifData.CG)
                        PrintLine(1, "Tile_" & numPanels & "_tVO=" & obj.sifData.VO)

                        PrintLine(1, "Tile_" & numPanels & "_tONCounter=" & obj.TileON_Counter)
                        PrintLine(1, "Tile_" & numPanels & "_tGtableCounter=" & obj.GTable_Counter)

                        If obj.GTable_Counter > 0 Then
                            'not sure here - why there are 11x11 levels on sifdata.ONs and then we only track levels used in a seperate GTable_integer array.
                            'so maybe that's why we very often find random results like different sizes/scale/patterns these boards occupy.

                            For i = 1 To obj.GTable_Counter
                                ' As with panels, each G-table's level count is written first, so
                                ' a reader knows how many indexed entries to expect.
                                PrintLine(1, "Tile_" & numPanels & "_" & i & "_tONGtableCounter=" & obj.TileON_Level(i))
                            Next
                        End If

                        If obj.GTable_Counter > 0 Then
                            'saving ONs that we actually use then.

                            For z = 1 To obj.GTable_Counter
                                For i = 1 To obj.TileON_Level(z)
                                    ' Empty ONs are skipped here too, so a tile's option keys can
                                    ' be sparse.
                                    If obj.sifData.ONs(z, i) = "" Then
                                        'do not save as the new test write function will take care of that.
                                    Else
                                        PrintLine(1, "Tile_" & numPanels & "_" & z & "_" & i & "_tON=" & obj.sifData.ONs(z, i))
                                        PrintLine(1, "Tile_" & numPanels & "_" & z & "_" & i & "_tOD=" & obj.sifData.ODs(z, i))
                                        PrintLine(1, "Tile_" & numPanels & "_" & z & "_" & i & "_tOG=" & obj.sifData.OGs(z, i))
                                        PrintLine(1, "Tile_" & numPanels & "_" & z & "_" & i & "_tOL=" & obj.sifData.OLs(z, i))
                                    End If
                                Next
                            Next
                        End If
                        ' The completion flag is written after all of the tile's options.
                        PrintLine(1, "Tile_" & numPanels & "_tComplete=" & obj.Complete)
                    End If

                    obj = Nothing

                End If
                numPanels = numPanels + 1
            Loop

            PrintLine(1, "")
            PrintLine(1, "[Color]")
            ' The palette is written for indexes 1 to 10, and index 0 is not saved. Each index
            ' gets a colour line and a text line.
            numPanels = 1

            Do Until numPanels = 11
                PrintLine(1, "Color_" & numPanels & "_Color=" & ColorTranslator.ToOle(ColorColor(numPanels)))
                PrintLine(1, "Color_" & numPanels & "_Text=" & ColorText(numPanels))
                numPanels = numPanels + 1
            Loop

            ' The file is complete only once it has been closed here. The list refresh and status
            ' message happen only after a successful write.
            FileClose(1)
            Me.lstTypesList.Refresh()
            Status_Text_Icon("File saved.", Nothing)

        Catch ex As Exception
            ' Any error while writing shows its message, closes file number 1 so that later saves
            ' can reopen it, and returns False. Whatever lines were written before the error
            ' remain in the truncated file.
            MsgBox(ex.Message, MsgBoxStyle.Information, "Save pty file")
            FileClose(1)
            Me.Cursor = Cursors.Default
            Return False

        End Try

        ' This line is reached only when every section has been written and the file has been
        ' closed without an error.
        Return True

    End Function

#End Region

#Region "functions"

#End Region

#Region "events"

#End Region


End Class
