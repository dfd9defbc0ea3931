Option Explicit On
Imports System.Math
Imports scg = System.Collections.Generic
Imports System.IO
Imports Microsoft.Win32
Imports RIEPAD = RALNONEX.cOBRELIAPanelTile
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'Stop using these array. They were used for SIF file creation but it is no longer used
    ''' <summary>
    ''' Scans all 21 tile slots and records which outside levels are filled. The three arrays must
    ''' already be sized to at least 11 elements, because index 0 is never used. Only placed outside
    ''' tiles with Level 1 to 10 count, and when two tiles share a level the later slot index wins
    ''' in intTileOutside.
    ''' </summary>
    Private Sub FindInsideOutsideTiles()
        Dim i As Short
        ' Clears both flag arrays before the scan so that tiles removed since the last call no
        ' longer count; intTileOutside is left as it was.
        For i = 1 To 10
            boolFoundOutside(i) = False
            TileOn_OutsideLevel(i) = False

        Next i
        For i = 0 To 20
            If cTile(i).Placed = True Then
                If cTile(i).PanelLocation = RIEPAD.PanelLocations.PanelOutside Then
                    If cTile(i).Level = 1 Then
                        intTileOutside(1) = i
                        boolFoundOutside(1) = True
                        TileOn_OutsideLevel(1) = True
                    ElseIf cTile(i).Level = 2 Then
                        intTileOutside(2) = i
                        boolFoundOutside(2) = True
                        TileOn_OutsideLevel(2) = True
                    ElseIf cTile(i).Level = 3 Then
                        intTileOutside(3) = i
                        boolFoundOutside(3) = True
                        TileOn_OutsideLevel(3) = True
                        ' A TH_20 tile registered at level 3 also fills level 2.
                        If cTile(i).TileHeight = RIEPAD.Heights.TH_20 Then
                            TileOn_OutsideLevel(2) = True
                        End If
                    ElseIf cTile(i).Level = 4 Then
                        intTileOutside(4) = i
                        boolFoundOutside(4) = True
                        TileOn_OutsideLevel(4) = True
                        ' A TH_6 tile registered at level 4 also fills level 3.
                        If cTile(i).TileHeight = RIEPAD.Heights.TH_6 Then
                            TileOn_OutsideLevel(3) = True
                        End If
                    ElseIf cTile(i).Level = 5 Then
                        intTileOutside(5) = i
                        boolFoundOutside(5) = True
                        TileOn_OutsideLevel(5) = True
                        ' A TH_40 or TH_48 tile at level 5 fills levels 2 to 4 as well; any other
                        ' height marks only level 5.
                        Select Case cTile(i).TileHeight
                            Case RIEPAD.Heights.TH_40, RIEPAD.Heights.TH_48
                                TileOn_OutsideLevel(4) = True
                                TileOn_OutsideLevel(3) = True
                                TileOn_OutsideLevel(2) = True
                        End Select
                    ElseIf cTile(i).Level = 6 Then
                        intTileOutside(6) = i
                        boolFoundOutside(6) = True
                        TileOn_OutsideLevel(6) = True
                    ElseIf cTile(i).Level = 7 Then
                        intTileOutside(7) = i
                        boolFoundOutside(7) = True
                        TileOn_OutsideLevel(7) = True
                        ' Coverage grows with height: a TH_60 tile at level 7 fills levels 2 to 6,
                        ' while a TH_40 tile at level 7 fills only 5 and 6.
                        Select Case cTile(i).TileHeight
                            Case RIEPAD.Heights.TH_60
                                TileOn_OutsideLevel(6) = True
                                TileOn_OutsideLevel(5) = True
                                TileOn_OutsideLevel(4) = True
                                TileOn_OutsideLevel(3) = True
                                TileOn_OutsideLevel(2) = True
                            Case RIEPAD.Heights.TH_40
                                TileOn_OutsideLevel(6) = True
                                TileOn_OutsideLevel(5) = True
                        End Select
                    ElseIf cTile(i).Level = 8 Then
                        intTileOutside(8) = i
                        boolFoundOutside(8) = True
                        TileOn_OutsideLevel(8) = True
                    ElseIf cTile(i).Level = 9 Then
                        intTileOutside(9) = i
                        boolFoundOutside(9) = True
                        TileOn_OutsideLevel(9) = True
                        ' The same pattern one step higher: at level 9, TH_80 fills 2 to 8, TH_60
                        ' fills 5 to 8 and TH_40 fills 7 and 8. For example, a TH_60 tile at level
                        ' 9 leaves levels 2, 3 and 4 unmarked unless other tiles fill them.
                        Select Case cTile(i).TileHeight
                            Case RIEPAD.Heights.TH_80
                                TileOn_OutsideLevel(8) = True
                                TileOn_OutsideLevel(7) = True
                                TileOn_OutsideLevel(6) = True
                                TileOn_OutsideLevel(5) = True
                                TileOn_OutsideLevel(4) = True
                                TileOn_OutsideLevel(3) = True
                                TileOn_OutsideLevel(2) = True
                            Case RIEPAD.Heights.TH_60
                                TileOn_OutsideLevel(8) = True
                                TileOn_OutsideLevel(7) = True
                                TileOn_OutsideLevel(6) = True
                                TileOn_OutsideLevel(5) = True
                            Case RIEPAD.Heights.TH_40
                                TileOn_OutsideLevel(8) = True
                                TileOn_OutsideLevel(7) = True
                        End Select
                    ElseIf cTile(i).Level = 10 Then
                        intTileOutside(10) = i
                        boolFoundOutside(10) = True
                        TileOn_OutsideLevel(10) = True

                    End If
                End If
            End If
        Next i
    End Sub
    ''' <summary>
    ''' Counts the 2D components: each visible entry of Outsidepanel(0) and Outsidepanel(1), plus
    ''' each placed beam or service beam on the outside face. Other tile types add nothing to this
    ''' count.
    ''' </summary>
    Private Function Component2D() As Short	 '2D Modelspace
        Dim i As Integer
        Dim TheCounterNumber As Short
        For i = 0 To 1
            If Outsidepanel(i).Visible = True Then
                TheCounterNumber = TheCounterNumber + 1
            End If
        Next i

        For i = 0 To 20
            ' Uses And rather than AndAlso, so both sides are always evaluated. The beam filter
            ' matches the one in NumberOfBeams and BeamLocations.
            If cTile(i).Placed = True And (cTile(i).Type = RIEPAD.Types.Beam Or cTile(i).Type = RIEPAD.Types.Service_Beam) Then
                If cTile(i).PanelLocation = RIEPAD.PanelLocations.PanelOutside Then
                    TheCounterNumber = TheCounterNumber + 1
                End If
            End If
        Next i

        Component2D = TheCounterNumber
    End Function
    ''' <summary>
    ''' Counts the 3D components: one for the base panel, one for each stacked add-on panel, and one
    ''' for each placed outside tile of any type. For example, StackOnCount 1 with three outside
    ''' tiles gives 1 + 1 + 3 = 5.
    ''' </summary>
    Private Function Component3D() As Short			' 3D modelspace
        Dim i As Short							' declare counter
        Component3D = 1							' assign base panel to componenet list
        With cPanel(0)							' add addon panels if needed
            If .StackOnCount > 0 Then						 'panel has addon
                Component3D = Component3D + .StackOnCount					' add addon panel count
            End If
        End With

        ' Every outside tile type counts here, not only beams, so this total can exceed the 2D
        ' count.
        For i = 0 To 20
            With cTile(i)
                If .Placed = True Then							' if tile is there
                    If .PanelLocation = RIEPAD.PanelLocations.PanelOutside Then				' if tile is on outside
                        Component3D = Component3D + 1						 ' add tile to component list
                    End If
                End If
            End With
        Next i

    End Function
    ''' <summary>
    ''' Appends one 3D component section to the file opened under file number 1, which must already
    ''' be open for output. The header is built from iSym and MyComp, so each pair should be used
    ''' once per file to keep section names distinct.
    ''' </summary>
    Private Sub WriteSymbol_3D(ByVal MyComp As Integer, ByVal iSym As Integer, ByVal iWidth As Integer, ByVal SymType As String, ByVal RT As Short, ByVal iP As String, ByVal SymName As String, ByVal LayerColor As String)
        ' Writes a blank line so that each section is separated from the one before it.
        PrintLine(1, "")
        PrintLine(1, "[Comp_" & iSym & "_" & MyComp & "]")
        PrintLine(1, "CT=3D" & SymType)
        ' The layer colour is always prefixed with "OBRELIA3" for 3D entries, whereas the 2D writer
        ' uses the colour exactly as passed.
        PrintLine(1, "LC=OBRELIA3" & LayerColor)
        PrintLine(1, "SN=" & SymName)
        PrintLine(1, "IP=" & iP)
        PrintLine(1, "RT=" & RT)
        PrintLine(1, "EX=0")
    End Sub
    ''' <summary>
    ''' Appends one 2D component section to file number 1. Unlike the 3D entry, the insertion point
    ''' is always the origin, the rotation is always 0 and EX is 1.
    ''' </summary>
    Private Sub WriteSymbol_2D(ByVal MyComp As Integer, ByVal iSym As Integer, ByVal iWidth As Integer, ByVal SymType As String, ByVal SymName As String, ByVal LColor As String)
        PrintLine(1, "")
        PrintLine(1, "[Comp_" & iSym & "_" & MyComp & "]")
        PrintLine(1, "CT=2D" & SymType)
        PrintLine(1, "LC=" & LColor)
        PrintLine(1, "SN=" & SymName)
        PrintLine(1, "IP=0,0,0")
        PrintLine(1, "RT=0")
        PrintLine(1, "EX=1")
    End Sub
    ''' <summary>
    ''' Builds the 2D symbol name for a screen panel type from the panel width. For example, width
    ''' 48 gives "-RE48F_" for Screen_Assembly and "-RE48FS" for ClampOn_Screen; any other type
    ''' gives an empty string.
    ''' </summary>
    Private Function Symbol2DName(ByVal PWidth As Integer, ByVal PT As cOBRELIAPanel.Types) As String
        Dim tPanel As cOBRELIAPanel
        tPanel = cPanel(0)
        Select Case PT
            Case cOBRELIAPanel.Types.Screen_Assembly
                Symbol2DName = "-RE" & PWidth & "F" & "_"
            Case cOBRELIAPanel.Types.ClampOn_Screen
                Symbol2DName = "-RE" & PWidth & "FS"
            Case Else
                Symbol2DName = ""
        End Select
    End Function 'Symbol2DName
    ''' <summary>
    ''' Chooses the ported-tile 2D name by face. For example, width 36 gives "-TD36PI" for the
    ''' inside face and "-TD36PO" for the outside face.
    ''' </summary>
    Private Function Symbol2DName(ByVal PWidth As Integer, ByVal PortedTile_Inside As Boolean) As String
        'Returns correct 2D name from number
        'input parameters - panew width number, 2D categorie - inside or outside
        'returns correct background symbol name

        If PortedTile_Inside Then
            Symbol2DName = "-TD" & PWidth & "PI"
        Else
            Symbol2DName = "-TD" & PWidth & "PO"
        End If

    End Function
    ''' <summary>
    ''' Builds the 2D beam symbol name for the tile at index. A plain Beam with width 30 gives
    ''' "-RE30B". A service beam gives "-RE30BN", "-RE30P1" or "-RE30P2" depending on its power
    ''' option.
    ''' </summary>
    Private Function Symbol2DName_Beam(ByVal index As Integer, ByVal pwidth As Integer) As String
        'Returns correct 2D name from number
        'input parameters - panew width number, 2D categorie - inside or outside
        'returns correct background symbol name

        If cTile(index).Type = RIEPAD.Types.Beam Then
            Symbol2DName_Beam = "-RE" & pwidth & "B"
        ElseIf cTile(index).Type = RIEPAD.Types.Service_Beam Then
            ' Only the NP, P1 and P2 power options assign a name. For any other tile type or power
            ' value nothing is assigned, and the function returns Nothing.
            Select Case cTile(index).ServiceBeamPower
                Case RIEPAD.ServiceBeamPowerOptions.NP
                    Symbol2DName_Beam = "-RE" & pwidth & "BN"
                Case RIEPAD.ServiceBeamPowerOptions.P1
                    Symbol2DName_Beam = "-RE" & pwidth & "P1"
                Case RIEPAD.ServiceBeamPowerOptions.P2
                    Symbol2DName_Beam = "-RE" & pwidth & "P2"
            End Select
        End If

    End Function
    ''' <summary>
    ''' Both screen types give the same 3D name, built from the base panel's height string followed
    ''' by the width with "PM3" appended. Here the height is not padded, unlike the PW3 overload.
    ''' </summary>
    Private Function Symbol3DName(ByVal PWidth As Integer, ByVal PT As cOBRELIAPanel.Types) As String
        Dim tPanel As cOBRELIAPanel
        Dim tHeight, tWidth As String
        tHeight = cPanel(0).pHeightSTR
        tWidth = CStr(PWidth)
        tPanel = cPanel(0)
        Select Case PT
            Case cOBRELIAPanel.Types.Screen_Assembly
                Symbol3DName = "-" & tHeight & tWidth & "PM3"
            Case cOBRELIAPanel.Types.ClampOn_Screen
                Symbol3DName = "-" & tHeight & tWidth & "PM3"
            Case Else
                Symbol3DName = ""
        End Select
    End Function 'Symbol3DName
    ''' <summary>
    ''' Builds the PW3 panel name from the width and a height string. The height comes from cPanel
    ''' at the index AddOnCounter, so with index 0 it is the base panel's own height.
    ''' </summary>
    Private Function Symbol3DName(ByVal PWidth As Integer, ByVal AddOnCounter As Integer) As String
        '
        'Returns correct 3D name from number
        'AddOnCounter input is the cpanel() counter of the panel being created. This ensures the correct
        'size panel and heigh is being creater for panels stacked on top of each other.
        'This number is retieved from the stackoncount field of the base panel in its cOBRELIAPanel object
        'Input variables - panel width number
        'returns correct background symbol name
        '
        Dim theHeight, theName As String
        theHeight = cPanel(AddOnCounter).pHeightSTR
        ' Pads a one-character height to two characters: a height string "8" with width 30 gives
        ' "-0830PW3".
        If theHeight.Length = 1 Then
            theHeight = "0" & theHeight
        End If
        theName = CStr(PWidth)
        Symbol3DName = "-" & theHeight & theName & "PW3"
    End Function 'Symbol3DName
    Private Function Symbol3DName(ByVal PWidth As Integer, ByVal tileIndex As Integer, ByVal tileHeight As String) As String

        Dim bname As String

        ' The name starts with the tile height string and then the width: tileHeight "20" and
        ' width 48 give the prefix "-2048".
        bname = tileHeight & CStr(PWidth)
        bname = "-" & bname
        ' The suffix is chosen by tile type. Fabric, laminate, membrane, metal and accessory tiles
        ' share PA3; plain beams and unpowered service beams share PB3; powered service beams use
        ' PP3; any type not listed gives an empty name.
        Select Case cTile(tileIndex).Type
            ' add new tile attributes here
            Case RIEPAD.Types.Fabric, RIEPAD.Types.Laminate, RIEPAD.Types.Membrane, _
                RIEPAD.Types.Metal, RIEPAD.Types.Accessory : Symbol3DName = bname & "PA3"
            Case RIEPAD.Types.Service_Beam
                If cTile(tileIndex).ServiceBeamPower = RIEPAD.ServiceBeamPowerOptions.NP Then
                    Symbol3DName = bname & "PB3"
                Else
                    Symbol3DName = bname & "PP3"
                End If
            Case RIEPAD.Types.Translucent : Symbol3DName = bname & "PG3"
            Case RIEPAD.Types.Whiteboard : Symbol3DName = bname & "PM3"
            Case RIEPAD.Types.Beam : Symbol3DName = bname & "PB3"
            Case Else : Symbol3DName = ""
        End Select
    End Function 'Symbol3DName
    ''' <summary>
    ''' Returns "x,y,z" text in which x is half the width plus 2, using floating division. Width 30
    ''' gives "17" and width 25 gives "14.5"; CStr formats the value with the current culture's
    ''' decimal separator.
    ''' </summary>
    Private Function TileInsertionPoint_3D(ByVal iWidth As Integer, ByVal Y As String, ByVal tHeight As String) As String
        TileInsertionPoint_3D = CStr(iWidth / 2 + 2) & "," & Y & "," & tHeight
    End Function
    ''' <summary>
    ''' Maps a tile's height and level to its elevation text, which is used as a 3D insertion
    ''' coordinate. For example, TH_20 at level 7 gives "43". Any height and level pair not listed
    ''' leaves theHeight at 0 and returns "0".
    ''' </summary>
    Private Function NewHeights(ByVal i As Short) As String
        Dim theHeight As Integer
        Select Case cTile(i).TileHeight
            Case RIEPAD.Heights.TH_3
                Select Case cTile(i).Level
                    Case 1 : theHeight = 0
                    Case 4 : theHeight = 20
                    ' A TH_3 tile at level 6 sits at 49 on a PH_51 panel and at 40 on any other
                    ' panel height.
                    Case 6 : theHeight = If(cPanel(0).pHeight = cOBRELIAPanel.PanelHeights.PH_51, 49, 40)
                    Case 8 : theHeight = 60
                    Case 10 : theHeight = 80
                End Select
            Case RIEPAD.Heights.TH_9
                theHeight = 14
            Case RIEPAD.Heights.TH_14
                theHeight = 3
            Case RIEPAD.Heights.TH_20
                Select Case cTile(i).Level
                    Case 3 : theHeight = 3
                    Case 5 : theHeight = 23
                    Case 7 : theHeight = 43
                    Case 9 : theHeight = 63
                End Select
            Case RIEPAD.Heights.TH_28
                theHeight = 23
            Case RIEPAD.Heights.TH_40
                Select Case cTile(i).Level
                    Case 5 : theHeight = 23
                    Case 7 : theHeight = 43
                    Case 9 : theHeight = 63
                End Select
            Case RIEPAD.Heights.TH_48
                theHeight = 3
            Case RIEPAD.Heights.TH_60
                Select Case cTile(i).Level
                    Case 7 : theHeight = 43
                    Case 9 : theHeight = 63
                End Select
            Case RIEPAD.Heights.TH_80
                theHeight = 63
        End Select
        NewHeights = CStr(theHeight)
    End Function
    ''' <summary>
    ''' Sets the X, Y and Z offsets for attribute number iAttribute. These are ByRef, so for a
    ''' number that is not listed the caller's values stay unchanged. TextSize and TextSpace are
    ''' used only for attribute 9.
    ''' </summary>
    Private Sub TextPlacementLocation(ByVal iAttribute As Short, ByVal iWidth As Integer, ByVal iDepth As Double, ByRef X As Double, ByRef Y As Short, ByRef Z As Short, ByVal W As Integer)
        Dim TextSize As Double = 0.09
        Dim TextSpace As Double = 0.03
        Select Case iAttribute
            Case 1, 8 : X = 0 : Y = 0 : Z = 0 'part number 
            Case 2 : X = 0 : Y = -1 : Z = 0 ' partsquantities
            ' Y is a Short, so iDepth + 5 and CShort(iWidth / 2) are rounded to whole numbers
            ' using banker's rounding. For example, width 25 gives X = 12, and iDepth 24.5 gives Y
            ' = 30.
            Case 3 : X = CShort(iWidth / 2) : Y = iDepth + 5 : Z = 0 ' Description - 1st row
            Case 4 : X = CShort(iWidth / 2) : Y = -2 : Z = 0 'Manufacutrer
            Case 5 : X = CShort(iWidth / 2) : Y = -3 : Z = 0 'pson
            Case 6 : X = CShort(iWidth / 2) : Y = -4 : Z = 0 'pesc
            Case 7 : X = CShort(iWidth / 2) : Y = -5 : Z = 0 'type
            ' Keeps the fractional X: width 30 with W = 2 gives 30 - 0.09 - 0.06 = 29.85, which
            ' moves the text left by one text space for each step of W.
            Case 9 : X = iWidth - TextSize - TextSpace * W : Y = 0 : Z = 0 ' .obrelia1 attribute
        End Select
    End Sub
    ''' <summary>
    ''' Fills the tag, prompt, value and alignment for attribute numbers 1 to 9 through the ByRef
    ''' arguments. Any other number leaves all four unchanged. Numbers 1 and 3 share the width plus
    ''' trimmed type name, but only number 1 appends ".SIF".
    ''' </summary>
    Public Sub FindAttribute(ByVal iAttribute As Short, ByRef sAttrTag As String, ByRef sAttrPrompt As String, ByRef sAttrVal As String, ByRef sAttrAj As String, ByVal iWid As Integer)
        Dim AttNum As Integer
        Select Case iAttribute
            Case 1
                sAttrTag = "PARTNUMB"
                sAttrPrompt = "Part Number"
                sAttrVal = iWid.ToString & Trim(strPanelTypeName) & ".SIF"
                sAttrAj = "BC"
                'done
            Case 2
                sAttrTag = "PSQT"
                sAttrPrompt = "Quantity"
                sAttrVal = "1"
                sAttrAj = "BC"
                'done
            Case 3
                sAttrTag = "ITEXT"
                sAttrPrompt = "Install Text"
                sAttrVal = iWid.ToString & Trim(strPanelTypeName)
                sAttrAj = "MC"
                'done
            Case 4
                sAttrTag = "PSMC"
                sAttrPrompt = "MFG"
                sAttrVal = ""
                sAttrAj = "BC"
                'done
            Case 5
                'PSON
                Dim x As String
                Dim theTotalONs As String = Nothing
                Dim iGroup As Integer
                With cPanel(0)
                    If .FrameON_Counter > 0 Then
                        ' Joins the ON strings for each group from 1 to GTable_Counter and each
                        ' frame level up to that group's FrameON_Level. Each piece is prefixed
                        ' with a backslash, so two groups with one and two levels give "\a\b\c".
                        For iGroup = 1 To .GTable_Counter
                            For AttNum = 1 To .FrameON_Level(iGroup)
                                If theTotalONs = "" Then
                                    theTotalONs = "\" & .sifData.ONs(iGroup, AttNum)
                                Else
                                    theTotalONs = theTotalONs & "\" & .sifData.ONs(iGroup, AttNum)
                                End If
                            Next
                        Next
                        x = theTotalONs
                    Else
                        ' With no frame ONs, falls back to three backslash-separated blanks
                        ' followed by the untrimmed panel type name.
                        x = "\ \ \" & strPanelTypeName
                    End If
                End With
                ' Strips every "?" from the joined value before it is stored.
                If InStr(x, "?") > 0 Then x = Replace(x, "?", "")
                sAttrTag = "PSON"
                sAttrPrompt = "PSON"
                sAttrVal = x
                sAttrAj = "BC"
                'done
            Case 6
                sAttrTag = "PSEC"
                sAttrPrompt = "PSEC"
                sAttrVal = "BELTARA"
                sAttrAj = "BC"
                'done
            Case 7
                sAttrTag = "TYPE"
                sAttrPrompt = "TYPE Path"
                ' Builds the full path from the SIF directory, the width and the untrimmed type
                ' name with a lower-case extension.
                sAttrVal = strTheSIFFiles_Dir & "\" & CStr(iWid) & strPanelTypeName & ".sif"
                sAttrAj = "BC"
                'done
            Case 8
                sAttrTag = "IE1"
                sAttrPrompt = "OBRELIA1"
                ' Attributes 8 and 9 carry the same computed value and differ only in tag and
                ' prompt; alignment is left empty for both.
                sAttrVal = FindAtrValue()
                sAttrAj = ""
                'done
            Case 9
                sAttrTag = "IE2"
                sAttrPrompt = "OBRELIA2"
                sAttrVal = FindAtrValue()
                sAttrAj = ""
                'done
        End Select
    End Sub
    ''' <summary>
    ''' Joins the base panel's height string, the beam power letter, the outside beam count and the
    ''' beam locations. For example, height "66", power "P" and beams at levels 1 and 8 give
    ''' "66-P-2-0-63".
    ''' </summary>
    Public Function FindAtrValue() As String
        Dim tHeight As String
        Dim numberofBeams As Integer
        Dim str As String
        Dim strPorN As String

        tHeight = cPanel(0).pHeightSTR

        numberofBeams = Me.NumberOfBeams()

        str = "-" & numberofBeams.ToString

        strPorN = PowerOfBeams()
        strPorN = "-" & strPorN
        FindAtrValue = tHeight & strPorN & str & BeamLocations()
    End Function
    ''' <summary>
    ''' Collects one location code for each placed outside beam or service beam on level 1, 4, 6, 8
    ''' or 10, mapped to 0, 23, 43, 63 and 83. Beams on other levels are counted by NumberOfBeams
    ''' but add no code here.
    ''' </summary>
    Private Function BeamLocations() As String
        Dim num As Integer
        Dim blocs() As String = Nothing
        Dim i As Integer
        Dim result As String = Nothing
        For i = 0 To 20
            With cTile(i)
                If .Placed = True Then							' if tile is there
                    If .Type = RIEPAD.Types.Beam Or .Type = RIEPAD.Types.Service_Beam Then
                        If .PanelLocation = RIEPAD.PanelLocations.PanelOutside Then
                            Select Case .Level
                                Case 1
                                    num = num + 1
                                    ' The codes are stored from index 1 upward. Index 0 stays
                                    ' Nothing, and Array.Sort orders a null before any string, so
                                    ' it stays at index 0 after sorting.
                                    ReDim Preserve blocs(num)
                                    blocs(num) = "0"
                                Case 4
                                    num = num + 1
                                    ReDim Preserve blocs(num)
                                    blocs(num) = "23"
                                Case 6
                                    num = num + 1
                                    ReDim Preserve blocs(num)
                                    blocs(num) = "43"
                                Case 8
                                    num = num + 1
                                    ReDim Preserve blocs(num)
                                    blocs(num) = "63"
                                Case 10
                                    num = num + 1
                                    ReDim Preserve blocs(num)
                                    blocs(num) = "83"
                            End Select
                        End If
                    End If
                End If
            End With
        Next
        ' The list is built for one or more codes, so with zero codes the result is
        ' Nothing, which joins as empty text. With levels 8 and 1 the sorted list is "0", "63",
        ' which gives "-0-63".
        If num > 0 Then
            Array.Sort(blocs)
            For i = 1 To num
                result = result & "-" & blocs(i)
            Next
        End If
        BeamLocations = result

    End Function
    ''' <summary>
    ''' Returns "P" or "N" from the first placed outside service beam found in slot order. P1 or P2
    ''' power gives "P"; any other power, or no such beam, gives "N".
    ''' </summary>
    Private Function PowerOfBeams() As String
        Dim i As Integer
        For i = 0 To 20
            With cTile(i)
                If .Placed = True Then
                    If .Type = RIEPAD.Types.Service_Beam Then
                        If .PanelLocation = RIEPAD.PanelLocations.PanelOutside Then
                            Select Case .ServiceBeamPower
                                Case RIEPAD.ServiceBeamPowerOptions.NP
                                    Return "N"
                                Case RIEPAD.ServiceBeamPowerOptions.P1, RIEPAD.ServiceBeamPowerOptions.P2
                                    Return "P"
                                Case Else
                                    Return "N"
                            End Select
                        End If
                    Else
                        Continue For
                    End If
                End If
            End With
        Next
        Return "N"
    End Function
    ''' <summary>
    ''' Counts the placed beams and service beams on the outside face, using the same filter as the
    ''' beam loop in Component2D.
    ''' </summary>
    Private Function NumberOfBeams() As Integer
        Dim i, counter As Integer
        For i = 0 To 20
            With cTile(i)
                If .Placed = True Then							' if tile is there
                    If .Type = RIEPAD.Types.Beam Or .Type = RIEPAD.Types.Service_Beam Then
                        If .PanelLocation = RIEPAD.PanelLocations.PanelOutside Then
                            counter = counter + 1
                        End If
                    End If
                End If
            End With
        Next

        Return counter
    End Function

End Class 'frmPanelBuilder
