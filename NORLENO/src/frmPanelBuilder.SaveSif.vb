Option Strict Off
Option Explicit On

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validates first and then writes the PTY file; the SIF, MSB, TYP and bitmap files are written
    ''' only after Save_PTY returns True. The result reflects Save_PTY alone, because the return
    ''' values of the other writers are not checked.
    ''' </summary>
    Private Function SaveFiles(Optional ByVal Imported As Boolean = False) As Boolean
        Dim Saved As Boolean
        Dim OK As Boolean = True
        ' A type counts as empty only when panels 0 and 1 both have no panel type.
        If CPanel(0).Type = cTLEPanel.PanelTypes.PT_None And CPanel(1).Type = cTLEPanel.PanelTypes.PT_None Then
            Status_Text_Icon(StatusBar, "There is currently no type to save.", Nothing)
            Return False
        End If
        If strPanelTypeName = "" Then
            MsgBox("Panel Type name cannot be empty.", MsgBoxStyle.Information, "  Invalid Panel Type Name")
            ' When the total height label holds a number, that value is put into the type combo
            ' box as a suggested name.
            If IsNumeric(lblTotalHeight.Text) Then cboTypes.Text = lblTotalHeight.Text
            Return False
        Else
            ' An imported save skips the name format rules, the project path check and the list
            ' price recalculation.
            If Not Imported Then
                ' Names longer than 20 characters, or containing a space such as "P 42", are
                ' rejected and focus returns to the type box.
                If strPanelTypeName.Length > 20 Then
                    OK = False
                Else
                    If InStr(strPanelTypeName, " ") > 0 Then OK = False
                End If
                If Not OK Then
                    MsgBox("Panel Type name must have no space and no longer than 20 characters", MsgBoxStyle.Information, "  Invalid Panel Type Name")
                    cboTypes.Focus()
                    Return False
                End If
                If strTheProjectPath = "" Then
                    MsgBox("There is currently no project path set." & vbCr _
                        & "Save files are saved to the project directory, so can not continue.", MsgBoxStyle.Exclamation, "  No Project Path Specified - Can Not Save")
                    Return False
                End If
                ' The total must be computed before any file is written, because Save_SIF_Parts
                ' puts it into the header of every SIF file.
                ListPriceTotal = TotalListPrice()
            End If
        End If

        ' The wait cursor and the Wait flag are restored at the end on both the success path and
        ' the failure path.
        Me.Cursor = Cursors.WaitCursor
        Wait = True
        ' The PTY file goes to the project folder, the SIF, TYP and bitmap files to the SIF
        ' folder, and the MSB file to the 3D symbol folder.
        If Save_PTY(strTheProjectPath & "\" & strPanelTypeName & ".pty", False) Then
            Save_SIF(strTheSIFFiles_Dir)
            Save_MSB(strThe3DSym_Dir & "\" & strPanelTypeName & ".msb")
            Save_TYP(strTheSIFFiles_Dir)
            SavePanelBMP(strTheSIFFiles_Dir & "\" & strPanelTypeName)

            With lstTypesList
                Dim item As String
                Dim i As Integer

                item = strPanelTypeName & ".pty"
                ' FindString matches the first item that starts with the text, ignoring case, so
                ' the name is added only when no existing entry begins with it.
                If .FindString(item) < 0 Then .Items.Add(item)

                ' Any current selection is cleared before the saved type is selected.
                For i = 0 To lstTypesList.Items.Count - 1
                    If .SelectedIndex = i Then .SetSelected(i, False)
                Next i

                ' Selects the first entry that begins with the saved file name, which is normally
                ' the entry just found or just added.
                .SelectedIndex = .FindString(item)
            End With
            With Me
                newType = False
                Status_Text_Icon(StatusBar, "File Saved", Nothing)
                If typeChanged Then
                    typeChanged = False
                End If
                Saved = True
            End With
            ' Cleared only after a successful save, so a failed save leaves the flag as it was.
            ReplaceExistingFile = False
        Else
            Status_Text_Icon(StatusBar, "File not saved.", Nothing)
            Saved = False
        End If
        ' The form's default button is removed whatever the outcome.
        AcceptButton = Nothing
        Me.Cursor = Cursors.Default
        Wait = False
        Return Saved
    End Function

    ''' <summary>
    ''' Writes one SIF file for a single width: two header lines, then records for the visible
    ''' panels 0 to 3, then the placed non-glazed-back tiles 0 to 14, then the top trim of panel 0.
    ''' Every record starts with a PN= line. The mc argument is used only for the MC line of special
    ''' tiles.
    ''' </summary>
    Private Function Save_SIF_Parts(ByVal fileNumber As Integer, ByVal FileToSave As String, ByVal theWidth As Double, ByVal mc As String) As Boolean
        Dim X As Integer
        Dim Y As Integer
        Dim i As Integer
        Dim t1 As String

        '---- Make the file.
        Dim d As cTLEPanel
        Dim t As TLEPAD

        Try
            ' T1 is computed once per file, so every record in the file carries the same value.
            t1 = ""
            If bool_TAG1 Then
                t1 = theWidth & strPanelTypeName
            End If

            If FileToSave = "" Then
                MsgBox("No file path specified to save to.", MsgBoxStyle.Exclamation, "  No Save Path Specified")
                Return False
            End If

            ' Any existing file with this name is deleted before it is reopened for output.
            If Dir(FileToSave) <> "" Then
                Kill(FileToSave)
            End If


            ' Closes the file number first, in case it is still open from a previous width.
            FileClose(fileNumber)
            FileOpen(fileNumber, FileToSave, OpenMode.Output)

            PrintLine(fileNumber, "ST=ProjectPanel for Selrilia Leverage - " & strTheProjectName)
            PrintLine(fileNumber, "TL=" & ListPriceTotal)

            For i = 0 To 3
                d = cPanel(i)
                If Insidepanel(i).Visible Then
                    With d
                        ' The part number is resolved for this width by FindPartNumber_Full before
                        ' it is written.
                        PrintLine(fileNumber, "PN=" & FindPartNumber_Full(.PartNumber, theWidth))

                        ' A special part adds SN, NE and NL lines and takes its description and
                        ' list price from the special data instead of sifData.
                        If .Special.special Then
                            PrintLine(fileNumber, "SN=" & FindPartNumber_Full(.Special.sPartnumber, theWidth))
                            PrintLine(fileNumber, "PD=" & .Special.sPartDescription)
                            PrintLine(fileNumber, "NE=" & .Special.sReportNote)
                            PrintLine(fileNumber, "NL=" & .Special.sSIFNote)
                            PrintLine(fileNumber, "PL=" & .Special.sListPrice)
                        Else
                            PrintLine(fileNumber, "PD=" & .sifData.PD)
                            PrintLine(fileNumber, "PL=" & .sifData.PL)
                        End If

                        PrintLine(fileNumber, "GC=")
                        PrintLine(fileNumber, "T1=" & t1)
                        PrintLine(fileNumber, "T2=" & strsifTag2)
                        ' A type not listed below, such as PT_None, produces no T3 line.
                        Select Case .Type
                            Case cTLEPanel.PanelTypes.Standard : PrintLine(fileNumber, "T3=Standard Panel")
                            Case cTLEPanel.PanelTypes.Segmented : PrintLine(fileNumber, "T3=Segmented Panel")
                            Case cTLEPanel.PanelTypes.SegmentedRail : PrintLine(fileNumber, "T3=SegmentedRail Panel")
                            Case cTLEPanel.PanelTypes.Semi_Segmented : PrintLine(fileNumber, "T3=Semi-Segmented Panel")
                            Case cTLEPanel.PanelTypes.Door : PrintLine(fileNumber, "T3=Door")
                            Case cTLEPanel.PanelTypes.Symmetric : PrintLine(fileNumber, "T3=Symmetric AddOn")
                            Case cTLEPanel.PanelTypes.Non_Symmetric : PrintLine(fileNumber, "T3=non_symmentric AddOn")
                        End Select
                        PrintLine(fileNumber, "MC=" & CatalogCode)
                        PrintLine(fileNumber, "QT=1")
                        PrintLine(fileNumber, "WT=" & .sifData.WT)
                        PrintLine(fileNumber, "VO=" & .sifData.VO)

                        PrintLine(fileNumber, "PZ=" & .sifData.PZ)
                        PrintLine(fileNumber, "IM=" & .sifData.IM)
                        PrintLine(fileNumber, "CG=" & .sifData.CG)

                        ' Option lines come in groups Y = 1 to GTable_Counter, with
                        ' FrameON_Level(Y) options in each group and four lines per option; for
                        ' example, levels 3 and 1 give 4 options and 16 lines.
                        If .GTable_Counter > 0 Then
                            For Y = 1 To .GTable_Counter
                                For X = 1 To .FrameON_Level(Y)
                                    PrintLine(fileNumber, "ON=" & .sifData.ONs(Y, X))
                                    PrintLine(fileNumber, "OD=" & .sifData.ODs(Y, X))
                                    PrintLine(fileNumber, "OG=" & .sifData.OGs(Y, X))
                                    PrintLine(fileNumber, "OL=" & .sifData.OLs(Y, X))
                                Next X
                            Next Y
                        End If
                    End With
                End If
            Next i

            For i = 0 To 14
                t = cTile(i)
                If t.Placed Then
                    ' Tiles of any of these eight glazed back types are skipped even when placed.
                    If (t.Type <> TLEPAD.TileTypes.Architectural_Glazed_Corridor_Back) _
                        And (t.Type <> TLEPAD.TileTypes.Architectural_Glazed_Back) _
                        And (t.Type <> TLEPAD.TileTypes.Double_Architectural_Glazed_Back) _
                        And (t.Type <> TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor_Back) _
                        And (t.Type <> TLEPAD.TileTypes.Double_Glazed_Back) _
                        And (t.Type <> TLEPAD.TileTypes.Double_Glaze_Corridor_Back) _
                        And (t.Type <> TLEPAD.TileTypes.Glazed_Back) _
                        And (t.Type <> TLEPAD.TileTypes.Glazed_Corridor_Back) Then

                        With t
                            PrintLine(fileNumber, "PN=" & FindPartNumber_Full(.PartNumber, theWidth))
                            If .Specials.special Then
                                PrintLine(fileNumber, "SN=" & FindPartNumber_Full(.Specials.sPartnumber, theWidth))
                                PrintLine(fileNumber, "PD=" & .Specials.sPartDescription)
                                PrintLine(fileNumber, "NE=" & .Specials.sReportNote)
                                PrintLine(fileNumber, "NL=" & .Specials.sSIFNote)
                                PrintLine(fileNumber, "PL=" & .Specials.sListPrice)
                            Else
                                PrintLine(fileNumber, "PD=" & .sifData.PD)
                                PrintLine(fileNumber, "PL=" & .sifData.PL)
                            End If

                            PrintLine(fileNumber, "GC=")
                            PrintLine(fileNumber, "T1=" & t1)
                            PrintLine(fileNumber, "T2=" & strsifTag2)
                            If bool_TAG3_IsColor = True Then

                                PrintLine(fileNumber, "T3=" & FindTileColorLabel(.ButtonColor, i))

                            Else
                                If .PanelLocation = TLEPAD.PanelLocations.PanelInside Then
                                    PrintLine(fileNumber, "T3=" & strPanelTypeName & "I" & .Level)
                                Else
                                    PrintLine(fileNumber, "T3=" & strPanelTypeName & "O" & .Level)
                                End If
                            End If
                            ' Special tiles take the mc argument, which Save_SIF passes as "SPC"
                            ' for a special width and as CatalogCode otherwise.
                            If .Specials.special = False Then
                                PrintLine(fileNumber, "MC=" & CatalogCode)
                            Else
                                PrintLine(fileNumber, "MC=" & mc)
                            End If
                            PrintLine(fileNumber, "QT=1")
                            PrintLine(fileNumber, "WT=" & .sifData.WT)
                            PrintLine(fileNumber, "VO=" & .sifData.VO)

                            PrintLine(fileNumber, "PZ=" & .sifData.PZ)
                            PrintLine(fileNumber, "IM=" & .sifData.IM)
                            PrintLine(fileNumber, "CG=" & .sifData.CG)

                            If .GTable_Counter > 0 Then
                                For Y = 1 To .GTable_Counter
                                    For X = 1 To .TileON_Level(Y)
                                        PrintLine(fileNumber, "ON=" & .sifData.ONs(Y, X))
                                        PrintLine(fileNumber, "OD=" & .sifData.ODs(Y, X))
                                        PrintLine(fileNumber, "OG=" & .sifData.OGs(Y, X))
                                        PrintLine(fileNumber, "OL=" & .sifData.OLs(Y, X))
                                    Next X
                                Next Y
                            End If
                        End With
                    End If
                End If
            Next i

            ' The top trim comes only from panel 0, is skipped when TopTrim is N, and takes its
            ' part number from the lblTopTrim label text.
            With cPanel(0)
                If .TopTrim <> cTLEPanel.PanelTopTrim.N Then
                    PrintLine(fileNumber, "PN=" & FindPartNumber_Full(lblTopTrim.Text, theWidth))

                    If .SpecialTopTrim.special Then
                        PrintLine(fileNumber, "SN=" & FindPartNumber_Full(.SpecialTopTrim.sPartnumber, theWidth))
                        PrintLine(fileNumber, "PD=" & .SpecialTopTrim.sPartDescription)
                        PrintLine(fileNumber, "NE=" & .SpecialTopTrim.sReportNote)
                        PrintLine(fileNumber, "NL=" & .SpecialTopTrim.sSIFNote)
                        PrintLine(fileNumber, "PL=" & .SpecialTopTrim.sListPrice)
                    Else
                        PrintLine(fileNumber, "PD=" & .TopTrimOption.PD)
                        PrintLine(fileNumber, "PL=" & .TopTrimOption.PL)
                    End If

                    PrintLine(fileNumber, "GC=")
                    PrintLine(fileNumber, "T1=" & t1)
                    PrintLine(fileNumber, "T2=" & strsifTag2)

                    ' Only the W and P trim values write a T3 line.
                    If .TopTrim = cTLEPanel.PanelTopTrim.W Then PrintLine(fileNumber, "T3=Top Trim - Wood")
                    If .TopTrim = cTLEPanel.PanelTopTrim.P Then PrintLine(fileNumber, "T3=Top Trim - Metal")

                    PrintLine(fileNumber, "MC=" & CatalogCode)
                    PrintLine(fileNumber, "QT=1")
                    PrintLine(fileNumber, "WT=" & .TopTrimOption.WT)
                    PrintLine(fileNumber, "VO=" & .TopTrimOption.VO)

                    PrintLine(fileNumber, "PZ=" & .TopTrimOption.PZ)
                    PrintLine(fileNumber, "IM=" & .TopTrimOption.IM)
                    PrintLine(fileNumber, "CG=" & .TopTrimOption.CG)

                    ' Trim options follow the same group and level layout as panel options, using
                    ' TopTrim_Gtable_Counter and TopTrimON_Level.
                    If .TopTrim_Gtable_Counter > 0 Then
                        For Y = 1 To .TopTrim_Gtable_Counter
                            For X = 1 To .TopTrimON_Level(Y)
                                PrintLine(fileNumber, "ON=" & .TopTrimOption.ONs(Y, X))
                                PrintLine(fileNumber, "OD=" & .TopTrimOption.ODs(Y, X))
                                PrintLine(fileNumber, "OG=" & .TopTrimOption.OGs(Y, X))
                                PrintLine(fileNumber, "OL=" & .TopTrimOption.OLs(Y, X))
                            Next X
                        Next Y
                    End If
                End If
            End With

        Catch myError As Exception
            ' Any error is shown and reported as False; the file is left for the caller to close.
            MsgBox(myError.Message & vbCr & myError.ToString, MsgBoxStyle.Information, "Save SIF File")
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Writes either one SIF file for a special width or one SIF file per allowed standard width,
    ''' reusing a single file number and closing it after each write.
    ''' </summary>
    Private Function Save_SIF(ByVal FilePath As String) As Boolean
        'This will save the panel being edited to SIF format.

        Dim sifFileName As String
        Dim fileNumber As Integer
        Dim mf As Boolean
        fileNumber = FreeFile()
        Dim I As Integer
        Try
            ' KillExistingFile supplies the file name that is used only for the special width
            ' case.
            sifFileName = KillExistingFile(FilePath, ".sif")

            ' In the special case the width from makeSpecialWidth is rounded to an integer by CInt
            ' before the single file is written.
            If MakeSpecial() Then
                mf = Save_SIF_Parts(fileNumber, sifFileName, CInt(makeSpecialWidth()), "SPC")
                FileClose(fileNumber)
            Else
                ' Tries the widths 24, 30, 36, 42, 48, 54 and 60, naming each file with the width
                ' in front of the type name, for example "36P1.sif"; mf keeps only the result of
                ' the last width written.
                For I = 24 To 60 Step 6
                    If WidthOK(I) Then
                        sifFileName = FilePath & "\" & I & strPanelTypeName & ".sif"
                        mf = Save_SIF_Parts(fileNumber, sifFileName, I, CatalogCode)
                    End If
                    ' Runs for every width, including widths that WidthOK rejects.
                    FileClose(fileNumber)
                Next I
            End If
        Catch myError As Exception
            FileClose(fileNumber)
            MsgBox(myError.Message & vbCr & myError.ToString, MsgBoxStyle.Information, "Save Sif file")
            Return False
        End Try
        ' If WidthOK accepts no width, mf stays False.
        Return mf

    End Function

    ''' <summary>
    ''' Shows the prompt form modally and reads the answer from Cancel afterward.
    ''' </summary>
    Private Function ConfirmFileOverwrite(ByVal fileName As String, ByVal txt As String) As Boolean
        Dim frmP As New frmPrompt

        With frmP
            .Text = txt
            .lblPrompt.Text = "The file " & Chr(34) & fileName & Chr(34) & " already exists."
            .ShowDialog()

        End With
        frmP.Dispose()

        ' Cancel is not set here, so the result depends on what the prompt or other code leaves in
        ' it.
        If Cancel = True Then Return False
        Return True
    End Function
End Class
