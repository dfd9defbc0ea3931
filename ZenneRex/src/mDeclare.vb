''' <summary>
''' The state that the builder's classes share: the panels (cPanel(0) the base frame, 1 and 2 its
''' stack-ons), the fifteen tiles, the colour table and the unsaved-changes flag.
''' </summary>
Module mDeclare

    Public cPanel() As cTLE_EuroPanel
    Public cTile() As TLE_EuroPad
    Public cColor As New cACADColor
    Public typeChanged As Boolean

    ''' <summary>
    ''' Sets the builder up as the other parts' StartPB does: the colour table, the three panels
    ''' and the fifteen tiles.
    ''' </summary>
    Public Sub StartPB()
        cColor.SetACADColors()
        ReDim cPanel(2)
        For i As Integer = 0 To 2
            cPanel(i) = New cTLE_EuroPanel
            cPanel(i).Index = i
        Next
        ReDim cTile(14)
        For i As Integer = 0 To 14
            cTile(i) = New TLE_EuroPad
            cTile(i).Index = CShort(i)
        Next
    End Sub

End Module
