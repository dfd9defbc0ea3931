Imports DRANOTRO_Utilities.Enumerations
Module mSelriliaSpecials

    Public MakeSpecialItem As cSelriliaSpecials.BeltaraSpecialItems
    Public specialWidth As String

    ''' <summary>
    ''' The checks run in a fixed priority: placed tiles first, then the top trim, then the selected
    ''' panel. The result is True as soon as one of them reports a special.
    ''' </summary>
    Public Function MakeSpecial() As Boolean
        If MakeElementSpecial() Then Return True
        If MakeTopTrimSpecial() Then Return True
        If MakeAddonSpecial() Then Return True
        Return False
    End Function

    Public Function MakeElementSpecial() As Boolean
        ' Scans all 15 tiles and returns on the first placed one flagged special. If none is
        ' found, the function's default of False is returned.
        For i As Integer = 0 To 14
            If cTile(i).Placed = True And cTile(i).Specials.special Then
                MakeElementSpecial = cTile(i).Specials.special
                Exit Function
            End If
        Next
    End Function

    Public Function MakeTopTrimSpecial() As Boolean
        ' The top trim is carried by cPanel(0), and a hidden top trim counts as not special.
        With cPanel(0)
            If .Visible Then
                MakeTopTrimSpecial = .SpecialTopTrim.special
                Exit Function
            End If
        End With
    End Function

    Public Function MakeAddonSpecial() As Boolean
        ' Only the panel at selectedPanelIndex is checked, not every panel.
        With cPanel(selectedPanelIndex)
            If .Visible Then
                MakeAddonSpecial = .Special.special
                Exit Function
            End If
        End With
    End Function
    ''' <summary>
    ''' A non-empty specialWidth is returned as is. Otherwise the width comes from the first special
    ''' source, in the same order as MakeSpecial, and "" is returned when none is found.
    ''' </summary>
    Public Function makeSpecialWidth() As String
        If specialWidth = "" Then
            'First look for tiles
            If MakeElementSpecial() Then
                For i As Integer = 0 To 14
                    If cTile(i).Placed = True And cTile(i).Specials.special Then
                        Return cTile(i).Specials.sWidth
                    End If
                Next
                'Next look for a toptrim
            ElseIf MakeTopTrimSpecial() Then
                With cPanel(0)
                    If .Visible Then
                        If .SpecialTopTrim.special Then
                            Return .SpecialTopTrim.sWidth
                        End If
                    End If
                End With
                'Finally look for an add on
            ElseIf MakeAddonSpecial() Then
                With cPanel(selectedPanelIndex)
                    If .Visible Then
                        If .Special.special Then
                            Return cPanel(selectedPanelIndex).Special.sWidth
                        End If
                    End If
                End With
            End If
        Else
            Return specialWidth
        End If
        Return ""
    End Function
End Module
