Imports QUALALIN.mDeclare
Imports QUALALIN.mPanelBuilder
Imports QUALALIN.TDIPAD
Imports QUALALIN.cBELROLIOPanel
Imports Microsoft.VisualBasic.DateAndTime
Imports QUALALIN.TDIPAD.modGeneral
Imports VB = Microsoft.VisualBasic
Imports System.IO
Imports System.Drawing.Printing
Imports QUALALIN.Constants
Imports System.Resources

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

#Region " Variables "



#End Region

    ''' <summary>
    ''' Maps attribute numbers 1 to 11 to a tag, prompt, value and justification code, returned
    ''' through the ByRef arguments. Any other number leaves them unchanged. Save_MSB clears them
    ''' before each call, so such a number would print empty values.
    ''' </summary>
    Public Sub FindAttribute(iAttribute As Short, ByRef sAttrTag As String, ByRef sAttrPrompt As String,
                           ByRef sAttrVal As String, ByRef sAttrAj As String, iWid As Integer)
        Select Case iAttribute
            Case 1
                sAttrTag = "PARTNUMB"
                sAttrPrompt = "Part Number"
                ' The part number depends on both the main panel's PartNumber and the width, so
                ' every width symbol gets its own value.
                sAttrVal = FindPartNumber_Full(cPanel(0).PartNumber, iWid)
                sAttrAj = "BC"
            Case 2
                sAttrTag = "PSQT"
                sAttrPrompt = "Quantity"
                sAttrVal = "1"
                sAttrAj = "BC"
            Case 3
                sAttrTag = "ITEXT"
                sAttrPrompt = "Install Text"
                ' Joins the width with the trimmed type name, for example 48 and "ABC" give
                ' "48ABC", the same text Save_MSB uses as the 2D block name.
                sAttrVal = iWid.ToString & Trim(strPanelTypeName)
                sAttrAj = "MC"
            Case 4
                sAttrTag = "PSMC"
                sAttrPrompt = "MFG"
                sAttrVal = CatalogCode
                sAttrAj = "BC"
            Case 5

                Dim sPsonValue As String
                Dim sOptionNames As String = Nothing
                Dim iCol As Integer
                Dim iRow As Integer

                With cPanel(0)
                    ' Walks option columns 1 to GTable_Counter and, in each, rows 1 to
                    ' FrameON_Level(column), joining every value with a leading backslash. For
                    ' example, levels 1 and 2 with values A, then B and C, give "\A\B\C".
                    If .FrameON_Counter > 0 Then
                        For iCol = 1 To .GTable_Counter
                            For iRow = 1 To .FrameON_Level(iCol)
                                ' sOptionNames starts as Nothing, which VB treats as equal to "", so the
                                ' first value starts the string.
                                If sOptionNames = "" Then
                                    sOptionNames = "\" & .sifdata.ONs(iCol, iRow)
                                Else
                                    sOptionNames = sOptionNames + "\" & .sifdata.ONs(iCol, iRow)
                                End If
                            Next
                        Next
                        sPsonValue = sOptionNames
                    Else
                        'Catch Samples Without Options
                        sPsonValue = "\ \ \" & strPanelTypeName
                    End If
                End With
                ' Every question mark is removed from the whole option string, for example "\A?\B"
                ' becomes "\A\B".
                If InStr(sPsonValue, "?") > 0 Then
                    sPsonValue = Replace(sPsonValue, "?", "")
                End If
                sAttrTag = "PSON"
                sAttrPrompt = "PSON"
                sAttrVal = sPsonValue
                sAttrAj = "BC"
            Case 6
                sAttrTag = "PSEC"
                sAttrPrompt = "PSEC"
                sAttrVal = "BELTARA"
                sAttrAj = "BC"
            Case 7
                sAttrTag = "TYPE"
                sAttrPrompt = "TYPE Path"
                ' Gives the .typ path in the SIF directory, for example width 48 and type "ABC"
                ' give "<dir>\48ABC.typ".
                sAttrVal = strTheSIFFiles_Dir & "\" & iWid & strPanelTypeName & ".typ"
                sAttrAj = "BC"
            ' Attributes 8 to 10 are written with an empty value.
            Case 8
                sAttrTag = "PST1"
                sAttrPrompt = "Tag 1"
                sAttrVal = ""
                sAttrAj = "BC"
            Case 9
                sAttrTag = "PST2"
                sAttrPrompt = "Tag 2"
                sAttrVal = ""
                sAttrAj = "BC"
            Case 10
                sAttrTag = "PST3"
                sAttrPrompt = "Tag 3"
                sAttrVal = ""
                sAttrAj = "BC"
            Case 11
                sAttrTag = "PANELTYPE"
                sAttrPrompt = "PANELTYPE"
                sAttrVal = "PANELTYPE"
                sAttrAj = "BC"


        End Select
    End Sub
    ''' <summary>
    ''' Builds a dash-separated code: BELROLIO, width, total height text, top cap, varrOT, base height
    ''' text and stacked count, plus the stacked panel height when exactly one panel is stacked. For
    ''' example, width 48, height "80", TopCap 2, base "6" and count 0 give "BELROLIO-48-80-2--6-0". Any
    ''' count other than 0 or 1 returns "".
    ''' </summary>
    Public Function FindAtrValue(Widthh As Integer, AtrTag As String) As String


        Dim varrStackOnCount, varrPo, varrOT, varrPHStr, varrCapNumb As String

        Dim varrWid As String
        Dim varrTPH As String
        Dim varrBH As String

        varrStackOnCount = ""
        varrPo = ""
        varrOT = ""
        varrPHStr = ""
        varrCapNumb = ""

        varrOT = ""

        varrWid = CStr(Widthh)
        varrTPH = lblTotalHeight.Text
        varrBH = lblBaseHeight.Text

        ' The count is held as a string, and the comparisons below convert it back to a number.
        varrStackOnCount = CStr(cPanel(0).StackOnCount)
        If varrStackOnCount = 1 Then
            ' The height string comes from cPanel(1), the stacked panel, and is only computed when
            ' exactly one panel is stacked.
            varrPHStr = ConvertPanelHeight_PH_STR(cPanel(1).pHeight)
        End If

        If varrStackOnCount = 1 Then
            FindAtrValue = "BELROLIO-" & varrWid & "-" & varrTPH & "-" & cPanel(0).TopCap.ToString & "-" & varrOT & "-" & varrBH & "-" & varrStackOnCount & "-" & varrPHStr
            Exit Function
        End If

        If varrStackOnCount = 0 Then
            FindAtrValue = "BELROLIO-" & varrWid & "-" & varrTPH & "-" & cPanel(0).TopCap.ToString & "-" & varrOT & "-" & varrBH & "-" & varrStackOnCount
            Exit Function
        End If

        FindAtrValue = ""
    End Function


    ''' <summary>
    ''' Writes an INI-style symbol file through file number 1. A [Global] section comes first. Then
    ''' each width gets a pair of [Sym_n] sections, odd n for 2D and even n for 3D. Each 2D symbol
    ''' is followed by eleven [Attr_n_k] sections.
    ''' </summary>
    Private Sub Save_MSB(ByVal FilePath As String)
        Try
            Dim iWid As Integer

            Dim WallLabelStr, AttTagStr, AttPromptStr, AttConstStr As String
            Dim iNumRows As Integer
            Dim iNumSym, i, iCurrentRow, iCurrentCol As Integer
            Dim iWidTest As Integer
            Dim dComp2DHt As Double
            Dim iComp As Short
            Dim nAttr As Short
            Dim iAttr As Short


            Dim iCurrentSym2D As Integer


            Dim sType As String
            Dim iSym As Integer
            Dim sTextPlacement As String

            ' Must run before the 3D tile loop, which reads the inside and outside tile arrays
            ' this fills.
            FindInsideOutsideTiles()

            ' An empty path shows a message and nothing is written.
            If FilePath = "" Then
                MsgBox("No file path specified to save to.", MsgBoxStyle.Exclamation, "  No Save Path Specified")
                Exit Sub
            End If
            'overwrite existing file if it exists
            If Dir(FilePath) <> "" Then Kill(FilePath)

            'close all files
            FileClose(1)

            ' Output mode starts the file empty. Number 1 was closed just above so that it is free
            ' to open here.
            FileOpen(1, FilePath, OpenMode.Output)

            'write file data

            iNumSym = 0

            ' A special panel gets exactly one width, so one 2D and one 3D symbol.
            If MakeSpecial Then
                iNumSym = 1
            Else
                'loop through widths 24 to 96 in 6" increments 
                For iWidTest = 24 To 96 Step 6
                    ' Thirteen widths are tried: 24, 30, up to 96. For example, if only 24 to 48
                    ' pass, that is 5 widths and NumSym becomes 10.
                    If WidthOK(iWidTest) Then iNumSym = iNumSym + 1

                Next
            End If

            iNumSym = iNumSym * 2 'panels are saved twice for 2D and 3D

            iNumRows = iNumSym

            If MakeSpecial Then
                ' A special panel uses the single width returned by makeSpecialWidth.
                iWid = CInt(makeSpecialWidth())
            Else
                ' The smallest passing width starts the loop. iWid then steps by 6 after each 3D
                ' symbol.
                For iWidTest = 24 To 96 Step 6
                    If WidthOK(iWidTest) Then
                        iWid = iWidTest
                        Exit For
                    End If
                Next
            End If

            ' This fixed depth of 3 is written as PD, used in the W2 corner and passed to the
            ' attribute text placement.
            dComp2DHt = 3

            PrintLine(1, "[Global]")
            PrintLine(1, "NumSym=" & iNumSym)
            PrintLine(1, "IF=" & CatalogCode)
            PrintLine(1, "TY=" & Trim(strPanelTypeName))
            PrintLine(1, "MF=BELTARA")
            PrintLine(1, "SS= ")
            PrintLine(1, "SL=-TISMT.SYL")


            ' Each width gets two iterations. The odd one writes the 2D symbol and the even one
            ' the 3D symbol, and both use the same iWid because the width only advances in the 3D
            ' branch.
            For iCurrentSym2D = 1 To iNumRows

                iSym = iCurrentSym2D
                ' The listed odd numbers reach 25. Thirteen widths give at most 26 symbols, so
                ' every odd symbol number in range is 2D.
                If iCurrentSym2D = 1 Or iCurrentSym2D = 3 Or iCurrentSym2D = 5 Or
                   iCurrentSym2D = 7 Or iCurrentSym2D = 9 Or iCurrentSym2D = 11 Or
                    iCurrentSym2D = 13 Or iCurrentSym2D = 15 Or iCurrentSym2D = 17 Or
                    iCurrentSym2D = 19 Or iCurrentSym2D = 21 Or
                     iCurrentSym2D = 23 Or iCurrentSym2D = 25 Then
                    sType = "2D"
                    iComp = Component2D()
                    ' Only 2D symbols carry the 11 general attributes; 3D symbols declare none.
                    nAttr = 11
                Else
                    sType = "3D"
                    iComp = Component3D()
                    nAttr = 0
                End If

                ' The width advance is inside this block. So when the current width fails WidthOK,
                ' nothing is written for that symbol number and iWid stays the same.
                If WidthOK(iWid) Then
                    PrintLine(1, "")
                    PrintLine(1, "[Sym_" & iSym & "]")
                    PrintLine(1, "NumComp=" & iComp)
                    PrintLine(1, "NumAttr=" & nAttr)
                    ' Substring(0) returns the whole string, "2D" or "3D".
                    PrintLine(1, "ST=" & sType.Substring(0))
                    PrintLine(1, "PW=" & iWid)
                    PrintLine(1, "PD=" & dComp2DHt)
                    ' The window corners pad the symbol by 6 on each side. For example, width 48
                    ' with depth 3 gives W2=54,18.
                    PrintLine(1, "W1=-6,-6")
                    PrintLine(1, "W2=" & iWid + 6 & "," & dComp2DHt + 15)

                    If sType = "2D" Then
                        ' Block names are the width plus the type name, for example "48ABC". The
                        ' 3D block adds "-3".
                        PrintLine(1, "BL=" & iWid.ToString & Trim(strPanelTypeName))
                    Else
                        PrintLine(1, "BL=" & iWid.ToString & Trim(strPanelTypeName) & "-3")
                    End If
                    PrintLine(1, "IP=0,0,0")
                    'NEXT YOU NEED TO CYCLE THROUGH EACH COMPONENT.
                    'Components are cycled through left to right, bottom to top.

                    If sType = "2D" Then
                        '2D Panels

                        iCurrentCol = 1

                        ' 2D components are written in columns left to right: the main panel in
                        ' column 1, then the add-on window if visible, then the top trim if
                        ' present.
                        Select Case cPanel(0).Type
                            Case cBELROLIOPanel.PanelTypes.Elevated_Panel_Wall
                                WriteSymbol_2D(iCurrentCol, iSym, iWid, "Elevated Panel Wall", Symbol2DName(iWid, cBELROLIOPanel.PanelTypes.Elevated_Panel_Wall), "Panel_201-001")
                            Case cBELROLIOPanel.PanelTypes.Flush_Panel_Wall
                                WriteSymbol_2D(iCurrentCol, iSym, iWid, "Flush Panel Wall", Symbol2DName(iWid, cBELROLIOPanel.PanelTypes.Flush_Panel_Wall), "Panel_201-001")
                            Case cBELROLIOPanel.PanelTypes.Convertible_Panel_Wall
                                WriteSymbol_2D(iCurrentCol, iSym, iWid, "Convertible Panel Wall", Symbol2DName(iWid, cBELROLIOPanel.PanelTypes.Convertible_Panel_Wall), "Panel_201-001")
                            Case cBELROLIOPanel.PanelTypes.Flush_FH_Window_DG
                                WriteSymbol_2D(iCurrentCol, iSym, iWid, "Flush Window Doble Glazed", Symbol2DName(iWid, cBELROLIOPanel.PanelTypes.Flush_FH_Window_DG), "Panel_201-001")
                            Case cBELROLIOPanel.PanelTypes.Flush_FH_Window_SG
                                WriteSymbol_2D(iCurrentCol, iSym, iWid, "Flush Window Single Glazed", Symbol2DName(iWid, cBELROLIOPanel.PanelTypes.Flush_FH_Window_SG), "Panel_201-001")
                            Case cBELROLIOPanel.PanelTypes.Elevated_FH_Window_DG
                                WriteSymbol_2D(iCurrentCol, iSym, iWid, "Elevated Window Double Glazed", Symbol2DName(iWid, cBELROLIOPanel.PanelTypes.Elevated_FH_Window_DG), "Panel_201-001")
                            Case cBELROLIOPanel.PanelTypes.Elevated_FH_Window_SG
                                WriteSymbol_2D(iCurrentCol, iSym, iWid, "Elevated Window Single Glazed", Symbol2DName(iWid, cBELROLIOPanel.PanelTypes.Elevated_FH_Window_SG), "Panel_201-001")

                        End Select
                        ' Index 1 of Outsidepanel is the add-on window. Its type comes from
                        ' cPanel(1).
                        If Outsidepanel(1).Visible Then
                            iCurrentCol = iCurrentCol + 1

                            Select Case cPanel(1).Type
                                Case PanelTypes.AddOn_Window_DG
                                    WriteSymbol_2D(iCurrentCol, iSym, iWid, "Add-On Window Double Glazed", Symbol2DName(iWid, cBELROLIOPanel.PanelTypes.AddOn_Window_DG), "Panel_201-001")
                                Case PanelTypes.AddOn_Window_SG
                                    WriteSymbol_2D(iCurrentCol, iSym, iWid, "Add-On Window Single Glazed", Symbol2DName(iWid, cBELROLIOPanel.PanelTypes.AddOn_Window_SG), "Panel_201-001")

                            End Select
                        End If

                        If cPanel(0).TopTrim <> TopTrims.N Then
                            iCurrentCol = iCurrentCol + 1
                            ' The top trim symbol name is built from the width alone, for example
                            ' "-TS48TS".
                            WriteSymbol_2D(iCurrentCol, iSym, iWid, "Top Trim", "-TS" & iWid & "TS", "Panel_201-001")
                        End If
                    Else
                        '3D Panels

                        iCurrentRow = 1
                        ' 3D components are numbered in rows. The main panel sits at the origin
                        ' with no rotation.
                        Select Case cPanel(0).Type
                            Case PanelTypes.Elevated_Panel_Wall
                                WriteSymbol_3D(iCurrentRow, iSym, iWid, "Elevated Panel Wall", 0, "0,0,0", Symbol3DName(iWid, PanelTypes.Elevated_Panel_Wall, 0), "Panel_201-001")

                            Case PanelTypes.Flush_Panel_Wall
                                WriteSymbol_3D(iCurrentRow, iSym, iWid, "Flush Panel Wall", 0, "0,0,0", Symbol3DName(iWid, PanelTypes.Flush_Panel_Wall, 0), "Panel_201-001")

                            Case PanelTypes.Convertible_Panel_Wall
                                WriteSymbol_3D(iCurrentRow, iSym, iWid, "Convertible Panel Wall", 0, "0,0,0", Symbol3DName(iWid, PanelTypes.Convertible_Panel_Wall, 0), "Panel_201-001")

                            Case cBELROLIOPanel.PanelTypes.Flush_FH_Window_DG
                                WriteSymbol_3D(iCurrentRow, iSym, iWid, "Flush Window Doble Glazed", 0, "0,0,0", Symbol3DName(iWid, cBELROLIOPanel.PanelTypes.Flush_FH_Window_DG, 0), "Panel_201-001")

                            Case PanelTypes.Flush_FH_Window_SG
                                WriteSymbol_3D(iCurrentRow, iSym, iWid, "Flush Window Single Glazed", 0, "0,0,0", Symbol3DName(iWid, cBELROLIOPanel.PanelTypes.Flush_FH_Window_SG, 0), "Panel_201-001")
                            Case PanelTypes.Elevated_FH_Window_DG
                                WriteSymbol_3D(iCurrentRow, iSym, iWid, "Elevated Window Doble Glazed", 0, "0,0,0", Symbol3DName(iWid, cBELROLIOPanel.PanelTypes.Elevated_FH_Window_DG, 0), "Panel_201-001")
                            Case PanelTypes.Elevated_FH_Window_SG
                                WriteSymbol_3D(iCurrentRow, iSym, iWid, "Elevtated Window Single Glazed", 0, "0,0,0", Symbol3DName(iWid, cBELROLIOPanel.PanelTypes.Elevated_FH_Window_SG, 0), "Panel_201-001")

                        End Select
                        If Outsidepanel(1).Visible Then
                            iCurrentRow = iCurrentRow + 1
                            Select Case cPanel(1).Type

                                Case PanelTypes.AddOn_Window_DG
                                    ' The add-on window is inserted at Z equal to the main panel's
                                    ' height string, which places it on top of that panel.
                                    WriteSymbol_3D(iCurrentRow, iSym, iWid, "Add-On Window Double Glazed", 0, "0,0," & cPanel(0).pHeightSTR, Symbol3DName(iWid, cPanel(1).Type, 1), "Panel_201-001")
                                Case PanelTypes.AddOn_Window_SG
                                    WriteSymbol_3D(iCurrentRow, iSym, iWid, "Add-On Window Single Glazed", 0, "0,0," & cPanel(0).pHeightSTR, Symbol3DName(iWid, cPanel(1).Type, 1), "Panel_201-001")

                            End Select
                        End If

                        ' Each of the six tile slots can add an inside tile and an outside tile.
                        ' Row numbers keep counting, so tile names such as In_Tile_3 carry their
                        ' row number.
                        For i = 1 To 6
                            If boolFoundInside(i) Then
                                With cTile(intTileInside(i))

                                    ' Inside tiles are skipped when their type is None_PT or one
                                    ' of the two _BK glazed types. Outside tiles have no such
                                    ' filter.
                                    If .Type <> TileTypes.None_PT And Not (.Type = TileTypes.SingleGlazed_BK Or .Type = TileTypes.DoubleGlazed_BK) Then

                                        iCurrentRow = iCurrentRow + 1
                                        WriteSymbol_3D(iCurrentRow, iSym, iWid, "In_Tile_" & iCurrentRow, 0,
                                                       TileInsertionPoint_3D(iWid, "0", NewHeights(intTileInside(i))),
                                                       Symbol3DName(iWid, intTileInside(i), .HeightSTR), FindTileColorLabel(.ButtonColor, intTileInside(i)) & "-" & .ACADColor)
                                    End If
                                End With
                            End If

                            If boolFoundOutside(i) Then
                                iCurrentRow = iCurrentRow + 1
                                With cTile(intTileOutside(i))
                                    ' Outside tiles get a rotation of 180 so they face the other
                                    ' side of the panel.
                                    WriteSymbol_3D(iCurrentRow, iSym, iWid, "Out_Tile_" & iCurrentRow, 180,
                                                     TileInsertionPoint_3D(iWid, "0", NewHeights(intTileOutside(i))),
                                                  Symbol3DName(iWid, intTileOutside(i), .HeightSTR), FindTileColorLabel(.ButtonColor, intTileOutside(i)) & "-" & .ACADColor)
                                End With
                            End If

                        Next

                        If cPanel(0).TopTrim <> TopTrims.N Then
                            iCurrentRow = iCurrentRow + 1
                            ' The top trim is inserted at Z equal to the total height text, on the
                            ' layer "TopTrim-254".
                            WriteSymbol_3D(iCurrentRow, iSym, iWid, "TopTrim", 0, "0,0," & lblTotalHeight.Text, Symbol3DName(iWid), "TopTrim-254")
                        End If
                        ' The width advances only after a 3D symbol, so the next 2D and 3D pair
                        ' uses width + 6. It stops at 96 and is not changed for a special panel.
                        If MakeSpecial = False Then
                            If iWid < 96 Then
                                iWid = iWid + 6
                            End If
                        End If

                    End If

                    'general attributes
                    If sType = "2D" Then
                        'for now just loop through the 11 general attributes
                        For iAttr = 1 To 11

                            PrintLine(1, "")
                            ' Section names combine the symbol and attribute numbers, for example
                            ' [Attr_1_3].
                            PrintLine(1, "[Attr_" & iSym & "_" & iAttr & "]")
                            ' Attribute 3, the install text, is the only visible attribute and
                            ' uses the larger text style. All the others are written hidden.
                            If iAttr = 3 Then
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

                            'iPosX, iPosY, iPosZ are declared ByRef for return values
                            Dim iPosX As Short = Nothing
                            Dim iPosY As Short = Nothing
                            Dim iPosZ As Short = Nothing

                            ' Returns the X, Y and Z positions through its ByRef Short arguments,
                            ' which are then joined with commas.
                            TextPlacementLocation(iAttr, iWid, dComp2DHt, iPosX, iPosY, iPosZ)
                            sTextPlacement = Trim(iPosX) & "," & Trim(iPosY) & "," & Trim(iPosZ)

                            PrintLine(1, "TP=" & sTextPlacement)

                            ' Cleared before each call so that no value from the previous
                            ' attribute carries over.
                            AttTagStr = ""
                            AttPromptStr = ""
                            AttConstStr = ""
                            WallLabelStr = ""
                            FindAttribute(iAttr, AttTagStr, AttPromptStr, AttConstStr, WallLabelStr, iWid)

                            PrintLine(1, "AT=" & AttTagStr)
                            PrintLine(1, "AP=" & AttPromptStr)
                            PrintLine(1, "AV=" & AttConstStr)
                            ' WallLabelStr receives the justification code from FindAttribute,
                            ' such as BC or MC.
                            PrintLine(1, "AJ=" & WallLabelStr)

                        Next

                    End If

                End If

            Next

        Catch ex As Exception
            ' Any error stops the writing and is shown as a message. The file is then closed and
            ' the cursor is reset.
            MsgBox(ex.Message, MsgBoxStyle.Information, "Save Files")


            'close all files
            FileClose(1)

            Me.Cursor = System.Windows.Forms.Cursors.Default
        End Try

        'close all files
        FileClose(1)
    End Sub
    ''' <summary>
    ''' Runs only while the main panel is shown. It asks for a .pty name, takes the text after the
    ''' last backslash and drops its last four characters, for example "C:\p\ABC.pty" gives "ABC".
    ''' It returns SaveFiles' result, or False if the dialog is cancelled.
    ''' </summary>
    Private Function SaveAs() As Boolean
        If Outsidepanel(0).Visible = True Then
            Dim sfdSave As New SaveFileDialog
            Dim SavestrPanelTypeName As String = strPanelTypeName
            Dim lPos As Integer
            With sfdSave
                .Title = "Save As"
                .Filter = "pty files (*.pty)|*.pty|All files (*.*)|*.*"
                .DefaultExt = "pty"
                .InitialDirectory = strTheProjectPath
                .FileName = strPanelTypeName & ".pty"
                If .ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                    lPos = InStrRev(.FileName, IO.Path.DirectorySeparatorChar)
                    strPanelTypeName = .FileName.Substring(lPos)
                    strPanelTypeName = strPanelTypeName.Substring(0, strPanelTypeName.Length - 4) 'remove the file extension

                    cboTypes.Text = strPanelTypeName
                    ' Keeping the same name sets ReplaceExistingFile. SaveFiles resets it after a
                    ' successful save.
                    If strPanelTypeName = SavestrPanelTypeName Then
                        ReplaceExistingFile = True
                    End If

                    If SaveFiles() Then
                        Return True
                    Else
                        Return False
                    End If

                End If
            End With
            Return False
        End If
    End Function
    ''' <summary>
    ''' Adds the PL list prices of visible panels 0 and 1 and of tiles 0 to 11 that are placed or
    ''' visible. An empty PL counts as 0, and other values are converted from text to Double. The
    ''' total is formatted with two decimals, for example 1234.5 plus 100 gives "1,334.50".
    ''' </summary>
    Private Function TotalListPrice() As String
        Dim iPanelCount = 0

        Dim mdListPrice As Double
        Dim lListPrice As Double

        Do While iPanelCount < 2

            If Outsidepanel(iPanelCount).Visible = True Then
                ' lListPrice is set on every pass, so an empty price never reuses the previous
                ' panel's value.
                If cPanel(iPanelCount).sifdata.PL <> "" Then lListPrice = cPanel(iPanelCount).sifdata.PL Else lListPrice = 0
                mdListPrice = mdListPrice + lListPrice
            End If
            iPanelCount = iPanelCount + 1

        Loop

        iPanelCount = 0
        ' Tiles are checked at indexes 0 to 11.
        Do While iPanelCount < 12

            If cTile(iPanelCount).Placed = True Or cTile(iPanelCount).Visible = True Then
                If cTile(iPanelCount).sifData.PL <> "" Then lListPrice = cTile(iPanelCount).sifData.PL Else lListPrice = 0
                mdListPrice = mdListPrice + lListPrice
            End If
            iPanelCount = iPanelCount + 1

        Loop

        TotalListPrice = Format(mdListPrice, "#,##0.00")

    End Function
    ''' <summary>
    ''' Checks the name and project path, then writes the .pty file. Only if that succeeds does it
    ''' write the SIF, MSB, TYP and bitmap files and select the type in the list. The early exits
    ''' return False. Imported saves skip the name length and project path checks.
    ''' </summary>
    Private Function SaveFiles(Optional ByVal Imported As Boolean = False) As Boolean
        Dim varrHeight As String = lblTotalHeight.Text
        Dim SaveOK As Boolean = True
      
        ' An empty type name returns False before the cursor or Wait flag change.
        If strPanelTypeName = "" Then Exit Function
        If Not Imported Then
            Dim lenTypeName As Integer
            lenTypeName = strPanelTypeName.Length

            Dim iPgp As String = lblTotalHeight.Text
            ' Names longer than 20 characters are rejected.
            If lenTypeName > 20 Then SaveOK = False

            If SaveOK = False Then
                MsgBox("Panel Type name must no longer than 20 characters", MsgBoxStyle.Exclamation, "  Invalid Panel Type Name")
                cboTypes.Text = varrHeight
                Exit Function
            End If

            If strTheProjectPath = "" Then

                MsgBox("There is currently no project path set." & Chr(13) & "Save files are saved to the project directory, so" &
                       " can not continue.", MsgBoxStyle.Exclamation, "  No Project Path Specified - Can Not Save")
                Exit Function
            End If
            'Panel Total Price.
            ListPriceTotal = TotalListPrice()
        End If
        ' The wait cursor and Wait flag stay set until the end of the function, on both the
        ' success and failure paths.
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Wait = True 'this is to reduce the form load Status text missles

        'save Panel.pty .msb .sif .typ
        If Save_PTY(strTheProjectPath & "\" & strPanelTypeName & ".pty") Then
            ' Only Save_PTY's result decides success. Save_MSB reports its own errors and does not
            ' change the return value.
            Save_SIF(strTheSIFFiles_Dir)
            Save_MSB(strThe3DSym_Dir & "\" & strPanelTypeName & ".msb")
            Save_TYP(strTheSIFFiles_Dir)

            SavePanelBMP(strTheSIFFiles_Dir & "\" & strPanelTypeName)

            Dim sTypeFile As String = strPanelTypeName & ".pty" 'needed strPanelTypeName because sometimes after imports, the coms text property is changed and no longer accurate.
            Dim iRowHold As Integer
            ' FindString matches the start of an item without regard to case, so an existing entry
            ' that begins with this file name counts as present.
            With lstTypesList

                'Make sure it's displayed in the combo box.
                If .FindString(sTypeFile) < 0 Then
                    .Items.Add(sTypeFile)

                End If
                'Make sure it's selected in the combo box.
                For iRowHold = 0 To lstTypesList.Items.Count - 1
                    ' Clears the current selection before the saved type is selected.
                    If .SelectedIndex = iRowHold Then .SetSelected(iRowHold, False)
                Next
                .SelectedIndex = .FindString(sTypeFile)
            End With

            newType = False 'this makes it so that when it is saved, it will ask whether or not to save as a new file.
            Status_Text_Icon("File Saved", Nothing)
            If typeChanged Then typeChanged = False
            SaveFiles = True


            ' ReplaceExistingFile is reset only after a successful save.
            ReplaceExistingFile = False
        Else
            Status_Text_Icon("File not saved.", Nothing)
            SaveFiles = False
        End If
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Wait = False
        ' Clearing AcceptButton stops the Enter key from triggering a form button after the save.
        AcceptButton = Nothing
    End Function

 
End Class
