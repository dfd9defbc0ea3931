Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    '############################################################################################################################################################################################
    '##TYP FUNCTIONS####################################################################################################################
    '############################################################################################################################################################################################
    Private Function TheLevelHeight(ByVal L As Integer) As TDIPAD.TileHeights
        '   TH_NONE, TH_6, TH_7, TH_9, TH_13, TH_15, TH_22, TH_24, TH_28, TH_30, TH_37
        If L = 1 Then
            ' Heights of the filler rows by level. Any level outside 1 to 6 leaves the function's
            ' default value.
            TheLevelHeight = TDIPAD.TileHeights.TH_6
        ElseIf L = 2 Then
            TheLevelHeight = TDIPAD.TileHeights.TH_22
        ElseIf L = 3 Then
            TheLevelHeight = TDIPAD.TileHeights.TH_7
        ElseIf L = 4 Then
            TheLevelHeight = TDIPAD.TileHeights.TH_6
        ElseIf L = 5 Then
            TheLevelHeight = TDIPAD.TileHeights.TH_9
        ElseIf L = 6 Then
            TheLevelHeight = TDIPAD.TileHeights.TH_15
        End If
    End Function
    Private Sub LoadElementTypes()
        Dim I As Integer
        Dim LevelCount As Integer
        ' The panel height sets how many levels are walked. Any other height leaves LevelCount at
        ' 0, so only the stack-on step can add items.
        Select Case cPanel(0).pHeight
            Case cBELROLIOPanel.PanelHeights.PH_29
                LevelCount = 2
            Case cBELROLIOPanel.PanelHeights.PH_42
                LevelCount = 4
            Case cBELROLIOPanel.PanelHeights.PH_51
                LevelCount = 5
            Case cBELROLIOPanel.PanelHeights.PH_66
                LevelCount = 6
        End Select

        For I = 1 To LevelCount
            ' The With block reads the tile at this level's index even when the level is not
            ' allowed. The index must therefore be valid either way.
            With cTile(intTileInside(I))
                If TileOn_InsideLevel(I) Then
                    If boolFoundInside(I) = True Then
                        If .Placed = True Or .Imported = True Then
                            ' Glazed elements are written as a "< >" row with no part number. They
                            ' get no placeholders.
                            If .Type = TDIPAD.TileTypes.SingleGlazed_BK Or .Type = TDIPAD.TileTypes.DoubleGlazed_BK Then
                                Call typeItem.LoadItemType(intTileInside(I), "< >", "None", .VeritcalPosition, CInt(.PanelLocation), .HeightSTR, True, False, False)
                            Else
                                ' Placeholders are added before the element on the inside but
                                ' after it on the outside.
                                Call LoadPlaceHoldItem(intTileInside(I), I)
                                ' The "xx" is removed from the part number. ItemHeight gives the
                                ' element's trimmed height, and the placeholders from
                                ' LoadPlaceHoldItem make up the rest.
                                Call typeItem.LoadItemType(intTileInside(I), Replace(.PartNumber, "xx", ""), ConvertTileType_TT_STR(.Type), .VeritcalPosition, CInt(.PanelLocation), ItemHeight(I, .TileHeight), False, False, .Specials.special)
                            End If
                        End If
                    End If
                Else '                          THE TILE IS NOT ALLOWED ON THE INSIDE ON THIS LEVEL
                    ' Level 1 gets a filler only on flush and convertible panels. Other panel
                    ' types write nothing there.
                    If I = 1 Then
                        If cPanel(0).Type = cBELROLIOPanel.PanelTypes.Flush_Panel_Wall Or cPanel(0).Type = cBELROLIOPanel.PanelTypes.Convertible_Panel_Wall Then
                            ' The position is level minus one, and the location is 1, the inside
                            ' side. Example: level 2 on a flush panel gives position 1 with the
                            ' height string of TH_22.
                            Call typeItem.LoadItemType(intTileInside(I), "~", "None", I - 1, 1, ConvertTileHeight_TH_STR(TheLevelHeight(I)), True, False, False)
                        End If
                    Else
                        If cPanel(0).Type = cBELROLIOPanel.PanelTypes.Flush_Panel_Wall Or cPanel(0).Type = cBELROLIOPanel.PanelTypes.Convertible_Panel_Wall Then
                            Call typeItem.LoadItemType(intTileInside(I), "~", "None", I - 1, 1, ConvertTileHeight_TH_STR(TheLevelHeight(I)), True, False, False)
                        Else
                            ' Other panel types place fillers one level lower. Example: level 3
                            ' gives position 1 with TH_7.
                            Call typeItem.LoadItemType(intTileInside(I), "~", "None", I - 2, 1, ConvertTileHeight_TH_STR(TheLevelHeight(I)), True, False, False)
                        End If
                    End If
                End If

            End With

            With cTile(intTileOutside(I))
                If TileOn_OutsideLevel(I) = True Then
                    If boolFoundOutside(I) = True Then
                        If .Placed = True Or .Imported = True Then
                            Call typeItem.LoadItemType(intTileOutside(I), Replace(.PartNumber, "xx", ""), ConvertTileType_TT_STR(.Type), .VeritcalPosition, CInt(.PanelLocation), ItemHeight(I, .TileHeight), False, False, .Specials.special)
                            Call LoadPlaceHoldItem(intTileOutside(I), I)
                        End If
                    End If
                Else '                          THE TILE IS NOT ALLOWED ON THE OUTSIDE ON THIS LEVEL
                    If I = 1 Then
                        If cPanel(0).Type = cBELROLIOPanel.PanelTypes.Flush_Panel_Wall Or cPanel(0).Type = cBELROLIOPanel.PanelTypes.Convertible_Panel_Wall Then
                            ' Outside fillers mirror the inside rules but use location 0.
                            Call typeItem.LoadItemType(intTileOutside(I), "~", "None", I - 1, 0, ConvertTileHeight_TH_STR(TheLevelHeight(I)), True, False, False)
                        End If
                    Else
                        If cPanel(0).Type = cBELROLIOPanel.PanelTypes.Flush_Panel_Wall Or cPanel(0).Type = cBELROLIOPanel.PanelTypes.Convertible_Panel_Wall Then
                            Call typeItem.LoadItemType(intTileOutside(I), "~", "None", I - 1, 0, ConvertTileHeight_TH_STR(TheLevelHeight(I)), True, False, False)
                        Else
                            Call typeItem.LoadItemType(intTileOutside(I), "~", "None", I - 2, 0, ConvertTileHeight_TH_STR(TheLevelHeight(I)), True, False, False)
                        End If
                    End If
                End If

            End With
        Next
        ' The stacked add-on uses cPanel(1)'s part number without its last two characters. A part
        ' number shorter than two characters would make Substring throw. The add-on goes at
        ' location 2 on the top level.
        If cPanel(0).StackOnCount > 0 Then
            Call typeItem.LoadItemType(1, cPanel(1).PartNumber.Substring(0, cPanel(1).PartNumber.Length - 2), "Panel Add-On", FindTheTopLevel(), 2, cPanel(1).pHeightSTR, False, True, False)
        End If
    End Sub
    ''' <summary>
    ''' Gives one less than the level count: 29 gives 1, 42 gives 3, 51 gives 4, 66 gives 5. Every
    ''' panel type except elevated adds one. So a 42 flush panel puts its add-on at position 4.
    ''' </summary>
    Private Function FindTheTopLevel() As Integer
        Select Case cPanel(0).pHeight
            Case cBELROLIOPanel.PanelHeights.PH_29 : FindTheTopLevel = 1
            Case cBELROLIOPanel.PanelHeights.PH_42 : FindTheTopLevel = 3
            Case cBELROLIOPanel.PanelHeights.PH_51 : FindTheTopLevel = 4
            Case cBELROLIOPanel.PanelHeights.PH_66 : FindTheTopLevel = 5
        End Select
        If cPanel(0).Type <> cBELROLIOPanel.PanelTypes.Elevated_Panel_Wall Then FindTheTopLevel += 1
    End Function
    ''' <summary>
    ''' Reports a tall element at a reduced height, and the placeholder rows make up the difference.
    ''' Examples: TH_37 is 15 + 9 + 6 + 7, TH_30 is 15 + 9 + 6, TH_28 is 22 + 6, TH_24 is 15 + 9.
    ''' TH_22 on level 5 is 9 + 6 + 7, and TH_13 on level 4 is 6 + 7.
    ''' </summary>
    Private Function ItemHeight(ByVal Level As Integer, ByVal H As TDIPAD.TileHeights) As String
        Select Case H
            Case TDIPAD.TileHeights.TH_13 : If Level = 4 Then ItemHeight = "6" Else ItemHeight = ConvertTileHeight_TH_STR(H) 'THIS MAKES A 7 PLACE HOLD BELOW
            ' TH_15 keeps its full height only on level 6. On any other level it is reported as 9.
            Case TDIPAD.TileHeights.TH_15 : If Level = 6 Then ItemHeight = "15" Else ItemHeight = "9" 'THIS MAKES A 6 PLACE HOLD BELOW
            Case TDIPAD.TileHeights.TH_22 : If Level = 5 Then ItemHeight = "9" Else ItemHeight = "22"
            Case TDIPAD.TileHeights.TH_24 : ItemHeight = "15" 'THIS MAKES A 9 PLACE HOLD BELOW
            Case TDIPAD.TileHeights.TH_28 : ItemHeight = "22" 'THIS MAKES A 6 PLACE HOLD BELOW
            Case TDIPAD.TileHeights.TH_30 : ItemHeight = "15" 'THIS MAKES A 9 AND A 6 PLACE HOLD BELOW
            Case TDIPAD.TileHeights.TH_37 : ItemHeight = "15" 'THIS MAKES A 9 AND A 6 AND A 7 PLACE HOLD BELOW
            Case Else : ItemHeight = ConvertTileHeight_TH_STR(H)
        End Select
    End Function
    ''' <summary>
    ''' LevelCount receives the current level I, not the panel's level count. Each placeholder sits
    ''' one, two or three positions below the element's VeritcalPosition and keeps its
    ''' PanelLocation.
    ''' </summary>
    Private Sub LoadPlaceHoldItem(ByVal index As Integer, ByVal LevelCount As Integer)
        'THIS ROUTINE ADDS SAVE ITEMS TO THE TYP FILE SO THAT THEY CAN BE DETECTED WHEN THE SPECIAL FOR THE WIDTH IS MADE
        With cTile(index)
            ' Each branch matches one height on one level. Any other pair adds no placeholder.
            If .TileHeight = TDIPAD.TileHeights.TH_13 And LevelCount = 4 Then
                Call typeItem.LoadItemType(index, "^", "Above Element", CInt(.VeritcalPosition - 1), CInt(.PanelLocation), "7", True, False, False)
            ElseIf .TileHeight = TDIPAD.TileHeights.TH_15 And LevelCount = 5 Then
                Call typeItem.LoadItemType(index, "^", "Above Element", CInt(.VeritcalPosition - 1), CInt(.PanelLocation), "6", True, False, False)
            ElseIf .TileHeight = TDIPAD.TileHeights.TH_22 And LevelCount = 5 Then
                Call typeItem.LoadItemType(index, "^", "Above Element", CInt(.VeritcalPosition - 1), CInt(.PanelLocation), "6", True, False, False)
                ' Two placeholders for a 22 on level 5: a 6 one step down and a 7 two steps down.
                ' This matches the "9" that ItemHeight reports there.
                Call typeItem.LoadItemType(index, "^", "Above Element", CInt(.VeritcalPosition - 2), CInt(.PanelLocation), "7", True, False, False)
            ElseIf .TileHeight = TDIPAD.TileHeights.TH_24 And LevelCount = 6 Then
                Call typeItem.LoadItemType(index, "^", "Above Element", CInt(.VeritcalPosition - 1), CInt(.PanelLocation), "9", True, False, False)
            ElseIf .TileHeight = TDIPAD.TileHeights.TH_28 And LevelCount = 2 Then
                Call typeItem.LoadItemType(index, "^", "Above Element", CInt(.VeritcalPosition - 1), CInt(.PanelLocation), "6", True, False, False)
            ElseIf .TileHeight = TDIPAD.TileHeights.TH_30 And LevelCount = 6 Then
                Call typeItem.LoadItemType(index, "^", "Above Element", CInt(.VeritcalPosition - 1), CInt(.PanelLocation), "9", True, False, False)
                Call typeItem.LoadItemType(index, "^", "Above Element", CInt(.VeritcalPosition - 2), CInt(.PanelLocation), "6", True, False, False)
            ElseIf .TileHeight = TDIPAD.TileHeights.TH_37 And LevelCount = 6 Then
                Call typeItem.LoadItemType(index, "^", "Above Element", CInt(.VeritcalPosition - 1), CInt(.PanelLocation), "9", True, False, False)
                Call typeItem.LoadItemType(index, "^", "Above Element", CInt(.VeritcalPosition - 2), CInt(.PanelLocation), "6", True, False, False)
                Call typeItem.LoadItemType(index, "^", "Above Element", CInt(.VeritcalPosition - 3), CInt(.PanelLocation), "7", True, False, False)
            End If
        End With
    End Sub
    ''' <summary>
    ''' Builds the name &lt;filepath&gt;\&lt;width&gt;&lt;strPanelTypeName&gt;&lt;fileType&gt; for
    ''' the widths 24, 30, 36, 42, 48, 54 and 60. It deletes each existing file only when
    ''' ReplaceExistingFile is set. It returns the last name built.
    ''' </summary>
    Private Function KillExistingFile(ByVal filepath As String, ByVal fileType As String) As String 'DELETES EXISTING FILE OF SELECTED TYPE
        KillExistingFile = filepath
        Dim I As Integer
        ' The special width is read before the loop even when no special is being made.
        Dim SpecialString As String = mSelriliaSpecials.makeSpecialWidth
        For I = 24 To 60 Step 6
            KillExistingFile = filepath & "\" & CStr(I) & strPanelTypeName & fileType
            If System.IO.File.Exists(KillExistingFile) And ReplaceExistingFile = True Then Kill(KillExistingFile) 'DELETE OLD .TYP FILES
        Next
        ' When a special is made, its file is deleted too. The returned name is then the special
        ' path rather than the width-60 path.
        If mSelriliaSpecials.MakeSpecial = True Then
            KillExistingFile = filepath & "\" & SpecialString & strPanelTypeName & fileType
            If System.IO.File.Exists(KillExistingFile) And ReplaceExistingFile = True Then Kill(KillExistingFile) 'DELETE OLD PAD FILES

        End If
    End Function
    Private Function Save_TYP(ByVal filePath As String) As Boolean
        Dim strPN As String = ""
        ' One file number is reserved for the whole save and closed after each width is written.
        Dim filenum As Integer = FreeFile() 'GET NEXT FREE FILE NUMBER
        Try

            ' Old files are deleted before anything is built. The returned name is used directly
            ' only for the special save.
            strPN = KillExistingFile(filePath, ".typ") 'DELETES EXISTING FILE OF SELECTED TYPE
            ' The item count is reset and the serial counter taken from FindSLCounter before
            ' loading. This happens each time Save_TYP runs.
            typeItem.itemTypeCount = -1
            typeItem.SLCounter = typeItem.FindSLCounter
            Call LoadElementTypes()
            ' The list is built and sorted once, then written unchanged for every width.
            typeItem.SortItemTypeStructure()

            If mSelriliaSpecials.MakeSpecial = True Then
                ' CInt on the special width throws if it is not numeric. The Catch then reports
                ' the error and returns False. The special file is written under catalog code
                ' "SPC".
                Save_TYP = Save_TYP_Parts(filenum, strPN, CInt(mSelriliaSpecials.makeSpecialWidth), "SPC")
                FileClose(filenum)
            Else

                For I As Integer = 24 To 60 Step 6
                    ' Only widths that WidthOK accepts get a file. If none are accepted, Save_TYP
                    ' keeps its default False.
                    If WidthOK(I) = True Then
                        strPN = filePath & "\" & CStr(I) & strPanelTypeName & ".typ"
                        ' The result is that of the last width written, not of all of them.
                        Save_TYP = Save_TYP_Parts(filenum, strPN, I, CatalogCode)
                    End If
                    ' The file is closed on every width, even one that was skipped.
                    FileClose(filenum)
                Next
            End If

        Catch ex As Exception
            ' On any error the file number is closed and the full exception text is shown.
            FileClose(filenum)
            MsgBox(ex.Message & Chr(13) & ex.ToString, MsgBoxStyle.Information, "Save TYP File")
            Return False
        End Try

    End Function


End Class
