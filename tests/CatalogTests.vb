Imports Xunit
Imports RALNONEX

''' <summary>B3, B5, B12: the options of frames and tiles from the catalog (the sample catalog, which .ci/run loads).</summary>
Public Class CatalogTests

    <Fact>
    Public Sub ChoosingAFrameReadsItsOptionsAndAPartTheCatalogLacksIsCleared()
        Dim dir As String = NewProject("C1")
        Dim f As frmPanelBuilder = RALNONEXTests.OpenBuilder(True)
        Run(f, "Ex_ScreenAssembly_MouseDown", f.Ex_ScreenAssembly2, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        Assert.Equal(2, cPanel(0).FrameON_Counter)
        Assert.Equal("PT2", cPanel(0).sifData.ONs(1, 1))
        Assert.Equal("Glides", cPanel(0).sifData.OGs(2, 1))
        ' a powered service beam below a 20" screen is read at the width it asks for, 42: it stays
        Using a As New Answerer(Answerer.Press("Yes"), RALNONEXTests.Pick("One Side", "OK"))
            RALNONEXTests.Drop(f, "Ex_Fabric_MouseDown", f.Ex_Fabric4, Tile_Level5)
        End Using
        Dim b As RIEPAD = cTile.Single(Function(t) t.Placed AndAlso t.PartNumber = "JFLxxP1")
        Assert.Equal("PT1", b.sifData.ONs(1, 1))
        f.cboTypes.Text = "P"
        f.btnSaveType.PerformClick()
        Assert.Equal("PT1", INI_Read("Tiles", "Tile_" & b.Index & "_1_1_tON", dir & "/P.pty", ""))
        Assert.Contains("PD=Service beam, power one side 42""W", IO.File.ReadAllText(dir & "/SIFFILES/42P.sif"))
        ' no powered beam 18" wide (no palette forms one) in the catalog: the tile is cleared and the drop cancelled
        GetCatalogReader(b.Index, "JFLxxP1", "18")
        Assert.True(Cancel)
        Assert.Equal(RIEPAD.Types.None_PT, b.Type)
        Cancel = False
        RALNONEXTests.CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub PRIROLIXFrameTopTrimAddOnAndTilesReadTheirOptionsAndATileTheCatalogLacksIsCleared()
        Dim dir As String = NewProject("C4")
        Dim f As PRIROLIX.frmPanelBuilder = PRIROLIXTests.OpenBuilder(True)
        PRIROLIXTests.Frame(f, "Ex_BaseFrame_MP_MouseDown", f.Ex_BaseFrame_MP_1)
        Dim a As Integer = PRIROLIXTests.Drop(f, f.Ex_Acoustic1, "Ex_Acoustic_MouseDown", 53, PRIROLIX.Tile_Level2 + 1)
        Dim t As Integer = PRIROLIXTests.Drop(f, f.Ex_Tackable, "Ex_Tackable_MouseDown", 53, PRIROLIX.Tile_Level1 + 1)
        Assert.Equal("Glides", PRIROLIX.cPanel(0).sifData.OGs(2, 1))
        Assert.Equal("PT1", PRIROLIX.cPanel(0).TopTrimOption.ONs(1, 1))
        Assert.Equal({"F1", "F2"}, {PRIROLIX.cTile(a).sifData.ONs(1, 1), PRIROLIX.cTile(t).sifData.ONs(1, 1)})
        ' after the top trim's Remove Special the frame's popup offers no trim Make Special
        Dim right As New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0)
        Run(f, "pnlTopTrim_MouseMove", Nothing, right)
        Run(f, "lblTopTrim_MouseDown", f.lblTopTrim, right)
        Run(f, "mnuCRemoveSpecial_Click", Nothing, EventArgs.Empty)
        Run(f, "mnuPopupPanel_Opened", Nothing, EventArgs.Empty)
        Assert.False(f.mnuCSpecial.Enabled)
        ' the add-on, placed after a dismissed top-trim popup, stays with its option
        Run(f, "lblTopTrim_MouseDown", f.lblTopTrim, right)
        Dim click As New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)
        Run(f, "Ex_AddFrame_MouseMove", f.Ex_AddFrame5, click)
        Run(f, "Ex_AddFrame_MouseDown", f.Ex_AddFrame5, click)
        f.cboTypes.Text = "C57"
        f.btnSaveType.PerformClick()
        Assert.Contains("1_1_1_pON=GR", IO.File.ReadAllText(dir & "/C57.pty"))
        Assert.Contains("0_1_1_trON=PT1", IO.File.ReadAllText(dir & "/C57.pty"))
        Dim sif As String = IO.File.ReadAllText(dir & "/SIFFILES/36C57.sif")
        Assert.Contains("PD=Add-on module frame TPM42 15""H x 36""W", sif)
        Assert.Contains("PD=Radius top trim 36""W", sif)
        ' no 6" whiteboard in the catalog: the tile is cleared
        PRIROLIX.GetCatalogReader(t, "TWENN06xx", "36")
        Assert.True(Cancel And Not PRIROLIX.cTile(t).Placed)
        Cancel = False
        ' a new frame without top trim, placed after a dismissed top-trim popup, reads its own options
        Run(f, "lblTopTrim_MouseDown", f.lblTopTrim, right)
        PRIROLIXTests.Frame(f, "Ex_BaseFrame_MP_MouseDown", f.Ex_BaseFrame_MP_1, "optNone")
        Assert.Equal("Glides", PRIROLIX.cPanel(0).sifData.OGs(2, 1))
        ' and the frame's own popup, opened after a dismissed top trim popup
        PRIROLIX.cPanel(0).sifData.OGs(2, 1) = "XX"
        CatalogViewAfterDismissedTopTrimPopup(f.lblTopTrim, f.lblPanelOut0, f.mnuCatalogView_Panel)
        Assert.Equal("Glides", PRIROLIX.cPanel(0).sifData.OGs(2, 1))
        PRIROLIXTests.CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub LANLADORFrameAddOnAndTwoTilesReadTheirOptionsAndATileTheCatalogLacksIsCleared()
        Dim dir As String = NewProject("C2")
        Dim f As LANLADOR.frmPanelBuilder = LANLADORTests.OpenBuilder()
        Run(f, "MnuToolBar_ItemClicked", Nothing, New ToolStripItemClickedEventArgs(f.btCatalogView))
        Using a As New Answerer(Answerer.Press("OK"))
            Run(f, "Ex_BaseFrame_P_MouseDown", f.Ex_BaseFrame_P_1, LANLADORTests.Click)
        End Using
        Assert.Equal("LG", LANLADOR.cPanel(0).sifData.ONs(2, 1))
        Dim t As LANLADOR.TOSPAD = LANLADORTests.DropTile(f, "Ex_Acoustic_MouseDown", f.Ex_Acoustic3, f.OutsidePanel_0, LANLADOR.Tile_Level1)
        Assert.Equal("F1", t.sifData.ONs(1, 1))
        Assert.True(LANLADORTests.DropTile(f, "Ex_Tackable_MouseDown", f.Ex_Tackable1, f.OutsidePanel_0, LANLADOR.Tile_Level3).Complete)
        ' a 15" PE42 add-on, which vanished while the catalog lacked it, stays with its option,
        ' also after a top trim popup closed with no action (Escape)
        Dim right As New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0)
        Run(f, "lblTopCap_MouseDown", f.lblToptrim, right)
        Run(f, "Ex_AddFrame_MouseMove", f.Ex_AddFrame_4, LANLADORTests.Click)
        Run(f, "Ex_AddFrame_MouseDown", f.Ex_AddFrame_4, LANLADORTests.Click)
        Assert.Equal(1, LANLADOR.cPanel(0).StackOnCount)
        f.cboTypes.Text = "C42"
        f.mnuSave.PerformClick()
        Assert.Contains("1_1_1_pON=GR", IO.File.ReadAllText(dir & "/C42.pty"))
        Dim sif As String = IO.File.ReadAllText(dir & "/SIFFILES/36C42.sif")
        Assert.Contains("ON=F2", sif)
        Assert.Matches("PN=PXD1536(\r?\n(?!PN=).*)*\r?\nON=GR", sif)
        ' no 30" flintwood in the catalog (no palette forms it): the tile is cleared and the lookup cancelled
        LANLADOR.GetCatalogReader(t.Index, "PVE30xx", "36")
        Assert.True(Cancel)
        Assert.False(t.Placed)
        Cancel = False
        ' so does a new base frame
        Run(f, "lblTopCap_MouseDown", f.lblToptrim, right)
        Using a As New Answerer(Answerer.Press("OK"))
            Run(f, "Ex_BaseFrame_P_MouseDown", f.Ex_BaseFrame_P_1, LANLADORTests.Click)
        End Using
        Assert.Equal("LG", LANLADOR.cPanel(0).sifData.ONs?(2, 1))
        ' and the frame's own popup, opened after a dismissed top trim popup
        LANLADOR.cPanel(0).sifData.ONs(2, 1) = "XX"
        CatalogViewAfterDismissedTopTrimPopup(f.lblToptrim, f.OutsidePanel_0, f.mnuCatalogView_Panel)
        Assert.Equal("LG", LANLADOR.cPanel(0).sifData.ONs(2, 1))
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
        ' after a right click on the top trim and Remove Special, the add-on's catalog view reads the add-on
        Run(f, "lblTopTrim_MouseDown", f.lblTopTrim, New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0))
        f.mnuCRemoveSpecial.PerformClick()
        NORLENO.mDeclare.cPanel(1).sifData.ONs(1, 1) = "XX"
        Run(f, "outsidePic_MouseMove", f.outsidePic_1, New MouseEventArgs(MouseButtons.None, 0, 0, 0, 0))
        f.mnuCatalogView_Panel.PerformClick()
        Assert.Equal("GR", NORLENO.mDeclare.cPanel(1).sifData.ONs(1, 1))
        ' and so does the add-on's own popup, opened after a dismissed top trim popup
        NORLENO.mDeclare.cPanel(1).sifData.ONs(1, 1) = "XX"
        CatalogViewAfterDismissedTopTrimPopup(f.lblTopTrim, f.lblPanelPartnumber1, f.mnuCatalogView_Panel)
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
        ' a tackable power fascia, left as its power window offers, stays with its catalog option
        Dim t As QUALALIN.TDIPAD
        Using a As New Answerer(Sub(x)
                                    DirectCast(x, QUALALIN.frmPowerOptions).optLeft.Checked = True
                                    Answerer.Press("Ok")(x)
                                End Sub)
            t = QUALALINTests.Drop(f, 6, QUALALIN.TDIPAD.TileTypes.TackablePowerL, QUALALIN.Tile_Level2)
        End Using
        Assert.Equal("UNELCF2LB22xx", t.PartNumber)
        Assert.Equal("F1", t.sifData.ONs(1, 1))
        Assert.True(t.Complete)
        ' no 6" framed tackable in the catalog: the tile is cleared and the drop cancelled
        QUALALIN.cTile(11).Type = QUALALIN.TDIPAD.TileTypes.TackableD
        QUALALIN.GetCatalogReader(11, "UNEUTR06xx", "36")
        Assert.True(Cancel)
        Assert.Equal(QUALALIN.TDIPAD.TileTypes.None_PT, QUALALIN.cTile(11).Type)
        Cancel = False
        ' after a dismissed top trim popup a new frame and an add-on window still read their own options
        Dim r As New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0)
        Run(f, "lblTopCap_MouseDown", f.lblToptrim, r)
        QUALALINTests.ChooseFrame(f)
        Assert.Equal("LG", QUALALIN.cPanel(0).sifdata.ONs?(2, 1))
        Run(f, "lblTopCap_MouseDown", f.lblToptrim, r)
        Run(f.Ex_AddOnWinSgl_3, "OnMouseMove", r)
        Run(f.Ex_AddOnWinSgl_3, "OnClick", EventArgs.Empty)
        Assert.Equal("PT1", QUALALIN.cPanel(1).sifdata.ONs?(1, 1))
        ' so does the frame's own popup, opened after a dismissed top trim popup
        QUALALIN.cPanel(0).sifdata.ONs(2, 1) = "XX"
        CatalogViewAfterDismissedTopTrimPopup(f.lblToptrim, f.OutsidePanel_0, f.mnuCatalogView_Panel)
        Assert.Equal("LG", QUALALIN.cPanel(0).sifdata.ONs(2, 1))
        QUALALINTests.CloseBuilder(f)
    End Sub

End Class
