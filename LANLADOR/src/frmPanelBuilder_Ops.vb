Option Strict On
Option Explicit On

Imports LANLADOR.TOSPAD
Imports TOSPNL

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region " Save .Typ file to disk "


    ''' <summary>
    ''' Gives the height written for an empty level L, counted from 1 at the bottom: level 1 is
    ''' always TH_26 and level 2 always TH_6, while higher levels depend on the base type and height
    ''' and on which add-on panel is shown; when no branch matches, the function ends without Return
    ''' and yields the enum's zero value.
    ''' </summary>
    Private Function TheLevelHeight(ByVal L As Integer) As TileHeights
        If L = 1 Then Return TileHeights.TH_26

        If L = 2 Then Return TileHeights.TH_6

        ' For a 36" base the third level sits on add-on 1 and is 15 only when that add-on is 15"
        ' tall, otherwise 6; a Power_Panel maps its base height, e.g. PH_60 gives TH_24; Modular
        ' and Super panels always give 15.
        If L = 3 Then
            ' Return info with a base.
            If cPanel(0).pHeight = cTOSPanel.PanelHeights.PH_36 Then
                If Insidepanel(1).Visible Then
                    If cPanel(1).pHeight = cTOSPanel.PanelHeights.PH_15 Then
                        Return TileHeights.TH_15
                    Else
                        Return TileHeights.TH_6
                    End If
                End If

            ElseIf cPanel(0).Type = cTOSPanel.PanelTypes.Power_Panel Then
                Select Case cPanel(0).pHeight
                    Case Is = cTOSPanel.PanelHeights.PH_42
                        Return TileHeights.TH_6
                    Case Is = cTOSPanel.PanelHeights.PH_51
                        Return TileHeights.TH_15
                    Case Is = cTOSPanel.PanelHeights.PH_60
                        Return TileHeights.TH_24
                    Case Is = cTOSPanel.PanelHeights.PH_66
                        Return TileHeights.TH_30
                    Case Is = cTOSPanel.PanelHeights.PH_72
                        Return TileHeights.TH_36
                    Case Is = cTOSPanel.PanelHeights.PH_81
                        Return TileHeights.TH_45
                End Select
            ElseIf cPanel(0).Type = cTOSPanel.PanelTypes.Modular_Power_Panel Or cPanel(0).Type = cTOSPanel.PanelTypes.Super_Panel Then
                Return TileHeights.TH_15
            End If
        ElseIf L = 4 Then
            If cPanel(0).Type = cTOSPanel.PanelTypes.Power_Panel Then
                If Insidepanel(1).Visible Then
                    If cPanel(1).pHeight = cTOSPanel.PanelHeights.PH_15 Then
                        Return TileHeights.TH_15
                    Else
                        Return TileHeights.TH_6
                    End If
                End If
            ElseIf cPanel(0).Type = cTOSPanel.PanelTypes.Modular_Power_Panel Or cPanel(0).Type = cTOSPanel.PanelTypes.Super_Panel Then
                If Insidepanel(1).Visible Then
                    If cPanel(1).pHeight = cTOSPanel.PanelHeights.PH_15 Then
                        Return TileHeights.TH_15
                    Else
                        Return TileHeights.TH_6
                    End If
                Else
                    Return TileHeights.TH_15
                End If
            End If
        ElseIf L = 5 Then
            If cPanel(0).Type = cTOSPanel.PanelTypes.Power_Panel Then
                If Insidepanel(2).Visible Then
                    If cPanel(2).pHeight = cTOSPanel.PanelHeights.PH_15 Then
                        Return TileHeights.TH_15
                    Else
                        Return TileHeights.TH_6
                    End If
                End If
            ElseIf cPanel(0).Type = cTOSPanel.PanelTypes.Modular_Power_Panel Or cPanel(0).Type = cTOSPanel.PanelTypes.Super_Panel Then
                If Insidepanel(1).Visible Then
                    If cPanel(1).pHeight = cTOSPanel.PanelHeights.PH_15 Then
                        Return TileHeights.TH_15
                    Else
                        Return TileHeights.TH_6
                    End If
                Else
                    Return TileHeights.TH_15
                End If
            End If
        ElseIf L = 6 Then
            If cPanel(0).Type = cTOSPanel.PanelTypes.Power_Panel Then
                If Insidepanel(3).Visible Then
                    If cPanel(3).pHeight = cTOSPanel.PanelHeights.PH_15 Then
                        Return TileHeights.TH_15
                    Else
                        Return TileHeights.TH_6
                    End If
                End If
            ElseIf cPanel(0).Type = cTOSPanel.PanelTypes.Modular_Power_Panel Or cPanel(0).Type = cTOSPanel.PanelTypes.Super_Panel Then
                If Insidepanel(2).Visible Then
                    If cPanel(2).pHeight = cTOSPanel.PanelHeights.PH_15 Then
                        Return TileHeights.TH_15
                    Else
                        Return TileHeights.TH_6
                    End If
                ElseIf Insidepanel(1).Visible Then
                    If cPanel(1).pHeight = cTOSPanel.PanelHeights.PH_15 Then
                        Return TileHeights.TH_15
                    Else
                        Return TileHeights.TH_6
                    End If
                End If
            End If
        End If

    End Function

    ''' <summary>
    ''' Adds "^" filler rows at the positions just under a tall tile's VeritcalPosition so its extra
    ''' levels are not left empty: a 30" tile gets one 15" row, a 45" tile two, and a 32" acoustic
    ''' base one 26" row; e.g. a 45" board at position 4 adds rows at 3 and 2.
    ''' </summary>
    Private Sub LoadPlaceHoldItem(ByVal index As Integer)
        Dim X As Integer
        With cTile(index)
            ' Place a place holder in Type
            If .TileHeight = TileHeights.TH_30 Then
                ' On a Power_Panel base, 30" and 45" tiles get no filler rows, matching
                ' ItemHeight, which does not split them there.
                If cPanel(0).Type <> cTOSPanel.PanelTypes.Power_Panel Then
                    typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "15", True, False, False)
                End If
            ElseIf .TileHeight = TileHeights.TH_45 Then
                If cPanel(0).Type <> cTOSPanel.PanelTypes.Power_Panel Then
                    For X = 1 To 2
                        typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - X, .PanelLocation, "15", True, False, False)
                    Next
                End If
            ElseIf .TileHeight = TileHeights.TH_32 Then
                If .Type = TileTypes.Acoustic_Base Or .Type = TileTypes.Acoustic_Base_Square Then
                    typeItem.LoadItemType(index, "^", "Above Element", .VeritcalPosition - 1, .PanelLocation, "26", True, False, False)
                End If
            End If
        End With
    End Sub
    ''' <summary>
    ''' Returns the height text recorded for a tile, split so it adds up with the filler rows: a 45"
    ''' whiteboard on a non-Power base records "15" plus two 15" fillers, and a 32" acoustic base
    ''' records "6" plus a 26" filler.
    ''' </summary>
    Private Function ItemHeight(ByVal TileIndex As Integer) As String
        With cTile(TileIndex)
            If .Type = TileTypes.Whiteboard Or .Type = TileTypes.Special Then
                ' Don't display 30" tack boards and 45" tack boards as 30" or 45" boards
                If cPanel(0).Type <> cTOSPanel.PanelTypes.Power_Panel Then
                    If .TileHeight = TileHeights.TH_30 Or .TileHeight = TileHeights.TH_45 Then
                        Return "15"
                    Else
                        Return .HeightSTR
                    End If
                Else
                    Return .HeightSTR
                End If
            ElseIf .Type = TileTypes.Acoustic_Base Or .Type = TileTypes.Acoustic_Base_Square Then
                ' Don't display 32" baseboard as the actual 32" board
                If .TileHeight = TileHeights.TH_32 Then
                    Return "6"
                Else
                    Return .HeightSTR
                End If
            Else
                Return .HeightSTR
            End If
        End With
        ' Not reached: every branch above returns a value.
        Return ""
    End Function
    ''' <summary>
    ''' Level of add-on A is the base's top level plus the number of visible panels among 1..A; e.g.
    ''' a 51" Modular base (2) with add-ons 1 and 2 visible gives 4 for A = 2.
    ''' </summary>
    Private Function FindAddOnTopLevel(ByVal A As Integer) As Integer
        Dim X As Integer
        FindAddOnTopLevel = FindBaseTopLevel()
        For X = 1 To A
            If cPanel(X).Visible Then FindAddOnTopLevel += 1
        Next
    End Function
    ''' <summary>
    ''' Heights not listed, such as a Modular PH_60, or a base of any other type, give 0 because the
    ''' function ends without Return; for a Power_Panel, heights above 96 and below 114 match no
    ''' case and also give 0.
    ''' </summary>
    Private Function FindBaseTopLevel() As Integer
        Select Case cPanel(0).Type
            Case cTOSPanel.PanelTypes.Modular_Power_Panel, cTOSPanel.PanelTypes.Super_Panel
                Select Case cPanel(0).pHeight
                    Case cTOSPanel.PanelHeights.PH_36
                        Return 1
                    Case cTOSPanel.PanelHeights.PH_42, cTOSPanel.PanelHeights.PH_51
                        Return 2
                    Case cTOSPanel.PanelHeights.PH_66, cTOSPanel.PanelHeights.PH_72
                        Return 3
                    Case cTOSPanel.PanelHeights.PH_81
                        Return 4
                End Select
            Case cTOSPanel.PanelTypes.Power_Panel
                Select Case cPanel(0).pHeight
                    Case Is <= cTOSPanel.PanelHeights.PH_36
                        Return 1
                    Case Is >= cTOSPanel.PanelHeights.PH_42
                        Return 2
                End Select
        End Select
    End Function
    ''' <summary>
    ''' Counts the levels, writes an inside (location 1) and outside (location 0) entry for each
    ''' one, then appends one entry per visible add-on panel.
    ''' </summary>
    Private Sub LoadElementTypes()
        Dim X As Integer

        ' Holds the number of levels to walk, not a flag; e.g. a 51" Modular base with two visible
        ' add-ons gives 3 + 2 = 5.
        Dim boolOffSet As Integer

        Select Case cPanel(0).Type
            Case cTOSPanel.PanelTypes.Power_Panel
                If cPanel(0).pHeight <= 96 Then
                    boolOffSet = 2
                Else
                    ' a power panel taller than 96
                    boolOffSet = 3
                End If
            Case cTOSPanel.PanelTypes.Modular_Power_Panel, cTOSPanel.PanelTypes.Super_Panel
                ' Heights not listed here, such as PH_60, leave the count at 0, so only
                ' visible add-ons add levels.
                Select Case cPanel(0).pHeight
                    Case cTOSPanel.PanelHeights.PH_36
                        boolOffSet = 2
                    Case cTOSPanel.PanelHeights.PH_42, cTOSPanel.PanelHeights.PH_51
                        boolOffSet = 3
                    Case cTOSPanel.PanelHeights.PH_66, cTOSPanel.PanelHeights.PH_72
                        boolOffSet = 4
                    Case cTOSPanel.PanelHeights.PH_81
                        boolOffSet = 5
                End Select
        End Select

        For X = 1 To 4
            ' Find the outside bases an increment Y_Offset
            If Outsidepanel(X).Visible Then boolOffSet += 1
        Next

        ' An empty level is written as a "~" row at zero-based position X - 1 with the height from
        ' TheLevelHeight.
        For X = 1 To boolOffSet
            ' Starting from the bottom level of the panel working up under the outer panel.
            ' Work the outsides and inside of each level.
            If TileOn_InsideLevel(X) Then
                ' A level marked as holding a tile but with no found index writes nothing on that
                ' side.
                If boolFoundInside(X) Then
                    With cTile(intTileInside(X))
                        ' Tiles neither placed nor imported are left out of the file.
                        If .Placed Or .Imported Then
                            ' Glazed and open backs are written as a "< >" row with their own full
                            ' height and no part number, and get no filler rows.
                            If .Type = TileTypes.Glazed_Back Or .Type = TileTypes.Architectural_Glazed_Back Or .Type = TileTypes.Open_Back Then
                                typeItem.LoadItemType(intTileInside(X), "< >", "None", .VeritcalPosition, .PanelLocation, .HeightSTR, True, False, False)
                            Else
                                Call LoadPlaceHoldItem(intTileInside(X))

                                ' The special width text is stripped from the part number so the
                                ' same entry fits every width file, and ItemHeight gives the split
                                ' height.
                                typeItem.LoadItemType(intTileInside(X), Replace(.PartNumber, cTile(intTileInside(X)).Specials.sWidth, ""), ConvertTileType_TT_STR(.Type), .VeritcalPosition, .PanelLocation, ItemHeight(intTileInside(X)), False, False, .Specials.special)

                            End If
                        End If
                    End With
                End If
            Else
                ' No tile exists
                typeItem.LoadItemType(intTileInside(X), "~", "None", X - 1, 1, ConvertTileHeight_TH_STR(TheLevelHeight(X)), True, False, False)
            End If
            ' The outside side follows the inside rules except that it has no "< >" case for
            ' glazed or open backs.
            If TileOn_OutsideLevel(X) Then
                If boolFoundOutside(X) Then
                    With cTile(intTileOutside(X))
                        If .Placed Or .Imported Then
                            Call LoadPlaceHoldItem(intTileOutside(X))
                            typeItem.LoadItemType(intTileOutside(X), Replace(.PartNumber, cTile(intTileOutside(X)).Specials.sWidth, ""), ConvertTileType_TT_STR(.Type), .VeritcalPosition, .PanelLocation, ItemHeight(intTileOutside(X)), False, False, .Specials.special)

                        End If
                    End With
                End If
            Else
                ' No tile exists
                typeItem.LoadItemType(intTileOutside(X), "~", "None", X - 1, 0, ConvertTileHeight_TH_STR(TheLevelHeight(X)), True, False, False)
            End If

        Next
        ' With no base the add-on loop starts at panel 2 and skips panel 1.
        Dim intWhereToStart As Integer
        If cPanel(0).Type = cTOSPanel.PanelTypes.PT_None Then
            ' with no base start at the thrid lines down for the outer panel
            intWhereToStart = 2
        Else
            ' loading the inner shelf where the x offset = -1
            intWhereToStart = 1
        End If
        ' now list out the cap rail, inner panel and outer panel
        ' Cycle through each panel to add to the .typ this for the Add Ons
        For X = intWhereToStart To 4
            ' Add-ons go in column 2 at the level from FindAddOnTopLevel, with the last two
            ' characters of the part number dropped; a part number shorter than two characters
            ' throws, and Save_TYP's Catch handles it.
            If Outsidepanel(X).Visible Then
                ' Loading the add on pannels porceeds with a Ypos = 2, Xpos = 2 these are like tiles places in postions (2,2) for add on panels
                typeItem.LoadItemType(X, cPanel(X).PartNumber.Substring(0, cPanel(X).PartNumber.Length - 2), "Panel Add-On", FindAddOnTopLevel(X), 2, cPanel(X).pHeightSTR, False, True, cPanel(X).Special.special)
            End If
        Next

    End Sub

    ''' <summary>
    ''' Returns the result of the last Save_TYP_Parts call; if no width passes WidthOK it returns
    ''' False, and any exception shows a message and returns False.
    ''' </summary>
    Private Function Save_TYP(ByVal filePath As String) As Boolean
        Dim typeFilePath As String = ""

        Dim filNum As Integer
        ' One file number is reused for every width file and closed after each write.
        filNum = FreeFile()
        Try
            ' Main routine for saving files

            typeFilePath = KillExistingFile(filePath, ".typ")

            ' need to clear out the array to make sure the header has the right number of items with each type
            typeItem.itemTypeCount = -1
            ' The count is reset before loading so each type's header total covers only this save,
            ' and sorting runs only after every item is loaded.
            typeItem.SLCounter = typeItem.FindSLCounter()
            Call LoadElementTypes()
            typeItem.SortItemTypeStructure()

            ' A special width produces a single file, written with the "SPC" code to the path
            ' returned by KillExistingFile.
            If MakeSpecial() Then
                Save_TYP = Save_TYP_Parts(filNum, typeFilePath, CInt(makeSpecialWidth()), "SPC")
                FileClose(filNum)
            Else
                ' Tries the widths 24, 30, 36, 42, 48, 54 and 60 and names each file as the
                ' folder, the width and strPanelTypeName, e.g. "36" plus the name plus ".typ".
                For X As Integer = 24 To 60 Step 6
                    If WidthOK(X) Then
                        typeFilePath = filePath & "\" & X & strPanelTypeName & ".typ"
                        Save_TYP = Save_TYP_Parts(filNum, typeFilePath, X, CatalogCode)
                    End If
                    ' Runs for every candidate width, including ones WidthOK rejected.
                    FileClose(filNum)
                Next
            End If

        Catch ex As Exception
            ' Closes the file number before reporting so a failed write does not leave it open.
            FileClose(filNum)
            MsgBox(ex.Message & vbCr & ex.ToString, MsgBoxStyle.Information, "Save TYP File")
            Return False
        End Try

    End Function
#End Region

End Class
