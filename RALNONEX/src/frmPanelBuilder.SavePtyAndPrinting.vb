Imports System.IO

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "Dec. - Varrables"


#End Region

#Region "A Files"


    ''' <summary>
    ''' Writes the current panel type as a settings-style text file in three sections, [Panels],
    ''' [Tiles] and [Color], using file number 1. Returns False when the path is empty, the user
    ''' declines to overwrite, or an exception occurs; when the SaveAs route is taken, that
    ''' function's result is returned instead.
    ''' </summary>
    Private Function Save_PTY(ByVal ptyFilePath As String) As Boolean
        ' File Variables

        ' Looping Variables
        Dim SCounter As Integer
        Dim TCounter As Integer
        Dim i As Short

        Try

            '-----------------------------------------------------------------------
            ' Make file name for future reference.
            '-----------------------------------------------------------------------
            If ptyFilePath = "" Then
                ' An empty path stops the save before anything is deleted or opened.
                MsgBox("No file path specified to save to.", _
                    MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, _
                    "  No Save Path Specified")
                Me.Cursor = Cursors.Default
                Return False
            End If

            '--------------------------------------------------------------------------------------------
            ' Delete existing file data if file exists else just create file?......
            '--------------------------------------------------------------------------------------------
            If ReplaceExistingFile Then
                ' When ReplaceExistingFile is already set, the old file is deleted without asking.
                Kill(ptyFilePath)
            Else
                If System.IO.File.Exists(ptyFilePath) Then
                    ' If the user declines, typeChanged is cleared so the unsaved-changes warning
                    ' is not raised again for this file.
                    If Not ConfirmFileOverwrite(strPanelTypeName, STITLE) Then
                        typeChanged = False ' while current file this will reset need to save warning
                        Me.Cursor = Cursors.Default
                        Return False
                    Else
                        ' ReplaceExistingFile is checked again after the prompt, so its value at
                        ' this point picks between deleting the file and handing off to SaveAs.
                        If ReplaceExistingFile Then
                            Kill(ptyFilePath)
                        Else
                            If SaveAs() Then
                                Return True
                            Else : Return False
                            End If
                        End If
                    End If
                End If
            End If


            '-----------------------------------------------------
            ' Write File
            '-----------------------------------------------------
            FileClose(1)
            ' File number 1 is closed first in case an earlier failure left it open; Output mode
            ' then creates or truncates the file.
            FileOpen(1, ptyFilePath, OpenMode.Output)
            PrintLine(1, "[PanelBuilder Info]")
            PrintLine(1, "Name=ProjectPanel for Selrilia IE")
            PrintLine(1, "Version=" & strVersion)
            PrintLine(1, "Location=" & My.Application.Info.DirectoryPath)
            PrintLine(1, "INI Location=" & strPathINI)

            PrintLine(1, "Panel Type=" & strPanelTypeName)
            PrintLine(1, "Panel Type Discription=" & cPanel(0).TypeDescription)


            ' print the general information for the current Panels
            PrintLine(1, "")
            PrintLine(1, "[Panels]")
            ' Heights are written from cPanel(0) only, even when panel slot 1 is also visible.
            PrintLine(1, "Base Height=" & cPanel(0).pHeightSTR)
            PrintLine(1, "Total Height=" & cPanel(0).pHeightTotalSTR)
            PrintLine(1, "Total Stack Height=" & cPanel(0).Find_TotalHeight_StackOnsSTR)

            PrintLine(1, "strSifTag2=" & strsifTag2)

            ' print the data for the current selected panels

            For i = 0 To 1
                ' The Visible flag is written for both slots, but the remaining keys for a slot
                ' appear only when its inner panel is visible.
                PrintLine(1, i & "_Visible=" & Insidepanel(i).Visible)
                If Insidepanel(i).Visible = True Then
                    With cPanel(i)
                        'Print the General information for the current Panels.
                        PrintLine(1, i & "_pHeightSTR=" & .pHeightSTR)
                        PrintLine(1, i & "_pType=" & .Type)
                        PrintLine(1, i & "_pPartNumber=" & .PartNumber)
                        PrintLine(1, i & "_pONCounter=" & .FrameON_Counter)
                        PrintLine(1, i & "_pGtableCounter=" & .GTable_Counter)
                        ' Option groups are numbered from 1; for example, panel 0 with a group 2
                        ' holding three options writes "0_2_pONGtableCounter=3".
                        If .GTable_Counter > 0 Then
                            For SCounter = 1 To .GTable_Counter
                                PrintLine(1, i & "_" & SCounter & "_pONGtableCounter=" & _
                                    .FrameON_Level(SCounter).ToString)
                            Next SCounter
                        End If
                        PrintLine(1, i & "_pComplete=" & .Complete)
                        PrintLine(1, i & "_pPD=" & .sifData.PD)
                        PrintLine(1, i & "_pPL=" & .sifData.PL)
                        PrintLine(1, i & "_pWT=" & .sifData.WT)
                        PrintLine(1, i & "_pPZ=" & .sifData.PZ)
                        PrintLine(1, i & "_pIM=" & .sifData.IM)
                        PrintLine(1, i & "_pCG=" & .sifData.CG)
                        PrintLine(1, i & "_pVO=" & .sifData.VO)
                        If cPanel(i).GTable_Counter > 0 Then
                            For SCounter = 1 To cPanel(i).GTable_Counter
                                For TCounter = 1 To cPanel(i).FrameON_Level(SCounter)
                                    ' Empty option codes are skipped, so the group and option
                                    ' numbers in the keys that follow can have gaps.
                                    If Not .sifData.ONs(SCounter, TCounter) = "" Then
                                        'special case for old parts coming off built parts
                                        If i = 0 Then
                                            ' For panel 0, every option in the "Panel Type" group
                                            ' has its code replaced in memory by the current type
                                            ' name before it is written, so cPanel(0) keeps the
                                            ' new value after the save.
                                            If .sifData.OGs(SCounter, TCounter) = "Panel Type" Then
                                                'set the option to the type name
                                                .sifData.ONs(SCounter, TCounter) = strPanelTypeName
                                            End If
                                        End If
                                        PrintLine(1, i & "_" & SCounter & "_" & _
                                            TCounter & "_pON=" & .sifData.ONs(SCounter, TCounter))
                                        PrintLine(1, i & "_" & SCounter & "_" & _
                                            TCounter & "_pOD=" & .sifData.ODs(SCounter, TCounter))
                                        PrintLine(1, i & "_" & SCounter & "_" & _
                                            TCounter & "_pOG=" & .sifData.OGs(SCounter, TCounter))
                                        PrintLine(1, i & "_" & SCounter & "_" & _
                                            TCounter & "_pOL=" & .sifData.OLs(SCounter, TCounter))
                                    End If
                                Next TCounter
                            Next SCounter
                        End If
                    End With
                End If
            Next i

            ' print the general information for the current Panels
            PrintLine(1, "")
            PrintLine(1, "[Tiles]")
            For i = 0 To 20
                PrintLine(1, "Tile_" & i & "_tPlaced=" & cTile(i).Placed)
                ' Tiles that are neither placed nor imported write only their Placed flag; all 21
                ' slots, 0 to 20, are always listed.
                If (cTile(i).Placed = True) Or (cTile(i).Imported = True) Then
                    With cTile(i)
                        PrintLine(1, "Tile_" & i & "_tStackOnLevel=" & .StackOnLevel)
                        ' ColorTranslator.ToOle stores the colour as an OLE integer rather than a
                        ' Color name, so any reader must convert it back with
                        ' ColorTranslator.FromOle.
                        PrintLine(1, "Tile_" & i & "_tColor=" & ColorTranslator.ToOle(.ButtonColor))
                        PrintLine(1, "Tile_" & i & "_tColor_ACAD=" & .ACADColor)
                        PrintLine(1, "Tile_" & i & "_tHeightSTR=" & .HeightSTR)
                        PrintLine(1, "Tile_" & i & "_tLevel=" & .Level)
                        PrintLine(1, "Tile_" & i & "_tLocationSTR=" & .PanelLocation)
                        PrintLine(1, "Tile_" & i & "_tType=" & .Type)
                        PrintLine(1, "Tile_" & i & "_tPD=" & .sifData.PD)
                        PrintLine(1, "Tile_" & i & "_tPl=" & .sifData.PL)
                        PrintLine(1, "Tile_" & i & "_tWT=" & .sifData.WT)
                        PrintLine(1, "Tile_" & i & "_tPZ=" & .sifData.PZ)
                        PrintLine(1, "Tile_" & i & "_tIM=" & .sifData.IM)
                        PrintLine(1, "Tile_" & i & "_tCG=" & .sifData.CG)
                        PrintLine(1, "Tile_" & i & "_tVO=" & .sifData.VO)
                        PrintLine(1, "Tile_" & i & "_tAConfiguration=" & .AConfiguration)
                        PrintLine(1, "Tile_" & i & "_tWConfiguration=" & .WConfiguration)
                        PrintLine(1, "Tile_" & i & "_tServiceBeamPower=" & .ServiceBeamPower)
                        PrintLine(1, "Tile_" & i & "_tONCounter=" & .TileON_Counter)
                        PrintLine(1, "Tile_" & i & "_tGtableCounter=" & .GTable_Counter)
                        If cTile(i).GTable_Counter > 0 Then
                            For SCounter = 1 To cTile(i).GTable_Counter
                                ' The per-group option counts are written before the option
                                ' entries, so a reader knows how many options each group holds.
                                PrintLine(1, "Tile_" & i & "_" & SCounter & "_tONGtableCounter=" & .TileON_Level(SCounter))
                            Next SCounter
                        End If
                        If .GTable_Counter > 0 Then
                            For SCounter = 1 To .GTable_Counter
                                For TCounter = 1 To .TileON_Level(SCounter)
                                    If Not .sifData.ONs(SCounter, TCounter) = "" Then
                                        PrintLine(1, "Tile_" & i & "_" & SCounter & "_" & TCounter & "_tON=" & .sifData.ONs(SCounter, TCounter))
                                        PrintLine(1, "Tile_" & i & "_" & SCounter & "_" & TCounter & "_tOD=" & .sifData.ODs(SCounter, TCounter))
                                        PrintLine(1, "Tile_" & i & "_" & SCounter & "_" & TCounter & "_tOG=" & .sifData.OGs(SCounter, TCounter))
                                        PrintLine(1, "Tile_" & i & "_" & SCounter & "_" & TCounter & "_tOL=" & .sifData.OLs(SCounter, TCounter))
                                    End If
                                Next TCounter
                            Next SCounter
                        End If
                        ' The Complete flag is written after the option entries, unlike panels,
                        ' where it comes before them.
                        PrintLine(1, "Tile_" & i & "_tComplete=" & .Complete)
                    End With
                End If
            Next i

            ' print the general information for the user Colors
            PrintLine(1, "")
            PrintLine(1, "[Color]")
            ' User colours are numbered 1 to 10; index 0 of ColorColor and ColorText is never
            ' written.
            For i = 1 To 10
                PrintLine(1, "Color_" & i & "_Color=" & ColorTranslator.ToOle(ColorColor(i)))
                PrintLine(1, "Color_" & i & "_Text=" & ColorText(i))
            Next i

            ' close the file
            FileClose(1)

            ' refresh the screen
            lstTypesList.Refresh()

            Status_Text_Icon("File saved.", Nothing)

        Catch e As Exception
            ' After an error the message is shown and file number 1 is closed, but any lines
            ' already printed stay in the file.
            MsgBox(e.Message, MsgBoxStyle.Information, "Save pty file")
            FileClose(1)
            Me.Cursor = Cursors.Default
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Takes a snapshot of pnlType with the option markers hidden, scales it by "0.85" through
    ''' ResizedBitmap, and leaves the result in bmpPanelType.
    ''' </summary>
    Private Sub PicturePanelType()

        ' Passing False hides the markers; the parameter value is assigned directly to their
        ' Visible property.
        ShowOptionCheckMarkers(False)
        ' Lets the hidden markers repaint before the capture so they do not show in the image.
        Application.DoEvents()
        Dim captured As Bitmap = cCopy.GetFormImage(pnlType)
        If bmpPanelType IsNot Nothing Then bmpPanelType.Dispose()
        bmpPanelType = mComm.ResizedBitmap("0.85", captured)
        captured.Dispose()
        ' Shows the markers again once the bitmap has been taken.
        ShowOptionCheckMarkers(True)
    End Sub

    ''' <summary>
    ''' The extension comes from the format's ToString, so a filePath of "Type1" is saved as
    ''' "Type1.Jpeg".
    ''' </summary>
    Private Sub SavePanelBMP(ByVal filePath As String)
        Dim imgFormat As System.Drawing.Imaging.ImageFormat = _
               System.Drawing.Imaging.ImageFormat.Jpeg
        PicturePanelType()

        Dim f As String = filePath & "." & imgFormat.ToString

        bmpPanelType.Save(f.Replace("\"c, IO.Path.DirectorySeparatorChar), imgFormat)

    End Sub

    ''' <summary>
    ''' Sets option-marker visibility to the value of taking. Only markers on placed tiles and on
    ''' outside panels that are currently visible are changed, so markers on unplaced tiles or
    ''' hidden panels keep whatever state they had.
    ''' </summary>
    Private Sub ShowOptionCheckMarkers(ByVal bShow As Boolean)
        Dim rOptionPic As Integer
        ' Looping Variables
        ' remove the dashed rectangles

        For rOptionPic = 0 To 20
            If cTile(rOptionPic).Placed = True Then
                cTile(rOptionPic).picOption.Visible = bShow
            End If
        Next rOptionPic
        For rOptionPic = 0 To 1
            If Outsidepanel(rOptionPic).Visible Then
                outsidePic(rOptionPic).Visible = bShow
            End If
        Next rOptionPic

    End Sub

    ''' <summary>
    ''' The save button passes False to SaveFiles, which carries out the actual save.
    ''' </summary>
    Private Sub btnSaveType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles btnSaveType.Click
        SaveFiles(False)
    End Sub

    ''' <summary>
    ''' Opens the print selection dialog only for a type that has already been saved and only when
    ''' the project folder contains at least one file; otherwise it does nothing or shows a message.
    ''' </summary>
    Private Sub DoPrint()
        If Not newType Then
            Dim fileEntries As String() = Directory.GetFiles(strTheProjectPath)

            If fileEntries.Length > 0 Then
                'Let the user select files or panel type
                Dim s As New frmPrintSelection
                s.ShowDialog()
                ' Activated prints the selection; Mono raises it only under a window manager
                If bPrint Then OnActivated(EventArgs.Empty)
            End If
        Else
            'The panel type has not been saved yet
            MsgBox("To print, You must save this panel type.", MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' Runs only when outside panel 0 is shown and the type has been saved.
    ''' </summary>
    Private Sub DoPrintPreview()
        Dim stringTosearch As String
        Dim tempCounter As Integer

        If Not Outsidepanel(0).Visible Then
            Exit Sub
        End If

        If newType Then
            MsgBox("To print preview, You must save this panel type.", MsgBoxStyle.Information, "Print Preview")
            Exit Sub
        End If

        ' SelectedTypes gets one slot per list entry, and only the entry matching the current
        ' type's file name is filled; every other slot stays Nothing.
        ReDim SelectedTypes(lstTypesList.Items.Count - 1)

        ' A type named "Desk" is looked up as "Desk.pty" in the list.
        stringTosearch = strPanelTypeName & ".pty"

        For tempCounter = 0 To lstTypesList.Items.Count - 1
            If stringTosearch = CStr(lstTypesList.Items(tempCounter)) Then
                SelectedTypes(tempCounter) = stringTosearch
                Exit For
            End If
        Next tempCounter
        ' Set to 1 no matter which list position matched.
        SelectedListIndex = 1

        Application.DoEvents()
        ' Passes the upper bound of the list (count minus one) together with the sparse selection
        ' array.
        SetPrintVariables(lstTypesList.Items.Count - 1, SelectedTypes)
    End Sub

    ''' <summary>
    ''' Builds a string of tile tops minus 55, in tile order, as "others|inside". Tiles whose
    ''' location is PanelInside go after the bar; all other placed tiles go before it. For example,
    ''' inside tiles at 100 and 200 and another tile at 150 give "95|45,145".
    ''' </summary>
    Private Function ColorTextLabelTop() As String
        Dim strLabelTops As String
        Dim i As Integer
        Dim InsideIndex As Integer
        Dim OutsideIndex As Integer
        ' Each array holds 21 entries, enough for every tile slot 0 to 20 even if all tiles fall
        ' in one group.
        Dim OutsidePlaces(20) As Integer
        Dim InsidePlaces(20) As Integer
        Dim strInsideTops As String
        Dim strOutsideTops As String

        strOutsideTops = ""
        strInsideTops = ""

        For i = 0 To 20
            If cTile(i).Placed Then
                ' Inside tiles are collected into InsidePlaces and strInsideTops, the part after the
                ' bar.
                If cTile(i).PanelLocation = RIEPAD.PanelLocations.PanelInside Then
                    InsidePlaces(InsideIndex) = cTile(i).Top - 55
                    If strInsideTops = "" Then
                        strInsideTops = CStr(InsidePlaces(InsideIndex))
                    Else
                        strInsideTops = strInsideTops & "," & InsidePlaces(InsideIndex)
                    End If
                    InsideIndex = InsideIndex + 1
                Else
                    ' The OutsideIndex and InsideIndex counters start at 0 by default and advance only
                    ' for placed tiles.
                    OutsidePlaces(OutsideIndex) = cTile(i).Top - 55
                    If strOutsideTops = "" Then
                        strOutsideTops = CStr(OutsidePlaces(OutsideIndex))
                    Else
                        strOutsideTops = strOutsideTops & "," & OutsidePlaces(OutsideIndex)
                    End If

                    OutsideIndex = OutsideIndex + 1
                End If
            End If
        Next

        ' When a group is empty, its side of the bar is blank, so with no placed tiles the result
        ' is "|".
        strLabelTops = strOutsideTops & "|" & strInsideTops
        ColorTextLabelTop = strLabelTops

    End Function

#End Region

End Class
