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
        PanelOptionPreview(m).ItemCount = I
    End Sub

#End Region

#Region "FUNCTIONS"


#End Region

End Module
