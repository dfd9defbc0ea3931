''' <summary>
''' Copies the rows of an imported panel type (read by cXpressPanelTypeData) into cPanel and cTile.
''' </summary>
Module mXpressPanelTypeData

    ''' <summary>The number of rows in the named table of the last import, 0 when there is none.</summary>
    Public Function tableRows(ByVal tableName As String) As Integer
        If dsTypes Is Nothing OrElse Not dsTypes.Tables.Contains(tableName) Then Return 0
        Return dsTypes.Tables(tableName).Rows.Count
    End Function

    Public Sub ImportingPanelFrame(ByVal index As Integer)
    End Sub

    Public Sub ImportingPanelFrameOptions(ByVal index As Integer)
    End Sub

    Public Sub ImportingToptrimOptions(ByVal index As Integer)
    End Sub

    Public Sub ImportingElementType(ByVal index As Integer)
    End Sub

End Module
