Imports PRIROLIX.TSTPAD
Imports System.Drawing.Drawing2D

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "Local Variables"

    ''' <summary>
    ''' Running height total kept between calls to AddOnIPZ: the call with addOn1 set resets it to
    ''' the base panel height, and later calls add one stacked panel's height each, so the calls
    ''' must run in stacking order.
    ''' </summary>
    Private iCurrAdd As Integer

#End Region

#Region "Symbol Naming Functions"

    ''' <summary>
    ''' Defines the name of the symbol to be inserted into the drawing.
    ''' Built from information about the components of the panel.
    ''' </summary>
    ''' <param name="PWidth">The width of the panel.</param>
    ''' <param name="PT">The panel type.</param>
    ''' <returns>The name of the symbol.</returns>
    ''' <remarks></remarks>
    Private Function Symbol3DName(ByVal PWidth As Integer, ByVal PT As cTALNEDORPanel.PanelTypes) As String

        Dim cPanel As cTALNEDORPanel = mDeclare.cPanel(0)


        ' The name is "-", then the base panel's height string, then the width, then a type
        ' suffix; for example, with height string "42" and width 30 a modular panel gives
        ' "-4230PM3".
        Select Case PT
            ' Plain and raceway modular panels share one symbol, so the raceway option does not
            ' change the name.
            Case cTALNEDORPanel.PanelTypes.Modular_Panel, _
                 cTALNEDORPanel.PanelTypes.Modular_Panel_Raceway

                Return "-" & mDeclare.cPanel(0).pHeightSTR & PWidth & "PM3"

            Case cTALNEDORPanel.PanelTypes.Super_Panel, _
                 cTALNEDORPanel.PanelTypes.Super_Panel_Raceway

                Return "-" & mDeclare.cPanel(0).pHeightSTR & PWidth & "PX3"

            ' Door symbols add a handle digit (1, 2, 3 or 9) and R or L for the swing side, then
            ' the trailing "3"; a right-swing ball-handle door at height string "42" and width 36
            ' gives "-4236PD1R3".
            Case cTALNEDORPanel.PanelTypes.Door_Panel
                If mDeclare.cPanel(0).DoorHandle = cTALNEDORPanel.DoorHandles.Ball Then
                    If mDeclare.cPanel(0).DoorSwingRight = True Then
                        Return "-" & mDeclare.cPanel(0).pHeightSTR & PWidth & "PD1R3"
                    Else
                        Return "-" & mDeclare.cPanel(0).pHeightSTR & PWidth & "PD1L3"
                    End If
                ElseIf mDeclare.cPanel(0).DoorHandle = cTALNEDORPanel.DoorHandles.Lever_Deadbolt Then

                    If mDeclare.cPanel(0).DoorSwingRight = True Then
                        Return "-" & mDeclare.cPanel(0).pHeightSTR & PWidth & "PD2R3"
                    Else
                        Return "-" & mDeclare.cPanel(0).pHeightSTR & PWidth & "PD2L3"
                    End If
                ElseIf mDeclare.cPanel(0).DoorHandle = cTALNEDORPanel.DoorHandles.Lever_NoLock Then

                    If mDeclare.cPanel(0).DoorSwingRight = True Then
                        Return "-" & mDeclare.cPanel(0).pHeightSTR & PWidth & "PD3R3"
                    Else
                        Return "-" & mDeclare.cPanel(0).pHeightSTR & PWidth & "PD3L3"
                    End If
                ElseIf mDeclare.cPanel(0).DoorHandle = cTALNEDORPanel.DoorHandles.None Then

                    If mDeclare.cPanel(0).DoorSwingRight = True Then
                        Return "-" & mDeclare.cPanel(0).pHeightSTR & PWidth & "PD9R3"
                    Else
                        Return "-" & mDeclare.cPanel(0).pHeightSTR & PWidth & "PD9L3"
                    End If

                End If

            ' Panel types that have no 3D symbol give an empty name.
            Case Else
                Return ""

        End Select


    End Function

    Private Function Symbol3DName(ByVal PWidth As Integer, ByVal AddOnCounter As Integer) As String

        ' Uses the height string of the panel at index AddOnCounter, which is the add-on being
        ' named; with height string "15", width 30 gives "-1530S_3".
        Return "-" & cPanel(AddOnCounter).pHeightSTR & PWidth & "S_3"


    End Function


    Private Function Symbol3DName(ByVal PWidth As Integer) As String

        ' Tile symbol names carry no height, only the width between fixed markers; width 30 gives
        ' "-__30T_3".
        Return "-__" & PWidth & "T_3"


    End Function

    ''' <summary>
    ''' Defines the name of the symbol, for the elements (tiles).
    ''' </summary>
    ''' <param name="PWidth">The Width of the panel.</param>
    ''' <param name="Index">The index of the tile.</param>
    ''' <returns>The name of the symbol.</returns>
    ''' <remarks></remarks>
    Private Function Symbol3DName_Elements(ByVal PWidth As Integer, ByVal Index As Integer) As String
        ' Every tile name starts with "-", the tile height string from ConvertTileHeight_TH_STR
        ' and the panel width; the tile type then picks the suffix.
        Dim FirstPart As String = ConvertTileHeight_TH_STR(cTile(Index).TileHeight) & PWidth
        FirstPart = "-" & FirstPart
        Select Case cTile(Index).Type
            Case TileTypes.Acoustic, TileTypes.Tackable, TileTypes.Special
                Return FirstPart & "PA3"

            ' Access door names add the style enum's member name and, unless the finish is N, the
            ' finish member name too, then "3".
            Case TileTypes.Access_Door
                If cTile(Index).AccessDoorFinish = TileAccessDoorFinish.N Then
                    Return FirstPart & "AD" & cTile(Index).AccessDoorStyle.ToString & "3"
                Else
                    Return FirstPart & "AD" & cTile(Index).AccessDoorStyle.ToString & cTile(Index).AccessDoorFinish.ToString & "3"
                End If

            ' Power tiles with no application give plain "FP3"; otherwise the application's enum
            ' member name goes between "FP" and "3".
            Case TileTypes.Power, TileTypes.International_P_Comm
                If cTile(Index).PowerApplication = TilePowerApplications.None Then
                    Return FirstPart & "FP3"
                Else
                    Return FirstPart & "FP" & cTile(Index).PowerApplication.ToString & "3"
                End If
            ' Unlike plain power tiles, this type always inserts the application name, even when
            ' it is None.
            Case TileTypes.Power_AD
                Return FirstPart & "FP" & cTile(Index).PowerApplication.ToString & "3"

            Case TileTypes.Wood_Power, TileTypes.Wood_Power_Comm
                Return FirstPart & "W" & cTile(Index).PowerApplication.ToString & "3"
            Case TileTypes.Glazed
                Return FirstPart & "PG" & cTile(Index).GlazingStyles.ToString & "3"
            Case TileTypes.Open
                Return FirstPart & "PO3"
            Case TileTypes.Accessory
                Return FirstPart & "PAC3"
            Case TileTypes.Perforated
                Return FirstPart & "PP3"
            ' Architectural names join the style member name with the pattern string from
            ' ConvertTilePatterns_Str before the trailing "3".
            Case TileTypes.Architectural

                Return FirstPart & "P" & cTile(Index).ArchitecturalStyles.ToString & ConvertTilePatterns_Str(cTile(Index).Patterns) & "3"
            Case TileTypes.Wood, TileTypes.Laminate
                Return FirstPart & "PW3"
            Case TileTypes.BaseBoard

                Return FirstPart & "PB3"
            Case TileTypes.Whiteboard
                Return FirstPart & "PM3"
            Case Else

        End Select

    End Function


#End Region

#Region "Sterr Functions"


    ''' <summary>
    ''' Defines the IPZ to insert into the PSON attribute, for each type of add-on
    ''' panel.
    ''' </summary>
    ''' <param name="addOn1">Boolean indicating if first add-on exists.</param>
    ''' <param name="addOn2">Boolean indicating if second add-on exists.</param>
    ''' <param name="addOn3">Boolean indicating if third add-on exists.</param>
    ''' <param name="addOn4">Boolean indicating if fourth add-on exists.</param>
    ''' <returns>The add-on height; the added height with each iteration.</returns>
    ''' <remarks></remarks>
    Private Function AddOnIPZ(ByVal addOn1 As Boolean, ByVal addOn2 As Boolean, _
                                ByVal addOn3 As Boolean, ByVal addOn4 As Boolean) _
                                As String
        ' Only the first true flag is acted on, so each call advances the total by at most one
        ' level; with base "42" then an add-on of "15", two calls give 42 and then 57.
        If addOn1 = True Then
            iCurrAdd = cPanel(0).pHeightSTR
        ElseIf addOn2 = True Then
            iCurrAdd = iCurrAdd + CInt(cPanel(1).pHeightSTR)
        ElseIf addOn3 = True Then
            iCurrAdd = iCurrAdd + CInt(cPanel(2).pHeightSTR)
        ElseIf addOn4 = True Then
            iCurrAdd = iCurrAdd + CInt(cPanel(3).pHeightSTR)
        End If
        Return iCurrAdd
    End Function

    Private Function TileInsertionPoint_3D(ByVal iWidth As Integer, _
                                            ByVal Y As Double, _
                                            ByVal Z As String) As String

        Dim sTileInsertionPoint As String

        ' X is half the width plus a fixed offset, joined with Y and Z into an "X,Y,Z" string;
        ' width 30 with Y 0 and Z "6" gives "16.9375,0,6".
        sTileInsertionPoint = iWidth / 2 + 1.9375 _
                            & "," _
                            & Y _
                            & "," _
                            & Z
        Return sTileInsertionPoint

    End Function

    ''' <summary>
    ''' Determines the Z value for elevation changes drawn in 3D.
    ''' </summary>
    ''' <param name="i">The index of the cTile.</param>
    ''' <returns>Z value, based on the level of the cTile.</returns>
    ''' <remarks></remarks>
    Private Function NewHeights(ByVal i As Short) As String

        ' Elevation is picked from the tile's level, its height, and for some levels whether the
        ' base panel is PH_42; levels other than 1 to 6 leave Z at 0.
        Dim Z As Integer

        Select Case cTile(i).Level
            Case 1
                Z = 6
            Case 2

                ' On level 2 a 30 tile starts at the bottom elevation, while any other height sits
                ' one step up at 21.
                If cTile(i).TileHeight = TileHeights.TH_30 Then
                    Z = 6
                Else
                    Z = 21
                End If

            Case 3
                If cTile(i).TileHeight = TileHeights.TH_36 Or _
                    cTile(i).TileHeight = TileHeights.TH_45 Then
                    Z = 6
                Else
                    Z = 36
                End If
            ' Level 4 on a PH_42 base always returns 42; otherwise a 45 tile gives 21, a 30 tile
            ' 36, and any other height 51.
            Case 4
                If cPanel(0).pHeight = cTALNEDORPanel.PanelHeights.PH_42 Then
                    Z = 42
                Else
                    If cTile(i).TileHeight = TileHeights.TH_45 Then
                        Z = 21
                    ElseIf cTile(i).TileHeight = TileHeights.TH_30 Then
                        Z = 36
                    Else
                        Z = 51
                    End If
                End If
            ' Level 5 checks tile heights from tallest to shortest before it looks at the base
            ' panel; only 30 and shorter tiles depend on PH_42.
            Case 5
                If cTile(i).TileHeight = TileHeights.TH_75 Then
                    Z = 6
                ElseIf cTile(i).TileHeight = TileHeights.TH_60 Then
                    Z = 21
                ElseIf cTile(i).TileHeight = TileHeights.TH_45 Then
                    Z = 36
                ElseIf cPanel(0).pHeight = cTALNEDORPanel.PanelHeights.PH_42 Then
                    If cTile(i).TileHeight = TileHeights.TH_30 Then
                        Z = 42
                    Else

                        ' Above a PH_42 base the elevation is 42 plus the first add-on's height
                        ' string, so an add-on of "15" gives 57.
                        Z = 42 + CInt(cPanel(1).pHeightSTR)
                    End If
                Else
                    If cTile(i).TileHeight = TileHeights.TH_30 Then
                        Z = 51
                    Else
                        Z = 66
                    End If
                End If
            Case 6
                ' This test reads Height, not TileHeight, and it runs before the TileHeight tests,
                ' so a tile with Height 225 gives 21 whatever its TileHeight is.
                If cTile(i).Height = 225 Then
                    Z = 21
                ElseIf cTile(i).TileHeight = TileHeights.TH_60 Then
                    Z = 36
                ElseIf cTile(i).TileHeight = TileHeights.TH_45 Then
                    If cPanel(0).pHeight = cTALNEDORPanel.PanelHeights.PH_42 Then
                        Z = 42
                    Else

                        Z = 51
                    End If
                ElseIf cTile(i).TileHeight = TileHeights.TH_30 Then
                    If cPanel(0).pHeight = cTALNEDORPanel.PanelHeights.PH_42 Then
                        Z = 57
                    Else
                        Z = 66
                    End If
                Else
                    If cPanel(0).pHeight = cTALNEDORPanel.PanelHeights.PH_42 Then
                        Z = 72
                    Else
                        Z = 81
                    End If
                End If

        End Select

        ' Without a base panel type every elevation drops by 6; for example, level 4, a 30 tile
        ' and a non-PH_42 base give 36, then 30.
        If cPanel(0).Type = cTALNEDORPanel.PanelTypes.PT_None Then
            Z = Z - 6
        End If

        Return Z

    End Function

    ''' <summary>
    ''' Defines the placement location of the text attributes which are
    ''' brought into the drawing.
    ''' </summary>
    ''' <param name="iAttribute">The attribute.</param>
    ''' <param name="iWidth">The width of the panel.</param>
    ''' <param name="iDepth">The depth of the panel.</param>
    ''' <param name="X">The new X coordinate.</param>
    ''' <param name="Y">The new Y coordinate.</param>
    ''' <param name="Z">The new Z coordinate.</param>
    ''' <remarks></remarks>
    Private Sub TextPlacementLocation(ByVal iAttribute As Short, ByVal iWidth As Integer, ByVal iDepth As Double _
                                 , ByRef X As Short, ByRef Y As Short, ByRef Z As Short)

        ' Attribute numbers other than 1 to 3 leave X, Y and Z as the caller passed them.
        Select Case iAttribute
            Case 1
                X = 0
                Y = 0
                Z = 0
            Case 2
                X = 0
                Y = -1
                Z = 0
            Case 3
                ' Results are stored in Short, so VB rounds them to the nearest even whole number
                ' on a tie: width 45 gives X = 22 and width 47 gives X = 24; the same rounding
                ' applies to depth plus 5 for Y.
                X = iWidth / 2
                Y = iDepth + 5
                Z = 0
        End Select

    End Sub

    ''' <summary>
    ''' Determines the tag, prompt, attribute, and value for each attribute to be
    ''' inserted with the panel symbol.
    ''' </summary>
    ''' <param name="iAttribute">The attribute.</param>
    ''' <param name="sAttrTag">The attribute tag.</param>
    ''' <param name="sAttrPrompt">The attribute prompt.</param>
    ''' <param name="sAttrVal">The attribute value.</param>
    ''' <param name="sAttrAj">The attribute justification.</param>
    ''' <param name="iWid">The Width of the panel.</param>
    ''' <remarks></remarks>
    Public Sub FindAttribute(ByVal iAttribute As Short, ByRef sAttrTag As String, ByRef sAttrPrompt As String, ByRef sAttrVal As String _
                      , ByRef sAttrAj As String, ByVal iWid As Integer)

        ' Each attribute number fills tag, prompt, value and justification together; a number
        ' outside 1 to 11 leaves all four ByRef arguments unchanged.
        Select Case iAttribute
            Case 1
                sAttrTag = "PARTNUMB"
                sAttrPrompt = "Part Number"
                ' The part number value comes from FindPartNumber_Full, given the base panel's
                ' part number and the width passed in.
                sAttrVal = mPanelBuilder.FindPartNumber_Full(cPanel(0).PartNumber, iWid)
                sAttrAj = "BC"
            Case 2
                sAttrTag = "PSQT"
                sAttrPrompt = "Quantity"
                sAttrVal = "1"
                sAttrAj = "BC"
            Case 3
                sAttrTag = "ITEXT"
                sAttrPrompt = "Install Text"
                ' The install text is the width followed by the panel type name with its outer
                ' spaces trimmed.
                sAttrVal = iWid.ToString & Trim(strPanelTypeName)
                sAttrAj = "MC"
            Case 4
                sAttrTag = "PSMC"
                sAttrPrompt = "MFG"
                sAttrVal = CatalogCode
                sAttrAj = "BC"
            Case 5
                Dim sValue As String
                Dim sOnChange As String = Nothing

                ' This local copy of the base panel shadows the form's cPanel for the rest of this
                ' case.
                Dim cPanel As cTALNEDORPanel = mDeclare.cPanel(0)
                Dim y1 As Integer
                Dim y2 As Integer
                ' When option levels exist, every option code is joined with a leading backslash,
                ' going through levels 1 to GTable_Counter and, within each level, entries 1 to
                ' FrameON_Level of that level; codes A, B at level 1 and C at level 2 give
                ' "\A\B\C".
                If cPanel.FrameON_Counter > 0 Then

                    For y1 = 1 To cPanel.GTable_Counter
                        For y2 = 1 To cPanel.FrameON_Level(y1)
                            ' sOnChange starts as Nothing, and VB treats Nothing as equal to "" in
                            ' this test, so the first code starts the string.
                            If sOnChange = "" Then
                                sOnChange = "\" & cPanel.sifdata.ONs(y1, y2)
                            Else
                                sOnChange = sOnChange & "\" & cPanel.sifdata.ONs(y1, y2)
                            End If
                        Next
                    Next
                    sValue = sOnChange
                Else
                    ' With no option levels the value is three backslash-space fields followed by
                    ' the untrimmed panel type name.
                    sValue = "\ \ \" & strPanelTypeName

                End If

                ' Every question mark is removed from the final value, including any inside option
                ' codes or the type name.
                If InStr(sValue, "?") > 0 Then
                    sValue = Replace(sValue, "?", "")
                End If
                sAttrTag = "PSON"
                sAttrPrompt = "PSON"
                sAttrVal = sValue
                sAttrAj = "BC"
            Case 6
                sAttrTag = "PSEC"
                sAttrPrompt = "PSEC"
                sAttrVal = "BELTARA"
                sAttrAj = "BC"
            Case 7
                sAttrTag = "TYPE"
                sAttrPrompt = "TYPE Path"
                ' The type path is the SIF folder, a backslash, then the width and the panel type
                ' name with ".typ"; width 48 gives "<folder>\48<name>.typ".
                sAttrVal = strTheSIFFiles_Dir & "\" & iWid & strPanelTypeName & ".typ"
                sAttrAj = "BC"
            Case 8
                ' Tags 1 to 3 are created with empty values.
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

    Public Function FindAtrValue(ByVal Widthh As Integer, ByVal AtrTag As String) As String

        Dim AddOnHeight As String = ""
        Dim AddOnHeight2 As String = ""
        Dim AddOnHeight3 As String = ""

        Dim sBase As String
        Dim sTotal As String

        Dim PanelWidth As String = Widthh
        sTotal = lblTotalHeight.Text
        sBase = lblBaseHeight.Text
        Dim AddOnNumber As String
        Dim PoD As String

        ' The count is held as a string; VB converts it to a number for each comparison below.
        AddOnNumber = cPanel(0).StackOnCount

        ' Only counts 1 to 3 fill the add-on heights, each from its own stacked panel at index 1,
        ' 2 or 3 and passing that position to ConvertPanelHeight_PH_STR.
        If AddOnNumber = 1 Then                         ' 1 AddOn


            AddOnHeight = ConvertPanelHeight_PH_STR(cPanel(1).pHeight, 1)

        ElseIf AddOnNumber = 2 Then

            AddOnHeight = ConvertPanelHeight_PH_STR(cPanel(1).pHeight, 1)
            AddOnHeight2 = ConvertPanelHeight_PH_STR(cPanel(2).pHeight, 2)

        ElseIf AddOnNumber = 3 Then

            AddOnHeight = ConvertPanelHeight_PH_STR(cPanel(1).pHeight, 1)
            AddOnHeight2 = ConvertPanelHeight_PH_STR(cPanel(2).pHeight, 2)
            AddOnHeight3 = ConvertPanelHeight_PH_STR(cPanel(3).pHeight, 3)

        End If

        ' The letter segment is D for door panels and B for every other type.
        If cPanel(0).Type = cTALNEDORPanel.PanelTypes.Door_Panel Then
            PoD = "D"
        Else
            PoD = "B"
        End If

        ' The value is width, total, "---", letter, base, then the add-on count and one height
        ' segment per add-on; width 48, total "57", base "42" and one add-on give
        ' "48-57---B-42-1-" followed by the add-on height string.
        If AddOnNumber = 1 Then
            FindAtrValue = PanelWidth & "-" & sTotal & "---" & PoD & "-" & sBase & "-" _
                               & AddOnNumber & "-" & AddOnHeight

        ElseIf AddOnNumber = 2 Then

            FindAtrValue = PanelWidth & "-" & sTotal & "---" & PoD & "-" & sBase & "-" _
                               & AddOnNumber & "-" & AddOnHeight & "-" & _
                               AddOnHeight2

        ElseIf AddOnNumber = 3 Then

            FindAtrValue = PanelWidth & "-" & sTotal & "---" & PoD & "-" & sBase & "-" _
                               & AddOnNumber & "-" & AddOnHeight & "-" & _
                               AddOnHeight2 & "-" & AddOnHeight3

        ElseIf AddOnNumber = 0 Then
            FindAtrValue = PanelWidth & "-" & sTotal & "---" & PoD & "-" & sBase & "-" _
                               & AddOnNumber

        Else
            ' Counts outside 0 to 3 give an empty value.
            FindAtrValue = ""

        End If

    End Function

#End Region

End Class
