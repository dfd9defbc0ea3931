' Tests NORLENO's panel builder the same way: menu clicks and private handlers run by name, then
' checks on cPanel, cTile and the files in a fresh project folder. OpenBuilder can turn off one
' more setting besides catalog view. Drop places tiles by moving the real cursor over a face. Pick
' right-clicks a tile so the popup's items act on it. Saves mostly go through btnSaveType, whose
' file name comes from the stacked height, for example 36.pty for a plain 36" frame. The last few
' tests call module routines such as ReadCatalogTempFile and ImportingPanelFrameOptions on shared
' arrays directly, with no form open.
Imports Xunit
Imports NORLENO

''' <summary>NORLENO's builder, opened as the project window opens it, with catalog view off.</summary>
Public Class NORLENOTests

    ''' <summary>
    ''' The default repeats Catalog View, so a call without an argument writes that one setting
    ''' twice and turns off nothing else.
    ''' </summary>
    Friend Shared Function OpenBuilder(Optional ByVal setting As String = "Catalog View") As frmPanelBuilder
        Assert.True(StartPB())
        RALNONEX.INI_Write("Options", "Catalog View", "False", strPathINI)
        RALNONEX.INI_Write("Options", setting, "False", strPathINI)
        Dim f As New frmPanelBuilder
        f.Show()
        ' Pump runs after Show and before the form is handed back.
        Pump()
        Return f
    End Function

    Friend Shared Sub CloseBuilder(ByVal f As frmPanelBuilder)
        ' typeChanged is cleared first; the closing test, which skips this helper, shows that a
        ' changed type otherwise brings a save question.
        typeChanged = False
        Using a As New Answerer()
            f.Close()
        End Using
    End Sub

    ''' <summary>A frame (a Standard 36" one unless told), its options window answered with OK.</summary>
    Friend Shared Sub Frame(ByVal f As frmPanelBuilder, Optional ByVal handler As String = "Ex_Standard_MouseDown", Optional ByVal pic As PictureBox = Nothing)
        Using a As New Answerer(Answerer.Press("OK"))
            ' An optional parameter's default must be a constant, so the Standard palette picture
            ' is filled in here when none is given.
            Run(f, handler, If(pic, f.Ex_Standard0), New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
            Pump()
        End Using
    End Sub

    ''' <summary>Drags a palette tile by its own handler to the point (x, y) of a panel face and drops it.</summary>
    Friend Shared Function Drop(ByVal f As frmPanelBuilder, ByVal handler As String, ByVal pic As PictureBox, ByVal face As Control, ByVal x As Integer, ByVal y As Integer) As TLEPAD
        ' The palette mouse-down creates the dragged tile at cTile(IntcurrentTile), which is read
        ' right after.
        Run(f, handler, pic, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        Dim t As TLEPAD = cTile(IntcurrentTile)
        ' TileMouseMove takes only the tile's index, so the drop point is given by moving the
        ' system cursor to the face point in screen coordinates.
        Cursor.Position = face.PointToScreen(New Point(x, y))
        For i As Integer = 1 To 3
            Run(f, "TileMouseMove", CInt(t.Index))
        Next
        ' False marks a new tile from the palette; moving a placed tile passes True, as the
        ' drag-off test does.
        Run(f, "TileMouseUp", CInt(t.Index), False)
        Pump()
        Return t
    End Function

    ''' <summary>A right click on the tile, as before its popup menu opens.</summary>
    Private Shared Sub Pick(ByVal f As frmPanelBuilder, ByVal t As TLEPAD)
        Run(f, "cTile_MouseDown", t, New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0))
    End Sub

    Friend Shared Function Acoustic30(ByVal f As frmPanelBuilder) As TLEPAD
        ' Ex_Acoustic8 gives a 30" tile (KES30xx) with its corner at (1, 1) on the base frame's
        ' outside face.
        Return Drop(f, "Ex_Acoustic_MouseDown", f.Ex_Acoustic8, f.OutsidePanel_0, 1, 1)
    End Function

    <Fact>
    Public Sub BuilderOpensWithItsSettingsAndTheProjectTypes()
        Dim dir As String = NewProject("N1")
        IO.File.WriteAllText(dir & "/Old.pty", "[PanelBuilder Info]")
        ' Turns off Part Number as well, which leaves btPN unchecked.
        Dim f As frmPanelBuilder = OpenBuilder("Part Number")
        Assert.Contains("Old.pty", f.lstTypesList.Items.Cast(Of String))
        Assert.False(f.btPN.Checked)
        Assert.True(f.TabG_5.Checked)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub ChoosingAFrameShowsItsOptionsAndMarksItIncomplete()
        NewProject("N2")
        Dim f As frmPanelBuilder = OpenBuilder()
        Using a As New Answerer(Answerer.Press("OK"))
            Run(f, "Ex_Standard_MouseDown", f.Ex_Standard0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
            ' The options window is the first window the palette click raises.
            Assert.Equal("frmOptionsPanel", a.Seen(0).Split("|"c)(1))
        End Using
        Assert.Equal("KPWT36xx", cPanel(0).PartNumber)
        Assert.Equal("??", cPanel(0).sifData.ONs(1, 1))
        ' New clears it again
        f.mnuNew.PerformClick()
        Assert.Equal(cTLEPanel.PanelTypes.PT_None, cPanel(0).Type)
        Assert.False(f.OutsidePanel_0.Visible)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub AddOnFramesStackAndComeOffAgain()
        NewProject("N3")
        Dim f As frmPanelBuilder = OpenBuilder()
        Frame(f)
        ' The same 15" add-on box is clicked twice: 36 + 15 + 15 = 66, the total height label.
        For Each pic As PictureBox In {f.Ex_AddFrame_0, f.Ex_AddFrame_0}
            Run(f, "Ex_AddFrame_MouseDown", pic, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        Next
        Assert.Equal(2, cPanel(0).StackOnCount)
        Assert.Equal("66", f.lblTotalHeight.Text)
        f.mnuRemoveTop.PerformClick()
        Assert.Equal(1, cPanel(0).StackOnCount)
        f.mnuRemoveAll.PerformClick()
        Assert.Equal(0, cPanel(0).StackOnCount)
        ' After Remove All, the first add-on's face is hidden again.
        Assert.False(f.OutsidePanel_1.Visible)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub ADroppedTileGetsItsPartNumberAndIsMarkedIncomplete()
        NewProject("N4")
        Dim f As frmPanelBuilder = OpenBuilder()
        Frame(f)
        Dim t As TLEPAD = Acoustic30(f)
        Assert.True(t.Placed)
        Assert.Equal("KES30xx", t.PartNumber)
        Assert.Equal(TLEPAD.PanelLocations.PanelOutside, t.PanelLocation)
        Assert.False(t.Complete)
        Assert.Equal("??", t.sifData.ONs(1, 1))
        ' a second 30" tile over the first breaks the rules and is not placed
        Assert.False(Acoustic30(f).Placed)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub ATileDraggedOffThePanelIsDeletedWhenTheUserAgrees()
        NewProject("N5")
        Dim f As frmPanelBuilder = OpenBuilder()
        Frame(f)
        Dim t As TLEPAD = Acoustic30(f)
        ' True picks up the placed tile for a move rather than creating one.
        Run(f, "TileMouseDown", t.Index, t.Type, t.TileHeight, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0), True)
        ' A point near the form's own corner lies off every panel face.
        Cursor.Position = f.PointToScreen(New Point(5, 5))
        Run(f, "TileMouseMove", CInt(t.Index))
        Run(f, "TileMouseMove", CInt(t.Index))
        Using a As New Answerer(Answerer.Press("Yes"))
            ' The release off the panel asks whether to delete the tile; Yes removes it.
            Run(f, "TileMouseUp", CInt(t.Index), True)
            Assert.Contains("delete this tile", a.Seen(0))
        End Using
        Assert.False(t.Placed)
        ' the popup's Delete Element and Clear All take tiles off too
        Dim u As TLEPAD = Acoustic30(f)
        ' Pick makes u the tile that Delete Element acts on.
        Pick(f, u)
        f.mnuDeleteTile.PerformClick()
        Assert.False(u.Placed)
        Acoustic30(f)
        f.mnuClearAll.PerformClick()
        Assert.False(TilePlaced())
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub ACapturedTileIsInsertedWithCtrlClick()
        NewProject("N7")
        Dim f As frmPanelBuilder = OpenBuilder()
        ' A segmented frame from Ex_Segmented3; the tile from Ex_Acoustic3 is a 15" one, KES15xx.
        Frame(f, "Ex_Segmented_MouseDown", f.Ex_Segmented3)
        Dim t As TLEPAD = Drop(f, "Ex_Acoustic_MouseDown", f.Ex_Acoustic3, f.OutsidePanel_0, 1, 1)
        Pick(f, t)
        f.mnuInsertTile.PerformClick()
        ' Ctrl goes down as the keyboard sends it: to the focused control (the type list); the form sees it first only with KeyPreview
        Run(f.lstTypesList, "WndProc", Message.Create(f.lstTypesList.Handle, &H100, New IntPtr(Keys.ControlKey), IntPtr.Zero))
        ' (2, 2) is a point inside InsidePanel_0; the move comes before the click, as a real
        ' pointer would.
        Dim click As New MouseEventArgs(MouseButtons.Left, 1, 2, 2, 0)
        Run(f, "InsidePanel_MouseMove", f.InsidePanel_0, click)
        Run(f, "InsidePanel_MouseDown", f.InsidePanel_0, click)
        ' The insert puts a copy with the captured tile's part number on the inside face.
        Assert.Contains(cTile, Function(c) c.Placed AndAlso c.PanelLocation = TLEPAD.PanelLocations.PanelInside AndAlso c.PartNumber = "KES15xx")
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub MatchCopiesTheOutsideTilesToTheInside()
        NewProject("N8")
        Dim f As frmPanelBuilder = OpenBuilder()
        Frame(f)
        Acoustic30(f)
        f.mnuMatch.PerformClick()
        ' Match leaves an acoustic tile placed on the inside face.
        Assert.Contains(cTile, Function(c) c.Placed AndAlso c.PanelLocation = TLEPAD.PanelLocations.PanelInside AndAlso c.Type = TLEPAD.TileTypes.Acoustic)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub PropertiesShowTheTile()
        NewProject("N9")
        Dim f As frmPanelBuilder = OpenBuilder()
        Frame(f)
        Pick(f, Acoustic30(f))
        f.mnuTileProperties.PerformClick()
        Assert.Equal("KES30xx", f.lblPropPanelPartnum.Text)
        Assert.Equal("30 in.", f.lblPropPanelHeight.Text)
        Assert.Equal("Base", f.lblPropPanelLocation.Text)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub TileColoursAreEditedAndSaved()
        Dim dir As String = NewProject("N10")
        Dim f As frmPanelBuilder = OpenBuilder()
        Frame(f)
        Dim t As TLEPAD = Acoustic30(f)
        Pick(f, t)
        ' the picker: the third swatch, OK
        Using a As New Answerer(Sub(p As Form)
                                    ' Swatch index 3 gives cColor.Color_3 here, as the next
                                    ' assertion shows.
                                    DirectCast(p, RALNONEX.frmColorPicker).swatches(3).PerformClick()
                                    Answerer.Button(p, "OK").PerformClick()
                                End Sub)
            f.mnuEditColor.PerformClick()
        End Using
        ' Colors are compared by ToArgb because Color equality also compares whether a color is
        ' named.
        Assert.Equal(cColor.Color_3.ToArgb, t.ButtonColor.ToArgb)
        f.mnuDefaultToTile.PerformClick()
        Assert.Equal(cColor.Color_3.ToArgb, f.picStatusBarColor.BackColor.ToArgb)
        ' Red is set on the status bar first, so the tile's red can only have come from Tile To
        ' Default.
        f.picStatusBarColor.BackColor = Color.Red
        f.mnuTileToDefault.PerformClick()
        Assert.Equal(Color.Red.ToArgb, t.ButtonColor.ToArgb)
        f.btnSaveType.PerformClick()
        ' The default name for a 36" frame is 36.pty; the color is stored as its OLE value,
        ' written as a number.
        Assert.Equal(CStr(ColorTranslator.ToOle(Color.Red)), RALNONEX.INI_Read("Tiles", "Tile_0_tColor", dir & "/36.pty"))
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub PanelOptionsChangeTheFrameStyle()
        NewProject("N11")
        Dim f As frmPanelBuilder = OpenBuilder()
        Frame(f)
        Using a As New Answerer(Sub(p As Form)
                                    DirectCast(p, frmOptionsPanel).optElevated.Checked = True
                                    Answerer.Button(p, "OK").PerformClick()
                                End Sub)
            f.mnuPanelOptions.PerformClick()
        End Using
        ' Choosing Elevated in the options turns KPWT36xx into KPET36xx.
        Assert.Equal("KPET36xx", cPanel(0).PartNumber)
        ' a door's swing
        Using a As New Answerer(Answerer.Press("OK"), Sub(p As Form)
                                                          DirectCast(p, frmOptionsPanel).optRight.Checked = True
                                                          Answerer.Button(p, "OK").PerformClick()
                                                      End Sub)
            Run(f, "Ex_Door_Click", f.Ex_Door, EventArgs.Empty)
            f.mnuPanelOptions.PerformClick()
        End Using
        Assert.Equal("R", f.lblDoorSwing.Text)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub SpecialsAreMadeAndRemoved()
        Dim dir As String = NewProject("N13")
        Dim f As frmPanelBuilder = OpenBuilder()
        Frame(f)
        Dim t As TLEPAD = Acoustic30(f)
        Pick(f, t)
        Dim fill As Action(Of Form) = Sub(p As Form)
                                          Dim s As frmSpecials = DirectCast(p, frmSpecials)
                                          s.txtWidth.Text = "40" : s.txtcustomerRequest.Text = "77" : s.txtPartDescription.Text = "Odd one"
                                          s.btnOk.PerformClick()
                                      End Sub
        ' a missing width is refused with the form's message
        Using a As New Answerer(Sub(p As Form)
                                    Answerer.Button(p, "OK").PerformClick()
                                    fill(p)
                                End Sub, Answerer.Press("OK"))
            f.mnuMakeSpecials.PerformClick()
            Assert.Contains("Width cannot", a.Seen(1))
        End Using
        ' The width replaces "xx": KES30 joined with 40 gives KES3040, and a special tile is drawn
        ' in red.
        Assert.Equal("KES3040", t.PartNumber)
        Assert.Equal(Color.Red.ToArgb, t.ForeColor.ToArgb)
        f.btnSaveType.PerformClick()
        ' The SIF for width 40 of type 36 is 4036.sif, and it carries the customer request as
        ' SN=77.
        Assert.Contains("SN=77", IO.File.ReadAllText(dir & "/SIFFILES/4036.sif"))
        f.munRemoveSpecials.PerformClick()
        Assert.False(t.Specials.special)
        Assert.Equal("KES30xx", t.PartNumber)
        ' the top trim's special
        Using a As New Answerer(fill)
            f.mnuCSpecial.PerformClick()
        End Using
        ' The trim's special width gives KTR40; removing it shows KTRxx again.
        Assert.Equal("KTR40", cPanel(0).TopTrimPartnumber)
        f.mnuCRemoveSpecial.PerformClick()
        Assert.Equal("KTRxx", f.lblTopTrim.Text)
        ' an add-on's special
        Run(f, "Ex_AddFrame_MouseDown", f.Ex_AddFrame_0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        ' Index 1 is the add-on just stacked, so the special goes to it rather than to the base.
        selectedPanelIndex = 1
        Using a As New Answerer(fill)
            f.mnuCSpecial.PerformClick()
        End Using
        Assert.EndsWith("40", cPanel(1).PartNumber)
        f.mnuCRemoveSpecial.PerformClick()
        Assert.EndsWith("xx", cPanel(1).PartNumber)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub TypeNameDescriptionAndSifTagsGoIntoTheFiles()
        Dim dir As String = NewProject("N14")
        Dim f As frmPanelBuilder = OpenBuilder()
        Frame(f)
        Run(f, "cboTypes_DropDown", f.cboTypes, EventArgs.Empty)
        ' With a 36" frame the first suggested name is 36A; 36B is typed instead.
        Assert.Equal("36A", f.cboTypes.Items(0))
        f.cboTypes.Text = "36B"
        f.txtPanelTypeDescription.Text = "Office wall"
        Using a As New Answerer(Sub(p As Form)
                                    ' The tag window's first text box takes the value; Press("OK")
                                    ' is then applied to that same window.
                                    p.Controls.OfType(Of TextBox).First.Text = "TAGTWO"
                                    Answerer.Press("OK")(p)
                                End Sub)
            f.mnuSIFTAG2.PerformClick()
        End Using
        f.mnuSIFTag3SideLevel.PerformClick()
        ' Side Level for TAG 3 turns the color choice off in the settings.
        Assert.Equal("False", RALNONEX.INI_Read("Options", "TAG 3 Is Color", strPathINI))
        f.btnSaveType.PerformClick()
        Assert.Equal("Office wall", RALNONEX.INI_Read("PanelBuilder Info", "Panel Type Description", dir & "/36B.pty"))
        ' The SIF for the 36" width of type 36B is 3636B.sif.
        Assert.Contains("T2=TAGTWO", IO.File.ReadAllText(dir & "/SIFFILES/3636B.sif"))
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub ViewTogglesAreKeptInTheSettings()
        NewProject("N15")
        Dim f As frmPanelBuilder = OpenBuilder()
        Dim keys() As String = {"Part Number", "Tile Image", "Status Bar", "Always On Top", "Show Tip"}
        ' Index-aligned with keys: each menu's setting has the same position in both arrays.
        Dim menus() As ToolStripMenuItem = {f.mnuPN, f.mnuGraphic, f.mnuStatusbar, f.mnuOnTop, f.mnuShowTip}
        For i As Integer = 0 To 4
            Dim was As Boolean = menus(i).Checked
            menus(i).PerformClick()
            Assert.NotEqual(was, menus(i).Checked)
            ' CStr of a Boolean gives "True" or "False", the form in which the settings file holds
            ' each toggle.
            Assert.Equal(CStr(Not was), RALNONEX.INI_Read("Options", keys(i), strPathINI))
        Next
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub SaveWritesTheFilesAndAsksBeforeOverwriting()
        Dim dir As String = NewProject("N16")
        Dim f As frmPanelBuilder = OpenBuilder()
        Frame(f)
        Acoustic30(f)
        f.btnSaveType.PerformClick()
        For Each p As String In {"/36.pty", "/3DSYM/36.msb", "/SIFFILES/36.Jpeg", "/SIFFILES/3636.sif", "/SIFFILES/3636.typ"}
            Assert.True(IO.File.Exists(dir & p), p)
        Next
        ' "*36.sif" matches one file per width of type 36, seven in all, 3636.sif among them.
        Assert.Equal(7, IO.Directory.GetFiles(dir & "/SIFFILES", "*36.sif").Length)
        ' the same name again: a new type asks before it replaces the file
        f.mnuNew.PerformClick()
        Frame(f)
        ' Ok in the prompt replaces the old file with the new type, which has no tile.
        Using a As New Answerer(Answerer.Press("Ok"))
            f.btnSaveType.PerformClick()
            Assert.Equal("frmPrompt", a.Seen(0).Split("|"c)(1))
        End Using
        ' The default "False" also covers the key being absent from the new file.
        Assert.Equal("False", RALNONEX.INI_Read("Tiles", "Tile_0_tPlaced", dir & "/36.pty", "False"))
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub ASavedTypeOpensAsItWasSaved()
        Dim dir As String = NewProject("N17")
        Dim f As frmPanelBuilder = OpenBuilder()
        Frame(f)
        Acoustic30(f)
        ' two add-ons (KPOF15, KPOW30) and a tile on the upper one
        For Each pic As PictureBox In {f.Ex_AddFrame_0, f.Ex_AddFrame_5}
            Run(f, "Ex_AddFrame_MouseDown", pic, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        Next
        Drop(f, "Ex_Acoustic_MouseDown", f.Ex_Acoustic8, f.OutsidePanel_2, 1, 1)
        ' The upper add-on's top is taken before saving, to compare after reopening.
        Dim top As Integer = f.OutsidePanel_2.Top
        f.btnSaveType.PerformClick()
        f.mnuNew.PerformClick()
        Assert.False(TilePlaced())
        f.lstTypesList.SelectedItem = "81.pty"
        Run(f, "lstTypesList_DoubleClick", f.lstTypesList, EventArgs.Empty)
        ' the upper add-on and its label are drawn where they were, on the lower one, and its tile stays on it
        Assert.Equal({top, top, top}, {f.OutsidePanel_2.Top, f.InsidePanel_2.Top, f.pnlLablel2.Top})
        Assert.Contains(cTile, Function(c) c.Placed AndAlso c.StackOnLevel = 2)
        Assert.Equal(cTLEPanel.PanelHeights.PH_36, cPanel(0).pHeight)
        Assert.Contains(cTile, Function(c) c.Placed AndAlso c.PartNumber = "KES30xx")
        ' a file of another program is refused with the code's message
        IO.File.WriteAllText(dir & "/Bad.pty", "[PanelBuilder Info]" & vbCrLf & "Name=Other")
        Using a As New Answerer()
            Run(f, "Load_PTY", dir & "/Bad.pty")
            Assert.Contains("not a valid", a.Seen(0))
        End Using
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub SelectedTypesAreDeletedWithTheirFiles()
        Dim dir As String = NewProject("N18")
        Dim f As frmPanelBuilder = OpenBuilder()
        Frame(f)
        f.btnSaveType.PerformClick()
        f.mnuSelectAll.PerformClick()
        Assert.Equal(1, f.lstTypesList.SelectedItems.Count)
        Using a As New Answerer(Answerer.Press("Yes"))
            f.mnuDelete.PerformClick()
        End Using
        Assert.Empty(f.lstTypesList.Items)
        Assert.Empty(IO.Directory.GetFiles(dir, "*", IO.SearchOption.AllDirectories))
        ' Deleting the types also resets the panel on screen.
        Assert.Equal(cTLEPanel.PanelTypes.PT_None, cPanel(0).Type)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub ProjectPathAndAboutWindowsOpen()
        NewProject("N22")
        Dim f As frmPanelBuilder = OpenBuilder()
        Using a As New Answerer()
            f.mnuPath.PerformClick()
            Assert.Equal("frmProjectExplorer", a.Seen(0).Split("|"c)(1))
        End Using
        f.mnuAbout.PerformClick()
        ' The About window is still open after the click returns, so Single finds exactly one
        ' among the open forms and it is closed by hand.
        Dim about As Form = Application.OpenForms.OfType(Of RALNONEX.frmAbout).Single
        about.Close()
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub ClosingAsksToSaveAndBringsTheProjectWindowBack()
        Dim dir As String = NewProject("N24")
        Dim f As frmPanelBuilder = OpenBuilder()
        Frame(f)
        Acoustic30(f)
        Using a As New Answerer(Answerer.Press("Yes"))
            f.mnuClose.PerformClick()
            Assert.Contains("save changes", a.Seen(0))
            Assert.Equal("frmProjectBuilt", a.Seen(1).Split("|"c)(1))
        End Using
        ' Yes to the save question writes the type under its default name before the window
        ' closes.
        Assert.True(IO.File.Exists(dir & "/36.pty"))
    End Sub

    <Fact>
    Public Sub TileOptionsSetTheGlazingFinish()
        NewProject("N25")
        Dim f As frmPanelBuilder = OpenBuilder()
        Frame(f)
        Dim t As TLEPAD
        Using a As New Answerer(Sub(p As Form)
                                    DirectCast(p, frmTileOptions).optFrost.Checked = True
                                    Answerer.Press("OK")(p)
                                End Sub)
            ' Dropping a glazed tile raises its options window; Frost gives KETS230xx.
            t = Drop(f, "Ex_Glazed_MouseDown", f.Ex_Glazed30, f.OutsidePanel_0, 1, 1)
            Assert.Equal("frmTileOptions", a.Seen(0).Split("|"c)(1))
        End Using
        Assert.Equal(TLEPAD.GlazingFinishStyles.Frost, t.GlazingFinish)
        Assert.Equal("KETS230xx", t.PartNumber)
        Pick(f, t)
        ' the popup's Glazing Finish changes it, and the glazed back takes it too
        Using a As New Answerer(Sub(p As Form)
                                    DirectCast(p, frmTileOptions).optClear.Checked = True
                                    Answerer.Press("OK")(p)
                                End Sub)
            f.mnuGlazingFinish.PerformClick()
        End Using
        Assert.Equal(TLEPAD.GlazingFinishStyles.Clear, t.GlazingFinish)
        ' The glazed back tile takes the new finish as well.
        Assert.Contains(cTile, Function(c) c.Type = TLEPAD.TileTypes.Glazed_Back AndAlso c.GlazingFinish = TLEPAD.GlazingFinishStyles.Clear)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub PreviewTakesALaterTypeWithoutOptionRows()
        Dim dir As String = NewProject("N26")
        ' a type file with no frame, trim or tile
        IO.File.WriteAllText(dir & "/P2.pty", "[PanelBuilder Info]" & vbCrLf & "Name=ProjectPanel for Selrilia Leverage" & vbCrLf & "Panel Type=P2")
        Dim f As frmPanelBuilder = OpenBuilder()
        Frame(f)
        f.cboTypes.Text = "P1"
        f.btnSaveType.PerformClick()
        ' the list follows the folder's order; the empty type goes last
        f.lstTypesList.Items.Remove("P2.pty")
        f.lstTypesList.Items.Add("P2.pty")
        f.lstTypesList.SelectedItems.Add("P1.pty")
        f.lstTypesList.SelectedItems.Add("P2.pty")
        Using a As New Answerer()
            f.mnuCPreview.PerformClick()
            Assert.Equal("Print Preview|frmPreview", a.Seen(0))
        End Using
        ' The type without option rows gets -1 as its item count.
        Assert.Equal(-1, RALNONEX.PanelOptionPreview(1).ItemCount)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub TheTopTrimRecordOfASifFileHasOneTag1Line()
        Dim dir As String = NewProject("N27")
        Dim f As frmPanelBuilder = OpenBuilder()
        Frame(f)
        f.btnSaveType.PerformClick()
        Dim sif As String = IO.File.ReadAllText(dir & "/SIFFILES/3636.sif")
        ' The count runs from the trim's PN line to the end of the file, so a T1 line in any later
        ' record would count too.
        Dim trim As String = sif.Substring(sif.IndexOf("PN=KTR"))
        Assert.Equal(1, Text.RegularExpressions.Regex.Matches(trim, "^T1=", Text.RegularExpressions.RegexOptions.Multiline).Count)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub AWoodTileKeepsTheWidthsItCannotTakeOutOfTheSifFiles()
        Dim dir As String = NewProject("N28")
        Dim f As frmPanelBuilder = OpenBuilder()
        ' Ex_Standard1 gives a 42" frame, so the SIF files end in 42.sif.
        Frame(f, "Ex_Standard_MouseDown", f.Ex_Standard1)
        Assert.True(Drop(f, "Ex_Wood6_MouseDown", f.Ex_Wood6, f.OutsidePanel_0, 1, 1).Placed)
        ' a whiteboard placed after it takes any width
        Assert.True(Drop(f, "Ex_Whiteboard_MouseDown", f.Ex_Whiteboard30, f.OutsidePanel_0, 1, 20).Placed)
        f.btnSaveType.PerformClick()
        ' Five files where a frame with only unrestricted tiles gives seven, as the save test
        ' shows for 36.
        Assert.Equal(5, IO.Directory.GetFiles(dir & "/SIFFILES", "*42.sif").Length)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub ASpecialRefusedByOKIsNotSavedWhenTheWindowIsClosed()
        NewProject("N31")
        Dim f As frmPanelBuilder = OpenBuilder()
        Frame(f)
        Dim t As TLEPAD = Acoustic30(f)
        Pick(f, t)
        ' a width of only a point is refused too, and the title bar's close then saves nothing
        Using a As New Answerer(Sub(p As Form)
                                    Dim s As frmSpecials = DirectCast(p, frmSpecials)
                                    s.txtWidth.Text = "."
                                    s.btnOk.PerformClick()
                                    ' The window is then closed without OK, which must not keep
                                    ' the refused width.
                                    p.Close()
                                End Sub, Answerer.Press("OK"))
            f.mnuMakeSpecials.PerformClick()
            Assert.Contains("Width cannot", a.Seen(1))
        End Using
        Assert.False(t.Specials.special)
        Assert.Equal("KES30xx", t.PartNumber)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub ACatalogReloadListsOnlyItsOwnOptionsAndAnUnresolvedOneKeepsTheTileIncomplete()
        ' A fresh tile at index 0, so no options are left over from another test.
        cTile(0) = New TLEPAD
        Dim read As Action(Of String()) = Sub(lines As String())
                                              ' The lines go into a temp file x; y is a second
                                              ' temp path passed along with it.
                                              Dim x As String = IO.Path.GetTempFileName(), y As String = IO.Path.GetTempFileName()
                                              IO.File.WriteAllLines(x, lines)
                                              NORLENO.ReadCatalogTempFile(0, x, y, False)
                                          End Sub
        ' Option 1 is "??", unresolved, so the tile stays incomplete even though option 2 names
        ' F2.
        read({"PN=KES30", "G0=Fabric", "PO=1", "ON=??", "PO=2", "ON=F2"})
        Assert.False(cTile(0).Complete)
        read({"PN=KES30", "G0=Fabric", "PO=1", "ON=F1"})
        Assert.True(cTile(0).Complete)
        ' The second catalog lists only F1, so TileOptions holds just "F1 " with its trailing
        ' space and nothing from the first read.
        Assert.Equal("F1 ", cTile(0).TileOptions)
    End Sub

    <Fact>
    Public Sub ImportedFrameOptionsWhoseLastRowRepeatsAnEarlierNumberFillEverySlot()
        Assert.True(StartPB())
        RALNONEX.dsPanelFrameOptions = New DataSet
        Dim table As DataTable = RALNONEX.dsPanelFrameOptions.Tables.Add("PanelFrameOptions")
        ' Eight blank columns and, below, three rows; the option values themselves go into
        ' PanelFrameOptionData, indexed by column and then row.
        For c As Integer = 0 To 7
            table.Columns.Add()
        Next
        RALNONEX.PanelFrameOptionData = New String(7, 2) {}
        For r As Integer = 0 To 2
            table.Rows.Add()
            RALNONEX.PanelFrameOptionData(0, r) = "36S"
            RALNONEX.PanelFrameOptionData(1, r) = {"GR", "LG", "GR"}(r)
            ' The option numbers are 1, 2, 1: the last row repeats number 1, though with the same
            ' name, GR.
            RALNONEX.PanelFrameOptionData(4, r) = {"1", "2", "1"}(r)
            RALNONEX.PanelFrameOptionData(7, r) = {"0", "1", "1"}(r)
        Next
        RALNONEX.ImportPanelTypeName = {"36S"}
        NORLENO.mXpressPanelTypeData.ImportingPanelFrameOptions(0)
        ' The repeated number adds no third slot: two options, GR in slot 1 and LG in slot 2.
        Assert.Equal(2, cPanel(0).FrameON_Counter)
        Assert.Equal({"GR", "LG"}, {cPanel(0).sifData.ONs(1, 1), cPanel(0).sifData.ONs(1, 2)})
    End Sub

End Class
