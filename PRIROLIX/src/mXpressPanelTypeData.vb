''' <summary>
''' Copies one panel type's definition from the loaded table arrays into the shared configurator
''' objects. ImportingPanelFrame fills cPanel(0) with the name, kind, heights and top trim.
''' ImportingElementType claims a cTile slot for each element row, decodes its type code and then
''' calls ImportingTypeElementOptions for that tile. Each option importer fills an option grid for
''' the frame, top trim, add-on panel or tile in three passes: it counts groups and levels over
''' matching rows, copies those rows in table order into temporary grids, and writes the grids into
''' ONs, ODs, OLs and OGs with placeholders for blanks. Group counters and appended option text add
''' to what the target object already holds and are never reset here, so calling an importer twice
''' on the same object adds a second set of groups.
''' </summary>
Module mXpressPanelTypeData


#Region "Number of columns and rows of mdb tables- mdb- tables"
    ''' <summary>
    ''' Returns the column count of the named table from the dataset that holds it. The match is
    ''' exact and case-sensitive, so a name such as "paneltypes" matches no branch and the function
    ''' returns its default of 0.
    ''' </summary>
    Public Function tableColumns(ByVal tableName As String) As Integer
        If tableName = "Toptrim" Then
            tableColumns = dsPanelToptrim.Tables(tableName).Columns.Count
        ElseIf tableName = "panelTypes" Then
            tableColumns = dsPanelTypes.Tables(tableName).Columns.Count
        ElseIf tableName = "TypeElements" Then
            tableColumns = dsPanelElements.Tables(tableName).Columns.Count
        ElseIf tableName = "ToptrimOptions" Then
            tableColumns = dsPanelToptrimOptions.Tables(tableName).Columns.Count
        ElseIf tableName = "PanelFrameOptions" Then
            tableColumns = dsPanelFrameOptions.Tables(tableName).Columns.Count
        ElseIf tableName = "TypeElementOptions" Then
            tableColumns = dsTypeElementOptions.Tables(tableName).Columns.Count
        ElseIf tableName = "AddOnPanels" Then
            tableColumns = dsAddOnPanel.Tables(tableName).Columns.Count
        ElseIf tableName = "AddOnPanelOptions" Then
            tableColumns = dsAddOnPanelOptions.Tables(tableName).Columns.Count
        End If
    End Function

    ''' <summary>
    ''' Works like tableColumns but counts rows. Every import loop below runs from 0 to this count
    ''' minus 1, so an unknown name gives 0 and the loop body never runs.
    ''' </summary>
    Public Function tableRows(ByVal tableName As String) As Integer
        If tableName = "Toptrim" Then
            tableRows = dsPanelToptrim.Tables(tableName).Rows.Count
        ElseIf tableName = "panelTypes" Then
            tableRows = dsPanelTypes.Tables(tableName).Rows.Count
        ElseIf tableName = "TypeElements" Then
            tableRows = dsPanelElements.Tables(tableName).Rows.Count
        ElseIf tableName = "ToptrimOptions" Then
            tableRows = dsPanelToptrimOptions.Tables(tableName).Rows.Count
        ElseIf tableName = "PanelFrameOptions" Then
            tableRows = dsPanelFrameOptions.Tables(tableName).Rows.Count
        ElseIf tableName = "TypeElementOptions" Then
            tableRows = dsTypeElementOptions.Tables(tableName).Rows.Count
        ElseIf tableName = "AddOnPanels" Then
            tableRows = dsAddOnPanel.Tables(tableName).Rows.Count
        ElseIf tableName = "AddOnPanelOptions" Then
            tableRows = dsAddOnPanelOptions.Tables(tableName).Rows.Count
        End If
    End Function
#End Region

#Region "Importing Panel Type Info into cTile Class.Panel Frame Option Data .This is one level above the TypeElementOptions"
    ''' <remarks>
    ''' The operation is the same as the ImporingTypeElementOptions below.
    ''' </remarks>
    Sub ImportingPanelFrameOptions(ByVal pr As Integer)
        ' Rows belong to the panel type when column 0 equals ImportPanelTypeName(pr). The results
        ' go to cPanel(0)'s frame grid and its GTable_Counter, FrameON_Level and FrameON_Counter.
        Dim trows As Integer = tableRows("PanelFrameOptions")
        Dim lev, rowLevel, max As Integer
        Dim descriptions(,) As String
        Dim Qty(,) As String
        Dim optionGroup(,) As String
        Dim MaxOptionsTypeElement As Integer
        Dim TempOPVAL(,) As String
        Dim trow As Integer
        ' MaxColumns holds the largest option number counted so far. Starting it at -1 lets the
        ' first matching row count even when its number is 0.
        Dim MaxColumns As Integer = -1
        ' nextRow is where the copy pass resumes its scan, so each matching row is
        ' consumed once, in table order.
        Dim nextRow As Integer
        With cPanel(0)
            For trow = 0 To trows - 1
                If ImportPanelTypeName(pr) = PanelFrameOptionData(0, trow) Then
                    ' Column 4 is the option number, converted implicitly from its string. It is
                    ' overwritten on every matching row, so after the loop it holds the last
                    ' matching row's number, not necessarily the largest.
                    MaxOptionsTypeElement = PanelFrameOptionData(4, trow)
                    ' PD is also overwritten on each match, so column 6 of the last matching row
                    ' wins.
                    cPanel(0).sifdata.PD = PanelFrameOptionData(6, trow)
                    ' Only a row whose option number exceeds every number counted before it adds a
                    ' level. Other matching rows still update MaxOptionsTypeElement and PD but are
                    ' not counted.
                    If MaxOptionsTypeElement > MaxColumns Then
                        rowLevel = ConvertStrToInt(PanelFrameOptionData(7, trow))
                        ' A level of 0 in column 7 opens a new group: GTable_Counter grows on top
                        ' of whatever the panel already held, and ReDim Preserve widens
                        ' FrameON_Level while keeping earlier counts. Example: option numbers 1,
                        ' 2, 3 with levels 0, 1, 0 give group 1 two levels and group 2 one level.
                        If rowLevel = 0 Then
                            .GTable_Counter += 1
                            ReDim Preserve .FrameON_Level(.GTable_Counter)
                        End If
                        ' Each counted row adds one level to the current group, which is the most
                        ' recently opened one.
                        .FrameON_Level(.GTable_Counter) += 1
                        MaxColumns = MaxOptionsTypeElement
                    End If
                End If
            Next
            ' Complete becomes True when the final option number is above 0. The placeholder pass
            ' below can set it back to False.
            If MaxOptionsTypeElement > 0 Then
                .Complete = True
            End If
            .FrameON_Counter = MaxOptionsTypeElement
            ' The grids are sized (groups, final option number). Index 0 in both dimensions is
            ' never used, because every loop starts at 1.
            ReDim TempOPVAL(.GTable_Counter, MaxOptionsTypeElement)
            ReDim descriptions(.GTable_Counter, MaxOptionsTypeElement)
            ReDim Qty(.GTable_Counter, MaxOptionsTypeElement)
            ReDim optionGroup(.GTable_Counter, MaxOptionsTypeElement)
            ' The copy pass scans forward, for each group and level slot, to the next row of this
            ' type and takes columns 1, 2, 3 and 5. Slots are filled purely in table order, so the
            ' table must list a type's rows in group and level order. Any slots left after the
            ' rows run out stay Nothing.
            For max = 1 To .GTable_Counter
                For lev = 1 To .FrameON_Level(max)
                    For trow = nextRow To trows - 1
                        If ImportPanelTypeName(pr) = PanelFrameOptionData(0, trow) Then
                            TempOPVAL(max, lev) = PanelFrameOptionData(1, trow)
                            descriptions(max, lev) = PanelFrameOptionData(2, trow)
                            Qty(max, lev) = PanelFrameOptionData(3, trow)
                            optionGroup(max, lev) = PanelFrameOptionData(5, trow)
                            ' Resuming after this row makes the next slot take the next matching
                            ' row rather than the same one.
                            nextRow = trow + 1
                            Exit For
                        End If
                    Next
                Next
            Next

            ' These arrays replace any earlier ones on sifdata instead of extending them.
            .sifdata.ONs = New String(.GTable_Counter, .FrameON_Counter) {}
            .sifdata.ODs = New String(.GTable_Counter, .FrameON_Counter) {}
            .sifdata.OLs = New String(.GTable_Counter, .FrameON_Counter) {}
            .sifdata.OGs = New String(.GTable_Counter, .FrameON_Counter) {}

            For max = 1 To .GTable_Counter
                For lev = 1 To .FrameON_Level(max)
                    ' The slot whose level equals the final option number is the last option. A
                    ' blank there becomes "??" with "INCOMPLETE OPTIONS"; a blank anywhere else
                    ' becomes "?" with "------ UNSELECTED ------". Both cases clear Complete. A
                    ' Nothing string compares equal to "" in VB, so slots the copy pass never
                    ' filled count as blank. Example: with three levels but only two rows copied,
                    ' slot (1,3) becomes "??".
                    If lev = MaxOptionsTypeElement Then
                        If TempOPVAL(max, lev) = "" Then
                            .sifdata.ONs(max, lev) = "??"
                            .Complete = False
                        Else
                            .sifdata.ONs(max, lev) = TempOPVAL(max, lev)
                        End If
                        If .sifdata.ONs(max, lev) = "??" Then
                            .sifdata.ODs(max, lev) = "INCOMPLETE OPTIONS"
                        Else
                            ' For the frame, the shown text in ODs comes from column 2, while OLs
                            ' below takes column 3.
                            .sifdata.ODs(max, lev) = descriptions(max, lev)
                        End If
                    Else
                        If TempOPVAL(max, lev) = "" Then
                            .sifdata.ONs(max, lev) = "?"
                            .Complete = False
                        Else
                            .sifdata.ONs(max, lev) = TempOPVAL(max, lev)
                        End If
                        If .sifdata.ONs(max, lev) = "?" Then
                            .sifdata.ODs(max, lev) = "------ UNSELECTED ------"
                        Else
                            .sifdata.ODs(max, lev) = descriptions(max, lev)
                        End If
                    End If
                    .sifdata.OLs(max, lev) = Qty(max, lev)
                    .sifdata.OGs(max, lev) = optionGroup(max, lev)
                Next
            Next
        End With
    End Sub

    ''' <summary>
    ''' Fills the grid of the add-on panel at cPanel(cPanel(0).StackOnCount), so StackOnCount must
    ''' already point at that add-on's slot. Counting works as in ImportingPanelFrameOptions, with
    ''' the option number in column 2, PD in column 7 and the level in column 9.
    ''' </summary>
    Sub ImportingAddOnPanelOptions(ByVal pr As Integer, ByVal ar As Integer)
        Dim lev, rowLevel, max As Integer
        Dim descriptions(,) As String = Nothing
        Dim Qty(,) As String = Nothing
        Dim optionGroup(,) As String = Nothing
        Dim MaxOptionsTypeElement As Integer
        Dim TempOPVAL(,) As String = Nothing
        Dim trow As Integer
        Dim trows As Integer = tableRows("AddOnPanelOptions")
        ' trowMAX plays the part of MaxColumns in the frame import. Its -1 start lets an option
        ' number of 0 be counted.
        Dim trowMAX As Integer = -1
        Dim nextRow As Integer
        With cPanel(cPanel(0).StackOnCount)
            For trow = 0 To trows - 1
                ' A counted row must match the type name and also carry, in column 8, the add-on
                ' code from PanelAddOnData(3, ar).
                If ImportPanelTypeName(pr) = PanelAddOnOPtionData(0, trow) AndAlso PanelAddOnData(3, ar) = PanelAddOnOPtionData(8, trow) Then
                    ' Here the option-number text passes through ConvertStrToInt. The frame and
                    ' top-trim imports assign the string directly.
                    MaxOptionsTypeElement = ConvertStrToInt(PanelAddOnOPtionData(2, trow))
                    .sifdata.PD = PanelAddOnOPtionData(7, trow)
                    If MaxOptionsTypeElement > trowMAX Then
                        rowLevel = ConvertStrToInt(PanelAddOnOPtionData(9, trow))
                        If rowLevel = 0 Then
                            .GTable_Counter += 1
                            ReDim Preserve .FrameON_Level(.GTable_Counter)
                        End If
                        .FrameON_Level(.GTable_Counter) += 1
                        trowMAX = MaxOptionsTypeElement
                    End If
                End If
            Next
            If MaxOptionsTypeElement > 0 Then
                .Complete = True
            End If
            .FrameON_Counter = MaxOptionsTypeElement
            ReDim TempOPVAL(.GTable_Counter, MaxOptionsTypeElement)
            ReDim descriptions(.GTable_Counter, MaxOptionsTypeElement)
            ReDim Qty(.GTable_Counter, MaxOptionsTypeElement)
            ReDim optionGroup(.GTable_Counter, MaxOptionsTypeElement)
            For max = 1 To .GTable_Counter
                For lev = 1 To .FrameON_Level(max)
                    For trow = nextRow To trows - 1
                        ' The copy pass matches on the type name and the column 8 add-on code,
                        ' as when counting. It takes the value from column 3, the
                        ' description from 4, the type from 5 and the quantity from 6.
                        If ImportPanelTypeName(pr) = PanelAddOnOPtionData(0, trow) AndAlso PanelAddOnData(3, ar) = PanelAddOnOPtionData(8, trow) Then
                            TempOPVAL(max, lev) = PanelAddOnOPtionData(3, trow)
                            descriptions(max, lev) = PanelAddOnOPtionData(4, trow)
                            Qty(max, lev) = PanelAddOnOPtionData(6, trow)
                            optionGroup(max, lev) = PanelAddOnOPtionData(5, trow)
                            nextRow = trow + 1
                            Exit For
                        End If
                    Next
                Next
            Next

            .sifdata.ONs = New String(.GTable_Counter, .FrameON_Counter) {}
            .sifdata.ODs = New String(.GTable_Counter, .FrameON_Counter) {}
            .sifdata.OLs = New String(.GTable_Counter, .FrameON_Counter) {}
            .sifdata.OGs = New String(.GTable_Counter, .FrameON_Counter) {}

            For max = 1 To .GTable_Counter
                For lev = 1 To .FrameON_Level(max)
                    ' The placeholder rule is the same as for the frame: a blank final slot gets
                    ' "??" and "INCOMPLETE OPTIONS", any other blank gets "?" and "------
                    ' UNSELECTED ------", and each clears Complete. Filled slots show the column 4
                    ' description.
                    If lev = MaxOptionsTypeElement Then
                        If TempOPVAL(max, lev) = "" Then
                            .sifdata.ONs(max, lev) = "??"
                            .Complete = False
                        Else
                            .sifdata.ONs(max, lev) = TempOPVAL(max, lev)
                        End If
                        If .sifdata.ONs(max, lev) = "??" Then
                            .sifdata.ODs(max, lev) = "INCOMPLETE OPTIONS"
                        Else
                            .sifdata.ODs(max, lev) = descriptions(max, lev)
                        End If
                    Else
                        If TempOPVAL(max, lev) = "" Then
                            .sifdata.ONs(max, lev) = "?"
                            .Complete = False
                        Else
                            .sifdata.ONs(max, lev) = TempOPVAL(max, lev)
                        End If
                        If .sifdata.ONs(max, lev) = "?" Then
                            .sifdata.ODs(max, lev) = "------ UNSELECTED ------"
                        Else
                            .sifdata.ODs(max, lev) = descriptions(max, lev)
                        End If
                    End If
                    .sifdata.OGs(max, lev) = optionGroup(max, lev)
                    ' For add-ons OLs carries the quantity, where the frame grid stores its
                    ' description.
                    .sifdata.OLs(max, lev) = Qty(max, lev)
                Next
            Next
        End With
    End Sub
    ''' <summary>
    ''' Fills cPanel(0)'s top trim grid using its own counters (TopTrim_Gtable_Counter,
    ''' TopTrimON_Level, TopTrimON_Counter) and TopTrimOptionComplete, so the frame grid is left
    ''' untouched. The option number is in column 2, PD in 7 and the level in 8; the value,
    ''' description, type and quantity are in columns 3 to 6.
    ''' </summary>
    Sub ImportingToptrimOptions(ByVal pr As Integer)
        Dim lev, rowLevel, max As Integer
        Dim descriptions(,) As String
        Dim Qty(,) As String
        Dim optionGroup(,) As String
        Dim MaxOptionsTypeElement As Integer
        Dim TempOPVAL(,) As String
        Dim trow As Integer
        Dim trows As Integer = tableRows("ToptrimOptions")
        Dim trowMAX As Integer = -1
        Dim nextRow As Integer
        With cPanel(0)
            For trow = 0 To trows - 1
                If ImportPanelTypeName(pr) = PanelToptrimOptionData(0, trow) Then
                    MaxOptionsTypeElement = PanelToptrimOptionData(2, trow)
                    ' PD is overwritten per match, so column 7 of the last matching row wins.
                    cPanel(0).TopTrimOption.PD = PanelToptrimOptionData(7, trow)
                    If MaxOptionsTypeElement > trowMAX Then
                        rowLevel = ConvertStrToInt(PanelToptrimOptionData(8, trow))
                        ' A level of 0 opens a new top trim group, added to any groups already on
                        ' the panel.
                        If rowLevel = 0 Then
                            .TopTrim_Gtable_Counter += 1
                            ReDim Preserve .TopTrimON_Level(.TopTrim_Gtable_Counter)
                        End If
                        .TopTrimON_Level(.TopTrim_Gtable_Counter) += 1
                        trowMAX = MaxOptionsTypeElement
                    End If
                End If
            Next
            If MaxOptionsTypeElement > 0 Then
                .TopTrimOptionComplete = True
            End If
            ' TopTrimON_Counter takes the last matching row's option number and sets the second
            ' dimension of every grid below.
            .TopTrimON_Counter = MaxOptionsTypeElement
            ReDim TempOPVAL(.TopTrim_Gtable_Counter, MaxOptionsTypeElement)
            ReDim descriptions(.TopTrim_Gtable_Counter, MaxOptionsTypeElement)
            ReDim Qty(.TopTrim_Gtable_Counter, MaxOptionsTypeElement)
            ReDim optionGroup(.TopTrim_Gtable_Counter, MaxOptionsTypeElement)
            For max = 1 To .TopTrim_Gtable_Counter
                For lev = 1 To .TopTrimON_Level(max)
                    For trow = nextRow To trows - 1
                        If ImportPanelTypeName(pr) = PanelToptrimOptionData(0, trow) Then
                            TempOPVAL(max, lev) = PanelToptrimOptionData(3, trow)
                            descriptions(max, lev) = PanelToptrimOptionData(4, trow)
                            optionGroup(max, lev) = PanelToptrimOptionData(5, trow)
                            Qty(max, lev) = PanelToptrimOptionData(6, trow)
                            nextRow = trow + 1
                            Exit For
                        End If
                    Next
                Next
            Next

            .TopTrimOption.ONs = New String(.TopTrim_Gtable_Counter, .TopTrimON_Counter) {}
            .TopTrimOption.ODs = New String(.TopTrim_Gtable_Counter, .TopTrimON_Counter) {}
            .TopTrimOption.OGs = New String(.TopTrim_Gtable_Counter, .TopTrimON_Counter) {}
            .TopTrimOption.OLs = New String(.TopTrim_Gtable_Counter, .TopTrimON_Counter) {}

            For max = 1 To .TopTrim_Gtable_Counter
                For lev = 1 To .TopTrimON_Level(max)
                    ' Blank slots get the same "??" or "?" placeholders as the frame grid, and
                    ' either one clears TopTrimOptionComplete.
                    If lev = MaxOptionsTypeElement Then
                        If TempOPVAL(max, lev) = "" Then
                            .TopTrimOption.ONs(max, lev) = "??"
                            .TopTrimOptionComplete = False
                        Else
                            .TopTrimOption.ONs(max, lev) = TempOPVAL(max, lev)
                        End If
                        If .TopTrimOption.ONs(max, lev) = "??" Then
                            .TopTrimOption.ODs(max, lev) = "INCOMPLETE OPTIONS"
                        Else
                            .TopTrimOption.ODs(max, lev) = descriptions(max, lev)
                        End If
                    Else
                        If TempOPVAL(max, lev) = "" Then
                            .TopTrimOption.ONs(max, lev) = "?"
                            .TopTrimOptionComplete = False
                        Else
                            .TopTrimOption.ONs(max, lev) = TempOPVAL(max, lev)
                        End If
                        If .TopTrimOption.ONs(max, lev) = "?" Then
                            .TopTrimOption.ODs(max, lev) = "------ UNSELECTED ------"
                        Else
                            .TopTrimOption.ODs(max, lev) = descriptions(max, lev)
                        End If
                    End If
                    .TopTrimOption.OGs(max, lev) = optionGroup(max, lev)
                    .TopTrimOption.OLs(max, lev) = Qty(max, lev)
                    ' Each slot's raw value and description are appended with a trailing space,
                    ' blanks included, and the strings are never cleared here. Example: values
                    ' "A", "" and "C" give "A  C ", and a second call appends the list again.
                    .TopTrimOptions &= TempOPVAL(max, lev) & " "
                    .TopTrimOptiondescriptions &= descriptions(max, lev) & " "
                Next
            Next
        End With
    End Sub
    ''' <summary>
    ''' Reads panel row r into the shared panel-type globals and cPanel(0): the name and
    ''' description, the frame kind, the two heights, the frame's part number and the matching
    ''' top trim.
    ''' </summary>
    Sub ImportingPanelFrame(ByVal r As Integer)
        Dim newName As String
        Dim response As MsgBoxResult
        Dim badCharCount, temp, trows As Integer
        strPanelTypeName = PanelFrameData(0, r)
        cpanel(0).TypeDescription = PanelFrameData(1, r)

        ' CheckSpecialChar gives a count of forbidden characters. Any count above 0 offers the
        ' user the FindreplaceSpecialChar version of the name.
        badCharCount = CheckSpecialChar(strPanelTypeName)
        If badCharCount > 0 Then
            newName = FindreplaceSpecialChar(strPanelTypeName)
            response = MsgBox("A panel type name cannot contain space  or any of the following characters: " & Chr(13) _
                & "\ / : * ? '< > |" & Chr(13) _
                & "That will be replaced by undersore." & Chr(13) & Chr(13) & _
                "Do you want to replace " & strPanelTypeName & " by " & newName, MsgBoxStyle.OkCancel + MsgBoxStyle.Question, STITLE)
            ' Cancelling sets the shared Cancel flag, clears strPanelTypeName and leaves before
            ' the kind, heights or top trim are set. cPanel(0) then holds only this row's
            ' TypeDescription.
            If response = MsgBoxResult.Cancel Then
                Cancel = True
                strPanelTypeName = ""
                Exit Sub
            Else
                strPanelTypeName = newName
            End If
        End If
        With cpanel(0)
            .TFR = Trim(PanelFrameData(2, r))
            ' The column 2 codes "21" and "22" both give Modular_Panel. A code not listed leaves
            ' Type at its earlier value.
            Select Case .TFR
                Case "21"
                    .Type = cTSTPanel.PanelTypes.Modular_Panel
                Case "22"
                    .Type = cTSTPANEL.PanelTypes.Modular_Panel
                Case "9"
                    .Type = cTSTPANEL.PanelTypes.Modular_Panel_Raceway
                Case "11"
                    .Type = cTSTPANEL.PanelTypes.Super_Panel_Raceway
            End Select
            ' Column 3 is the panel height and column 4 the total height, each trimmed before
            ' conversion.
            .pHeight = ConvertPanelHeight_STR_PH(Trim(PanelFrameData(3, r)))
            .pHeightTotal = ConvertPanelHeight_STR_PH(Trim(PanelFrameData(4, r)))
            .PartNumber = FindPartNumber_Panel(.Type, ConvertPanelHeight_PH_STR(.pHeight, 0), "xx")
            ' The top trim lookup matches on ImportPanelTypeName(r), not on the possibly renamed
            ' strPanelTypeName, and stops at the first match. "TTTS" gives S, "TTTR" gives R and
            ' any other code gives N. With no match, TopTrim and strPanelToptrimDesc keep their
            ' earlier values.
            trows = tableRows("Toptrim")
            For temp = 0 To trows - 1
                If ImportPanelTypeName(r) = PanelToptrimData(0, temp) Then
                    If PanelToptrimData(1, temp) = "TTTS" Then
                        .TopTrim = cTSTPanel.TopTrims.S
                    ElseIf PanelToptrimData(1, temp) = "TTTR" Then
                        .TopTrim = cTSTPanel.TopTrims.R
                    Else : .TopTrim = cTSTPanel.TopTrims.N
                    End If
                    strPanelToptrimDesc = PanelToptrimData(2, temp)
                    Exit For
                End If
            Next
        End With
    End Sub
    ''' <summary> 
    ''' Current Tile Element Gtable_Counter of the Panel Type
    ''' </summary>
    Sub ImportingTypeElementOptions(ByVal er As Integer, ByVal Index As Integer, ByVal typeID As String)

        ' Rows for cTile(Index) must have column 0 equal to PanelElementData(0, er) and column 1
        ' equal to typeID, and both passes use this same pair of tests. The option number is in
        ' column 3, PD in 9 and the level in 10; the value is in 4, the description in 5, the type
        ' in 6 and the quantity in 7.
        Dim trows As Integer = tableRows("TypeElementOptions")
        Dim lev, rowLevel, max As Integer
        Dim descriptions(,) As String
        Dim Qty(,) As String
        Dim optionGroup(,) As String
        Dim MaxOptionsTypeElement As Integer
        Dim TempOPVAL(,) As String
        Dim trow As Integer
        Dim trowMAX As Integer = -1
        Dim nextRow As Integer
        With cTile(Index)
            For trow = 0 To trows - 1
                If PanelElementData(0, er) = PanelTypeElementOptionData(0, trow) _
                    AndAlso typeID = PanelTypeElementOptionData(1, trow) Then
                    MaxOptionsTypeElement = PanelTypeElementOptionData(3, trow)
                    ' PD is overwritten per match, so column 9 of the last matching row wins.
                    cTile(Index).sifData.PD = PanelTypeElementOptionData(9, trow)
                    If MaxOptionsTypeElement > trowMAX Then
                        rowLevel = ConvertStrToInt(PanelTypeElementOptionData(10, trow))
                        ' A level of 0 opens a new group on the tile, added to any it already
                        ' holds.
                        If rowLevel = 0 Then
                            .GTable_Counter += 1
                            ReDim Preserve .TileON_Level(.GTable_Counter)
                        End If
                        .TileON_Level(.GTable_Counter) += 1
                        trowMAX = MaxOptionsTypeElement
                    End If
                End If
            Next
            ' The temporary grids are sized even when nothing matched; with no groups the copy and
            ' placeholder loops then never run.
            ReDim TempOPVAL(.GTable_Counter, MaxOptionsTypeElement)
            ReDim descriptions(.GTable_Counter, MaxOptionsTypeElement)
            ReDim Qty(.GTable_Counter, MaxOptionsTypeElement)
            ReDim optionGroup(.GTable_Counter, MaxOptionsTypeElement)
            For max = 1 To .GTable_Counter
                For lev = 1 To .TileON_Level(max)
                    For trow = nextRow To trows - 1
                        If PanelElementData(0, er) = PanelTypeElementOptionData(0, trow) _
                           AndAlso typeID = PanelTypeElementOptionData(1, trow) Then
                            TempOPVAL(max, lev) = PanelTypeElementOptionData(4, trow)

                            descriptions(max, lev) = PanelTypeElementOptionData(5, trow)
                            Qty(max, lev) = PanelTypeElementOptionData(7, trow)
                            optionGroup(max, lev) = PanelTypeElementOptionData(6, trow)

                            ' Resuming after this row hands the next slot the next matching row in
                            ' table order.
                            nextRow = trow + 1
                            Exit For
                        End If
                    Next

                Next
            Next
            ' Unlike the other three imports, everything from here on happens only when the final
            ' option number is above 0. Otherwise the tile's sifData arrays, TileON_Counter and
            ' Complete keep their earlier values.
            If MaxOptionsTypeElement > 0 Then
                .TileON_Counter = MaxOptionsTypeElement
                .Complete = True
                .sifData.ONs = New String(.GTable_Counter, .TileON_Counter) {}
                .sifData.ODs = New String(.GTable_Counter, .TileON_Counter) {}
                .sifData.OGs = New String(.GTable_Counter, .TileON_Counter) {}
                .sifData.OLs = New String(.GTable_Counter, .TileON_Counter) {}

                For max = 1 To .GTable_Counter
                    For lev = 1 To .TileON_Level(max)
                        ' Placeholders follow the other imports, and as there a blank slot
                        ' clears Complete.
                        If lev = MaxOptionsTypeElement Then
                            If TempOPVAL(max, lev) = "" Then
                                .sifData.ONs(max, lev) = "??"
                                .Complete = False
                            Else
                                .sifData.ONs(max, lev) = TempOPVAL(max, lev)
                            End If
                            If .sifData.ONs(max, lev) = "??" Then
                                .sifData.ODs(max, lev) = "INCOMPLETE OPTIONS"
                            Else
                                .sifData.ODs(max, lev) = descriptions(max, lev)
                            End If
                        Else
                            If TempOPVAL(max, lev) = "" Then
                                .sifData.ONs(max, lev) = "?"
                                .Complete = False
                            Else
                                .sifData.ONs(max, lev) = TempOPVAL(max, lev)
                            End If
                            If .sifData.ONs(max, lev) = "?" Then
                                .sifData.ODs(max, lev) = "------ UNSELECTED ------"
                            Else
                                .sifData.ODs(max, lev) = descriptions(max, lev)
                            End If
                        End If
                        ' Raw values and descriptions are appended with trailing spaces, blanks
                        ' included, and TileOptions and TileOptionDescriptions are never cleared
                        ' here.
                        .TileOptions &= TempOPVAL(max, lev) & " "
                        .TileOptionDescriptions &= descriptions(max, lev) & " "
                        .sifData.OGs(max, lev) = optionGroup(max, lev)
                        .sifData.OLs(max, lev) = Qty(max, lev)
                    Next
                Next
            End If
        End With
    End Sub

    ''' <summary>
    ''' Turns element row r into a tile: it claims a free cTile slot, decodes the column 4 type code
    ''' into a height and tile kind, and then imports that tile's options.
    ''' </summary>
    Sub ImportingElementType(ByVal r As Integer)
        Dim TypeID As String
        Dim TileDir As String = ""


        TypeID = PanelElementData(4, r)
        ' An empty type code imports nothing and claims no slot.
        If TypeID.Length > 0 Then
            Dim currentTile As String
            intcurrentTile = FindAvailableTileIndex()
            ' A return value of 100 from FindAvailableTileIndex means no slot is free, so the user
            ' is told and this row is skipped.
            If intcurrentTile = 100 Then
                MsgBox("Run out of index.", MsgBoxStyle.Information, "ProjectPanel for Selrilia - Transit")

            Else
                With cTile(intcurrentTile)
                    ' TileDir takes the first height code found, checked in the order 06, 15, 30,
                    ' 36, 45, 60, 75. The order matters when a code contains more than one of
                    ' them.
                    If InStr(TypeID, "06") > 0 Then
                        TileDir = "06"
                    ElseIf InStr(TypeID, "15") > 0 Then
                        TileDir = "15"
                    ElseIf InStr(TypeID, "30") > 0 Then
                        TileDir = "30"
                    ElseIf InStr(TypeID, "36") > 0 Then
                        TileDir = "36"
                    ElseIf InStr(TypeID, "45") > 0 Then
                        TileDir = "45"
                    ElseIf InStr(TypeID, "60") > 0 Then
                        TileDir = "60"
                    ElseIf InStr(TypeID, "75") > 0 Then
                        TileDir = "75"
                    End If
                    ' Without a height code the sub leaves before writing any field of the tile.
                    If TileDir = "" Then Exit Sub
                    ' Replace from position 1 removes every occurrence of the height code, leaving
                    ' the tile code. Example: "TLB30" gives TileDir "30" and currentTile "TLB",
                    ' which is matched below as BaseBoard with finish L.
                    currentTile = Replace(TypeID, TileDir, "", 1)
                    ' CInt throws if column 1 is not a number, before any tile field has been
                    ' written.
                    .Level = CInt(PanelElementData(1, r))
                    .PanelLocation = ConvertLocation_STR_PL(PanelElementData(2, r))
                    .TileHeight = ConvertTileHeight_STR_TH(TileDir)
                    .Index = intcurrentTile
                    ' Each code sets Type plus only the style fields it needs. Fields a code
                    ' leaves out keep whatever the slot held before, and an unlisted code leaves
                    ' Type unchanged while still importing the tile.
                    Select Case currentTile
                        Case "TLB"
                            .Type = TSTpad.TileTypes.BaseBoard
                            .FinishStyle = TSTpad.TileFinishStyles.L
                        Case "TMB"
                            .Type = TSTpad.TileTypes.BaseBoard
                            .FinishStyle = TSTpad.TileFinishStyles.M
                        Case "TFB"
                            .Type = TSTpad.TileTypes.BaseBoard
                            .FinishStyle = TSTpad.TileFinishStyles.F
                        Case "THA"
                            .Type = TSTPAD.TileTypes.Acoustic
                        Case "TTA"
                            .Type = TSTPAD.TileTypes.Tackable
                        Case "TADD"
                            .Type = TSTPAD.TileTypes.Access_Door
                            .AccessDoorStyle = TSTpad.TileAccessDoorStyles.D
                        Case "TADS"
                            .Type = TSTPAD.TileTypes.Access_Door
                            .AccessDoorStyle = TSTpad.TileAccessDoorStyles.S
                        Case "TPCB"
                            .Type = TSTpad.TileTypes.Power
                            .PowerApplication = TSTpad.TilePowerApplications.B
                        Case "TPCD"
                            .Type = TSTpad.TileTypes.Power
                            .PowerApplication = TSTpad.TilePowerApplications.D
                        Case "TPCA"
                            .Type = TSTPAD.TileTypes.Power_AD
                        Case "TFECA"
                            .Type = TSTPAD.TileTypes.Wood_Power
                            .PowerApplication = TSTPAD.TilePowerApplications.A
                        Case "TFECB"  'special common tile--wood
                            .Type = TSTPAD.TileTypes.Wood_Power_Comm
                            .PowerApplication = TSTPAD.TilePowerApplications.B
                        Case "TGS" 'GLAZED SINGLE
                            .Type = TSTPAD.TileTypes.Glazed
                            .GlazingStyles = TSTPAD.TileGlazingStyles.S
                        Case "TGD"
                            .Type = TSTPAD.TileTypes.Glazed
                            .GlazingStyles = TSTPAD.TileGlazingStyles.D
                        Case "TGN"
                            .Type = TSTPAD.TileTypes.Open
                        Case "TAE"
                            .Type = TSTPAD.TileTypes.Accessory
                        Case "THF"
                            .Type = TSTPAD.TileTypes.Perforated
                        Case "TARE"
                            .Type = TSTPAD.TileTypes.Architectural
                            .ArchitecturalStyles = TSTpad.TileArchitecturalStyles.E
                        Case "TARP"
                            .Type = TSTPAD.TileTypes.Architectural
                            .ArchitecturalStyles = TSTpad.TileArchitecturalStyles.P
                        Case "TFE"
                            .Type = TSTPAD.TileTypes.Wood
                        Case "TLE"
                            .Type = TSTPAD.TileTypes.Laminate
                        Case "VTPCNA1"
                            .Type = TSTPAD.TileTypes.International_P_Comm
                            .PowerApplication = TSTpad.TilePowerApplications.A
                            .PowerCutOut = TSTPAD.PowerCutOuts.One_Cut_Out
                        Case "VTPCNA2"
                            .Type = TSTPAD.TileTypes.International_P_Comm
                            .PowerApplication = TSTPAD.TilePowerApplications.A
                            .PowerCutOut = TSTPAD.PowerCutOuts.Two_Cut_Out
                        Case "VTPCNB1"
                            .Type = TSTPAD.TileTypes.International_P_Comm
                            .PowerApplication = TSTPAD.TilePowerApplications.B
                            .PowerCutOut = TSTPAD.PowerCutOuts.One_Cut_Out
                        Case "VTPCNB2"
                            .Type = TSTPAD.TileTypes.International_P_Comm
                            .PowerApplication = TSTPAD.TilePowerApplications.B
                            .PowerCutOut = TSTPAD.PowerCutOuts.Two_Cut_Out
                        Case "VTPCND1"
                            .Type = TSTPAD.TileTypes.International_P_Comm
                            .PowerApplication = TSTPAD.TilePowerApplications.D
                            .PowerCutOut = TSTPAD.PowerCutOuts.One_Cut_Out
                        Case "VTPCND2"
                            .Type = TSTPAD.TileTypes.International_P_Comm
                            .PowerApplication = TSTPAD.TilePowerApplications.D
                            .PowerCutOut = TSTPAD.PowerCutOuts.Two_Cut_Out
                        Case "TWE"
                            .Type = TSTPAD.TileTypes.Whiteboard
                        Case "TAGD1"
                            .Type = TSTPAD.TileTypes.Architectural_Glazed
                            .GlazingStyles = TSTPAD.TileGlazingStyles.D
                            .Patterns = TSTPAD.TilePatterns.SquareSolo
                        Case "TAGD2"
                            .Type = TSTPAD.TileTypes.Architectural_Glazed
                            .GlazingStyles = TSTPAD.TileGlazingStyles.D
                            .Patterns = TSTPAD.TilePatterns.SquareCollective
                        Case "TAGD3"
                            .Type = TSTPAD.TileTypes.Architectural_Glazed
                            .GlazingStyles = TSTPAD.TileGlazingStyles.D
                            .Patterns = TSTPAD.TilePatterns.SquarePortal
                        Case "TAGD4"
                            .Type = TSTPAD.TileTypes.Architectural_Glazed
                            .GlazingStyles = TSTPAD.TileGlazingStyles.D
                            .Patterns = TSTPAD.TilePatterns.Louvered
                        Case "TAGS1"
                            .Type = TSTPAD.TileTypes.Architectural_Glazed
                            .GlazingStyles = TSTPAD.TileGlazingStyles.S
                            .Patterns = TSTPAD.TilePatterns.SquareSolo
                        Case "TAGS2"
                            .Type = TSTPAD.TileTypes.Architectural_Glazed
                            .GlazingStyles = TSTPAD.TileGlazingStyles.S
                            .Patterns = TSTPAD.TilePatterns.SquareCollective
                        Case "TAGS3"
                            .Type = TSTPAD.TileTypes.Architectural_Glazed
                            .GlazingStyles = TSTPAD.TileGlazingStyles.S
                            .Patterns = TSTPAD.TilePatterns.SquarePortal
                        Case "TAGS4"
                            .Type = TSTPAD.TileTypes.Architectural_Glazed
                            .GlazingStyles = TSTPAD.TileGlazingStyles.S
                            .Patterns = TSTPAD.TilePatterns.Louvered
                    End Select
                    ' Imported and Placed are set for every tile that reaches this point, whether
                    ' or not its code was recognised.
                    .Imported = True
                    .Placed = True
                    ' Column 6 of the element row is the type ID that option rows must carry in
                    ' their column 1. Passing r as er makes that row's column 0 select the option
                    ' rows.
                    ImportingTypeElementOptions(r, intcurrentTile, PanelElementData(6, r))
                End With
            End If
        End If
    End Sub
#End Region

End Module
