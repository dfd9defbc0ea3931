Imports Xunit
Imports RALNONEX

''' <summary>B21: importing panel types from the sample catalog (catalog.mdb names its database), in each builder.</summary>
Public Class ImportTests

    ''' <summary>Answers the file dialog with this file.</summary>
    Private Shared Function Choose(ByVal file As String) As Action(Of Form)
        Return Sub(d As Form)
                   Dim all As New List(Of Control) From {d}
                   For i As Integer = 0 To Integer.MaxValue
                       If i = all.Count Then Exit For
                       all.AddRange(all(i).Controls.Cast(Of Control))
                   Next
                   all.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = file
                   Answerer.Button(d, "Open").PerformClick()
               End Sub
    End Function

    ''' <summary>Imports the first two types that the import window lists for the project's catalog.mdb; the first is this one.</summary>
    Private Shared Sub ImportTwo(ByVal import As ToolStripMenuItem, ByVal dir As String, ByVal first As String)
        IO.File.WriteAllText(dir & "/catalog.mdb", "")
        Using a As New Answerer(Choose(dir & "/catalog.mdb"),
                                Sub(w As Form)
                                    Dim d As QUALALIN.frmImporting = DirectCast(w, QUALALIN.frmImporting)
                                    Assert.Equal(first, d.lstTypes.Items(0))
                                    d.lstTypes.SetItemChecked(0, True)
                                    d.lstTypes.SetItemChecked(1, True)
                                    d.cmdOK.PerformClick()
                                End Sub)
            import.PerformClick()
        End Using
    End Sub

    ''' <summary>A catalog without types of this product line (catalog code) gets the code's message.</summary>
    Private Shared Sub NoTypeOfThisProduct(ByVal import As ToolStripMenuItem, ByVal dir As String, ByVal code As String)
        CatalogCode = "NONE"
        Using a As New Answerer(Choose(dir & "/catalog.mdb"))
            import.PerformClick()
            Assert.Contains("No panel type found", a.Seen(1))
        End Using
        CatalogCode = code
    End Sub

    <Fact>
    Public Sub RALNONEXImportSavesTheChosenTypesAndOpenShowsOne()
        Dim dir As String = NewProject("I6")
        Dim f As frmPanelBuilder = RALNONEXTests.OpenBuilder()
        ImportTwo(f.mnuImport, dir, "23A - 23"" laminate screen")
        Assert.True(IO.File.Exists(dir & "/43B.pty"))
        Assert.True(IO.File.Exists(dir & "/SIFFILES/3623A.sif"))
        f.lstTypesList.SelectedItem = "23A.pty"
        Run(f, "OpenTypeselected")
        Assert.Equal(cOBRELIAPanel.PanelHeights.PH_23, cPanel(0).pHeight)
        Assert.Equal("LM1", cTile.First(Function(t) t.Placed AndAlso t.Type = RIEPAD.Types.Laminate).sifData.ONs(1, 1))
        NoTypeOfThisProduct(f.mnuImport, dir, "OBRELIA")
        RALNONEXTests.CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub PRIROLIXImportSavesTheChosenTypesAndOpenShowsOne()
        Dim dir As String = NewProject("I4")
        Dim f As PRIROLIX.frmPanelBuilder = PRIROLIXTests.OpenBuilder()
        ImportTwo(f.mnuImport, dir, "36R - 36"" raceway panel, tackable")
        Assert.True(IO.File.Exists(dir & "/42M.pty"))
        Assert.Contains("PN=TPMN4236", IO.File.ReadAllText(dir & "/SIFFILES/3642M.sif"))
        ' 42M's 15" add-on (the add-on table's first row, stacked in slot 1) has no options, and its acoustic tile's
        ' second option is blank: both are flagged incomplete; the add-on counts 15" in the total
        Assert.Contains("OD=INCOMPLETE OPTIONS", IO.File.ReadAllText(dir & "/SIFFILES/3642M.sif"))
        Assert.Contains("_tComplete=False", IO.File.ReadAllText(dir & "/42M.pty"))
        Assert.Contains("TTH=57", IO.File.ReadAllText(dir & "/SIFFILES/3642M.typ"))
        f.lstTypesList.SelectedItem = "42M.pty"
        Run(f, "OpenPanelTypeSelected")
        Assert.Equal(PRIROLIX.cTSTPanel.PanelHeights.PH_42, PRIROLIX.cPanel(0).pHeight)
        Dim tile As PRIROLIX.TSTPAD = PRIROLIX.cTile.First(Function(t) t.Placed AndAlso t.Type = PRIROLIX.TSTPAD.TileTypes.Tackable)
        Assert.Equal({"Tackable tile 15""H", "F2"}, {tile.sifData.PD, tile.sifData.ONs(1, 1)})
        ' a name without .mdb imports nothing, silently
        Using a As New Answerer(Choose(dir & "/42M.pty"))
            f.mnuImport.PerformClick()
            Assert.Equal(1, a.Seen.Count)
        End Using
        NoTypeOfThisProduct(f.mnuImport, dir, "TALNEDOR")
        PRIROLIXTests.CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub LANLADORImportSavesTheChosenTypesAndOpenShowsOne()
        Dim dir As String = NewProject("I1")
        Dim f As LANLADOR.frmPanelBuilder = LANLADORTests.OpenBuilder()
        ImportTwo(f.mnuImport, dir, "36A - 36"" acoustic panel")
        Assert.True(IO.File.Exists(dir & "/36A.pty"))
        Assert.Contains("ON=PT1", IO.File.ReadAllText(dir & "/SIFFILES/3642P.sif"))
        ' 42P's add-on (the add-on table's first row, stacked in slot 1) has no options, so it is flagged incomplete
        Assert.Contains("OD=INCOMPLETE OPTIONS", IO.File.ReadAllText(dir & "/SIFFILES/3642P.sif"))
        f.lstTypesList.SelectedItem = "36A.pty"
        Run(f, "OpenPanelTypeSelected")
        Assert.Equal(LANLADOR.cTOSPanel.PanelHeights.PH_36, LANLADOR.cPanel(0).pHeight)
        Assert.Equal("F1", LANLADOR.cTile.First(Function(t) t.Placed AndAlso t.PanelLocation = LANLADOR.TOSPAD.PanelLocations.PanelInside).sifData.ONs(1, 1))
        ' a file that is no .mdb is passed over; a catalog without types of this product line gets the code's message
        IO.File.WriteAllText(dir & "/catalog.txt", "")
        Using a As New Answerer(Choose(dir & "/catalog.txt"))
            f.mnuImport.PerformClick()
            Assert.Equal(1, a.Seen.Count)
        End Using
        NoTypeOfThisProduct(f.mnuImport, dir, "TOS")
        LANLADORTests.CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub NORLENOImportSavesTheChosenTypesAndOpenShowsOne()
        Dim dir As String = NewProject("I2")
        Dim f As NORLENO.frmPanelBuilder = NORLENOTests.OpenBuilder()
        ImportTwo(f.mnuImport, dir, "36S - 36"" conventional panel")
        Assert.True(IO.File.Exists(dir & "/36U.pty"))
        Assert.Contains("ON=F3", IO.File.ReadAllText(dir & "/SIFFILES/3636U.sif"))
        ' 36U's add-on (the add-on table's first row, stacked in slot 1) has no options, so it is flagged incomplete
        Assert.Contains("OD=INCOMPLETE OPTIONS", IO.File.ReadAllText(dir & "/SIFFILES/3636U.sif"))
        f.lstTypesList.SelectedItem = "36S.pty"
        Run(f, "lstTypesList_DoubleClick", f.lstTypesList, EventArgs.Empty)
        With NORLENO.mDeclare.cPanel(0)
            Assert.Equal("KPWT36xx", .PartNumber)
            Assert.Equal("GR", .sifData.ONs(1, 1))
            Assert.Equal(NORLENO.cTLEPanel.PanelTopTrim.P, .TopTrim)
        End With
        Dim t As NORLENO.TLEPAD = NORLENO.mDeclare.cTile.First(Function(c) c.Placed AndAlso c.PanelLocation = NORLENO.TLEPAD.PanelLocations.PanelOutside)
        Assert.Equal({"KES30xx", "F1", "Fabric"}, {t.PartNumber, t.sifData.ONs(1, 1), t.sifData.OGs(1, 1)})
        ' a file whose name lacks .mdb is not read; a catalog without types of this line gets the code's message
        Using a As New Answerer(Choose(dir & "/36S.pty"))
            f.mnuImport.PerformClick()
            Assert.Equal(1, a.Seen.Count)
        End Using
        NoTypeOfThisProduct(f.mnuImport, dir, "TLE")
        NORLENOTests.CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub QUALALINImportSavesTheChosenTypesAndOpenShowsOne()
        Dim dir As String = NewProject("I5")
        IO.File.WriteAllText(dir & "/catalog.txt", "")
        Dim f As QUALALIN.frmPanelBuilder = QUALALINTests.OpenBuilder()
        ImportTwo(f.mnuImport, dir, "29A - 29"" solid and tackable")
        Assert.True(IO.File.Exists(dir & "/29B.pty"))
        Assert.Contains("ON=LM2", IO.File.ReadAllText(dir & "/SIFFILES/3629B.sif"))
        ' 29B's add-on window (the add-on table's first row, stacked in slot 1) has no options, so it is flagged incomplete
        Assert.Contains("OD=INCOMPLETE OPTIONS", IO.File.ReadAllText(dir & "/SIFFILES/3629B.sif"))
        f.lstTypesList.SelectedItem = "29A.pty"
        Run(f, "OpenPanelTypeSelected")
        Assert.Equal("UNPER29xx", QUALALIN.cPanel(0).PartNumber)
        Assert.Equal("F1", QUALALIN.cTile.First(Function(t) t.Placed AndAlso t.Type = QUALALIN.TDIPAD.TileTypes.TackableL).sifData.ONs(1, 1))
        ' a name without .mdb is passed over
        Using a As New Answerer(Choose(dir & "/catalog.txt"))
            f.mnuImport.PerformClick()
            Assert.Equal(1, a.Seen.Count)
        End Using
        NoTypeOfThisProduct(f.mnuImport, dir, "BELROLIO")
        QUALALINTests.CloseBuilder(f)
    End Sub

End Class
