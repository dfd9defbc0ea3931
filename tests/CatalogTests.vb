Imports Xunit
Imports RALNONEX

''' <summary>B3, B5, B12: the options of frames and tiles from the catalog (the sample catalog, which .ci/run loads).</summary>
Public Class CatalogTests

    <Fact>
    Public Sub ChoosingAFrameReadsItsOptionsAndAPartTheCatalogLacksIsCleared()
        NewProject("C1")
        Dim f As frmPanelBuilder = RALNONEXTests.OpenBuilder()
        Run(f, "Ex_ScreenAssembly_MouseDown", f.Ex_ScreenAssembly0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        Assert.Equal(2, cPanel(0).FrameON_Counter)
        Assert.Equal("PT1", cPanel(0).sifData.ONs(1, 1))
        Assert.Equal("Glides", cPanel(0).sifData.OGs(2, 1))
        ' no membrane screen in the catalog: the tile is cleared and the drop cancelled
        cTile(0).Type = RIEPAD.Types.Membrane
        GetCatalogReader(0, "JCS20xx", "18")
        Assert.True(Cancel)
        Assert.Equal(RIEPAD.Types.None_PT, cTile(0).Type)
        Cancel = False
        RALNONEXTests.CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub NORLENOFrameAndTilesReadTheirOptionsAndAPartTheCatalogLacksIsCleared()
        Dim dir As String = NewProject("C2")
        Dim f As NORLENO.frmPanelBuilder = NORLENOTests.OpenBuilder()
        Run(f, "MnuToolBar_ItemClicked", f, New ToolStripItemClickedEventArgs(f.btCatalogView))
        NORLENOTests.Frame(f)
        With NORLENO.mDeclare.cPanel(0)
            Assert.Equal("GR", .sifData.ONs(1, 1))
            Assert.Equal("Glides", .sifData.OGs(2, 1))
            Assert.Equal("PT1", .TopTrimOption.ONs(1, 1))
        End With
        Dim t As NORLENO.TLEPAD = NORLENOTests.Acoustic30(f)
        Assert.Equal("F1", t.sifData.ONs(1, 1))
        Assert.Equal("F2", NORLENOTests.Drop(f, "Ex_Fabric_MouseDown", f.Ex_Fabric8, f.InsidePanel_0, 1, 1).sifData.ONs(1, 1))
        f.btnSaveType.PerformClick()
        Assert.Contains("ON=F2", IO.File.ReadAllText(dir & "/SIFFILES/3636.sif"))
        ' no 24" whiteboard in the catalog: the tile is cleared and the drop cancelled
        NORLENO.GetCatalogReader(t.Index, "KEWNN24xx", "36")
        Assert.True(Cancel)
        Assert.False(t.Placed)
        Cancel = False
        NORLENOTests.CloseBuilder(f)
    End Sub

End Class
