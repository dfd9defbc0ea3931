Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "Variables"

#End Region

#Region " PCX Save Routines"

    ''' <summary>
    ''' Returns True only when the whole file was written and closed. A missing path or any
    ''' exception shows a message box and returns False, and in that case a partly written file can
    ''' be left on disk.
    ''' </summary>
    Private Function Save_TYP_Parts(ByVal fileNumber As Integer, ByVal FileToSave As String, ByVal theWidth As Integer, ByVal MC As String) As Boolean
        'This function saves the current config to a .TYP file ConVis 10 Import to SIF Dialog

        Dim thePPTSTPAD As Integer = theWidth, ix As Integer, iy As Integer, iz As Integer
        Dim iCount As Integer

        Try
            ' The empty-path check comes before any file is touched, so a blank path never deletes
            ' or opens anything.
            If FileToSave = "" Then
                MsgBox("No file path specified to save to.", MsgBoxStyle.Exclamation, "  No Save Path Specified")
                Save_TYP_Parts = False
                Exit Function
            Else
            End If
            ' Dir returns a non-empty name only when the file exists, so Kill runs only on an
            ' existing file and never raises file-not-found here.
            If Dir(FileToSave) <> "" Then
                Kill(FileToSave)
            End If
            'Close Old File
            FileClose(fileNumber)
            'Open New File 
            FileOpen(fileNumber, FileToSave, OpenMode.Output)
            'Begin .SIF File Creation'Begin SIF structure here
            PrintLine(fileNumber, "TP=TYPE")
            PrintLine(fileNumber, "TPN=" & strPanelTypeName)
            PrintLine(fileNumber, "TPD=" & cPanel(0).TypeDescription)
            PrintLine(fileNumber, "TMC=" & CatalogCode)
            PrintLine(fileNumber, "TMV=")
            PrintLine(fileNumber, "TME=")
            ' When the first panel slot is PT_None, the frame, height and total height in the
            ' header come from cPanel(1) instead. The total height string is converted to an
            ' integer before it is written.
            If cPanel(0).Type = cTALNEDORPanel.PanelTypes.PT_None Then
                PrintLine(fileNumber, "TFR=" & cPanel(1).TFR)
                PrintLine(fileNumber, "THT=" & cPanel(1).pHeightSTR)
                PrintLine(fileNumber, "TTH=" & mComm.ConvertStrToInt(cPanel(1).pHeightTotalSTR))
            Else
                PrintLine(fileNumber, "TFR=" & cPanel(0).TFR)
                PrintLine(fileNumber, "THT=" & cPanel(0).pHeightSTR)
                PrintLine(fileNumber, "TTH=" & mComm.ConvertStrToInt(cPanel(0).pHeightTotalSTR))
            End If
            PrintLine(fileNumber, "")
            'Save the type structure.
            With typeItem
                ' The loop bound is inclusive and starts at 0, so itemTypeCount acts as the last
                ' index. For example, itemTypeCount = 2 writes three IT blocks.
                For x As Integer = 0 To .itemTypeCount
                    PrintLine(fileNumber, "IT=" & .iType(x).IT)
                    PrintLine(fileNumber, "ITP=" & .iType(x).ITP)
                    PrintLine(fileNumber, "ITD=" & .iType(x).ITD)
                    ' The IXX/INL/INE special-order lines are written only for special item types,
                    ' between ITD and IOR.
                    If .iType(x).SP.Special = True Then
                        PrintLine(fileNumber, "IXX=" & .iType(x).SP.IXX)
                        PrintLine(fileNumber, "INL=" & .iType(x).SP.INL)
                        PrintLine(fileNumber, "INE=" & .iType(x).SP.INE)
                    End If
                    PrintLine(fileNumber, "IOR=" & .iType(x).IOR)
                    PrintLine(fileNumber, "ISD=" & .iType(x).ISD)
                    PrintLine(fileNumber, "IHT=" & .iType(x).IHT)
                    PrintLine(fileNumber, "IFR=" & .iType(x).IFR)
                    PrintLine(fileNumber, "IFS=" & .iType(x).IFS)
                    PrintLine(fileNumber, "IMG=" & .iType(x).IMG)
                    PrintLine(fileNumber, "ICG=" & .iType(x).ICG)
                    If Not .iType(x).SO Is Nothing Then
                        ' Option slots are 1-based and share one SLCounter across all item types.
                        ' Slots whose ISL is Nothing are skipped, so gaps in SO produce no empty
                        ' ISL blocks.
                        For y As Integer = 1 To .SLCounter
                            If Not .iType(x).SO(y).ISL Is Nothing Then
                                PrintLine(fileNumber, "ISL=" & .iType(x).SO(y).ISL)
                                PrintLine(fileNumber, "IOG=" & .iType(x).SO(y).IOG)
                                PrintLine(fileNumber, "ION=" & .iType(x).SO(y).ION)
                                PrintLine(fileNumber, "IOD=" & .iType(x).SO(y).IOD)
                                PrintLine(fileNumber, "IOP=" & .iType(x).SO(y).IOP)
                                PrintLine(fileNumber, "END=" & .iType(x).SO(y).soEND)

                            End If
                        Next y
                        ' Both branches end the item type with the same END line. The branches
                        ' differ only in whether the option sub-blocks come first.
                        PrintLine(fileNumber, "END=" & .iType(x).itEND)
                    Else
                        PrintLine(fileNumber, "END=" & .iType(x).itEND)
                    End If
                    PrintLine(fileNumber, "")
                Next x
            End With
            ' The stacking item and the top trim item are added to the type block only when the
            ' first panel slot holds a real panel.
            If cPanel(0).Type <> cTALNEDORPanel.PanelTypes.PT_None Then
                PrintLine(fileNumber, "IT=ITEM")
                If cPanel(0).StackOnCount = 0 Then
                    ' In VB, + binds tighter than &, so the sum is formed before it is joined to
                    ' the text. A top level of 3 writes IOR=5.
                    PrintLine(fileNumber, "IOR=" & (FindTheTopLevel() + 1) + 1)
                    PrintLine(fileNumber, "ISD=2")
                    PrintLine(fileNumber, "IHT=0")
                Else
                    ' With a stacked panel, the order is one above FindAddOnTopLevel and the
                    ' height is taken from the panel at that stack index. No ISD line is written
                    ' in this branch.
                    PrintLine(fileNumber, "IOR=" & FindAddOnTopLevel(cPanel(0).StackOnCount) + 1)
                    PrintLine(fileNumber, "IHT=" & cPanel(cPanel(0).StackOnCount).pHeightSTR)
                End If
                PrintLine(fileNumber, "IFR=0")
                PrintLine(fileNumber, "IFS=0")
                PrintLine(fileNumber, "IMG=")
                PrintLine(fileNumber, "END=IT")
                PrintLine(fileNumber, "")
                If cPanel(0).TopTrim <> cTALNEDORPanel.TopTrims.N Then
                    PrintLine(fileNumber, "IT=ITEM")
                    PrintLine(fileNumber, "ITP=" & mPanelInfo.FindPartNumber_TopTrim(cPanel(0).TopTrim, theWidth))
                    PrintLine(fileNumber, "ITD=" & strPanelToptrimDesc)
                    If cPanel(0).SpecialTopTrim.special Then
                        PrintLine(fileNumber, "IXX=" & cPanel(0).SpecialTopTrim.sPartnumber)
                        PrintLine(fileNumber, "INL=" & cPanel(0).SpecialTopTrim.sSIFNote)
                        PrintLine(fileNumber, "INE=" & cPanel(0).SpecialTopTrim.sReportNote)
                    End If
                    ' The top trim sits one level above the stacking item. With FindAddOnTopLevel
                    ' returning 3, the stacking item is IOR=4 and the trim is IOR=5.
                    PrintLine(fileNumber, "IOR=" & FindAddOnTopLevel(cPanel(0).StackOnCount) + 1 + 1)
                    PrintLine(fileNumber, "ISD=2")
                    PrintLine(fileNumber, "IHT=4.00")
                    PrintLine(fileNumber, "IFR=")
                    PrintLine(fileNumber, "IFS=")
                    PrintLine(fileNumber, "IMG=")
                    PrintLine(fileNumber, "ICG=")

                    If cPanel(0).TopTrim_Gtable_Counter > 0 Then
                        For y As Integer = 1 To cPanel(0).TopTrim_Gtable_Counter
                            For ix = 1 To cPanel(0).TopTrimON_Level(y)
                                ' ISL is written zero-based while the loop counter is 1-based. The
                                ' first option in each group therefore gets ISL=0.
                                PrintLine(fileNumber, "ISL=" & ix - 1)
                                PrintLine(fileNumber, "IOG=" & cPanel(0).TopTrimOption.OGs(y, ix))
                                PrintLine(fileNumber, "ION=" & cPanel(0).TopTrimOption.ONs(y, ix))
                                PrintLine(fileNumber, "IOD=" & cPanel(0).TopTrimOption.ODs(y, ix))
                                PrintLine(fileNumber, "IOP=" & cPanel(0).TopTrimOption.OLs(y, ix))
                                PrintLine(fileNumber, "END=ISL")
                            Next ix
                        Next y
                    End If
                    PrintLine(fileNumber, "END=IT")

                Else
                    ' With no top trim chosen, a placeholder item is still written, using part
                    ' number ~ and fixed finish and image values. This keeps the same level
                    ' structure in the file.
                    PrintLine(fileNumber, "IT=ITEM")
                    PrintLine(fileNumber, "ITP=~")
                    PrintLine(fileNumber, "ITD=None")
                    PrintLine(fileNumber, "IOR=" & FindAddOnTopLevel(cPanel(0).StackOnCount) + 1 + 1)
                    PrintLine(fileNumber, "ISD=2")
                    PrintLine(fileNumber, "IHT=4.0")
                    PrintLine(fileNumber, "IFR=1")
                    PrintLine(fileNumber, "IFS=1")
                    PrintLine(fileNumber, "IMG=00203244")
                    PrintLine(fileNumber, "ICG=00203244")
                    PrintLine(fileNumber, "END=IT")
                End If
            End If
            PrintLine(fileNumber, "END=TP")
            PrintLine(fileNumber, "")
            'View each panel and tile/pad here
            If cPanel(0).Type <> cTALNEDORPanel.PanelTypes.PT_None Or cPanel(0).Visible = True Then
                iCount = 1
            Else
                iCount = 2 'force the frame out if gap
            End If

            For iy = iCount To 4
                ' Only panels whose Insidepanel control is visible are exported. Hidden slots are
                ' skipped without a blank line.
                If Insidepanel(iy).Visible <> False Then

                    With cPanel(iy)
                        PrintLine(fileNumber, "PN=" & FindPartNumber_Full(.PartNumber, thePPTSTPAD))
                        PrintLine(fileNumber, "MC=" & CatalogCode)
                        PrintLine(fileNumber, "QT=1")
                        ' Special-order panels get a second MC line carrying the MC argument,
                        ' followed by their own part number, notes and list price. Standard panels
                        ' repeat CatalogCode and take their price from sifdata.
                        If .Special.special Then
                            PrintLine(fileNumber, "MC=" & MC)
                            PrintLine(fileNumber, "SN=" & .Special.sPartnumber)
                            PrintLine(fileNumber, "NE=" & .Special.sReportNote)
                            PrintLine(fileNumber, "NL=" & .Special.sSIFNote)
                            PrintLine(fileNumber, "PL=" & .Special.sListPrice)
                        Else
                            PrintLine(fileNumber, "MC=" & CatalogCode)
                            PrintLine(fileNumber, "PL=" & .sifdata.PL)
                        End If
                        PrintLine(fileNumber, "PZ=" & .sifdata.PZ)


                        ' Options are written as ON/OD pairs, group by group. Group y contributes
                        ' FrameON_Level(y) pairs, so GTable_Counter = 0 writes none.
                        If .GTable_Counter > 0 Then
                            For y As Integer = 1 To .GTable_Counter
                                For ix = 1 To .FrameON_Level(y)
                                    PrintLine(fileNumber, "ON=" & .sifdata.ONs(y, ix))
                                    PrintLine(fileNumber, "OD=" & .sifdata.ODs(y, ix))
                                Next ix
                            Next y
                        End If
                        PrintLine(fileNumber, "")
                    End With
                End If
            Next iy
            ' The tile slots are indices 0 to 14, matching the range scanned by the baseboard
            ' checks below.
            For iz = 0 To 14
                With cTile(iz) 'Tile structure
                    If .Placed = True Then
                        ' Open back, glazed back and architectural glazed back tiles are never
                        ' written as products, even when placed.
                        If Not .Type = TSTPAD.TileTypes.Open_Back And Not .Type = TSTPAD.TileTypes.Glazed_Back And Not .Type = TSTPAD.TileTypes.Architectural_Glazed_Back Then

                            'PN = Part Number
                            PrintLine(fileNumber, "PN=" & FindPartNumber_Full(.PartNumber, thePPTSTPAD))
                            'MC = Manufacturer Code
                            PrintLine(fileNumber, "MC=" & CatalogCode)

                            PrintLine(fileNumber, "QT=1")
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
                            'Option Groups
                            If cTile(iz).GTable_Counter > 0 Then

                                For ix = 1 To .GTable_Counter
                                    ' iy is reused as the inner option index here. Its value from
                                    ' the panel loop is no longer read after that loop ends.
                                    For iy = 1 To .TileON_Level(ix)
                                        PrintLine(fileNumber, "ON=" & .sifData.ONs(ix, iy))
                                        PrintLine(fileNumber, "OD=" & .sifData.ODs(ix, iy))
                                    Next iy
                                Next ix
                            End If
                            PrintLine(fileNumber, "")
                        End If
                    End If

                End With
            Next iz


            ' The top trim product block follows the tiles only when a trim other than N is
            ' selected. Here QT comes after the price lines, while in panel and tile blocks it
            ' comes before them.
            If cPanel(0).TopTrim <> cTALNEDORPanel.TopTrims.N Then
                PrintLine(fileNumber, "PN=" & mPanelInfo.FindPartNumber_TopTrim(cPanel(0).TopTrim, theWidth))

                If cPanel(0).SpecialTopTrim.special Then
                    PrintLine(fileNumber, "MC=" & MC)
                    PrintLine(fileNumber, "SN=" & cPanel(0).SpecialTopTrim.sPartnumber)
                    PrintLine(fileNumber, "NE=" & cPanel(0).SpecialTopTrim.sReportNote)
                    PrintLine(fileNumber, "NL=" & cPanel(0).SpecialTopTrim.sSIFNote)
                    PrintLine(fileNumber, "PL=" & cPanel(0).SpecialTopTrim.sListPrice)
                Else
                    PrintLine(fileNumber, "MC=" & CatalogCode)
                    PrintLine(fileNumber, "PL=" & cPanel(0).sifdata.PL)
                End If
                PrintLine(fileNumber, "QT=1")
                ' The trim's PZ and option pairs come from TopTrimOption rather than from the
                ' panel's sifdata. The non-special price on the line above, however, comes from
                ' cPanel(0).sifdata.
                PrintLine(fileNumber, "PZ=" & cPanel(0).TopTrimOption.PZ)
                If cPanel(0).TopTrim_Gtable_Counter > 0 Then
                    For y As Integer = 1 To cPanel(0).TopTrim_Gtable_Counter
                        For iy = 1 To cPanel(0).TopTrimON_Level(y)
                            PrintLine(fileNumber, "ON=" & cPanel(0).TopTrimOption.ONs(y, iy))
                            PrintLine(fileNumber, "OD=" & cPanel(0).TopTrimOption.ODs(y, iy))
                        Next iy
                    Next y
                End If
            End If
            FileClose(fileNumber)

        Catch ex As Exception
            ' The file is closed in the error path as well, so the file number is released before
            ' the message box appears.
            FileClose(fileNumber)
            MsgBox(ex.Message & ex.ToString, MsgBoxStyle.Information, "Saving File")
            Save_TYP_Parts = False
            Exit Function
        End Try
        Return True
    End Function


    ''' <summary>
    ''' Returns True at the first placed BaseBoard tile on the PanelOutside side. If no tile
    ''' matches, the function ends without a Return and yields the Boolean default, False.
    ''' </summary>
    Private Function BaseboardPlacedOutside() As Boolean
        For i As Integer = 0 To 14
            If cTile(i).Placed = True Then
                If cTile(i).Type = TSTPAD.TileTypes.BaseBoard Then
                    If cTile(i).PanelLocation = TSTPAD.PanelLocations.PanelOutside Then
                        Return True
                    End If
                End If

            End If
        Next i
    End Function

    Private Function BaseboardPlacedInside() As Boolean
        For ix As Integer = 0 To 14
            ' And evaluates both conditions, unlike AndAlso. A tile counts only when it is placed
            ' and on the PanelInside side, and the type check comes second. As with the outside
            ' check, the result is False when nothing matches.
            If cTile(ix).Placed = True And cTile(ix).PanelLocation = TSTPAD.PanelLocations.PanelInside Then
                If cTile(ix).Type = TSTPAD.TileTypes.BaseBoard Then
                    Return True
                End If
            End If
        Next ix

    End Function

#End Region

End Class
