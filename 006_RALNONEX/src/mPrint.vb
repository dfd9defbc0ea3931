Option Strict Off
Option Explicit On
''' <summary>
''' Builds the data the print preview draws from: one option record per call and the color text
''' labels for each panel. SetupPanelOptionStructure fills PanelOptionPreview(m) from the two cPanel
''' frames and the placed outside tiles. It joins each item's option codes, descriptions and levels
''' into newline-separated text. ShowPrintPreview joins the tile color label strings for panels 1 to
''' pnlIndex and hands them to GetColorText, which splits them into the four module-level label
''' arrays. Those arrays are rebuilt from scratch on every call.
''' </summary>
Module mPrint
	''' <summary>
	''' Indexed as (entry, side, item), where item runs 0 to 9; GetColorText fills only side 0 of
	''' the Outside arrays and only side 1 of the Inside arrays.
	''' </summary>
	Public InsideColorTextLabel(,,) As String
	Public OutsideColorTextLabel(,,) As String
	Public InsideColorTextTop(,,) As String
	Public OutsideColorTextTop(,,) As String
	Public PanelTypeDocument() As System.Drawing.Bitmap
	Public CurrentPage As Integer
	''' <summary>
	''' PN, OC, OD, UL, Side and IndexLevel are parallel arrays: slot n of each describes the same
	''' frame or tile, and OC, OD and UL hold one line per option.
	''' </summary>
	Public Structure PanelOptionPreviewType
		Dim Itemcount As Integer
		Dim PN() As String
		Dim OC() As String
		Dim OD() As String
		Dim UL() As String
        Dim Side() As String
        Dim IndexLevel() As Integer
    End Structure
	Public PanelOptionPreview() As PanelOptionPreviewType
	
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


                        For j = 1 To .GTable_Counter
                            ' Unlike the frame loop, this one has no empty check, so every level
                            ' up to TileON_Level(j) adds a line.
                            For k = 1 To .TileON_Level(j)
                                If PanelOptionPreview(m).OC(InsertArrayCount) = "" Then
                                    PanelOptionPreview(m).OC(InsertArrayCount) = .sifData.ONs(j, k)
                                Else
                                    PanelOptionPreview(m).OC(InsertArrayCount) = PanelOptionPreview(m).OC(InsertArrayCount) & Environment.NewLine & .sifData.ONs(j, k)
                                End If
                                If PanelOptionPreview(m).OD(InsertArrayCount) = "" Then
                                    PanelOptionPreview(m).OD(InsertArrayCount) = .sifData.ODs(j, k)
                                Else
                                    PanelOptionPreview(m).OD(InsertArrayCount) = PanelOptionPreview(m).OD(InsertArrayCount) & Environment.NewLine & .sifData.ODs(j, k)
                                End If
                                If PanelOptionPreview(m).UL(InsertArrayCount) = "" Then
                                    PanelOptionPreview(m).UL(InsertArrayCount) = .sifData.OLs(j, k)
                                Else
                                    PanelOptionPreview(m).UL(InsertArrayCount) = PanelOptionPreview(m).UL(InsertArrayCount) & Environment.NewLine & .sifData.OLs(j, k)
                                End If
                            Next k
                        Next j

                    End If
                End If
            End With
        Next cp
		' Itemcount is the last slot index, not a row count: two frames and three tiles fill slots
		' 0 to 4 and give Itemcount 4.
		PanelOptionPreview(m).Itemcount = InsertArrayCount

	End Sub
	
	''' <summary>
	''' Joins labels 1 to pnlIndex with ';', so "R,G|B" and "W|X" give "R,G|B;W|X". Any exception,
	''' including one from a malformed label, ends in a message box and is not rethrown.
	''' </summary>
	Public Sub ShowPrintPreview(ByVal pnlIndex As Integer)
		Dim nCount As Integer
		Dim Data1 As String
		Dim Data2 As String
		Dim ErrExport As Exception
		
		Try
			
			Data1 = ""
			Data2 = ""
			Dim initialvalue1 As Integer = 1
			Dim finalvalue1 As Integer = pnlIndex
			
			For nCount = initialvalue1 To finalvalue1
				If Data1 = "" Then
					Data1 = TileColorTextLabel(nCount)
					Data2 = TileColorTextLabelTop(nCount)
				Else
					Data1 = Data1 & ";" & TileColorTextLabel(nCount)
					Data2 = Data2 & ";" & TileColorTextLabelTop(nCount)
					
				End If
			Next nCount
			GetColorText(Data1, Data2, pnlIndex)
			
			
		Catch ErrExport
			MsgBox(ErrExport.Message, MsgBoxStyle.Critical, "Print Preview - Error")
		End Try
	End Sub
	
    ''' <summary>
    ''' Each entry is an outside part and an inside part separated by '|', each a comma list of at
    ''' most ten items. The top text needs at least as many items per part as the label text;
    ''' otherwise an index error is raised.
    ''' </summary>
    Private Sub GetColorText(ByVal colorText As String, ByVal colorTextLabelTop As String, ByVal typeIndex As Integer)
        Dim Label(1) As String
        Dim lc As Integer
        Dim PanelData() As String
        Dim PanelLine() As String
        Dim ItemData() As String
        Dim ItemLine() As String
        Dim j As Integer
        Dim y As Integer = 0
        Dim x As Integer = 0
        Dim SplitData() As String
        Dim PNData() As String
        Dim NewLine() As String
        Dim NewData() As String
        Dim LabelTop(1) As String
        Dim UpperBound As Integer
        Dim k As Integer

        lc = 9
        ReDim NewLine(typeIndex - 1)
        ReDim NewData(typeIndex - 1)

        ReDim OutsideColorTextLabel(typeIndex - 1, 1, lc)
        ReDim OutsideColorTextTop(typeIndex - 1, 1, lc)
        ReDim InsideColorTextLabel(typeIndex - 1, 1, lc)
        ReDim InsideColorTextTop(typeIndex - 1, 1, lc)

        ' Without ';' the whole text is one entry stored at index 0. With ';' the first typeIndex
        ' pieces are taken, and fewer pieces than that raise an index error.
        If InStr(colorText, ";") > 0 Then
            SplitData = Split(colorText, ";")
            PNData = Split(colorTextLabelTop, ";")

            For y = 0 To typeIndex - 1
                NewLine(y) = SplitData(y)
                NewData(y) = PNData(y)
            Next y
        Else
            NewLine(y) = colorText
            NewData(y) = colorTextLabelTop
        End If

        For y = 0 To typeIndex - 1
            PanelData = Split(NewLine(y), "|")
            PanelLine = Split(NewData(y), "|")

            ' For "R,G|B", OutsideColorTextLabel(y,0,0) is "R" and (y,0,1) is "G", while
            ' InsideColorTextLabel(y,1,0) is "B".
            For j = 0 To 1
                Label(j) = PanelData(j)
                LabelTop(j) = PanelLine(j)
                ItemData = Split(Label(j), ",")
                ItemLine = Split(PanelLine(j), ",")
                x = ItemData.GetLowerBound(0)
                UpperBound = ItemData.GetUpperBound(0)
                If j = 0 Then
                    For k = x To UpperBound
                        OutsideColorTextLabel(y, j, k) = ItemData(k)
                        OutsideColorTextTop(y, j, k) = ItemLine(k)
                    Next k
                Else
                    For k = x To UpperBound
                        InsideColorTextLabel(y, j, k) = ItemData(k)
                        InsideColorTextTop(y, j, k) = ItemLine(k)
                    Next k
                End If
            Next j
        Next y
    End Sub
End Module
