Option Strict Off
Option Explicit On

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Deletes an older file for each width from 24 to 60 in steps of 6, named folder\width +
    ''' strPanelTypeName + fileType, and also the special-width name when MakeSpecial is True. Files
    ''' are deleted only if ReplaceExistingFile is True. It returns the last path it built: the
    ''' special path when MakeSpecial is True, otherwise the width-60 path. For example, "C:\Out"
    ''' with name "P" gives "C:\Out\24P.sif" through "C:\Out\60P.sif".
    ''' </summary>
    Private Function KillExistingFile(ByVal filepath As String, ByVal fileType As String) As String

        Dim myFile As String = filepath

        ' The special width string is built once, before the loop, but it is only used inside the
        ' special branch below.
        Dim specialPanelWidth As String = makeSpecialWidth()
        Dim current As Integer

        'Delete any .sif if found in the directory to be saved to with the same file name ++++++++++++++++++++++++++++++++++++++++++++
        For current = 24 To 60 Step 6
            myFile = filepath & "\" & current & strPanelTypeName & fileType
            ' And evaluates both operands; the file is removed only when it exists and replacing
            ' is allowed.
            If System.IO.File.Exists(myFile) And ReplaceExistingFile = True Then
                Kill(myFile) 'kill any versions of this file according to width
            End If
        Next

        'fix for special widths
        If MakeSpecial() = True Then
            ' The special name puts the text from makeSpecialWidth where the numeric width goes in
            ' standard names.
            myFile = filepath & "\" & specialPanelWidth & strPanelTypeName & fileType
            If System.IO.File.Exists(myFile) And ReplaceExistingFile = True Then
                Kill(myFile) 'kill any versions of this file according to width
            End If
        End If
        '----------------------------

        Return myFile

    End Function

    ''' <summary>
    ''' Writes either one special file at the path KillExistingFile returns, with the width
    ''' CInt(makeSpecialWidth()), or one standard file for each width from 18 to 60 that WidthOK
    ''' accepts. The result is whatever the last Save_SIF_Parts call returned; if no width passes,
    ''' the function result keeps its default of False.
    ''' </summary>
    Private Function Save_SIF(ByVal FilePath As String) As Boolean 'added Save_SIF Boolean return type
        Dim Testext As String = ""
        Dim FileNumber As Integer

        ' This one file number is shared by every file written here. Save_SIF_Parts closes it and
        ' reopens it for each path, so files are written strictly one after another.
        FileNumber = FreeFile() 'get a free file number
        Dim sifFilePath As String

        Dim current As Integer

        Try

            'Write the selected items to file
            sifFilePath = KillExistingFile(FilePath, ".sif")

            ' MakeSpecial picks the path. In the special case the target path is the one returned
            ' by KillExistingFile, which is the special-width file name.
            If MakeSpecial() = True Then
                'write out special

                'added multiple sif files according to width like order sheet pdf files
                Save_SIF = Save_SIF_Parts(FileNumber, sifFilePath, CInt(makeSpecialWidth()), "SPC")
                ' Closes the shared number after the single special file has been written.
                FileClose(FileNumber)


            Else
                'write out standard
                For current = 18 To 60 Step 6

                    ' Only widths accepted by WidthOK get a file. For example, width 18 with name
                    ' "P" writes FilePath\18P.sif.
                    If WidthOK(current) = True Then
                        ' Built with the same pattern KillExistingFile uses, so a standard file
                        ' replaces the one deleted there.
                        sifFilePath = FilePath & "\" & current & strPanelTypeName & ".sif"
                        Save_SIF = Save_SIF_Parts(FileNumber, sifFilePath, current, CatalogCode)
                    End If
                    ' Closes the shared number after each width step, whether or not a file was
                    ' written for it.
                    FileClose(FileNumber)

                Next
            End If
        Catch ex As Exception
            FileClose(FileNumber)
            ' Shows the short message, a carriage return, then the full exception text. The save
            ' then reports False.
            MsgBox(ex.Message + ControlChars.Cr + ex.ToString, MsgBoxStyle.Information, "Save Sif file")
            Return False

        End Try


    End Function


    ''' <summary>
    ''' Writes the sif lines of the code
    ''' </summary>
    ''' <param name="FileToSave">The SIf file to write to, passed as parameter
    ''' from main sif procedure for standard or for specials</param>
    ''' <history>6/1/06 added multiple sif files according to width like order sheet pdf files</history>
    Private Function Save_SIF_Parts(ByVal fileNumber As Integer, ByVal FileToSave As String, ByVal theWidth As Double, ByVal mc As String) As Boolean
        ' current supplies the width for WidthOK, T1Label, every PN lookup and the raceway part
        ' number; the SN lookups of specials read theWidth itself.
        Dim current As Integer = theWidth
        Dim Testext As String = ""
        Dim T1Label As String = ""
        Dim currentDesingPiece As cTSTPanel
        Dim currentTile As TSTPAD
        Dim GTableIndex As Integer 'Index for the gt table
        Dim tableInsideIndex As Integer 'Index for the tableinside(7, 15 or 4) values of gTB
        Dim i As Integer
        ' Every record written below starts with a PN line. It then gives either the special
        ' fields (SN, PD, NE, NL, PL) or the catalog PD and PL, followed by GC, T1 to T3, MC,
        ' QT=1, WT, VO, PZ, IM, CG and any ON/OD/OG/OL option groups. Records are written in a
        ' fixed order: visible panels, placed tiles, top trim, then raceway.
        Try
            ' If WidthOK rejects the width, nothing is opened or written, and the function still
            ' returns True.
            If WidthOK(current) = True Then

                If bool_TAG1 = True Then 'True if Tag1 should be taken as part number
                    ' For example, width 36 with strPanelTypeName "P" gives "36P" on every T1 line
                    ' in this file.
                    T1Label = current & strPanelTypeName

                End If

                ' The path check comes before any delete or open, so an empty path leaves the disk
                ' untouched.
                If FileToSave = "" Then
                    MsgBox("No file path specified to save to.", MsgBoxStyle.Exclamation, "  No Save Path Specified")
                    Return False
                End If

                ' A non-empty Dir result means the file exists; it is deleted before being opened
                ' for output.
                If Dir(FileToSave) <> "" Then Kill(FileToSave) 'check to see if the file already exists, if it does delete it

                ' The shared number may still be open from an earlier call, so it is closed before
                ' FileOpen reuses it.
                FileClose(fileNumber) 'close any open files 
                FileOpen(fileNumber, FileToSave, OpenMode.Output)
                ' The header names the project; ListPriceTotal follows on the TL line.
                PrintLine(fileNumber, "ST=" & "ProjectPanel for Selrilia Transit" & " - " & strTheProjectName) 'changed to project panel


                'add Listprice total
                PrintLine(fileNumber, "TL=" & ListPriceTotal)
                '-------------------

                For i = 0 To 4
                    ' At most five panel records are written, one for each visible Insidepanel
                    ' entry, in index order.
                    If Insidepanel(i).Visible = True Then

                        currentDesingPiece = cPanel(i)

                        ' The PN uses current as the width, while the SN of a special uses
                        ' theWidth.
                        PrintLine(fileNumber, "PN=" & FindPartNumber_Full(currentDesingPiece.PartNumber, current))
                        ' A special replaces the catalog PD and PL with its own part number,
                        ' description, notes and list price.
                        If currentDesingPiece.Special.special Then
                            PrintLine(fileNumber, "SN=" & FindPartNumber_Full(currentDesingPiece.Special.sPartnumber, theWidth))
                            PrintLine(fileNumber, "PD=" & currentDesingPiece.Special.sPartDescription)
                            PrintLine(fileNumber, "NE=" & currentDesingPiece.Special.sReportNote)
                            PrintLine(fileNumber, "NL=" & currentDesingPiece.Special.sSIFNote)
                            PrintLine(fileNumber, "PL=" & currentDesingPiece.Special.sListPrice)

                        Else
                            PrintLine(fileNumber, "PD=" & currentDesingPiece.sifdata.PD)
                            PrintLine(fileNumber, "PL=" & currentDesingPiece.sifdata.PL)
                        End If
                        ' GC is always empty for panels, tiles and top trim; only the raceway
                        ' record puts a value there.
                        PrintLine(fileNumber, "GC=")
                        PrintLine(fileNumber, "T1=" & T1Label)
                        PrintLine(fileNumber, "T2=" & strsifTag2)
                        '---------
                        Select Case currentDesingPiece.Type
                            Case cTSTPanel.PanelTypes.Modular_Panel, cTSTPanel.PanelTypes.Modular_Panel_Raceway
                                PrintLine(fileNumber, "T3=Modular Panel")
                            Case cTSTPanel.PanelTypes.Super_Panel, cTSTPanel.PanelTypes.Super_Panel_Raceway
                                PrintLine(fileNumber, "T3=Super Panel")
                            Case cTSTPanel.PanelTypes.Door_Panel
                                PrintLine(fileNumber, "T3=Door")
                            Case cTSTPanel.PanelTypes.AddOn
                                PrintLine(fileNumber, "T3=AddOn")
                            Case cTSTPanel.PanelTypes.AddOn_LayIn
                                PrintLine(fileNumber, "T3=AddOn - LayIn")
                            Case cTSTPanel.PanelTypes.AddOn_TPM42
                                PrintLine(fileNumber, "T3=AddOn PE42")
                        End Select
                        ' MC always comes from CatalogCode for every record type.
                        PrintLine(fileNumber, "MC=" & CatalogCode) 'changed to current fam code
                        PrintLine(fileNumber, "QT=1")
                        PrintLine(fileNumber, "WT=" & currentDesingPiece.sifdata.WT)
                        PrintLine(fileNumber, "VO=" & currentDesingPiece.sifdata.VO)
                        PrintLine(fileNumber, "PZ=" & currentDesingPiece.sifdata.PZ)
                        PrintLine(fileNumber, "IM=" & currentDesingPiece.sifdata.IM)
                        PrintLine(fileNumber, "CG=" & currentDesingPiece.sifdata.CG)

                        'added for multiple sif gtable options ------
                        If currentDesingPiece.GTable_Counter > 0 Then
                            For GTableIndex = 1 To currentDesingPiece.GTable_Counter

                                For tableInsideIndex = 1 To currentDesingPiece.FrameON_Level(GTableIndex)
                                    PrintLine(fileNumber, "ON=" & currentDesingPiece.sifdata.ONs(GTableIndex, tableInsideIndex))
                                    PrintLine(fileNumber, "OD=" & currentDesingPiece.sifdata.ODs(GTableIndex, tableInsideIndex))
                                    PrintLine(fileNumber, "OG=" & currentDesingPiece.sifdata.OGs(GTableIndex, tableInsideIndex))
                                    PrintLine(fileNumber, "OL=" & currentDesingPiece.sifdata.OLs(GTableIndex, tableInsideIndex))
                                Next

                            Next
                        End If
                        '------------------------------------------------------------
                    End If
                Next

                'Write tile stuff -----------------------------
                For i = 0 To 14
                    ' Fifteen tile slots, 0 to 14, are checked; only tiles marked Placed are
                    ' written.
                    currentTile = cTile(i)
                    If currentTile.Placed = True Then

                        PrintLine(fileNumber, "PN=" & FindPartNumber_Full(currentTile.PartNumber, current))

                        If currentTile.Specials.special Then

                            PrintLine(fileNumber, "SN=" & FindPartNumber_Full(currentTile.Specials.sPartnumber, theWidth))
                            PrintLine(fileNumber, "PD=" & currentTile.Specials.sPartDescription)
                            PrintLine(fileNumber, "NE=" & currentTile.Specials.sReportNote)
                            PrintLine(fileNumber, "NL=" & currentTile.Specials.sSIFNote)
                            PrintLine(fileNumber, "PL=" & currentTile.Specials.sListPrice)

                        Else

                            PrintLine(fileNumber, "PD=" & currentTile.sifData.PD)
                            PrintLine(fileNumber, "PL=" & currentTile.sifData.PL)

                        End If
                        PrintLine(fileNumber, "GC=")

                        PrintLine(fileNumber, "T1=" & T1Label)
                        PrintLine(fileNumber, "T2=" & strsifTag2)
                        ' For example, with name "P" and level 2, an inside tile gives "T3=PI2"
                        ' and an outside tile gives "T3=PO2".
                        If bool_TAG3_IsColor Then
                            PrintLine(fileNumber, "T3=" & FindTileColorLabel(currentTile.ButtonColor, i))
                        Else
                            If currentTile.PanelLocation = TSTPAD.PanelLocations.PanelInside Then
                                PrintLine(fileNumber, "T3=" & strPanelTypeName & "I" & currentTile.Level)
                            Else
                                PrintLine(fileNumber, "T3=" & strPanelTypeName & "O" & currentTile.Level)
                            End If

                        End If
                        PrintLine(fileNumber, "MC=" & CatalogCode) 'changed to current fam code
                        PrintLine(fileNumber, "QT=1")
                        PrintLine(fileNumber, "WT=" & currentTile.sifData.WT)
                        PrintLine(fileNumber, "VO=" & currentTile.sifData.VO)
                        PrintLine(fileNumber, "PZ=" & currentTile.sifData.PZ)
                        PrintLine(fileNumber, "IM=" & currentTile.sifData.IM)
                        PrintLine(fileNumber, "CG=" & currentTile.sifData.CG)

                        ' Tile option groups use the same 1-based layout, with entry counts from
                        ' TileON_Level.
                        If currentTile.GTable_Counter > 0 Then
                            For GTableIndex = 1 To currentTile.GTable_Counter

                                For tableInsideIndex = 1 To currentTile.TileON_Level(GTableIndex)

                                    PrintLine(fileNumber, "ON=" & currentTile.sifData.ONs(GTableIndex, tableInsideIndex))
                                    PrintLine(fileNumber, "OD=" & currentTile.sifData.ODs(GTableIndex, tableInsideIndex))
                                    PrintLine(fileNumber, "OG=" & currentTile.sifData.OGs(GTableIndex, tableInsideIndex))
                                    PrintLine(fileNumber, "OL=" & currentTile.sifData.OLs(GTableIndex, tableInsideIndex))


                                Next

                            Next
                        End If
                        '------------------------------------------------------------
                    End If
                Next
                'END TILE SECTION-----------------------------------------------------


                'Top trim section moved out of the inside panel loop
                If cPanel(0).TopTrim <> cTSTPanel.TopTrims.N Then

                    ' Top trim is taken only from cPanel(0) and written once per file. Its PN
                    ' comes from FindPartNumber_TopTrim, which maps the trim kind and width.
                    PrintLine(fileNumber, "PN=" & FindPartNumber_TopTrim(cPanel(0).TopTrim, current))

                    If cPanel(0).SpecialTopTrim.special Then

                        PrintLine(fileNumber, "SN=" & FindPartNumber_Full(cPanel(0).SpecialTopTrim.sPartnumber, theWidth))
                        PrintLine(fileNumber, "PD=" & cPanel(0).SpecialTopTrim.sPartDescription)
                        PrintLine(fileNumber, "NE=" & cPanel(0).SpecialTopTrim.sReportNote)
                        PrintLine(fileNumber, "NL=" & cPanel(0).SpecialTopTrim.sSIFNote)
                        PrintLine(fileNumber, "PL=" & cPanel(0).SpecialTopTrim.sListPrice)

                    Else

                        ' Catalog description and price come from cPanel(0).TopTrimOption when the
                        ' trim is not a special.
                        PrintLine(fileNumber, "PD=" & cPanel(0).TopTrimOption.PD)
                        PrintLine(fileNumber, "PL=" & cPanel(0).TopTrimOption.PL)

                    End If
                    PrintLine(fileNumber, "GC=")
                    PrintLine(fileNumber, "T1=" & T1Label)
                    PrintLine(fileNumber, "T2=" & strsifTag2)
                    ' Only the R and S trim kinds get a T3 line.
                    If cPanel(0).TopTrim = cTSTPanel.TopTrims.R Then
                        PrintLine(fileNumber, "T3=Top Trim - Radius")
                    ElseIf cPanel(0).TopTrim = cTSTPanel.TopTrims.S Then
                        PrintLine(fileNumber, "T3=Top Trim - Square")
                    End If
                    PrintLine(fileNumber, "MC=" & CatalogCode) 'changed to current fam code
                    PrintLine(fileNumber, "QT=1")
                    PrintLine(fileNumber, "WT=" & cPanel(0).TopTrimOption.WT)
                    PrintLine(fileNumber, "VO=" & cPanel(0).TopTrimOption.VO)
                    PrintLine(fileNumber, "PZ=" & cPanel(0).TopTrimOption.PZ)
                    PrintLine(fileNumber, "IM=" & cPanel(0).TopTrimOption.IM)
                    PrintLine(fileNumber, "CG=" & cPanel(0).TopTrimOption.CG)

                    ' Top trim option groups are counted by TopTrim_Gtable_Counter, with entry
                    ' counts from TopTrimON_Level.
                    If cPanel(0).TopTrim_Gtable_Counter > 0 Then
                        For GTableIndex = 1 To cPanel(0).TopTrim_Gtable_Counter

                            For tableInsideIndex = 1 To cPanel(0).TopTrimON_Level(GTableIndex)

                                PrintLine(fileNumber, "ON=" & cPanel(0).TopTrimOption.ONs(GTableIndex, tableInsideIndex))
                                PrintLine(fileNumber, "OD=" & cPanel(0).TopTrimOption.ODs(GTableIndex, tableInsideIndex))
                                PrintLine(fileNumber, "OG=" & cPanel(0).TopTrimOption.OGs(GTableIndex, tableInsideIndex))
                                PrintLine(fileNumber, "OL=" & cPanel(0).TopTrimOption.OLs(GTableIndex, tableInsideIndex))

                            Next

                        Next
                    End If
                    '-------------------------------------------------------

                End If
                ' A raceway record is added when cPanel(0) is either raceway panel type. It is
                ' shorter than the others, has no PD, PL or T2, puts mDeclare.strTag2 in GC, and
                ' its PN is "TPR" plus the width, so 42 gives "TPR42".
                If cPanel(0).Type = cTSTPanel.PanelTypes.Modular_Panel_Raceway Or cPanel(0).Type = cTSTPanel.PanelTypes.Super_Panel_Raceway Then
                    PrintLine(fileNumber, "PN=" & "TPR" & current)
                    PrintLine(fileNumber, "MC=" & CatalogCode) 'changed to current fam code
                    PrintLine(fileNumber, "QT=1")
                    PrintLine(fileNumber, "T3=" & "Raceway")
                    PrintLine(fileNumber, "GC=" & mDeclare.strTag2)
                    PrintLine(fileNumber, "T1=" & T1Label)
                End If

                ' Closing here frees the shared number for the next width in Save_SIF.
                FileClose(fileNumber)

            End If


            ' True is also returned when the width check skipped all writing.
            Return True

        Catch ex As Exception
            ' On any error the number is closed so the next call can reopen it. Only the short
            ' message is shown, and the caller gets False.
            FileClose(fileNumber) 'close the file
            MsgBox(ex.Message, MsgBoxStyle.Information, "ProjectPanel for Selrilia - Transit")
            Return False
        End Try

    End Function


End Class
