' Tests the ZenneRex builder and its panel and type-structure classes against the shared RALNONEX
' project state. The first test builds a temporary project, records it in PPTOS.ini, and lets an
' Answerer script the modal windows that PanelBuilder.mStart.Main opens. The other two call
' StartPB and then fill the global cPanel and cTile arrays directly. Because every test reads
' these shared arrays, the tests rely on the assembly-wide setting that turns off parallel runs.
Imports Xunit
Imports ZenneRex

''' <summary>ZenneRex: its builder (designer code only) opened from the project window, and its panel and type classes.</summary>
Public Class ZenneRexTests

    <Fact>
    Public Sub BuilderOpensFromTheProjectWindowAndItsCloseBringsTheWindowBack()
        NewProject("Z1")
        Dim ini As String = RALNONEX.GetWinPath() & "\PPTOS.ini"
        RALNONEX.INI_Write("PPTOS", "Project Path", RALNONEX.strTheProjectPath, ini)
        RALNONEX.INI_Write("PPTOS", "Project Name", "Z1.prj", ini)
        Dim menus, tabs As Integer
        ' The replies are used in order: the first window gets OK, the project window picks
        ' ZenneRex and opens it, and the builder has its menu and tab counts read before it
        ' closes. Any later window is simply closed.
        Using a As New Answerer(Answerer.Press("OK"),
                                Sub(f As Form)
                                    DirectCast(f, RALNONEX.frmProjectBuilt).lstBuilders.SelectedItem = "ZenneRex"
                                    Answerer.Button(f, "Open").PerformClick()
                                End Sub,
                                Sub(f As Form)
                                    Dim b As frmPanelBuilder = DirectCast(f, frmPanelBuilder)
                                    menus = b.mnuMain.Items.Count
                                    tabs = b.Tab_Page4.TabPages.Count
                                    f.Close()
                                End Sub)
            PanelBuilder.mStart.Main()
            ' Each Seen entry is title|type name. Index 2 is the builder, and index 3 is the
            ' project window shown again after the builder closed, closed by the default reply
            ' because the queue is empty.
            Assert.Equal("frmPanelBuilder", a.Seen(2).Split("|"c)(1))
            Assert.Equal("frmProjectBuilt", a.Seen(3).Split("|"c)(1))
        End Using
        Assert.Equal(4, menus)
        Assert.Equal(2, tabs)
        ' Upper bounds of 2 and 14 mean that three panels and fifteen tiles exist once the builder
        ' has run.
        Assert.Equal(2, cPanel.GetUpperBound(0))
        Assert.Equal(14, cTile.GetUpperBound(0))
    End Sub

    <Fact>
    Public Sub AddOnsFillTheTwoStackOnSlotsWithTheirPartNumbersAndHeights()
        StartPB()
        cPanel(0).AddOn_Add(cTLE_EuroPanel.PanelHeights.PHA_38, cTLE_EuroPanel.PanelTypes.Symmetric)
        cPanel(0).AddOn_Add(cTLE_EuroPanel.PanelHeights.PHA_53, cTLE_EuroPanel.PanelTypes.Non_Symmetric)
        cPanel(0).AddOn_Add(cTLE_EuroPanel.PanelHeights.PHA_30, cTLE_EuroPanel.PanelTypes.Symmetric)
        ' Only two stack-on slots exist, so the third add-on (30) is left out and the slots keep
        ' 38 and 53.
        Assert.Equal(2, cPanel(0).StackOnCount)
        Assert.Equal("KPOW38xx", cPanel(1).PartNumber)
        Assert.Equal("KPOBF53xx", cPanel(2).PartNumber)
        Assert.True(cPanel(2).Visible And typeChanged)
        ' 38 + 53 = 91, checked both as a string and as a PanelHeights member.
        Assert.Equal("91", cPanel(0).Find_TotalHeight_StackOnsSTR())
        Assert.Equal(cTLE_EuroPanel.PanelHeights.PH_91, cPanel(0).Find_TotalHeight_StackOns())
        ' the type sets the colour; the total height is kept as centimetres
        cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Door
        Assert.Equal(cColor.tileColorWood, cPanel(0).PanelColor)
        Assert.Equal("044", cPanel(0).PanelACADColor)
        cPanel(0).pHeightTotal = cTLE_EuroPanel.PanelHeights.PH_106
        ' The total set on panel 0 is read back through its first stack-on, panel 1.
        Assert.Equal("106", cPanel(1).pHeightTotalSTR)
    End Sub

    <Fact>
    Public Sub TypeStructureListsTheItemsWithTheirOptionTablesInOrder()
        StartPB()
        With cTile(3)
            .Placed = True
            .TileON_Counter = 3 : .GTable_Counter = 2 : .TileON_Level = {0, 2, 1}
            ' ONs is indexed by level row and then column, with row 0 empty, so the tile's option
            ' names are A1, A2 and B1.
            .sifData.ONs = New String(,) {{"", "", ""}, {"", "A1", "A2"}, {"", "B1", ""}}
            .sifData.OGs = New String(2, 2) {} : .sifData.ODs = New String(2, 2) {} : .sifData.OLs = New String(2, 2) {}
            .Specials.sCustomerRequest = "XX1"
        End With
        cPanel(0).Type = cTLE_EuroPanel.PanelTypes.Standard
        With cPanel(1)
            .Visible = True
            .FrameON_Counter = 1 : .GTable_Counter = 1 : .FrameON_Level = {0, 1}
            .sifData.ONs = New String(,) {{"", ""}, {"", "P1"}}
            .sifData.OGs = New String(1, 1) {} : .sifData.ODs = New String(1, 1) {} : .sifData.OLs = New String(1, 1) {}
        End With
        Dim t As New cTypeStructure
        t.SLCounter = t.FindSLCounter()
        Assert.Equal(3, t.SLCounter)
        t.LoadItemType(3, "KEW15", "Tile", 2, 5, "15", Special:=True)
        t.LoadItemType(1, "KPOW38", "Add-On", 1, 0, "38", Stacking:=True)
        ' Sorting puts the Add-On, loaded second, ahead of the Tile.
        t.SortItemTypeStructure()
        Assert.Equal("KPOW38", t.iType(0).ITP)
        Assert.Equal("P1", t.iType(0).SO(1).ION)
        ' The panel has only one option name, so slot 2 stays Nothing.
        Assert.Null(t.iType(0).SO(2).ION)
        With t.iType(1)
            Assert.Equal({"A1", "A2", "B1"}, { .SO(1).ION, .SO(2).ION, .SO(3).ION})
            Assert.Equal({"0", "1", "0"}, { .SO(1).ISL, .SO(2).ISL, .SO(3).ISL})
            ' Special:=True carries the tile's customer request into SP.IXX.
            Assert.Equal("XX1", .SP.IXX)
        End With
    End Sub

End Class
