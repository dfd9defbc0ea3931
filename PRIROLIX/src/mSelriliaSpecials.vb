Module mSelriliaSpecials
    ''' <summary>
    ''' Declared here for other code to use; nothing in this module reads or writes it.
    ''' </summary>
    Public MakeSpecialItem As cSelriliaSpecials.BeltaraSpecialItems
    ''' <summary>
    ''' When this holds a non-empty value, makeSpecialWidth returns it as is and skips the search of
    ''' tiles, top trim and add-ons.
    ''' </summary>
    Public specialWidth As String
    '************************************************************************************
    '* This function will check addon sub menu items. The below are used to control which
    '* tile or panel object receives the property changes selected from the menu items.
    '*  MakeElementSpecial
    '*  MakeTopTrimSpecial
    '*  makeAddonSpecial
    '*************************************************************************************
    Public Function MakeSpecial() As Boolean
        ' The checks run in a fixed priority order: placed tiles first, then the top trim on panel
        ' 0, then the add-on on the selected panel. The first one that reports a special wins, so
        ' a special tile hides any special trim or add-on.
        If MakeElementSpecial() Then
            MakeSpecial = True
            Exit Function
        End If
        If MakeTopTrimSpecial() Then
            MakeSpecial = True
            Exit Function
        End If
        If MakeAddonSpecial() Then
            MakeSpecial = True
            Exit Function
        End If
        MakeSpecial = False
    End Function
    Public Function MakeElementSpecial() As Boolean
        Dim i As Integer
        ' Scans every tile slot. A tile flagged special but not placed is ignored, so a cleared
        ' tile cannot keep the menu in special mode.
        For i = 0 To UBound(cTile)
            If cTile(i).Placed And cTile(i).Specials.special Then
                'if the first tile is marked as special, then user selected
                MakeElementSpecial = cTile(i).Specials.special
                Exit Function
            End If
        Next i
        MakeElementSpecial = False
    End Function
    Public Function MakeTopTrimSpecial() As Boolean
        With cPanel(0)
            ' The top trim is always read from panel 0. If that panel is hidden, the result is
            ' False even when its trim is marked special.
            If .Visible Then
                MakeTopTrimSpecial = .SpecialTopTrim.special
                Exit Function
            End If
        End With
        MakeTopTrimSpecial = False
    End Function
    Public Function MakeAddonSpecial() As Boolean '* this option affects base panels for special options, especial finished end situations
        ' Follows the currently selected panel, so selectedPanelIndex must index a valid cPanel
        ' entry before this is called.
        With cPanel(selectedPanelIndex)
            If .Visible Then
                MakeAddonSpecial = .Special.special
                Exit Function
            End If
        End With
        MakeAddonSpecial = False
    End Function
    Public Function makeSpecialWidth() As String
        '* first check to see if there are any specials marked on the screen
        '* use the first special
        '* a tile parameter where all tiles share the same width
        If specialWidth = "" Then
            ' Each branch repeats the matching Make*Special test and then reads that item's
            ' sWidth. The same priority applies: tile, then top trim, then add-on.
            If MakeElementSpecial() Then
                Dim i As Integer
                For i = 0 To UBound(cTile)
                    If cTile(i).Placed And cTile(i).Specials.special Then
                        'if the first tile is marked as special, then user selected
                        makeSpecialWidth = cTile(i).Specials.sWidth
                        Exit Function
                    End If
                Next i
            ElseIf MakeTopTrimSpecial() Then
                With cPanel(0)
                    If .Visible Then
                        If .SpecialTopTrim.special Then
                            makeSpecialWidth = .SpecialTopTrim.sWidth
                            Exit Function
                        End If
                    End If
                End With
            ElseIf MakeAddonSpecial() Then
                With cPanel(selectedPanelIndex)
                    If .Visible Then
                        If .Special.special Then
                            makeSpecialWidth = cPanel(selectedPanelIndex).Special.sWidth
                            Exit Function
                        End If
                    End If
                End With
            End If
        Else
            ' A preset width takes precedence over every marked item.
            makeSpecialWidth = specialWidth
            Exit Function
        End If
        ' Reached when nothing is marked special, or when the matching branch found no width to
        ' return. Callers get an empty string rather than Nothing.
        makeSpecialWidth = ""
    End Function
End Module
