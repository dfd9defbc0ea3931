Option Strict Off
Option Explicit On

Imports LANLADOR.mComm
Imports LANLADOR.mDeclare
Imports LANLADOR.mMath
Imports LANLADOR.mRevitText
Imports LANLADOR.mTOSFonts
Imports LANLADOR.mModGlobals
Imports LANLADOR.mModGraphic
Imports LANLADOR.mResizeForm
Imports System.IO
Imports LANLADOR.mTiles


Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the .msb drawing-symbol file through file number 1. The output is a [Global] section,
    ''' then one 2D and one 3D [Sym_n] block per panel width, and each 2D block is followed by 13
    ''' [Attr_n_m] text sections. Errors are reported in a message box, and any partly written file
    ''' is left in place.
    ''' </summary>
    Private Sub Save_MSB(ByVal FilePath As String)
        '*****************
        'Last Modified: 08/01/08
        '   make changes to exporting the msb file
        '   to follow the correct size syntax (2"x2" becomes 2x2)
        '*****************
        Try
            Dim vtPanel As Integer
            Dim i As Integer
            Dim sTheLine As String
            Dim vtPosCount As Integer
            Dim vtAttrPos As Short

            ' Must run before the 3D blocks read intTileInside, intTileOutside and the found
            ' flags, so that those arrays match the current tile layout.
            FindInsideOutsideTiles()

            ' This returns before any file is opened, so the closing FileClose at the end of the
            ' method is not reached on this path.
            If FilePath = "" Then 'No file path detected.
                MsgBox("No file path specified to save to.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "  No Save Path Specified")
                Exit Sub
            End If

            ' Any existing file is deleted first, so the new output never mixes with an older
            ' symbol list.
            If Dir(FilePath) <> "" Then 'The msb file exists
                Kill(FilePath)
            End If

            ' File number 1 is released in case an earlier run left it open, so the FileOpen that
            ' follows can claim it.
            FileClose(1)   'make sure that this file is closed
            FileOpen(1, FilePath, OpenMode.Output)

            'Get the number of symbol in the file
            vtPosCount = 0
            ' A special panel has a single custom width, so it counts as one symbol pair.
            If mSelriliaSpecials.MakeSpecial = True Then
                vtPosCount = 1
            Else
                ' Candidate widths are 18, 24, 30, 36, 42, 48, 54 and 60, which is eight values.
                ' For example, if WidthOK accepts only 24 and 30, the count is 2, and after
                ' doubling the file holds Sym_1 to Sym_4.
                For i = 18 To 60 Step 6
                    If WidthOK(i) Then
                        vtPosCount = vtPosCount + 1
                    End If
                Next i
            End If

            'The columns are repeated twice in MSB file
            vtPosCount = vtPosCount * 2

            ' The loop bound is taken after doubling, so each accepted width yields a 2D symbol on
            ' an odd number followed by a 3D symbol on the next even number.
            Dim intLoopStop = vtPosCount

            Dim intPanelWidth As Integer
            If mSelriliaSpecials.MakeSpecial = True Then
                'Selrilia specials
                intPanelWidth = CInt(mSelriliaSpecials.makeSpecialWidth)
            Else
                ' The export starts from the smallest accepted width. Later in the loop the width
                ' is raised by 6 after each 3D block, so every 2D/3D pair shares one width.
                For i = 18 To 60 Step 6
                    If WidthOK(i) = True Then
                        intPanelWidth = i
                        Exit For
                    End If
                Next i
            End If

            'Panel height
            Dim intPanelHeight As Double = 3

            'Write global section containing # of symbols in msb file.
            PrintLine(1, "[Global]")
            ' NumSym is the doubled count. It is written before any blocks and is not corrected if
            ' a block is later skipped.
            PrintLine(1, "NumSym=" & vtPosCount)
            PrintLine(1, "IF=TOS")
            PrintLine(1, "TY=" & strPanelTypeName)
            PrintLine(1, "MF=BELTARA")
            PrintLine(1, "SS= ")
            PrintLine(1, "SL=-TSSMT.SYL")

            'Write to file
            For vtPanel = 1 To intLoopStop

                Dim SymbolType As String
                Dim BlockWidth As Short
                Dim BlockHeight As Short

                ' The odd cases 1 to 15 cover the largest possible count, since eight widths times
                ' two gives 16 symbols. Every even number falls to the 3D branch.
                Select Case vtPanel
                    Case 1, 3, 5, 7, 9, 11, 13, 15
                        'Odd number is 2D
                        SymbolType = "2D"

                        ' The component count from Component2D becomes NumComp. NumAttr is 13 for
                        ' 2D because exactly 13 attribute sections are written after each 2D
                        ' block, and it is 0 for 3D, which writes none.
                        BlockWidth = Component2D()
                        BlockHeight = 13
                    Case Else
                        SymbolType = "3D"

                        BlockWidth = Component3D()
                        BlockHeight = 0

                End Select

                'Always print panel bottom, then panel top
                If WidthOK(intPanelWidth) Then

                    'Print start of block
                    '--------------------
                    PrintLine(1, "")
                    ' Blocks are written only when WidthOK accepts the current width. A rejected
                    ' width produces no section for that symbol number, and it also skips the
                    ' width step that follows the 3D block.
                    PrintLine(1, "[Sym_" & vtPanel & "]")
                    PrintLine(1, "NumComp=" & CStr(BlockWidth))
                    PrintLine(1, "NumAttr=" & CStr(BlockHeight))
                    ' Substring(0) returns the whole string, so this prints "2D" or "3D".
                    PrintLine(1, "ST=" & SymbolType.Substring(0))
                    PrintLine(1, "PW=" & intPanelWidth)
                    PrintLine(1, "PD=" & intPanelHeight)
                    PrintLine(1, "W1=-12,-12")
                    ' The window runs from -12,-12 to the width plus 6 and the height plus 23.
                    ' With width 24 and height 3 this prints "W2=30,26".
                    PrintLine(1, "W2=" & intPanelWidth + 6 & "," & intPanelHeight + 23)

                    If SymbolType = "2D" Then
                        ' The block name is the width followed by the type name. For width 24 and
                        ' type ABC, the 2D name is "24ABC" and the 3D name is "24ABC-3".
                        PrintLine(1, "BL=" & intPanelWidth.ToString() & strPanelTypeName)
                    Else
                        PrintLine(1, "BL=" & intPanelWidth.ToString() & strPanelTypeName & "-3")
                    End If


                    PrintLine(1, "IP=0,0,0")

                    If SymbolType = "2D" Then
                        'Write bottoms
                        '-------------
                        Dim iAddOn As Integer
                        ' intCompCount numbers the components in writing order. It starts at 1
                        ' when the base panel is written and at 0 otherwise, and each later
                        ' component takes the next number.
                        Dim intCompCount As Integer

                        'Write power panel first
                        If cPanel(0).Visible Then
                            'Write component
                            intCompCount = 1
                            ' Index 0 is the base panel. Each of its four types gets its own
                            ' description and a symbol name from Symbol2DName.
                            Select Case cPanel(0).Type
                                Case cTOSPanel.PanelTypes.Power_Panel
                                    WriteSymbol_2D(intCompCount, vtPanel, intPanelWidth, "Power Panel", Symbol2DName(intPanelWidth, cTOSPanel.PanelTypes.Power_Panel), "Panel_201-001")

                                Case cTOSPanel.PanelTypes.Modular_Power_Panel
                                    WriteSymbol_2D(intCompCount, vtPanel, intPanelWidth, "Modular Power Panel", Symbol2DName(intPanelWidth, cTOSPanel.PanelTypes.Modular_Power_Panel), "Panel_201-001")

                                Case cTOSPanel.PanelTypes.Super_Panel
                                    WriteSymbol_2D(intCompCount, vtPanel, intPanelWidth, "Super Panel", Symbol2DName(intPanelWidth, cTOSPanel.PanelTypes.Super_Panel), "Panel_201-001")

                                Case cTOSPanel.PanelTypes.Door_Panel
                                    WriteSymbol_2D(intCompCount, vtPanel, intPanelWidth, "Door Panel", Symbol2DName(intPanelWidth, cTOSPanel.PanelTypes.Door_Panel), "Panel_201-001")

                            End Select

                        Else
                            intCompCount = 0
                        End If

                        'Write stack on period and blocks
                        '---------------------------------------------
                        For iAddOn = 1 To 4
                            ' Visibility comes from the Outsidepanel slot, but the symbol kind
                            ' comes from cPanel at the same index. All four add-on slots are
                            ' always checked in the 2D pass.
                            If Outsidepanel(iAddOn).Visible Then
                                'Write component
                                intCompCount = intCompCount + 1
                                ' The counter has already been advanced, so a visible slot whose
                                ' type matches none of these cases still uses up a component
                                ' number.
                                Select Case cPanel(iAddOn).Type
                                    Case cTOSPanel.PanelTypes.AddOn
                                        WriteSymbol_2D(intCompCount, vtPanel, intPanelWidth, "Add-on Module", Symbol2DName(intPanelWidth, cTOSPanel.PanelTypes.AddOn), "Panel_201-001")

                                    Case cTOSPanel.PanelTypes.AddOn_LayIn
                                        WriteSymbol_2D(intCompCount, vtPanel, intPanelWidth, "Add-on Module_LayIn", Symbol2DName(intPanelWidth, cTOSPanel.PanelTypes.AddOn_LayIn), "Panel_201-001")

                                    Case cTOSPanel.PanelTypes.AddOn_PE42
                                        WriteSymbol_2D(intCompCount, vtPanel, intPanelWidth, "Add-on Module_PE42", Symbol2DName(intPanelWidth, cTOSPanel.PanelTypes.AddOn_PE42), "Panel_201-001")

                                End Select
                            End If

                        Next iAddOn

                        'Write Top Trim
                        If cPanel(0).TopTrim <> cTOSPanel.TopTrims.N Then
                            'Write component
                            intCompCount = intCompCount + 1
                            'Sheet metal is 3" wide.  We need to grab the last valid width
                            WriteSymbol_2D(intCompCount, vtPanel, intPanelWidth, "Top Trim", "-TS" & intPanelWidth & "TS", "Panel_201-001")
                        End If
                    Else
                        'Write tops
                        '----------
                        Dim iAddOn As Integer
                        ' The 3D pass uses the same numbering rule as the 2D pass. In addition,
                        ' every component here carries a rotation and an insertion point.
                        Dim intCompCount As Integer

                        'Write power panel first
                        If cPanel(0).Visible Then
                            'Write component
                            intCompCount = 1
                            ' All four base panel types are labelled "Power Panel" and inserted at
                            ' the origin with no rotation. Only the symbol name from Symbol3DName
                            ' differs between them.
                            Select Case cPanel(0).Type
                                Case cTOSPanel.PanelTypes.Power_Panel
                                    WriteSymbol_3D(intCompCount, vtPanel, intPanelWidth, "Power Panel", 0, "0,0,0", Symbol3DName(intPanelWidth, cTOSPanel.PanelTypes.Power_Panel), "Panel_201-001")
                                Case cTOSPanel.PanelTypes.Modular_Power_Panel
                                    WriteSymbol_3D(intCompCount, vtPanel, intPanelWidth, "Power Panel", 0, "0,0,0", Symbol3DName(intPanelWidth, cTOSPanel.PanelTypes.Modular_Power_Panel), "Panel_201-001")
                                Case cTOSPanel.PanelTypes.Super_Panel
                                    WriteSymbol_3D(intCompCount, vtPanel, intPanelWidth, "Power Panel", 0, "0,0,0", Symbol3DName(intPanelWidth, cTOSPanel.PanelTypes.Super_Panel), "Panel_201-001")
                                Case cTOSPanel.PanelTypes.Door_Panel
                                    WriteSymbol_3D(intCompCount, vtPanel, intPanelWidth, "Power Panel", 0, "0,0,0", Symbol3DName(intPanelWidth, cTOSPanel.PanelTypes.Door_Panel), "Panel_201-001")
                            End Select

                        Else
                            intCompCount = 0
                        End If

                        'Write stack on panels
                        'Assume only one label file type can stack on a power panel, therefore the first stack on panel determines what symbol/label name to use
                        '-------------------------------------------------------------------------
                        If cPanel(0).StackOnCount > 0 Then
                            ' Unlike the 2D pass, only slots 1 up to the base panel's StackOnCount
                            ' are visited, and visibility is read from cPanel instead of
                            ' Outsidepanel.
                            For iAddOn = 1 To cPanel(0).StackOnCount
                                If cPanel(iAddOn).Visible Then
                                    'Write component
                                    intCompCount = intCompCount + 1
                                    Select Case cPanel(iAddOn).Type
                                        Case cTOSPanel.PanelTypes.AddOn
                                            If iAddOn = 1 Then
                                                ' Exactly one of the four flags passed to AddOnIPZ
                                                ' is True, and it matches the slot number. Its
                                                ' result becomes the Z part of the insertion point,
                                                ' while X and Y stay 0. The slot number is also
                                                ' passed to Symbol3DName.
                                                WriteSymbol_3D(intCompCount, vtPanel, intPanelWidth, "AddOn", 0, "0,0," & AddOnIPZ(True, False, False, False), Symbol3DName(intPanelWidth, iAddOn), "Panel_201-001")
                                            ElseIf iAddOn = 2 Then
                                                WriteSymbol_3D(intCompCount, vtPanel, intPanelWidth, "AddOn", 0, "0,0," & AddOnIPZ(False, True, False, False), Symbol3DName(intPanelWidth, iAddOn), "Panel_201-001")
                                            ElseIf iAddOn = 3 Then
                                                WriteSymbol_3D(intCompCount, vtPanel, intPanelWidth, "AddOn", 0, "0,0," & AddOnIPZ(False, False, True, False), Symbol3DName(intPanelWidth, iAddOn), "Panel_201-001")
                                            ElseIf iAddOn = 4 Then
                                                WriteSymbol_3D(intCompCount, vtPanel, intPanelWidth, "AddOn", 0, "0,0," & AddOnIPZ(False, False, False, True), Symbol3DName(intPanelWidth, iAddOn), "Panel_201-001")
                                            End If
                                        Case cTOSPanel.PanelTypes.AddOn_LayIn
                                            If iAddOn = 1 Then
                                                WriteSymbol_3D(intCompCount, vtPanel, intPanelWidth, "AddOn - LayIn", 0, "0,0," & AddOnIPZ(True, False, False, False), Symbol3DName(intPanelWidth, iAddOn), "Panel_201-001")
                                            ElseIf iAddOn = 2 Then
                                                WriteSymbol_3D(intCompCount, vtPanel, intPanelWidth, "AddOn - LayIn", 0, "0,0," & AddOnIPZ(False, True, False, False), Symbol3DName(intPanelWidth, iAddOn), "Panel_201-001")
                                            ElseIf iAddOn = 3 Then
                                                WriteSymbol_3D(intCompCount, vtPanel, intPanelWidth, "AddOn - LayIn", 0, "0,0," & AddOnIPZ(False, False, True, False), Symbol3DName(intPanelWidth, iAddOn), "Panel_201-001")
                                            ElseIf iAddOn = 4 Then
                                                WriteSymbol_3D(intCompCount, vtPanel, intPanelWidth, "AddOn - LayIn", 0, "0,0," & AddOnIPZ(False, False, False, True), Symbol3DName(intPanelWidth, iAddOn), "Panel_201-001")
                                            End If
                                        Case cTOSPanel.PanelTypes.AddOn_PE42
                                            If iAddOn = 1 Then
                                                WriteSymbol_3D(intCompCount, vtPanel, intPanelWidth, "Add-On - PE42", 0, "0,0," & AddOnIPZ(True, False, False, False), Symbol3DName(intPanelWidth, iAddOn), "Panel_201-001")
                                            ElseIf iAddOn = 2 Then
                                                WriteSymbol_3D(intCompCount, vtPanel, intPanelWidth, "Add-On - PE42", 0, "0,0," & AddOnIPZ(False, True, False, False), Symbol3DName(intPanelWidth, iAddOn), "Panel_201-001")
                                            ElseIf iAddOn = 3 Then
                                                WriteSymbol_3D(intCompCount, vtPanel, intPanelWidth, "Add-On - PE42", 0, "0,0," & AddOnIPZ(False, False, True, False), Symbol3DName(intPanelWidth, iAddOn), "Panel_201-001")
                                            ElseIf iAddOn = 4 Then
                                                WriteSymbol_3D(intCompCount, vtPanel, intPanelWidth, "Add-On - PE42", 0, "0,0," & AddOnIPZ(False, False, False, True), Symbol3DName(intPanelWidth, iAddOn), "Panel_201-001")
                                            End If
                                    End Select
                                End If
                            Next iAddOn

                        End If

                        ' There are seven tile positions, and each may hold an inside tile, an
                        ' outside tile or both.
                        For i = 1 To 7
                            If boolFoundInside(i) = True Then
                                'Write inside tiles
                                Dim TileObject As TOSPAD
                                TileObject = cTile(intTileInside(i))
                                With TileObject
                                    ' Inside tiles of type None_PT, Glazed_Back, Open_Back or
                                    ' Architectural_Glazed_Back are not written, and the counter
                                    ' advances only for tiles that are written. The label joins
                                    ' the tile's color label, a dash and its ACADColor.
                                    If .Type <> TOSPAD.TileTypes.None_PT And
                                        .Type <> TOSPAD.TileTypes.Glazed_Back And
                                        .Type <> TOSPAD.TileTypes.Open_Back And
                                        .Type <> TOSPAD.TileTypes.Architectural_Glazed_Back Then

                                        intCompCount = intCompCount + 1
                                        ' The description embeds the component number. For
                                        ' example, the fifth component written is named
                                        ' "In_Tile_5".
                                        WriteSymbol_3D(intCompCount, vtPanel, intPanelWidth, "In_Tile_" & intCompCount, 0, TileInsertionPoint_3D(intPanelWidth, "0", NewHeights(intTileInside(i))), Symbol3DName(intPanelWidth, intTileInside(i), .HeightSTR), FindTileColorLabel(.ButtonColor, intTileInside(i)) & "-" & .ACADColor)
                                    End If
                                End With
                                ' Only the local reference is cleared; the entry in cTile is
                                ' unaffected.
                                TileObject = Nothing

                            End If

                            ' Outside tiles are always written once found, with no type filter.
                            ' They use a rotation of 180 so they face the opposite side from the
                            ' inside tiles.
                            If boolFoundOutside(i) = True Then
                                'Write outside tiles
                                intCompCount = intCompCount + 1
                                Dim TileObj As TOSPAD
                                TileObj = cTile(intTileOutside(i))
                                With TileObj
                                    WriteSymbol_3D(intCompCount, vtPanel, intPanelWidth, "Out_Tile_" & intCompCount, 180, TileInsertionPoint_3D(intPanelWidth, "0", NewHeights(intTileOutside(i))), Symbol3DName(intPanelWidth, intTileOutside(i), .HeightSTR), FindTileColorLabel(.ButtonColor, intTileOutside(i)) & "-" & .ACADColor)
                                End With
                                TileObj = Nothing
                            End If
                        Next i

                        'Write Top Trim
                        If cPanel(0).TopTrim <> cTOSPanel.TopTrims.N Then
                            'Write component
                            intCompCount = intCompCount + 1
                            ' The trim sits one unit below the total height. A label reading 66
                            ' gives a Z value of "65".
                            WriteSymbol_3D(intCompCount, vtPanel, intPanelWidth, "TopTrim", 0, TileInsertionPoint_3D(intPanelWidth, "0", CStr(mComm.ConvertStrToInt(lblTotalHeight.Text) - 1)), Symbol3DName(intPanelWidth), "TopTrim-254")
                        End If

                        ' The width steps to the next candidate only after the 3D half of a pair,
                        ' so the next 2D symbol starts at the new width. The step stops at 60, and
                        ' special panels keep their single width.
                        If mSelriliaSpecials.MakeSpecial = False Then
                            If intPanelWidth < 60 Then intPanelWidth = intPanelWidth + 6
                        End If
                    End If

                    ' Each 2D symbol gets exactly 13 attributes, matching its NumAttr line.
                    ' Position 3 uses large text, and position 11 uses a different layer from the
                    ' default. Positions 12 and 13 are the only visible ones (VI=1).
                    If SymbolType = "2D" Then
                        'Add the attributes
                        For vtAttrPos = 1 To 13
                            'Print begin
                            PrintLine(1, "")
                            PrintLine(1, "[Attr_" & vtPanel & "_" & vtAttrPos & "]")

                            'Find the attribute name
                            If vtAttrPos = 3 Then
                                PrintLine(1, "LC=Pnltext_221-007")
                                PrintLine(1, "TH=6")
                                PrintLine(1, "TW=0.5")
                                PrintLine(1, "VI=0")
                            ElseIf vtAttrPos = 11 Then
                                PrintLine(1, "LC=Pnltext_221-007")
                                PrintLine(1, "TH=0.7171")
                                PrintLine(1, "TW=0.5")
                                PrintLine(1, "VI=0")
                            ElseIf vtAttrPos = 12 Or vtAttrPos = 13 Then
                                PrintLine(1, "LC=Pnltext_221-007")
                                PrintLine(1, "TH=6")
                                PrintLine(1, "TW=0.625")
                                PrintLine(1, "VI=1")
                            Else
                                PrintLine(1, "LC=Specattr-003")
                                PrintLine(1, "TH=0.7171")
                                PrintLine(1, "TW=0.625")
                                PrintLine(1, "VI=0")
                            End If

                            'Find the location of the text
                            Dim TextPlaceX As String
                            Dim TextPlaceY As String
                            Dim TextPlaceZ As String

                            TextPlaceX = "0"
                            TextPlaceY = "0"
                            TextPlaceZ = "0"
                            ' The three values start as "0", so any coordinate that
                            ' TextPlacementLocation leaves unchanged is printed as 0.
                            TextPlacementLocation(vtAttrPos, intPanelWidth, CDbl(intPanelHeight), TextPlaceX, TextPlaceY, TextPlaceZ)

                            'Print the location
                            sTheLine = Trim(TextPlaceX) & "," & Trim(TextPlaceY) & "," & Trim(TextPlaceZ)
                            PrintLine(1, "TP=" & sTheLine)

                            '-------------------------------------------------
                            'Figure what to print out for the text attribute

                            Dim vtText As String
                            Dim TextCode As String
                            Dim strValue As String
                            Dim strJust As String

                            vtText = ""
                            TextCode = ""
                            strValue = ""
                            strJust = ""
                            ' The text, prompt, value and justification start empty, so any that
                            ' FindAttribute does not set are printed as an empty value after the
                            ' key.
                            FindAttribute(vtAttrPos, vtText, TextCode, strValue, strJust, intPanelWidth)

                            'Print attribute text
                            PrintLine(1, "AT=" & vtText)
                            PrintLine(1, "AP=" & TextCode)
                            PrintLine(1, "AV=" & strValue)
                            PrintLine(1, "AJ=" & strJust)
                            '-------------------------------------------------
                        Next vtAttrPos

                    End If
                End If

            Next vtPanel

        Catch ex As Exception
            ' File number 1 is closed here so that a failed export does not keep it locked for the
            ' next save. Whatever was already written stays on disk.
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Save msb file")
            FileClose(1)
            Me.Cursor = System.Windows.Forms.Cursors.Default
        End Try

        ' This runs after both a normal finish and a caught error, but not after the early exit
        ' for an empty path.
        FileClose(1)
    End Sub


    ''' <summary>
    ''' Returns True only when the dialog is accepted and SaveFiles succeeds. It also returns the
    ''' default False when both the first two Outsidepanel slots are hidden or the dialog is
    ''' cancelled.
    ''' </summary>
    Private Function SaveAs() As Boolean

        '*************************
        'Renamed from SaveAS_Click
        'Moved subchange_events to their respective controls
        'Added IF statement to clear change_event IF statements
        '*************************

        If Outsidepanel(0).Visible = False And Outsidepanel(1).Visible = False Then Exit Function
        Dim sName As New System.Windows.Forms.SaveFileDialog
        ' The old name is kept so that, after the dialog, the code can tell whether the user kept
        ' the same type name.
        Dim sOldName As String = strPanelTypeName
        Dim dlgNextFile As System.Windows.Forms.SaveFileDialog
        dlgNextFile = sName

        With dlgNextFile
            .Title = "Save As"
            .Filter = "pty files (*.pty)|*.pty|All files (*.*)|*.*"
            .DefaultExt = "pty"
            .InitialDirectory = strTheProjectPath
            .FileName = strPanelTypeName & ".pty"
            If .ShowDialog = System.Windows.Forms.DialogResult.OK Then

                'Strip the file name
                Dim iLastSlash As Integer
                ' InStrRev gives the 1-based position of the last backslash, which equals the
                ' 0-based index of the first character after it. For "C:\p\ABC.pty" it returns 5,
                ' and Substring(5) is "ABC.pty". Trimming four characters then leaves "ABC".
                iLastSlash = Math.Max(InStrRev(.FileName, "\"), InStrRev(.FileName, "/"))
                strPanelTypeName = .FileName.Substring(iLastSlash)
                'Remove the extension
                strPanelTypeName = strPanelTypeName.Substring(0, strPanelTypeName.Length - 4)
                'Update combobox
                cboTypes.Text = strPanelTypeName

                'Set the bool to replace the existing file.
                If strPanelTypeName = sOldName Then
                    'checks to see if the file name is the same as the type name
                    'If it is, sets the replace existing file to true
                    ReplaceExistingFile = True
                Else
                    'If it isn't, just leave it.
                End If

                ' SaveFiles performs the name checks and writes all the files.
                ' ReplaceExistingFile, set just before, is reset by SaveFiles after a successful
                ' save.
                If SaveFiles() Then
                    Return True
                Else
                    Return False
                End If
            End If
        End With
    End Function

    ''' <summary>
    ''' Adds the PL list price of every visible panel slot from 0 to 4 and every tile from 0 to 14
    ''' that is placed or visible. An empty PL counts as zero.
    ''' </summary>
    Private Function TotalListPrice() As String
        'Total panel list price

        Dim iTile As Integer ''''''Variable used for for loop
        Dim dblListPrice As Double ''''''Variable used for stringing together the list price
        Dim dblListPriceAdd As Double ''''''Variable used for converting string to a double
        For iTile = 0 To 4
            If Outsidepanel(iTile).Visible = True Then
                If cPanel(iTile).sifData.PL <> "" Then
                    dblListPriceAdd = ConvertStrToDbl(cPanel(iTile).sifData.PL)
                Else
                    dblListPriceAdd = 0
                End If
                dblListPrice = dblListPrice + dblListPriceAdd
            End If
        Next iTile
        ' A tile is counted when either flag is set, so a placed tile that is hidden is still
        ' priced.
        For iTile = 0 To 14
            If cTile(iTile).Placed = True Or cTile(iTile).Visible = True Then
                If cTile(iTile).sifData.PL <> "" Then
                    dblListPriceAdd = ConvertStrToDbl(cTile(iTile).sifData.PL)
                Else
                    dblListPriceAdd = 0
                End If
                dblListPrice = dblListPrice + dblListPriceAdd
            End If
        Next iTile
        ' Formats the sum with thousands separators and two decimals. For example, 1234.5 becomes
        ' "1,234.50" and an empty selection gives "0.00".
        Return Format(dblListPrice, "#,##0.00")
    End Function

    ''' <summary>
    ''' The checks run in this order: empty name, then length and spaces, then project path.
    ''' Save_PTY then acts as the gate: the SIF, MSB, TYP and bitmap outputs are written only when
    ''' it succeeds, and their own results are not checked.
    ''' </summary>
    Private Function SaveFiles(Optional ByVal Imported As Boolean = False) As Boolean

        '*************************
        'Renamed from mnuSaveFiles_Click
        '*************************
        'Change the function to accommodate the changes made to the file list.

        Dim boolSave As Boolean
        boolSave = True


        'Change the save routine to accommodate for the lengths of 20 characters or less.

        If strPanelTypeName = "" Then
            MsgBox("Panel Type name cannot be empty.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "  Invalid Panel Type Name")
            cboTypes.Text = lblTotalHeight.Text 'Reset.
            Return False
        End If

        ' Imported saves skip the length and space checks, the project path check and the price
        ' total.
        If Imported = False Then
            ' A name over 20 characters or containing any space is rejected. For example, "MY
            ' PANEL" fails because of its space.
            If strPanelTypeName.Length > 20 Then
                boolSave = False
            ElseIf InStr(strPanelTypeName, " ") > 0 Then
                boolSave = False
            End If

            If boolSave = False Then
                MsgBox("Panel Type name must have no space and no longer than 20 characters", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "  Invalid Panel Type Name")
                cboTypes.Focus()
                Return False
            End If

            If strTheProjectPath = "" Then
                MsgBox("There is currently no project path set." & Chr(13) & "Save files are saved to the project directory, so can not continue.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "  No Project Path Specified - Can Not Save")
                Return False
            End If

            'Panel Total Price.
            ListPriceTotal = TotalListPrice()
        End If

        ' The wait cursor and the Wait flag stay set while the files are written. Both are cleared
        ' at the end on success and on failure alike.
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Wait = True

        ' The .pty file goes to the project folder, the .msb file to the 3D symbol folder, and the
        ' remaining outputs to the SIF folder, all named after the panel type.
        If Save_PTY(strTheProjectPath & "\" & strPanelTypeName & ".pty") Then
            Call Save_SIF(strTheSIFFiles_Dir)
            Call Save_MSB(strThe3DSym_Dir & "\" & strPanelTypeName & ".msb")
            Call Save_TYP(strTheSIFFiles_Dir)
            Call SavePanelBMP(strTheSIFFiles_Dir & "\" & strPanelTypeName)
            Dim sName As String = strPanelTypeName & ".pty"
            Dim i As Integer
            With lstTypesList
                ' FindString returns -1 when no item starts with the name (ignoring case), so the
                ' file is listed only once. The loop then clears the current selection before the
                ' saved entry is selected.
                If .FindString(sName) < 0 Then .Items.Add(sName)
                For i = 0 To lstTypesList.Items.Count - 1
                    If .SelectedIndex = i Then .SetSelected(i, False)
                Next i
                .SelectedIndex = .FindString(sName)
            End With
            ' Once the save succeeds, the new-type, type-changed and replace-existing flags are
            ' reset so the next edit starts clean.
            newType = False
            Status_Text_Icon("File Saved", Nothing)
            If typeChanged = True Then typeChanged = False
            SaveFiles = True
            ReplaceExistingFile = False
        Else
            Status_Text_Icon("File not saved.", Nothing)
            'Could not save one of the files.  When this happens, the user has been warned several times (different warnings with different situations).
            'Therefore, the file will not be saved.
            SaveFiles = False
        End If

        Me.Cursor = System.Windows.Forms.Cursors.Default
        Wait = False
        ' Clearing AcceptButton means pressing Enter no longer triggers a default button on the
        ' form.
        Me.AcceptButton = Nothing

    End Function
End Class
