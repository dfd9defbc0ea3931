Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.IO
Partial Public Class frmPanelBuilder
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	
#End Region

	''' <summary>
	''' Running Z height shared between calls to AddOnIPZ. It carries the sum from one call to the
	''' next, so the add-on calls must come in order, and the first add-on resets it.
	''' </summary>
	Dim a As Integer


    ''' <summary>
    ''' Rebuilds the level maps for both faces from the 15 cTile entries. All six per-level arrays
    ''' must already hold at least seven slots. When two placed tiles on the same face share a
    ''' level, the later index overwrites the earlier one, so the highest index wins.
    ''' </summary>
    Private Sub FindInsideOutsideTiles()
        Dim i As Short

        ' Clear the flags so that tiles moved or removed since the last call leave no marks. The
        ' index arrays are not cleared and rely on the found flags instead.
        For i = 0 To 6
            boolFoundInside(i) = False
            boolFoundOutside(i) = False
            TileOn_OutsideLevel(i) = False
            TileOn_InsideLevel(i) = False
        Next i

        For i = 0 To 14
            ' Tiles that are not placed contribute nothing, not even to slot 0.
            If cTile(i).Placed = True Then

                If cTile(i).PanelLocation = TLEPAD.PanelLocations.PanelInside Then

                    ' Levels 1 to 6 each have their own slot; any other level value, including 0,
                    ' falls to the Else branch and is recorded in slot 0.
                    If cTile(i).Level = 1 Then
                        intTileInside(1) = i
                        boolFoundInside(1) = True

                        'Mark tile on indicator if 42 above.
                        TileOn_InsideLevel(1) = True
                        If cTile(i).TileHeight = TLEPAD.TileHeights.TH_35 Or cTile(i).TileHeight = TLEPAD.TileHeights.TH_20 Or cTile(i).TileHeight = TLEPAD.TileHeights.TH_29 Then
                            ' Only the three listed heights reach down over level 0; any other
                            ' level-1 height marks level 1 alone.
                            TileOn_InsideLevel(0) = True
                        End If

                    ElseIf cTile(i).Level = 2 Then
                        intTileInside(2) = i
                        boolFoundInside(2) = True
                        TileOn_InsideLevel(2) = True

                        ' The tile's height decides how far below level 2 it reaches: the first
                        ' group covers levels 0 and 1, the next four heights cover level 1 only,
                        ' and any other height covers level 2 alone.
                        If cTile(i).TileHeight = TLEPAD.TileHeights.TH_41 Or cTile(i).TileHeight = TLEPAD.TileHeights.TH_35 Or cTile(i).TileHeight = TLEPAD.TileHeights.TH_29 Then
                            TileOn_InsideLevel(0) = True
                            TileOn_InsideLevel(1) = True
                        ElseIf cTile(i).TileHeight = TLEPAD.TileHeights.TH_45 Then
                            TileOn_InsideLevel(1) = True
                        ElseIf cTile(i).TileHeight = TLEPAD.TileHeights.TH_36 Then
                            TileOn_InsideLevel(1) = True
                        ElseIf cTile(i).TileHeight = TLEPAD.TileHeights.TH_30 Then
                            TileOn_InsideLevel(1) = True
                        ElseIf cTile(i).TileHeight = TLEPAD.TileHeights.TH_24 Then
                            TileOn_InsideLevel(1) = True
                        End If

                    ElseIf cTile(i).Level = 3 Then
                        intTileInside(3) = i
                        boolFoundInside(3) = True
                        TileOn_InsideLevel(3) = True

                        ' For example, a level-3 tile of height TH_41 marks levels 0 through 3,
                        ' while one of TH_45 or TH_36 marks levels 1 through 3.
                        If cTile(i).TileHeight = TLEPAD.TileHeights.TH_41 Then
                            TileOn_InsideLevel(0) = True
                            TileOn_InsideLevel(1) = True
                            TileOn_InsideLevel(2) = True

                        ElseIf cTile(i).TileHeight = TLEPAD.TileHeights.TH_30 Or cTile(i).TileHeight = TLEPAD.TileHeights.TH_21 Or cTile(i).TileHeight = TLEPAD.TileHeights.TH_12 Then
                            TileOn_InsideLevel(2) = True
                        ElseIf cTile(i).TileHeight = TLEPAD.TileHeights.TH_45 Or cTile(i).TileHeight = TLEPAD.TileHeights.TH_36 Then
                            TileOn_InsideLevel(1) = True
                            TileOn_InsideLevel(2) = True
                        End If
                    ElseIf cTile(i).Level = 4 Then
                        intTileInside(4) = i
                        boolFoundInside(4) = True
                        TileOn_InsideLevel(4) = True

                        ' A level-4 tile of TH_30 reaches down to level 3; one of TH_36 reaches
                        ' levels 2 and 3.
                        If cTile(i).TileHeight = TLEPAD.TileHeights.TH_30 Then
                            TileOn_InsideLevel(3) = True
                        ElseIf cTile(i).TileHeight = TLEPAD.TileHeights.TH_36 Then
                            TileOn_InsideLevel(3) = True
                            TileOn_InsideLevel(2) = True
                        End If
                    ElseIf cTile(i).Level = 5 Then
                        ' Tiles on levels 5 and 6 never mark any level beneath them.
                        intTileInside(5) = i
                        boolFoundInside(5) = True
                        TileOn_InsideLevel(5) = True

                    ElseIf cTile(i).Level = 6 Then
                        intTileInside(6) = i
                        boolFoundInside(6) = True
                        TileOn_InsideLevel(6) = True
                    Else
                        ' Tiles whose level is not 1 to 6 share slot 0, so when there are several
                        ' of them only the last index stays here.
                        intTileInside(0) = i
                        boolFoundInside(0) = True
                        TileOn_InsideLevel(0) = True

                    End If

                ElseIf cTile(i).PanelLocation = TLEPAD.PanelLocations.PanelOutside Then

                    ' The outside face follows the same level and height rules as the inside face;
                    ' tiles with any other PanelLocation value are skipped entirely.
                    If cTile(i).Level = 1 Then
                        intTileOutside(1) = i
                        boolFoundOutside(1) = True
                        TileOn_OutsideLevel(1) = True
                        If cTile(i).TileHeight = TLEPAD.TileHeights.TH_35 Or cTile(i).TileHeight = TLEPAD.TileHeights.TH_20 Or cTile(i).TileHeight = TLEPAD.TileHeights.TH_29 Then
                            TileOn_OutsideLevel(0) = True
                        End If
                    ElseIf cTile(i).Level = 2 Then
                        intTileOutside(2) = i
                        boolFoundOutside(2) = True
                        TileOn_OutsideLevel(2) = True
                        If cTile(i).TileHeight = TLEPAD.TileHeights.TH_41 Or cTile(i).TileHeight = TLEPAD.TileHeights.TH_35 Or cTile(i).TileHeight = TLEPAD.TileHeights.TH_29 Then
                            TileOn_OutsideLevel(0) = True
                            TileOn_OutsideLevel(1) = True
                        ElseIf cTile(i).TileHeight = TLEPAD.TileHeights.TH_45 Or cTile(i).TileHeight = TLEPAD.TileHeights.TH_36 Then
                            ' TH_45 and TH_36 are joined here, and TH_30 and TH_24 each also mark
                            ' level 1, so the result matches the inside face.
                            TileOn_OutsideLevel(1) = True
                        ElseIf cTile(i).TileHeight = TLEPAD.TileHeights.TH_30 Then
                            TileOn_OutsideLevel(1) = True
                        ElseIf cTile(i).TileHeight = TLEPAD.TileHeights.TH_24 Then
                            TileOn_OutsideLevel(1) = True
                        End If

                    ElseIf cTile(i).Level = 3 Then
                        intTileOutside(3) = i
                        boolFoundOutside(3) = True
                        TileOn_OutsideLevel(3) = True

                        If cTile(i).TileHeight = TLEPAD.TileHeights.TH_41 Then
                            TileOn_OutsideLevel(0) = True
                            TileOn_OutsideLevel(1) = True
                            TileOn_OutsideLevel(2) = True

                        ElseIf cTile(i).TileHeight = TLEPAD.TileHeights.TH_30 Or cTile(i).TileHeight = TLEPAD.TileHeights.TH_21 Or cTile(i).TileHeight = TLEPAD.TileHeights.TH_12 Then
                            TileOn_OutsideLevel(2) = True
                        ElseIf cTile(i).TileHeight = TLEPAD.TileHeights.TH_45 Or cTile(i).TileHeight = TLEPAD.TileHeights.TH_36 Then
                            TileOn_OutsideLevel(1) = True
                            TileOn_OutsideLevel(2) = True
                        End If
                    ElseIf cTile(i).Level = 4 Then
                        intTileOutside(4) = i
                        boolFoundOutside(4) = True
                        TileOn_OutsideLevel(4) = True

                        If cTile(i).TileHeight = TLEPAD.TileHeights.TH_30 Then
                            TileOn_OutsideLevel(3) = True
                        ElseIf cTile(i).TileHeight = TLEPAD.TileHeights.TH_36 Then
                            TileOn_OutsideLevel(3) = True
                            TileOn_OutsideLevel(2) = True

                        End If
                    ElseIf cTile(i).Level = 5 Then
                        intTileOutside(5) = i
                        boolFoundOutside(5) = True
                        TileOn_OutsideLevel(5) = True

                    ElseIf cTile(i).Level = 6 Then
                        intTileOutside(6) = i
                        boolFoundOutside(6) = True
                        TileOn_OutsideLevel(6) = True
                    Else

                        intTileOutside(0) = i
                        boolFoundOutside(0) = True
                        TileOn_OutsideLevel(0) = True
                    End If
                End If
            End If
        Next i


    End Sub

    ''' <summary>
    ''' Counts 2D components: one for each visible panel among Outsidepanel slots 0 to 3, plus one
    ''' when the base panel has a top trim other than N. The function value starts at 0, so three
    ''' visible panels and a W trim give 4.
    ''' </summary>
    Private Function Component2D() As Short
        Dim layer_Counter As Integer

        For layer_Counter = 0 To 3
            If Outsidepanel(layer_Counter).Visible = True Then
                Component2D += 1
            End If
        Next layer_Counter

        ' Only the top trim of cPanel(0) is counted here.
        If cPanel(0).TopTrim <> cTLEPanel.PanelTopTrim.N Then
            Component2D += 1
        End If

    End Function
    ''' <summary>
    ''' Counts 3D components for the export as follows. It adds 1 for a base panel of any type but
    ''' PT_None, plus its stack-on count, plus 1 for a top trim, plus every placed tile not of an
    ''' excluded type. For example, a standard panel with 2 stack-ons, a trim and 5 placed tiles,
    ''' one of them Glazed_Back, gives 1 + 2 + 1 + 4 = 8.
    ''' </summary>
    Private Function Component3D() As Short
        Dim layer_Counter As Short

        'Base Board Panel
        If cPanel(0).Type <> cTLEPanel.PanelTypes.PT_None Then
            ' The count stays at the default 0 when the type is PT_None, but stack-ons and trim
            ' are still added after this.
            Component3D = 1
        End If

        With cPanel(0)

            'Stack On Qty
            If .StackOnCount > 0 Then
                ' A zero or negative StackOnCount adds nothing.
                Component3D = Component3D + .StackOnCount
            End If

            'Top Trim Qty
            If .TopTrim <> cTLEPanel.PanelTopTrim.N Then
                Component3D = Component3D + 1
            End If

        End With

        'Tiles
        For layer_Counter = 0 To 14
            With cTile(layer_Counter)

                If .Placed = True Then

                    ' None_PT and the eight back-face glazed types are not counted as components
                    ' of their own; a tile counts only when its type matches none of the nine
                    ' listed.
                    If Not .Type = TLEPAD.TileTypes.None_PT And Not .Type = TLEPAD.TileTypes.Glazed_Back And Not .Type = TLEPAD.TileTypes.Glazed_Corridor_Back And Not .Type = TLEPAD.TileTypes.Double_Glazed_Back And Not .Type = TLEPAD.TileTypes.Double_Glaze_Corridor_Back And Not .Type = TLEPAD.TileTypes.Architectural_Glazed_Back And Not .Type = TLEPAD.TileTypes.Architectural_Glazed_Corridor_Back And Not .Type = TLEPAD.TileTypes.Double_Architectural_Glazed_Back And Not .Type = TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor_Back Then
                        Component3D += 1
                    End If
                End If
            End With

        Next layer_Counter
    End Function
    ''' <summary>
    ''' Writes one 3D component section to file number 1, which must already be open for output. For
    ''' iSym 2 and MyComp 5 the header is "[Comp_2_5]". Each section starts with a blank line, which
    ''' keeps consecutive sections apart.
    ''' </summary>
    Private Sub WriteSymbol_3D(ByVal MyComp As Integer, ByVal iSym As Integer, ByVal SymType As String, ByVal RT As Short, ByVal iP As String, ByVal SymName As String, ByVal LayerColor As String)

        PrintLine(1, "")

        PrintLine(1, "[Comp_" & iSym & "_" & MyComp & "]")

        PrintLine(1, "CT=3D" & SymType)

        ' The layer colour gets a "TLE3" prefix here, whereas the 2D writer passes LColor through
        ' unchanged.
        PrintLine(1, "LC=TLE3" & LayerColor)

        PrintLine(1, "SN=" & SymName)

        PrintLine(1, "IP=" & iP)

        PrintLine(1, "RT=" & RT)

        ' EX=0 is written for every 3D entry; the 2D writer always writes EX=1.
        PrintLine(1, "EX=0")


    End Sub
    ''' <summary>
    ''' Writes one 2D component section to file number 1 in the same layout as WriteSymbol_3D, but
    ''' with a fixed insertion point of 0,0,0 and rotation 0.
    ''' </summary>
    Private Sub WriteSymbol_2D(ByVal MyComp As Integer, ByVal iSym As Integer, ByVal SymType As String, ByVal SymName As String, ByVal LColor As String)

        PrintLine(1, "")

        PrintLine(1, "[Comp_" & iSym & "_" & MyComp & "]")

        PrintLine(1, "CT=2D" & SymType)

        PrintLine(1, "LC=" & LColor)

        PrintLine(1, "SN=" & SymName)

        PrintLine(1, "IP=0,0,0")

        PrintLine(1, "RT=0")

        PrintLine(1, "EX=1") 'excluded


    End Sub
    ''' <summary>
    ''' Joins a height and a width after a dash, so h "42" and w "12" give "-4212". Every 3D symbol
    ''' name starts with this.
    ''' </summary>
    Private Function HHWW(ByVal h As String, ByVal w As String) As String

        HHWW = "-" & h & w

    End Function
    'Get Symbol Name for two dimension symbols.
    Private Function Symbol2DName(ByVal PWidth As Double, ByVal PT As cTLEPanel.PanelTypes) As String

        Dim PWidthstring As String

        ' Under Option Strict Off the Double converts to its shortest text, so a width of 36
        ' becomes "36" and a Standard panel yields "-TE36F_". A fractional width keeps its decimal
        ' point.
        PWidthstring = PWidth
        Select Case PT

            Case cTLEPanel.PanelTypes.Standard, cTLEPanel.PanelTypes.Semi_Segmented, cTLEPanel.PanelTypes.Segmented, cTLEPanel.PanelTypes.SegmentedRail

                Symbol2DName = "-TE" & PWidthstring & "F_"

            Case cTLEPanel.PanelTypes.Non_Symmetric, cTLEPanel.PanelTypes.Symmetric

                Symbol2DName = "-TE" & PWidthstring & "FA"

            ' Door symbols read the swing from cPanel(0), not from any argument, so they always
            ' reflect the base panel's setting.
            Case cTLEPanel.PanelTypes.Door

                If cPanel(0).DoorSwingRight = True Then
                    Symbol2DName = "-TE" & PWidthstring & "DR"
                Else
                    Symbol2DName = "-TE" & PWidthstring & "DL"
                End If

            ' Panel types not listed here give an empty name.
            Case Else
                Symbol2DName = ""
        End Select

    End Function

    'Get Symbol Name for two dimension symbols.
    Private Function Symbol2DName(ByVal PWidth As Integer, ByVal PortedTile_Inside As Boolean) As String

        ' A width of 30 gives "-TE30PI" when the flag is True and "-TE30PO" when it is False.
        If PortedTile_Inside = True Then
            'Inside Tile
            Symbol2DName = "-TE" & PWidth & "PI"

        Else
            'Outside Tile
            Symbol2DName = "-TE" & PWidth & "PO"
        End If

    End Function

    'Get Symbol name for the three dimension base board panel.


    Private Function Symbol3DName(ByVal PWidth As String, _
                                  ByVal PT As cTLEPanel.PanelTypes) As String

        'Symbol3DName = [PanelHeight][PanelWidth]("S" or "_")[FrameStyle] = 5 Characters
        '12060S_U
        '12036_W
        Dim sFrame_Style As String = ""
        ' Holds the panel type letter. It stays empty for any type other than the four listed, so
        ' the name then has no character in that position.
        Dim S_ As String = ""


        With cPanel(0)

            'Get Frame Style
            Select Case .panelFrameStyle
                ' A frame style not listed here leaves sFrame_Style empty.
                Case cTLEPanel.PanelFrameStyles.U
                    sFrame_Style = "U"
                Case cTLEPanel.PanelFrameStyles.W
                    sFrame_Style = "W"
                Case cTLEPanel.PanelFrameStyles.E
                    sFrame_Style = "E"
                Case cTLEPanel.PanelFrameStyles.H
                    sFrame_Style = "H"
                Case cTLEPanel.PanelFrameStyles.X
                    sFrame_Style = "X"
                Case cTLEPanel.PanelFrameStyles.Y
                    sFrame_Style = "Y"
            End Select

            'Get Panel Type Character
            Select Case PT
                Case cTLEPanel.PanelTypes.Standard
                    S_ = "_"
                Case cTLEPanel.PanelTypes.Semi_Segmented
                    S_ = "B"
                Case cTLEPanel.PanelTypes.Segmented
                    S_ = "S"
                Case cTLEPanel.PanelTypes.SegmentedRail
                    S_ = "L"

            End Select

            ' For height text "120", width "60", a Segmented panel and frame style U, the result
            ' is "-12060SU3".
            Symbol3DName = HHWW(cPanel(0).pHeightSTR, PWidth) & S_ & sFrame_Style & "3"

        End With

    End Function
    'Get Symbol name for the three dimension base board panel.
    Private Function Symbol3DName(ByVal PWidth As Integer, ByVal AddOnCounter As Integer) As String

        'Symbol3DName = [PanelHeight][PanelWidth]("S" or "_")[FrameStyle] = 7 Characters
        '12060S_U3
        '12036_W3


        'Get Panel Type Character
        Select Case cPanel(AddOnCounter).Type
            ' Only Non_Symmetric panels get the U suffix; every other type, PT_None included, gets
            ' W. With pHeightSTR "30" and width 48 the name is "-3048S_W3". AddOnCounter indexes
            ' cPanel directly, so it must be a valid slot.
            Case cTLEPanel.PanelTypes.Non_Symmetric
                Symbol3DName = HHWW(cPanel(AddOnCounter).pHeightSTR, PWidth) & "S_U3"
            Case Else
                Symbol3DName = HHWW(cPanel(AddOnCounter).pHeightSTR, PWidth) & "S_W3"
        End Select

    End Function
    'Get Symbol name for the three dimension top trim.
    Private Function Symbol3DName(ByVal PWidth As Double) As String

        'Symbol3DName = "000"(Height)[PanelWidth]("T" or "TW")3 = 5 Characters 
        '00060T_3
        '00060TW3

        Dim sSymbolChars As String

        ' The height part is always "0", so a width of 60 gives "-060". A W trim yields "-060TW3",
        ' and any other trim, N included, gets "T_3".
        sSymbolChars = HHWW("0", PWidth)

        If cPanel(0).TopTrim = cTLEPanel.PanelTopTrim.W Then
            Symbol3DName = sSymbolChars & "TW3"
        Else
            Symbol3DName = sSymbolChars & "T_3"
        End If

    End Function

    'Get Symbol name for the three dimension Tiles.
    Private Function Symbol3DName(ByVal PWidth As Double, ByVal index As Integer, ByVal tileHeight As String) As String

        '[Height][Width][PT][Constant] = 7 Characters
        '4212PM3
        Dim sSymbolChars As String, PT As String = ""
        'Height and Width
        sSymbolChars = HHWW(tileHeight, PWidth)

        ' Picks the type code from the tile's type and, where needed, its finish, frame style,
        ' pattern or power option. When nothing matches, PT stays empty and the name is only the
        ' size followed by "3".
        Select Case cTile(index).Type
            Case TLEPAD.TileTypes.BaseBoard
                ' A baseboard finish other than F, W or M leaves PT empty.
                If cTile(index).FinishStyle = TLEPAD.TileFinishStyles.F Then
                    PT = "PA"
                ElseIf cTile(index).FinishStyle = TLEPAD.TileFinishStyles.W Then
                    PT = "PW"
                ElseIf cTile(index).FinishStyle = TLEPAD.TileFinishStyles.M Then
                    PT = "PM"
                End If

            Case TLEPAD.TileTypes.BaseBoard_Corridor
                If cTile(index).FinishStyle = TLEPAD.TileFinishStyles.F Then
                    PT = "PAC"
                ElseIf cTile(index).FinishStyle = TLEPAD.TileFinishStyles.W Then
                    PT = "PWC"
                ElseIf cTile(index).FinishStyle = TLEPAD.TileFinishStyles.M Then
                    PT = "PMC"
                End If




            Case TLEPAD.TileTypes.Wood_Corridor
                ' Wood_Corridor gets the same "PWC" as a W-finish BaseBoard_Corridor, so those two
                ' tiles produce identical names.
                PT = "PWC"
            Case TLEPAD.TileTypes.Wood_PowerComm
                PT = "PWP"

            Case TLEPAD.TileTypes.Accessory
                PT = "PR"

            Case TLEPAD.TileTypes.Whiteboard

                ' Whiteboard options other than NT and NN leave PT empty.
                If cTile(index).WhiteBoardOption = TLEPAD.WhiteBoardOptions.NT Then
                    PT = "PMT"
                ElseIf cTile(index).WhiteBoardOption = TLEPAD.WhiteBoardOptions.NN Then
                    PT = "PM"
                End If


                '*************Glazed *************************
            Case TLEPAD.TileTypes.Glazed
                ' Any frame style other than W takes the S code.
                If cTile(index).TileFrameStyle = TLEPAD.TileFrameStyles.W Then
                    PT = "PTW"
                Else
                    PT = "PTS"
                End If
            Case TLEPAD.TileTypes.Glazed_Corridor
                PT = "PTCW"

            Case TLEPAD.TileTypes.Double_Glazed

                If cTile(index).TileFrameStyle = TLEPAD.TileFrameStyles.W Then
                    PT = "PTDW"
                Else
                    PT = "PTDS"
                End If
            Case TLEPAD.TileTypes.Double_Glazed_Corridor
                PT = "PTDCW"
                '*********************************************************

                '*************Architectural_Glazed**************************
            Case TLEPAD.TileTypes.Architectural_Glazed
                ' Architectural glazed codes combine the frame letter with a pattern number; a
                ' pattern not among the three listed leaves PT empty.
                If cTile(index).TileFrameStyle = TLEPAD.TileFrameStyles.W Then
                    If cTile(index).Patterns = TLEPAD.TilePatterns.Louvered Then
                        PT = "PGW304"
                    ElseIf cTile(index).Patterns = TLEPAD.TilePatterns.SquareSolo Then
                        PT = "PGW201"
                    ElseIf cTile(index).Patterns = TLEPAD.TilePatterns.DotSolo Then
                        PT = "PGW401"

                    End If
                Else
                    If cTile(index).Patterns = TLEPAD.TilePatterns.SquareSolo Then
                        PT = "PGS201"
                    ElseIf cTile(index).Patterns = TLEPAD.TilePatterns.DotSolo Then
                        PT = "PGS401"
                    ElseIf cTile(index).Patterns = TLEPAD.TilePatterns.Louvered Then
                        PT = "PGS304"
                    End If

                End If
            ' The corridor variant uses the W form whatever the tile's frame style.
            Case TLEPAD.TileTypes.Architectural_Glazed_Corridor

                If cTile(index).Patterns = TLEPAD.TilePatterns.Louvered Then
                    PT = "PGCW304"
                ElseIf cTile(index).Patterns = TLEPAD.TilePatterns.SquareSolo Then
                    PT = "PGCW201"
                ElseIf cTile(index).Patterns = TLEPAD.TilePatterns.DotSolo Then
                    PT = "PGCW401"
                End If

            Case TLEPAD.TileTypes.Double_Architectural_Glazed

                If cTile(index).TileFrameStyle = TLEPAD.TileFrameStyles.W Then
                    If cTile(index).Patterns = TLEPAD.TilePatterns.Louvered Then
                        PT = "PGDW304"
                    ElseIf cTile(index).Patterns = TLEPAD.TilePatterns.SquareSolo Then
                        PT = "PGDW201"
                    ElseIf cTile(index).Patterns = TLEPAD.TilePatterns.DotSolo Then
                        PT = "PGDW401"

                    End If
                Else
                    If cTile(index).Patterns = TLEPAD.TilePatterns.Louvered Then
                        PT = "PGDS304"
                    ElseIf cTile(index).Patterns = TLEPAD.TilePatterns.SquareSolo Then
                        PT = "PGDS201"
                    ElseIf cTile(index).Patterns = TLEPAD.TilePatterns.DotSolo Then
                        PT = "PGDS401"

                    End If

                End If
            Case TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor

                If cTile(index).Patterns = TLEPAD.TilePatterns.Louvered Then
                    PT = "PGDCW304"
                ElseIf cTile(index).Patterns = TLEPAD.TilePatterns.SquareSolo Then
                    PT = "PGDCW201"
                ElseIf cTile(index).Patterns = TLEPAD.TilePatterns.DotSolo Then
                    PT = "PGDCW401"
                End If


                '********************************************************************************

            Case TLEPAD.TileTypes.Acoustic, TLEPAD.TileTypes.Acoustic_FloorFlush, TLEPAD.TileTypes.Fabric, TLEPAD.TileTypes.Fabric_FloorFlush
                ' Acoustic and fabric tiles, floor-flush or not, all share "PA", the same code as
                ' an F-finish baseboard.
                PT = "PA"

            Case TLEPAD.TileTypes.Acoustic_Corridor, TLEPAD.TileTypes.Fabric_Corridor, TLEPAD.TileTypes.Fabric_FloorFlush_Corridor, TLEPAD.TileTypes.Acoustic_FloorFlush_Corridor
                PT = "PAC"
            Case TLEPAD.TileTypes.Wood
                PT = "PW"

            Case TLEPAD.TileTypes.Acoustic_PowerComm, TLEPAD.TileTypes.Fabric_PowerComm

                ' Power tiles take their code from the power configuration; any other
                ' configuration leaves PT empty.
                If cTile(index).PowerConfiguration = TLEPAD.PowerConfigurations.Comm Then
                    PT = "PC"
                ElseIf cTile(index).PowerConfiguration = TLEPAD.PowerConfigurations.Power_Comm Then
                    PT = "PPC"
                ElseIf cTile(index).PowerConfiguration = TLEPAD.PowerConfigurations.Power Then
                    PT = "PP"
                End If

            Case TLEPAD.TileTypes.International_PowerComm

                ' Each of the five international configurations maps to a numbered code from PI1
                ' to PI5, and any other value leaves PT empty.
                Select Case cTile(index).InterationalPowerConfiguration
                    Case TLEPAD.InternationalPowerConfigurations.PowerCutOut_4_NoComm
                        PT = "PI1"
                    Case TLEPAD.InternationalPowerConfigurations.PowerCutOut_4_1Comm
                        PT = "PI2"
                    Case TLEPAD.InternationalPowerConfigurations.Comm_1_CutOut
                        PT = "PI3"
                    Case TLEPAD.InternationalPowerConfigurations.Power_2_CutOut
                        PT = "PI4"
                    Case TLEPAD.InternationalPowerConfigurations.Times_2_PowerCutOut_2
                        PT = "PI5"
                End Select

            Case TLEPAD.TileTypes.Architectural, TLEPAD.TileTypes.Architectural_FloorFlush

                ' Here LouverSolo maps to 305 and LargeDot to 402; the glazed cases above use the
                ' Louvered pattern with 304 instead.
                Select Case cTile(index).Patterns

                    Case TLEPAD.TilePatterns.SquareSolo
                        PT = "PM201"

                    Case TLEPAD.TilePatterns.LouverSolo
                        PT = "PM305"

                    Case TLEPAD.TilePatterns.DotSolo
                        PT = "PM401"

                    Case TLEPAD.TilePatterns.LargeDot
                        PT = "PM402"

                End Select

            Case TLEPAD.TileTypes.Architectural_Corridor, TLEPAD.TileTypes.Architectural_FloorFlush_Corridor

                Select Case cTile(index).Patterns

                    Case TLEPAD.TilePatterns.SquareSolo
                        PT = "PMC201"

                    Case TLEPAD.TilePatterns.LouverSolo
                        PT = "PMC305"

                    Case TLEPAD.TilePatterns.DotSolo
                        PT = "PMC401"

                    Case TLEPAD.TilePatterns.LargeDot
                        PT = "PMC402"

                End Select

            Case TLEPAD.TileTypes.Metal
                PT = "M"
            Case TLEPAD.TileTypes.Metal_FloorFlush
                PT = "MFS"
            Case TLEPAD.TileTypes.Metal_Corridor
                PT = "MC"
            Case TLEPAD.TileTypes.Metal_FloorFlush_Corridor
                PT = "MFC"
            Case TLEPAD.TileTypes.Metal_PowerComm
                PT = "MD"
        End Select

        ' For tile height "42", width 12 and an M-finish baseboard, the result is "-4212PM3".
        Symbol3DName = HHWW(tileHeight, PWidth) & PT & "3"
    End Function
    'Get the Z insertion height for an Add-On panel.
    Private Function AddOnIPZ(ByVal addOn1 As Boolean, _
                               ByVal addOn2 As Boolean, _
                               ByVal addOn3 As Boolean, _
                               ByVal addOn4 As Boolean) As String

        ' Returns the Z height as text by updating the shared field a. The first add-on resets it
        ' to the base panel's height, or to 0 when the base is hidden; each later add-on adds the
        ' height of the panel below it. For a visible base of "42" and cPanel(1) height "30", the
        ' first and second calls return 42, then 72. Only the first True flag counts, and with all
        ' flags False the previous value is returned unchanged.
        If addOn1 Then
            If cPanel(0).Visible Then
                a = mComm.ConvertStrToInt(cPanel(0).pHeightSTR)
            Else
                a = 0
            End If
        ElseIf addOn2 Then
            ' Each add-on sits on top of the one before it, so the second add-on's Z adds
            ' cPanel(1)'s height to the running value.
            a = a + mComm.ConvertStrToInt(cPanel(1).pHeightSTR)
        ElseIf addOn3 Then
            a = a + mComm.ConvertStrToInt(cPanel(2).pHeightSTR)
        ElseIf addOn4 Then
            a = a + mComm.ConvertStrToInt(cPanel(3).pHeightSTR)
        End If

        AddOnIPZ = a
    End Function

    'Calculate Tile Insert Points to put into our text file.
    Private Function TileInsertionPoint_3D(ByVal iWidth As Double, ByVal iDepth As Double, ByVal tHeight As String) As String

        ' Arithmetic binds before &, so width 24, depth 3 and tHeight "12" give "13.5,1.5,12". X
        ' is half the width plus 1.5, Y is half the depth, and Z is the height text unchanged.
        TileInsertionPoint_3D = iWidth / 2 + 1.5 & "," & iDepth / 2 & "," & tHeight

    End Function
End Class
