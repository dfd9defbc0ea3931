''' <summary>
''' Copies the rows of an imported panel type (read by cXpressPanelTypeData) into cPanel and cTile.
''' </summary>
Module mXPressPanelTypeData

    ''' <summary>The number of rows in the named table of the last import, 0 when there is none.</summary>
    Public Function tableRows(ByVal tableName As String) As Integer
        If dsPanelTypes Is Nothing OrElse Not dsPanelTypes.Tables.Contains(tableName) Then Return 0
        Return dsPanelTypes.Tables(tableName).Rows.Count
    End Function

    Public Sub ImportingPanelFrame(ByVal index As Integer)
    End Sub

    Public Sub ImportingPanelFrameOptions(ByVal index As Integer)
    End Sub

    Public Sub ImportingToptrimOptions(ByVal index As Integer)
    End Sub

    Public Sub ImportingElementType(ByVal index As Integer)
    End Sub

    Public Sub ImportingAddOnPanelOptions(ByVal index As Integer, ByVal row As Integer)
    End Sub

End Module
