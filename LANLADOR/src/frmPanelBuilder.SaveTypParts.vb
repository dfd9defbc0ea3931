Imports System.Drawing
Imports System.IO
Imports LANLADOR.cTOSPanel
Imports LANLADOR.mComm
Imports LANLADOR.mPanelInfo
Imports LANLADOR.mDeclare
Imports LANLADOR.mPanelBuilder

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ' ***** This portion contains code pertaining to communicating between PBTOS and other TOS programs ***** 
#Region "Communication"

    ''' <summary>
    ''' Rebuilds the whole TYP file from nothing through the VB file-number I/O on fileNumber. The
    ''' sections go in this order: the panel header, the item records, the add-on or base item, the
    ''' top trim item, END=TP, and then the priced part lines for inside panels, tiles and top trim.
    ''' MC is written only for special parts, and standard parts get CatalogCode. theWidth goes to
    ''' every part-number lookup. The method returns False on an empty path or on any exception, and
    ''' True otherwise.
    ''' </summary>
    Private Function Save_TYP_Parts(ByVal fileNumber As Integer, ByVal FileToSave As String, ByVal theWidth As Integer, ByVal MC As String) As Boolean
        ' Save_TYP_Parts will build a TYP file string from scratch and save it.
        ' It CANNOT save to an uninit'ed file (SAV file)!!
        Try
            ' This check runs before anything on disk is touched, so an empty path never deletes a
            ' file.
            If FileToSave = "" Then
                MsgBox("No file path specified to save to.", vbExclamation, "  No Save Path Specified")
                Return False
            End If

            ' Dir returns an empty string when the file is missing. Any existing file is deleted,
            ' so nothing from an earlier save can survive in the output.
            If Dir(FileToSave) <> "" Then
                Kill(FileToSave)
            End If

            ' The number is closed first because FileOpen raises an error if fileNumber is still
            ' open from an earlier call.
            FileClose(fileNumber)
            FileOpen(fileNumber, FileToSave, OpenMode.Output)

            ' Save Panel Description Info
            PrintLine(fileNumber, "TP=TYPE")
            PrintLine(fileNumber, "TPN=" & strPanelTypeName)
            PrintLine(fileNumber, "TPD=" & cPanel(0).TypeDescription)
            PrintLine(fileNumber, "TMC=" & CatalogCode)
            PrintLine(fileNumber, "TMV=")
            PrintLine(fileNumber, "TME=")
            ' When slot 0 holds no panel, the frame type and heights come from cPanel(1) instead.
            ' An add-on in slot 1 is written as TFR=4 rather than its own enum value.
            If cPanel(0).Type = cTOSPanel.PanelTypes.PT_None Then
                If cPanel(1).Type = cTOSPanel.PanelTypes.AddOn Then
                    PrintLine(fileNumber, "TFR=4")
                Else
                    PrintLine(fileNumber, "TFR=" & CStr(cPanel(1).Type))
                End If
                PrintLine(fileNumber, "THT=" & cPanel(1).pHeightSTR)
                ' TTH goes through ConvertStrToInt, so it is written as a whole number, while THT
                ' keeps the height string as it is.
                PrintLine(fileNumber, "TTH=" & ConvertStrToInt(cPanel(1).pHeightTotalSTR))
            Else
                PrintLine(fileNumber, "TFR=" & CStr(cPanel(0).Type))
                PrintLine(fileNumber, "THT=" & cPanel(0).pHeightSTR)
                PrintLine(fileNumber, "TTH=" & ConvertStrToInt(cPanel(0).pHeightTotalSTR))
            End If
            ' A blank line ends the header block; every block in this file is separated the same
            ' way.
            PrintLine(fileNumber, "")

            ' Save Item Information
            For b As Integer = 0 To typeItem.itemTypeCount
                ' The loop runs from 0 to itemTypeCount inclusive, so itemTypeCount is the last
                ' index rather than a count. For example, itemTypeCount = 2 writes three items.
                With typeItem.iType(b)
                    PrintLine(fileNumber, "IT=" & .IT)
                    PrintLine(fileNumber, "ITP=" & .ITP)
                    PrintLine(fileNumber, "ITD=" & .ITD)
                    ' Only special items get the IXX/INL/INE lines, and they come before the order
                    ' and height lines.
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

                    ' Save Stackon Information (Option Information)
                    If Not .SO Is Nothing Then
                        ' Options run from 1 to SLCounter, a single bound shared by every item.
                        ' Slots whose ISL is Nothing are skipped, and each written option is
                        ' closed by its own soEND.
                        For c As Integer = 1 To typeItem.SLCounter
                            If Not .SO(c).ISL Is Nothing Then
                                PrintLine(fileNumber, "ISL=" & .SO(c).ISL)
                                PrintLine(fileNumber, "IOG=" & .SO(c).IOG)
                                PrintLine(fileNumber, "ION=" & .SO(c).ION)
                                PrintLine(fileNumber, "IOD=" & .SO(c).IOD)
                                PrintLine(fileNumber, "IOP=" & .SO(c).IOP)
                                PrintLine(fileNumber, "END=" & .SO(c).soEND)
                            End If
                        Next
                        ' Either branch closes the item with itEND, so an item with no options
                        ' still gets exactly one END line.
                        PrintLine(fileNumber, "END=" & .itEND)
                    Else
                        PrintLine(fileNumber, "END=" & .itEND)
                    End If
                    PrintLine(fileNumber, "")

                End With
            Next

            ' Save Add-On Information (No Option Information Required)
            If cPanel(0).Type <> cTOSPanel.PanelTypes.PT_None Then
                ' This item and the top trim item are written only when slot 0 holds a panel.
                ' StackOnCount = 0 means there are no add-ons, so the item places the base one
                ' level above FindBaseTopLevel. Otherwise it describes the add-on at index
                ' StackOnCount, one level above FindAddOnTopLevel.
                PrintLine(fileNumber, "IT=ITEM")
                If cPanel(0).StackOnCount = 0 Then
                    ' enter info about the base
                    PrintLine(fileNumber, "IOR=" & CStr(FindBaseTopLevel() + 1))
                    PrintLine(fileNumber, "ISD=2")
                    PrintLine(fileNumber, "IHT=0")
                Else
                    ' enter info about the add-on panel
                    PrintLine(fileNumber, "IOR=" & CStr(FindAddOnTopLevel(cPanel(0).StackOnCount) + 1))
                    ' The add-on branch takes its height from that topmost add-on, while the base
                    ' branch writes IHT=0.
                    PrintLine(fileNumber, "IHT=" & cPanel(cPanel(0).StackOnCount).pHeightSTR)
                End If
                PrintLine(fileNumber, "IFR=0")
                PrintLine(fileNumber, "IFS=0")
                PrintLine(fileNumber, "IMG=")
                PrintLine(fileNumber, "END=IT")
                PrintLine(fileNumber, "")
                ' Save Top Trim Information
                If cPanel(0).TopTrim <> TopTrims.N Then
                    PrintLine(fileNumber, "IT=ITEM")
                    PrintLine(fileNumber, "ITP=" & FindPartNumber_TopTrim(cPanel(0).TopTrim, theWidth))
                    ' Only trim types S and T write a description line; any other non-N value
                    ' writes no ITD.
                    If cPanel(0).TopTrim = TopTrims.S Then
                        PrintLine(fileNumber, "ITD=Straight Top Trim - Square")
                    ElseIf cPanel(0).TopTrim = TopTrims.T Then
                        PrintLine(fileNumber, "ITD=Straight Top Trim")
                    End If

                    If cPanel(0).SpecialTopTrim.special Then
                        PrintLine(fileNumber, "IXX=" & cPanel(0).SpecialTopTrim.sPartnumber)
                        PrintLine(fileNumber, "INL=" & cPanel(0).SpecialTopTrim.sSIFNote)
                        PrintLine(fileNumber, "INE=" & cPanel(0).SpecialTopTrim.sReportNote)
                    End If

                    PrintLine(fileNumber, "IOR=" & CStr(FindAddOnTopLevel(cPanel(0).StackOnCount) + 2))
                    PrintLine(fileNumber, "ISD=2")
                    PrintLine(fileNumber, "IHT=4.00")
                    PrintLine(fileNumber, "IFR=")
                    PrintLine(fileNumber, "IFS=")
                    PrintLine(fileNumber, "IMG=")
                    PrintLine(fileNumber, "ICG=")

                    ' Save Top Trim Option Information
                    If cPanel(0).TopTrim_Gtable_Counter > 0 Then
                        ' Options are nested: a runs over the TopTrim_Gtable_Counter groups and b
                        ' runs up to TopTrimON_Level(a). ISL is written zero-based as b - 1, so a
                        ' group with level 3 writes ISL=0, 1 and 2.
                        For a As Integer = 1 To cPanel(0).TopTrim_Gtable_Counter
                            For b As Integer = 1 To cPanel(0).TopTrimON_Level(a)
                                PrintLine(fileNumber, "ISL=" & CStr(b - 1))
                                PrintLine(fileNumber, "IOG=" & cPanel(0).TopTrimOption.OGs(a, b))
                                PrintLine(fileNumber, "ION=" & cPanel(0).TopTrimOption.ONs(a, b))
                                PrintLine(fileNumber, "IOD=" & cPanel(0).TopTrimOption.ODs(a, b))
                                PrintLine(fileNumber, "IOP=" & cPanel(0).TopTrimOption.OLs(a, b))
                                PrintLine(fileNumber, "END=ISL")
                            Next
                        Next
                    End If
                    PrintLine(fileNumber, "END=IT")
                Else
                    ' With no top trim, a placeholder item with ITP=~ and ITD=None still fills the
                    ' same order level, two above the add-on top.
                    PrintLine(fileNumber, "IT=ITEM")
                    PrintLine(fileNumber, "ITP=~")
                    PrintLine(fileNumber, "ITD=None")
                    PrintLine(fileNumber, "IOR=" & CStr(FindAddOnTopLevel(cPanel(0).StackOnCount) + 2))
                    PrintLine(fileNumber, "ISD=2")
                    PrintLine(fileNumber, "IHT=4.0")
                    PrintLine(fileNumber, "IFR=1")
                    PrintLine(fileNumber, "IFS=1")
                    PrintLine(fileNumber, "IMG=00203244")
                    PrintLine(fileNumber, "ICG=00203244")
                    PrintLine(fileNumber, "END=IT")
                End If
            End If
            ' END=TP closes the type section. Everything after it is a part line made of
            ' PN/MC/PL/PZ fields and ON/OD pairs.
            PrintLine(fileNumber, "END=TP")
            PrintLine(fileNumber, "")

            ' Save Inside Panel Information
            Dim I As Integer
            ' Inside panels are read from cPanel while Insidepanel supplies the Visible flag, so
            ' the two arrays must share slot numbers. Slot 0 is never written here. Slot 1 is
            ' skipped only when slot 0 is PT_None and not visible, which is the case where the
            ' header took the frame type and heights from cPanel(1).
            If (cPanel(0).Type <> cTOSPanel.PanelTypes.PT_None Or cPanel(0).Visible) Then
                I = 1
            Else
                I = 2
            End If
            For c As Integer = I To 4
                If Insidepanel(c).Visible Then
                    With cPanel(c)
                        ' The part number is built from the panel's own PartNumber and theWidth,
                        ' so the same panel at another width yields a different PN.
                        PrintLine(fileNumber, "PN=" & FindPartNumber_Full(.PartNumber, theWidth))
                        PrintLine(fileNumber, "QT=1") ' Quantity is always 1 per, it is an inside panel
                        ' A special part takes the caller's MC and its own list price. A standard
                        ' part uses CatalogCode and the sifData price. PZ always comes from
                        ' sifData in both cases.
                        If .Special.special Then
                            PrintLine(fileNumber, "MC=" & MC)
                            PrintLine(fileNumber, "SN=" & .Special.sPartnumber)
                            PrintLine(fileNumber, "NE=" & .Special.sReportNote)
                            PrintLine(fileNumber, "NL=" & .Special.sSIFNote)
                            PrintLine(fileNumber, "PL=" & .Special.sListPrice)
                        Else
                            PrintLine(fileNumber, "MC=" & CatalogCode)
                            PrintLine(fileNumber, "PL=" & .sifData.PL)
                        End If
                        PrintLine(fileNumber, "PZ=" & .sifData.PZ)
                        ' Part lines carry only option code and description pairs, walked group by
                        ' group up to FrameON_Level(a), unlike the ISL/IOG/ION/IOD/IOP blocks in
                        ' the item section.
                        If .GTable_Counter > 0 Then
                            For a As Integer = 1 To .GTable_Counter
                                For b As Integer = 1 To .FrameON_Level(a)
                                    PrintLine(fileNumber, "ON=" & .sifData.ONs(a, b))
                                    PrintLine(fileNumber, "OD=" & .sifData.ODs(a, b))
                                Next
                            Next
                        End If
                        PrintLine(fileNumber, "") ' Necessary to Seperate Parts
                    End With
                End If
            Next

            ' Save Tile Information
            For c As Integer = 0 To 14
                With cTile(c)
                    If .Placed Then
                        If .Type <> TOSPAD.TileTypes.Open_Back And .Type <> TOSPAD.TileTypes.Glazed_Back And .Type <> TOSPAD.TileTypes.Architectural_Glazed_Back Then
                            PrintLine(fileNumber, "PN=" & FindPartNumber_Full(.PartNumber, theWidth))
                            PrintLine(fileNumber, "QT=1") ' Quantity is always 1 per, it is an inside panel
                            If .Specials.special Then
                                PrintLine(fileNumber, "MC=" & MC)
                                PrintLine(fileNumber, "SN=" & .Specials.sPartnumber)
                                PrintLine(fileNumber, "NE=" & .Specials.sReportNote)
                                PrintLine(fileNumber, "NL=" & .Specials.sSIFNote)
                                PrintLine(fileNumber, "PL=" & .Specials.sListPrice)
                            Else
                                PrintLine(fileNumber, "MC=" & CatalogCode)
                                PrintLine(fileNumber, "PL=" & .sifData.PL)
                            End If
                            PrintLine(fileNumber, "PZ=" & .sifData.PZ)
                            ' Tile options follow the same group and level walk as the panels,
                            ' bounded by TileON_Level instead of FrameON_Level.
                            If .GTable_Counter > 0 Then
                                For a As Integer = 1 To .GTable_Counter
                                    For b As Integer = 1 To .TileON_Level(a)
                                        PrintLine(fileNumber, "ON=" & .sifData.ONs(a, b))
                                        PrintLine(fileNumber, "OD=" & .sifData.ODs(a, b))
                                    Next
                                Next
                            End If
                            PrintLine(fileNumber, "") ' Necessary to Seperate Parts
                        End If
                    End If
                End With
            Next

            ' Save Top Trim Part Number And Top Trim Options
            If cPanel(0).TopTrim <> TopTrims.N Then
                PrintLine(fileNumber, "PN=" & FindPartNumber_TopTrim(cPanel(0).TopTrim, theWidth))
                If cPanel(0).SpecialTopTrim.special Then
                    PrintLine(fileNumber, "MC=" & MC)
                    PrintLine(fileNumber, "SN=" & cPanel(0).SpecialTopTrim.sPartnumber)
                    PrintLine(fileNumber, "NE=" & cPanel(0).SpecialTopTrim.sReportNote)
                    PrintLine(fileNumber, "NL=" & cPanel(0).SpecialTopTrim.sSIFNote)
                    PrintLine(fileNumber, "PL=" & cPanel(0).SpecialTopTrim.sListPrice)
                Else
                    PrintLine(fileNumber, "MC=" & CatalogCode)
                    PrintLine(fileNumber, "PL=" & cPanel(0).sifData.PL)
                End If
                PrintLine(fileNumber, "QT=1")
                PrintLine(fileNumber, "PZ=" & cPanel(0).TopTrimOption.PZ)
                If cPanel(0).TopTrim_Gtable_Counter > 0 Then
                    For a As Integer = 1 To cPanel(0).TopTrim_Gtable_Counter
                        For b As Integer = 1 To cPanel(0).TopTrimON_Level(a)
                            PrintLine(fileNumber, "ON=" & cPanel(0).TopTrimOption.ONs(a, b))
                            PrintLine(fileNumber, "OD=" & cPanel(0).TopTrimOption.ODs(a, b))
                        Next
                    Next
                End If
            End If

            ' Both this path and the Catch path close fileNumber, so the number is free for the
            ' next save. Any lines already printed before a failure stay in the file, because it
            ' is closed rather than removed.
            FileClose(fileNumber)
        Catch ex As Exception
            FileClose(fileNumber)
            ' The message shows both the error text and the full exception string, separated by a
            ' carriage return, before the method returns False.
            MsgBox(ex.Message & Chr(13) & ex.ToString, MsgBoxStyle.Information, "Save typ file")
            Return False
        End Try
        Return True
    End Function
#End Region

#Region "Top Trim Options"
#End Region

End Class
