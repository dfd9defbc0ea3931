''' <summary>
''' The builder's helpers that work on this line's tiles and globals: the status bar text and
''' icon, the placeholder options of a tile without catalog options, and the fabric colour legend.
''' (The part-number, bitmap, delete, list and tooltip helpers are RALNONEX's mComm.)
''' </summary>
Module mPanelBuilder

    ''' <summary>Shows the text and the icon (Button_Default when none) in the first item of the bar.</summary>
    Public Sub Status_Text_Icon(ByVal StatusBar As StatusStrip, ByVal txt As String, Optional ByVal imgName As Image = Nothing)
        With StatusBar.Items(0)
            .Text = txt
            If imgName Is Nothing Then
                .Image = My.Resources.Button_Default
            Else : .Image = imgName
            End If
        End With
    End Sub

    ''' <summary>
    ''' Gives the tile one option "??" "INCOMPLETE OPTIONS" at index 1 (the tile's description as
    ''' its PD) and marks it incomplete, as IncompleteOptions does for a frame.
    ''' </summary>
    Public Sub IncompleteOptions_Tile(ByVal Index As Integer)
        With cTile(Index)
            .TileON_Counter = 1
            .GTable_Counter = 1
            .sifData.PD = TileOptionDescriptionToolTip(Index, .HeightSTR, "36")
            ReDim .TileON_Level(1) : ReDim .sifData.ONs(1, 1) : ReDim .sifData.ODs(1, 1) : ReDim .sifData.OGs(1, 1) : ReDim .sifData.OLs(1, 1)
            .TileON_Level(1) = 1
            .sifData.ONs(1, 1) = "??" : .sifData.ODs(1, 1) = "INCOMPLETE OPTIONS" : .sifData.OGs(1, 1) = "" : .sifData.OLs(1, 1) = ""
            .Complete = False
        End With
    End Sub

    ''' <summary>ColorText(1) to (10) as name=ColorN pairs, a comma before the sixth.</summary>
    Public Function FabricColorLegend() As String
        Dim tmpFabric As String = ""
        For i As Integer = 1 To 10
            If i > 1 Then tmpFabric = tmpFabric & If(i = 6, ",", "    ")
            tmpFabric = tmpFabric & ColorText(i) & "=Color" & i
        Next
        Return tmpFabric
    End Function

End Module
