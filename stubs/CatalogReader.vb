' Stand-in for catalogreaderdll.dll's CatalogReader: looks the part number up in the catalog
' database (MariaDB: the Items of the catalog code, with their Finishes) and writes what it finds
' into the first output file in the lines that mReadCatalog's parsers read: PN= and PD= for the
' part, then for each finish in order a group header (G0=, G1= ...) where a group starts (Level 0)
' and PO= with the option's OG=, ON=, OD= and OL=. A part number the catalog lacks leaves the file
' empty. The catalog database is also the one the .mdb import reads (cXpressPanelTypeData).
Imports MySqlConnector

Public Module CatalogReaderDll

    ''' <summary>
    ''' The catalog server, user, password and database: the CATALOG_DB environment variable, else
    ''' the local default (the sample catalog that stubs/catalog.sql loads).
    ''' </summary>
    Public Function CatalogServer() As String
        Return If(Environment.GetEnvironmentVariable("CATALOG_DB"), "Server=localhost;User ID=panelbuilder;Password=panelbuilder;Database=catalog")
    End Function

    Public Function CatalogReader(ByVal pM As String, ByVal pP As String, ByVal pT1 As String, ByVal pT2 As String, ByVal pT3 As String, ByVal pT4 As String, ByVal pT5 As String, ByVal pZ As String, ByVal pX As String, ByVal pY As String, ByVal bF As Boolean, ByVal bS As Boolean, ByVal pI As String, ByVal nPID As Integer, ByVal bPO As Boolean, ByVal chCallSeelctMfg As String, ByVal chCallSelectPartNum As String) As Long
        Dim sql As String = "SELECT Items.Description, Finishes.GroupDescr, Finishes.Code, Finishes.Description, Finishes.Upcharge, Finishes.Level " & _
            "FROM (Catalogs INNER JOIN Items ON Catalogs.ID = Items.CatalogID) LEFT JOIN Finishes ON Items.ID = Finishes.Link_ID " & _
            "WHERE Catalogs.Code = @code AND Items.PN = @pn ORDER BY Finishes.Order, Finishes.Level"
        Dim groups, options As Integer
        Using conn As New MySqlConnection(CatalogServer()), cmd As New MySqlCommand(sql, conn), w As New IO.StreamWriter(pX)
            cmd.Parameters.AddWithValue("@code", pM)
            cmd.Parameters.AddWithValue("@pn", pP)
            conn.Open()
            Using r As MySqlDataReader = cmd.ExecuteReader()
                While r.Read()
                    If options = 0 Then
                        w.WriteLine("PN=" & pP)
                        w.WriteLine("PD=" & r(0).ToString())
                    End If
                    If Not r.IsDBNull(2) Then
                        If r.GetInt32(5) = 0 Then
                            w.WriteLine("G" & groups & "=" & r(1).ToString())
                            groups += 1
                        End If
                        options += 1
                        w.WriteLine("PO=" & options)
                        w.WriteLine("OG=" & r(1).ToString())
                        w.WriteLine("ON=" & r(2).ToString())
                        w.WriteLine("OD=" & r(3).ToString())
                        w.WriteLine("OL=" & r(4).ToString())
                    End If
                End While
            End Using
        End Using
        Return 0
    End Function

End Module
