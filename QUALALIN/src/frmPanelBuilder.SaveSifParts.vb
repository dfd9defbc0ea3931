Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True after the header, the visible panels, the qualifying tiles and the optional top
    ''' trim are all written. It returns False for an empty path or any exception. Every record
    ''' keeps one order: PN, part details, GC, T1, T2, an optional T3, MC, QT=1, WT, VO, PZ, IM, CG,
    ''' then ON/OD/OG/OL groups.
    ''' </summary>
    Private Function Save_SIF_Parts(ByVal fileNumber As Integer, ByVal FileToSave As String, _
                                    ByVal theWidth As Double, ByVal mc As String) As Boolean

        Dim tempFileName As String = ""
        Dim I, J, X As Integer
        Dim Tag_1 As String = ""

        Dim ttile As TDIPAD
        Dim tpanel As cBELROLIOPanel

        Try
            ' Concatenating a Double with a String gives text, so a width of 48 and a type name of
            ' "PT" give "48PT".
            If bool_TAG1 Then Tag_1 = theWidth & strPanelTypeName

            If FileToSave = "" Then
                'theres no file path specified.
                MsgBox("No file path specified to save to.", MsgBoxStyle.Exclamation, "  No Save Path Specified")
                Return (False)
            End If

            ' Dir returns an empty string when nothing matches, so Kill runs only for an existing
            ' file. No confirmation is asked here.
            If Dir(FileToSave) <> "" Then Kill(FileToSave)
            ' Closing first releases the number if an earlier use left it open, so FileOpen does
            ' not fail on a handle that is already in use.
            FileClose(fileNumber)
            FileOpen(fileNumber, FileToSave, OpenMode.Output)

            'sif file
            PrintLine(fileNumber, "ST=ProjectPanel for Selrilia District - " & strTheProjectName)
            PrintLine(fileNumber, "TL=" & ListPriceTotal)

            '' PANELS
            For X = 0 To 1
                ' A hidden panel slot writes no lines at all. Panel records put PL after VO, while
                ' tile and top trim records put PL next to PD.
                If Insidepanel(X).Visible Then
                    tpanel = cPanel(X)
                    PrintLine(fileNumber, "PN=" & FindPartNumber_Full(tpanel.PartNumber, theWidth))
                    PrintLine(fileNumber, "PD=" & tpanel.sifdata.PD)
                    PrintLine(fileNumber, "GC=")
                    PrintLine(fileNumber, "T1=" & Tag_1)
                    PrintLine(fileNumber, "T2=" & strsifTag2)
                    ' Only the elevated panel wall type gets a T3 line, and other panel types
                    ' leave T3 out entirely.
                    Select Case tpanel.Type
                        Case cBELROLIOPanel.PanelTypes.Elevated_Panel_Wall
                            PrintLine(fileNumber, "T3=elevated Panel")
                    End Select
                    PrintLine(fileNumber, "MC=" & CatalogCode)
                    PrintLine(fileNumber, "QT=1")
                    PrintLine(fileNumber, "WT=" & tpanel.sifdata.WT)
                    PrintLine(fileNumber, "VO=" & tpanel.sifdata.VO)
                    PrintLine(fileNumber, "PL=" & tpanel.sifdata.PL)

                    PrintLine(fileNumber, "PZ=" & tpanel.sifdata.PZ)
                    PrintLine(fileNumber, "IM=" & tpanel.sifdata.IM)
                    PrintLine(fileNumber, "CG=" & tpanel.sifdata.CG)

                    If tpanel.GTable_Counter > 0 Then
                        For I = 1 To tpanel.GTable_Counter

                            For J = 1 To tpanel.FrameON_Level(I)
                                PrintLine(fileNumber, "ON=" & tpanel.sifdata.ONs(I, J))
                                PrintLine(fileNumber, "OD=" & tpanel.sifdata.ODs(I, J))
                                PrintLine(fileNumber, "OG=" & tpanel.sifdata.OGs(I, J))
                                PrintLine(fileNumber, "OL=" & tpanel.sifdata.OLs(I, J))
                            Next J
                        Next I
                    End If


                    tpanel = Nothing
                End If
            Next X


            '' TILES/CABINETS
            For X = 0 To 11
                ttile = cTile(X)
                ' Slots 0 to 11 are scanned. A tile is written when it is placed or imported, but
                ' the two _BK glazed types are always skipped.
                If (ttile.Placed = True Or ttile.Imported = True) AndAlso (ttile.Type <> TDIPAD.TileTypes.DoubleGlazed_BK And _
                    ttile.Type <> TDIPAD.TileTypes.SingleGlazed_BK) Then
                    PrintLine(fileNumber, "PN=" & FindPartNumber_Full(ttile.PartNumber, theWidth))
                    ' A special tile writes its own SN, description, notes and price in place of
                    ' the standard PD and PL from sifData. WT through CG still come from sifData.
                    If ttile.Specials.special Then
                        PrintLine(fileNumber, "SN=" & FindPartNumber_Full(ttile.Specials.sPartnumber, theWidth))
                        PrintLine(fileNumber, "PD=" & ttile.Specials.sPartDescription)
                        PrintLine(fileNumber, "NE=" & ttile.Specials.sReportNote)
                        PrintLine(fileNumber, "NL=" & ttile.Specials.sSIFNote)
                        PrintLine(fileNumber, "PL=" & ttile.Specials.sListPrice)

                    Else
                        PrintLine(fileNumber, "PD=" & ttile.sifData.PD)
                        PrintLine(fileNumber, "PL=" & ttile.sifData.PL)
                    End If
                    PrintLine(fileNumber, "GC=")
                    PrintLine(fileNumber, "T1=" & Tag_1)
                    PrintLine(fileNumber, "T2=" & strsifTag2)

                    If bool_TAG3_IsColor Then
                        PrintLine(fileNumber, "T3=" & FindTileColorLabel(ttile.ButtonColor, X))
                    Else
                        Select Case ttile.PanelLocation
                            Case TDIPAD.PanelLocations.PanelInside
                                ' A type name of "PT" with an inside tile at level 2 gives "PTI2".
                                ' Any location other than PanelInside uses "O", giving "PTO2".
                                PrintLine(fileNumber, "T3=" & strPanelTypeName & "I" & CStr(ttile.Level))
                            Case Else
                                PrintLine(fileNumber, "T3=" & strPanelTypeName & "O" & CStr(ttile.Level))
                        End Select
                    End If

                    PrintLine(fileNumber, "MC=" & CatalogCode)
                    PrintLine(fileNumber, "QT=1")
                    PrintLine(fileNumber, "WT=" & ttile.sifData.WT)
                    PrintLine(fileNumber, "VO=" & ttile.sifData.VO)

                    PrintLine(fileNumber, "PZ=" & ttile.sifData.PZ)
                    PrintLine(fileNumber, "IM=" & ttile.sifData.IM)
                    PrintLine(fileNumber, "CG=" & ttile.sifData.CG)
                    If ttile.GTable_Counter > 0 Then
                        For I = 1 To ttile.GTable_Counter

                            For J = 1 To ttile.TileON_Level(I)
                                PrintLine(fileNumber, "ON=" & ttile.sifData.ONs(I, J))
                                PrintLine(fileNumber, "OD=" & ttile.sifData.ODs(I, J))
                                PrintLine(fileNumber, "OG=" & ttile.sifData.OGs(I, J))
                                PrintLine(fileNumber, "OL=" & ttile.sifData.OLs(I, J))
                            Next J
                        Next I
                    End If


                End If
                ttile = Nothing
            Next


            'top trims
            tpanel = cPanel(0)
            ' The top trim is taken only from panel 0 and is written at most once. N means no
            ' trim, and then nothing is written.
            If tpanel.TopTrim <> cBELROLIOPanel.TopTrims.N Then
                ' The part number comes from FindPartNumber_TopTrim using the trim type, while a
                ' special top trim's SN still goes through FindPartNumber_Full.
                PrintLine(fileNumber, "PN=" & FindPartNumber_TopTrim(tpanel.TopTrim, theWidth))
                If tpanel.SpecialTopTrim.special Then
                    PrintLine(fileNumber, "SN=" & FindPartNumber_Full(tpanel.SpecialTopTrim.sPartnumber, theWidth))
                    PrintLine(fileNumber, "PD=" & tpanel.SpecialTopTrim.sPartDescription)
                    PrintLine(fileNumber, "NE=" & tpanel.SpecialTopTrim.sReportNote)
                    PrintLine(fileNumber, "NL=" & tpanel.SpecialTopTrim.sSIFNote)
                    PrintLine(fileNumber, "PL=" & tpanel.SpecialTopTrim.sListPrice)
                Else 'new format for top trim. tie to specific option
                    ' A standard top trim takes its description and price from the option chosen
                    ' on the panel.
                    PrintLine(fileNumber, "PD=" & tpanel.TopTrimOption.PD)
                    PrintLine(fileNumber, "PL=" & tpanel.TopTrimOption.PL)

                End If

                PrintLine(fileNumber, "GC=")
                PrintLine(fileNumber, "T1=" & Tag_1)
                PrintLine(fileNumber, "T2=" & strsifTag2)
                ' Only the T trim type writes a T3 line.
                If tpanel.TopTrim = cBELROLIOPanel.TopTrims.T Then
                    PrintLine(fileNumber, "T3=Strait Top Trim")
                End If
                PrintLine(fileNumber, "MC=" & CatalogCode)
                PrintLine(fileNumber, "QT=1")
                ' WT through CG and the option groups come from TopTrimOption even when the trim
                ' is special.
                PrintLine(fileNumber, "WT=" & tpanel.TopTrimOption.WT)
                PrintLine(fileNumber, "VO=" & tpanel.TopTrimOption.VO)

                PrintLine(fileNumber, "PZ=" & tpanel.TopTrimOption.PZ)
                PrintLine(fileNumber, "IM=" & tpanel.TopTrimOption.IM)
                PrintLine(fileNumber, "CG=" & tpanel.TopTrimOption.CG)

                If tpanel.TopTrim_Gtable_Counter > 0 Then
                    For I = 1 To tpanel.TopTrim_Gtable_Counter

                        For J = 1 To tpanel.TopTrimON_Level(I)
                            PrintLine(fileNumber, "ON=" & tpanel.TopTrimOption.ONs(I, J))
                            PrintLine(fileNumber, "OD=" & tpanel.TopTrimOption.ODs(I, J))
                            PrintLine(fileNumber, "OG=" & tpanel.TopTrimOption.OGs(I, J))
                            PrintLine(fileNumber, "OL=" & tpanel.TopTrimOption.OLs(I, J))
                        Next J
                    Next I
                End If

            End If
            tpanel = Nothing

            FileClose(fileNumber)

        Catch ex As Exception
            ' The handle is closed before the message so the file number can be reused. Lines
            ' already printed stay in the file.
            FileClose(fileNumber)
            MsgBox(ex.Message, MsgBoxStyle.Information, "Save File")
            Return (False)
        End Try


        Return (True)

    End Function

    ''' <summary>
    ''' Shows frmPrompt modally with txt as its title and returns True when the user allows the
    ''' overwrite. The message names fileName.
    ''' </summary>
    Private Function ConfirmFileOverwrite(ByVal fileName As String, ByVal txt As String) As Boolean
        With New frmPrompt
            .Text = txt
            .lblPrompt.Text = "The file '""" & fileName & """" & " already exists."
            .ShowDialog()
            .Dispose()
        End With
        ' Cancel is read only after ShowDialog returns, so its value at that moment decides the
        ' result: True refuses the overwrite.
        If Cancel = True Then
            Return (False)
        Else
            Return (True)
        End If

    End Function

End Class
