Imports MySqlConnector

Public Class cXpressPanelTypeData

    Private mDataPath As String
    Private WithEvents conn As MySqlConnection
    ''' <summary>
    ''' Every query fills a differently named table into this same DataSet and returns it. Callers
    ''' therefore receive the shared instance, and each call adds a table alongside those from
    ''' earlier calls. Calling the same method twice fills the same named table again, adding the
    ''' new rows to the ones already there.
    ''' </summary>
    Private ds As New DataSet()
    ''' <summary>
    ''' The constructor assigns this, so it refers to the most recently constructed instance.
    ''' </summary>
    Public Shared DataModule As cXpressPanelTypeData

    ''' <summary>
    ''' The path is stored before GetConnection runs, because GetConnection names the database
    ''' after it.
    ''' </summary>
    Sub New(ByVal sDatapath As String)
        mDataPath = sDatapath
        ' Publishing the instance here lets code elsewhere reach the catalog queries without
        ' holding a reference; constructing a second instance replaces the first.
        DataModule = Me
        ' The connection is only built here, not opened. The adapter's Fill opens a closed
        ' connection itself and returns it to the closed state when done.
        conn = GetConnection()
    End Sub

    ''' <summary>
    ''' The catalog server (CatalogServer, a setting) and the database named after the chosen .mdb
    ''' file: ".../catalog.mdb" reads the database catalog.
    ''' </summary>
    Private Function GetConnection() As MySqlConnection
        Dim b As New MySqlConnectionStringBuilder(CatalogServer())
        b.Database = IO.Path.GetFileNameWithoutExtension(mDataPath)
        Return New MySqlConnection(b.ConnectionString)
    End Function

    ''' <summary>
    ''' Every Get method disposes conn when it is done; a new connection takes its place, so the
    ''' next query still has one.
    ''' </summary>
    Private Sub conn_Disposed(ByVal sender As Object, ByVal e As EventArgs) Handles conn.Disposed
        conn = GetConnection()
    End Sub

    Public Function GetPanelTypes() As DataSet
        ' Uses the catalog code held in CatalogCode, so the result depends on that value
        ' at the moment of the call.
        Return GetPanelTypes(CatalogCode)
    End Function

    Public Function GetPanelTypes(ByVal CateCode As String) As DataSet
        Try
            ' Selects every header of the catalog whose Type is not 11, sorted by Name. The column
            ' list includes BaseHeight and TotalHeight for each header.
            Dim sql As String = "SELECT TypeHeaders.Name, TypeHeaders.Description, TypeHeaders.Type, TypeHeaders.BaseHeight ,TypeHeaders.TotalHeight FROM Catalogs INNER JOIN TypeHeaders ON Catalogs.ID = TypeHeaders.CatalogID WHERE (TypeHeaders.Type)<>11 AND ((Catalogs.Code)=@code)  ORDER BY TypeHeaders.Name"
            Dim da As New MySqlDataAdapter(sql, conn)
            da.SelectCommand.Parameters.Add("@code", MySqlDbType.String)
            da.SelectCommand.Parameters("@code").Value = CateCode
            Try
                ' Rows land in the "panelTypes" table of the shared DataSet. The method returns
                ' that DataSet, not a new one.
                da.Fill(ds, "panelTypes")
            Finally
                da.Dispose()
            End Try
        Finally
            ' This block runs even when Fill throws, so the connection field is closed and
            ' disposed at the end of every call, whether it succeeds or fails.
            conn.Close()
            conn.Dispose()
        End Try
        Return ds
    End Function

    Public Function GetAddOnPanels(ByVal CatCode As String) As DataSet
        Try
            ' Keeps Side 2 elements except those of Height 4; GetTopTrim keeps exactly the Height
            ' 4 ones, so the two methods split the Side 2 elements with no overlap. Rows are
            ' ordered by header name, then by height within each header.
            Dim sql As String = "SELECT TypeHeaders.Name, TypeElements.PN, " _
                                    & "TypeElements.Height, TypeElements.Order " _
            & "FROM (Catalogs INNER JOIN TypeHeaders ON Catalogs.ID = TypeHeaders.CatalogID) INNER JOIN TypeElements ON TypeHeaders.ID = TypeElements.TypeID " _
            & "WHERE (((TypeElements.Height)<>4) AND ((TypeElements.Side)=2) AND ((Catalogs.Code)=@CatCode)) " _
            & "ORDER BY TypeHeaders.Name, TypeElements.Height"
            Dim da As New MySqlDataAdapter(sql, conn)
            da.SelectCommand.Parameters.Add("@CatCode", MySqlDbType.String)
            da.SelectCommand.Parameters("@CatCode").Value = CatCode
            Try
                da.Fill(ds, "AddOnPanels")
            Finally
                da.Dispose()
            End Try
        Finally
            conn.Close()
            conn.Dispose()
        End Try
        Return ds
    End Function

    Public Function GetAddOnPanelOptions(ByVal CatCode As String) As DataSet
        Try
            ' Uses the same element filter as GetAddOnPanels, joined to each element's finish
            ' rows, so an element appears once per finish. Elements with no finishes drop out
            ' because of the inner join. ON is quoted because it is a SQL keyword; the aliases
            ' ON, OD, OG and OL carry the finish Code, Description, GroupDescr and Upcharge.
            Dim sql As String = "SELECT TypeHeaders.Name, TypeElements.PN, " _
                                    & "TypeElemFinishes.Order AS `Option Order`, TypeElemFinishes.Code AS `ON`, TypeElemFinishes.Description AS OD, " _
                                    & "TypeElemFinishes.GroupDescr AS OG, TypeElemFinishes.Upcharge AS OL, TypeElements.PD, " _
                                    & "TypeElements.Order AS `VT Order`, TypeElemFinishes.Level " _
            & "FROM (Catalogs INNER JOIN TypeHeaders ON Catalogs.ID = TypeHeaders.CatalogID) INNER JOIN (TypeElements INNER JOIN TypeElemFinishes ON TypeElements.ID = TypeElemFinishes.Link_ID) " _
                & "ON TypeHeaders.ID = TypeElements.TypeID " _
            & "WHERE (((TypeElements.Side)=2) AND ((Catalogs.Code)=@CatCode) AND ((TypeElements.Height)<>4)) " _
            & "ORDER BY TypeHeaders.Name, TypeElements.ID, TypeElemFinishes.Level"
            Dim da As New MySqlDataAdapter(sql, conn)
            da.SelectCommand.Parameters.Add("@CatCode", MySqlDbType.String)
            da.SelectCommand.Parameters("@CatCode").Value = CatCode
            Try
                da.Fill(ds, "AddOnPanelOptions")
            Finally
                da.Dispose()
            End Try
        Finally
            conn.Close()
            conn.Dispose()
        End Try
        Return ds
    End Function

    Public Function GetPanelFrameOptions(ByVal CatCode As String) As DataSet
        Try
            ' Reads Items rather than TypeHeaders and keeps items whose Type is neither 0 nor 11,
            ' one row per finish. The ORDER BY keeps each item's finishes together, in Order and
            ' then Level sequence.
            Dim sql As String = "SELECT Items.PanelTypeName, " _
                                & "Finishes.Code AS `ON`, Finishes.Description AS OD, Finishes.Upcharge AS OL, Finishes.Order, " _
                                & "Finishes.GroupDescr AS OG, Items.Description AS PD, Finishes.Level " _
                        & "FROM (Catalogs INNER JOIN Items ON Catalogs.ID = Items.CatalogID) INNER JOIN Finishes ON Items.ID = Finishes.Link_ID " _
                        & "WHERE (((Items.Type)<>0 And (Items.Type)<>11) AND ((Catalogs.Code)=@CatCode)) " _
                        & "ORDER BY Items.PanelTypeName, Items.ID, Finishes.Order, Finishes.Level"
            Dim da As New MySqlDataAdapter(sql, conn)
            da.SelectCommand.Parameters.Add("@CatCode", MySqlDbType.String)
            da.SelectCommand.Parameters("@CatCode").Value = CatCode
            Try
                da.Fill(ds, "PanelFrameOptions")
            Finally
                da.Dispose()
            End Try
        Finally
            conn.Close()
            conn.Dispose()
        End Try
        Return ds
    End Function
    Public Function GetTopTrim(ByVal CatCode As String) As DataSet
        Try
            ' Returns one row per Side 2 element of Height 4 in the catalog, carrying its header
            ' name, PN and PD.
            Dim sql As String = "SELECT TypeHeaders.Name, TypeElements.PN, TypeElements.PD " _
                                & "FROM Catalogs INNER JOIN (TypeHeaders INNER JOIN TypeElements ON TypeHeaders.ID = TypeElements.TypeID) ON Catalogs.ID = TypeHeaders.CatalogID " _
                                & "WHERE (((TypeElements.Side)=2) AND ((Catalogs.Code)=@CatCode) AND ((TypeElements.Height)=4)) " _
                                & "ORDER BY TypeHeaders.Name"
            Dim da As New MySqlDataAdapter(sql, conn)
            da.SelectCommand.Parameters.Add("@CatCode", MySqlDbType.String)
            da.SelectCommand.Parameters("@CatCode").Value = CatCode
            Try
                da.Fill(ds, "Toptrim")
            Finally
                da.Dispose()
            End Try
        Finally
            conn.Close()
            conn.Dispose()
        End Try
        Return ds
    End Function
    Public Function GetTopTrimOptions(ByVal CatCode As String) As DataSet
        Try
            ' Selects finishes of the same Height 4 elements that GetTopTrim returns. It does not
            ' use the ON, OD, OG and OL aliases that the add-on option query uses, so its result
            ' columns are not named the same way.
            Dim sql As String = "SELECT TypeHeaders.Name, TypeElements.PN, TypeElemFinishes.Order, TypeElemFinishes.Code, " _
                                    & "TypeElemFinishes.Description, TypeElemFinishes.GroupDescr, TypeElemFinishes.Upcharge, TypeElements.PD, TypeElemFinishes.Level " _
            & "FROM (Catalogs INNER JOIN TypeHeaders ON Catalogs.ID = TypeHeaders.CatalogID) INNER JOIN (TypeElements INNER JOIN TypeElemFinishes ON TypeElements.ID = TypeElemFinishes.Link_ID) " _
                                & "ON TypeHeaders.ID = TypeElements.TypeID " _
            & "WHERE (((TypeElements.Side)=2) AND ((Catalogs.Code)=@CatCode) AND ((TypeElements.Height)=4)) " _
            & "ORDER BY TypeHeaders.Name, TypeElements.ID, TypeElemFinishes.Order, TypeElemFinishes.Level"
            Dim da As New MySqlDataAdapter(sql, conn)
            da.SelectCommand.Parameters.Add("@CatCode", MySqlDbType.String)
            da.SelectCommand.Parameters("@CatCode").Value = CatCode
            Try
                da.Fill(ds, "ToptrimOptions")
            Finally
                da.Dispose()
            End Try
        Finally
            conn.Close()
            conn.Dispose()
        End Try
        Return ds
    End Function

    ''' <summary>
    ''' The four placeHold values are part numbers to leave out: any element whose PN equals one of
    ''' them is excluded. Passing the same part number in more than one slot only repeats a
    ''' condition.
    ''' </summary>
    Public Function GetTypeElements(ByVal PlaceHold0 As String, ByVal placeHold1 As String, ByVal placeHold2 As String, ByVal placeHold3 As String, ByVal CatCode As String) As DataSet
        Try
            ' Besides the part number exclusions, this keeps only elements whose Side is not 2 and
            ' drops headers whose BaseHeight is 15 or 6. Because the tests are <> comparisons, an
            ' element with a Null PN fails them and is left out as well.
            Dim sql As String = "SELECT TypeHeaders.Name, TypeElements.Order, TypeElements.Side, TypeElements.Height, " _
                                & "TypeElements.PN, TypeElements.PD, TypeElements.ID AS ElementID " _
                                & "FROM (Catalogs INNER JOIN TypeHeaders ON Catalogs.ID = TypeHeaders.CatalogID) INNER JOIN TypeElements ON TypeHeaders.ID = TypeElements.TypeID " _
                                & "WHERE (((TypeElements.Side)<>2) AND ((TypeElements.PN)<>@PlaceHold0 And (TypeElements.PN)<>@placeHold1 And (TypeElements.PN)<>@placeHold2 And (TypeElements.PN)<>@placeHold3) AND ((Catalogs.Code)=@CatCode) AND ((TypeHeaders.BaseHeight)<>15 And (TypeHeaders.BaseHeight)<>6)) " _
                                & "ORDER BY TypeHeaders.Name, TypeElements.Order, TypeElements.Side"
            Dim da As New MySqlDataAdapter(sql, conn)
            da.SelectCommand.Parameters.Add("@placeHold0", MySqlDbType.String)
            da.SelectCommand.Parameters("@placeHold0").Value = PlaceHold0
            da.SelectCommand.Parameters.Add("@placeHold1", MySqlDbType.String)
            da.SelectCommand.Parameters("@placeHold1").Value = placeHold1
            da.SelectCommand.Parameters.Add("@placeHold2", MySqlDbType.String)
            da.SelectCommand.Parameters("@placeHold2").Value = placeHold2
            da.SelectCommand.Parameters.Add("@placeHold3", MySqlDbType.String)
            da.SelectCommand.Parameters("@placeHold3").Value = placeHold3
            da.SelectCommand.Parameters.Add("@CatCode", MySqlDbType.String)
            da.SelectCommand.Parameters("@CatCode").Value = CatCode
            Try
                da.Fill(ds, "TypeElements")
            Finally
                da.Dispose()
            End Try
        Finally
            conn.Close()
            conn.Dispose()
        End Try
        Return ds
    End Function

    Public Function GetTypeElementOptions(ByVal PlaceHold0 As String, ByVal placeHold1 As String, ByVal placeHold2 As String, ByVal placeHold3 As String, ByVal CatCode As String) As DataSet
        Try
            ' Works like GetTypeElements but joins each element to its finishes, giving one row
            ' per element finish. TypeElements.ID is selected twice, once under the alias
            ' ElementID. The last two ORDER BY keys only break ties left by the earlier ones.
            Dim sql As String = "SELECT TypeHeaders.Name, TypeElements.ID, TypeElements.PN, " _
                                & "TypeElemFinishes.Order AS OptionOrder, TypeElemFinishes.Code AS `ON`, TypeElemFinishes.Description AS OD, TypeElemFinishes.GroupDescr AS OG, TypeElemFinishes.Upcharge AS OL, " _
                & "TypeElements.ID AS ElementID, TypeElements.PD, TypeElemFinishes.Level " _
            & "FROM (Catalogs INNER JOIN TypeHeaders ON Catalogs.ID = TypeHeaders.CatalogID) INNER JOIN (TypeElements INNER JOIN TypeElemFinishes ON TypeElements.ID = TypeElemFinishes.Link_ID) " _
                                & "ON TypeHeaders.ID = TypeElements.TypeID " _
                & "WHERE (((TypeElements.PN)<>@placeHold0 And " _
                                & "(TypeElements.PN)<>@placeHold1 And " _
                                & "(TypeElements.PN)<>@placeHold2 And " _
                                & "(TypeElements.PN)<>@placeHold3) AND ((TypeElements.Side)<>2) AND ((Catalogs.Code)=@CatCode)) " _
                & "ORDER BY TypeHeaders.Name, TypeElements.ID, TypeElemFinishes.Order, TypeElemFinishes.Level, TypeElements.Order, TypeElements.Side"
            Dim da As New MySqlDataAdapter(sql, conn)
            da.SelectCommand.Parameters.Add("@placeHold0", MySqlDbType.String)
            da.SelectCommand.Parameters("@placeHold0").Value = PlaceHold0
            da.SelectCommand.Parameters.Add("@placeHold1", MySqlDbType.String)
            da.SelectCommand.Parameters("@placeHold1").Value = placeHold1
            da.SelectCommand.Parameters.Add("@placeHold2", MySqlDbType.String)
            da.SelectCommand.Parameters("@placeHold2").Value = placeHold2
            da.SelectCommand.Parameters.Add("@placeHold3", MySqlDbType.String)
            da.SelectCommand.Parameters("@placeHold3").Value = placeHold3
            da.SelectCommand.Parameters.Add("@CatCode", MySqlDbType.String)
            da.SelectCommand.Parameters("@CatCode").Value = CatCode
            Try
                da.Fill(ds, "TypeElementOptions")
            Finally
                da.Dispose()
            End Try
        Finally
            conn.Close()
            conn.Dispose()
        End Try
        Return ds
    End Function

End Class
