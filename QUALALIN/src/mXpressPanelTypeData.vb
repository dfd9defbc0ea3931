''' <summary>
''' Every importer here reads the shared catalogue arrays, which are indexed as (column, row), and
''' writes into the shared panel model: the main panel cPanel(0), the stacked add-on panel, or a
''' cTile slot. The option importers share one three-pass scheme: count groups and lines, collect
''' the matching rows in table order, then copy them into the sifdata arrays with placeholder
''' markers.
''' </summary>
Module mXpressPanelTypeData
    ''' <summary>
    ''' Maps each known table name to the DataSet that holds it. The match is exact and
    ''' case-sensitive, so "panelTypes" works but "PanelTypes" does not. A name that matches no
    ''' branch reaches End Function with no Return, so the Integer default 0 comes back.
    ''' </summary>
    Public Function tableColumns(ByVal tableName As String) As Integer
        If tableName = "Toptrim" Then
            Return dsPanelToptrim.Tables(tableName).Columns.Count
        ElseIf tableName = "panelTypes" Then
            Return dsPanelTypes.Tables(tableName).Columns.Count
        ElseIf tableName = "TypeElements" Then
            Return dsPanelElements.Tables(tableName).Columns.Count
        ElseIf tableName = "ToptrimOptions" Then
            Return dsPanelToptrimOptions.Tables(tableName).Columns.Count
        ElseIf tableName = "PanelFrameOptions" Then
            Return dsPanelFrameOptions.Tables(tableName).Columns.Count
        ElseIf tableName = "TypeElementOptions" Then
            Return dsTypeElementOptions.Tables(tableName).Columns.Count
        ElseIf tableName = "AddOnPanels" Then
            Return dsAddOnPanel.Tables(tableName).Columns.Count
        ElseIf tableName = "AddOnPanelOptions" Then
            Return dsAddOnPanelOptions.Tables(tableName).Columns.Count
        End If
    End Function

    ''' <summary>
    ''' Uses the same name-to-DataSet mapping as tableColumns, with 0 for an unknown name. The
    ''' importers use this count as the upper bound when they scan the matching option arrays, so
    ''' those arrays must hold at least this many rows.
    ''' </summary>
    Public Function tableRows(ByVal tableName As String) As Integer
        If tableName = "Toptrim" Then
            Return dsPanelToptrim.Tables(tableName).Rows.Count
        ElseIf tableName = "panelTypes" Then
            Return dsPanelTypes.Tables(tableName).Rows.Count
        ElseIf tableName = "TypeElements" Then
            Return dsPanelElements.Tables(tableName).Rows.Count
        ElseIf tableName = "ToptrimOptions" Then
            Return dsPanelToptrimOptions.Tables(tableName).Rows.Count
        ElseIf tableName = "PanelFrameOptions" Then
            Return dsPanelFrameOptions.Tables(tableName).Rows.Count
        ElseIf tableName = "TypeElementOptions" Then
            Return dsTypeElementOptions.Tables(tableName).Rows.Count
        ElseIf tableName = "AddOnPanels" Then
            Return dsAddOnPanel.Tables(tableName).Rows.Count
        ElseIf tableName = "AddOnPanelOptions" Then
            Return dsAddOnPanelOptions.Tables(tableName).Rows.Count
        End If
    End Function

    ''' <summary>
    ''' Builds the option grid of the main panel from every PanelFrameOptions row whose column 0
    ''' equals the imported type name. Column 4 is the option line number and column 7 marks a group
    ''' start when it parses to 0. Columns 1, 2, 3 and 5 give the name, description, OL and OG.
    ''' Column 6 gives sifdata.PD.
    ''' </summary>
    Public Sub ImportingPanelFrameOptions(ByVal pr As Integer)
        Dim RowCounter As Integer = tableRows("PanelFrameOptions")
        Dim i As Integer
        Dim j As Integer
        Dim Value As Integer
        ' k starts at -1 so that the first matching row counts even when its line number is 0.
        ' After that, k holds the last line number that was counted.
        Dim k As Integer = -1
        Dim TempONL(,) As String
        Dim ODs(,) As String
        Dim OLs(,) As String
        Dim OGs(,) As String
        Dim Incr As Integer
        Dim TempRow As Integer = 0

        ' GTable_Counter and FrameON_Level are not reset here, so the groups counted below are
        ' added to whatever cPanel(0) already holds.
        With cPanel(0)
            For Incr = 0 To RowCounter - 1
                ' First pass. Value and PD are overwritten by every matching row, so after the
                ' loop they hold the last matching row's line number and PD, not the largest ones.
                If ImportPanelTypeName(pr) = PanelFrameOptionData(0, Incr) Then
                    'import PanelFrameOptions sifdata.PD and the FOn_level
                    Value = ConvertStrToInt(PanelFrameOptionData(4, Incr)) 'fontline
                    .sifdata.PD = PanelFrameOptionData(6, Incr)
                    If Value > k Then
                        j = ConvertStrToInt(PanelFrameOptionData(7, Incr))
                        ' A zero in column 7 opens a new group. ReDim Preserve grows FrameON_Level
                        ' by one slot and keeps the counts already stored.
                        If j = 0 Then
                            .GTable_Counter += 1
                            ReDim Preserve .FrameON_Level(.GTable_Counter)
                        End If
                        .FrameON_Level(.GTable_Counter) += 1
                        k = Value
                    End If

                End If
            Next Incr

            ' Complete is only raised here when the last line number is positive. If Value is 0,
            ' Complete keeps its previous value. The marking loop below clears it for any empty
            ' option name.
            If Value > 0 Then
                .Complete = True
            End If
            .FrameON_Counter = Value


            ' The temporary grids are 0-based, but every loop starts at 1, so row 0 and column 0
            ' stay empty. The second dimension is the last line number, Value, not the number of
            ' lines in a group.
            ReDim TempONL(.GTable_Counter, Value), ODs(.GTable_Counter, Value)
            ReDim OLs(.GTable_Counter, Value), OGs(.GTable_Counter, Value)
            For j = 1 To .GTable_Counter
                For k = 1 To .FrameON_Level(j)
                    ' Second pass. TempRow makes each matching row fill exactly one (group, line)
                    ' slot in table order. The scan resumes after the row just used and does not
                    ' look at line numbers again.
                    For i = TempRow To RowCounter - 1
                        If ImportPanelTypeName(pr) = PanelFrameOptionData(0, i) Then
                            TempONL(j, k) = PanelFrameOptionData(1, i)
                            ODs(j, k) = PanelFrameOptionData(2, i)
                            OLs(j, k) = PanelFrameOptionData(3, i)
                            OGs(j, k) = PanelFrameOptionData(5, i)
                            TempRow = i + 1
                            Exit For
                        End If

                    Next i
                Next k
            Next j

            'add option to panels and or AddOn Panels
            ReDim .sifdata.ONs(.GTable_Counter, .FrameON_Counter)
            ' ReDim without Preserve discards any options the panel held before. The grid gets the
            ' same (groups, last line) shape as the temporary arrays.
            ReDim .sifdata.ODs(.GTable_Counter, .FrameON_Counter)
            ReDim .sifdata.OLs(.GTable_Counter, .FrameON_Counter)
            ReDim .sifdata.OGs(.GTable_Counter, .FrameON_Counter)

            ' Third pass. It copies names, descriptions, OLs and OGs into sifdata. An empty name
            ' becomes a marker and clears Complete.
            For j = 1 To .GTable_Counter
                For k = 1 To .FrameON_Level(j)
                    If k = Value Then

                        If TempONL(j, k) = "" Then
                            .sifdata.ONs(j, k) = "??"
                            .Complete = False
                        Else
                            .sifdata.ONs(j, k) = TempONL(j, k)
                        End If
                        ' The test is on the stored name rather than on TempONL, so a catalogue
                        ' option that is literally named "??" also gets the INCOMPLETE OPTIONS
                        ' description.
                        If .sifdata.ONs(j, k) = "??" Then
                            .sifdata.ODs(j, k) = "INCOMPLETE OPTIONS"
                        Else
                            .sifdata.ODs(j, k) = ODs(j, k)
                        End If
                    Else
                        If TempONL(j, k) = "" Then
                            .sifdata.ONs(j, k) = "?"
                            .Complete = False
                        Else
                            .sifdata.ONs(j, k) = TempONL(j, k)
                        End If
                        If .sifdata.ONs(j, k) = "?" Then
                            .sifdata.ODs(j, k) = "------ UNSELECTED ------"
                        Else
                            .sifdata.ODs(j, k) = ODs(j, k)

                        End If
                    End If
                    .sifdata.OLs(j, k) = OLs(j, k)
                    .sifdata.OGs(j, k) = OGs(j, k)
                Next k
            Next j
        End With
    End Sub

    ''' <summary>
    ''' Same three-pass scheme as the frame options, but it fills cPanel(0).TopTrimOption from the
    ''' ToptrimOptions rows. Column 2 is the line number, column 8 the group start and column 7 the
    ''' PD. Columns 3, 4, 5 and 6 give the name, description, OG and OL.
    ''' </summary>
    Public Sub ImportingToptrimOptions(ByVal pr As Integer)
        Dim RowCounter As Integer = tableRows("ToptrimOptions")
        Dim i, j As Integer
        Dim Value As Integer
        Dim k As Integer = -1
        Dim TempONL(,) As String
        Dim TempODL(,) As String
        Dim TempOLL(,) As String
        Dim TempOGL(,) As String
        Dim Incr As Integer
        Dim TempRow As Integer = 0

        With cPanel(0)
            For Incr = 0 To RowCounter - 1
                ' Value and TopTrimOption.PD end up holding the values from the last matching row.
                ' The group-count rule is the same as in ImportingPanelFrameOptions, with k
                ' starting at -1.
                If ImportPanelTypeName(pr) = PanelToptrimOptionData(0, Incr) Then
                    'import Toptrimoptions sifdata.PD and the Ton_level
                    Value = ConvertStrToInt(PanelToptrimOptionData(2, Incr)) 'frontline
                    .TopTrimOption.PD = PanelToptrimOptionData(7, Incr)
                    If Value > k Then
                        j = ConvertStrToInt(PanelToptrimOptionData(8, Incr))
                        If j = 0 Then
                            .TopTrim_Gtable_Counter += 1
                            ReDim Preserve .TopTrimON_Level(.TopTrim_Gtable_Counter)
                        End If
                        .TopTrimON_Level(.TopTrim_Gtable_Counter) += 1
                        k = Value
                    End If
                End If
            Next Incr

            ' TopTrimOptionComplete is raised only when the last line number is positive. It is
            ' cleared below when any top trim option name is empty.
            If Value > 0 Then
                .TopTrimOptionComplete = True
            End If
            .TopTrimON_Counter = Value

            ReDim TempONL(.TopTrim_Gtable_Counter, Value), TempODL(.TopTrim_Gtable_Counter, Value)
            ReDim TempOLL(.TopTrim_Gtable_Counter, Value), TempOGL(.TopTrim_Gtable_Counter, Value)
            For j = 1 To .TopTrim_Gtable_Counter
                For k = 1 To .TopTrimON_Level(j)
                    ' Rows are consumed strictly in table order through TempRow, one per (group,
                    ' line) slot, so the table's row order decides which option lands in which
                    ' slot.
                    For i = TempRow To RowCounter - 1
                        If ImportPanelTypeName(pr) = PanelToptrimOptionData(0, i) Then
                            TempONL(j, k) = PanelToptrimOptionData(3, i)
                            TempODL(j, k) = PanelToptrimOptionData(4, i)
                            TempOGL(j, k) = PanelToptrimOptionData(5, i)
                            TempOLL(j, k) = PanelToptrimOptionData(6, i)
                            TempRow = i + 1
                            Exit For
                        End If
                    Next i
                Next k
            Next j

            'add option to panels and or AddOn Panels
            ReDim .TopTrimOption.ONs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)
            ReDim .TopTrimOption.ODs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)
            ReDim .TopTrimOption.OGs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)
            ReDim .TopTrimOption.OLs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)

            For j = 1 To .TopTrim_Gtable_Counter
                For k = 1 To .TopTrimON_Level(j)

                    If k = Value Then
                        If TempONL(j, k) = "" Then
                            .TopTrimOption.ONs(j, k) = "??"
                            .TopTrimOptionComplete = False
                        Else
                            .TopTrimOption.ONs(j, k) = TempONL(j, k)
                        End If
                        If .TopTrimOption.ONs(j, k) = "??" Then
                            .TopTrimOption.ODs(j, k) = "INCOMPLETE OPTIONS"
                        Else
                            .TopTrimOption.ODs(j, k) = TempODL(j, k)
                        End If

                    Else
                        If TempONL(j, k) = "" Then
                            .TopTrimOption.ONs(j, k) = "?"
                            .TopTrimOptionComplete = False
                        Else
                            .TopTrimOption.ONs(j, k) = TempONL(j, k)
                        End If
                        If .TopTrimOption.ONs(j, k) = "?" Then
                            .TopTrimOption.ODs(j, k) = "------ UNSELECTED ------"
                        Else
                            .TopTrimOption.ODs(j, k) = TempODL(j, k)
                        End If
                    End If
                    .TopTrimOption.OGs(j, k) = TempOGL(j, k)
                    .TopTrimOption.OLs(j, k) = TempOLL(j, k)
                    ' The summary strings are built from the raw names and descriptions, not the
                    ' marked ones, so an empty slot adds only a space. Both strings are appended
                    ' to, so text already held by cPanel(0) is kept.
                    .TopTrimOptions = .TopTrimOptions & TempONL(j, k) & " "
                    .TopTrimOptiondescriptions = .TopTrimOptiondescriptions & TempODL(j, k) & " "
                Next k
            Next j
        End With
    End Sub
    ''' <summary>
    ''' Imports the options of one add-on panel into the cPanel slot whose index is
    ''' cPanel(0).StackOnCount. The first pass matches both the panel type name and the add-on key:
    ''' PanelAddOnData(3, ar) must equal option column 8. Column 2 is the line number and column 9
    ''' the group start. Columns 3, 4, 6 and 5 give the name, description, OL and OG.
    ''' </summary>
    Public Sub ImportingAddOnPanelOptions(ByVal pr As Integer, ByVal ar As Integer)
        Dim RowCounter As Integer = tableRows("AddOnPanelOptions")
        Dim i As Integer
        Dim j As Integer
        Dim Value As Integer
        Dim k As Integer = -1
        Dim TempONL(,), ODs(,), OLs(,), OGs(,) As String
        Dim Incr As Integer
        Dim TempRow As Integer = 0

        ' The target slot is chosen by StackOnCount, so that count must already point at the
        ' add-on panel being imported before this is called.
        With cPanel(cPanel(0).StackOnCount)
            For Incr = 0 To RowCounter - 1
                If (ImportPanelTypeName(pr) = PanelAddOnOPtionData(0, Incr) AndAlso (PanelAddOnData(3, ar) = PanelAddOnOPtionData(8, Incr))) Then
                    'import PanelFrameOptions sifdata.PD and the Ton_level
                    Value = ConvertStrToInt(PanelAddOnOPtionData(2, Incr)) 'fontline
                    .sifdata.PD = PanelAddOnOPtionData(7, Incr)
                    If Value > k Then
                        j = ConvertStrToInt(PanelAddOnOPtionData(9, Incr))
                        If j = 0 Then
                            .GTable_Counter += 1
                            ReDim Preserve .FrameON_Level(.GTable_Counter)
                        End If
                        .FrameON_Level(.GTable_Counter) += 1
                        k = Value
                    End If

                End If
            Next Incr

            If Value > 0 Then
                .Complete = True
            End If
            .FrameON_Counter = Value


            ReDim TempONL(.GTable_Counter, Value), ODs(.GTable_Counter, Value)
            ReDim OLs(.GTable_Counter, Value), OGs(.GTable_Counter, Value)
            ' Here i is the group, j the line and k the scanned row, unlike the other importers.
            ' This pass checks both the panel type name and the add-on key in column 8 when it
            ' takes the next row.
            For i = 1 To .GTable_Counter
                For j = 1 To .FrameON_Level(i)
                    For k = TempRow To RowCounter - 1
                        If ImportPanelTypeName(pr) = PanelAddOnOPtionData(0, k) AndAlso PanelAddOnData(3, ar) = PanelAddOnOPtionData(8, k) Then
                            TempONL(i, j) = PanelAddOnOPtionData(3, k)
                            ODs(i, j) = PanelAddOnOPtionData(4, k)
                            OLs(i, j) = PanelAddOnOPtionData(6, k)
                            OGs(i, j) = PanelAddOnOPtionData(5, k)
                            TempRow = k + 1
                            Exit For
                        End If

                    Next k
                Next j
            Next i

            'add option to panels and or AddOn Panels
            ReDim .sifdata.ONs(.GTable_Counter, .FrameON_Counter)
            ReDim .sifdata.ODs(.GTable_Counter, .FrameON_Counter)
            ReDim .sifdata.OLs(.GTable_Counter, .FrameON_Counter)
            ReDim .sifdata.OGs(.GTable_Counter, .FrameON_Counter)

            ' The marker rules and the Complete flag work as for the main panel's frame options,
            ' but they apply to the add-on panel's own GTable_Counter and FrameON_Level.
            For i = 1 To .GTable_Counter
                For j = 1 To .FrameON_Level(i)
                    If j = Value Then

                        If TempONL(i, j) = "" Then
                            .sifdata.ONs(i, j) = "??"
                            .Complete = False
                        Else
                            .sifdata.ONs(i, j) = TempONL(i, j)
                        End If
                        If .sifdata.ONs(i, j) = "??" Then
                            .sifdata.ODs(i, j) = "INCOMPLETE OPTIONS"
                        Else
                            .sifdata.ODs(i, j) = ODs(i, j)
                        End If
                    Else
                        If TempONL(i, j) = "" Then
                            .sifdata.ONs(i, j) = "?"
                            .Complete = False
                        Else
                            .sifdata.ONs(i, j) = TempONL(i, j)
                        End If
                        If .sifdata.ONs(i, j) = "?" Then
                            .sifdata.ODs(i, j) = "------ UNSELECTED ------"
                        Else
                            .sifdata.ODs(i, j) = ODs(i, j)
                        End If
                    End If
                    .sifdata.OGs(i, j) = OGs(i, j)
                    .sifdata.OLs(i, j) = OLs(i, j)
                Next j
            Next i
        End With
    End Sub

    ''' <summary>
    ''' Reads the frame row pr into cPanel(0). It sets the top trim from the first matching Toptrim
    ''' row whose column 1 is "UNTT" and takes the type name from frame column 0, offering a cleaned
    ''' name if needed. It then sets the description, the TFR code, the panel type and the height.
    ''' </summary>
    Public Sub ImportingPanelFrame(ByVal pr As Integer)
        Dim RowCounter As Integer = tableRows("Toptrim")
        Dim pfr As Integer
        Dim TypeNameRightFormat As Integer
        Dim TypeNameReponse As MsgBoxResult
        Dim NewTypeName As String

        With cPanel(0)
            ' Only the first matching "UNTT" row is used. If none matches, TopTrim and
            ' strPanelToptrimDesc keep their previous values.
            For pfr = 0 To RowCounter - 1
                If ImportPanelTypeName(pr) = PanelToptrimData(0, pfr) Then
                    If (PanelToptrimData(1, pfr) = "UNTT") Then
                        .TopTrim = cBELROLIOPanel.TopTrims.T
                        strPanelToptrimDesc = PanelToptrimData(2, pfr)
                        Exit For
                    End If
                End If
            Next pfr
            strPanelTypeName = PanelFrameData(0, pr)
            'verify PanelTypeName does not contain any special character
            TypeNameRightFormat = CheckSpecialChar(strPanelTypeName)
            ' A positive result from CheckSpecialChar means the name needs cleaning. The user must
            ' accept the replacement before the import goes on.
            If TypeNameRightFormat > 0 Then
                NewTypeName = FindreplaceSpecialChar(strPanelTypeName)
                TypeNameReponse = MsgBox("A panel type name cannot contain space  or any of the following characters: " & vbCr & "\ / : * ? '< > |" & vbCr & "That will be replaced by undersore." & vbCr & vbCr & "Do you want to replace " & strPanelTypeName & " by " & NewTypeName, MsgBoxStyle.OkCancel + MsgBoxStyle.Question, STITLE)
                ' On Cancel, the shared Cancel flag is set and the name is cleared. The sub
                ' returns before the description, TFR, type and height are read, so the caller has
                ' to check Cancel.
                If TypeNameReponse = MsgBoxResult.Cancel Then
                    Cancel = True
                    strPanelTypeName = ""
                    Exit Sub
                Else
                    strPanelTypeName = NewTypeName
                End If
            End If
            ' The limit applies after any replacement. Example: a 23-character name keeps only its
            ' first 20 characters.
            If strPanelTypeName.Length > 20 Then
                strPanelTypeName = strPanelTypeName.Substring(0, 20)
            End If
            cPanel(0).TypeDescription = PanelFrameData(1, pr)
            .TFR = PanelFrameData(2, pr)
            ' Only TFR codes "65", "66" and "67" set a panel type. Any other code leaves .Type as
            ' it was.
            If .TFR = "65" Then
                .Type = cBELROLIOPanel.PanelTypes.Convertible_Panel_Wall
            ElseIf .TFR = "66" Then
                .Type = cBELROLIOPanel.PanelTypes.Elevated_Panel_Wall
            ElseIf .TFR = "67" Then
                .Type = cBELROLIOPanel.PanelTypes.Flush_Panel_Wall
            End If
            .pHeight = ConvertPanelHeight_STR_PH(Trim(PanelFrameData(3, pr)))
        End With
    End Sub
    ''' <summary>
    ''' Fills cTile(Index) from the TypeElementOptions rows whose column 0 equals the element ID in
    ''' PanelElementData(0, er) and whose column 1 equals typeID. Column 3 is the line number,
    ''' column 10 the group start and column 9 the PD. Columns 4, 5, 6 and 7 give the name,
    ''' description, OG and OL.
    ''' </summary>
    Public Sub ImportingTypeElementOptions(ByVal er As Integer, ByVal Index As Integer, ByVal typeID As String)
        Dim Incr As Integer
        Dim i As Integer
        Dim j As Integer
        Dim RowCounter As Integer = tableRows("TypeElementOptions")
        Dim Value As Integer
        Dim k As Integer = -1
        Dim TempONL(,), ODs(,), OLs(,), OGs(,) As String
        Dim TempRow As Integer = 0

        With cTile(Index)
            For Incr = 0 To RowCounter - 1
                If PanelElementData(0, er) = PanelTypeElementOptionData(0, Incr) AndAlso typeID = PanelTypeElementOptionData(1, Incr) Then
                    'import PanelFrameOptions sifdata.PD and the Ton_level
                    Value = ConvertStrToInt(PanelTypeElementOptionData(3, Incr)) 'fontline
                    ' The tile's PD is overwritten by each matching row, so the last match wins.
                    ' The group counting matches the panel option importers.
                    cTile(Index).sifData.PD = PanelTypeElementOptionData(9, Incr)
                    If Value > k Then
                        j = ConvertStrToInt(PanelTypeElementOptionData(10, Incr))
                        If j = 0 Then
                            .GTable_Counter += 1
                            ReDim Preserve .TileON_Level(.GTable_Counter)
                        End If
                        .TileON_Level(.GTable_Counter) += 1
                        k = Value
                    End If

                End If
            Next Incr

            ReDim TempONL(.GTable_Counter, Value), ODs(.GTable_Counter, Value)
            ReDim OLs(.GTable_Counter, Value), OGs(.GTable_Counter, Value)
            For i = 1 To .GTable_Counter
                For j = 1 To .TileON_Level(i)
                    ' This pass checks both the element ID and the typeID, so it consumes the
                    ' same rows the first pass saw.
                    For k = TempRow To RowCounter - 1
                        If PanelElementData(0, er) = PanelTypeElementOptionData(0, k) AndAlso typeID = PanelTypeElementOptionData(1, k) Then
                            TempONL(i, j) = PanelTypeElementOptionData(4, k)
                            ODs(i, j) = PanelTypeElementOptionData(5, k)
                            OGs(i, j) = PanelTypeElementOptionData(6, k)
                            OLs(i, j) = PanelTypeElementOptionData(7, k)
                            TempRow = k + 1
                            Exit For
                        End If
                    Next k
                Next j
            Next i

            'add option to panel element if value >0
            If Value > 0 Then
                .TileON_Counter = Value
                .Complete = True
                ReDim .sifData.ONs(.GTable_Counter, .TileON_Counter)
                ReDim .sifData.ODs(.GTable_Counter, .TileON_Counter)
                ReDim .sifData.OGs(.GTable_Counter, .TileON_Counter)
                ReDim .sifData.OLs(.GTable_Counter, .TileON_Counter)
                For i = 1 To .GTable_Counter
                    For j = 1 To .TileON_Level(i)
                        If j = Value Then
                            ' Empty names still get the "??" or "?" markers and, as in the panel
                            ' importers, Complete is cleared, so a tile with missing options is
                            ' not Complete.
                            If TempONL(i, j) = "" Then
                                .sifData.ONs(i, j) = "??"
                                .Complete = False
                            Else
                                .sifData.ONs(i, j) = TempONL(i, j)
                            End If

                            If .sifData.ONs(i, j) = "??" Then
                                .sifData.ODs(i, j) = "INCOMPLETE OPTIONS"
                            Else
                                .sifData.ODs(i, j) = ODs(i, j)
                            End If
                        Else
                            If TempONL(i, j) = "" Then
                                .sifData.ONs(i, j) = "?"
                                .Complete = False
                            Else
                                .sifData.ONs(i, j) = TempONL(i, j)
                            End If
                            If .sifData.ONs(i, j) = "?" Then
                                .sifData.ODs(i, j) = "------ UNSELECTED ------"
                            Else
                                .sifData.ODs(i, j) = ODs(i, j)
                            End If
                        End If
                        ' The summary strings use the raw names and descriptions and are appended
                        ' to the tile's existing text, one space after each entry.
                        .TileOptions = .TileOptions & TempONL(i, j) & " "
                        .TileOptionDescriptions = .TileOptionDescriptions & ODs(i, j) & " "
                        .sifData.OGs(i, j) = OGs(i, j)
                        .sifData.OLs(i, j) = OLs(i, j)

                    Next j
                Next i
            End If
        End With
    End Sub
    ''' <summary>
    ''' Turns element row r into a placed tile. The type code in column 4 picks the tile type; for
    ''' power and base-feed tiles it also picks the outlet and orientation settings. The code's last
    ''' two characters give the height. Columns 1 and 2 give the level and location, and column 6 is
    ''' passed on as the typeID for ImportingTypeElementOptions.
    ''' </summary>
    Public Sub ImportingElementType(ByVal r As Integer)
        Dim sstrTypeTemp As String
        Dim sTypeInfo As String = ""

        sstrTypeTemp = PanelElementData(4, r) 'type

        ' The "UNE" test ignores case, but the type checks below use case-sensitive Contains, so a
        ' lower-case code passes here yet matches no type branch and leaves .Type unchanged.
        If sstrTypeTemp.ToUpper.Contains("UNE") Then
            If sstrTypeTemp.Length > 0 Then
                ' FindAvailableTileIndex returns 100 when no tile slot is free. In that case the
                ' row is skipped after the message.
                IntcurrentTile = FindAvailableTileIndex()
                If IntcurrentTile = 100 Then
                    MsgBox("Run out of index.", MsgBoxStyle.Information, STITLE)
                    Exit Sub
                End If

                With cTile(IntcurrentTile)
                    ' The last two characters of the code give the tile height passed to
                    ' ConvertTileHeight_STR_TH. Because the code contains "UNE", it has at least
                    ' three characters, so this Substring has a valid start.
                    sTypeInfo = sstrTypeTemp.Substring(sstrTypeTemp.Length - 2, 2)
                    If sTypeInfo = "" Then
                        Exit Sub
                    End If
                    ' Order matters: Contains finds a code anywhere in the string and the first
                    ' matching branch wins, so a code that contains an earlier one resolves to
                    ' that earlier type. A code that matches no branch leaves the slot's previous
                    ' .Type.
                    If sstrTypeTemp.Contains("UNEUTR") Then 'Tackable Filler dual power
                        .Type = TDIPAD.TileTypes.TackableD
                    ElseIf sstrTypeTemp.Contains("UNELF") AndAlso Not sstrTypeTemp.Contains("UNELFB") Then 'tackable filler left power
                        .Type = TDIPAD.TileTypes.TackableL
                    ElseIf sstrTypeTemp.Contains("UNESD") Then 'solid filler dual power
                        .Type = TDIPAD.TileTypes.SolidD
                    ElseIf sstrTypeTemp.Contains("UNESF") Then 'solid full dual power
                        .Type = TDIPAD.TileTypes.FullHeightSolidD
                    ElseIf sstrTypeTemp.Contains("UNELM") AndAlso Not sstrTypeTemp.Contains("UNELMB") Then 'MetaL filler
                        .Type = TDIPAD.TileTypes.MetalL
                    ElseIf sstrTypeTemp.Contains("UNEUWR") Then 'Whiteboard filler/ dual power
                        .Type = TDIPAD.TileTypes.WhiteboardD
                    ElseIf sstrTypeTemp.Contains("UNEMBT") Then 'top feed whiteboard
                        .Type = TDIPAD.TileTypes.WhiteboardL
                        .WhiteboardTrayOption = TDIPAD.WhiteboardTrayOptions.T 'top feed
                    ElseIf sstrTypeTemp.Contains("UNEMBN") Then
                        .Type = TDIPAD.TileTypes.WhiteboardL
                        .WhiteboardTrayOption = TDIPAD.WhiteboardTrayOptions.N
                    ElseIf sstrTypeTemp.Contains("UNEWSR") Then '16" wide single window
                        .Type = TDIPAD.TileTypes.WindowSingleD
                    ElseIf sstrTypeTemp.Contains("UNELWS") Then '16" wide single window 
                        .Type = TDIPAD.TileTypes.WindowSingleL
                    ElseIf sstrTypeTemp.Contains("UNELWD") Then '16" wide double window 
                        .Type = TDIPAD.TileTypes.WindowDoubleL
                    ElseIf sstrTypeTemp.Contains("UNEWDR") Then '32" wide double window
                        .Type = TDIPAD.TileTypes.WindowDoubleD
                    ElseIf sstrTypeTemp.Contains("UNEUAR") Then 'tackable accessory window
                        .Type = TDIPAD.TileTypes.AccessoryD
                    ElseIf sstrTypeTemp.Contains("UNELA") Then 'Tack/Accesory filler
                        .Type = TDIPAD.TileTypes.AccessoryL
                    ElseIf sstrTypeTemp.Contains("UNECL") Then 'tack/accessory power access.
                        .Type = TDIPAD.TileTypes.SolidPowerD
                    ElseIf sstrTypeTemp.Contains("UNEIL") Then 'tack/accessory power access.
                        .Type = TDIPAD.TileTypes.SolidPowerIntD
                    ElseIf sstrTypeTemp.Contains("UNELCM") Then 'tack power access.
                        .Type = TDIPAD.TileTypes.MetalPowerL
                    ElseIf sstrTypeTemp.Contains("UNELIM") Then 'metal powerint access.
                        .Type = TDIPAD.TileTypes.MetalPowerIntL
                    ElseIf sstrTypeTemp.Contains("UNELCF") Then 'tack  power access.
                        .Type = TDIPAD.TileTypes.TackablePowerL
                    ElseIf sstrTypeTemp.Contains("UNELIF") Then 'tack  powerint access.
                        .Type = TDIPAD.TileTypes.TackablePowerIntL
                    ElseIf sstrTypeTemp.Contains("UNELMB") Then 'metal base feeds ---
                        .Type = TDIPAD.TileTypes.MetalBaseFeedL
                    ElseIf sstrTypeTemp.Contains("UNELFB") Then 'fabric base feeds ---
                        .Type = TDIPAD.TileTypes.FabricBaseFeedL
                    End If
                    ' For power tiles, the 0-based characters 6, 7 and 8 of the code give the
                    ' outlet count, the horizontal power/comm side and the vertical side. Example:
                    ' characters "4", "L", "B" give DuplexOutletPlusVDM_2, orientation L and
                    ' vertical B. The code needs at least nine characters, or Substring throws
                    ' ArgumentOutOfRangeException.
                    If .Type = TDIPAD.TileTypes.SolidPowerD Or .Type = TDIPAD.TileTypes.SolidPowerIntD Or .Type = TDIPAD.TileTypes.MetalPowerIntL Or .Type = TDIPAD.TileTypes.MetalPowerL Then
                        If PanelElementData(4, r).Substring(6, 1) = "2" Then
                            .PowerOutletConfiguration = TDIPAD.PowerOutletConfigurations.DulplexOutletPlusVDM_1 '1 vert outlet 2 vertical dual outlet
                        ElseIf PanelElementData(4, r).Substring(6, 1) = "4" Then
                            .PowerOutletConfiguration = TDIPAD.PowerOutletConfigurations.DuplexOutletPlusVDM_2 '1 vert outlet 4 vertical dual outlet
                        End If
                        If PanelElementData(4, r).Substring(7, 1) = "R" Then
                            .PowerCommOrientation = TDIPAD.PowerCommOrientations.R
                        ElseIf PanelElementData(4, r).Substring(7, 1) = "L" Then
                            .PowerCommOrientation = TDIPAD.PowerCommOrientations.L
                        ElseIf PanelElementData(4, r).Substring(7, 1) = "B" Then
                            .PowerCommOrientation = TDIPAD.PowerCommOrientations.B
                        ElseIf PanelElementData(4, r).Substring(7, 1) = "C" Then
                            .PowerCommOrientation = TDIPAD.PowerCommOrientations.C
                        End If
                        If PanelElementData(4, r).Substring(8, 1) = "T" Then
                            .VertPowerCommOrientation = TDIPAD.VertPowerCommOrientations.T
                        ElseIf PanelElementData(4, r).Substring(8, 1) = "B" Then
                            .VertPowerCommOrientation = TDIPAD.VertPowerCommOrientations.B
                        ElseIf PanelElementData(4, r).Substring(8, 1) = "F" Then
                            .VertPowerCommOrientation = TDIPAD.VertPowerCommOrientations.F
                        End If
                    End If
                    ' Base-feed tiles carry only the side letter, at character 6, so the code
                    ' needs at least seven characters.
                    If (.Type = TDIPAD.TileTypes.MetalBaseFeedL) Or (.Type = TDIPAD.TileTypes.FabricBaseFeedL) Then
                        If PanelElementData(4, r).Substring(6, 1) = "R" Then
                            .PowerCommOrientation = TDIPAD.PowerCommOrientations.R
                        ElseIf PanelElementData(4, r).Substring(6, 1) = "L" Then
                            .PowerCommOrientation = TDIPAD.PowerCommOrientations.L
                        ElseIf PanelElementData(4, r).Substring(6, 1) = "B" Then
                            .PowerCommOrientation = TDIPAD.PowerCommOrientations.B
                        ElseIf PanelElementData(4, r).Substring(6, 1) = "C" Then
                            .PowerCommOrientation = TDIPAD.PowerCommOrientations.C
                        End If
                    End If
                    .Level = ConvertStrToInt(PanelElementData(1, r)) 'level
                    .PanelLocation = ConvertLocation_STR_PL((PanelElementData(2, r))) 'L,R,C
                    .TileHeight = ConvertTileHeight_STR_TH(sTypeInfo) 'Height
                    ' The tile records its own slot number and is flagged as imported and placed
                    ' before its options are read.
                    .Index = IntcurrentTile
                    .Imported = True
                    .Placed = True
                    ' Passing r as er means the options are matched on this row's element ID in
                    ' column 0, together with the typeID taken from column 6.
                    ImportingTypeElementOptions(r, IntcurrentTile, PanelElementData(6, r)) 'CD ie UNEW
                End With
            End If
        End If

    End Sub


End Module
