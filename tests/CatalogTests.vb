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
    Public Sub QUALALINFrameTopTrimAndTileReadTheirOptionsAndAPartTheCatalogLacksIsCleared()
        NewProject("C5")
        Dim f As QUALALIN.frmPanelBuilder = QUALALINTests.OpenBuilder(True)
        QUALALINTests.ChooseFrame(f)
        Assert.Equal("LG", QUALALIN.cPanel(0).sifdata.ONs(2, 1))
        Assert.Equal("PT1", QUALALIN.cPanel(0).TopTrimOption.ONs(1, 1))
        Dim t As QUALALIN.TDIPAD = QUALALINTests.Drop(f, 6, QUALALIN.TDIPAD.TileTypes.TackableL, QUALALIN.Tile_Level2)
        Assert.Equal("F1", t.sifData.ONs(1, 1))
        Assert.True(t.Complete)
        ' no framed tackable in the catalog: the tile is cleared and the drop cancelled
        QUALALIN.cTile(11).Type = QUALALIN.TDIPAD.TileTypes.TackableD
        QUALALIN.GetCatalogReader(11, "UNEUTR22xx", "36")
        Assert.True(Cancel)
        Assert.Equal(QUALALIN.TDIPAD.TileTypes.None_PT, QUALALIN.cTile(11).Type)
        Cancel = False
        QUALALINTests.CloseBuilder(f)
    End Sub

End Class
