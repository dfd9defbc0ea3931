' Drives QUALALIN's frmPanelBuilder the way a user would, by calling its private handlers by name
' through Run in the order real input would fire them. Tiles are dragged with MouseDown, a
' Location change, MouseMove and MouseUp, and windows that open are answered by an Answerer.
' OpenBuilder starts the program with the temp path and writes the catalog setting before creating
' the form, and CloseBuilder clears typeChanged so that closing asks nothing. Results are checked
' in the shared cPanel and cTile arrays, in the builder's labels and menus, in the INI settings
' and in the files saved into the project folder.
Imports Xunit
Imports QUALALIN

''' <summary>QUALALIN's builder, opened as the project window opens it, with the catalog view off.</summary>
Public Class QUALALINTests

    ''' <summary>
    ''' These are one-click events at 0,0. The drop and move helpers set the tile's Location before
    ''' the move handler runs, so the click position itself is not used.
    ''' </summary>
    Private Shared ReadOnly LeftClick As New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)
    Private Shared ReadOnly RightClick As New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0)

    Friend Shared Function OpenBuilder(Optional ByVal catalogView As Boolean = False) As frmPanelBuilder
        ' The setting is written before the form exists, so whatever the builder reads from the
        ' settings when it loads already holds the value the test asked for.
        Assert.True(StartPB(IO.Path.GetTempPath()))
        INI_Write("Options", "Catalog View", catalogView.ToString(), strPathINI)
        Dim f As New frmPanelBuilder
        f.Show()
        Pump()
        Return f
    End Function

    Friend Shared Sub CloseBuilder(ByVal f As frmPanelBuilder)
        ' Clearing typeChanged keeps the close from asking to save. Any window that closing opens
        ' is caught by the empty Answerer.
        typeChanged = False
        Using a As New Answerer()
            f.Close()
        End Using
    End Sub

    ''' <summary>Chooses the 29" elevated wall, answering the options window with Standard top trim.</summary>
    Friend Shared Sub ChooseFrame(ByVal f As frmPanelBuilder)
        ' The reply casts the window to frmOptionsPanel, so the test fails at once if a different
        ' window opens. Standard top trim is stored as TopTrims.T.
        Using a As New Answerer(Sub(w)
                                    DirectCast(w, frmOptionsPanel).optStandard.Checked = True
                                    Answerer.Press("OK")(w)
                                End Sub)
            Run(f, "Ex_Elevated_Wall_MouseDown", f.Ex_Elevated_Wall0, LeftClick)
        End Using
    End Sub

    ''' <summary>Drags a new tile from the palette (its Tag picks the height) onto the outside face at top.</summary>
    Friend Shared Function Drop(ByVal f As frmPanelBuilder, ByVal tag As Integer, ByVal type As TDIPAD.TileTypes, ByVal top As Integer) As TDIPAD
        ' newTile_MouseDown creates the tile and leaves its index in IntcurrentTile. The tile is
        ' then put at the outside panel's left edge at the given top, so the move and mouse-up
        ' handlers judge the placement from there.
        Run(f, "newTile_MouseDown", tag, LeftClick, type)
        Dim i As Integer = IntcurrentTile
        cTile(i).Location = New Point(outsidePanelLeft, top)
        Run(f, "TileMouseMove", i)
        Run(f, "TileMouseUp", i, False)
        Return cTile(i)
    End Function

    ''' <summary>Drags a placed tile by its own handlers and lets it go with its top-left at where.</summary>
    Private Shared Sub Move(ByVal f As frmPanelBuilder, ByVal t As TDIPAD, ByVal where As Point)
        ' The order matches a real drag: press, move the tile, let the move handler run, then
        ' release. Index is cast because TileMouseMove takes an Integer.
        Run(f, "cTile_MouseDown", t, LeftClick)
        t.Location = where
        Run(f, "TileMouseMove", CInt(t.Index))
        Run(f, "cTile_MouseUp", t, LeftClick)
    End Sub

    ''' <summary>The form-client top of a control of the builder.</summary>
    Private Shared Function TopOf(ByVal f As frmPanelBuilder, ByVal c As Control) As Integer
        ' The control's origin is taken to screen coordinates and then into the builder's client
        ' area. This turns a form-level height such as Tile_Level2 into a y inside a panel.
        Return f.PointToClient(c.PointToScreen(Point.Empty)).Y
    End Function

    <Fact>
    Public Sub BuilderOpensWithPaletteSettingsAndTheProjectTypes()
        Dim dir As String = NewProject("Q1")
        ' A type file that already exists in the project folder must appear in the list when the
        ' builder opens.
        IO.File.WriteAllText(dir & "/Old.pty", "[PanelBuilder Info]")
        Dim f As frmPanelBuilder = OpenBuilder()
        Assert.True(f.TabG_9.Checked)
        Assert.True(f.TabG_10.Visible)
        Assert.Contains("Old.pty", f.lstTypesList.Items.Cast(Of String))
        Assert.False(f.btCatalogView.Checked)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub FrameTileAndAddOnWindowAreBuiltAndNewClearsThem()
        NewProject("Q2")
        Dim f As frmPanelBuilder = OpenBuilder()
        ChooseFrame(f)
        Assert.Equal("UNPER29xx", cPanel(0).PartNumber)
        Assert.Equal(cBELROLIOPanel.TopTrims.T, cPanel(0).TopTrim)
        Assert.False(cPanel(0).Complete)
        ' a 13" tile does not fit the base level; a 22" one does
        Assert.False(Drop(f, 4, TDIPAD.TileTypes.SolidD, Tile_Level2).Placed)
        Dim t As TDIPAD = Drop(f, 6, TDIPAD.TileTypes.SolidD, Tile_Level2)
        Assert.True(t.Placed)
        Assert.Equal("UNESD22xx", t.PartNumber)
        Assert.False(t.Complete)
        ' a 22" single-glazed add-on window, then no second one
        Run(f.Ex_AddOnWinSgl_3, "OnMouseMove", LeftClick)
        Run(f.Ex_AddOnWinSgl_3, "OnClick", EventArgs.Empty)
        Assert.Equal("UNPWSN22xx", cPanel(1).PartNumber)
        Assert.Equal("51", f.lblTotalHeight.Text)
        ' A second add-on is refused: StackOnCount stays at 1 until Remove Top takes it back to 0,
        ' and the total returns to 29.
        Run(f.Ex_AddOnWinDbl_0, "OnMouseMove", LeftClick)
        Run(f.Ex_AddOnWinDbl_0, "OnClick", EventArgs.Empty)
        Assert.Equal(1, cPanel(0).StackOnCount)
        f.mnuRemoveTop.PerformClick()
        Assert.Equal(0, cPanel(0).StackOnCount)
        Assert.Equal("29", f.lblTotalHeight.Text)
        ' New unplaces the tile object and resets the panel type to PT_None.
        f.mnuNew.PerformClick()
        Assert.False(t.Placed)
        Assert.Equal(cBELROLIOPanel.PanelTypes.PT_None, cPanel(0).Type)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub TilesMoveInsertMatchAndDelete()
        NewProject("Q3")
        Dim f As frmPanelBuilder = OpenBuilder()
        ChooseFrame(f)
        Dim t As TDIPAD
        ' Dropping a power tile opens its options window, which "Ok" accepts.
        Using a As New Answerer(Answerer.Press("Ok"))
            t = Drop(f, 6, TDIPAD.TileTypes.SolidPowerD, Tile_Level2)
        End Using
        Run(f, "cTile_MouseDown", t, RightClick)
        ' popup Insert, Ctrl held, a click on the inside face puts a copy there
        f.mnuInsertTile.PerformClick()
        ' With Ctrl held, the pointer goes over the inside panel at x 2 and y = Tile_Level2 minus
        ' the panel's top, so the press lands at the same level as the outside tile.
        Run(f, "frmBuilder_KeyDown", f, New KeyEventArgs(Keys.ControlKey))
        Run(f.InsidePanel_0, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 2, Tile_Level2 - TopOf(f, f.InsidePanel_0), 0))
        Run(f.InsidePanel_0, "OnMouseDown", LeftClick)
        Run(f, "frmBuilder_KeyUp", f, New KeyEventArgs(Keys.ControlKey))
        Dim copy As TDIPAD = cTile.First(Function(x) x.Placed AndAlso x.PanelLocation = TDIPAD.PanelLocations.PanelInside)
        Assert.Equal(t.PartNumber, copy.PartNumber)
        ' match replaces the inside with a copy of the outside
        f.mnuMatch.PerformClick()
        ' Match leaves exactly one tile on the inside rather than adding to the copy already
        ' there.
        Assert.Equal(1, cTile.Count(Function(x) x.Placed AndAlso x.PanelLocation = TDIPAD.PanelLocations.PanelInside))
        ' dragged off the panel it asks; No puts it back, Yes deletes it
        Using a As New Answerer(Answerer.Press("No"), Answerer.Press("Yes"))
            Move(f, t, Point.Empty)
            Assert.True(t.Placed)
            Move(f, t, Point.Empty)
            Assert.False(t.Placed)
            Assert.Equal("  Confirm Delete|Are you sure you want to delete this Fascia?", a.Seen(0))
        End Using
        f.mnuClearAll.PerformClick()
        Assert.False(cTile.Any(Function(x) x.Placed))
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub PropertiesColourAndPanelOptionsOfTheTileAndFrame()
        NewProject("Q4")
        Dim f As frmPanelBuilder = OpenBuilder()
        ChooseFrame(f)
        Dim t As TDIPAD = Drop(f, 6, TDIPAD.TileTypes.TackableD, Tile_Level2)
        ' The right click selects the tile for the popup menu whose items are then clicked.
        Run(f, "cTile_MouseDown", t, RightClick)
        f.mnuTileProperties.PerformClick()
        Assert.Equal("22 in.", f.lblPropPanelHeight.Text)
        Assert.Equal(t.PartNumber, f.lblPropPanelPartnum.Text)
        ' the colour picker's second swatch becomes the tile's colour, then the default
        Using a As New Answerer(Sub(w)
                                    ' Colours are compared by ToArgb because Color equality also
                                    ' compares whether a colour is named, not just its value.
                                    DirectCast(w, RALNONEX.frmColorPicker).swatches(2).PerformClick()
                                    Answerer.Press("OK")(w)
                                End Sub)
            f.mnuEditColor.PerformClick()
        End Using
        Assert.Equal(ColorColor(2).ToArgb(), t.ButtonColor.ToArgb())
        ' Default To Tile makes the tile's colour the colour shown in the status bar.
        f.mnuDefaultToTile.PerformClick()
        Assert.Equal(t.ButtonColor, f.picStatusBarColor.BackColor)
        ' panel options: no top trim
        Using a As New Answerer(Sub(w)
                                    ' No top trim is stored as TopTrims.N and shown as "None".
                                    DirectCast(w, frmOptionsPanel).optNone.Checked = True
                                    Answerer.Press("OK")(w)
                                End Sub)
            f.mnuPanelOptions.PerformClick()
        End Using
        Assert.Equal(cBELROLIOPanel.TopTrims.N, cPanel(0).TopTrim)
        Assert.Equal("None", f.lblToptrim.Text)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub PowerAndWhiteboardTileOptionsAndSpecials()
        NewProject("Q5")
        Dim f As frmPanelBuilder = OpenBuilder()
        ChooseFrame(f)
        ' a power fascia asks its options when dropped
        Dim p As TDIPAD
        Using a As New Answerer(Sub(x)
                                    ' optLeft sets the power orientation to L. The form name is
                                    ' the second part of the Seen entry.
                                    DirectCast(x, frmPowerOptions).optLeft.Checked = True
                                    Answerer.Press("Ok")(x)
                                End Sub)
            p = Drop(f, 6, TDIPAD.TileTypes.SolidPowerD, Tile_Level2)
            Assert.Equal("frmPowerOptions", a.Seen(0).Split("|"c)(1))
        End Using
        Assert.Equal(TDIPAD.PowerCommOrientations.L, p.PowerCommOrientation)
        Run(f, "cTile_MouseDown", p, RightClick)
        f.mnuDeleteTile.PerformClick()
        Assert.False(p.Placed)
        ' a light whiteboard asks its tray, and its popup offers the tray option again
        Dim w As TDIPAD
        Using a As New Answerer(Answerer.Press("OK"))
            w = Drop(f, 6, TDIPAD.TileTypes.WhiteboardL, Tile_Level2)
        End Using
        Assert.Equal("UNEMBT22xx", w.PartNumber)
        Run(f, "cTile_MouseDown", w, RightClick)
        ' The popup's Opening handler is run directly because no menu is shown. It enables the
        ' tray option for a whiteboard and hides the power option.
        Run(f, "mnuPopupTile_Opening", f, New ComponentModel.CancelEventArgs())
        Assert.True(f.mnuWhiteboardTrayOption.Available)
        Assert.False(f.mnuPowerCommOption.Available)
        ' make the tile special
        Using a As New Answerer(Sub(x)
                                    Dim s As frmSpecials = DirectCast(x, frmSpecials)
                                    s.txtWidth.Text = "45"
                                    s.txtcustomerRequest.Text = "1234"
                                    Answerer.Press("OK")(x)
                                End Sub)
            f.mnuMakeSpecials.PerformClick()
        End Using
        Assert.True(w.Specials.special)
        Assert.Equal("45", w.Specials.sWidth)
        ' Opening runs again so that the menu reflects the tile now being special before Remove
        ' Specials is clicked. Removing it restores the whiteboard's original part number.
        Run(f, "mnuPopupTile_Opening", f, New ComponentModel.CancelEventArgs())
        f.munRemoveSpecials.PerformClick()
        Assert.False(w.Specials.special)
        Assert.Equal("UNEMBT22xx", w.PartNumber)
        ' the top trim's popup makes it special too
        RightClickOn(f.lblToptrim)
        Using a As New Answerer(Sub(x)
                                    DirectCast(x, frmSpecials).txtcustomerRequest.Text = "77"
                                    Answerer.Press("OK")(x)
                                End Sub)
            f.mnuCSpecial.PerformClick()
        End Using
        Assert.Equal("77", f.lblToptrim.Text)
        ' removing the special rebuilds the plain top trim's part number
        RightClickOn(f.lblToptrim)
        f.mnuCRemoveSpecial.PerformClick()
        Assert.Equal("UNTTxx", f.lblToptrim.Text)
        ' the frame's popup then offers no top trim special
        RightClickOn(f.pnlDesign)
        Assert.False(f.mnuCSpecial.Enabled)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub SaveOverwriteOpenAndDeleteTheType()
        Dim dir As String = NewProject("Q6")
        ' The builder is opened with catalog view on. The name typed as "wall1" is saved in
        ' capitals as WALL1.
        Dim f As frmPanelBuilder = OpenBuilder(True)
        ChooseFrame(f)
        Drop(f, 6, TDIPAD.TileTypes.SolidD, Tile_Level2)
        Run(f.Ex_AddOnWinSgl_3, "OnMouseMove", LeftClick)
        Run(f.Ex_AddOnWinSgl_3, "OnClick", EventArgs.Empty)
        f.cboTypes.Text = "wall1"
        f.txtPanelTypeDescription.Text = "Front wall"
        f.txtTag2.Text = "T2"
        f.btnSaveType.PerformClick()
        Assert.True(IO.File.Exists(dir & "/WALL1.pty"))
        Assert.True(IO.File.Exists(dir & "/3DSYM/WALL1.msb"))
        Assert.True(IO.File.Exists(dir & "/SIFFILES/WALL1.Jpeg"))
        ' the .typ lists the add-on window with its option
        Assert.Matches("ITP=UNPWSN22(\r?\n(?!IT=).*)*\r?\nION=PT1", IO.File.ReadAllText(dir & "/SIFFILES/36WALL1.typ"))
        Dim sif As String = IO.File.ReadAllText(dir & "/SIFFILES/36WALL1.sif")
        Assert.Contains("TL=0.00", sif)
        ' In the .sif, the add-on's part number ends in 36 where the builder shows xx.
        Assert.Contains("PN=UNPWSN2236", sif)
        Assert.Contains("T2=T2", sif)
        ' saving again asks before the files are replaced
        Using a As New Answerer(Answerer.Press("Ok"))
            f.btnSaveType.PerformClick()
            Assert.Equal("frmPrompt", a.Seen(0).Split("|"c)(1))
        End Using
        ' New, then open it from the list: frame, add-on, tile and description come back
        f.mnuNew.PerformClick()
        ' The entry is selected and then the double-click handler is run, which is how the list
        ' opens a type.
        f.lstTypesList.SelectedItem = "WALL1.pty"
        Run(f, "lstTypesList_DoubleClick", f.lstTypesList, EventArgs.Empty)
        Assert.Equal("UNPWSN22xx", cPanel(1).PartNumber)
        Assert.Equal("22", f.lblAddOnHeight.Text)
        Assert.Equal("51", f.lblTotalHeight.Text)
        Assert.Equal("Front wall", f.txtPanelTypeDescription.Text)
        Assert.Equal(1, cTile.Count(Function(x) x.Placed))
        ' select all and delete: every file of the type goes
        f.mnuSelectAll.PerformClick()
        ' Select All followed by Delete, confirmed with Yes, must leave no file at all, subfolders
        ' included, and an empty list.
        Using a As New Answerer(Answerer.Press("Yes"))
            f.mnuDelete.PerformClick()
        End Using
        Assert.Empty(IO.Directory.GetFiles(dir, "*", IO.SearchOption.AllDirectories))
        Assert.Equal(0, f.lstTypesList.Items.Count)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub ViewAndSifOptionsAreKeptInTheSettings()
        NewProject("Q7")
        Dim f As frmPanelBuilder = OpenBuilder()
        ' Each menu click is expected to show up at once in the status bar's visibility and in the
        ' INI keys checked below.
        f.mnuPN.PerformClick()
        f.mnuStatusbar.PerformClick()
        f.mnuSIFTag1.PerformClick()
        f.mnuSIFTag3SideLevel.PerformClick()
        Assert.False(f.StatusBar.Visible)
        Assert.Equal("False", INI_Read("Options", "Status Bar", strPathINI))
        Assert.Equal("False", INI_Read("Options", "Part Number", strPathINI))
        Assert.Equal("True", INI_Read("Options", "TAG 1", strPathINI))
        Assert.Equal("False", INI_Read("Options", "tag 3 is color", strPathINI))
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub ProjectPathAboutAndCloseBringsTheProjectWindowBack()
        NewProject("Q8")
        Dim f As frmPanelBuilder = OpenBuilder()
        ChooseFrame(f)
        ' With no replies, both windows open: the project explorer first, then the about box.
        Using a As New Answerer()
            f.mnuPath.PerformClick()
            f.mnuAbout.PerformClick()
            Assert.Equal("frmProjectExplorer", a.Seen(0).Split("|"c)(1))
            Assert.Equal("frmAbout", a.Seen(1).Split("|"c)(1))
        End Using
        ' a changed type asks to be saved; Cancel keeps the builder open, No closes it
        typeChanged = True
        Using a As New Answerer(Answerer.Press("Cancel"), Answerer.Press("No"))
            f.Close()
            Assert.True(f.Visible)
            f.Close()
            Assert.Equal("Save Changes", a.Seen(1).Split("|"c)(0))
            Assert.Equal("frmProjectBuilt", a.Seen(2).Split("|"c)(1))
        End Using
    End Sub

    <Fact>
    Public Sub TileHeightTextRoundTripsFor23And42()
        ' TH_42 gives "42", and converting 23 to text and back returns TH_23.
        Assert.Equal("42", ConvertTileHeight_TH_STR(TDIPAD.TileHeights.TH_42))
        Assert.Equal(TDIPAD.TileHeights.TH_23, ConvertTileHeight_STR_TH(ConvertTileHeight_TH_STR(TDIPAD.TileHeights.TH_23)))
    End Sub

    <Fact>
    Public Sub PlacementTintKeepsTheTilePicture()
        ' Place_OK clears the background image, and Place_Default brings back the very same bitmap
        ' object. Using disposes both.
        Using t As New TDIPAD, bmp As New Bitmap(4, 4)
            t.Picture = bmp
            t.Placeable = DragButton.PlacementConstants.Place_OK
            Assert.Null(t.BackgroundImage)
            t.Placeable = DragButton.PlacementConstants.Place_Default
            Assert.Same(bmp, t.Picture)
            Assert.Same(bmp, t.BackgroundImage)
        End Using
    End Sub

End Class
