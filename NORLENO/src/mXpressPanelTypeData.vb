Module mXpressPanelTypeData
    ''' <summary>
    ''' Returns the column count of one of the imported option tables, picked by name; each name is
    ''' looked up in its own DataSet, and the comparison is case-sensitive, so "panelTypes" must be
    ''' passed with a lower-case p. A name that matches none of the branches reaches End Function
    ''' without a Return, so the Integer default of 0 comes back.
    ''' </summary>
    Public Function tableColumns(ByVal tableName As String) As Integer
        If tableName = "Toptrim" Then
            ' Each branch pairs a table name with the DataSet that holds it, and the same name is
            ' used again as the key into that DataSet's Tables collection.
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
    ''' Returns the row count of a named option table, using the same name-to-DataSet pairing as
    ''' tableColumns; the import routines below use it as the upper bound of their row scans. An
    ''' unknown name returns 0, so a scan over it runs no passes.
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
    ''' Builds the frame option grid for the panel type at row pr in three passes over the
    ''' PanelFrameOptionData rows whose column 0 matches that type name. Pass one counts slots per
    ''' group into FrameON_Level, pass two copies the raw values into local staging grids, and pass
    ''' three writes them into sifData with placeholders for empty names. Groups and slots are
    ''' numbered from 1, so index 0 of every grid is left unused.
    ''' </summary>
    Public Sub ImportingPanelFrameOptions(ByVal pr As Integer)
        Dim iL, jL As Integer
        Dim nOptions, numberON As Integer
        Dim numberONs As Integer
        Dim ONs(,), ODs(,), OLs(,), OGs(,) As String
        Dim iG As Integer
        Dim panelIndex As Integer
        Dim fOn As Integer

        ' Rows go to cPanel(0) unless column 8 routes them to cPanel(1), which holds the second
        ' panel that ImportingPanelFrame sets up for some frame codes.
        panelIndex = 0
        numberONs = tableRows("PanelFrameOptions")
        ' Starting at -1 lets the first matching row count even when its option number is 0,
        ' because only strictly larger option numbers are counted.
        nOptions = -1
        ' jG is the row cursor for pass two; it only moves forward, so each matching row is
        ' consumed once and slots are filled in table order.
        Dim jG As Integer
        iG = 0
        While iG <= numberONs - 1


            ' Column 0 of an option row is the panel type name, compared against the imported name
            ' of panel row pr.
            If ImportPanelTypeName(pr) = PanelFrameOptionData(0, iG) Then

                ' An empty or absent column 8 (the shared catalog query returns none) leaves
                ' panelIndex as the previous row set it, so a run of rows without a marker follows
                ' the last routed row. Any value containing one of the four listed substrings
                ' selects cPanel(1); any other non-empty value selects cPanel(0).
                If tableColumns("PanelFrameOptions") > 8 AndAlso PanelFrameOptionData(8, iG) <> "" Then
                    If InStr(PanelFrameOptionData(8, iG), "KPOW") > 0 Then
                        panelIndex = 1
                    ElseIf InStr(PanelFrameOptionData(8, iG), "KPOF") > 0 Then
                        panelIndex = 1
                    ElseIf InStr(PanelFrameOptionData(8, iG), "KPOBW") > 0 Then
                        panelIndex = 1
                    ElseIf InStr(PanelFrameOptionData(8, iG), "KPOBF") > 0 Then
                        panelIndex = 1
                    Else
                        panelIndex = 0
                    End If
                End If
                With cPanel(panelIndex)

                    ' Column 4 holds the option number. PD is taken from column 6 and overwritten
                    ' by every matching row, so the last matching row decides it.
                    fOn = ConvertStrToInt(PanelFrameOptionData(4, iG))
                    .sifData.PD = PanelFrameOptionData(6, iG)

                    ' Only a row whose option number is above every earlier one is counted.
                    ' Example: option numbers 1, 2, 3 with column 7 values 0, 1, 0 and
                    ' GTable_Counter starting at 0 give GTable_Counter = 2 and FrameON_Level(1) =
                    ' 2, FrameON_Level(2) = 1. A repeated or smaller number adds no slot.
                    If fOn > nOptions Then
                        Dim dT As Integer
                        dT = ConvertStrToInt(PanelFrameOptionData(7, iG))
                        ' A column-7 value of 0 opens a new group: the counter is raised and
                        ' FrameON_Level is grown with Preserve, so earlier counts survive and the
                        ' new element starts at 0.
                        If dT = 0 Then
                            .GTable_Counter = .GTable_Counter + 1
                            ReDim Preserve .FrameON_Level(.GTable_Counter)
                        End If
                        ' Adds one slot to the current group; for a freshly opened group this
                        ' turns its 0 into 1.
                        .FrameON_Level(.GTable_Counter) = .FrameON_Level(.GTable_Counter) + 1
                        nOptions = fOn
                    End If
                End With
            End If
            iG = iG + 1
        End While

        ' After the scan, fOn holds the highest option number seen (0 if nothing matched), and
        ' panelIndex is whatever the last routing left, so the grid is written to that panel.
        If nOptions > fOn Then
            fOn = nOptions
        End If
        With cPanel(panelIndex)

            ' Complete is set here only when at least one option number is positive; pass three
            ' clears it again if any slot name is empty.
            If fOn > 0 Then
                .Complete = True
            End If

            ' The second dimension of every grid is fOn, so a group whose slot count exceeds the
            ' highest option number would index past the end of the staging arrays.
            .FrameON_Counter = fOn
            ' ReDim without Preserve gives fresh arrays whose String elements are Nothing, and
            ' VB's = treats Nothing as equal to "", so a slot that pass two never fills counts as
            ' empty in pass three.
            ReDim ONs(.GTable_Counter, fOn)
            ReDim ODs(.GTable_Counter, fOn)
            ReDim OLs(.GTable_Counter, fOn)
            ReDim OGs(.GTable_Counter, fOn)

            iL = 1
            ' Pass two walks group by group and slot by slot, taking the next matching row for
            ' each slot regardless of its option number or column 7.
            While iL <= .GTable_Counter
                numberON = .FrameON_Level(iL)
                jL = 1
                While jL <= numberON

                    ' The scan resumes at jG, so rows already used for earlier slots are skipped;
                    ' if no matching row remains, the slot stays empty.
                    For iG = jG To numberONs - 1
                        If ImportPanelTypeName(pr) = PanelFrameOptionData(0, iG) Then
                            ' Columns 1, 2, 3 and 5 supply the option name, description, and the
                            ' OLs and OGs values.
                            ONs(iL, jL) = PanelFrameOptionData(1, iG)
                            ODs(iL, jL) = PanelFrameOptionData(2, iG)
                            OLs(iL, jL) = PanelFrameOptionData(3, iG)
                            OGs(iL, jL) = PanelFrameOptionData(5, iG)
                            ' Moving the cursor past the row just used keeps the next slot from
                            ' reading the same row again.
                            jG = iG + 1
                            Exit For
                        End If
                    Next

                    jL = jL + 1
                End While

                iL = iL + 1
            End While

            ' The sifData grids are redimensioned without Preserve, so values from any earlier
            ' import into this panel are discarded.
            ReDim .sifData.ONs(.GTable_Counter, .FrameON_Counter)
            ReDim .sifData.ODs(.GTable_Counter, .FrameON_Counter)
            ReDim .sifData.OLs(.GTable_Counter, .FrameON_Counter)
            ReDim .sifData.OGs(.GTable_Counter, .FrameON_Counter)

            For iL = 1 To .GTable_Counter
                numberON = .FrameON_Level(iL)
                For jL = 1 To numberON
                    ' The slot whose position equals the highest option number is the final one; an
                    ' empty name there is marked "??" with the description "INCOMPLETE OPTIONS",
                    ' while any other empty slot gets "?" and "------ UNSELECTED ------".
                    If jL = fOn Then
                        If ONs(iL, jL) = "" Then
                            .sifData.ONs(iL, jL) = "??"

                            ' Any placeholder leaves the whole panel incomplete, whatever the
                            ' other slots hold.
                            .Complete = False
                        Else
                            .sifData.ONs(iL, jL) = ONs(iL, jL)

                        End If
                        ' The description is decided from the value just written, so a real option
                        ' name of "??" read from the table would also get the incomplete text.
                        If .sifData.ONs(iL, jL) = "??" Then
                            .sifData.ODs(iL, jL) = "INCOMPLETE OPTIONS"

                        Else
                            .sifData.ODs(iL, jL) = ODs(iL, jL)

                        End If

                    Else
                        If ONs(iL, jL) = "" Then
                            .sifData.ONs(iL, jL) = "?"

                            .Complete = False
                        Else
                            .sifData.ONs(iL, jL) = ONs(iL, jL)

                        End If
                        If .sifData.ONs(iL, jL) = "?" Then
                            .sifData.ODs(iL, jL) = "------ UNSELECTED ------"

                        Else
                            .sifData.ODs(iL, jL) = ODs(iL, jL)

                        End If

                    End If
                    ' OLs and OGs are copied as-is; an empty staging value stays empty, with no
                    ' placeholder.
                    .sifData.OLs(iL, jL) = OLs(iL, jL)
                    .sifData.OGs(iL, jL) = OGs(iL, jL)



                Next jL
            Next iL
        End With


    End Sub

    ''' <summary>
    ''' Builds the option grid for an add-on panel, following the same three-pass scheme as the
    ''' frame options over the AddOnPanelOptions table. Rows are matched on both the type name of
    ''' panel row pr and the add-on key taken from column 3 of add-on row ar.
    ''' </summary>
    Public Sub ImportingAddOnPanelOptions(ByVal pr As Integer, ByVal ar As Integer)


        Dim iL, jL As Integer
        Dim nOptions As Integer
        Dim numberON As Integer
        Dim numberONs As Integer
        Dim ONs(,), ODs(,), OGs(,), OLs(,) As String
        Dim fOn As Integer

        Dim iG As Integer
        numberONs = tableRows("AddOnPanelOptions")
        nOptions = -1
        Dim jG As Integer

        ' The target is the panel slot at index cPanel(0).StackOnCount, so that count must already
        ' point at the add-on's slot before this call.
        With cPanel(cPanel(0).StackOnCount)
            iG = 0
            While iG <= numberONs - 1
                ' Pass one requires both keys: column 0 must match the type name, and column 8
                ' must match the add-on's column 3.
                If ImportPanelTypeName(pr) = PanelAddOnOPtionData(0, iG) AndAlso PanelAddOnData(3, ar) = PanelAddOnOPtionData(8, iG) Then

                    ' In this table the option number sits in column 2, PD in column 7 and the
                    ' group-start flag in column 9.
                    fOn = ConvertStrToInt(PanelAddOnOPtionData(2, iG))
                    .sifData.PD = PanelAddOnOPtionData(7, iG)

                    ' Counting rules are those of the frame options: only strictly rising option
                    ' numbers add a slot, and a flag of 0 opens a new group.
                    If fOn > nOptions Then
                        Dim dT As Integer
                        dT = ConvertStrToInt(PanelAddOnOPtionData(9, iG))
                        If dT = 0 Then
                            .GTable_Counter = .GTable_Counter + 1
                            ReDim Preserve .FrameON_Level(.GTable_Counter)
                        End If
                        .FrameON_Level(.GTable_Counter) = .FrameON_Level(.GTable_Counter) + 1
                        nOptions = fOn
                    End If
                End If
                iG = iG + 1
            End While

            If nOptions > fOn Then
                fOn = nOptions
            End If
            ' Complete starts true only when an option number above 0 was seen; empty slot names
            ' in pass three clear it again.
            If fOn > 0 Then
                .Complete = True
            End If

            .FrameON_Counter = fOn
            ReDim ONs(.GTable_Counter, fOn)
            ReDim ODs(.GTable_Counter, fOn)
            ReDim OLs(.GTable_Counter, fOn)
            ReDim OGs(.GTable_Counter, fOn)

            iL = 1
            While iL <= .GTable_Counter
                numberON = .FrameON_Level(iL)
                jL = 1
                While jL <= numberON

                    ' Pass two matches on the type name and the add-on key, so it takes the next
                    ' rows for this add-on in table order from jG onward.
                    For iG = jG To numberONs - 1
                        If ImportPanelTypeName(pr) = PanelAddOnOPtionData(0, iG) AndAlso PanelAddOnData(3, ar) = PanelAddOnOPtionData(8, iG) Then
                            ' Columns 3, 4, 6 and 5 supply the name, description, OLs and OGs; OLs
                            ' comes from column 6 and OGs from column 5.
                            ONs(iL, jL) = PanelAddOnOPtionData(3, iG)
                            ODs(iL, jL) = PanelAddOnOPtionData(4, iG)
                            OLs(iL, jL) = PanelAddOnOPtionData(6, iG)
                            OGs(iL, jL) = PanelAddOnOPtionData(5, iG)
                            jG = iG + 1
                            Exit For
                        End If
                    Next

                    jL = jL + 1
                End While

                iL = iL + 1
            End While

            ReDim .sifData.ONs(.GTable_Counter, .FrameON_Counter)
            ReDim .sifData.ODs(.GTable_Counter, .FrameON_Counter)
            ReDim .sifData.OLs(.GTable_Counter, .FrameON_Counter)
            ReDim .sifData.OGs(.GTable_Counter, .FrameON_Counter)

            For iL = 1 To .GTable_Counter
                numberON = .FrameON_Level(iL)
                For jL = 1 To numberON
                    ' The final slot, where jL equals the highest option number, gets "??" and
                    ' "INCOMPLETE OPTIONS" when empty; earlier empty slots get "?" and the
                    ' unselected text, and both clear Complete.
                    If jL = fOn Then
                        If ONs(iL, jL) = "" Then
                            .sifData.ONs(iL, jL) = "??"

                            .Complete = False
                        Else
                            .sifData.ONs(iL, jL) = ONs(iL, jL)

                        End If
                        If .sifData.ONs(iL, jL) = "??" Then

                            .sifData.ODs(iL, jL) = "INCOMPLETE OPTIONS"


                        Else
                            .sifData.ODs(iL, jL) = ODs(iL, jL)

                        End If


                    Else
                        If ONs(iL, jL) = "" Then
                            .sifData.ONs(iL, jL) = "?"

                            .Complete = False
                        Else
                            .sifData.ONs(iL, jL) = ONs(iL, jL)

                        End If
                        If .sifData.ONs(iL, jL) = "?" Then

                            .sifData.ODs(iL, jL) = "------ UNSELECTED ------"

                        Else
                            .sifData.ODs(iL, jL) = ODs(iL, jL)

                        End If
                    End If
                    .sifData.OGs(iL, jL) = OGs(iL, jL)
                    .sifData.OLs(iL, jL) = OLs(iL, jL)

                Next jL
            Next iL
        End With


    End Sub
    ''' <summary>
    ''' Builds the top-trim option grid on cPanel(0) from the ToptrimOptions rows matching the type
    ''' name of panel row pr, using the same counting, staging and placeholder passes as the frame
    ''' options. The grid goes into TopTrimOption, and the raw values are also joined into two text
    ''' fields.
    ''' </summary>
    Public Sub ImportingToptrimOptions(ByVal pr As Integer)

        Dim iL, jL As Integer
        Dim nOptions As Integer
        Dim numberON As Integer
        Dim numberONs As Integer
        Dim ONs(,), ODs(,), OGs(,), OLs(,) As String
        Dim fOn As Integer

        Dim iG As Integer
        numberONs = tableRows("ToptrimOptions")
        nOptions = -1
        Dim jG As Integer
        With cPanel(0)

            ' The exit depends on TopTrim, which ImportingPanelFrame sets; if that has not run
            ' yet, or it found no matching trim row, no top-trim options are imported.
            If .TopTrim = cTLEPanel.PanelTopTrim.N Then Exit Sub
            iG = 0
            While iG <= numberONs - 1
                If ImportPanelTypeName(pr) = PanelToptrimOptionData(0, iG) Then

                    ' Option number comes from column 2, PD from column 7 (last matching row
                    ' wins), and the group-start flag from column 8.
                    fOn = ConvertStrToInt(PanelToptrimOptionData(2, iG))
                    .TopTrimOption.PD = PanelToptrimOptionData(7, iG)

                    If fOn > nOptions Then
                        Dim dT As Integer
                        dT = ConvertStrToInt(PanelToptrimOptionData(8, iG))
                        If dT = 0 Then
                            ' This grid uses its own counters, TopTrim_Gtable_Counter and
                            ' TopTrimON_Level, so it does not disturb the panel's frame option
                            ' counts.
                            .TopTrim_Gtable_Counter = .TopTrim_Gtable_Counter + 1
                            ReDim Preserve .TopTrimON_Level(.TopTrim_Gtable_Counter)
                        End If

                        .TopTrimON_Level(.TopTrim_Gtable_Counter) = .TopTrimON_Level(.TopTrim_Gtable_Counter) + 1

                        nOptions = fOn
                    End If
                End If
                iG = iG + 1
            End While

            If nOptions > fOn Then
                fOn = nOptions
            End If
            ' TopTrimOptionComplete is raised only when a positive option number was seen and is
            ' cleared below for any empty slot name.
            If fOn > 0 Then
                .TopTrimOptionComplete = True
            End If

            .TopTrimON_Counter = fOn
            ReDim ONs(.TopTrim_Gtable_Counter, fOn)
            ReDim ODs(.TopTrim_Gtable_Counter, fOn)
            ReDim OLs(.TopTrim_Gtable_Counter, fOn)
            ReDim OGs(.TopTrim_Gtable_Counter, fOn)


            iL = 1
            While iL <= .TopTrim_Gtable_Counter

                numberON = .TopTrimON_Level(iL)
                jL = 1
                While jL <= numberON

                    ' The scan resumes from jG and fills slots from consecutive rows that match
                    ' the type name; columns 3 to 6 give the name, description, OGs and OLs.
                    For iG = jG To numberONs - 1
                        If ImportPanelTypeName(pr) = PanelToptrimOptionData(0, iG) Then
                            ONs(iL, jL) = PanelToptrimOptionData(3, iG)
                            ODs(iL, jL) = PanelToptrimOptionData(4, iG)
                            OGs(iL, jL) = PanelToptrimOptionData(5, iG)
                            OLs(iL, jL) = PanelToptrimOptionData(6, iG)
                            jG = iG + 1
                            Exit For
                        End If
                    Next

                    jL = jL + 1
                End While

                iL = iL + 1
            End While

            ReDim .TopTrimOption.ONs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)
            ReDim .TopTrimOption.ODs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)
            ReDim .TopTrimOption.OGs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)
            ReDim .TopTrimOption.OLs(.TopTrim_Gtable_Counter, .TopTrimON_Counter)

            For iL = 1 To .TopTrim_Gtable_Counter
                numberON = .TopTrimON_Level(iL)
                For jL = 1 To numberON
                    ' An empty name in the final slot is marked "??" with the incomplete text; any
                    ' other empty slot is marked "?" with the unselected text.
                    If jL = fOn Then
                        If ONs(iL, jL) = "" Then
                            .TopTrimOption.ONs(iL, jL) = "??"
                            .TopTrimOptionComplete = False
                        Else
                            .TopTrimOption.ONs(iL, jL) = ONs(iL, jL)
                        End If
                        If .TopTrimOption.ONs(iL, jL) = "??" Then
                            .TopTrimOption.ODs(iL, jL) = "INCOMPLETE OPTIONS"
                        Else
                            .TopTrimOption.ODs(iL, jL) = ODs(iL, jL)
                        End If
                    Else
                        If ONs(iL, jL) = "" Then
                            .TopTrimOption.ONs(iL, jL) = "?"
                            .TopTrimOptionComplete = False
                        Else
                            .TopTrimOption.ONs(iL, jL) = ONs(iL, jL)
                        End If
                        If .TopTrimOption.ONs(iL, jL) = "?" Then
                            .TopTrimOption.ODs(iL, jL) = "------ UNSELECTED ------"
                        Else
                            .TopTrimOption.ODs(iL, jL) = ODs(iL, jL)
                        End If
                    End If

                    .TopTrimOption.OGs(iL, jL) = OGs(iL, jL)
                    .TopTrimOption.OLs(iL, jL) = OLs(iL, jL)
                    ' These strings are built from the raw staging values, not the placeholders,
                    ' so an empty slot adds just a space. They are appended to and never reset
                    ' here, so a second import adds onto the earlier text.
                    .TopTrimOptions = .TopTrimOptions & ONs(iL, jL) & " "
                    .TopTrimOptiondescriptions = .TopTrimOptiondescriptions & ODs(iL, jL) & " "
                Next jL
            Next iL
        End With


    End Sub
    ''' <summary>
    ''' Reads panel row r into cPanel(0): it cleans the type name into strPanelTypeName, sets the
    ''' description, frame code, height, type and frame style, and then looks up the top trim. Some
    ''' frame codes move the panel definition onto cPanel(1) and leave cPanel(0) with no type.
    ''' </summary>
    Public Sub ImportingPanelFrame(ByVal r As Integer)

        strPanelTypeName = PanelFrameData(0, r)
        strPanelTypeName = strPanelTypeName.Trim

        ' A positive result from CheckSpecialChar means the name holds characters the message
        ' lists; the user is offered the version from FindreplaceSpecialChar.
        Dim ER As Integer = CheckSpecialChar(strPanelTypeName)
        If ER > 0 Then
            Dim strNewTypeName As String = FindreplaceSpecialChar(strPanelTypeName)
            Dim ans As MsgBoxResult = MsgBox("A panel type name cannot contain space  or any of the following characters: " & Chr(13) & "\ / : * ? '< > |" & Chr(13) & "That will be replaced by underscore." & Chr(13) & Chr(13) & "Do you want to replace " & strPanelTypeName & " by " & strNewTypeName, MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, sTitle)

            ' Cancel sets the shared Cancel flag, empties strPanelTypeName and leaves before
            ' anything is written to cPanel, so the caller can test either to stop the import.
            If ans = MsgBoxResult.Cancel Then
                Cancel = True
                strPanelTypeName = ""
                Exit Sub
            Else
                strPanelTypeName = strNewTypeName
            End If
        End If


        ' Names are cut to their first 20 characters after any replacement; a 25-character name
        ' keeps characters 0 to 19.
        If strPanelTypeName.Length > 20 Then
            strPanelTypeName = strPanelTypeName.Substring(0, 20)

        End If

        With cPanel(0)
            .TypeDescription = PanelFrameData(1, r)
            ' TFR is the trimmed frame code from column 2, and the Select below branches on it as
            ' a string, so "04" or "4.0" would not match "4".
            .TFR = PanelFrameData(2, r).Trim
            ' For code "4" cPanel(0) gets height PH_0, and the real height from column 3 is given
            ' to cPanel(1) in the Select below; every other code converts column 3 for cPanel(0).
            If .TFR = "4" Then
                .pHeight = cTLEPanel.PanelHeights.PH_0

            Else
                .pHeight = ConvertPanelHeight_STR_PH(Trim(PanelFrameData(3, r).Trim), 0)

            End If
            ' Each frame code fixes a type and a frame style. A code with no Case leaves the
            ' earlier Type and panelFrameStyle of cPanel(0) untouched.
            Select Case .TFR

                Case "2"
                    .Type = cTLEPanel.PanelTypes.Standard

                    .panelFrameStyle = cTLEPanel.PanelFrameStyles.U

                Case "3"
                    .Type = cTLEPanel.PanelTypes.Semi_Segmented

                    .panelFrameStyle = cTLEPanel.PanelFrameStyles.U

                ' Code "4" moves the panel to cPanel(1) as Symmetric, with its own height, the
                ' frame code, and a part number found from type and height; cPanel(0) then has
                ' type PT_None and an empty TFR.
                Case "4"

                    cPanel(1).Type = cTLEPanel.PanelTypes.Symmetric
                    cPanel(1).pHeight = ConvertPanelHeight_STR_PH(Trim(PanelFrameData(3, r).Trim), 0)

                    ' TFR is copied to cPanel(1) before cPanel(0)'s copy is cleared two lines
                    ' below; reversing the order would hand cPanel(1) an empty code.
                    cPanel(1).TFR = .TFR
                    cPanel(1).PartNumber = FindPartNumber_Panel(cPanel(1).Type, PanelFrameData(3, r).Trim, "xx")

                    .Type = cTLEPanel.PanelTypes.PT_None
                    .TFR = ""

                Case "5"
                    .Type = cTLEPanel.PanelTypes.Semi_Segmented

                    .panelFrameStyle = cTLEPanel.PanelFrameStyles.H

                Case "7"
                    .Type = cTLEPanel.PanelTypes.Semi_Segmented

                    .panelFrameStyle = cTLEPanel.PanelFrameStyles.E

                Case "8"
                    .Type = cTLEPanel.PanelTypes.Segmented

                    .panelFrameStyle = cTLEPanel.PanelFrameStyles.E

                Case "9"
                    .Type = cTLEPanel.PanelTypes.Segmented

                    .panelFrameStyle = cTLEPanel.PanelFrameStyles.U

                Case "10"
                    .Type = cTLEPanel.PanelTypes.Standard

                    .panelFrameStyle = cTLEPanel.PanelFrameStyles.H

                Case "11"
                    .Type = cTLEPanel.PanelTypes.Segmented

                    .panelFrameStyle = cTLEPanel.PanelFrameStyles.H

                Case "12"
                    .Type = cTLEPanel.PanelTypes.Segmented

                    .panelFrameStyle = cTLEPanel.PanelFrameStyles.W

                Case "16"
                    .Type = cTLEPanel.PanelTypes.Standard
                    .panelFrameStyle = cTLEPanel.PanelFrameStyles.E

                Case "17"
                    .Type = cTLEPanel.PanelTypes.Standard
                    .panelFrameStyle = cTLEPanel.PanelFrameStyles.W

                Case "18"
                    .Type = cTLEPanel.PanelTypes.Semi_Segmented
                    .panelFrameStyle = cTLEPanel.PanelFrameStyles.W


                ' Codes "19" and "86" do the same hand-over as Non_Symmetric panels, and "87" as
                ' Symmetric, but unlike "4" they give cPanel(1) no height here.
                Case "19"
                    cPanel(1).Type = cTLEPanel.PanelTypes.Non_Symmetric
                    cPanel(1).TFR = .TFR
                    cPanel(1).PartNumber = FindPartNumber_Panel(cPanel(1).Type, PanelFrameData(3, r).Trim, "xx")


                    .Type = cTLEPanel.PanelTypes.PT_None
                    .TFR = ""


                Case "21"
                    .Type = cTLEPanel.PanelTypes.Standard
                    .panelFrameStyle = cTLEPanel.PanelFrameStyles.X


                Case "22"
                    .Type = cTLEPanel.PanelTypes.Standard
                    .panelFrameStyle = cTLEPanel.PanelFrameStyles.Y


                Case "70"
                    .Type = cTLEPanel.PanelTypes.Segmented
                    .panelFrameStyle = cTLEPanel.PanelFrameStyles.X

                Case "71"
                    .Type = cTLEPanel.PanelTypes.Semi_Segmented
                    .panelFrameStyle = cTLEPanel.PanelFrameStyles.X

                Case "72"
                    .Type = cTLEPanel.PanelTypes.Segmented
                    .panelFrameStyle = cTLEPanel.PanelFrameStyles.Y

                Case "73"
                    .Type = cTLEPanel.PanelTypes.Semi_Segmented
                    .panelFrameStyle = cTLEPanel.PanelFrameStyles.Y

                Case "86"
                    cPanel(1).Type = cTLEPanel.PanelTypes.Non_Symmetric
                    cPanel(1).TFR = .TFR
                    cPanel(1).PartNumber = FindPartNumber_Panel(cPanel(1).Type, PanelFrameData(3, r).Trim, "xx")

                    .Type = cTLEPanel.PanelTypes.PT_None
                    .TFR = ""

                Case "87"
                    cPanel(1).Type = cTLEPanel.PanelTypes.Symmetric

                    cPanel(1).TFR = .TFR
                    cPanel(1).PartNumber = FindPartNumber_Panel(cPanel(1).Type, PanelFrameData(3, r).Trim, "xx")

                    .Type = cTLEPanel.PanelTypes.PT_None
                    .TFR = ""

            End Select
        End With
        Dim iL As Integer

        Dim NumberRecord As Integer

        ' The top trim is looked up in the Toptrim table; an empty table marks cPanel(0) as having
        ' no trim.
        NumberRecord = tableRows("Toptrim")
        Dim j1 As Integer
        If NumberRecord > 0 Then
            j1 = 0
            iL = 0
            ' A row naming this panel type sets the trim and leaves the loop; a row that does not
            ' match sets the trim to N and the scan goes on to the next row.
            While iL <= NumberRecord - 1
                If ImportPanelTypeName(r) = PanelToptrimData(0, iL) Then
                    ' The trim code in column 1 is trimmed and upper-cased before comparison, so
                    ' "ktr " counts as "KTR"; any other code on a matching row gives N.
                    If UCase(PanelToptrimData(1, iL).Trim) = "KTR" Then
                        cPanel(j1).TopTrim = cTLEPanel.PanelTopTrim.P
                    ElseIf UCase(PanelToptrimData(1, iL).Trim) = "KTRD" Then
                        cPanel(j1).TopTrim = cTLEPanel.PanelTopTrim.W
                    Else
                        cPanel(j1).TopTrim = cTLEPanel.PanelTopTrim.N
                    End If
                    ' strPanelToptrimDesc is written only when the row matches, so on a
                    ' non-matching row it keeps its earlier value.
                    strPanelToptrimDesc = PanelToptrimData(2, iL)
                    Exit While
                Else
                    cPanel(j1).TopTrim = cTLEPanel.PanelTopTrim.N
                End If
                iL = iL + 1
            End While
        Else
            cPanel(j1).TopTrim = cTLEPanel.PanelTopTrim.N

        End If
    End Sub
    ''' <summary>
    ''' Builds the option grid for tile cTile(Index) from TypeElementOptions rows whose column 0
    ''' equals the part key in column 0 of element row er and whose column 1 equals typeID. It
    ''' counts, stages and writes slots in the same three passes as the panel options.
    ''' </summary>
    Public Sub ImportingTypeElementOptions(ByVal er As Integer, ByVal Index As Integer, ByVal typeID As String)

        Dim numberONs As Integer '9/26/2011

        numberONs = tableRows("TypeElementOptions")
        Dim jmg, iG As Integer
        Dim iL, jL As Integer
        Dim nOptions As Integer
        Dim numberON As Integer
        Dim ONs(,), ODs(,), OGs(,), OLs(,) As String
        Dim fON As Integer
        nOptions = -1
        With cTile(Index)
            iG = 0
            While iG <= numberONs - 1
                If PanelElementData(0, er) = PanelTypeElementOptionData(0, iG) AndAlso _
               typeID = PanelTypeElementOptionData(1, iG) Then
                    ' Option number comes from column 3, PD from column 9 (last matching row
                    ' wins), and the group-start flag from column 10.
                    fON = ConvertStrToInt(PanelTypeElementOptionData(3, iG))

                    cTile(Index).sifData.PD = PanelTypeElementOptionData(9, iG)

                    ' As with the panels, only strictly rising option numbers add a slot, and a
                    ' flag of 0 opens a new group in TileON_Level.
                    If fON > nOptions Then

                        Dim dT As Integer
                        dT = ConvertStrToInt(PanelTypeElementOptionData(10, iG))
                        If dT = 0 Then
                            .GTable_Counter = .GTable_Counter + 1
                            ReDim Preserve .TileON_Level(.GTable_Counter)
                        End If
                        .TileON_Level(.GTable_Counter) = .TileON_Level(.GTable_Counter) + 1

                        nOptions = fON
                    End If

                End If
                iG = iG + 1 'added on oct 8 '08
            End While

            ' The staging grids are sized by the highest option number fON; when no row matched,
            ' fON is 0 and the grids hold only index 0.
            If nOptions > fON Then
                fON = nOptions
            End If
            ReDim ONs(.GTable_Counter, fON)
            ReDim ODs(.GTable_Counter, fON)
            ReDim OLs(.GTable_Counter, fON)
            ReDim OGs(.GTable_Counter, fON)
            iL = 1
            While iL <= .GTable_Counter
                numberON = .TileON_Level(iL)
                jL = 1
                While jL <= numberON


                    ' Pass two matches on both keys and resumes from jmg, so each slot takes the
                    ' next matching row in table order.
                    For iG = jmg To numberONs - 1
                        If PanelElementData(0, er) = PanelTypeElementOptionData(0, iG) AndAlso _
                             typeID = PanelTypeElementOptionData(1, iG) Then
                            ONs(iL, jL) = PanelTypeElementOptionData(4, iG)
                            ODs(iL, jL) = PanelTypeElementOptionData(5, iG)
                            OGs(iL, jL) = PanelTypeElementOptionData(6, iG)
                            OLs(iL, jL) = PanelTypeElementOptionData(7, iG)
                            jmg = iG + 1
                            Exit For
                        End If
                    Next
                    jL = jL + 1

                End While
                iL = iL + 1
            End While
            ' With no positive option number the tile keeps its previous counter, Complete flag
            ' and sifData. As in the panel routines, empty slots below get placeholders and
            ' clear Complete.
            If fON > 0 Then
                .TileON_Counter = fON
                .Complete = True
                ReDim .sifData.ONs(.GTable_Counter, .TileON_Counter)
                ReDim .sifData.ODs(.GTable_Counter, .TileON_Counter)
                ReDim .sifData.OGs(.GTable_Counter, .TileON_Counter)
                ReDim .sifData.OLs(.GTable_Counter, .TileON_Counter)
                For iL = 1 To .GTable_Counter
                    numberON = .TileON_Level(iL)
                    For jL = 1 To numberON
                        ' The final slot, where jL equals fON, gets "??" and "INCOMPLETE OPTIONS"
                        ' when its name is empty; other empty slots get "?" and the unselected
                        ' text.
                        If jL = fON Then
                            If ONs(iL, jL) = "" Then
                                .sifData.ONs(iL, jL) = "??"
                                .Complete = False
                            Else
                                .sifData.ONs(iL, jL) = ONs(iL, jL)
                            End If

                            If .sifData.ONs(iL, jL) = "??" Then

                                .sifData.ODs(iL, jL) = "INCOMPLETE OPTIONS"


                            Else
                                .sifData.ODs(iL, jL) = ODs(iL, jL)
                            End If
                        Else
                            If ONs(iL, jL) = "" Then
                                .sifData.ONs(iL, jL) = "?"
                                .Complete = False
                            Else
                                .sifData.ONs(iL, jL) = ONs(iL, jL)
                            End If
                            If .sifData.ONs(iL, jL) = "?" Then
                                .sifData.ODs(iL, jL) = "------ UNSELECTED ------"
                            Else
                                .sifData.ODs(iL, jL) = ODs(iL, jL)
                            End If
                        End If

                        ' TileOptions and TileOptionDescriptions are joined from the raw values
                        ' with a trailing space each, so an empty slot adds only a space, and they
                        ' are appended to across calls.
                        .TileOptions = .TileOptions & ONs(iL, jL) & " "
                        .TileOptionDescriptions = .TileOptionDescriptions & ODs(iL, jL) & " "

                        .sifData.OGs(iL, jL) = OGs(iL, jL)
                        .sifData.OLs(iL, jL) = OLs(iL, jL)


                    Next jL
                Next iL
            End If

        End With

    End Sub

    ''' <summary>
    ''' Creates a tile from element row r: it takes a free tile slot, decodes type and style from
    ''' the part number in column 4, sets level, location and height, marks the tile imported and
    ''' placed, and then loads its options. It reads cPanel(0).panelFrameStyle, so
    ''' ImportingPanelFrame must run first.
    ''' </summary>
    Public Sub ImportingElementType(ByVal r As Integer) 'ok at 2/28/2010

        Dim strPartNumber As String
        Dim sTileHeightInfo As String = ""


        strPartNumber = PanelElementData(4, r)

        ' A row with an empty part number creates no tile and takes no index.
        If strPartNumber.Length > 0 Then

            IntcurrentTile = FindAvailableTileIndex()
            ' FindAvailableTileIndex returning 100 is treated as having no free tile; the user is
            ' told and no tile is written.
            If IntcurrentTile = 100 Then
                MsgBox("Run out of index.", MsgBoxStyle.Information, "ProjectPanel for Selrilia - Transit")
                Exit Sub
            End If
            With cTile(IntcurrentTile)
                ' The last two characters of the part number are the height code, and the rest is
                ' the base matched below; for "KEN" followed by two height characters the tile
                ' becomes Fabric, with its height converted from those two characters.
                sTileHeightInfo = strPartNumber.Substring(strPartNumber.Length - 2, 2)

                If sTileHeightInfo = "" Then
                    Exit Sub

                End If
                strPartNumber = strPartNumber.Substring(0, strPartNumber.Length - 2)

                ' Matching is exact and case-sensitive; a base with no Case leaves Type and the
                ' style fields at whatever this tile slot already held.
                Select Case strPartNumber
                    Case "KES"
                        .Type = TLEPAD.TileTypes.Acoustic

                    Case "KESC"
                        .Type = TLEPAD.TileTypes.Acoustic_Corridor

                    Case "KESFS"
                        .Type = TLEPAD.TileTypes.Acoustic_FloorFlush

                    Case "KESFC"
                        .Type = TLEPAD.TileTypes.Acoustic_FloorFlush_Corridor


                    Case "KEN"

                        .Type = TLEPAD.TileTypes.Fabric

                    Case "KENC"

                        .Type = TLEPAD.TileTypes.Fabric_Corridor

                    Case "KENFS"

                        .Type = TLEPAD.TileTypes.Fabric_FloorFlush

                    Case "KENFC"

                        .Type = TLEPAD.TileTypes.Fabric_FloorFlush_Corridor

                    Case "KEWD"

                        .Type = TLEPAD.TileTypes.Wood

                    Case "KEWDC"

                        .Type = TLEPAD.TileTypes.Wood_Corridor

                    Case "KEBFS"

                        .Type = TLEPAD.TileTypes.BaseBoard
                        ' Baseboard bases carry a finish style; power bases carry a power
                        ' configuration, glazed bases a frame style and glazing finish, and
                        ' architectural bases a pattern. Fields a case does not set keep their
                        ' earlier values.
                        .FinishStyle = TLEPAD.TileFinishStyles.F


                    Case "KEBMS"

                        .Type = TLEPAD.TileTypes.BaseBoard
                        .FinishStyle = TLEPAD.TileFinishStyles.M


                    Case "KEBWS"

                        .Type = TLEPAD.TileTypes.BaseBoard
                        .FinishStyle = TLEPAD.TileFinishStyles.W


                    Case "KEBFC"

                        .Type = TLEPAD.TileTypes.BaseBoard_Corridor
                        .FinishStyle = TLEPAD.TileFinishStyles.F


                    Case "KEBMC"

                        .Type = TLEPAD.TileTypes.BaseBoard_Corridor
                        .FinishStyle = TLEPAD.TileFinishStyles.M


                    Case "KEBWC"

                        .Type = TLEPAD.TileTypes.BaseBoard_Corridor
                        .FinishStyle = TLEPAD.TileFinishStyles.W


                    Case "KEC1"

                        .Type = TLEPAD.TileTypes.Acoustic_PowerComm
                        .PowerConfiguration = TLEPAD.PowerConfigurations.Power


                    Case "KEC2"

                        .Type = TLEPAD.TileTypes.Acoustic_PowerComm
                        .PowerConfiguration = TLEPAD.PowerConfigurations.Power_Comm


                    Case "KEC3"

                        .Type = TLEPAD.TileTypes.Acoustic_PowerComm

                        .PowerConfiguration = TLEPAD.PowerConfigurations.Comm

                    Case "KEE1"


                        .Type = TLEPAD.TileTypes.Fabric_PowerComm
                        .PowerConfiguration = TLEPAD.PowerConfigurations.Power

                    Case "KEE2"

                        .Type = TLEPAD.TileTypes.Fabric_PowerComm
                        .PowerConfiguration = TLEPAD.PowerConfigurations.Power_Comm

                    Case "KEE3"

                        .Type = TLEPAD.TileTypes.Fabric_PowerComm
                        .PowerConfiguration = TLEPAD.PowerConfigurations.Comm

                    Case "KEED1"

                        .Type = TLEPAD.TileTypes.Wood_PowerComm
                        .PowerConfiguration = TLEPAD.PowerConfigurations.Power

                    Case "KEED2"

                        .Type = TLEPAD.TileTypes.Wood_PowerComm
                        .PowerConfiguration = TLEPAD.PowerConfigurations.Power_Comm

                    Case "KEED3"

                        .Type = TLEPAD.TileTypes.Wood_PowerComm
                        .PowerConfiguration = TLEPAD.PowerConfigurations.Comm

                    Case "VKEC1"


                        .Type = TLEPAD.TileTypes.International_PowerComm
                        .PowerConfiguration = TLEPAD.PowerConfigurations.Power

                    Case "VKEC2"

                        .Type = TLEPAD.TileTypes.International_PowerComm
                        .PowerConfiguration = TLEPAD.PowerConfigurations.Power_Comm

                    Case "VKEC3"

                        .Type = TLEPAD.TileTypes.International_PowerComm
                        .PowerConfiguration = TLEPAD.PowerConfigurations.Comm


                    Case "KEL"


                        .Type = TLEPAD.TileTypes.Accessory


                    Case "KEW"


                        .Type = TLEPAD.TileTypes.Whiteboard

                    Case "KETS5"

                        .Type = TLEPAD.TileTypes.Glazed
                        .TileFrameStyle = TLEPAD.TileFrameStyles.S
                        .GlazingFinish = TLEPAD.GlazingFinishStyles.Clear


                    Case "KETS6"

                        .Type = TLEPAD.TileTypes.Glazed
                        .TileFrameStyle = TLEPAD.TileFrameStyles.S
                        .GlazingFinish = TLEPAD.GlazingFinishStyles.Frost

                    Case "KETW5"

                        .Type = TLEPAD.TileTypes.Glazed
                        .TileFrameStyle = TLEPAD.TileFrameStyles.W
                        .GlazingFinish = TLEPAD.GlazingFinishStyles.Clear


                    Case "KETW6"

                        .Type = TLEPAD.TileTypes.Glazed
                        .TileFrameStyle = TLEPAD.TileFrameStyles.W
                        .GlazingFinish = TLEPAD.GlazingFinishStyles.Frost


                    Case "KETCW5"

                        .Type = TLEPAD.TileTypes.Glazed_Corridor


                        .GlazingFinish = TLEPAD.GlazingFinishStyles.Clear

                    Case "KETCW6"

                        .Type = TLEPAD.TileTypes.Glazed_Corridor
                        .GlazingFinish = TLEPAD.GlazingFinishStyles.Frost

                    Case "KETDS5"

                        .Type = TLEPAD.TileTypes.Double_Glazed
                        .TileFrameStyle = TLEPAD.TileFrameStyles.S
                        .GlazingFinish = TLEPAD.GlazingFinishStyles.Clear
                    Case "KETDS6"

                        .Type = TLEPAD.TileTypes.Double_Glazed
                        .TileFrameStyle = TLEPAD.TileFrameStyles.S
                        .GlazingFinish = TLEPAD.GlazingFinishStyles.Frost


                    Case "KETDW5"

                        .Type = TLEPAD.TileTypes.Double_Glazed
                        .TileFrameStyle = TLEPAD.TileFrameStyles.W
                        .GlazingFinish = TLEPAD.GlazingFinishStyles.Clear


                    Case "KETDW6"

                        .Type = TLEPAD.TileTypes.Double_Glazed
                        .TileFrameStyle = TLEPAD.TileFrameStyles.W
                        .GlazingFinish = TLEPAD.GlazingFinishStyles.Frost

                    Case "KETDCW6"

                        .Type = TLEPAD.TileTypes.Double_Glazed_Corridor
                        .GlazingFinish = TLEPAD.GlazingFinishStyles.Frost


                    Case "KETDCW5"

                        .Type = TLEPAD.TileTypes.Double_Glazed_Corridor
                        .GlazingFinish = TLEPAD.GlazingFinishStyles.Clear


                    Case "KEGS304"

                        .Type = TLEPAD.TileTypes.Architectural_Glazed
                        .TileFrameStyle = TLEPAD.TileFrameStyles.S
                        .Patterns = TLEPAD.TilePatterns.Louvered

                    Case "KEGS201"

                        .Type = TLEPAD.TileTypes.Architectural_Glazed
                        .TileFrameStyle = TLEPAD.TileFrameStyles.S
                        .Patterns = TLEPAD.TilePatterns.SquareSolo


                    Case "KEGS401"

                        .Type = TLEPAD.TileTypes.Architectural_Glazed
                        .TileFrameStyle = TLEPAD.TileFrameStyles.S
                        .Patterns = TLEPAD.TilePatterns.DotSolo

                    Case "KEGW304"

                        .Type = TLEPAD.TileTypes.Architectural_Glazed
                        .TileFrameStyle = TLEPAD.TileFrameStyles.W
                        .Patterns = TLEPAD.TilePatterns.Louvered


                    Case "KEGW201"

                        .Type = TLEPAD.TileTypes.Architectural_Glazed
                        .TileFrameStyle = TLEPAD.TileFrameStyles.W
                        .Patterns = TLEPAD.TilePatterns.SquareSolo


                    Case "KEGW401"

                        .Type = TLEPAD.TileTypes.Architectural_Glazed
                        .TileFrameStyle = TLEPAD.TileFrameStyles.W
                        .Patterns = TLEPAD.TilePatterns.DotSolo


                    Case "KEGCW304"

                        .Type = TLEPAD.TileTypes.Architectural_Glazed_Corridor

                        .Patterns = TLEPAD.TilePatterns.Louvered

                    Case "KEGCW201"

                        .Type = TLEPAD.TileTypes.Architectural_Glazed_Corridor

                        .Patterns = TLEPAD.TilePatterns.SquareSolo


                    Case "KEGCW401"

                        .Type = TLEPAD.TileTypes.Architectural_Glazed_Corridor

                        .Patterns = TLEPAD.TilePatterns.DotSolo

                    Case "KEGDS304"

                        .Type = TLEPAD.TileTypes.Double_Architectural_Glazed
                        .TileFrameStyle = TLEPAD.TileFrameStyles.S

                        .Patterns = TLEPAD.TilePatterns.Louvered


                    Case "KEGDS201"

                        .Type = TLEPAD.TileTypes.Double_Architectural_Glazed
                        .TileFrameStyle = TLEPAD.TileFrameStyles.S

                        .Patterns = TLEPAD.TilePatterns.SquareSolo


                    Case "KEGDS401", "KEGSD401"

                        .Type = TLEPAD.TileTypes.Double_Architectural_Glazed
                        .TileFrameStyle = TLEPAD.TileFrameStyles.S

                        .Patterns = TLEPAD.TilePatterns.DotSolo

                    Case "KEGDCW304"

                        .Type = TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor

                        .Patterns = TLEPAD.TilePatterns.Louvered

                    Case "KEGDCW201"

                        .Type = TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor

                        .Patterns = TLEPAD.TilePatterns.SquareSolo


                    Case "KEGDCW401"

                        .Type = TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor

                        .Patterns = TLEPAD.TilePatterns.DotSolo


                    Case "KER305"

                        .Type = TLEPAD.TileTypes.Architectural
                        .Patterns = TLEPAD.TilePatterns.LouverSolo
                    Case "KER201"

                        .Type = TLEPAD.TileTypes.Architectural
                        .Patterns = TLEPAD.TilePatterns.SquareSolo
                    Case "KER401"

                        .Type = TLEPAD.TileTypes.Architectural
                        .Patterns = TLEPAD.TilePatterns.DotSolo

                    Case "KER402"

                        .Type = TLEPAD.TileTypes.Architectural
                        .Patterns = TLEPAD.TilePatterns.LargeDot

                    Case "KERC305"

                        .Type = TLEPAD.TileTypes.Architectural_Corridor
                        .Patterns = TLEPAD.TilePatterns.LouverSolo

                    Case "KERC201"

                        .Type = TLEPAD.TileTypes.Architectural_Corridor
                        .Patterns = TLEPAD.TilePatterns.SquareSolo

                    Case "KERC401"

                        .Type = TLEPAD.TileTypes.Architectural_Corridor
                        .Patterns = TLEPAD.TilePatterns.DotSolo

                    Case "KERC402"

                        .Type = TLEPAD.TileTypes.Architectural_Corridor
                        .Patterns = TLEPAD.TilePatterns.LargeDot


                    Case "KERFS305"

                        .Type = TLEPAD.TileTypes.Architectural_FloorFlush
                        .Patterns = TLEPAD.TilePatterns.LouverSolo

                    Case "KERFS201"

                        .Type = TLEPAD.TileTypes.Architectural_FloorFlush
                        .Patterns = TLEPAD.TilePatterns.SquareSolo

                    Case "KERFS401"

                        .Type = TLEPAD.TileTypes.Architectural_FloorFlush
                        .Patterns = TLEPAD.TilePatterns.DotSolo

                    Case "KERFS402"

                        .Type = TLEPAD.TileTypes.Architectural_FloorFlush
                        .Patterns = TLEPAD.TilePatterns.LargeDot

                    Case "KERFC305"

                        .Type = TLEPAD.TileTypes.Architectural_FloorFlush_Corridor
                        .Patterns = TLEPAD.TilePatterns.LouverSolo

                    Case "KERFC201"

                        .Type = TLEPAD.TileTypes.Architectural_FloorFlush_Corridor
                        .Patterns = TLEPAD.TilePatterns.SquareSolo

                    Case "KERFC401"


                        .Type = TLEPAD.TileTypes.Architectural_FloorFlush_Corridor
                        .Patterns = TLEPAD.TilePatterns.DotSolo

                    Case "KERFC402"

                        .Type = TLEPAD.TileTypes.Architectural_FloorFlush_Corridor
                        .Patterns = TLEPAD.TilePatterns.LargeDot

                    Case "KEM"


                        .Type = TLEPAD.TileTypes.Metal

                    Case "KEMC"


                        .Type = TLEPAD.TileTypes.Metal_Corridor

                    Case "KEMFS"


                        .Type = TLEPAD.TileTypes.Metal_FloorFlush

                    Case "KEMFC"

                        .Type = TLEPAD.TileTypes.Metal_FloorFlush_Corridor

                    Case "KEMD1"

                        .Type = TLEPAD.TileTypes.Metal_PowerComm
                        .PowerConfiguration = TLEPAD.PowerConfigurations.Power

                    Case "KEMD2"

                        .Type = TLEPAD.TileTypes.Metal_PowerComm
                        .PowerConfiguration = TLEPAD.PowerConfigurations.Power_Comm

                    Case "KEMD3"

                        .Type = TLEPAD.TileTypes.Metal_PowerComm
                        .PowerConfiguration = TLEPAD.PowerConfigurations.Comm


                End Select
                ' Levels in column 1 are raised by one unless the frame style is X or Y; a level
                ' of "2" becomes 3 on a U frame but stays 2 on an X frame.
                If cPanel(0).panelFrameStyle <> cTLEPanel.PanelFrameStyles.X And cPanel(0).panelFrameStyle <> cTLEPanel.PanelFrameStyles.Y Then
                    .Level = ConvertStrToShort(PanelElementData(1, r)) + 1
                Else
                    .Level = ConvertStrToShort(PanelElementData(1, r))
                End If

                .PanelLocation = ConvertLocation_STR_PL(PanelElementData(2, r))
                ' The height comes from the two-character suffix cut off above, not from any
                ' column of the element row.
                .TileHeight = ConvertTileHeight_STR_TH(sTileHeightInfo)


                ' The tile records its own slot number, and that same slot is passed to
                ' ImportingTypeElementOptions so its options land on this tile.
                .Index = IntcurrentTile
                .Imported = True
                .Placed = True
                ' Options are loaded last, keyed by this element row and the type id in column 6,
                ' after Type and the other fields are set.
                ImportingTypeElementOptions(r, IntcurrentTile, PanelElementData(6, r))


            End With
        End If
    End Sub



End Module
