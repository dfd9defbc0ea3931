Module mPrint

    ''' <summary>
    ''' Rebuilds entry m from cPanel and cTile, adding rows in a fixed order: top trim first, then
    ''' panels 3 down to 0, then tiles 0 to 14. ReDim Preserve on the outer array sets its upper
    ''' bound to m, so any entries above m are dropped.
    ''' </summary>
    Private Sub SetupPanelOptionStructure(ByVal m As Integer)

        '   16 = 10 + 6
        '10 = Top
        'tile veritcal indexing =1 th oru 9
        '9 + 6 (panels) = 15
        'if = 15 > then put in index = 16

        Dim p, o, n, o2, i, k As Integer
        ' Starts at -1 so the first increment gives row 0. The same counter runs across all three
        ' sources, so their rows follow each other without gaps.
        Dim ItemIndex As Integer = -1
        ReDim Preserve PanelOptionPreview(m)
        PanelOptionPreview(m) = New PanelOptionPreviewType

        ' Both conditions are always evaluated because And does not short-circuit. The top trim
        ' gets a row only when it has table entries and its trim is not N.
        If cPanel(0).TopTrim_Gtable_Counter > 0 And cPanel(0).TopTrim <> cTLEPanel.PanelTopTrim.N Then

            ItemIndex += 1
            ' Every new row grows all six parallel arrays by one slot so they keep the same
            ' length. Growing only some of them would make a later index go out of range.
            ReDim Preserve PanelOptionPreview(m)
            ReDim Preserve PanelOptionPreview(m).Side(ItemIndex)
            ReDim Preserve PanelOptionPreview(m).PN(ItemIndex)
            ReDim Preserve PanelOptionPreview(m).OC(ItemIndex)
            ReDim Preserve PanelOptionPreview(m).OD(ItemIndex)
            ReDim Preserve PanelOptionPreview(m).UL(ItemIndex)
            ReDim Preserve PanelOptionPreview(m).IndexLevel(ItemIndex)


            k = m

            PanelOptionPreview(k).PN(ItemIndex) = cPanel(0).TopTrimPartnumber
            PanelOptionPreview(k).Side(ItemIndex) = " "
            PanelOptionPreview(k).IndexLevel(ItemIndex) = 10

            ' Each option becomes one line in OC, OD and UL, joined by NewLine, so line n of the
            ' three columns describes the same option. For example, codes A then B give "A" &
            ' NewLine & "B". An empty value leaves the text empty, so the next value starts it
            ' without a leading break.
            For n = 1 To cPanel(0).TopTrim_Gtable_Counter
                For o = 1 To cPanel(0).TopTrimON_Level(n)
                    If PanelOptionPreview(k).OC(ItemIndex) = "" Then
                        PanelOptionPreview(k).OC(ItemIndex) = cPanel(0).TopTrimOption.ONs(n, o)
                    Else
                        PanelOptionPreview(k).OC(ItemIndex) = PanelOptionPreview(k).OC(ItemIndex) & Environment.NewLine & cPanel(0).TopTrimOption.ONs(n, o)
                    End If

                    If PanelOptionPreview(k).OD(ItemIndex) = "" Then
                        PanelOptionPreview(k).OD(ItemIndex) = cPanel(0).TopTrimOption.ODs(n, o)
                    Else
                        PanelOptionPreview(k).OD(ItemIndex) = PanelOptionPreview(k).OD(ItemIndex) & Environment.NewLine & cPanel(0).TopTrimOption.ODs(n, o)
                    End If

                    If PanelOptionPreview(k).UL(ItemIndex) = "" Then
                        PanelOptionPreview(k).UL(ItemIndex) = cPanel(0).TopTrimOption.OLs(n, o)
                    Else
                        PanelOptionPreview(k).UL(ItemIndex) = PanelOptionPreview(k).UL(ItemIndex) & Environment.NewLine & cPanel(0).TopTrimOption.OLs(n, o)
                    End If
                Next
            Next

        End If

        'CAPS
        For p = 3 To 0 Step -1
            ' with is at index 3
            If cPanel(p).Visible = True AndAlso cPanel(p).GTable_Counter > 0 Then
                ItemIndex += 1
                ReDim Preserve PanelOptionPreview(m)
                ReDim Preserve PanelOptionPreview(m).Side(ItemIndex)
                ReDim Preserve PanelOptionPreview(m).PN(ItemIndex)
                ReDim Preserve PanelOptionPreview(m).OC(ItemIndex)
                ReDim Preserve PanelOptionPreview(m).OD(ItemIndex)
                ReDim Preserve PanelOptionPreview(m).UL(ItemIndex)
                ReDim Preserve PanelOptionPreview(m).IndexLevel(ItemIndex)
                k = m

                PanelOptionPreview(k).PN(ItemIndex) = cPanel(p).PartNumber
                PanelOptionPreview(k).Side(ItemIndex) = " "
                PanelOptionPreview(k).IndexLevel(ItemIndex) = p + 6

                For n = 1 To cPanel(p).GTable_Counter
                    For o = 1 To cPanel(p).FrameON_Level(n)

                        ' An option with an empty code is skipped together with its description
                        ' and label, so the three columns stay aligned. Top trim and tile options
                        ' are added even when empty.
                        If cPanel(p).sifData.ONs(n, o) <> "" Then

                            If PanelOptionPreview(k).OC(ItemIndex) = "" Then
                                PanelOptionPreview(k).OC(ItemIndex) = cPanel(p).sifData.ONs(n, o)
                            Else
                                PanelOptionPreview(k).OC(ItemIndex) = PanelOptionPreview(k).OC(ItemIndex) & Environment.NewLine & cPanel(p).sifData.ONs(n, o)
                            End If

                            If PanelOptionPreview(k).OD(ItemIndex) = "" Then
                                PanelOptionPreview(k).OD(ItemIndex) = cPanel(p).sifData.ODs(n, o)
                            Else
                                PanelOptionPreview(k).OD(ItemIndex) = PanelOptionPreview(k).OD(ItemIndex) & Environment.NewLine & cPanel(p).sifData.ODs(n, o)
                            End If

                            If PanelOptionPreview(k).UL(ItemIndex) = "" Then
                                PanelOptionPreview(k).UL(ItemIndex) = cPanel(p).sifData.OLs(n, o)
                            Else
                                PanelOptionPreview(k).UL(ItemIndex) = PanelOptionPreview(k).UL(ItemIndex) & Environment.NewLine & cPanel(p).sifData.OLs(n, o)
                            End If
                        End If

                    Next
                Next
            End If
        Next


        ' Covers the fixed range of tiles 0 to 14. A tile adds a row only if it is placed, has
        ' table entries and is not one of the glazed back types listed.
        For o = 0 To 14
            With cTile(o)

                If .Placed = True AndAlso _
                    (.Type <> TLEPAD.TileTypes.Architectural_Glazed_Corridor_Back _
                    And .Type <> TLEPAD.TileTypes.Architectural_Glazed_Back _
                    And .Type <> TLEPAD.TileTypes.Double_Architectural_Glazed_Back _
                    And .Type <> TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor_Back _
                    And .Type <> TLEPAD.TileTypes.Double_Glazed_Back _
                    And .Type <> TLEPAD.TileTypes.Double_Glaze_Corridor_Back _
                    And .Type <> TLEPAD.TileTypes.Glazed_Back _
                    And .Type <> TLEPAD.TileTypes.Glazed_Corridor_Back) _
                    AndAlso .GTable_Counter > 0 Then
                    ItemIndex += 1

                    ReDim Preserve PanelOptionPreview(m)
                    ReDim Preserve PanelOptionPreview(m).Side(ItemIndex)
                    ReDim Preserve PanelOptionPreview(m).PN(ItemIndex)
                    ReDim Preserve PanelOptionPreview(m).OC(ItemIndex)
                    ReDim Preserve PanelOptionPreview(m).OD(ItemIndex)
                    ReDim Preserve PanelOptionPreview(m).UL(ItemIndex)
                    ReDim Preserve PanelOptionPreview(m).IndexLevel(ItemIndex)

                    PanelOptionPreview(m).PN(ItemIndex) = .PartNumber
                    ' Unlike trim and panel rows, whose side is a single space, tile rows carry a
                    ' side text from the tile's panel location.
                    PanelOptionPreview(m).Side(ItemIndex) = ConvertTileLocation_Str(.PanelLocation)
                    PanelOptionPreview(m).IndexLevel(ItemIndex) = .VeritcalPosition
                    For n = 1 To .GTable_Counter
                        For o2 = 1 To .TileON_Level(n)

                            If PanelOptionPreview(m).OC(ItemIndex) = "" Then
                                PanelOptionPreview(m).OC(ItemIndex) = .sifData.ONs(n, o2)
                            Else
                                PanelOptionPreview(m).OC(ItemIndex) = PanelOptionPreview(m).OC(ItemIndex) & Environment.NewLine & .sifData.ONs(n, o2)
                            End If

                            If PanelOptionPreview(m).OD(ItemIndex) = "" Then
                                PanelOptionPreview(m).OD(ItemIndex) = .sifData.ODs(n, o2)
                            Else
                                PanelOptionPreview(m).OD(ItemIndex) = PanelOptionPreview(m).OD(ItemIndex) & Environment.NewLine & .sifData.ODs(n, o2)
                            End If

                            If PanelOptionPreview(m).UL(ItemIndex) = "" Then
                                PanelOptionPreview(m).UL(ItemIndex) = .sifData.OLs(n, o2)
                            Else
                                PanelOptionPreview(m).UL(ItemIndex) = PanelOptionPreview(m).UL(ItemIndex) & Environment.NewLine & .sifData.OLs(n, o2)
                            End If

                        Next
                    Next
                End If
            End With
        Next

        PanelOptionPreview(m).ItemCount = ItemIndex

    End Sub

    Public Sub ShowPrintPreview(ByVal pnlIndex As Integer)



        Try
            Dim TempTileColorTextLabel_STR, TempTileColorTextTop_STR As String

            Dim i As Integer

            TempTileColorTextLabel_STR = ""
            TempTileColorTextTop_STR = ""

            ' Reads labels from 1 to pnlIndex. If pnlIndex is below 1 nothing is read and both
            ' strings stay empty.
            For i = 1 To pnlIndex
                ' The emptiness test is on the joined text, so leading empty labels are replaced
                ' rather than followed by a ";". They then take no part in the split count in
                ' GetColorText.
                If TempTileColorTextLabel_STR = "" Then
                    TempTileColorTextLabel_STR = TileColorTextLabel(i)
                    TempTileColorTextTop_STR = TileColorTextLabelTop(i)
                Else

                    TempTileColorTextLabel_STR = TempTileColorTextLabel_STR & ";" & TileColorTextLabel(i)
                    TempTileColorTextTop_STR = TempTileColorTextTop_STR & ";" & TileColorTextLabelTop(i)

                End If

            Next

            ' Any index error raised inside GetColorText by malformed text ends up in the Catch
            ' below and is shown to the user, not propagated.
            GetColorText(TempTileColorTextLabel_STR, TempTileColorTextTop_STR, pnlIndex)
        Catch xRptPreview As Exception

            MsgBox(xRptPreview.Message, MsgBoxStyle.Critical, "Preview - Error")

        End Try

        Exit Sub

    End Sub

    ''' <summary>
    ''' Splits colorText as panels separated by ";", each panel as "outside|inside" and each side as
    ''' comma-separated colors. For example, "R,G|B;W|K" with typeIndex 2 gives Outside(0,0,0)=R,
    ''' Outside(0,0,1)=G, Inside(0,1,0)=B, Outside(1,0,0)=W and Inside(1,1,0)=K. colorTextLabelTop
    ''' must have the same shape.
    ''' </summary>
    Private Sub GetColorText(ByVal colorText As String, ByVal colorTextLabelTop As String, ByVal typeIndex As Integer)
        Dim i, j As Integer
        Dim TempPanels_STR() As String

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Dim loopIndex As Integer = 9
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        ReDim TempPanels_STR(typeIndex - 1)

        Dim values() As String

        Dim arrtemp(1) As String
        Dim arrtempTop(typeIndex - 1) As String
        Dim arrtempTopPart(1) As String

        ' ReDim without Preserve clears all four arrays on every call, so slots left unused by
        ' this call are Nothing rather than holding values from an earlier call.
        ReDim OutsideColorTextLabel(typeIndex - 1, 1, loopIndex)
        ReDim OutsideColorTextTop(typeIndex - 1, 1, loopIndex)

        ReDim InsideColorTextLabel(typeIndex - 1, 1, loopIndex)
        ReDim InsideColorTextTop(typeIndex - 1, 1, loopIndex)

        If InStr(colorText, ";") > 0 Then
            'bigger then 0

            Dim arrT() As String
            Dim arrTT() As String
            arrT = Split(colorText, ";")
            arrTT = Split(colorTextLabelTop, ";")

            ' Needs at least typeIndex parts after the split, or arrT(i) throws. Extra parts are
            ' ignored.
            For i = 0 To typeIndex - 1

                TempPanels_STR(i) = arrT(i)
                arrtempTop(i) = arrTT(i)

            Next

        Else
            ' i is still 0 here, so text without ";" fills only panel 0.
            TempPanels_STR(i) = colorText
            arrtempTop(i) = colorTextLabelTop

        End If

        For i = 0 To typeIndex - 1

            ' Each panel text needs a "|" so that values(1) exists.
            values = Split(TempPanels_STR(i), "|")

            Dim tmtT() As String = Split(arrtempTop(i), "|")


            For j = 0 To 1

                arrtemp(j) = values(j)
                arrtempTopPart(j) = tmtT(j)

                Dim temp() As String = Split(arrtemp(j), ",")
                Dim tempTop() As String = Split(tmtT(j), ",")


                ' Split always returns a zero-based array, so StartArr is 0.
                Dim StartArr As Integer = temp.GetLowerBound(0)
                Dim EndArr As Integer = temp.GetUpperBound(0)

                If j = 0 Then
                    ' Outside
                    For Counter As Integer = StartArr To EndArr
                        ' Writes are bounded by the label's item count. The top text must
                        ' therefore have at least as many comma items on that side, and more than
                        ' ten items would exceed slot 9.
                        OutsideColorTextLabel(i, j, Counter) = temp(Counter)
                        OutsideColorTextTop(i, j, Counter) = tempTop(Counter)
                    Next
                Else
                    ' Inside
                    For Counter As Integer = StartArr To EndArr
                        InsideColorTextLabel(i, j, Counter) = temp(Counter)
                        InsideColorTextTop(i, j, Counter) = tempTop(Counter)
                    Next
                End If

            Next j


        Next i

    End Sub

End Module
