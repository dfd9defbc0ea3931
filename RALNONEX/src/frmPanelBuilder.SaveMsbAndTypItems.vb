Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class frmPanelBuilder
	Inherits System.Windows.Forms.Form
	' Creating, opening, and saving panel files.
	'Panels that make up a OBRELIA Panel

    ''' <summary>
    ''' Writes the symbol library as INI-style sections to file number 1: a [Global] header, then
    ''' alternating 2D and 3D [Sym_n] sections that share one panel width per pair, each 2D one
    ''' followed by nine [Attr_n_k] sections.
    ''' </summary>
    Private Sub Save_MSB(ByVal FilePath As String)

        Dim strFirstAttribute As String
        Dim strSecondAttribute As String
        Dim strThirdAttribute As String
        Dim strStandName As String
        Dim sglText_Height As Double
        Dim X As Double
        Dim Attr_LoopCount As Short
        Dim iLevel, iPanel As Integer
        Dim iBeam, iServiceBeam As Short
        Dim intSymPanelCount As Integer
        Dim intWidth As Integer
        Dim intPanelWidth As Integer
        Dim Text_PlacementPoint As String
        Dim lngSymNumber As Integer
        Dim strSymType As String
        Dim strSymbolName As String

        ' Starts at -1 so the first 2D symbol gets 0; it goes up by one per 2D symbol and is
        ' passed to TextPlacementLocation.
        Dim intPanelNum2D As Integer = -1
        Dim intComponentCount As Short
        Dim intAttributeCount As Short
        Dim intNumOfScreanLevels As Integer

        Try
            ' Runs before anything else, even before the path check, because the level loops below
            ' read boolFoundOutside and intTileOutside.
            Call FindInsideOutsideTiles()


            If FilePath = "" Then
                MsgBox("No file path specified to save to.", vbExclamation, "  No Save Path Specified")
                Exit Sub
            End If

            If Dir(FilePath) <> "" Then
                Kill(FilePath)
            End If


            ' File number 1 is closed first because FileOpen raises an error when that number is
            ' already open.
            FileClose(1)
            FileOpen(1, FilePath, OpenMode.Output)


            'Find the number of panels. 
            intSymPanelCount = 0
            ' Widths from 18 to 114 in 6-inch steps give 17 candidates, so at most 34 symbols once
            ' doubled.
            For intWidth = 18 To 114 Step 6
                If WidthOK(intWidth) Then
                    intSymPanelCount = intSymPanelCount + 1
                End If
            Next intWidth

            'Multipily by two becuase there are 2D and 3D symbols in the file.
            intSymPanelCount = intSymPanelCount * 2

            ' The symbol loop runs once per 2D or 3D symbol, not once per screen level.
            intNumOfScreanLevels = intSymPanelCount

            'Find the smallest available panel width.
            For intWidth = 18 To 114 Step 6
                If WidthOK(intWidth) Then
                    ' The first width that passes WidthOK is where the pairs start; for example,
                    ' if 18 fails and 24 passes, the first pair is 24 wide.
                    intPanelWidth = intWidth
                    Exit For
                End If
            Next intWidth

            'Set label height here.
            sglText_Height = 3

            'Write the header.
            PrintLine(1, "[Global]")
            ' The count written here is the doubled width count and must match the [Sym_n]
            ' sections written below.
            PrintLine(1, "NumSym=" & intSymPanelCount)
            PrintLine(1, "IF=" & CatalogCode)
            PrintLine(1, "TY=" & Trim(strPanelTypeName))
            PrintLine(1, "MF=BELTARA")
            PrintLine(1, "SS= ")
            PrintLine(1, "SL=" & "-RESMT.SYL")

            'Each Symbol
            For lngSymNumber = 1 To intNumOfScreanLevels

                ' Odd symbol numbers up to 35 are 2D and even ones 3D; with at most 34 symbols,
                ' every odd number in range is covered, so 1 is 2D, 2 its 3D twin, 3 the next 2D.
                If lngSymNumber = 1 Or lngSymNumber = 3 Or lngSymNumber = 5 Or lngSymNumber = 7 Or lngSymNumber = 9 Or lngSymNumber = 11 Or lngSymNumber = 13 Or lngSymNumber = 15 Or lngSymNumber = 17 Or lngSymNumber = 19 Or lngSymNumber = 21 Or lngSymNumber = 23 Or lngSymNumber = 25 Or lngSymNumber = 27 Or lngSymNumber = 29 Or lngSymNumber = 31 Or lngSymNumber = 33 Or lngSymNumber = 35 Then
                    strSymType = "2D"
                    intPanelNum2D = intPanelNum2D + 1

                    ' The component count is taken before any components are written and goes out
                    ' as NumComp.
                    intComponentCount = Component2D()

                    intAttributeCount = 9

                Else    'This is a 3D component.
                    strSymType = "3D"
                    intComponentCount = Component3D()

                    intAttributeCount = 0 'no attributes in 3d symbols
                End If


                'Write Info if width exist
                If WidthOK(intPanelWidth) Then

                    'Write Symbol Header
                    PrintLine(1, "")
                    ' The whole section is skipped when the current width fails WidthOK.
                    PrintLine(1, "[Sym_" & lngSymNumber & "]")


                    'Print common information
                    PrintLine(1, "NumComp=" & intComponentCount)
                    PrintLine(1, "NumAttr=" & intAttributeCount)
                    PrintLine(1, "ST=" & strSymType.Substring(0))
                    PrintLine(1, "PW=" & intPanelWidth)
                    PrintLine(1, "PD=" & sglText_Height)

                    PrintLine(1, "W1=-6,-6")
                    ' The window's far corner pads the width by 6 and the text height by 15; for a
                    ' 24-inch width and text height 3, the result is "W2=30,18".
                    PrintLine(1, "W2=" & (intPanelWidth + 6 & "," & sglText_Height + 15))

                    If strSymType = "2D" Then
                        ' The block name is the width followed by the trimmed type name; the 3D
                        ' twin adds "-3" so the pair gets distinct names.
                        PrintLine(1, "BL=" & intPanelWidth.ToString & Trim(strPanelTypeName))
                    Else
                        PrintLine(1, "BL=" & intPanelWidth.ToString & Trim(strPanelTypeName) & "-3")
                    End If
                    PrintLine(1, "IP=" & "0,0,0")

                    'Print info depending on sym type.
                    If strSymType = "2D" Then

                        'Screen assembly component
                        iPanel = 1
                        ' Component 1 is always the screen assembly; later components number on
                        ' from iPanel.
                        Call WriteSymbol_2D(iPanel, lngSymNumber, intPanelWidth, "Screen Assembly", Symbol2DName(intPanelWidth, cOBRELIAPanel.Types.Screen_Assembly), "Panel_201-001")

                        'Clamp-on package
                        If Outsidepanel(1).Visible = True Then
                            ' When the clamp-on panel shows, it is always component 2, so beam
                            ' tiles start at 3.
                            iPanel = iPanel + 1
                            Call WriteSymbol_2D(iPanel, lngSymNumber, intPanelWidth, "Clamp-On", Symbol2DName(intPanelWidth, cOBRELIAPanel.Types.Screen_Assembly), "Panel_201-001")
                        End If

                        'Find the beam tile and serive tile option if present
                        Dim strBeamSymbolName As String = Nothing
                        ' In 2D only beam and service beam tiles get a component, so other tiles
                        ' found at a level add nothing here.
                        For iLevel = 1 To 10

                            If boolFoundOutside(iLevel) = True Then
                                With cTile(intTileOutside(iLevel))
                                    ' Tiles of any other type leave iPanel unchanged, keeping the
                                    ' component numbers consecutive.
                                    If cTile(intTileOutside(iLevel)).Type = RIEPAD.Types.Beam Or cTile(intTileOutside(iLevel)).Type = RIEPAD.Types.Service_Beam Then
                                        iPanel = iPanel + 1

                                        Select Case cTile(intTileOutside(iLevel)).Type
                                            Case RIEPAD.Types.Beam
                                                strBeamSymbolName = "_Beam_"
                                            Case RIEPAD.Types.Service_Beam
                                                strBeamSymbolName = "_ServiceBeam_"
                                        End Select

                                        ' The beam name comes from Symbol2DName_Beam using the
                                        ' tile index rather than the panel type.
                                        Call WriteSymbol_2D(iPanel, lngSymNumber, intPanelWidth, strBeamSymbolName, Symbol2DName_Beam(intTileOutside(iLevel), intPanelWidth), "Panel_201-001")


                                    End If

                                End With
                            End If
                        Next iLevel

                    Else   '3D symbol type

                        'Screen assembly component
                        iPanel = 1
                        ' Unlike 2D, the 3D symbol gets one component for every found outside
                        ' tile, with beams and service beams named separately and all others named
                        ' as inset screens.
                        Call WriteSymbol_3D(iPanel, lngSymNumber, intPanelWidth, "Screen Assembly", 0, "0,0,0", Symbol3DName(intPanelWidth, cOBRELIAPanel.Types.Screen_Assembly), "Panel_201-001")

                        'Clamp-on package
                        If Outsidepanel(1).Visible = True Then
                            iPanel = iPanel + 1
                            Call WriteSymbol_3D(iPanel, lngSymNumber, intPanelWidth, "Clamp-On", 0, "0,0,0", Symbol3DName(intPanelWidth, cOBRELIAPanel.Types.Screen_Assembly), "Panel_201-001")
                        End If

                        ' Each tile's component name has its component number appended, for
                        ' example "_Beam_3".
                        For iLevel = 1 To 10

                            If boolFoundOutside(iLevel) = True Then
                                iPanel = iPanel + 1
                                With cTile(intTileOutside(iLevel))

                                    Select Case cTile(intTileOutside(iLevel)).Type
                                        Case RIEPAD.Types.Beam
                                            strSymbolName = "_Beam_"
                                        Case RIEPAD.Types.Service_Beam
                                            strSymbolName = "_ServiceBeam_"
                                        Case Else
                                            strSymbolName = "_Inset Screen_"
                                    End Select

                                    ' Each tile is placed at a point built from the width and its
                                    ' height, and its last argument joins the colour label and
                                    ' ACAD colour with a dash.
                                    Call WriteSymbol_3D(iPanel, lngSymNumber, intPanelWidth, strSymbolName & CStr(iPanel), 0, TileInsertionPoint_3D(intPanelWidth, "0", NewHeights(intTileOutside(iLevel))), Symbol3DName(intPanelWidth, intTileOutside(iLevel), .HeightSTR), (FindTileColorLabel(.ButtonColor, intTileOutside(iLevel)) & "-" & .ACADColor))

                                End With
                            End If
                        Next iLevel

                        ' The width only advances after a 3D symbol, so each 2D symbol and the 3D
                        ' symbol after it share one width; 114 is the upper limit.
                        Do
                            If intPanelWidth < 114 Then
                                intPanelWidth = (intPanelWidth + 6)
                            End If
                        Loop While intPanelWidth < 114 And Not WidthOK(intPanelWidth)
                    End If

                    'Write attribute header for 2D symbols only.
                    If strSymType = "2D" Then
                        ' Nine attribute sections, matching the intAttributeCount of 9 set for 2D
                        ' symbols.
                        For Attr_LoopCount = 1 To 9
                            PrintLine(1, "")
                            PrintLine(1, "[Attr_" & lngSymNumber & "_" & Attr_LoopCount & "]")

                            'Default values, changed later if needed
                            If Attr_LoopCount = 3 Then
                                ' Attribute 3 is the only visible one (VI=1), with larger text;
                                ' the others are hidden with small text.
                                PrintLine(1, "LC=Pnltext_221-007")
                                PrintLine(1, "TH=6")
                                PrintLine(1, "TW=0.5")
                                PrintLine(1, "VI=1")
                            Else
                                PrintLine(1, "LC=Specattr-003")
                                PrintLine(1, "TH=0.7171")
                                PrintLine(1, "TW=0.625")
                                PrintLine(1, "VI=0")
                            End If

                            ' Reset to zero for each attribute, then written as the TP triple
                            ' "X,iBeam,iServiceBeam".
                            X = 0
                            iBeam = 0
                            iServiceBeam = 0
                            TextPlacementLocation(Attr_LoopCount, intPanelWidth, sglText_Height, X, iBeam, iServiceBeam, intPanelNum2D)

                            'Attribute location
                            Text_PlacementPoint = Trim(CStr(X)) & "," & Trim(CStr(iBeam)) & "," & Trim(CStr(iServiceBeam))
                            PrintLine(1, "TP=" & Text_PlacementPoint)

                            strFirstAttribute = ""
                            strSecondAttribute = ""
                            strThirdAttribute = ""
                            strStandName = ""
                            ' The four strings are emptied first and then written as the AT, AP,
                            ' AV and AJ values.
                            Call FindAttribute(Attr_LoopCount, strFirstAttribute, strSecondAttribute, strThirdAttribute, strStandName, intPanelWidth)

                            'Attributes
                            PrintLine(1, "AT=" & strFirstAttribute)
                            PrintLine(1, "AP=" & strSecondAttribute)
                            PrintLine(1, "AV=" & strThirdAttribute)
                            PrintLine(1, "AJ=" & strStandName)

                        Next Attr_LoopCount
                    End If
                End If

            Next lngSymNumber

        Catch exp As Exception
            ' Any failure stops the rest of the symbols and closes the file, so a partial library
            ' can remain on disk; SaveFiles is not told of the failure.
            MsgBox(exp.Message, MsgBoxStyle.Information, "Save msb files")
            FileClose(1)
            Cursor = System.Windows.Forms.Cursors.Default

        End Try

        ' Runs after both the normal and the failed path.
        FileClose(1)

    End Sub
    ''' <summary>
    ''' Asks for a new type name and saves under it, returning True only when SaveFiles succeeds; a
    ''' hidden base panel or a cancelled dialog leaves the default False.
    ''' </summary>
    Private Function SaveAs() As Boolean
        'Save the type files incase the user has decided to change the name or use the save icon incase the type already exist. Typically called when "Save as"
        Dim strOldPanelName As String


        ' Outsidepanel(0) is the base panel, so nothing can be saved while it is hidden.
        If Outsidepanel(0).Visible = False Then
            Exit Function
        End If


        Dim ThePanelTypeFileName As New SaveFileDialog

        'Change first to allow the SaveFiles sub to overwrite existing name path name
        strOldPanelName = strPanelTypeName

        With ThePanelTypeFileName
            .Title = "Save As"
            .Filter = "pty files (*.pty)|*.pty|All files (*.*)|*.*"
            .DefaultExt = "pty"
            .InitialDirectory = strTheProjectPath
            .FileName = strPanelTypeName & ".pty"
            If .ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                ' InStrRev gives the 1-based position of the last backslash, and 0-based Substring
                ' starting there begins just after it; for "C:\P\Desk1.pty", the position is 5 and
                ' the result is "Desk1.pty".
                Dim beginLoc As Integer = InStrRev(.FileName.Replace("/"c, "\"c), "\")
                strPanelTypeName = .FileName.Substring(beginLoc)
                ' Drops the last four characters, taking them as ".pty"; "Desk1.pty" becomes
                ' "Desk1".
                strPanelTypeName = strPanelTypeName.Substring(0, strPanelTypeName.Length - 4)

                cboTypes.Text = strPanelTypeName

                'Check if the user is just saving as the same file, if so we can overwrite the existing files
                If strPanelTypeName = strOldPanelName Then
                    ' Saving under the unchanged name lets the files be overwritten; SaveFiles
                    ' clears this flag again after a successful save.
                    ReplaceExistingFile = True
                End If

                'Save the type files
                If SaveFiles() = True Then
                    SaveAs = True
                Else
                    SaveAs = False
                End If

            End If
        End With

    End Function

    ''' <summary>
    ''' Adds up the PL values of the visible outside panels (0 and 1) and of tiles 0 to 20 that are
    ''' placed or visible, counting an empty PL as zero.
    ''' </summary>
    Private Function TotalListPrice() As String
        Dim dblTotal As Double
        Dim I As Integer
        Dim lpPartNum As Double

        'Outside panels
        For I = 0 To 1
            If Outsidepanel(I).Visible = True Then
                If cPanel(I).sifData.PL <> "" Then
                    ' With Option Strict Off, the PL string is converted to Double here, so a
                    ' non-numeric PL raises an error.
                    lpPartNum = cPanel(I).sifData.PL
                Else
                    lpPartNum = 0
                End If

                dblTotal = dblTotal + lpPartNum
            End If

        Next

        'Non outside panels
        For I = 0 To 20
            ' A tile counts when it is either placed or visible.
            If cTile(I).Placed = True Or cTile(I).Visible = True Then

                If cTile(I).sifData.PL <> "" Then
                    lpPartNum = cTile(I).sifData.PL
                Else
                    lpPartNum = 0
                End If

                dblTotal = dblTotal + lpPartNum

            End If


        Next

        ' Grouped with two decimals; for example, 1234.5 becomes "1,234.50", with separators
        ' following the current culture.
        TotalListPrice = Format(dblTotal, "#,##0.00")

    End Function
    ''' <summary>
    ''' Validates the name, then writes the .pty file and, only if that succeeds, the SIF, MSB and
    ''' TYP files and the bitmap, then updates the type list; it returns True only on that path.
    ''' </summary>
    Private Function SaveFiles(Optional ByVal Imported As Boolean = False) As Boolean
        'Imported is wether to save the file from the typeimport form or from the main form.
        Dim badPanelTypeName As Boolean = True
        Dim X As Integer

        'Check to ensure something is loaded before saving
        If strPanelTypeName = "" Then
            MsgBox("Panel Type name cannot be empty.", vbInformation, "  Invalid Panel Type Name")
            ' On an empty name, the combo text is restored from lblTotalHeight before refusing the
            ' save.
            cboTypes.Text = lblTotalHeight.Text
            Return False
        End If

        'Check to see that the real path and file name name have been set.
        If Imported = False Then
            'check that the pane type name is less than 20 characters
            If strPanelTypeName.Length > 20 Then
                ' The flag starts True and is set False here, so False marks a name that is too
                ' long or contains a space.
                badPanelTypeName = False
            ElseIf InStr(strPanelTypeName, " ") > 0 Then
                badPanelTypeName = False
            End If

            If badPanelTypeName = False Then
                MsgBox("Panel Type name must have no space and no longer than 20 characters", vbInformation, "  Invalid Panel Type Name")
                cboTypes.Focus()
                Return False
            End If

            'check if there is a project folder specified.  The files will be saved in this location
            If strTheProjectPath = "" Then
                MsgBox("There is currently no project path set." & vbCr & "Save files are saved to the project directory, so can not continue.", vbExclamation, "  No Project Path Specified - Can Not Save")
                ' Leaves the function with its default result of False.
                Exit Function
            End If

            ' Imported saves skip this, so they keep whatever total was last computed.
            ListPriceTotal = TotalListPrice()

        End If

        Cursor = System.Windows.Forms.Cursors.WaitCursor
        Wait = True

        ' Everything else depends on this result; the other files are written only when the .pty
        ' save succeeds.
        If Save_PTY(strTheProjectPath & "\" & strPanelTypeName & ".pty") Then

            ' The SIF, MSB and TYP writers return nothing here, so their failures do not change
            ' the result.
            Save_SIF(strTheSIFFiles_Dir)
            Save_MSB(strThe3DSym_Dir & "\" & strPanelTypeName & ".msb")
            Save_TYP(strTheSIFFiles_Dir)
            ' Imported saves write no bitmap.
            If Imported = False Then
                SavePanelBMP(strTheSIFFiles_Dir & "\" & strPanelTypeName)
            End If

            Dim ty As String = strPanelTypeName & ".pty"

            With lstTypesList

                'If the type is not in the list, add it.
                If .FindString(ty) < 0 Then
                    ' ListBox.FindString matches item prefixes without regard to case, so an entry
                    ' is only added when none starts with this name.
                    .Items.Add(ty)
                End If

                'deselect all the types in the list
                For X = 0 To lstTypesList.Items.Count - 1
                    ' Clears only the currently selected index, then selects the entry for the
                    ' saved type.
                    If .SelectedIndex = X Then
                        .SetSelected(X, False)
                    End If
                Next X
                'select the newly added item
                .SelectedIndex = .FindString(ty)
            End With

            ' From here on the type counts as saved.
            newType = False

            Call Status_Text_Icon("File Saved", Nothing)

            If typeChanged Then
                typeChanged = False
            End If

            SaveFiles = True
            ' Clears the overwrite permission granted in SaveAs, so it lasts for one save only.
            ReplaceExistingFile = False

        Else
            Call Status_Text_Icon("Save file error. File not saved.", Nothing)
            SaveFiles = False
        End If

        Cursor = System.Windows.Forms.Cursors.Default
        Wait = False
        ' Removes the form's default button once the save attempt ends.
        Me.AcceptButton = Nothing
    End Function
    ''' <summary>
    ''' Returns the highest level from 6 down to 1 whose Tile_Level value is above zero; for
    ''' example, Tile_Level2 = 1 and Tile_Level5 = 3 give 5, and all zero gives the default 0.
    ''' </summary>
    Private Function TopTrimLevel() As Integer

        ' Checked from the top down so that the first match is the highest level.
        If Tile_Level6 > 0 Then
            TopTrimLevel = 6
        ElseIf Tile_Level5 > 0 Then
            TopTrimLevel = 5
        ElseIf Tile_Level4 > 0 Then
            TopTrimLevel = 4
        ElseIf Tile_Level3 > 0 Then
            TopTrimLevel = 3
        ElseIf Tile_Level2 > 0 Then
            TopTrimLevel = 2
        ElseIf Tile_Level1 > 0 Then
            TopTrimLevel = 1
        End If

    End Function
    ''' <summary>
    ''' Writes one ITEM block to an already open file number, using the given values for ITP, ITD,
    ''' IOR, ISD and IHT; IFR, IFS, IMG and ICG are always empty, and a blank line ends the block.
    ''' </summary>
    Private Sub Placeholder(ByVal fileNumber As Integer, ByVal tp As String, ByVal td As String, ByVal vt As String, ByVal sd As String, ByVal H As String)

        'Header 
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
    ''' Maps a screen level to its standard slot height, matching the list in LoadElementTypes; a
    ''' level outside 1 to 10 returns the enum's default value.
    ''' </summary>
    Private Function TheLevelHeight(ByVal L As Integer) As RIEPAD.Heights

        'assume standard panel

        Select Case L
            ' The 3-inch levels alternate with the taller slots above level 2.
            Case 1, 4, 6, 8, 10
                TheLevelHeight = RIEPAD.Heights.TH_3
            Case 2
                TheLevelHeight = RIEPAD.Heights.TH_14
            Case 5, 7, 9
                TheLevelHeight = RIEPAD.Heights.TH_20
            Case 3
                TheLevelHeight = RIEPAD.Heights.TH_6
        End Select

    End Function
    ''' <summary>
    ''' Gives the level after the base panel's top level when cPanel(1) is visible; for a 63-inch
    ''' base with top level 7, the result is 8.
    ''' </summary>
    Private Function FindAddOnTopLevel(ByVal A As Integer) As Integer
        'panel with add-on panel
        FindAddOnTopLevel = FindBaseTopLevel()

        If cPanel(1).Visible = True Then
            FindAddOnTopLevel = FindAddOnTopLevel + 1
        End If

    End Function

    ''' <summary>
    ''' Returns the height label for a tile's item, folding the taller heights onto shorter labels;
    ''' any height not listed, such as TH_80, returns Nothing.
    ''' </summary>
    Private Function ItemHeight(ByVal Index As Integer) As String


        With cTile(Index)
            Select Case .TileHeight
                Case RIEPAD.Heights.TH_3
                    Return "3"
                Case RIEPAD.Heights.TH_6
                    Return "6"
                Case RIEPAD.Heights.TH_14
                    Return "14"
                Case RIEPAD.Heights.TH_20
                    ' A 20-inch tile at level 3 sits in the 6-inch slot, so it is labelled "6".
                    If .Level = 3 Then
                        Return "6"
                    End If
                    Return ("20")
                Case RIEPAD.Heights.TH_28
                    Return ("28")
                Case RIEPAD.Heights.TH_40
                    ' TH_40 and TH_60 are both labelled "20", and TH_48 is labelled "28".
                    Return ("20")
                Case RIEPAD.Heights.TH_48
                    Return ("28")
                Case RIEPAD.Heights.TH_60
                    Return ("20")
            End Select
        End With

    End Function
    ''' <summary>
    ''' Adds "^" filler items for the levels under a tall element so every slot it covers has an
    ''' entry; only the level and height pairs listed produce items.
    ''' </summary>
    Private Sub LoadPlaceHoldItem(ByVal L As Integer, ByVal index As Integer)
        'place holder item(s) rqd for tall elements (>3")
        Dim X As Integer

        With cTile(index)
            ' Each filler is loaded at position X - 1 with that level's standard height; for L = 7
            ' and TH_40, levels 5 and 6 give positions 4 and 5 with the TH_20 and TH_3 heights.
            Select Case L
                Case 9
                    'limited to 10 level maximum panel
                    Select Case .TileHeight
                        Case RIEPAD.Heights.TH_80
                            'need to fill levels 2 -> 8
                            For X = 2 To 8

                                ' The last two flags (True, False) are the same as those of the
                                ' "~" empty-level items, while real elements pass False, False.
                                Call typeItem.LoadItemType(index, "^", "Above Element", X - 1, .PanelLocation, mTileInfo.ConvertTileHeight_TH_STR(TheLevelHeight(X)), True, False)
                            Next X
                        Case RIEPAD.Heights.TH_60
                            'need to fill levels 5 -> 8
                            For X = 5 To 8

                                Call typeItem.LoadItemType(index, "^", "Above Element", X - 1, .PanelLocation, mTileInfo.ConvertTileHeight_TH_STR(TheLevelHeight(X)), True, False)
                            Next X
                        Case RIEPAD.Heights.TH_40
                            'need to fill levels 7 -> 8
                            For X = 7 To 8

                                Call typeItem.LoadItemType(index, "^", "Above Element", X - 1, .PanelLocation, mTileInfo.ConvertTileHeight_TH_STR(TheLevelHeight(X)), True, False)
                            Next X
                    End Select
                Case 7
                    'can only be 8 level standard panel
                    Select Case .TileHeight
                        Case RIEPAD.Heights.TH_60
                            'need to fill levels 2 -> 6
                            For X = 2 To 6

                                Call typeItem.LoadItemType(index, "^", "Above Element", X - 1, .PanelLocation, mTileInfo.ConvertTileHeight_TH_STR(TheLevelHeight(X)), True, False)
                            Next X
                        Case RIEPAD.Heights.TH_40
                            'need to fill levels 5 -> 6
                            For X = 5 To 6

                                Call typeItem.LoadItemType(index, "^", "Above Element", X - 1, .PanelLocation, mTileInfo.ConvertTileHeight_TH_STR(TheLevelHeight(X)), True, False)
                            Next X
                    End Select
                Case 5
                    Select Case .TileHeight
                        Case RIEPAD.Heights.TH_40, RIEPAD.Heights.TH_48
                            'need to fill levels 2 -> 4
                            For X = 2 To 4

                                Call typeItem.LoadItemType(index, "^", "Above Element", X - 1, .PanelLocation, mTileInfo.ConvertTileHeight_TH_STR(TheLevelHeight(X)), True, False)
                            Next X
                    End Select
                Case 4
                    Select Case .TileHeight
                        ' A 6-inch element at level 4 covers only level 3, so exactly one filler
                        ' is added at position 2.
                        Case RIEPAD.Heights.TH_6
                            'need to fill level 3
                            Call typeItem.LoadItemType(index, "^", "Above Element", 2, .PanelLocation, mTileInfo.ConvertTileHeight_TH_STR(TheLevelHeight(3)), True, False)

                    End Select
                Case 3
                    Select Case .TileHeight
                        Case RIEPAD.Heights.TH_20
                            'need to fill level 2

                            Call typeItem.LoadItemType(index, "^", "Above Element", 1, .PanelLocation, mTileInfo.ConvertTileHeight_TH_STR(TheLevelHeight(2)), True, False)

                    End Select
            End Select
        End With

    End Sub
    ''' <summary>
    ''' Returns the top level of the base panel, but only when it is a screen assembly; any other
    ''' type or an unlisted height returns 0.
    ''' </summary>
    Private Function FindBaseTopLevel() As Integer
        With cPanel(0)
            If .Type = cOBRELIAPanel.Types.Screen_Assembly Then
                Select Case .pHeight
                    Case cOBRELIAPanel.PanelHeights.PH_23
                        FindBaseTopLevel = 3
                    ' The 43-inch and 51-inch heights share top level 5.
                    Case cOBRELIAPanel.PanelHeights.PH_43
                        FindBaseTopLevel = 5
                    Case cOBRELIAPanel.PanelHeights.PH_51
                        FindBaseTopLevel = 5
                    Case cOBRELIAPanel.PanelHeights.PH_63
                        FindBaseTopLevel = 7
                    Case cOBRELIAPanel.PanelHeights.PH_83
                        FindBaseTopLevel = 9
                End Select
            End If
        End With

    End Function
    ''' <summary>
    ''' Loads the type's items level by level, from 1 up to the top screen level for the base
    ''' height: for each placed or imported element its fillers come first and then the element
    ''' itself, empty levels get a "~" item, and the add-on panel comes last.
    ''' </summary>
    Private Sub LoadElementTypes()

        'uses .id of the screen item in level (just to make it easier for me)
        '1=3",2=14",3=6",4=20",5=20",6=3",7=20",8=3",9=20",10=3"  ((^ = need to do above item))
        Dim X As Integer
        Dim Y As Integer


        'put the screen item in first
        If cPanel(0).Type = cOBRELIAPanel.Types.Screen_Assembly Then
            ' Y stays 0 when the base is not a screen assembly or its height is unlisted, so no
            ' level items are loaded then.
            Select Case cPanel(0).pHeight
                Case cOBRELIAPanel.PanelHeights.PH_23
                    'max screen is level 4
                    Y = 4
                Case cOBRELIAPanel.PanelHeights.PH_43
                    'max screen is level 6
                    Y = 6
                Case cOBRELIAPanel.PanelHeights.PH_51
                    'max screen is level 6
                    Y = 6
                Case cOBRELIAPanel.PanelHeights.PH_63
                    'max screen is level 8
                    Y = 8
                Case cOBRELIAPanel.PanelHeights.PH_83
                    'max screen is level 10
                    Y = 10
            End Select
        End If

        ' A level marked as having a tile but with no found, placed or imported tile loads
        ' nothing.
        For X = 1 To Y
            If TileOn_OutsideLevel(X) Then
                If boolFoundOutside(X) Then
                    With cTile(intTileOutside(X))
                        ' Fillers are loaded before the element, so they come before it in the
                        ' type's item list.
                        If .Placed Or .Imported Then
                            'tall elements get addition placeholder items to fill in height
                            Call LoadPlaceHoldItem(X, intTileOutside(X))

                            'Call SaveToType panel tile names
                            Call typeItem.LoadItemType(intTileOutside(X), VB.Replace(.PartNumber, "xx", ""), mTileInfo.ConvertTileType_TT_STR(.Type, RIEPAD.ServiceBeamPowerOptions.NP, RIEPAD.WhiteboardConfigurations.None, RIEPAD.AccessoryConfigurations.None), .VeritcalPosition, .PanelLocation, ItemHeight(intTileOutside(X)), False, False)
                        End If
                    End With
                End If
            Else
                'still call it, its empty position but blk is read as junk, make sure PartNumber is empty or I flag it with a ~ so UDFB.file does not read in the wrong element
                Call typeItem.LoadItemType(intTileOutside(X), "~", "None", X - 1, 0, mTileInfo.ConvertTileHeight_TH_STR(TheLevelHeight(X)), True, False)
            End If
        Next

        'now the add-on panel or spacer
        If Outsidepanel(1).Visible = True Then
            ' The add-on uses its part number without the last two characters, goes at the level
            ' from FindAddOnTopLevel, and is the only item loaded with its last flag set to True.
            Call typeItem.LoadItemType(1, cPanel(1).PartNumber.Substring(0, cPanel(1).PartNumber.Length - 2), "Panel Add-On", FindAddOnTopLevel(1), 2, cPanel(1).pHeightSTR, False, True)
        End If

    End Sub

End Class
