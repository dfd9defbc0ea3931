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

    ''' <summary>Answers the import window: it lists two types, this one first, and both are imported.</summary>
    Private Shared Function ImportTwo(ByVal first As String) As Action(Of Form)
        Return Sub(w As Form)
                   Dim d As QUALALIN.frmImporting = DirectCast(w, QUALALIN.frmImporting)
                   Assert.Equal({first, 2}, {d.lstTypes.Items(0), d.lstTypes.Items.Count})
                   d.lstTypes.SetItemChecked(0, True)
                   d.lstTypes.SetItemChecked(1, True)
                   d.cmdOK.PerformClick()
               End Sub
    End Function

    <Fact>
    Public Sub RALNONEXImportSavesTheChosenTypesAndOpenShowsOne()
        Dim dir As String = NewProject("I6")
        IO.File.WriteAllText(dir & "/catalog.mdb", "")
        Dim f As frmPanelBuilder = RALNONEXTests.OpenBuilder()
        Using a As New Answerer(Choose(dir & "/catalog.mdb"), ImportTwo("23A - 23"" laminate screen"))
            f.mnuImport.PerformClick()
        End Using
        Assert.True(IO.File.Exists(dir & "/43B.pty"))
        Assert.True(IO.File.Exists(dir & "/SIFFILES/3623A.sif"))
        f.lstTypesList.SelectedItem = "23A.pty"
        Run(f, "OpenTypeselected")
        Assert.Equal(cOBRELIAPanel.PanelHeights.PH_23, cPanel(0).pHeight)
        Assert.Equal("LM1", cTile.First(Function(t) t.Placed AndAlso t.Type = RIEPAD.Types.Laminate).sifData.ONs(1, 1))
        ' a catalog without types of this product line gets the code's message
        CatalogCode = "NONE"
        Using a As New Answerer(Choose(dir & "/catalog.mdb"))
            f.mnuImport.PerformClick()
            Assert.Contains("No panel type found", a.Seen(1))
        End Using
        CatalogCode = "OBRELIA"
        RALNONEXTests.CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub NORLENOImportSavesTheChosenTypesAndOpenShowsOne()
        Dim dir As String = NewProject("I2")
        IO.File.WriteAllText(dir & "/catalog.mdb", "")
        Dim f As NORLENO.frmPanelBuilder = NORLENOTests.OpenBuilder()
        Using a As New Answerer(Choose(dir & "/catalog.mdb"), ImportTwo("36S - 36"" conventional panel"))
            f.mnuImport.PerformClick()
        End Using
        Assert.True(IO.File.Exists(dir & "/36U.pty"))
        Assert.Contains("ON=F3", IO.File.ReadAllText(dir & "/SIFFILES/3636U.sif"))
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
        CatalogCode = "TQL"
        Using a As New Answerer(Choose(dir & "/catalog.mdb"))
            f.mnuImport.PerformClick()
            Assert.Contains("No panel type found", a.Seen(1))
        End Using
        NORLENOTests.CloseBuilder(f)
    End Sub

End Class
