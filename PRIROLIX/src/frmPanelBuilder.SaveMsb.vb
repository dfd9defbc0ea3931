Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class frmPanelBuilder
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' SaveFiles calls this after the PTY save succeeds. It writes one [Global] section and then
    ''' numbered [Sym_n] sections in pairs for each usable width: the odd index is the 2D symbol and
    ''' the even index is the 3D symbol. The 2D symbols also get eleven [Attr_n_k] sections. All
    ''' output goes through file number 1.
    ''' </summary>
    Private Sub Save_MSB(ByVal FilePath As String)
        'Subroutine to save 3D Max symbol file for new panel type
        
        Dim wLoop, TileNumber As Integer
        Dim PDepth As Double
        Dim PanelToUse As Integer
        Dim NC As Short
        Dim StartTC As Integer
        Dim NumAttr As Short
        Dim CK As Short
        Dim TileCounter, i, i2 As Integer
        Dim NumbLines As Integer
        Dim TextX, TextY, TextZ As Short
        Dim tempWH As String '<<< to determine 2D/3D
        Dim attrX, attrV, attrT, attrP, tempText As String '<<< SIF file use build Attr table in 2D symbol

        Dim w As Integer

        Try
            ' This must run before the 3D tile loop, which reads the inside and outside arrays.
            ' Without it, that loop would use whatever a previous call left there.
            FindInsideOutsideTiles()

            ' An empty path stops the save before anything is deleted or opened.
            If FilePath = "" Then
                MsgBox("No file path specified to save to.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "  No Save Path Specified")
                Exit Sub
            End If

            ' delete the file if it exists
            If System.IO.File.Exists(FilePath) Then Kill(FilePath)

            ' make sure the file is not already open
            FileClose(1)

            ' File number 1 was freed just above. Every PrintLine in this sub writes to it.
            FileOpen(1, FilePath, OpenMode.Output)

            ' Calculate number of panel configurations for this panel type table
            StartTC = 0
            ' Counts how many of the eight candidate widths (18, 24, ..., 60) WidthOK accepts. A
            ' special panel always yields exactly one width. Example: if widths 24 through 48
            ' pass, StartTC = 5.
            If Not mSelriliaSpecials.MakeSpecial Then

                ' put the panel twice for 2D and 3D
                For wLoop = 18 To 60 Step 6
                    If WidthOK(wLoop) Then StartTC = StartTC + 1
                Next wLoop

            Else
                StartTC = 1
            End If


            ' Each width gets a 2D and a 3D symbol. With StartTC = 5 that gives 10 symbols. With
            ' no accepted width it gives 0, so only [Global] is written.
            NumbLines = StartTC * 2

            ' The first pass starts at the smallest accepted width. For special panels,
            ' makeSpecialWidth supplies the one width used.
            If Not mSelriliaSpecials.MakeSpecial Then
                ' use the lightest weight configuration as the default
                For wLoop = 18 To 60 Step 6
                    If WidthOK(wLoop) Then
                        PanelToUse = wLoop
                        Exit For
                    End If
                Next wLoop
            Else
                PanelToUse = mSelriliaSpecials.makeSpecialWidth()
            End If

            ' The depth is fixed at 3. It feeds PD=, the second W2 coordinate and the attribute
            ' text placement.
            PDepth = 3

            'print block to symbol for 2D and 3D
            '1. Global block
            PrintLine(1, "[Global]")
            ' NumSym is set to NumbLines. Sym sections are written only while WidthOK accepts the
            ' current width.
            PrintLine(1, "NumSym=" & NumbLines)
            PrintLine(1, "IF=" + CatalogCode)

            PrintLine(1, "TY=" + Trim(strPanelTypeName))

            PrintLine(1, "MF=BELTARA")
            PrintLine(1, "SS= ")
            PrintLine(1, "SL=-TTSMT.SYL")

            'symbol index start from 1
            For TileCounter = 1 To NumbLines
                ' The symbol index names both the Sym section and its Attr sections, for example
                ' [Sym_3] and [Attr_3_1] through [Attr_3_11].
                TileNumber = TileCounter 'Symbol Index

                'Main block here
                If TileCounter = 1 Or TileCounter = 3 Or TileCounter = 5 Or TileCounter = 7 Or TileCounter = 9 Or TileCounter = 11 Or TileCounter = 13 Or TileCounter = 15 Then
                    tempWH = "2D"
                    ' Component2D and Component3D supply the NumComp value. Each component written
                    ' below advances i, one slot per component.
                    NC = Component2D()
                    ' The count of 11 matches the CK loop that writes the Attr sections for 2D
                    ' symbols. 3D symbols declare none and get none.
                    NumAttr = 11
                Else
                    tempWH = "3D"
                    NC = Component3D()  'moved this code -> for sychronizing the number of components in 2D and 3D
                    NumAttr = 0 'no attr for 3D
                End If

                'Write out Sym sections
                If Not mSelriliaSpecials.MakeSpecial Then
                    Do While Not WidthOK(PanelToUse) And PanelToUse < 60
                        PanelToUse = PanelToUse + 6
                    Loop
                End If
                If WidthOK(PanelToUse) Then

                    'Find total number of insert and attribute present in the current configuration
                    PrintLine(1, "")
                    ' For standard panels a rejected width is first moved up to the next accepted
                    ' one. If WidthOK still rejects PanelToUse, no section is written for this index.
                    PrintLine(1, "[Sym_" & TileNumber & "]")
                    PrintLine(1, "NumComp=" & NC)
                    PrintLine(1, "NumAttr=" & NumAttr)
                    PrintLine(1, "ST=" + tempWH.Substring(0)) ' << 3D or 2D
                    PrintLine(1, "PW=" & PanelToUse)
                    PrintLine(1, "PD=" & PDepth)

                    'TSMW
                    PrintLine(1, "W1=-6,-6")
                    ' Example: at width 24 this writes "W2=30,18", which is 24 + 6 and 3 + 15. W1
                    ' is always -6,-6.
                    PrintLine(1, "W2=" & CStr(PanelToUse + 6) & "," & CStr(PDepth + 15))

                    ' The block name is the width followed by the trimmed type name. The 3D symbol
                    ' adds "-3". Example: width 24 and type "T1" give "24T1" and "24T1-3".
                    If tempWH = "2D" Then
                        'TSMW -> BL= insert before
                        PrintLine(1, "BL=" & PanelToUse.ToString + Trim(strPanelTypeName))
                    Else
                        'TSMW -> BL= insert before
                        PrintLine(1, "BL=" & PanelToUse.ToString + Trim(strPanelTypeName) + "-3")
                    End If

                    PrintLine(1, "IP=" & "0,0,0")

                    If tempWH = "2D" Then
                        'Populate Table data into each block
                        '2D symbol logix
                        '1. Panel
                        If cPanel(0).Type <> cTSTPanel.PanelTypes.PT_None Or cPanel(0).Visible = True Then
                            ' i numbers the components within this symbol. It starts at 1 when
                            ' there is a base panel and at 0 otherwise. Because the test uses Or,
                            ' a visible panel of type PT_None still takes slot 1, even though no
                            ' Case writes it.
                            i = 1
                            ' Raceway variants are written under the symbol name of their plain
                            ' type.
                            Select Case cPanel(0).Type
                                Case cTSTPanel.PanelTypes.Modular_Panel, cTSTPanel.PanelTypes.Modular_Panel_Raceway
                                    WriteSymbol_2D(i, TileNumber, PanelToUse, "Modular Panel", Symbol2DName(PanelToUse, cTSTPanel.PanelTypes.Modular_Panel), "Panel_201-001")
                                Case cTSTPanel.PanelTypes.Super_Panel, cTSTPanel.PanelTypes.Super_Panel_Raceway
                                    WriteSymbol_2D(i, TileNumber, PanelToUse, "Super Panel", Symbol2DName(PanelToUse, cTSTPanel.PanelTypes.Super_Panel), "Panel_201-001")
                                Case cTSTPanel.PanelTypes.Door_Panel
                                    WriteSymbol_2D(i, TileNumber, PanelToUse, "Door Panel", Symbol2DName(PanelToUse, cTSTPanel.PanelTypes.Door_Panel), "Panel_201-001")
                            End Select
                        Else
                            i = 0
                        End If

                        'Addon Modules
                        For i2 = 1 To 4
                            ' The 2D symbol scans all four stack slots by visibility. The 3D
                            ' symbol scans only slots 1 to StackOnCount.
                            If cPanel(i2).Visible = True Then
                                i = i + 1
                                Select Case cPanel(i2).Type
                                    Case cTSTPanel.PanelTypes.AddOn
                                        WriteSymbol_2D(i, TileNumber, PanelToUse, "Addon Module", Symbol2DName(PanelToUse, cTSTPanel.PanelTypes.AddOn), "Panel_201-001")
                                    Case cTSTPanel.PanelTypes.AddOn_LayIn
                                        WriteSymbol_2D(i, TileNumber, PanelToUse, "Addon Module_LayIn", Symbol2DName(PanelToUse, cTSTPanel.PanelTypes.AddOn_LayIn), "Panel_201-001")
                                    Case cTSTPanel.PanelTypes.AddOn_TPM42
                                        WriteSymbol_2D(i, TileNumber, PanelToUse, "Addon Module_TPM42", Symbol2DName(PanelToUse, cTSTPanel.PanelTypes.AddOn_TPM42), "Panel_201-001")
                                End Select
                            End If
                        Next i2

                        'Top_trim
                        If cPanel(0).TopTrim <> cTSTPanel.TopTrims.N Then
                            'Check Top_trim
                            i = i + 1
                            ' The top trim name is built from the width. Example: width 30 gives
                            ' "-TT30TT".
                            WriteSymbol_2D(i, TileNumber, PanelToUse, "Top Trim", "-TT" + CStr(PanelToUse) + "TT", "Panel_201-001")
                        End If

                    Else
                        '3D symbol logix
                        '1. Panel
                        If cPanel(0).Type <> cTSTPanel.PanelTypes.PT_None Or cPanel(0).Visible = True Then
                            ' Component numbering restarts for the 3D symbol, following the same
                            ' rule as the 2D base panel.
                            i = 1
                            Select Case cPanel(0).Type
                                Case cTSTPanel.PanelTypes.Modular_Panel, cTSTPanel.PanelTypes.Modular_Panel_Raceway
                                    WriteSymbol_3D(i, TileNumber, PanelToUse, "Power Panel", 0, "0,0,0", Symbol3DName(PanelToUse, cTSTPanel.PanelTypes.Modular_Panel), "Panel_201-001")
                                Case cTSTPanel.PanelTypes.Super_Panel, cTSTPanel.PanelTypes.Super_Panel_Raceway
                                    WriteSymbol_3D(i, TileNumber, PanelToUse, "Power Panel", 0, "0,0,0", Symbol3DName(PanelToUse, cTSTPanel.PanelTypes.Super_Panel), "Panel_201-001")
                                Case cTSTPanel.PanelTypes.Door_Panel
                                    WriteSymbol_3D(i, TileNumber, PanelToUse, "Power Panel", 0, "0,0,0", Symbol3DName(PanelToUse, cTSTPanel.PanelTypes.Door_Panel), "Panel_201-001")
                            End Select
                        Else
                            i = 0
                        End If

                        'Stack On Modules
                        If cPanel(0).StackOnCount > 0 Then
                            ' Only the first StackOnCount slots are examined. A visible module in
                            ' a higher slot is left out of the 3D symbol.
                            For i2 = 1 To cPanel(0).StackOnCount
                                If cPanel(i2).Visible = True Then
                                    i = i + 1
                                    Select Case cPanel(i2).Type
                                        'addon, addon(layin), pe42
                                        Case cTSTPanel.PanelTypes.AddOn
                                            ' The slot number chooses which of AddOnIPZ's four
                                            ' flags is True, so each module's Z comes from its own
                                            ' stack position. Symbol3DName receives the slot number
                                            ' rather than the module type, so each module's symbol
                                            ' name carries its own height.
                                            Select Case i2
                                                Case 1
                                                    WriteSymbol_3D(i, TileNumber, PanelToUse, "AddOn", 0, "0,0," & AddOnIPZ(True, False, False, False), Symbol3DName(PanelToUse, i2), "Panel_201-001")
                                                Case 2
                                                    WriteSymbol_3D(i, TileNumber, PanelToUse, "AddOn", 0, "0,0," & AddOnIPZ(False, True, False, False), Symbol3DName(PanelToUse, i2), "Panel_201-001")
                                                Case 3
                                                    WriteSymbol_3D(i, TileNumber, PanelToUse, "AddOn", 0, "0,0," & AddOnIPZ(False, False, True, False), Symbol3DName(PanelToUse, i2), "Panel_201-001")
                                                Case 4
                                                    WriteSymbol_3D(i, TileNumber, PanelToUse, "AddOn", 0, "0,0," & AddOnIPZ(False, False, False, True), Symbol3DName(PanelToUse, i2), "Panel_201-001")
                                            End Select
                                        Case cTSTPanel.PanelTypes.AddOn_LayIn
                                            Select Case i2
                                                Case 1
                                                    WriteSymbol_3D(i, TileNumber, PanelToUse, "AddOn - LayIn", 0, "0,0," & AddOnIPZ(True, False, False, False), Symbol3DName(PanelToUse, i2), "Panel_201-001")
                                                Case 2
                                                    WriteSymbol_3D(i, TileNumber, PanelToUse, "AddOn - LayIn", 0, "0,0," & AddOnIPZ(False, True, False, False), Symbol3DName(PanelToUse, i2), "Panel_201-001")
                                                Case 3
                                                    WriteSymbol_3D(i, TileNumber, PanelToUse, "AddOn - LayIn", 0, "0,0," & AddOnIPZ(False, False, True, False), Symbol3DName(PanelToUse, i2), "Panel_201-001")
                                                Case 4
                                                    WriteSymbol_3D(i, TileNumber, PanelToUse, "AddOn - LayIn", 0, "0,0," & AddOnIPZ(False, False, False, True), Symbol3DName(PanelToUse, i2), "Panel_201-001")
                                            End Select
                                        Case cTSTPanel.PanelTypes.AddOn_TPM42
                                            'StackOnModules
                                            Select Case i2
                                                Case 1
                                                    WriteSymbol_3D(i, TileNumber, PanelToUse, "AddOn - PE42", 0, "0,0," & AddOnIPZ(True, False, False, False), Symbol3DName(PanelToUse, i2), "Panel_201-001")
                                                Case 2
                                                    WriteSymbol_3D(i, TileNumber, PanelToUse, "AddOn - PE42", 0, "0,0," & AddOnIPZ(False, True, False, False), Symbol3DName(PanelToUse, i2), "Panel_201-001")
                                                Case 3
                                                    WriteSymbol_3D(i, TileNumber, PanelToUse, "AddOn - PE42", 0, "0,0," & AddOnIPZ(False, False, True, False), Symbol3DName(PanelToUse, i2), "Panel_201-001")
                                                Case 4
                                                    WriteSymbol_3D(i, TileNumber, PanelToUse, "AddOn - PE42", 0, "0,0," & AddOnIPZ(False, False, False, True), Symbol3DName(PanelToUse, i2), "Panel_201-001")
                                            End Select
                                    End Select
                                End If
                            Next i2
                        End If

                        '2. Tiles : Inside and outside
                        For w = 0 To 7
                            ' Inside tiles of types None_PT, Glazed_Back, Open_Back and
                            ' Architectural_Glazed_Back produce no component and do not advance i.
                            ' Found outside tiles are always written.
                            If boolFoundInside(w) Then
                                'Check Glazed Back
                                With cTile(intTileInside(w))
                                    If .Type <> TSTPAD.TileTypes.None_PT And .Type <> TSTPAD.TileTypes.Glazed_Back And .Type <> TSTPAD.TileTypes.Open_Back And .Type <> TSTPAD.TileTypes.Architectural_Glazed_Back Then
                                        ' The component name uses the running index, so the fourth
                                        ' component is named "In_Tile_4". Its material label joins
                                        ' FindTileColorLabel's result and ACADColor with "-".
                                        i = i + 1
                                        'TSMW1
                                        WriteSymbol_3D(i, TileNumber, PanelToUse, "In_Tile_" & i, 0, TileInsertionPoint_3D(PanelToUse, 0, NewHeights(intTileInside(w))), Symbol3DName_Elements(PanelToUse, intTileInside(w)), FindTileColorLabel(.ButtonColor, intTileInside(w)) + "-" + .ACADColor)
                                    End If
                                End With
                            End If

                            If boolFoundOutside(w) Then
                                ' Outside tiles use the same insertion point function as inside
                                ' tiles but are written with rotation 180.
                                i = i + 1
                                With cTile(intTileOutside(w))
                                    WriteSymbol_3D(i, TileNumber, PanelToUse, "Out_Tile_" & i, 180, TileInsertionPoint_3D(PanelToUse, 0, NewHeights(intTileOutside(w))), Symbol3DName_Elements(PanelToUse, intTileOutside(w)), FindTileColorLabel(.ButtonColor, intTileOutside(w)) + "-" + .ACADColor)
                                End With
                            End If
                        Next w

                        '3. Top trim
                        If cPanel(0).TopTrim <> cTSTPanel.TopTrims.N Then                 'Check Top_trim
                            ' The top trim is always the last component. Its Z is the total height
                            ' label's text.
                            i = i + 1
                            WriteSymbol_3D(i, TileNumber, PanelToUse, "TopTrim", 0, "0,0," + lblTotalHeight.Text, Symbol3DName(PanelToUse), "TopTrim-254")
                        End If

                        ' the code below causes visual effect challenges
                        ' if specialty panel then do not add 6" to get the next size up. Just print the same size twice
                        '  the panel reduces panel width above 48" so if panel is incremeneted to
                        '54" and everything fits then the 48" config will be written w/o any tiles.  This way
                        'we make sure we have at least one configuration that fits for each panel type.

                        If Not (mSelriliaSpecials.MakeSpecial()) Then
                            ' The width advances only here, after a 3D symbol is written. The next
                            ' 2D/3D pair therefore uses the next width. Example: with 24 to 48
                            ' accepted, Sym_1 and Sym_2 use 24, Sym_3 and Sym_4 use 30, and Sym_9
                            ' and Sym_10 use 48. At 60 the width stays 60.
                            If PanelToUse < 60 Then PanelToUse = PanelToUse + 6 'if > 60 then the previous width will be repeated for the last panel.
                        End If
                    End If

                    ''2D/3D Symbol - To go through external files such as panels and tiles
                    ''to get main Info. and interior document
                    ''SIF Blocks : Leave it from previous section above.
                    If tempWH = "2D" Then
                        'CK = Num Attr

                        For CK = 1 To 11
                            ' Of the eleven attributes, attribute 3 is written with larger,
                            ' visible text (VI=1). The rest are hidden (VI=0).
                            PrintLine(1, "")

                            ''Text block Attributes for 2D
                            PrintLine(1, "[Attr_" & TileNumber & "_" & CK & "]")

                            If CK = 3 Then '1st = 3 is Price label
                                PrintLine(1, "LC=Pnltext_221-007")
                                PrintLine(1, "TH=6")
                                PrintLine(1, "TW=0.5")
                                PrintLine(1, "VI=1")
                            Else '<<< 2nd,3rd,4th,5 Attr
                                PrintLine(1, "LC=Specattr-003")
                                PrintLine(1, "TH=0.7171")
                                PrintLine(1, "TW=0.625")
                                PrintLine(1, "VI=0")
                            End If

                            ' These zeros are passed to TextPlacementLocation, and the three
                            ' values after that call are written as TP.
                            TextX = 0 '<<< Attr text placement x,y,z location
                            TextY = 0
                            TextZ = 0
                            TextPlacementLocation(CK, PanelToUse, PDepth, TextX, TextY, TextZ)

                            ' The coordinates are Short, so positions are whole numbers only.
                            ' Example: 12, -3 and 0 give "TP=12,-3,0".
                            tempText = Trim(TextX) + "," + Trim(TextY) + "," + Trim(TextZ)
                            PrintLine(1, "TP=" + tempText)

                            attrX = ""
                            attrT = ""
                            attrP = ""
                            attrV = ""
                            ' The output keys do not follow the variable letters. attrX is written
                            ' as AT, attrT as AP, attrP as AV and attrV as AJ. Any change must
                            ' keep the argument order FindAttribute fills them in.
                            FindAttribute(CK, attrX, attrT, attrP, attrV, PanelToUse)
                            PrintLine(1, "AT=" + attrX)
                            PrintLine(1, "AP=" + attrT)
                            PrintLine(1, "AV=" + attrP)
                            PrintLine(1, "AJ=" + attrV)
                        Next CK
                    End If
                End If

            Next TileCounter

        Catch ex As Exception
            ' The error is shown and the file is closed, but the sub then returns normally.
            ' SaveFiles goes on with the TYP and BMP saves after a failed symbol write.
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Saving File")

            FileClose(1)
            Me.Cursor = System.Windows.Forms.Cursors.Default
        End Try

        FileClose(1)
    End Sub
    ''' <summary>
    ''' Saves only when the base panel or the first stack slot is visible. Returns True only when
    ''' SaveFiles succeeds. Cancelling the dialog, or having neither part visible, returns the
    ''' default False.
    ''' </summary>
    Private Function SaveAs() As Boolean
        'Subroutine to save PTY file of current Panel Type

        Dim nameholder As String
        Dim position As Integer
        Dim dlg As SaveFileDialog

        'Only save those Panel Types that are loaded correctly
        If cPanel(0).Visible = True Or cPanel(1).Visible = True Then
            dlg = New SaveFileDialog()
            ' The old name is kept so the code can tell whether the user re-chose the same name.
            nameholder = strPanelTypeName   'Save Panel Name before changing it, in order to know to replace variable

            'set the save path for the PTY file
            With dlg
                .Title = ("Save As")
                .Filter = ("pty files (*.pty)|*.pty|All files (*.*)|*.*")
                .DefaultExt = ("pty")
                .InitialDirectory = strTheProjectPath
                .FileName = strPanelTypeName + ".pty"

                If .ShowDialog() = DialogResult.OK Then
                    'Get the new part of filename
                    position = Math.Max(InStrRev(.FileName, "\"), InStrRev(.FileName, "/"))
                    strPanelTypeName = .FileName.Substring(position)
                    strPanelTypeName = strPanelTypeName.Substring(0, strPanelTypeName.Length - 4)
                    'Replace filename and drop it in the box
                    cboTypes.Text = strPanelTypeName

                    ' Choosing the same name sets ReplaceExistingFile. SaveFiles clears it again
                    ' after a successful save.
                    If strPanelTypeName = nameholder Then ReplaceExistingFile = True

                    If SaveFiles() Then
                        Return True
                    Else
                        Return False
                    End If

                End If
            End With
        End If
    End Function
	
	''' <summary>
	''' Adds up the list prices of the visible parts and returns them formatted. An empty PL counts
	''' as 0. Any other PL text is converted to Double implicitly, because Option Strict is Off.
	''' Example: two visible outside panels with PL "500" and one placed tile with "75.5" total
	''' 1075.5, which is returned as "1,075.50".
	''' </summary>
	Private Function TotalListPrice() As String
		
		Dim wLoop As Integer
		Dim tileList As Double
        Dim listValue As Double

		
		For wLoop = 0 To 4
			'Checking for visibility of outside panel
			If Outsidepanel(wLoop).Visible = True Then
				If cPanel(wLoop).sifdata.PL = "" Then
					listValue = 0
				Else
					listValue = cPanel(wLoop).sifdata.PL
				End If
				tileList = tileList + listValue
			End If
		Next 
		
		'Checking for visibility and placement of outside tiles
		For wLoop = 0 To 14
			' A tile counts once if it is placed or visible, even when both are true.
			If cTile(wLoop).Placed = True Or cTile(wLoop).Visible = True Then
				If cTile(wLoop).sifData.PL = "" Then
					listValue = 0
				Else
					listValue = cTile(wLoop).sifData.PL
				End If
				tileList = tileList + listValue
			End If
		Next 
		
		' Format always gives two decimals and thousands separators. An empty total returns
		' "0.00".
		TotalListPrice = Format(tileList, "#,##0.00")
	End Function
	''' <summary>
	''' Checks the name and project path, then saves the PTY file. Only if that succeeds does it
	''' save the SIF, MSB, TYP and BMP files and update the list. The return value reflects only the
	''' PTY save. ImportedFile skips the length and project path checks, but not the empty-name
	''' check.
	''' </summary>
	Private Function SaveFiles(Optional ByVal ImportedFile As Boolean = False) As Boolean
		Dim panelheight As String
		Dim strMessage As String
		
		'15 is the optimum size for a file name
		Dim maxsize As Boolean
		Dim nameLength As Integer
		Dim temp As Integer
		Dim result As Boolean
		
		panelheight = lblTotalHeight.Text
		
		maxsize = True
		
		'make sure the save file name is not blank
        If strPanelTypeName = "" Then
            Return False
        End If
		
		If Not ImportedFile Then
			
			'Check validity of the file name
			nameLength = strPanelTypeName.Length
			' Only the length is tested. A name over 20 characters is rejected, and the combo box
			' is reset to the panel height text.
			If nameLength > 20 Then
				maxsize = False
			End If
			
			If maxsize = False Then
				strMessage = "Panel Type name must start with the panel height - '" + panelheight + "' and no longer than 20 characters"
				MsgBox(strMessage, MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "  Invalid Panel Type Name")
				cboTypes.Text = panelheight
				Return False
			End If
			
			If strTheProjectPath = "" Then
				MsgBox("There is currently no project path set." & Chr(13) & "Save files are saved to the project directory, so can not continue.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "  No Project Path Specified - Can Not Save")
				Return False
			End If

		End If
		
		' The wait cursor and mDeclare.Wait stay set until the end of the method, on both the
		' success and failure paths.
		Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
		mDeclare.Wait = True
		
		'first save the PTY and then use that value to save the other
        If Save_PTY(strTheProjectPath + "\" + strPanelTypeName, False) Then
            Save_SIF(strTheSIFFiles_Dir)
            Save_MSB(strThe3DSym_Dir + "\" + strPanelTypeName + ".msb")
            Save_TYP(strTheSIFFiles_Dir) 'updated typ for single type quote
            SavePanelBMP(strTheSIFFiles_Dir + "\" + strPanelTypeName) 'when saving panels save a bmp from frmPanelBuilder for quicknav
            'add to list and select it
            Dim typeFile As String
            typeFile = strPanelTypeName + ".pty"
            With lstTypesList
                ' FindString matches case-insensitively on the start of an item, so an existing
                ' item beginning with this text counts as present.
                If .FindString(typeFile) < 0 Then .Items.Add(typeFile)
                ' Clears the current selection before the saved type is selected.
                For temp = 0 To lstTypesList.Items.Count - 1
                    If .SelectedIndex = temp Then .SetSelected(temp, False)
                Next temp
                .SelectedIndex = .FindString(typeFile)
            End With

            newType = False
            Status_Text_Icon("File Saved", Nothing)
            If mDeclare.typeChanged Then
                mDeclare.typeChanged = False
            End If
            result = True
            'reset ReplaceExistingFile flag to false
            'it is only used by Save_Unit to determine if the file should be saved in the file naming order as
            'the file that it is replacing
            ReplaceExistingFile = False

        Else
            result = False
            Status_Text_Icon("Save file error. File not saved.", Nothing)
        End If

        Me.Cursor = System.Windows.Forms.Cursors.Default
		mDeclare.Wait = False
		' Removing the accept button means Enter no longer triggers a button after a save.
		Me.AcceptButton = Nothing
		Return result
	End Function
	
	
	''' <summary>
	''' Writes one item block to the given open file number, always with the same key order. tp
	''' becomes ITP, td becomes ITD, vt becomes IOR, sd becomes ISD and H becomes IHT. IFR, IFS, IMG
	''' and ICG are written empty, and the block ends with "END=IT" and a blank line.
	''' </summary>
	Private Sub Placeholder(ByVal fileNumber As Integer, ByVal tp As String, ByVal td As String, ByVal vt As String, ByVal sd As String, ByVal H As String)
		PrintLine(fileNumber, "IT=ITEM")
		PrintLine(fileNumber, "ITP=" & tp)
		PrintLine(fileNumber, "ITD=" & td)
		PrintLine(fileNumber, "IOR=" & vt)
		PrintLine(fileNumber, "ISD=" & sd)
		PrintLine(fileNumber, "IHT=" & H)
		PrintLine(fileNumber, "IFR=")
		PrintLine(fileNumber, "IFS=")
		PrintLine(fileNumber, "IMG=")
		PrintLine(fileNumber, "ICG=")
		PrintLine(fileNumber, "END=IT")
		PrintLine(fileNumber, "")
	End Sub
	
	''' <summary>
	''' Maps level indexes 0 to 5 to a tile height. Level 3 depends on cPanel(0)'s height: PH_42
	''' gives TH_6 and anything above PH_108 gives TH_15. Other level 3 heights, and L outside 0 to
	''' 5, reach no Return and yield the default zero value of TileHeights.
	''' </summary>
	Private Function TheLevelHeight(ByVal L As Integer) As TSTPAD.TileHeights
        If L = 0 Then
            Return TSTPAD.TileHeights.TH_6
        ElseIf L = 1 Then
            Return TSTPAD.TileHeights.TH_15
        ElseIf L = 2 Then
            Return TSTPAD.TileHeights.TH_15
        ElseIf L = 3 Then
            If cPanel(0).pHeight = cTSTPanel.PanelHeights.PH_42 Then
                Return TSTPAD.TileHeights.TH_6
            ElseIf cPanel(0).pHeight > cTSTPanel.PanelHeights.PH_108 Then
                Return TSTPAD.TileHeights.TH_15
            End If
        ElseIf L = 4 Then
            Return TSTPAD.TileHeights.TH_15
        ElseIf L = 5 Then
            Return TSTPAD.TileHeights.TH_15
        End If
    End Function
	
	
	''' <summary>
	''' Shows frmPrompt modally with txt as its title and a message naming the current panel type.
	''' After the dialog closes, it returns False if Cancel is set and True otherwise.
	''' </summary>
	Private Function ConfirmFileOverwrite(ByVal fileName As String, ByVal txt As String) As Boolean
		
		'makes sure a file name is not in a list.  If the file name is found
		'this will automatically erase the file and it's contents.
		
        Dim prompt As frmPrompt = New frmPrompt
        With prompt
            .Text = txt
            .lblPrompt.Text = ("The file '" & Chr(34) & strPanelTypeName & Chr(34) & " already exists.")
            .ShowDialog()
        End With
        prompt.Dispose()

        If Cancel Then
            Return False
        Else
            Return True
        End If
    End Function
End Class
