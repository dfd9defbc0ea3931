Imports Xunit
Imports RALNONEX

''' <summary>B3, B5, B12: the options of frames and tiles from the catalog (the sample catalog, which .ci/run loads).</summary>
Public Class CatalogTests

    <Fact>
    Public Sub ChoosingAFrameReadsItsOptionsAndAPartTheCatalogLacksIsCleared()
        NewProject("C1")
        Dim f As frmPanelBuilder = RALNONEXTests.OpenBuilder(True)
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
    Public Sub PRIROLIXFrameAndTilesReadTheirOptionsAndATileTheCatalogLacksIsCleared()
        NewProject("C4")
        Dim f As PRIROLIX.frmPanelBuilder = PRIROLIXTests.OpenBuilder(True)
        PRIROLIXTests.Frame(f, "Ex_BaseFrame_MP_MouseDown", f.Ex_BaseFrame_MP_1, "optNone")
        Dim a As Integer = PRIROLIXTests.Drop(f, f.Ex_Acoustic1, "Ex_Acoustic_MouseDown", 53, PRIROLIX.Tile_Level2 + 1)
        Dim t As Integer = PRIROLIXTests.Drop(f, f.Ex_Tackable, "Ex_Tackable_MouseDown", 53, PRIROLIX.Tile_Level1 + 1)
        Assert.Equal("Glides", PRIROLIX.cPanel(0).sifData.OGs(2, 1))
        Assert.Equal({"F1", "F2"}, {PRIROLIX.cTile(a).sifData.ONs(1, 1), PRIROLIX.cTile(t).sifData.ONs(1, 1)})
        ' no 6" acoustic tile in the catalog: the dropped tile is cleared
        t = PRIROLIXTests.Drop(f, f.Ex_Acoustic0, "Ex_Acoustic_MouseDown", 53, PRIROLIX.Tile_Level3 + 1)
        Assert.True(Cancel And Not PRIROLIX.cTile(t).Placed)
        Cancel = False
        PRIROLIXTests.CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub LANLADORFrameAndTwoTilesReadTheirOptionsAndATileTheCatalogLacksIsCleared()
        Dim dir As String = NewProject("C2")
        Dim f As LANLADOR.frmPanelBuilder = LANLADORTests.OpenBuilder()
        Run(f, "MnuToolBar_ItemClicked", Nothing, New ToolStripItemClickedEventArgs(f.btCatalogView))
        Using a As New Answerer(Answerer.Press("OK"))
            Run(f, "Ex_BaseFrame_P_MouseDown", f.Ex_BaseFrame_P_1, LANLADORTests.Click)
        End Using
        Assert.Equal("LG", LANLADOR.cPanel(0).sifData.ONs(2, 1))
        Assert.Equal("F1", LANLADORTests.DropTile(f, "Ex_Acoustic_MouseDown", f.Ex_Acoustic3, f.OutsidePanel_0, LANLADOR.Tile_Level1).sifData.ONs(1, 1))
        Assert.True(LANLADORTests.DropTile(f, "Ex_Tackable_MouseDown", f.Ex_Tackable1, f.OutsidePanel_0, LANLADOR.Tile_Level3).Complete)
        f.cboTypes.Text = "C42"
        f.mnuSave.PerformClick()
        Assert.Contains("ON=F2", IO.File.ReadAllText(dir & "/SIFFILES/36C42.sif"))
        ' no flintwood in the catalog: the tile is cleared and the drop cancelled
        Assert.False(LANLADORTests.DropTile(f, "Ex_Flintwoo_MouseDown", f.Ex_Flintwoo3, f.InsidePanel_0, LANLADOR.Tile_Level1).Placed)
        Assert.True(Cancel)
        Cancel = False
        LANLADORTests.CloseBuilder(f)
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
        ' an add-on frame (it vanished when the sample catalog lacked it) stays with its options
        Run(f, "Ex_AddFrame_MouseDown", f.Ex_AddFrame_0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        Assert.Equal("GR", NORLENO.mDeclare.cPanel(1).sifData.ONs(1, 1))
        f.btnSaveType.PerformClick()
        Assert.Equal("GR", RALNONEX.INI_Read("Panels", "1_1_1_pON", dir & "/51.pty"))
        Dim sif As String = IO.File.ReadAllText(dir & "/SIFFILES/3651.sif")
        Assert.Contains("ON=F2", sif)
        Assert.Contains("PD=Non-symmetric add-on frame 15""H", sif)
        ' no 27" whiteboard in the catalog (no palette forms one): the tile is cleared and the drop cancelled
        NORLENO.GetCatalogReader(t.Index, "KEWNN27xx", "36")
        Assert.True(Cancel)
        Assert.False(t.Placed)
        Cancel = False
        NORLENOTests.CloseBuilder(f)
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
