Option Strict Off
Option Explicit On

Imports System.Drawing.Printing
Imports System.IO
Imports System.Math

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes one width's order file in two halves. The first half is a TYPE block: a header, one
    ''' ITEM per typeItem entry and a top trim ITEM, closed by END=TP. The second half has part
    ''' lines for the inside panel, each placed tile and the top trim. theWidth goes to every
    ''' part-number lookup, so one configuration yields width-specific part numbers. MC is used only
    ''' for special tiles and a special top trim. Returns False on an empty path or any exception,
    ''' and True otherwise.
    ''' </summary>
    Private Function Save_TYP_Parts(ByVal fileNumber As Integer, ByVal FileToSave As String, ByVal theWidth As Integer, ByVal MC As String) As Boolean
        Dim i As Integer
        Dim z As Integer

        Try
            'section to save to the files

            If FileToSave = "" Then
                ' An empty path returns before any file is deleted or opened.
                MsgBox("No file path specified to save to.", MsgBoxStyle.Exclamation, "  No Save Path Specified")
                Return False
            Else
                If File.Exists(FileToSave) Then
                    Kill(FileToSave) 'kill file if it exists
                End If

                ' Closing the number first keeps FileOpen from failing when the same file number
                ' is still open from an earlier width.
                FileClose(fileNumber)
                FileOpen(fileNumber, FileToSave, OpenMode.Output) 'open file for output

                PrintLine(fileNumber, "TP=TYPE")
                PrintLine(fileNumber, "TPN=" & strPanelTypeName)
                PrintLine(fileNumber, "TPD=" & cPanel(0).TypeDescription)
                PrintLine(fileNumber, "TMC=" & CatalogCode)
                PrintLine(fileNumber, "TMV=")
                PrintLine(fileNumber, "TME=")
                PrintLine(fileNumber, "TFR=" & cPanel(0).TFR)

                PrintLine(fileNumber, "THT=" & cPanel(0).pHeightSTR)
                ' Total height is written as an integer via ConvertStrToInt, while THT keeps the
                ' height string unchanged.
                PrintLine(fileNumber, "TTH=" & ConvertStrToInt(cPanel(0).pHeightTotalSTR))
                PrintLine(fileNumber, "")

                '-------
                'save each ITEM section
                '-------

                For i = 0 To (typeItem.itemTypeCount)
                    ' The loop bound is inclusive, so itemTypeCount acts as the last index rather
                    ' than a count. A value of 0 still writes iType(0).
                    With typeItem.iType(i)
                        PrintLine(fileNumber, "IT=" & .IT)
                        PrintLine(fileNumber, "ITP=" & .ITP)
                        PrintLine(fileNumber, "ITD=" & .ITD)

                        ' Special items carry three extra lines (IXX, INL, INE) between the
                        ' description and the order data. Ordinary items omit them entirely.
                        If .SP.Special Then
                            PrintLine(fileNumber, "IXX=" & .SP.IXX)
                            PrintLine(fileNumber, "INL=" & .SP.INL)
                            PrintLine(fileNumber, "INE=" & .SP.INE)
                        End If

                        PrintLine(fileNumber, "IOR=" & CStr(.IOR))
                        PrintLine(fileNumber, "ISD=" & CStr(.ISD))
                        PrintLine(fileNumber, "IHT=" & .IHT)
                        PrintLine(fileNumber, "IFR=" & .IFR)
                        PrintLine(fileNumber, "IFS=" & .IFS)
                        PrintLine(fileNumber, "IMG=" & .IMG)
                        PrintLine(fileNumber, "ICG=" & .ICG)
                        'add optional lines here
                        If .SO IsNot Nothing Then 'apparently there are stackon items
                            ' Stack-on slots are read from index 1 to SLCounter, and slots whose
                            ' ISL is Nothing are skipped, so gaps produce no lines. Each written
                            ' slot gets its own END line before the item's closing END.
                            For z = 1 To typeItem.SLCounter
                                If .SO(z).ISL IsNot Nothing Then
                                    PrintLine(fileNumber, "ISL=" & .SO(z).ISL)
                                    PrintLine(fileNumber, "IOG=" & .SO(z).IOG)
                                    PrintLine(fileNumber, "ION=" & .SO(z).ION)
                                    PrintLine(fileNumber, "IOD=" & .SO(z).IOD)
                                    PrintLine(fileNumber, "IOP=" & .SO(z).IOP)
                                    PrintLine(fileNumber, "END=" & .SO(z).soEND)
                                End If
                            Next z
                            PrintLine(fileNumber, "END=" & .itEND)
                        Else
                            PrintLine(fileNumber, "END=" & .itEND)
                        End If

                        PrintLine(fileNumber, "")

                    End With

                Next i

                'save the top trim information------------------
                With cPanel(0)
                    ' TopTrims.N means no top trim. That case still writes a placeholder ITEM with
                    ' part "~", so the TYPE block always ends with a trim row.
                    If .TopTrim <> cBELROLIOPanel.TopTrims.N Then
                        PrintLine(fileNumber, "IT=ITEM")

                        'find out if top trim is an option

                        PrintLine(fileNumber, "ITP=" & FindPartNumber_TopTrim(.TopTrim, theWidth))
                        PrintLine(fileNumber, "ITD=" & "Top Trim")

                        If .SpecialTopTrim.special Then
                            PrintLine(fileNumber, "IXX=" & .SpecialTopTrim.sPartnumber)
                            PrintLine(fileNumber, "INL=" & .SpecialTopTrim.sSIFNote)
                            PrintLine(fileNumber, "INE=" & .SpecialTopTrim.sReportNote)
                        End If

                        If .StackOnCount > 0 Then
                            ' With stack-ons the trim sits one row above the top level, so a top
                            ' level of 3 gives IOR=4. Without stack-ons it takes the top level
                            ' itself.
                            PrintLine(fileNumber, "IOR=" & CInt(FindTheTopLevel() + 1)) 'insert information for the location in the table
                        Else
                            PrintLine(fileNumber, "IOR=" & FindTheTopLevel()) 'insert information for the location in the table
                        End If

                        ' ISD and IHT are fixed at 2 and 4.0 for the trim row, whatever the
                        ' panel's own values.
                        PrintLine(fileNumber, "ISD=" & 2)
                        PrintLine(fileNumber, "IHT=" & "4.0")
                        PrintLine(fileNumber, "IFR=")
                        PrintLine(fileNumber, "IFS=")
                        PrintLine(fileNumber, "IMG=")
                        PrintLine(fileNumber, "ICG=")

                        'Stack on for the top trim
                        If .TopTrim_Gtable_Counter > 0 Then
                            ' Each of TopTrim_Gtable_Counter option groups writes levels 1 through
                            ' TopTrimON_Level(i). ISL is shifted down by one, so level 1 is
                            ' written as ISL=0 and level 3 as ISL=2.
                            For i = 1 To .TopTrim_Gtable_Counter
                                For z = 1 To .TopTrimON_Level(i)

                                    PrintLine(fileNumber, "ISL=" & z - 1)
                                    PrintLine(fileNumber, "IOG=" & .TopTrimOption.OGs(i, z))
                                    PrintLine(fileNumber, "ION=" & .TopTrimOption.ONs(i, z))
                                    PrintLine(fileNumber, "IOD=" & .TopTrimOption.ODs(i, z))
                                    PrintLine(fileNumber, "IOP=" & .TopTrimOption.OLs(i, z))
                                    PrintLine(fileNumber, "END=ISL")
                                Next
                            Next
                        End If
                        PrintLine(fileNumber, "END=IT")

                    Else
                        ' The placeholder row uses the same IOR rule as a real trim but has fixed
                        ' IFR, IFS, IMG and ICG values and no option lines.
                        PrintLine(fileNumber, "IT=ITEM")
                        PrintLine(fileNumber, "ITP=~")
                        PrintLine(fileNumber, "ITD=None")

                        If .StackOnCount > 0 Then
                            PrintLine(fileNumber, "IOR=" & CInt(FindTheTopLevel() + 1)) 'insert information for the location in the table
                        Else
                            PrintLine(fileNumber, "IOR=" & FindTheTopLevel()) 'insert information for the location in the table
                        End If

                        PrintLine(fileNumber, "ISD=" & 2)
                        PrintLine(fileNumber, "IHT=" & "4.0")
                        PrintLine(fileNumber, "IFR=" & 1)
                        PrintLine(fileNumber, "IFS=" & 1)
                        PrintLine(fileNumber, "IMG=" & "00203244")
                        PrintLine(fileNumber, "ICG=" & "00203244")
                        PrintLine(fileNumber, "END=IT")
                    End If
                End With

                'end top trim

                PrintLine(fileNumber, "END=TP")
                PrintLine(fileNumber, "")

                '----------
                'save inside panel
                '----------

                If Insidepanel(1).Visible Then
                    ' The inside panel is always written under CatalogCode. Unlike tiles and top
                    ' trim, it has no special branch.
                    With cPanel(1)
                        PrintLine(fileNumber, "PN=" & FindPartNumber_Full(.PartNumber, theWidth))
                        PrintLine(fileNumber, "MC=" & CatalogCode)
                        PrintLine(fileNumber, "QT=1")
                        PrintLine(fileNumber, "PL=" & .sifdata.PL)
                        PrintLine(fileNumber, "PZ=" & .sifdata.PZ)

                        If .GTable_Counter > 0 Then
                            For i = 1 To .GTable_Counter

                                ' Options are written as ON/OD pairs for group i, levels 1 to
                                ' FrameON_Level(i). A GTable_Counter of zero writes none.
                                For z = 1 To .FrameON_Level(i)

                                    PrintLine(fileNumber, "ON=" & .sifdata.ONs(i, z))
                                    PrintLine(fileNumber, "OD=" & .sifdata.ODs(i, z))

                                Next
                            Next
                        End If

                        PrintLine(fileNumber, "")

                    End With
                End If

                '---------
                'save each tile here
                '----------

                For tile As Integer = 0 To 11

                    ' Twelve tile slots, 0 through 11, are scanned. Only placed tiles whose type
                    ' is neither DoubleGlazed_BK nor SingleGlazed_BK produce part lines.
                    Dim curTile As TDIPAD = cTile(tile)
                    If curTile.Placed AndAlso
                       (Not curTile.Type = TDIPAD.TileTypes.DoubleGlazed_BK And
                       Not curTile.Type = TDIPAD.TileTypes.SingleGlazed_BK) Then
                        PrintLine(fileNumber, "PN=" & FindPartNumber_Full(curTile.PartNumber, theWidth))
                        PrintLine(fileNumber, "QT=1")

                        ' A special tile is written under the MC argument, with its own part
                        ' number, notes and list price. Otherwise it uses CatalogCode and the list
                        ' price from sifData. PZ comes from sifData in both cases.
                        If curTile.Specials.special = True Then
                            PrintLine(fileNumber, "MC=" & MC)
                            PrintLine(fileNumber, "SN=" & curTile.Specials.sPartnumber)
                            PrintLine(fileNumber, "NE=" & curTile.Specials.sReportNote)
                            PrintLine(fileNumber, "NL=" & curTile.Specials.sSIFNote)
                            PrintLine(fileNumber, "PL=" & curTile.Specials.sListPrice)
                        Else
                            PrintLine(fileNumber, "MC=" & CatalogCode)
                            PrintLine(fileNumber, "PL=" & curTile.sifData.PL)
                        End If

                        PrintLine(fileNumber, "PZ=" & curTile.sifData.PZ)

                        If curTile.GTable_Counter > 0 Then
                            For i = 1 To curTile.GTable_Counter
                                For z = 1 To curTile.TileON_Level(i)
                                    PrintLine(fileNumber, "ON=" & curTile.sifData.ONs(i, z))
                                    PrintLine(fileNumber, "OD=" & curTile.sifData.ODs(i, z))
                                Next
                            Next
                        End If

                        PrintLine(fileNumber, "")
                    End If
                Next

                ' The trim part lines mirror the trim ITEM above: the same FindPartNumber_TopTrim
                ' lookup and the same special test, but with price and options added. Nothing is
                ' written here when TopTrim is N.
                With cPanel(0)

                    'save the top trim information

                    If .TopTrim <> cBELROLIOPanel.TopTrims.N Then
                        PrintLine(fileNumber, "PN=" & FindPartNumber_TopTrim(.TopTrim, theWidth))

                        If .SpecialTopTrim.special Then
                            PrintLine(fileNumber, "MC=" & MC)
                            PrintLine(fileNumber, "SN=" & .SpecialTopTrim.sPartnumber)
                            PrintLine(fileNumber, "NE=" & .SpecialTopTrim.sReportNote)
                            PrintLine(fileNumber, "NL=" & .SpecialTopTrim.sSIFNote)
                            PrintLine(fileNumber, "PL=" & .SpecialTopTrim.sListPrice)
                        Else
                            PrintLine(fileNumber, "MC=" & CatalogCode)
                            PrintLine(fileNumber, "PL=" & .sifdata.PL)
                        End If

                        PrintLine(fileNumber, "QT=1")

                        ' PZ is taken from TopTrimOption, whereas the non-special list price comes
                        ' from the panel's own sifdata.
                        PrintLine(fileNumber, "PZ=" & .TopTrimOption.PZ)


                        If .TopTrim_Gtable_Counter > 0 Then
                            For i = 1 To .TopTrim_Gtable_Counter
                                For z = 1 To .TopTrimON_Level(i)
                                    PrintLine(fileNumber, "ON=" & .TopTrimOption.ONs(i, z))
                                    PrintLine(fileNumber, "OD=" & .TopTrimOption.ODs(i, z))
                                Next
                            Next
                        End If


                    End If

                End With

                FileClose(fileNumber)

            End If

        Catch sysExcep As Exception


            ' On failure the number is closed so the next use of it can reopen. The partly written
            ' file is left on disk.
            FileClose(fileNumber)

            MsgBox(sysExcep.Message & vbCr & sysExcep.ToString, MsgBoxStyle.Information, "Save File")

            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' Produces the order files for a panel. When MakeSpecial() is true, it writes one file at
    ''' makeSpecialWidth() under catalog code "SPC". Otherwise it writes one file per standard width
    ''' from 24 to 60, in steps of 6, that passes WidthOK. Every file goes through Save_SIF_Parts
    ''' with the same file number.
    ''' </summary>
    Private Function Save_SIF(ByVal FilePath As String) As Boolean
        Dim i As Integer
        Dim saveFailed As Boolean = False

        Dim FileToSave As String
        FileToSave = ""

        Dim fileNumber As Integer
        ' One file number is reserved up front and reused for every width, which is why each write
        ' is followed by FileClose.
        fileNumber = FreeFile()

        Try

            ' The path returned here is used only by the special branch. The standard-width loop
            ' builds its own file names.
            FileToSave = KillExistingFile(FilePath, ".sif")

            If MakeSpecial() Then

                Save_SIF = Save_SIF_Parts(fileNumber, FileToSave, makeSpecialWidth(), "SPC")

                FileClose(fileNumber)

                Exit Function

            Else

                'for all other widths
                For i = 24 To 60 Step 6

                    ' The candidates are 24, 30, 36, 42, 48, 54 and 60. For 36 the file is
                    ' FilePath\36 followed by strPanelTypeName and .sif. Once any width fails,
                    ' Save_SIF stays False even if later widths are written. It stays False if no
                    ' width passes WidthOK.
                    If WidthOK(i) Then
                        FileToSave = FilePath & "\" & CStr(i) & strPanelTypeName & ".sif"
                        Save_SIF = Save_SIF_Parts(fileNumber, FileToSave, i, CatalogCode) AndAlso Not saveFailed
                        If Not Save_SIF Then saveFailed = True

                    End If

                    ' Closing runs for every candidate width, including ones WidthOK rejected, so
                    ' the number is never left open between iterations.
                    FileClose(fileNumber)


                Next i

            End If


        Catch sysExcep As Exception

            ' An exception ends the loop, so the remaining widths are not written and False is
            ' returned.
            FileClose(fileNumber)

            MsgBox(sysExcep.Message & vbCr & sysExcep.ToString, MsgBoxStyle.Information, "Save Sif file")

            Return False
        End Try

    End Function

End Class
