Imports System.IO

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region " Variables "
#End Region

#Region " Sub Routines "
    ''' <summary>
    ''' Deletes the output files for every standard width (24, 30, 36, 42, 48, 54 and 60) and, when
    ''' a special width is in effect, the special-width file too. Nothing is deleted unless
    ''' ReplaceExistingFile is True. For example, with a folder of C:\out, a type name of PT and a
    ''' fileType of .sif, width 36 maps to C:\out\36PT.sif.
    ''' </summary>
    Private Function KillExistingFile(ByVal filepath As String, ByVal fileType As String) As String
        Dim filename As String = ""
        ' Read before the loop so the special-width name can be built after it.
        Dim w As String = mSelriliaSpecials.makeSpecialWidth()
        For wid As Integer = 24 To 60 Step 6
            filename = filepath & "\" & wid & strPanelTypeName & fileType
            If System.IO.File.Exists(filename) = True And ReplaceExistingFile = True Then
                Kill(filename)
            End If
        Next
        If MakeSpecial() Then
            filename = filepath & "\" & w & strPanelTypeName & fileType
            If System.IO.File.Exists(filename) = True And ReplaceExistingFile = True Then
                Kill(filename)
            End If
        End If
        ' Returns the last path built: the special-width path when MakeSpecial is True, otherwise
        ' the 60-wide path. Save_SIF relies on this return value only in the special case.
        Return filename
    End Function
    ''' <summary>
    ''' Writes one SIF file per acceptable standard width, or one file for the special width. Every
    ''' file is built by Save_SIF_Parts. The result is whatever the last Save_SIF_Parts call
    ''' assigned, so it stays False when no width passes WidthOK.
    ''' </summary>
    Private Function Save_SIF(ByVal FilePath As String) As Boolean

        '--------------------------- make directory already created when modules are copied. ----------------------------

        Dim filename As String = ""
        ' One file number is taken once and reused for every width, because each file is closed
        ' before the next one is opened.
        Dim FileNumber As Integer = FreeFile()
        Try
            filename = KillExistingFile(FilePath, ".sif")
            If MakeSpecial() Then
                ' In the special case the manufacturer code passed is SPC, and the width is the
                ' special width converted to an integer.
                Save_SIF = Save_SIF_Parts(FileNumber, filename, CInt(mSelriliaSpecials.makeSpecialWidth()), "SPC")
                FileClose(FileNumber)
            Else

                For wid As Integer = 24 To 60 Step 6
                    If WidthOK(wid) Then
                        ' The path is rebuilt here rather than taken from KillExistingFile,
                        ' because each width needs its own file.
                        filename = FilePath & "\" & wid & strPanelTypeName & ".sif"
                        Save_SIF = Save_SIF_Parts(FileNumber, filename, wid, CatalogCode)
                    End If
                    ' Closing runs even for widths that WidthOK rejects. Save_SIF_Parts also
                    ' closes the number itself before reopening it.
                    FileClose(FileNumber)
                Next
            End If

        Catch ex As Exception

            ' Releases the file number so a later save can reuse it. The message includes the full
            ' exception text.
            FileClose(FileNumber)
            MsgBox(ex.Message & vbCr & ex.ToString, MsgBoxStyle.Information, "Save Sif file")
            Return False
        End Try
        Exit Function

    End Function

    ''' <summary>
    ''' Writes one complete SIF file for a single width. The file starts with the ST and TL header
    ''' lines. Then come blocks for the visible panels, then for the placed or imported tiles, then
    ''' one for the top trim. Each block starts with PN and follows a fixed order: PN, then SN when
    ''' special, then PD, NE and NL when special, then PL, GC, T1, T2, T3, MC, QT, WT, VO, PZ, IM
    ''' and CG, then the option lines. Any failure shows a message and returns False instead of
    ''' raising.
    ''' </summary>
    Private Function Save_SIF_Parts(ByVal fileNumber As Integer, ByVal FileToSave As String, ByVal theWidth As Double, ByVal mc As String) As Boolean

        Dim s As String = ""
        Dim tag1 As String = ""
        Try

            Dim i, j, k As Integer

            If bool_TAG1 = True Then
                ' With a width of 36 and a type name of PT, tag1 becomes 36PT.
                tag1 = theWidth & strPanelTypeName
            End If
            If FileToSave = "" Then MsgBox("No file path specified to save to.", MsgBoxStyle.Exclamation, "  No Save Path Specified") : Return False
            ' Dir returns the file name when the file exists, so an existing file is removed
            ' before it is rewritten in output mode.
            If Dir(FileToSave, (FileAttribute.Normal)) <> "" Then 'Check to see if file exists
                Kill(FileToSave) 'Delete the file.
            End If
            ' Closes the number in case it is still open from an earlier width, since FileOpen
            ' fails on a number that is already in use.
            FileClose(fileNumber)
            FileOpen(fileNumber, FileToSave, OpenMode.Output)
            PrintLine(fileNumber, "ST=ProjectPanel for Selrilia T/O/S - " & strTheProjectName)
            PrintLine(fileNumber, "TL=" & ListPriceTotal)
            For k = 0 To 4
                If Insidepanel(k).Visible = True Then
                    With cPanel(k)
                        ' Part numbers are resolved for the width being written, so the same panel
                        ' yields a different PN in each width's file.
                        PrintLine(fileNumber, "PN=" & FindPartNumber_Full(.PartNumber, theWidth))
                        ' A special part adds an SN line and the NE and NL notes, and takes its
                        ' description and price from the special data instead of sifData.
                        If .Special.special = True Then
                            PrintLine(fileNumber, "SN=" & FindPartNumber_Full(.Special.sPartnumber, theWidth))
                            PrintLine(fileNumber, "PD=" & .Special.sPartDescription)

                            PrintLine(fileNumber, "NE=" & .Special.sReportNote)
                            PrintLine(fileNumber, "NL=" & .Special.sSIFNote)
                            PrintLine(fileNumber, "PL=" & .Special.sListPrice)
                        Else
                            PrintLine(fileNumber, "PD=" & .sifData.PD)
                            PrintLine(fileNumber, "PL=" & .sifData.PL)
                        End If
                        PrintLine(fileNumber, "GC=" & "")
                        PrintLine(fileNumber, "T1=" & tag1)
                        PrintLine(fileNumber, "T2=" & strsifTag2)
                        ' Panel types not listed here get no T3 line at all.
                        Select Case .Type
                            Case cTOSPanel.PanelTypes.Power_Panel
                                PrintLine(fileNumber, "T3=Power Panel")
                            Case cTOSPanel.PanelTypes.Modular_Power_Panel
                                PrintLine(fileNumber, "T3=Modular Power Panel")
                            Case cTOSPanel.PanelTypes.Super_Panel
                                PrintLine(fileNumber, "T3=Super Panel")
                            Case cTOSPanel.PanelTypes.Door_Panel
                                PrintLine(fileNumber, "T3=Door")
                            Case cTOSPanel.PanelTypes.AddOn
                                PrintLine(fileNumber, "T3=AddOn")
                            Case cTOSPanel.PanelTypes.AddOn_LayIn
                                PrintLine(fileNumber, "T3=AddOn - LayIn")
                            Case cTOSPanel.PanelTypes.AddOn_PE42
                                PrintLine(fileNumber, "T3=AddOn PE42")
                        End Select
                        ' A special part takes the mc argument ("SPC" for a special width, else
                        ' CatalogCode), as in the .typ file; a standard part takes CatalogCode.
                        If .Special.special = True Then
                            PrintLine(fileNumber, "MC=" & mc)
                        Else
                            PrintLine(fileNumber, "MC=" & CatalogCode)
                        End If
                        PrintLine(fileNumber, "QT=1")
                        PrintLine(fileNumber, "WT=" & .sifData.WT)
                        PrintLine(fileNumber, "VO=" & .sifData.VO)
                        PrintLine(fileNumber, "PZ=" & .sifData.PZ)
                        PrintLine(fileNumber, "IM=" & .sifData.IM)
                        PrintLine(fileNumber, "CG=" & .sifData.CG)



                        ' Options are stored in 1-based two-level arrays. GTable_Counter gives the
                        ' number of groups, and FrameON_Level(i) gives the number of options in
                        ' group i. Each option writes four lines: ON, OD, OG and OL.
                        If .GTable_Counter > 0 Then
                            For i = 1 To .GTable_Counter
                                For j = 1 To .FrameON_Level(i)
                                    PrintLine(fileNumber, "ON=" & .sifData.ONs(i, j))
                                    PrintLine(fileNumber, "OD=" & .sifData.ODs(i, j))
                                    PrintLine(fileNumber, "OG=" & .sifData.OGs(i, j))
                                    PrintLine(fileNumber, "OL=" & .sifData.OLs(i, j))
                                Next
                            Next
                        End If

                    End With

                End If
            Next
            ' Tiles 0 to 14 are written when placed or imported, except open, glazed and
            ' architectural glazed backs, which are never written.
            For k = 0 To 14
                With cTile(k)
                    If (.Placed = True Or .Imported = True) _
                        And Not (.Type = TOSPAD.TileTypes.Open_Back) _
                        And Not (.Type = TOSPAD.TileTypes.Glazed_Back) _
                        And Not (.Type = TOSPAD.TileTypes.Architectural_Glazed_Back) Then

                        PrintLine(fileNumber, "PN=" & FindPartNumber_Full(.PartNumber, theWidth))
                        If .Specials.special = True Then
                            PrintLine(fileNumber, "SN=" & FindPartNumber_Full(.Specials.sPartnumber, theWidth))
                            PrintLine(fileNumber, "PD=" & .Specials.sPartDescription)

                            PrintLine(fileNumber, "NE=" & .Specials.sReportNote)
                            PrintLine(fileNumber, "NL=" & .Specials.sSIFNote)
                            PrintLine(fileNumber, "PL=" & .Specials.sListPrice)
                        Else
                            PrintLine(fileNumber, "PD=" & .sifData.PD)
                            PrintLine(fileNumber, "PL=" & .sifData.PL)
                        End If
                        PrintLine(fileNumber, "GC=" & "")
                        PrintLine(fileNumber, "T1=" & tag1)
                        PrintLine(fileNumber, "T2=" & strsifTag2)
                        If bool_TAG3_IsColor = True Then
                            PrintLine(fileNumber, "T3=" & FindTileColorLabel(.ButtonColor, k))
                        ' For example, an inside tile at level 2 with a type name of PT gets
                        ' T3=PTI2, and an outside tile at the same level gets PTO2.
                        ElseIf .PanelLocation = TOSPAD.PanelLocations.PanelInside Then
                            PrintLine(fileNumber, "T3=" & strPanelTypeName & "I" & .Level)
                        Else
                            PrintLine(fileNumber, "T3=" & strPanelTypeName & "O" & .Level)
                        End If
                        If .Specials.special = True Then
                            PrintLine(fileNumber, "MC=" & mc)
                        Else
                            PrintLine(fileNumber, "MC=" & CatalogCode)
                        End If
                        PrintLine(fileNumber, "QT=1")
                        PrintLine(fileNumber, "WT=" & .sifData.WT)
                        PrintLine(fileNumber, "VO=" & .sifData.VO)
                        PrintLine(fileNumber, "PZ=" & .sifData.PZ)
                        PrintLine(fileNumber, "IM=" & .sifData.IM)
                        PrintLine(fileNumber, "CG=" & .sifData.CG)
                        If .GTable_Counter > 0 Then
                            For i = 1 To .GTable_Counter
                                ' Tiles take their per-group option counts from TileON_Level
                                ' instead of FrameON_Level.
                                For j = 1 To .TileON_Level(i)
                                    PrintLine(fileNumber, "ON=" & .sifData.ONs(i, j))
                                    PrintLine(fileNumber, "OD=" & .sifData.ODs(i, j))
                                    PrintLine(fileNumber, "OG=" & .sifData.OGs(i, j))
                                    PrintLine(fileNumber, "OL=" & .sifData.OLs(i, j))
                                Next
                            Next
                        End If


                    End If
                End With
            Next
            ' The top trim is written once per file, taken from the first panel. It is skipped
            ' entirely when the trim is N.
            If cPanel(0).TopTrim <> cTOSPanel.TopTrims.N Then
                PrintLine(fileNumber, "PN=" & FindPartNumber_TopTrim(cPanel(0).TopTrim, theWidth))
                If cPanel(0).SpecialTopTrim.special = True Then
                    PrintLine(fileNumber, "SN=" & FindPartNumber_Full(cPanel(0).SpecialTopTrim.sPartnumber, theWidth))
                    PrintLine(fileNumber, "PD=" & cPanel(0).SpecialTopTrim.sPartDescription)

                    PrintLine(fileNumber, "NE=" & cPanel(0).SpecialTopTrim.sReportNote)
                    PrintLine(fileNumber, "NL=" & cPanel(0).SpecialTopTrim.sSIFNote)
                    PrintLine(fileNumber, "PL=" & cPanel(0).SpecialTopTrim.sListPrice)
                Else
                    PrintLine(fileNumber, "PD=" & cPanel(0).TopTrimOption.PD)
                    PrintLine(fileNumber, "PL=" & cPanel(0).TopTrimOption.PL)
                End If
                PrintLine(fileNumber, "GC=" & "")
                PrintLine(fileNumber, "T1=" & tag1)
                PrintLine(fileNumber, "T2=" & strsifTag2)
                ' Trim values other than T and S produce no T3 line.
                If cPanel(0).TopTrim = cTOSPanel.TopTrims.T Then
                    PrintLine(fileNumber, "T3=Strait Top Trim")
                ElseIf cPanel(0).TopTrim = cTOSPanel.TopTrims.S Then
                    PrintLine(fileNumber, "T3=Strait Top Trim - Square")
                End If

                If cPanel(0).SpecialTopTrim.special = True Then
                    PrintLine(fileNumber, "MC=" & mc)
                Else
                    PrintLine(fileNumber, "MC=" & CatalogCode)
                End If
                PrintLine(fileNumber, "QT=1")
                PrintLine(fileNumber, "WT=" & cPanel(0).TopTrimOption.WT)
                PrintLine(fileNumber, "VO=" & cPanel(0).TopTrimOption.VO)
                PrintLine(fileNumber, "PZ=" & cPanel(0).TopTrimOption.PZ)
                PrintLine(fileNumber, "IM=" & cPanel(0).TopTrimOption.IM)
                PrintLine(fileNumber, "CG=" & cPanel(0).TopTrimOption.CG)
                If cPanel(0).TopTrim_Gtable_Counter > 0 Then
                    For i = 1 To cPanel(0).TopTrim_Gtable_Counter
                        ' k is reused as the inner option index; this is possible because the tile
                        ' loop that also used it has already finished.
                        For k = 1 To cPanel(0).TopTrimON_Level(i)
                            PrintLine(fileNumber, "ON=" & cPanel(0).TopTrimOption.ONs(i, k))
                            PrintLine(fileNumber, "OD=" & cPanel(0).TopTrimOption.ODs(i, k))
                            PrintLine(fileNumber, "OG=" & cPanel(0).TopTrimOption.OGs(i, k))
                            PrintLine(fileNumber, "OL=" & cPanel(0).TopTrimOption.OLs(i, k))
                        Next
                    Next
                End If

            End If
            ' The file is closed here on success, so Save_SIF can reopen the same number for the
            ' next width.
            FileClose(fileNumber)
        Catch ex As Exception
            FileClose(fileNumber)
            MsgBox(ex.Message, MsgBoxStyle.Information, "Save sif file")
            Return False

        End Try

        Return True

    End Function

    ''' <summary>
    ''' Shows the overwrite prompt modally, naming the panel type in the message and using txt as
    ''' the window title. The answer is read from Cancel after the dialog closes: the function
    ''' returns False when Cancel is True, and True otherwise.
    ''' </summary>
    Private Function ConfirmFileOverwrite(ByVal fileName As String, ByVal txt As String) As Boolean
        Dim x As New frmPrompt
        With x
            .Text = txt
            .lblPrompt.Text = "The file '" & """" & strPanelTypeName & """" & " already exists."
            x.ShowDialog()
        End With
        x.Dispose()
        x = Nothing
        If Cancel = True Then Return False Else Return True

    End Function


#End Region

End Class
