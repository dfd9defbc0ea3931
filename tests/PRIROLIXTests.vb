' xUnit tests that drive the panel builder form through its event handlers and menu items, then
' check the shared module state (cPanel, cTile, IntcurrentTile, the INI options) and the files
' saved into a fresh project folder. Most tests follow the same order: NewProject, OpenBuilder,
' build a panel with Frame and Drop (usually through Panel42), act, assert, then CloseBuilder. Any
' window that a step opens is answered by an Answerer held around that step, and its Seen entries
' are read afterwards. Panels and tiles live in shared collections rather than on the form, so
' each test closes the builder when it is done.
Imports Xunit
Imports PRIROLIX
Imports RALNONEX.mShared

''' <summary>PRIROLIX's builder, opened as the project window opens it, catalog view off unless asked for.</summary>
Public Class PRIROLIXTests

    ''' <summary>
    ''' These click arguments are reused by every simulated mouse event: left button, one click,
    ''' coordinates zero. Where the position inside a control matters (B07), the test builds its own
    ''' arguments instead.
    ''' </summary>
    Private Shared ReadOnly Left As New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)

    ''' <summary>
    ''' StartPB must succeed before anything else. The Catalog View option is written before the
    ''' form is created, so the new form starts with that setting. Pump runs after Show so the form
    ''' has finished opening before the test touches it.
    ''' </summary>
    Friend Shared Function OpenBuilder(Optional ByVal catalogView As Boolean = False) As frmPanelBuilder
        Assert.True(PRIROLIX.StartPB())
        INI_Write("Options", "Catalog View", CStr(catalogView), strPathINI)
        Dim f As New frmPanelBuilder
        f.Show()
        Pump()
        Return f
    End Function

    ''' <summary>
    ''' Clearing typeChanged first marks the type as unchanged, so closing takes the plain path. B24
    ''' skips this and gets the save question. The Answerer is held around Close to reply to any
    ''' window that still opens.
    ''' </summary>
    Friend Shared Sub CloseBuilder(ByVal f As frmPanelBuilder)
        typeChanged = False
        Using a As New Answerer()
            f.Close()
        End Using
    End Sub

    ''' <summary>Picks a base frame; the options window that opens gets the given choices.</summary>
    Friend Shared Function Frame(ByVal f As frmPanelBuilder, ByVal handler As String, ByVal pic As PictureBox, ByVal ParamArray opts() As String) As Answerer
        ' With no choices given, only optRadius is checked. The Answerer is returned after its
        ' Using block ends so callers can still read what was shown; for example, B03 finds
        ' "frmOptionsPanel" as the second "|" field of Seen(0).
        Dim a As New Answerer(Options(If(opts.Length = 0, {"optRadius"}, opts)))
        Using a
            Run(f, handler, pic, Left)
        End Using
        Return a
    End Function

    ''' <summary>A reply to the panel options window: checks the named options, then OK.</summary>
    Private Shared Function Options(ByVal ParamArray opts() As String) As Action(Of Form)
        Return Sub(o As Form)
                   For Each n As String In opts
                       ' The search includes nested containers. Indexing (0) fails if the name is
                       ' not found, and the cast fails if the control is not a RadioButton.
                       DirectCast(o.Controls.Find(n, True)(0), RadioButton).Checked = True
                   Next
                   ' OK is pressed only after every named option is checked, so the window closes
                   ' with all of them set.
                   Answerer.Button(o, "OK").PerformClick()
               End Sub
    End Function

    ''' <summary>Drags a tile from a palette picture and drops its top-left corner at (x, y) of the form.</summary>
    Friend Shared Function Drop(ByVal f As frmPanelBuilder, ByVal pic As PictureBox, ByVal handler As String, ByVal x As Integer, ByVal y As Integer) As Integer
        ' The mouse-down handler picks the tile, and IntcurrentTile is read straight after to get
        ' its index. The index is returned even when the drop is refused (see B05's bad drop), so
        ' callers check Placed themselves.
        Run(f, handler, pic, Left)
        Dim i As Integer = IntcurrentTile
        ' The target is given in form client coordinates and moved 2 pixels up and left before
        ' being converted to screen coordinates.
        Cursor.Position = f.PointToScreen(New Point(x - 2, y - 2))
        ' the first move brings the tile from its parking place, the last one judges the drop point
        For m As Integer = 1 To 3
            ' The acoustic move and up handlers are used for every palette picture, including
            ' Ex_Special1 in B05.
            Run(f, "Ex_Acoustic_MouseMove", pic, Left)
        Next
        Run(f, "Ex_Acoustic_MouseUp", pic, Left)
        Return i
    End Function

    ''' <summary>A 42" modular frame with a 15" acoustic tile at level 2 outside.</summary>
    Private Shared Function Panel42(ByVal f As frmPanelBuilder) As Integer
        ' The default frame options are used (radius only). x = 53 and y = Tile_Level2 + 1 put the
        ' drop point one pixel below the level 2 line; B05 shows this tile becomes THA15xx at
        ' level 2 outside.
        Frame(f, "Ex_BaseFrame_MP_MouseDown", f.Ex_BaseFrame_MP_1)
        Return Drop(f, f.Ex_Acoustic1, "Ex_Acoustic_MouseDown", 53, Tile_Level2 + 1)
    End Function

    Private Shared Function Placed() As Integer
        ' Counts only tiles whose Placed flag is set, so tiles that were refused or deleted do not
        ' count.
        Return cTile.Count(Function(t) t.Placed)
    End Function

    Private Shared Function Ini(ByVal key As String) As String
        ' An empty string comes back when the key is missing, so before and after values can still
        ' be compared.
        Return INI_Read("Options", key, strPathINI, "")
    End Function

    <Fact>
    Public Sub B01_OpensFromTheProjectWindowWithPaletteSettingsAndTypes()
        ' Main is run once with Cancel pressed on the first window it shows, before any project is
        ' set up.
        Using a As New Answerer(Answerer.Press("Cancel"))
            PanelBuilder.mStart.Main()
        End Using
        Dim dir As String = NewProject("B1")
        ' An empty .pty file is enough for its name to appear in the type list when the builder
        ' opens.
        IO.File.WriteAllText(dir & "/Old.pty", "")
        StartPB()
        INI_Write("Options", "Part Number", "False", strPathINI)
        INI_Write("Options", "Catalog View", "False", strPathINI)
        ' The builder is built through the last "PRIROLIX" entry in the project window's Builders
        ' list, not through OpenBuilder. The options above are written first so that opening sees
        ' them.
        Dim f As frmPanelBuilder = RALNONEX.frmProjectBuilt.Builders.Last(Function(b) b.Key = "PRIROLIX").Value.Invoke()
        f.Show()
        Pump()
        Assert.Contains("Old.pty", f.lstTypesList.Items.Cast(Of String))
        ' With Part Number written as False, the menu item starts unchecked.
        Assert.True(f.TabG_5.Checked)
        Assert.False(f.mnuPN.Checked)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub B02_NewClearsThePanel()
        NewProject("B2")
        Dim f As frmPanelBuilder = OpenBuilder()
        Panel42(f)
        ' New hides the base frame and leaves no tile placed.
        f.mnuNew.PerformClick()
        Assert.False(cPanel(0).Visible)
        Assert.Equal(0, Placed())
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub B03_BaseFrameGetsItsPartNumberAndIncompleteOptions()
        NewProject("B3")
        Dim f As frmPanelBuilder = OpenBuilder()
        ' The options window is the first window seen while picking this frame.
        Dim a As Answerer = Frame(f, "Ex_BaseFrame_MPR_MouseDown", f.Ex_BaseFrame_MPR_0)
        Assert.Equal("frmOptionsPanel", a.Seen(0).Split("|"c)(1))
        ' the 36" frame with raceway: its 6" baseboard level lies in the raceway
        Assert.Equal("TPM36xx", cPanel(0).PartNumber)
        Assert.Equal("36", f.lblTotalHeight.Text)
        ' Even with radius checked, ODs(1,1) reports INCOMPLETE OPTIONS.
        Assert.Equal("INCOMPLETE OPTIONS", cPanel(0).sifData.ODs(1, 1))
        Assert.Equal("TTTRxx", cPanel(0).TopTrimPartnumber)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub B04_AddOnsStackAndComeOff()
        NewProject("B4")
        Dim f As frmPanelBuilder = OpenBuilder()
        Frame(f, "Ex_BaseFrame_MP_MouseDown", f.Ex_BaseFrame_MP_1)
        ' a 42" base takes only TPM42 add-ons: the others are refused with the code's message
        Run(f, "Ex_AddFrame_MouseMove", f.Ex_AddFrame1, Left)
        Assert.Equal("Please select TPM42 Add-On modules.", f.StatusBar.Items(0).Text)
        ' Pressing a refused add-on stacks nothing.
        Run(f, "Ex_AddFrame_MouseDown", f.Ex_AddFrame1, Left)
        Assert.Equal(0, cPanel(0).StackOnCount)
        ' The 15" add-on goes on first and the 6" one second. Heights: 42 + 15 + 6 = 63, and
        ' removing the top one gives 57. cPanel(1) is the 15" one, TPXD15xx.
        For Each pic As PictureBox In {f.Ex_AddFrame5, f.Ex_AddFrame4}
            Run(f, "Ex_AddFrame_MouseMove", pic, Left)
            Run(f, "Ex_AddFrame_MouseDown", pic, Left)
        Next
        Assert.Equal("TPXD15xx", cPanel(1).PartNumber)
        Assert.Equal("63", f.lblTotalHeight.Text)
        f.mnuRemoveTop.PerformClick()
        Assert.Equal("57", f.lblTotalHeight.Text)
        ' Remove All takes off every add-on, so the height falls back to the 42" base.
        f.mnuRemoveAll.PerformClick()
        Assert.Equal(0, cPanel(0).StackOnCount)
        Assert.Equal("42", f.lblTotalHeight.Text)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub B05_TilesArePlacedByTheRules()
        NewProject("B5")
        Dim f As frmPanelBuilder = OpenBuilder()
        Dim t As Integer = Panel42(f)
        Assert.True(cTile(t).Placed)
        Assert.Equal("THA15xx", cTile(t).PartNumber)
        ' A new tile's ONs(1,1) starts as "??".
        Assert.Equal("??", cTile(t).sifData.ONs(1, 1))
        ' a 15" tile on the 6" top band of the 42" frame is refused
        Dim bad As Integer = Drop(f, f.Ex_Acoustic1, "Ex_Acoustic_MouseDown", 53, Tile_Level3 + 1)
        Assert.False(cTile(bad).Placed)
        ' a special tile asks its name
        Using a As New Answerer(Sub(o As Form)
                                    o.Controls.Find("txtInput", True)(0).Text = "spq"
                                    Answerer.Button(o, "OK").PerformClick()
                                End Sub)
            ' The answer "spq" comes back upper-cased in the part number, SPQ15xx.
            t = Drop(f, f.Ex_Special1, "Ex_Special_MouseDown", 53, Tile_Level1 + 1)
            Assert.Equal("frmInput", a.Seen(0).Split("|"c)(1))
        End Using
        Assert.Equal("SPQ15xx", cTile(t).PartNumber)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub B06_TilesMoveAndAreDeleted()
        NewProject("B6")
        Dim f As frmPanelBuilder = OpenBuilder()
        Dim t As Integer = Panel42(f)
        ' drag it down a level
        Run(f, "cTile_MouseDown", cTile(t), Left)
        ' y = Tile_Level1 - 1 is one pixel above the level 1 line. Two moves are made before the
        ' release, and the tile lands on level 1.
        Cursor.Position = f.PointToScreen(New Point(51, Tile_Level1 - 1))
        For m As Integer = 1 To 2
            Run(f, "cTile_MouseMove", cTile(t), Left)
        Next
        Run(f, "cTile_MouseUp", cTile(t), Left)
        Assert.Equal(1, cTile(t).Level)
        ' dropped off the panel it asks, and goes
        Run(f, "cTile_MouseDown", cTile(t), Left)
        ' (600, 100) in form coordinates lies off the panel, so the release asks whether to delete
        ' the tile.
        Cursor.Position = f.PointToScreen(New Point(600, 100))
        Using a As New Answerer(Answerer.Press("Yes"))
            For m As Integer = 1 To 2
                Run(f, "cTile_MouseMove", cTile(t), Left)
            Next
            Run(f, "cTile_MouseUp", cTile(t), Left)
            Assert.Contains("delete this tile", a.Seen(0))
        End Using
        Assert.Equal(0, Placed())
        t = Drop(f, f.Ex_Acoustic1, "Ex_Acoustic_MouseDown", 53, Tile_Level2 + 1)
        ' Delete Tile acts on IntcurrentTile, so it is set to the new tile first.
        IntcurrentTile = t
        f.mnuDeleteTile.PerformClick()
        Assert.Equal(0, Placed())
        ' Panel42 adds the frame and one tile again, so Clear All has something to remove.
        Panel42(f)
        f.mnuClearAll.PerformClick()
        Assert.Equal(0, Placed())
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub B07_CtrlClickInsertsACopy()
        NewProject("B7")
        Dim f As frmPanelBuilder = OpenBuilder()
        IntcurrentTile = Panel42(f)
        f.mnuInsertTile.PerformClick()
        ' The Control key is held down through KeyDown, so the next click on the inside panel
        ' inserts a copy instead of selecting.
        Run(f, "frmBuilder_KeyDown", f, New KeyEventArgs(Keys.ControlKey))
        Dim inside As Control = f.InsidePanel_0
        ' e.Y is relative to the inside panel: Tile_Level1 + 1 minus the panel's top in form
        ' coordinates. Worked example: if the panel top is at form y = 40, e.Y = Tile_Level1 - 39,
        ' which is one pixel below the level 1 line on the form.
        Dim e As New MouseEventArgs(MouseButtons.Left, 1, 5, Tile_Level1 + 1 - f.PointToClient(inside.PointToScreen(Point.Empty)).Y, 0)
        Run(f, "InsidePanel_MouseMove", inside, e)
        Run(f, "InsidePanel_MouseDown", inside, e)
        ' The outside original plus the inside copy gives 2.
        Assert.Equal(2, Placed())
        Assert.Contains(cTile, Function(t) t.Placed AndAlso t.PanelLocation = TSTPAD.PanelLocations.PanelInside AndAlso t.PartNumber = "THA15xx")
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub B07b_CtrlClickRefusesACopyThatHangsBelowThePanel()
        NewProject("B7b")
        Dim f As frmPanelBuilder = OpenBuilder()
        IntcurrentTile = Panel42(f)
        f.mnuInsertTile.PerformClick()
        Run(f, "frmBuilder_KeyDown", f, New KeyEventArgs(Keys.ControlKey))
        Dim inside As Control = f.InsidePanel_0
        ' a 15" copy whose top lies a third of a level below the level 1 line
        Dim e As New MouseEventArgs(MouseButtons.Left, 1, 5, Tile_Level1 + 15 - f.PointToClient(inside.PointToScreen(Point.Empty)).Y, 0)
        Run(f, "InsidePanel_MouseMove", inside, e)
        Run(f, "InsidePanel_MouseDown", inside, e)
        ' The copy is refused, so only the original remains placed.
        Assert.Equal(1, Placed())
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub B08_MatchCopiesTheOutsideTilesInside()
        NewProject("B8")
        Dim f As frmPanelBuilder = OpenBuilder()
        Panel42(f)
        f.mnuMatch.PerformClick()
        ' Match places an inside tile at level 2, the same level as the outside tile from Panel42.
        Assert.Contains(cTile, Function(t) t.Placed AndAlso t.PanelLocation = TSTPAD.PanelLocations.PanelInside AndAlso t.Level = 2)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub B09_PropertiesShowTheTile()
        NewProject("B9")
        Dim f As frmPanelBuilder = OpenBuilder()
        IntcurrentTile = Panel42(f)
        f.mnuTileProperties.PerformClick()
        Assert.Equal("Acoustic", f.lblPropPanelType.Text)
        ' The height shows as "15 in.", the acoustic tile from Panel42.
        Assert.Equal("15 in.", f.lblPropPanelHeight.Text)
        Assert.Equal("THA15xx", f.lblPropPanelPartnum.Text)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub B10_TileColourIsEditedAndSaved()
        NewProject("B10")
        Dim f As frmPanelBuilder = OpenBuilder()
        Dim t As Integer = Panel42(f)
        IntcurrentTile = t
        Using a As New Answerer(Sub(o As Form)
                                    ' Swatch 2 in the picker is expected to give cColor.Color_2.
                                    DirectCast(o, RALNONEX.frmColorPicker).swatches(2).PerformClick()
                                    Answerer.Button(o, "OK").PerformClick()
                                End Sub)
            f.mnuEditColor.PerformClick()
        End Using
        Dim red As Color = cColor.Color_2
        Assert.Equal(red.ToArgb(), cTile(t).ButtonColor.ToArgb())
        ' Default To Tile copies the current tile's colour into the status bar swatch.
        f.mnuDefaultToTile.PerformClick()
        Assert.Equal(red.ToArgb(), f.picStatusBarColor.BackColor.ToArgb())
        f.cboTypes.Text = "C42"
        ' Saving as C42 writes C42.pty. New then clears the panel, and the double-click reloads
        ' that file, so the colour must survive the save and load.
        f.btnSaveType.PerformClick()
        f.lstTypesList.SelectedItem = "C42.pty"
        f.mnuNew.PerformClick()
        Run(f, "lstTypesList_DoubleClick", f.lstTypesList, EventArgs.Empty)
        Assert.Equal(red.ToArgb(), cTile.First(Function(x) x.Placed).ButtonColor.ToArgb())
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub B11_PanelOptionsSetTrimAndDoor()
        NewProject("B11")
        Dim f As frmPanelBuilder = OpenBuilder()
        Panel42(f)
        ' Square top trim changes the part number from TTTRxx (radius) to TTTSxx.
        Using a As New Answerer(Options("optSquare"))
            f.mnuPanelOptions.PerformClick()
        End Using
        Assert.Equal("TTTSxx", cPanel(0).TopTrimPartnumber)
        ' Right and ball choices in the door's options window give TPD181xxR.
        Frame(f, "Ex_Door_Click", f.Ex_Door, "optRight", "optBall")
        Assert.Equal("TPD181xxR", cPanel(0).PartNumber)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub B13_SpecialsAreMadeAndRemoved()
        Dim dir As String = NewProject("B13")
        Dim f As frmPanelBuilder = OpenBuilder()
        Dim t As Integer = Panel42(f)
        Dim special As Action(Of Form) = Sub(o As Form)
                                              o.Controls.Find("txtcustomerRequest", True)(0).Text = "SPX1"
                                              o.Controls.Find("txtWidth", True)(0).Text = "40"
                                              Answerer.Button(o, "OK").PerformClick()
                                          End Sub
        ' Make Specials acts on IntcurrentTile.
        IntcurrentTile = t
        Using a As New Answerer(special)
            f.mnuMakeSpecials.PerformClick()
        End Using
        Assert.True(cTile(t).Specials.special)
        Assert.Equal("SPX1", cTile(t).Specials.sPartnumber)
        f.mnuRemoveSpecials.PerformClick()
        Assert.False(cTile(t).Specials.special)
        ' the top trim
        selectedPanelIndex = 0
        Using a As New Answerer(special)
            f.mnuCSpecial.PerformClick()
        End Using
        Assert.True(cPanel(0).SpecialTopTrim.special)
        f.mnuCRemoveSpecial.PerformClick()
        Assert.False(cPanel(0).SpecialTopTrim.special)
        ' an add-on
        Run(f, "Ex_AddFrame_MouseMove", f.Ex_AddFrame5, Left)
        Run(f, "Ex_AddFrame_MouseDown", f.Ex_AddFrame5, Left)
        selectedPanelIndex = 1
        Using a As New Answerer(special)
            f.mnuCSpecial.PerformClick()
        End Using
        ' The 40 typed into txtWidth ends the add-on's special part number.
        Assert.EndsWith("40", cPanel(1).PartNumber)
        f.mnuCRemoveSpecial.PerformClick()
        ' all take their plain part numbers again
        Assert.Equal("TPXD15xx", cPanel(1).PartNumber)
        Assert.Equal("TTTRxx", f.lblTopTrim.Text)
        f.cboTypes.Text = "S42"
        f.btnSaveType.PerformClick()
        ' Each width file is named after its width, and "xx" is filled in with it: the 36 file
        ' gets THA1536.
        Assert.Contains("PN=THA1536", IO.File.ReadAllText(dir & "/SIFFILES/36S42.typ"))
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub B14_TypeNameDescriptionAndSifTags()
        NewProject("B14")
        Dim f As frmPanelBuilder = OpenBuilder()
        Panel42(f)
        ' Opening the drop-down suggests the name 42A first for this panel.
        Run(f, "cboTypes_DropDown", f.cboTypes, EventArgs.Empty)
        Assert.Equal("42A", f.cboTypes.Items(0))
        Using a As New Answerer(Sub(o As Form)
                                    ' The tag window's first TextBox receives the text.
                                    o.Controls.OfType(Of TextBox).First().Text = "TAG-TWO"
                                    Answerer.Button(o, "OK").PerformClick()
                                End Sub)
            f.mnuSIFTAG2.PerformClick()
        End Using
        Assert.Equal("TAG-TWO", f.txtTag2.Text)
        Dim tag1 As String = Ini("TAG 1")
        f.mnuSIFTag1.PerformClick()
        ' Tag 1's menu item changes the stored TAG 1 option.
        Assert.NotEqual(tag1, Ini("TAG 1"))
        f.mnuSIFTag3SideLevel.PerformClick()
        ' Choosing side-level for tag 3 stores TAG 3 Is Color as False.
        Assert.Equal("False", Ini("TAG 3 Is Color"))
        f.txtPanelTypeDescription.Text = "Lobby"
        f.cboTypes.Text = "42A"
        f.btnSaveType.PerformClick()
        f.mnuNew.PerformClick()
        ' The description and tag 2 are expected to come back from 42A.pty after New has cleared
        ' them.
        f.lstTypesList.SelectedItem = "42A.pty"
        Run(f, "lstTypesList_DoubleClick", f.lstTypesList, EventArgs.Empty)
        Assert.Equal("Lobby", f.txtPanelTypeDescription.Text)
        Assert.Equal("TAG-TWO", f.txtTag2.Text)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub B15_ViewTogglesAreSaved()
        NewProject("B15")
        Dim f As frmPanelBuilder = OpenBuilder()
        For Each m As KeyValuePair(Of ToolStripMenuItem, String) In New Dictionary(Of ToolStripMenuItem, String) From {
                {f.mnuPN, "Part Number"}, {f.mnuGraphic, "Tile Image"}, {f.mnuStatusbar, "Status Bar"}, {f.mnuOnTop, "Always On Top"}, {f.mnuShowTip, "Show Tip"}}
            Dim before As String = Ini(m.Value)
            ' Each toggle must change its INI value, whichever way it started.
            m.Key.PerformClick()
            Assert.NotEqual(before, Ini(m.Value))
        Next
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub B16_SaveWritesTheTypeFilesAndAsksBeforeOverwriting()
        Dim dir As String = NewProject("B16")
        Dim f As frmPanelBuilder = OpenBuilder()
        Panel42(f)
        f.cboTypes.Text = "S42"
        f.btnSaveType.PerformClick()
        Assert.True(IO.File.Exists(dir & "/S42.pty"))
        Assert.True(IO.File.Exists(dir & "/3DSYM/S42.msb"))
        Assert.True(IO.File.Exists(dir & "/SIFFILES/S42.Jpeg"))
        ' Eight width variants are written, each with its own .sif and .typ file.
        Assert.Equal(8, IO.Directory.GetFiles(dir & "/SIFFILES", "*S42.sif").Length)
        Assert.Equal(8, IO.Directory.GetFiles(dir & "/SIFFILES", "*S42.typ").Length)
        ' each width's file holds that width's part numbers
        For Each typ As String In IO.Directory.GetFiles(dir & "/SIFFILES", "*S42.typ")
            ' The first two characters of the file name are the width. For example, "36S42.typ"
            ' gives "36", so the file must hold PN=THA1536 and PN=TTTR36.
            Dim w As String = IO.Path.GetFileName(typ).Substring(0, 2)
            Assert.Contains("PN=THA15" & w, IO.File.ReadAllText(typ))
            Assert.Contains("PN=TTTR" & w, IO.File.ReadAllText(typ))
        Next
        ' S42 already exists after the first save, so Save shows frmPrompt first. The Answerer is
        ' given no reply here.
        Using a As New Answerer()
            f.mnuSave.PerformClick()
            Assert.Equal("frmPrompt", a.Seen(0).Split("|"c)(1))
        End Using
        ' a name over 20 characters is refused with the code's message
        f.cboTypes.Text = "S42-THE-NAME-IS-MUCH-TOO-LONG"
        Using a As New Answerer()
            f.mnuSave.PerformClick()
            Assert.Contains("no longer than 20 characters", a.Seen(0))
        End Using
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub B17_SavedTypesOpenAsSaved()
        NewProject("B17")
        Dim f As frmPanelBuilder = OpenBuilder()
        Panel42(f)
        ' The total becomes 72, so this add-on adds 30" to the 42" base.
        Run(f, "Ex_AddFrame_MouseMove", f.Ex_AddFrame6, Left)
        Run(f, "Ex_AddFrame_MouseDown", f.Ex_AddFrame6, Left)
        f.cboTypes.Text = "O72"
        f.btnSaveType.PerformClick()
        f.mnuNew.PerformClick()
        ' the popup's Open asks for a selection first
        SelectedListIndex = -1
        Using a As New Answerer()
            f.mnuCOpen.PerformClick()
            Assert.Contains("Please select one type to open.", a.Seen(0))
        End Using
        f.lstTypesList.SelectedItem = "O72.pty"
        ' With an item selected and SelectedListIndex at 0, Enter on the list opens the type.
        SelectedListIndex = 0
        Run(f, "lstTypesList_KeyDown", f.lstTypesList, New KeyEventArgs(Keys.Enter))
        Assert.Equal(cTSTPanel.PanelHeights.PH_42, cPanel(0).pHeight)
        Assert.Equal(cTSTPanel.PanelTypes.AddOn_TPM42, cPanel(1).Type)
        Assert.Equal("72", f.lblTotalHeight.Text)
        Assert.Equal("TTTRxx", cPanel(0).TopTrimPartnumber)
        ' The top trim option loaded back includes its description text.
        Assert.Equal("Radius Top Trim 36""w", cPanel(0).TopTrimOption.PD)
        Assert.Equal("THA15xx", cTile.First(Function(x) x.Placed).PartNumber)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub B16b_SaveNamesEachAddOnSymbolByItsOwnHeight()
        Dim dir As String = NewProject("B16b")
        Dim f As frmPanelBuilder = OpenBuilder()
        Panel42(f)
        ' a 15" add-on under a 6" one
        For Each pic As PictureBox In {f.Ex_AddFrame5, f.Ex_AddFrame4}
            Run(f, "Ex_AddFrame_MouseMove", pic, Left)
            Run(f, "Ex_AddFrame_MouseDown", pic, Left)
        Next
        f.cboTypes.Text = "S63"
        f.btnSaveType.PerformClick()
        ' The 15" add-on's symbol name carries 1536, its own height, rather than the base's.
        Assert.Matches("-1536S_3", IO.File.ReadAllText(dir & "/3DSYM/S63.msb"))
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub B17b_AFileThatFailsToLoadLeavesTheOptionWindowOn()
        NewProject("B17b")
        Dim f As frmPanelBuilder = OpenBuilder()
        ' The flag is set before the load, so the test can show that a failed load leaves it set.
        PRIROLIX.mDeclare.ShowOptionWindow = True
        Using a As New Answerer()
            ' Run hands back the handler's result; Load_PTY gives False for a file that does not
            ' exist.
            Assert.False(CBool(Run(f, "Load_PTY", strTheProjectPath & "/Missing.pty")))
            Assert.Contains("could not be located", a.Seen(0))
        End Using
        Assert.True(PRIROLIX.mDeclare.ShowOptionWindow)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub B18_TypeListSelectsAllAndDeletes()
        Dim dir As String = NewProject("B18")
        Dim f As frmPanelBuilder = OpenBuilder()
        Panel42(f)
        For Each n As String In {"L1", "L2"}
            f.cboTypes.Text = n
            f.btnSaveType.PerformClick()
        Next
        f.mnuSelectAll.PerformClick()
        ' Refresh keeps both saved types selected.
        f.mnuRefresh.PerformClick()
        Assert.Equal(2, f.lstTypesList.SelectedItems.Count)
        Using a As New Answerer(Answerer.Press("Yes"))
            f.mnuDelete.PerformClick()
        End Using
        Assert.Empty(f.lstTypesList.Items)
        ' After confirming, no file remains anywhere under the project folder, including the
        ' sub-folders written by Save.
        Assert.Empty(IO.Directory.GetFiles(dir, "*", IO.SearchOption.AllDirectories))
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub B22_B23_ProjectPathAndAboutWindows()
        NewProject("B22")
        Dim f As frmPanelBuilder = OpenBuilder()
        Using a As New Answerer()
            f.mnuPath.PerformClick()
            f.mnuAbout.PerformClick()
            ' The windows are recorded in the order they open: the project explorer first, then
            ' About.
            Assert.Equal("frmProjectExplorer", a.Seen(0).Split("|"c)(1))
            Assert.Equal("frmAbout", a.Seen(1).Split("|"c)(1))
        End Using
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub B24_CloseAsksToSaveAndBringsTheProjectWindowBack()
        Dim dir As String = NewProject("B24")
        Dim f As frmPanelBuilder = OpenBuilder()
        Panel42(f)
        f.cboTypes.Text = "K42"
        ' typeChanged is still set from building the panel, so closing asks to save. Yes saves
        ' under the name typed, K42. The project window then comes back, and the form is already
        ' closed, so CloseBuilder is not called.
        Using a As New Answerer(Answerer.Press("Yes"))
            f.mnuClose.PerformClick()
            Assert.Contains("Do you want to save changes", a.Seen(0))
            Assert.Equal("frmProjectBuilt", a.Seen(1).Split("|"c)(1))
        End Using
        Assert.True(IO.File.Exists(dir & "/K42.pty"))
    End Sub

End Class
