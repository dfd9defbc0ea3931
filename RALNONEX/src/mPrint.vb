Option Strict Off
Option Explicit On
''' <summary>
''' Builds the data the print preview draws from: one option record per call.
''' SetupPanelOptionStructure fills PanelOptionPreview(m) (mShared) from the two cPanel frames and the
''' placed outside tiles. It joins each item's option codes, descriptions and levels into
''' newline-separated text.
''' </summary>
Module mPrint
	
	''' <summary>
	''' Adds a row for each visible frame with option groups, then one for each placed outside tile
	''' with option groups. ReDim Preserve keeps what the record already holds, so a second call
	''' with the same m appends option lines to the existing text.
	''' </summary>
	Public Sub SetupPanelOptionStructure(ByVal m As Integer)
		Dim j, i, k As Integer
		Dim cp As Integer
        Dim InsertArrayCount As Integer 'Count of items inserted in the Array
        InsertArrayCount = 0
        Dim ARR_Index As Integer
        Dim firstLine As Boolean


        For i = 0 To 1
            If cPanel(i).Visible Then

                If cPanel(i).GTable_Counter > 0 Then
                    'IF  any item inserted in array earlier, increment count
                    If i > 0 Then
                        ' The slot follows the frame index, not the number of rows written: frame
                        ' 1 always lands in slot 1, so slot 0 stays empty when frame 0 is skipped.
                        InsertArrayCount = InsertArrayCount + 1
                    End If
                    ' ReDim Preserve sets the record array's last index to m and keeps the entries
                    ' below it; the member arrays are then grown to reach the current slot.
                    ReDim Preserve PanelOptionPreview(m)

                    ReDim Preserve PanelOptionPreview(m).PN(InsertArrayCount)
                    ReDim Preserve PanelOptionPreview(m).OC(InsertArrayCount)
                    ReDim Preserve PanelOptionPreview(m).OD(InsertArrayCount)
                    ReDim Preserve PanelOptionPreview(m).UL(InsertArrayCount)
                    ReDim Preserve PanelOptionPreview(m).Side(InsertArrayCount)
                    ReDim Preserve PanelOptionPreview(m).IndexLevel(InsertArrayCount)
                    ARR_Index = m
                    PanelOptionPreview(ARR_Index).PN(InsertArrayCount) = cPanel(i).PartNumber
                    PanelOptionPreview(ARR_Index).Side(InsertArrayCount) = " "
                    ' Frame rows get levels 10 and 11 and a blank side, while tile rows take the
                    ' tile's vertical position and location text.
                    PanelOptionPreview(ARR_Index).IndexLevel(InsertArrayCount) = i + 10

                    ' Empty option numbers are skipped, so a frame row lists only the options that
                    ' are set.
                    For j = 1 To cPanel(i).GTable_Counter
                        For k = 1 To cPanel(i).FrameON_Level(j)
                            If Not cPanel(i).sifData.ONs(j, k) = "" Then

                                ' Each later value goes on a new line, so line n of OC, OD and UL
                                ' describe the same option; options A1 then B2 give OC "A1" &
                                ' NewLine & "B2".
                                If PanelOptionPreview(ARR_Index).OC(InsertArrayCount) = "" Then
                                    PanelOptionPreview(ARR_Index).OC(InsertArrayCount) = cPanel(i).sifData.ONs(j, k)
                                Else
                                    PanelOptionPreview(ARR_Index).OC(InsertArrayCount) = PanelOptionPreview(ARR_Index).OC(InsertArrayCount) & Environment.NewLine & cPanel(i).sifData.ONs(j, k)
                                End If
                                If PanelOptionPreview(ARR_Index).OD(InsertArrayCount) = "" Then
                                    PanelOptionPreview(ARR_Index).OD(InsertArrayCount) = cPanel(i).sifData.ODs(j, k)
                                Else
                                    PanelOptionPreview(ARR_Index).OD(InsertArrayCount) = PanelOptionPreview(ARR_Index).OD(InsertArrayCount) & Environment.NewLine & cPanel(i).sifData.ODs(j, k)
                                End If
                                If PanelOptionPreview(ARR_Index).UL(InsertArrayCount) = "" Then
                                    PanelOptionPreview(ARR_Index).UL(InsertArrayCount) = cPanel(i).sifData.OLs(j, k)
                                Else
                                    PanelOptionPreview(ARR_Index).UL(InsertArrayCount) = PanelOptionPreview(ARR_Index).UL(InsertArrayCount) & Environment.NewLine & cPanel(i).sifData.OLs(j, k)
                                End If
                            End If
                        Next k
                    Next
                End If
            End If
        Next i

        For cp = 0 To 20
            With cTile(cp)
                If .Placed And .PanelLocation = RIEPAD.PanelLocations.PanelOutside Then
                    If .GTable_Counter > 0 Then
                        ' The counter is bumped before writing, so tiles follow the frame slots:
                        ' after two frame rows the first tile goes in slot 2, and with none it
                        ' goes in slot 1.
                        InsertArrayCount = InsertArrayCount + 1
                        ReDim Preserve PanelOptionPreview(m)
                        ReDim Preserve PanelOptionPreview(m).PN(InsertArrayCount)
                        ReDim Preserve PanelOptionPreview(m).OC(InsertArrayCount)
                        ReDim Preserve PanelOptionPreview(m).OD(InsertArrayCount)
                        ReDim Preserve PanelOptionPreview(m).UL(InsertArrayCount)
                        ReDim Preserve PanelOptionPreview(m).Side(InsertArrayCount)
                        ReDim Preserve PanelOptionPreview(m).IndexLevel(InsertArrayCount)
                        PanelOptionPreview(m).PN(InsertArrayCount) = .PartNumber
                        PanelOptionPreview(m).Side(InsertArrayCount) = ConvertTileLocation_Str(.PanelLocation)
                        PanelOptionPreview(m).IndexLevel(InsertArrayCount) = .VeritcalPosition


                        firstLine = (PanelOptionPreview(m).OC(InsertArrayCount) = "" And PanelOptionPreview(m).OD(InsertArrayCount) = "" And PanelOptionPreview(m).UL(InsertArrayCount) = "")
                        For j = 1 To .GTable_Counter
                            ' Unlike the frame loop, this one has no empty check, so every level
                            ' up to TileON_Level(j) adds a line.
                            For k = 1 To .TileON_Level(j)
                                If firstLine Then
                                    PanelOptionPreview(m).OC(InsertArrayCount) = .sifData.ONs(j, k)
                                Else
                                    PanelOptionPreview(m).OC(InsertArrayCount) = PanelOptionPreview(m).OC(InsertArrayCount) & Environment.NewLine & .sifData.ONs(j, k)
                                End If
                                If firstLine Then
                                    PanelOptionPreview(m).OD(InsertArrayCount) = .sifData.ODs(j, k)
                                Else
                                    PanelOptionPreview(m).OD(InsertArrayCount) = PanelOptionPreview(m).OD(InsertArrayCount) & Environment.NewLine & .sifData.ODs(j, k)
                                End If
                                If firstLine Then
                                    PanelOptionPreview(m).UL(InsertArrayCount) = .sifData.OLs(j, k)
                                Else
                                    PanelOptionPreview(m).UL(InsertArrayCount) = PanelOptionPreview(m).UL(InsertArrayCount) & Environment.NewLine & .sifData.OLs(j, k)
                                End If
                                firstLine = False
                            Next k
                        Next j

                    End If
                End If
            End With
        Next cp
		' Itemcount is the last slot index, not a row count: two frames and three tiles fill slots
		' 0 to 4 and give Itemcount 4.
		If PanelOptionPreview Is Nothing OrElse PanelOptionPreview.GetUpperBound(0) < m Then ReDim Preserve PanelOptionPreview(m)
		PanelOptionPreview(m).Itemcount = InsertArrayCount

	End Sub
	
End Module
