''' <summary>
''' Runs parameterized catalog queries against the Access file and fills named tables into one
''' shared DataSet. Each Get method returns that same DataSet, so it holds every table filled so
''' far.
''' </summary>
Public Class cXpressPanelTypeData

    ' A class to submit data to the created config file template.
    ' Supports data for a config file for cSIF.XML
    'IMPORTANT to note: The child table must have a link id field the same as the parent ID found
    '       in the parent table

    Private mDataPath As String
    ''' <summary>
    ''' Created in the constructor, then closed, disposed and replaced with a new connection in the
    ''' Finally block of every Get method.
    ''' </summary>
    Private conn As System.Data.OleDb.OleDbConnection
    ''' <summary>
    ''' Shared by all Get methods. Filling a table name that already exists adds rows to it rather
    ''' than replacing them, so repeated calls accumulate rows.
    ''' </summary>
    Private ds As New System.Data.DataSet

    ''' <summary>
    ''' Points to the most recently constructed instance.
    ''' </summary>
    Public Shared DataModule As cXpressPanelTypeData
    Public Sub New(ByVal sDatapath As String)
        mDataPath = sDatapath
        DataModule = Me
        conn = GetConnection()
    End Sub
    ''' <summary>
    ''' Uses the Jet 4.0 OLE DB provider with the given path as the data source.
    ''' </summary>
    Private Function GetConnection() As System.Data.OleDb.OleDbConnection
        Return New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & mDataPath)
    End Function

    ''' <summary>
    ''' Delegates to the overload, passing the CatalogCode value.
    ''' </summary>
    Public Function GetTypes() As DataSet
        Return GetTypes(CatalogCode)
    End Function
    ''' <summary>
    ''' Returns the type header rows of one catalogue, sorted by name, into the table Types. Types
    ''' whose BaseHeight is 6, 15 or 30 are left out.
    ''' </summary>
    Public Function GetTypes(ByVal CateCode As String) As DataSet
        Try
            Dim sql As String = "SELECT TypeHeaders.Name, TypeHeaders.Description, TypeHeaders.Type, " & _
                    "TypeHeaders.BaseHeight FROM Catalogs INNER JOIN TypeHeaders ON Catalogs.ID = " & _
                    "TypeHeaders.CatalogID WHERE (((TypeHeaders.BaseHeight)<>6 And (TypeHeaders.BaseHeight)<>15 " & _
                    "And (TypeHeaders.BaseHeight)<>30) AND ((Catalogs.Code)=@code))  ORDER BY TypeHeaders.Name"
            Dim da As New System.Data.OleDb.OleDbDataAdapter(sql, conn)
            da.SelectCommand.Parameters.Add("@code", System.Data.OleDb.OleDbType.Char)
            da.SelectCommand.Parameters("@code").Value = CateCode
            Try
                ' Fill opens the connection if it is closed and closes it again afterwards.
                da.Fill(ds, "Types")
            Finally
                da.Dispose()
            End Try
            Return ds
        Finally
            ' Runs whether or not the query succeeded, so conn is closed and disposed after every
            ' call.
            conn.Close()
            conn.Dispose()
            conn = GetConnection()
        End Try
    End Function
    ''' <summary>
    ''' Joins items to their finishes by Link_ID for one catalogue, skipping Type 0 items and
    ''' heights 6, 15 and 30. Items.Description is returned twice, the second time as PD to match
    ''' the PD column of the type-element queries. Rows are grouped per item and ordered by finish
    ''' Order and then Level.
    ''' </summary>
    Public Function GetPanelFrameOptions(ByVal CatCode As String) As DataSet
        Try
            Dim sql As String = "SELECT Items.PanelTypeName, Finishes.Code, Finishes.Description, Finishes.Upcharge, " & _
                "Items.Width, Finishes.Order, Finishes.GroupDescr, Items.Description, Items.Description AS PD, " & _
                "Finishes.Level FROM Catalogs INNER JOIN (Items INNER JOIN Finishes ON Items.ID = " & _
                "Finishes.Link_ID) ON Catalogs.ID = Items.CatalogID WHERE (((Items.Type)<>0) AND ((Catalogs.Code)=" & _
                "@CatCode) AND ((Items.Height)<>6 And (Items.Height)<>15 And (Items.Height)<>30)) " & _
                "ORDER BY Items.PanelTypeName, Items.ID, Finishes.Order, Finishes.Level"
            Dim da As New System.Data.OleDb.OleDbDataAdapter(sql, conn)
            da.SelectCommand.Parameters.Add("@CatCode", System.Data.OleDb.OleDbType.Char)
            da.SelectCommand.Parameters("@CatCode").Value = CatCode
            Try
                da.Fill(ds, "PanelFrameOptions")
            Finally
                da.Dispose()
            End Try
            Return ds
        Finally
            conn.Close()
            conn.Dispose()
            conn = GetConnection()
        End Try

    End Function
    ''' <summary>
    ''' Returns the type-element rows whose PN equals ST or SQR in the given catalogue, with the
    ''' type name and PD, into the table Toptrim.
    ''' </summary>
    Public Function GetTopTrim(ByVal ST As String, _
    ByVal SQR As String, ByVal CatCode As String) As DataSet

        Try
            Dim sql As String = "SELECT TypeHeaders.Name, TypeElements.PN, TypeElements.PD FROM Catalogs" & _
                " INNER JOIN (TypeHeaders INNER JOIN TypeElements ON TypeHeaders.ID = TypeElements.TypeID) ON " & _
                "Catalogs.ID = TypeHeaders.CatalogID " & _
                "WHERE (((TypeElements.PN)=@ST Or (TypeElements.PN)=@SQR) AND ((Catalogs.Code)=@CatCode))"
            Dim da As New System.Data.OleDb.OleDbDataAdapter(sql, conn)
            ' OLE DB binds parameters by position, not by name, so each Add must follow the order
            ' in which the placeholders appear in the SQL.
            da.SelectCommand.Parameters.Add("@ST", System.Data.OleDb.OleDbType.Char)
            da.SelectCommand.Parameters("@ST").Value = ST
            da.SelectCommand.Parameters.Add("@SQR", System.Data.OleDb.OleDbType.Char)
            da.SelectCommand.Parameters("@SQR").Value = SQR
            da.SelectCommand.Parameters.Add("@CatCode", System.Data.OleDb.OleDbType.Char)
            da.SelectCommand.Parameters("@CatCode").Value = CatCode
            Try
                da.Fill(ds, "Toptrim")
            Finally
                da.Dispose()
            End Try
            Return ds
        Finally
            conn.Close()
            conn.Dispose()
            conn = GetConnection()
        End Try

    End Function
    ''' <summary>
    ''' Uses the same element filter as GetTopTrim, inner-joined to TypeElemFinishes by Link_ID, so
    ''' an element without finishes yields no row. Rows are ordered by type name, element ID, finish
    ''' Order and Level.
    ''' </summary>
    Public Function GetTopTrimOptions(ByVal ST As String, ByVal SQR As String, ByVal CatCode As String) As DataSet
        Try
            Dim sql As String = "SELECT TypeHeaders.Name, TypeElements.PN, TypeElemFinishes.Order, " & _
              "TypeElemFinishes.Code, TypeElemFinishes.Description, TypeElemFinishes.GroupDescr, " & _
              "TypeElemFinishes.Upcharge, TypeElements.PD, TypeElemFinishes.Level FROM " & _
              "Catalogs INNER JOIN (TypeHeaders INNER JOIN (TypeElements INNER JOIN TypeElemFinishes ON " & _
              "TypeElements.ID = TypeElemFinishes.Link_ID) ON TypeHeaders.ID = TypeElements.TypeID) ON " & _
              "Catalogs.ID = TypeHeaders.CatalogID WHERE(((TypeElements.PN) = @ST Or (TypeElements.PN) = @SQR) " & _
              "And ((Catalogs.Code) =@CatCode)) ORDER BY TypeHeaders.Name, TypeElements.ID, " & _
              "TypeElemFinishes.Order, TypeElemFinishes.Level"
            Dim da As New System.Data.OleDb.OleDbDataAdapter(sql, conn)
            da.SelectCommand.Parameters.Add("@ST", System.Data.OleDb.OleDbType.Char)
            da.SelectCommand.Parameters("@ST").Value = ST
            da.SelectCommand.Parameters.Add("@SQR", System.Data.OleDb.OleDbType.Char)
            da.SelectCommand.Parameters("@SQR").Value = SQR
            da.SelectCommand.Parameters.Add("@CatCode", System.Data.OleDb.OleDbType.Char)
            da.SelectCommand.Parameters("@CatCode").Value = CatCode
            Try
                da.Fill(ds, "ToptrimOptions")
            Finally
                da.Dispose()
            End Try
            Return ds
        Finally
            conn.Close()
            conn.Dispose()
            conn = GetConnection()
        End Try

    End Function

    ''' <summary>
    ''' Lists the elements of every type in the catalogue except those whose PN equals any of the
    ''' six given part numbers, ordered by type name, element Order and Side. Elements whose PN is
    ''' NULL also drop out, because a comparison with NULL is never true.
    ''' </summary>
    Public Function GetTypeElements(ByVal TR As String, ByVal TRS As String, _
    ByVal PlaceHold0 As String, ByVal placeHold1 As String, ByVal placeHold2 As String, _
    ByVal placeHold3 As String, ByVal CatCode As String) As DataSet
        Try
            Dim sql As String = "SELECT TypeHeaders.Name, TypeElements.Order, TypeElements.Side, " & _
               "TypeElements.Height, TypeElements.PN, TypeElements.PD, TypeElements.ID AS ElementID " & _
               "FROM Catalogs INNER JOIN (TypeHeaders INNER JOIN TypeElements ON TypeHeaders.ID = " & _
               "TypeElements.TypeID) ON Catalogs.ID = TypeHeaders.CatalogID WHERE (((TypeElements.PN)<>@TR" & _
               " And (TypeElements.PN)<>@TRS And (TypeElements.PN)<>@placeHold0 And (TypeElements.PN)" & _
               "<>@placeHold1 And (TypeElements.PN)<>@placeHold2 And (TypeElements.PN)<>@placeHold3) AND " & _
               "((Catalogs.Code)=@CatCode)) ORDER BY TypeHeaders.Name, TypeElements.Order, " & _
               "TypeElements.Side"
            Dim da As New System.Data.OleDb.OleDbDataAdapter(sql, conn)
            ' All seven parameters are bound by position, in the same order as their placeholders
            ' in the SQL.
            da.SelectCommand.Parameters.Add("@TR", System.Data.OleDb.OleDbType.Char)
            da.SelectCommand.Parameters("@TR").Value = TR
            da.SelectCommand.Parameters.Add("@TRS", System.Data.OleDb.OleDbType.Char)
            da.SelectCommand.Parameters("@TRS").Value = TRS
            da.SelectCommand.Parameters.Add("@placeHold0", System.Data.OleDb.OleDbType.Char)
            da.SelectCommand.Parameters("@placeHold0").Value = PlaceHold0
            da.SelectCommand.Parameters.Add("@placeHold1", System.Data.OleDb.OleDbType.Char)
            da.SelectCommand.Parameters("@placeHold1").Value = placeHold1
            da.SelectCommand.Parameters.Add("@placeHold2", System.Data.OleDb.OleDbType.Char)
            da.SelectCommand.Parameters("@placeHold2").Value = placeHold2
            da.SelectCommand.Parameters.Add("@placeHold3", System.Data.OleDb.OleDbType.Char)
            da.SelectCommand.Parameters("@placeHold3").Value = placeHold3
            da.SelectCommand.Parameters.Add("@CatCode", System.Data.OleDb.OleDbType.Char)
            da.SelectCommand.Parameters("@CatCode").Value = CatCode
            Try
                da.Fill(ds, "TypeElements")
            Finally
                da.Dispose()
            End Try
            Return ds
        Finally
            conn.Close()
            conn.Dispose()
            conn = GetConnection()
        End Try

    End Function

    ''' <summary>
    ''' Returns finish rows for the same element set as GetTypeElements, inner-joined so that
    ''' elements without finishes are absent. Rows carry ElementID, the same column GetTypeElements
    ''' returns, and are sorted by type name, element ID, finish order and level.
    ''' </summary>
    Public Function GetTypeElementOptions(ByVal TR As String, ByVal TRS As String, _
    ByVal PlaceHold0 As String, ByVal placeHold1 As String, ByVal placeHold2 As String, _
    ByVal placeHold3 As String, ByVal CatCode As String) As DataSet
        Try
            Dim sql As String = "SELECT TypeHeaders.Name, TypeElements.PN, " & _
            "TypeElemFinishes.Order AS OptionOrder, TypeElemFinishes.Code, TypeElemFinishes.Description," & _
            " TypeElemFinishes.GroupDescr, TypeElemFinishes.Upcharge, TypeElements.ID AS ElementID, " & _
            "TypeElements.PD, TypeElemFinishes.Level FROM " & _
            "Catalogs INNER JOIN (TypeHeaders INNER JOIN (TypeElements INNER JOIN " & _
            "TypeElemFinishes ON TypeElements.ID = TypeElemFinishes.Link_ID) ON TypeHeaders.ID = " & _
            "TypeElements.TypeID) ON Catalogs.ID = TypeHeaders.CatalogID WHERE(((TypeElements.PN) <> @TR" & _
            " And (TypeElements.PN) <> @TRS And (TypeElements.PN) <> @placeHold0 And (TypeElements.PN)" & _
            " <> @placeHold1 And (TypeElements.PN) <> @placeHold2 And (TypeElements.PN) <> @placeHold3) " & _
            "And ((Catalogs.Code) =@CatCode )) ORDER BY TypeHeaders.Name, " & _
            "TypeElements.ID, TypeElemFinishes.Order, TypeElements.Order, " & _
            "TypeElements.Side, TypeElemFinishes.Level"

            Dim da As New System.Data.OleDb.OleDbDataAdapter(sql, conn)
            ' As in GetTypeElements, the Add order must match the placeholder order, because
            ' binding is positional.
            da.SelectCommand.Parameters.Add("@TR", System.Data.OleDb.OleDbType.Char)
            da.SelectCommand.Parameters("@TR").Value = TR
            da.SelectCommand.Parameters.Add("@TRS", System.Data.OleDb.OleDbType.Char)
            da.SelectCommand.Parameters("@TRS").Value = TRS
            da.SelectCommand.Parameters.Add("@placeHold0", System.Data.OleDb.OleDbType.Char)
            da.SelectCommand.Parameters("@placeHold0").Value = PlaceHold0
            da.SelectCommand.Parameters.Add("@placeHold1", System.Data.OleDb.OleDbType.Char)
            da.SelectCommand.Parameters("@placeHold1").Value = placeHold1
            da.SelectCommand.Parameters.Add("@placeHold2", System.Data.OleDb.OleDbType.Char)
            da.SelectCommand.Parameters("@placeHold2").Value = placeHold2
            da.SelectCommand.Parameters.Add("@placeHold3", System.Data.OleDb.OleDbType.Char)
            da.SelectCommand.Parameters("@placeHold3").Value = placeHold3
            da.SelectCommand.Parameters.Add("@CatCode", System.Data.OleDb.OleDbType.Char)
            da.SelectCommand.Parameters("@CatCode").Value = CatCode
            Try
                da.Fill(ds, "TypeElementOptions")
            Finally
                da.Dispose()
            End Try
            Return ds
        Finally
            conn.Close()
            conn.Dispose()
            conn = GetConnection()
        End Try

    End Function

End Class 'End class cXpressPanelTypeData
