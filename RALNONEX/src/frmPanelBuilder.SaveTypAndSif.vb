Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "   Global Level Variable Declarations"

    'TAG3CHOICE

#End Region

#Region "Save in SIF file format"

    ''' <summary>
    ''' Writes one type file per accepted panel width, with a header, the sorted item types with
    ''' their stacking-level options, a closing ITEM block, the frame part and the outside tiles.
    ''' Returns True when every width is written; on any exception it closes the open file, shows
    ''' the message and returns False, and files already written for earlier widths stay on disk.
    ''' </summary>
    Private Function Save_TYP(ByVal filePath As String) As Boolean
        Dim NewDocFile As String
        Dim nFileNum, x As Integer 'file numbers for all the file objects
        Dim j As Integer
        Dim i As Integer
        Dim t As Integer
        nFileNum = FreeFile()

        Try
            If ReplaceExistingFile = True Then
                For WidthValue As Integer = 18 To 114 Step 6
                    ' File names join the folder, the width and the panel type name, so a width of
                    ' 24 and a type name of ABC give "24ABC.typ"; stepping by 6 covers 17 widths.
                    NewDocFile = filePath & "\" & WidthValue & strPanelTypeName & ".typ"
                    If Dir(NewDocFile, FileAttribute.Normal) <> "" Then Kill(NewDocFile)
                Next
            End If

            ' Resetting the count to -1 means that if LoadElementTypes adds nothing, the item-type
            ' loop below runs from 0 to -1 and writes no item blocks.
            typeItem.itemTypeCount = -1
            ' SLCounter is the upper bound of the stacking-level loop for every item type, so it
            ' must be set before the items are written.
            typeItem.SLCounter = typeItem.FindSLCounter()
            LoadElementTypes()
            typeItem.SortItemTypeStructure()

            For x = 18 To 114 Step 6
                ' Widths that WidthOK rejects get no file, but their slot still reaches FileClose
                ' at the end of the loop.
                If WidthOK(x) = True Then

                    NewDocFile = filePath & "\" & x & strPanelTypeName & ".typ"
                    If NewDocFile = "" Then
                        MsgBox("No file path specified to save to.", _
                            MsgBoxStyle.Exclamation, _
                            "  No Save Path Specified")
                        Return False
                    End If
                    ' Any existing file for this width is deleted even when the replace option is
                    ' off.
                    If Dir(NewDocFile, FileAttribute.Normal) <> "" Then Kill(NewDocFile)
                    ' The same file number from FreeFile is reused for every width, so it is
                    ' closed before being opened for the next file.
                    FileClose(nFileNum)
                    FileOpen(nFileNum, NewDocFile, OpenMode.Output)
                    PrintLine(nFileNum, "TP=TYPE")
                    PrintLine(nFileNum, "TPN=" & strPanelTypeName)
                    ' The header values come from panel 0 and are the same in every width's file;
                    ' only the file name and the part numbers change with the width.
                    PrintLine(nFileNum, "TPD=" & cPanel(0).TypeDescription)
                    PrintLine(nFileNum, "TMC=" & CatalogCode)
                    ' TMV and TME are always written with empty values.
                    PrintLine(nFileNum, "TMV=")
                    PrintLine(nFileNum, "TME=")
                    PrintLine(nFileNum, "THT=" & cPanel(0).pHeightSTR)
                    PrintLine(nFileNum, "TTH=" & cPanel(0).pHeightTotalSTR)
                    PrintLine(nFileNum, "")
                    ' Item types run from index 0 to itemTypeCount inclusive, and each block is
                    ' closed by an END line followed by a blank line.
                    For i = 0 To (typeItem.itemTypeCount)
                        With typeItem
                            PrintLine(nFileNum, "IT=" & .iType(i).IT)
                            PrintLine(nFileNum, "ITP=" & .iType(i).ITP)
                            PrintLine(nFileNum, "ITD=" & .iType(i).ITD)
                            PrintLine(nFileNum, "IOR=" & .iType(i).IOR)
                            PrintLine(nFileNum, "ISD=" & .iType(i).ISD)
                            PrintLine(nFileNum, "IHT=" & .iType(i).IHT)
                            PrintLine(nFileNum, "IFR=" & .iType(i).IFR)
                            PrintLine(nFileNum, "IFS=" & .iType(i).IFS)
                            PrintLine(nFileNum, "IMG=" & .iType(i).IMG)
                            PrintLine(nFileNum, "ICG=" & .iType(i).ICG)
                            ' An item type without stacking options gets only its own END line;
                            ' with options, each level that has an ISL value writes a six-line
                            ' block ending in its own END before the item's END.
                            If .iType(i).SO IsNot Nothing Then
                                ' Levels start at 1, and a level whose ISL is Nothing is skipped,
                                ' so gaps in SO produce no output.
                                For j = 1 To .SLCounter
                                    If .iType(i).SO(j).ISL IsNot Nothing Then
                                        PrintLine(nFileNum, "ISL=" & .iType(i).SO(j).ISL)
                                        PrintLine(nFileNum, "IOG=" & .iType(i).SO(j).IOG)
                                        PrintLine(nFileNum, "ION=" & .iType(i).SO(j).ION)
                                        PrintLine(nFileNum, "IOD=" & .iType(i).SO(j).IOD)
                                        PrintLine(nFileNum, "IOP=" & .iType(i).SO(j).IOP)
                                        PrintLine(nFileNum, "END=" & .iType(i).SO(j).soEND)
                                    End If
                                Next
                                PrintLine(nFileNum, "END=" & .iType(i).itEND)
                            Else
                                PrintLine(nFileNum, "END=" & .iType(i).itEND)
                            End If
                            PrintLine(nFileNum, "")
                        End With
                    Next i
                    '' now write out the extrusion data
                    PrintLine(nFileNum, "IT=ITEM")
                    ' The closing ITEM block sits one level above the top of the stack. With no
                    ' add-ons it goes above the base top level with height 0; with StackOnCount 2
                    ' it uses FindAddOnTopLevel(2) + 1 and the height string of cPanel(2).
                    If cPanel(0).StackOnCount = 0 Then
                        PrintLine(nFileNum, "IOR=" & FindBaseTopLevel() + 1)
                        PrintLine(nFileNum, "IHT=0")
                    Else
                        PrintLine(nFileNum, "IOR=" & FindAddOnTopLevel(cPanel(0).StackOnCount) + 1)
                        PrintLine(nFileNum, "IHT=" & cPanel(cPanel(0).StackOnCount).pHeightSTR)
                    End If
                    ' IFR and IFS are always 0 and IMG is empty for this closing block.
                    PrintLine(nFileNum, "IFR=0")
                    PrintLine(nFileNum, "IFS=0")
                    PrintLine(nFileNum, "IMG=")
                    PrintLine(nFileNum, "END=IT")
                    PrintLine(nFileNum, "")

                    '''' now write out the Frame data

                    If Insidepanel(1).Visible = True Then
                        With cPanel(1)
                            ' The part number is built from the frame's part number and the
                            ' current width x, so each file lists parts for its own width.
                            PrintLine(nFileNum, "PN=" & FindPartNumber_Full(.PartNumber, x))
                            PrintLine(nFileNum, "MC=" & CatalogCode)
                            PrintLine(nFileNum, "QT=1")
                            PrintLine(nFileNum, "PL=" & .sifData.PL)
                            PrintLine(nFileNum, "PZ=" & .sifData.PZ)
                            ' The options form a two-level table: for each group i from 1 to
                            ' GTable_Counter, FrameON_Level(i) gives how many ON/OD pairs to
                            ' write, read from ONs(i, j) and ODs(i, j).
                            If .GTable_Counter > 0 Then
                                For i = 1 To .GTable_Counter
                                    For j = 1 To .FrameON_Level(i)
                                        PrintLine(nFileNum, "ON=" & .sifData.ONs(i, j))
                                        PrintLine(nFileNum, "OD=" & .sifData.ODs(i, j))
                                    Next j
                                Next i
                            End If
                            PrintLine(nFileNum, "")
                        End With
                    End If
                    '' now write out the Tile Data
                    For t = 0 To 20
                        ' Tile slots 0 to 20 are scanned. The type file takes only tiles that are
                        ' placed and located outside the panel, so imported tiles are left out
                        ' here.
                        With cTile(t)
                            If .Placed = True Then
                                If .PanelLocation = RIEPAD.PanelLocations.PanelOutside Then
                                    PrintLine(nFileNum, "PN=" & FindPartNumber_Full(.PartNumber, x))
                                    PrintLine(nFileNum, "MC=" & CatalogCode)
                                    PrintLine(nFileNum, "QT=1")
                                    PrintLine(nFileNum, "PZ=" & .sifData.PZ)
                                    ' TileON_Counter only decides whether options are written; the
                                    ' loop bounds come from GTable_Counter and TileON_Level.
                                    If .TileON_Counter > 0 Then
                                        For i = 1 To .GTable_Counter
                                            For j = 1 To .TileON_Level(i)
                                                PrintLine(nFileNum, "ON=" & .sifData.ONs(i, j))
                                                PrintLine(nFileNum, "OD=" & .sifData.ODs(i, j))
                                            Next j
                                        Next i
                                    End If
                                    PrintLine(nFileNum, "")
                                End If
                            End If
                        End With
                    Next t
                End If
                FileClose(nFileNum)
            Next x
            ' True is returned only after all 17 width slots have been handled without an
            ' exception.
            Return True
        Catch ex As Exception
            FileClose(nFileNum)
            MsgBox(ex.Message, _
                MsgBoxStyle.Information, _
                "Save type file")
            Return False
        End Try
    End Function

#End Region

#Region "    File Save for Mnt List format"
    ''' <summary>
    ''' Writes one specification file per accepted width, with a project header, the total list
    ''' price, the frame part and each outside tile, tagged and with their option group and level
    ''' data. Errors are handled as in Save_TYP: the open file is closed, the message shown and
    ''' False returned.
    ''' </summary>
    Private Function Save_SIF(ByVal FilePath As String) As Boolean
        Dim NewDocFile As String
        Dim nFileNum, x As Integer 'file numbers for all the file objects
        Dim i, j As Integer
        Dim t As Integer
        ' Tag1 stays empty unless bool_TAG1 is set, in which case it is rebuilt for each width.
        Dim Tag1 As String = ""
        nFileNum = FreeFile()
        Try
            If ReplaceExistingFile = True Then
                For WidthValue As Integer = 18 To 114 Step 6
                    NewDocFile = FilePath & "\" & WidthValue & strPanelTypeName & ".sif"
                    If System.IO.File.Exists(NewDocFile) Then Kill(NewDocFile)
                Next
            End If
            For x = 18 To 114 Step 6
                If WidthOK(x) = True Then
                    ' For width 24 and type name ABC, T1 becomes "24ABC", the same text as the
                    ' file name without its extension.
                    If bool_TAG1 = True Then Tag1 = x & strPanelTypeName
                    NewDocFile = FilePath & "\" & x & strPanelTypeName & ".sif"
                    If NewDocFile = "" Then
                        MsgBox("No file path specified to save to.", _
                            MsgBoxStyle.Exclamation, _
                            "  No Save Path Specified")
                        Return False
                    End If
                    If Dir(NewDocFile, FileAttribute.Normal) <> "" Then Kill(NewDocFile)
                    FileClose(nFileNum)
                    FileOpen(nFileNum, NewDocFile, OpenMode.Output)
                    ' Each file opens with an ST line built from strTheProjectName, followed by
                    ' the TL total price line.
                    PrintLine(nFileNum, "ST=ProjectPanel for Selrilia IE - " & strTheProjectName)
                    '  TOTAL LIST PRICE MESSAGE
                    PrintLine(nFileNum, "TL=" & ListPriceTotal)
                    '  Frame Data
                    If Insidepanel(1).Visible = True Then
                        With cPanel(1)
                            PrintLine(nFileNum, "PN=" & FindPartNumber_Full(.PartNumber, x))
                            PrintLine(nFileNum, "PD=" & .sifData.PD)
                            PrintLine(nFileNum, "GC=")
                            PrintLine(nFileNum, "T1=" & Tag1)
                            PrintLine(nFileNum, "T2=" & strsifTag2)
                            ' The frame's T3 tag is always the fixed text "Clamp-On"; tiles choose
                            ' their T3 below.
                            PrintLine(nFileNum, "T3=Clamp-On")
                            PrintLine(nFileNum, "MC=" & CatalogCode)
                            PrintLine(nFileNum, "QT=1")
                            PrintLine(nFileNum, "WT=" & .sifData.WT)
                            PrintLine(nFileNum, "VO=" & .sifData.VO)
                            PrintLine(nFileNum, "PL=" & .sifData.PL)
                            PrintLine(nFileNum, "PZ=" & .sifData.PZ)
                            PrintLine(nFileNum, "IM=" & .sifData.IM)
                            PrintLine(nFileNum, "CG=" & .sifData.CG)
                            ' Frame options are written only when both FrameON_Counter and
                            ' GTable_Counter are positive. Each option writes OG and OL lines as
                            ' well as the ON and OD lines used in the type file.
                            If .FrameON_Counter > 0 Then
                                If .GTable_Counter > 0 Then
                                    For i = 1 To .GTable_Counter
                                        For j = 1 To .FrameON_Level(i)
                                            PrintLine(nFileNum, "ON=" & .sifData.ONs(i, j))
                                            PrintLine(nFileNum, "OD=" & .sifData.ODs(i, j))
                                            PrintLine(nFileNum, "OG=" & .sifData.OGs(i, j))
                                            PrintLine(nFileNum, "OL=" & .sifData.OLs(i, j))
                                        Next j
                                    Next i
                                End If
                            End If
                        End With
                    End If
                    'Tile Data
                    For t = 0 To 20
                        With cTile(t)
                            ' Unlike the type file, imported tiles are included alongside placed
                            ' ones, but still only those located outside the panel.
                            If .Placed = True Or .Imported = True Then
                                If .PanelLocation = RIEPAD.PanelLocations.PanelOutside Then
                                    PrintLine(nFileNum, "PN=" & FindPartNumber_Full(.PartNumber, x))
                                    PrintLine(nFileNum, "PD=" & .sifData.PD)
                                    PrintLine(nFileNum, "GC=")
                                    PrintLine(nFileNum, "T1=" & Tag1)
                                    PrintLine(nFileNum, "T2=" & strsifTag2)
                                    ' T3 is either a colour label found from the tile's
                                    ' ButtonColor and its slot t, or the type name, the letter O
                                    ' and the tile level, so type ABC at level 2 gives "ABCO2".
                                    If bool_TAG3_IsColor = True Then
                                        PrintLine(nFileNum, "T3=" & FindTileColorLabel(.ButtonColor, t))
                                    Else
                                        PrintLine(nFileNum, "T3=" & strPanelTypeName & "O" & .Level)
                                    End If
                                    PrintLine(nFileNum, "MC=" & CatalogCode)
                                    PrintLine(nFileNum, "QT=1")
                                    PrintLine(nFileNum, "WT=" & .sifData.WT)
                                    PrintLine(nFileNum, "VO=" & .sifData.VO)
                                    PrintLine(nFileNum, "PL=" & .sifData.PL)
                                    PrintLine(nFileNum, "PZ=" & .sifData.PZ)
                                    PrintLine(nFileNum, "IM=" & .sifData.IM)
                                    PrintLine(nFileNum, "CG=" & .sifData.CG)
                                    ' As with the frame, both counters must be positive before the
                                    ' tile's ON, OD, OG and OL lines are written.
                                    If .TileON_Counter > 0 Then
                                        If .GTable_Counter > 0 Then
                                            For i = 1 To .GTable_Counter
                                                For j = 1 To .TileON_Level(i)
                                                    PrintLine(nFileNum, "ON=" & .sifData.ONs(i, j))
                                                    PrintLine(nFileNum, "OD=" & .sifData.ODs(i, j))
                                                    PrintLine(nFileNum, "OG=" & .sifData.OGs(i, j))
                                                    PrintLine(nFileNum, "OL=" & .sifData.OLs(i, j))
                                                Next j
                                            Next i
                                        End If
                                    End If

                                End If
                            End If
                        End With
                    Next t

                End If
                ' The file for each width is closed before the next width opens it again under the
                ' same number.
                FileClose(nFileNum)
            Next x
            Return True
        Catch ex As Exception
            FileClose(nFileNum)
            MsgBox(ex.Message, _
                MsgBoxStyle.Information, _
                "Save sif file")
            Return False
        End Try
    End Function
#End Region

#Region "    Other forms Used with this Class Module"

    ''' <summary>
    ''' Shows frmPrompt modally with a message naming the panel type name and reads the answer from
    ''' Cancel after the dialog closes: True means go ahead, False means the user
    ''' cancelled.
    ''' </summary>
    Private Function ConfirmFileOverwrite(ByVal fileName As String, ByVal txt As String) As Boolean
        Dim prompter As New frmPrompt
        With prompter
            .Text = mDeclare.STITLE
            .lblPrompt.Text = "The file '" & """" & strPanelTypeName & """ already exists."
            .ShowDialog()
            .Dispose()
        End With
        ' The answer comes from the shared Cancel flag rather than from the ShowDialog
        ' result, so the prompt form must set that flag before it closes.
        If Cancel = True Then Return False
        Return True
    End Function

#End Region

End Class
