Friend Module mPrint
#Region "ENUMS"

#End Region

#Region "STRUCTURES"

#End Region

#Region "SUBROUTINES"

    Public Sub SetupPanelOptionStructure(ByVal m As Integer)

        Dim I As Integer = -1

        ' The top trim row needs both option records and a trim other than N. ReDim Preserve grows
        ' the outer array to m + 1 slots and each parallel array to I + 1 rows, keeping earlier
        ' entries.
        If cPanel(0).TopTrim_Gtable_Counter > 0 And cPanel(0).TopTrim <> cTOSPanel.TopTrims.N Then
            I = I + 1
            ReDim Preserve PanelOptionPreview(m)

            ReDim Preserve PanelOptionPreview(m).PN(I)
            ReDim Preserve PanelOptionPreview(m).OC(I)
            ReDim Preserve PanelOptionPreview(m).OD(I)
            ReDim Preserve PanelOptionPreview(m).UL(I)

            ReDim Preserve PanelOptionPreview(m).Side(I)
            ReDim Preserve PanelOptionPreview(m).IndexLevel(I)
            With PanelOptionPreview(m)
                .PN(I) = cPanel(0).TopTrimPartnumber
                .Side(I) = " "
                ' IndexLevel 10 marks the top trim row; panels use x + 6 and tiles use their
                ' vertical position.
                .IndexLevel(I) = 10
                ' Records and levels are read from index 1, not 0. Each entry's ONs, ODs and OLs
                ' values are appended as new lines of OC, OD and UL in the same row.
                For iRecord As Integer = 1 To cPanel(0).TopTrim_Gtable_Counter
                    For a As Integer = 1 To cPanel(0).TopTrimON_Level(iRecord)
                        With PanelOptionPreview(m)
                            ' A freshly grown slot is Nothing, which VB compares equal to "", so
                            ' the first value is stored without a leading new line.
                            If .OC(I) = "" Then
                                .OC(I) = cPanel(0).TopTrimOption.ONs(iRecord, a)
                            Else
                                .OC(I) = .OC(I) & Environment.NewLine & cPanel(0).TopTrimOption.ONs(iRecord, a)
                            End If

                            If .OD(I) = "" Then
                                .OD(I) = cPanel(0).TopTrimOption.ODs(iRecord, a)
                            Else
                                .OD(I) = .OD(I) & Environment.NewLine & cPanel(0).TopTrimOption.ODs(iRecord, a)
                            End If

                            If .UL(I) = "" Then
                                .UL(I) = cPanel(0).TopTrimOption.OLs(iRecord, a)
                            Else
                                .UL(I) = .UL(I) & Environment.NewLine & cPanel(0).TopTrimOption.OLs(iRecord, a)
                            End If
                        End With
                    Next
                Next
            End With
        End If

        For x As Integer = 0 To 4
            With cPanel(x)
                If .Visible AndAlso .GTable_Counter > 0 Then
                    I = I + 1
                    ReDim Preserve PanelOptionPreview(m)

                    ReDim Preserve PanelOptionPreview(m).PN(I)
                    ReDim Preserve PanelOptionPreview(m).OC(I)
                    ReDim Preserve PanelOptionPreview(m).OD(I)
                    ReDim Preserve PanelOptionPreview(m).UL(I)

                    ReDim Preserve PanelOptionPreview(m).Side(I)
                    ReDim Preserve PanelOptionPreview(m).IndexLevel(I)
                    With PanelOptionPreview(m)
                        .PN(I) = cPanel(x).PartNumber
                        .Side(I) = " "
                        .IndexLevel(I) = x + 6
                        For iRecord As Integer = 1 To cPanel(x).GTable_Counter
                            For a As Integer = 1 To cPanel(x).FrameON_Level(iRecord)
                                ' Unlike the top trim and tile loops, this loop skips any panel
                                ' entry whose ONs value is empty, so that entry's ODs and OLs text
                                ' is dropped too.
                                If cPanel(x).sifData.ONs(iRecord, a) <> "" Then
                                    If .OC(I) = "" Then
                                        .OC(I) = cPanel(x).sifData.ONs(iRecord, a)
                                    Else
                                        .OC(I) = .OC(I) & Environment.NewLine & cPanel(x).sifData.ONs(iRecord, a)
                                    End If

                                    If .OD(I) = "" Then
                                        .OD(I) = cPanel(x).sifData.ODs(iRecord, a)
                                    Else
                                        .OD(I) = .OD(I) & Environment.NewLine & cPanel(x).sifData.ODs(iRecord, a)
                                    End If

                                    If .UL(I) = "" Then
                                        .UL(I) = cPanel(x).sifData.OLs(iRecord, a)
                                    Else
                                        .UL(I) = .UL(I) & Environment.NewLine & cPanel(x).sifData.OLs(iRecord, a)
                                    End If
                                End If
                            Next
                        Next
                    End With
                End If
            End With
        Next

        'THE TILE PANELS 

        For y As Integer = 0 To 14
            With cTile(y)
                If .Placed Then
                    ' Tiles of the three back types never get a row, even when they have option
                    ' records.
                    If .Type <> TOSPAD.TileTypes.Glazed_Back And _
                                  .Type <> TOSPAD.TileTypes.Open_Back And _
                                  .Type <> TOSPAD.TileTypes.Architectural_Glazed_Back Then

                        If .GTable_Counter > 0 Then
                            I = I + 1
                            ReDim Preserve PanelOptionPreview(m)

                            ReDim Preserve PanelOptionPreview(m).PN(I)
                            ReDim Preserve PanelOptionPreview(m).OC(I)
                            ReDim Preserve PanelOptionPreview(m).OD(I)
                            ReDim Preserve PanelOptionPreview(m).UL(I)

                            ReDim Preserve PanelOptionPreview(m).Side(I)
                            ReDim Preserve PanelOptionPreview(m).IndexLevel(I)
                            With PanelOptionPreview(m)
                                .PN(I) = cTile(y).PartNumber
                                ' Tile rows carry a side text from
                                ' mTileInfo.ConvertTileLocation_Str, while trim and panel rows use
                                ' a single space.
                                .Side(I) = mTileInfo.ConvertTileLocation_Str(cTile(y).PanelLocation)
                                .IndexLevel(I) = cTile(y).VeritcalPosition
                                For iRecord As Integer = 1 To cTile(y).GTable_Counter
                                    For a As Integer = 1 To cTile(y).TileON_Level(iRecord)
                                        If .OC(I) = "" Then
                                            .OC(I) = cTile(y).sifData.ONs(iRecord, a)
                                        Else
                                            .OC(I) = .OC(I) & Environment.NewLine & cTile(y).sifData.ONs(iRecord, a)
                                        End If

                                        If .OD(I) = "" Then
                                            .OD(I) = cTile(y).sifData.ODs(iRecord, a)
                                        Else
                                            .OD(I) = .OD(I) & Environment.NewLine & cTile(y).sifData.ODs(iRecord, a)
                                        End If

                                        If .UL(I) = "" Then
                                            .UL(I) = cTile(y).sifData.OLs(iRecord, a)
                                        Else
                                            .UL(I) = .UL(I) & Environment.NewLine & cTile(y).sifData.OLs(iRecord, a)
                                        End If
                                    Next
                                Next
                            End With
                        End If
                    End If
                End If
            End With
        Next

        ' Stores the last row index, so the row count is ItemCount + 1. It stays -1 when no trim,
        ' panel or tile qualified.
        If PanelOptionPreview Is Nothing OrElse PanelOptionPreview.Length <= m Then
            ReDim Preserve PanelOptionPreview(m)
        End If
        PanelOptionPreview(m).ItemCount = I
    End Sub

    'Show print preview of the panel selected
    Public Sub ShowPrintPreview(ByVal pnlIndex As Integer)
        Dim ctp As String
        Dim ctplt As String
        Dim j As Integer
        Try
            ctp = ""
            ctplt = ""
            ' Joins TileColorTextLabel and TileColorTextLabelTop entries 1 to pnlIndex with ";" in
            ' matching order, so entries "A" and "B" give "A;B". GetColorText later splits them
            ' back by position.
            For j = 1 To pnlIndex
                If ctp = "" Then
                    ctp = TileColorTextLabel(j)
                    ctplt = TileColorTextLabelTop(j)
                Else
                    ctp = ctp & ";" & TileColorTextLabel(j)
                    ctplt = ctplt & ";" & TileColorTextLabelTop(j)
                End If
            Next
            GetColorText(ctp, ctplt, pnlIndex)
        Catch ex As Exception
            ' Any error from building or splitting the colour text, such as an entry with too few
            ' parts, is shown in a message box instead of being raised.
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Print Preview - Error")
        End Try
    End Sub

    'Populate TileColorText() 
    Private Sub GetColorText(ByVal colorText As String, ByVal colorTextLabelTop As String, ByVal typeIndex As Integer)
        Dim temp(1) As String
        Dim i, cnt As Integer
        Dim lowerBound, upperBound, j As Integer
        Dim temp2(1) As String
        Dim templabeltext(), templabeltop(), frontback() As String
        Dim templabeltext1(), templabeltop1() As String
        Dim tempsplittext(), tempsplittop() As String

        ' cnt fixes the third bound at 9, so each side holds at most ten comma-separated items,
        ' and an eleventh raises an out-of-range error. Each ReDim also discards the earlier
        ' contents of the four shared arrays.
        cnt = 9
        ReDim templabeltext(typeIndex - 1), templabeltop(typeIndex - 1)
        ReDim OutsideColorTextLabel(typeIndex - 1, 1, cnt)
        ReDim OutsideColorTextTop(typeIndex - 1, 1, cnt)
        ReDim InsideColorTextLabel(typeIndex - 1, 1, cnt)
        ReDim InsideColorTextTop(typeIndex - 1, 1, cnt)
        ' With several panels, the joined text is split back into one entry per panel. With no
        ' ";", the single entry goes to index 0, because i still holds its initial 0.
        If InStr(colorText, ";") > 0 Then
            templabeltext1 = Split(colorText, ";")
            templabeltop1 = Split(colorTextLabelTop, ";")
            For i = 0 To typeIndex - 1
                templabeltext(i) = templabeltext1(i)
                templabeltop(i) = templabeltop1(i)
            Next
        Else
            templabeltext(i) = colorText
            templabeltop(i) = colorTextLabelTop
        End If

        For i = 0 To typeIndex - 1
            ' Each entry must hold front and back parts split by "|": part 0 goes to the Outside
            ' arrays and part 1 to the Inside arrays. templabeltext1 is reused here for the top
            ' text's parts.
            frontback = Split(templabeltext(i), "|")
            templabeltext1 = Split(templabeltop(i), "|")
            j = 0
            Do While j < 2
                temp(j) = frontback(j)
                temp2(j) = templabeltext1(j)
                ' Label and top text are split on "," and read with the same index, so the top
                ' text needs at least as many items as the label text in each part. For example,
                ' "Red,Blue|Grey" sets OutsideColorTextLabel(0,0,0) to "Red", (0,0,1) to "Blue"
                ' and InsideColorTextLabel(0,1,0) to "Grey".
                tempsplittext = Split(temp(j), ",")
                tempsplittop = Split(temp2(j), ",")
                lowerBound = LBound(tempsplittext)
                upperBound = UBound(tempsplittext)
                If j = 0 Then
                    For self As Integer = lowerBound To upperBound
                        OutsideColorTextLabel(i, j, self) = tempsplittext(self)
                        OutsideColorTextTop(i, j, self) = tempsplittop(self)
                    Next
                Else
                    For self As Integer = lowerBound To upperBound
                        InsideColorTextLabel(i, j, self) = tempsplittext(self)
                        InsideColorTextTop(i, j, self) = tempsplittop(self)
                    Next
                End If
                j = j + 1
            Loop
        Next
    End Sub

#End Region

#Region "FUNCTIONS"


#End Region

End Module
