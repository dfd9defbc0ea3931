' Drives the panel builder form through its own event handlers, menu items and dialogs, then
' checks the shared module state and the files a save writes. Most tests start with a fresh folder
' from NewProject and a form from OpenBuilder, and end with CloseBuilder. The tests share cPanel,
' cTile, IntcurrentTile, strPanelTypeName, typeChanged and the settings file at strPathINI, so
' each test sets whatever it reads before acting. Any dialog raised inside an Answerer block is
' answered by the replies passed to it, and the texts it saw are checked afterwards. Pick and
' FileName build those replies, and Drop wraps the press, move and release of a new tile.
Imports Xunit
Imports RALNONEX

''' <summary>RALNONEX's builder, opened as the project window opens it.</summary>
Public Class RALNONEXTests

    ''' <summary>
    ''' The builder's settings are written after StartPB succeeds and before the form is created and
    ''' shown. Tests that need another catalog view or part-number setting can pass it in or change
    ''' it through the menus.
    ''' </summary>
    Friend Shared Function OpenBuilder(Optional ByVal catalogView As Boolean = False) As frmPanelBuilder
        ' a start that fails says why in a message box, which must not block the run
        Using a As New Answerer()
            Assert.True(StartPB(IO.Path.GetTempPath()))
        End Using
        ' catalog view off unless asked for (choices are then marked incomplete), part numbers shown
        INI_Write("Options", "Catalog View", CStr(catalogView), strPathINI)
        INI_Write("Options", "Part Number", "True", strPathINI)
        Dim f As New frmPanelBuilder
        f.Show()
        Pump()
        Return f
    End Function

    ''' <summary>
    ''' Drags a new tile from a palette picture (its MouseDown handler named) onto the outside face
    ''' as the pointer moves it, its top at the given level line, and drops it there.
    ''' </summary>
    Friend Shared Function Drop(ByVal f As frmPanelBuilder, ByVal handler As String, ByVal pic As PictureBox, ByVal top As Integer) As Integer
        ' The palette's MouseDown handler creates the new tile, and its index is then read back
        ' from IntcurrentTile.
        Run(f, handler, pic, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        Dim i As Integer = IntcurrentTile
        ' The pointer goes 2 pixels left of the outside panel's left edge, at the given level line
        ' in form coordinates. The move handlers work from where the pointer sits.
        Cursor.Position = f.PointToScreen(New Point(outsidePanelLeft - 2, top))
        For k As Integer = 1 To 3
            Run(f, "TileMouseMove", i)
        Next
        Run(f, "TileMouseUp", i, False)
        ' The returned index is the dropped tile's slot in cTile, which the tests use to find it
        ' and its other face.
        Return i
    End Function

    ''' <summary>A reply that checks the option whose text holds the words, then presses the button.</summary>
    Friend Shared Function Pick(ByVal words As String, ByVal button As String) As Action(Of Form)
        Return Sub(d As Form)
                   Check(d, words)
                   Answerer.Button(d, button).PerformClick()
               End Sub
    End Function

    ''' <summary>
    ''' Walks the whole control tree, not just the direct children, so options inside group boxes
    ''' are reached too. The match is case-sensitive, and every radio button whose text contains the
    ''' words gets checked.
    ''' </summary>
    Private Shared Sub Check(ByVal parent As Control, ByVal words As String)
        For Each c As Control In parent.Controls
            If TypeOf c Is RadioButton AndAlso c.Text.Contains(words) Then DirectCast(c, RadioButton).Checked = True
            Check(c, words)
        Next
    End Sub

    ''' <summary>A reply that types the file name into a file dialog and presses its button.</summary>
    Private Shared Function FileName(ByVal name As String, ByVal button As String) As Action(Of Form)
        Return Sub(d As Form)
                   ' Only controls whose type is exactly ComboBox count, so subclasses are
                   ' skipped, and the last of them gets the name. Last throws if the dialog has
                   ' none.
                   d.Controls.OfType(Of ComboBox)().Last(Function(c) c.GetType() Is GetType(ComboBox)).Text = name
                   Answerer.Button(d, button).PerformClick()
               End Sub
    End Function

    Private Shared Function Files(ByVal dir As String, ByVal pattern As String) As Integer
        ' Counts files in that folder only, not in its subfolders.
        Return IO.Directory.GetFiles(dir, pattern).Length
    End Function

    Friend Shared Sub CloseBuilder(ByVal f As frmPanelBuilder)
        ' With the change flag cleared, closing does not ask to save. The Answerer then takes the
        ' project window that closing brings up.
        typeChanged = False
        Using a As New Answerer()
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub BuilderOpensWithPaletteAndTheProjectTypes()
        Dim dir As String = NewProject("R1")
        ' A .pty file holding only its section header is enough for the type list to show it.
        IO.File.WriteAllText(dir & "/Old.pty", "[PanelBuilder Info]")
        Dim f As frmPanelBuilder = OpenBuilder()
        Assert.True(f.TabG_8.Checked)
        Assert.Contains("Old.pty", f.lstTypesList.Items.Cast(Of String))
        Assert.Equal("JX23xx", cPanel(0).PartNumber)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub SaveWritesTheTypeFilesAndOpenBringsThePanelBack()
        Dim dir As String = NewProject("R2")
        Dim f As frmPanelBuilder = OpenBuilder()
        ' The height is set on the panel object directly, and the type name is set both in the
        ' combo and in the global that the save uses.
        cPanel(0).pHeight = cOBRELIAPanel.PanelHeights.PH_43
        f.cboTypes.Text = "T43"
        strPanelTypeName = "T43"
        f.btnSaveType.PerformClick()
        Pump()
        Assert.True(IO.File.Exists(dir & "/T43.pty"))
        Assert.True(IO.File.Exists(dir & "/3DSYM/T43.msb"))
        Assert.True(IO.File.Exists(dir & "/SIFFILES/T43.Jpeg"))
        ' Each .sif and .typ file is named as a number followed by the type name, as 2423B.sif for
        ' type 23B. These patterns count the files of T43 only.
        Assert.Equal(17, IO.Directory.GetFiles(dir & "/SIFFILES", "*T43.sif").Length)
        Assert.Equal(17, IO.Directory.GetFiles(dir & "/SIFFILES", "*T43.typ").Length)
        ' New sets the default panel up again; opening the saved type brings the 43" frame back
        f.mnuNew.PerformClick()
        Pump()
        ' Before opening, New must have put the default 23" panel back, so the later 43" check
        ' proves the open restored it.
        Assert.Equal(cOBRELIAPanel.PanelHeights.PH_23, cPanel(0).pHeight)
        f.lstTypesList.SelectedItem = "T43.pty"
        ' Run calls the form's member by name, here with the saved type selected in the list.
        Run(f, "OpenTypeselected")
        Pump()
        Assert.Equal(cOBRELIAPanel.PanelHeights.PH_43, cPanel(0).pHeight)
        Assert.Equal("T43", strPanelTypeName)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub ClosingTheBuilderBringsTheProjectWindowBack()
        NewProject("R3")
        Dim f As frmPanelBuilder = OpenBuilder()
        typeChanged = False
        Using a As New Answerer()
            f.Close()
            ' The first window seen is the project window, and the second field of a seen entry
            ' holds its form name.
            Assert.Equal("frmProjectBuilt", a.Seen(0).Split("|"c)(1))
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingABaseFrameMarksItIncompleteWithCatalogViewOff()
        NewProject("R4")
        Dim f As frmPanelBuilder = OpenBuilder()
        Dim e As New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)
        ' Hovering puts the hint in the status bar, and then the press picks the 83 frame.
        Run(f.Ex_ScreenAssembly4, "OnMouseMove", e)
        Assert.Equal("Click to select a base frame.", f.StatusBar.Items(0).Text)
        Run(f, "Ex_ScreenAssembly_MouseDown", f.Ex_ScreenAssembly4, e)
        Assert.Equal("JX83xx", cPanel(0).PartNumber)
        Assert.Equal("83", f.cboTypes.Text)
        ' OpenBuilder left the catalog view off, so the chosen frame's first option entry is
        ' marked incomplete.
        Assert.Equal("INCOMPLETE OPTIONS", cPanel(0).sifData.ODs(1, 1))
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub OneClampOnIsStackedAndRemoved()
        NewProject("R5")
        Dim f As frmPanelBuilder = OpenBuilder()
        Dim e As New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0)
        Run(f, "Ex_ClampON_MouseMove", f.Ex_ClampOn1, e)
        Run(f, "Ex_ClampOn_MouseDown", f.Ex_ClampOn1, e)
        Assert.Equal("JCT120xx", cPanel(1).PartNumber)
        ' The clamp-on sits in cPanel(1) on top of the 23" base and adds 20 to the height: 23 + 20
        ' = 43.
        Assert.Equal("43", f.lblTotalHeight.Text)
        ' a second one is refused with the code's message
        Run(f, "Ex_ClampON_MouseMove", f.Ex_ClampOn0, e)
        Run(f, "Ex_ClampOn_MouseDown", f.Ex_ClampOn0, e)
        Assert.Equal(1, cPanel(0).StackOnCount)
        Assert.Equal("Cannot place a Clamp-On to another Clamp-On.", f.StatusBar.Items(0).Text)
        ' The menu's opening handler runs before its item is clicked, as a real open would run it.
        Run(f, "mnuOptions_DropDownOpened", f.mnuOptions, EventArgs.Empty)
        f.mnuRemoveTop.PerformClick()
        Assert.Equal(0, cPanel(0).StackOnCount)
        ' Removing the top clamp-on takes the total back to the 23 of the base frame.
        Assert.Equal("23", f.lblTotalHeight.Text)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub ANineInchAddOnHasATwoDigitHeightInItsPartNumber()
        Using a As New Answerer()
            ' This test needs no project or form, only the started builder and its default panel
            ' in cPanel(0).
            Assert.True(StartPB(IO.Path.GetTempPath()))
        End Using
        cPanel(0).AddOn_Add(cOBRELIAPanel.PanelHeights.PH_9, cOBRELIAPanel.Types.ClampOn_Screen)
        ' A 9" add-on gives "09" in its part number, JCT1 + 09 + xx, as a 20" one gives JCT120xx.
        Assert.Equal("JCT109xx", cPanel(1).PartNumber)
    End Sub

    <Fact>
    Public Sub DraggedTileIsPlacedOnBothFacesAndItsPropertiesShown()
        NewProject("R6")
        Dim f As frmPanelBuilder = OpenBuilder()
        Dim i As Integer = Drop(f, "Ex_Fabric_MouseDown", f.Ex_Fabric4, Tile_Level3)
        Assert.Equal("JCF20xx", cTile(i).PartNumber)
        ' A newly dropped tile has "??" as its first option name until it is configured.
        Assert.Equal("??", cTile(i).sifData.ONs(1, 1))
        ' Run passes back the handler's return value, here the cTile index of the tile on the
        ' panel's other face.
        Dim back As RIEPAD = cTile(Run(f, "FindPad_OppositeSide_Idx", i))
        Assert.Equal(RIEPAD.PanelLocations.PanelInside, back.PanelLocation)
        Assert.Equal(RIEPAD.Types.Fabric, back.Type)
        Assert.Equal("JCF20xx", f.lblPropPanelPartnum.Text)
        Assert.Equal("3", f.lblPropPanelLevel.Text)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub PlacedTileDraggedOffThePanelIsDeletedAfterAsking()
        NewProject("R7")
        Dim f As frmPanelBuilder = OpenBuilder()
        ' the other screens of a full panel hold slots 0 to 18, so this one lands in slot 19
        For k As Integer = 0 To 18
            cTile(k).Placed = True
        Next
        Dim i As Integer = Drop(f, "Ex_Fabric_MouseDown", f.Ex_Fabric4, Tile_Level3)
        Assert.Equal(19, i)
        ' From here the tile's own button handlers are called, as for a tile already on the panel.
        cTile(i).TileButton_MouseDown(cTile(i), New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        ' The pointer moves to the right part of the form, 150 pixels in from its right edge and
        ' 150 down, which is off the panel.
        Cursor.Position = f.PointToScreen(New Point(f.Width - 150, 150))
        For k As Integer = 1 To 3
            cTile(i).TileButton_MouseMove(cTile(i), New MouseEventArgs(MouseButtons.Left, 0, 0, 0, 0))
        Next
        Using a As New Answerer(Answerer.Press("Yes"))
            cTile(i).TileButton_MouseUp(cTile(i), New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
            Assert.Contains("delete this Screen", a.Seen(0))
        End Using
        ' The answer Yes removes the tile, so its slot is no longer placed.
        Assert.False(cTile(i).Placed)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub CopiedWhiteboardIsInsertedWhereCtrlPoints()
        NewProject("R8")
        Dim f As frmPanelBuilder = OpenBuilder()
        ' The 23" frame is picked first, then the whiteboard is set for both sides as it is
        ' dropped.
        Run(f, "Ex_ScreenAssembly_MouseDown", f.Ex_ScreenAssembly1, New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        Dim i As Integer
        Using a As New Answerer(Pick("Both Sides", "Ok"))
            i = Drop(f, "Ex_Whiteboard_MouseDown", f.Ex_Whiteboard4, Tile_Level3)
        End Using
        ' The popup menu's opening handler and its items act on the tile in IntcurrentTile.
        IntcurrentTile = CShort(i)
        Run(f, "mnuPopupTile_Opening", Nothing, New System.ComponentModel.CancelEventArgs)
        f.mnuInsertTile.PerformClick()
        ' Holding Ctrl at the next panel click inserts a copy of the tile chosen for insertion.
        Run(f, "frmBuilder_KeyDown", f, New KeyEventArgs(Keys.ControlKey))
        ' The level-5 line is in form coordinates, and the click needs the outside panel's own
        ' coordinates, so the panel's top in the form is taken off. For example, a level line of
        ' 300 with the panel's top at 100 gives y = 201.
        Dim y As Integer = Tile_Level5 + 1 - f.PointToClient(f.OutsidePanel_0.PointToScreen(Point.Empty)).Y
        Run(f, "OutsidePanelMouseMove", 0, 2, y)
        Run(f, "OutPanel_MouseDown", f.OutsidePanel_0, New MouseEventArgs(MouseButtons.Left, 1, 2, y, 0))
        ' The copy lands on level 5 with a tile for each face, so two placed tiles sit there.
        Dim copies As RIEPAD() = cTile.Where(Function(t) t.Placed AndAlso t.Level = 5).ToArray()
        Assert.Equal(2, copies.Length)
        Assert.Contains("JCRWW20xx", copies.Select(Function(t) t.PartNumber))
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub EditedTileColourIsSavedInTheType()
        Dim dir As String = NewProject("R9")
        Dim f As frmPanelBuilder = OpenBuilder()
        Dim i As Integer = Drop(f, "Ex_Fabric_MouseDown", f.Ex_Fabric4, Tile_Level3)
        IntcurrentTile = CShort(i)
        Using a As New Answerer(Sub(d As Form)
                                    ' The third swatch is chosen, and OK closes the picker with
                                    ' that colour.
                                    DirectCast(d, frmColorPicker).swatches(2).PerformClick()
                                    Answerer.Button(d, "OK").PerformClick()
                                End Sub)
            f.mnuEditColor.PerformClick()
        End Using
        Assert.Equal(ColorColor(2), cTile(i).ButtonColor)
        ' This item copies the tile's colour to the status bar swatch.
        f.mnuDefaultToTile.PerformClick()
        Assert.Equal(ColorColor(2), f.picStatusBarColor.BackColor)
        f.btnSaveType.PerformClick()
        ' No name was given, so the save goes to the default 23.pty. There the colour is stored as
        ' its OLE integer, as text, under the tile's key.
        Assert.Equal(CStr(ColorTranslator.ToOle(ColorColor(2))), INI_Read("Tiles", "Tile_" & i & "_tColor", dir & "/23.pty", ""))
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub TypeNameDescriptionAndSifTagsGoIntoTheSifFiles()
        Dim dir As String = NewProject("R10")
        Dim f As frmPanelBuilder = OpenBuilder()
        Drop(f, "Ex_Fabric_MouseDown", f.Ex_Fabric4, Tile_Level3)
        ' Opening the drop-down fills the combo with 26 type names. The files checked below show
        ' that the second of them is 23B.
        Run(f, "cboTypes_DropDown", f.cboTypes, EventArgs.Empty)
        Assert.Equal(26, f.cboTypes.Items.Count)
        f.cboTypes.Text = CStr(f.cboTypes.Items(1))
        f.txtPanelTypeDescription.Text = "Two faces"
        If Not f.mnuSIFTag1.Checked Then f.mnuSIFTag1.PerformClick()
        f.mnuSIFTag3SideLevel.PerformClick()
        f.txtTag2.Text = "ROOM1"
        f.btnSaveType.PerformClick()
        Dim sif As String = IO.File.ReadAllText(dir & "/SIFFILES/2423B.sif")
        ' Line endings are first turned into CRLF and any doubled CR is then dropped, so the file
        ' matches whichever ending it was written with. T1 holds the SIF name, T2 the typed text,
        ' and T3 joins the type name with a side mark and the level, 23B, O and 3.
        Assert.Contains("T1=2423B" & vbCrLf & "T2=ROOM1" & vbCrLf & "T3=23BO3", sif.Replace(vbLf, vbCrLf).Replace(vbCr & vbCrLf, vbCrLf))
        ' The key is read with the spelling the code writes it under.
        Assert.Equal("Two faces", INI_Read("PanelBuilder Info", "Panel Type Discription", dir & "/23B.pty", ""))
        Assert.Equal("True", INI_Read("Options", "TAG 1", strPathINI, ""))
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub ViewTogglesApplyAndAreKeptInTheSettings()
        NewProject("R11")
        Dim f As frmPanelBuilder = OpenBuilder()
        Dim i As Integer = Drop(f, "Ex_Fabric_MouseDown", f.Ex_Fabric4, Tile_Level3)
        ' OpenBuilder turned part numbers on, so this click turns them off. The tile then shows
        ' its plain type name, and False is stored.
        f.mnuPN.PerformClick()
        Assert.Equal("Fabric", cTile(i).Caption)
        f.mnuStatusbar.PerformClick()
        Assert.Equal(f.mnuStatusbar.Checked, f.StatusBar.Visible)
        f.mnuShowTip.PerformClick()
        Assert.Equal(f.mnuShowTip.Checked, f.ToolTip.Active)
        Assert.Equal("False", INI_Read("Options", "Part Number", strPathINI, ""))
        Assert.Equal(CStr(f.StatusBar.Visible), INI_Read("Options", "Status Bar", strPathINI, ""))
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub SavingOverATypeAsksAndReplacesItsFiles()
        Dim dir As String = NewProject("R12")
        Dim f As frmPanelBuilder = OpenBuilder()
        ' An empty name is refused with a message, and nothing is saved.
        f.cboTypes.Text = ""
        Using a As New Answerer()
            f.btnSaveType.PerformClick()
            Assert.Contains("Panel Type name cannot be empty.", a.Seen(0))
        End Using
        f.cboTypes.Text = "S"
        f.btnSaveType.PerformClick()
        ' A first save of type S writes 17 .sif files.
        Assert.Equal(17, Files(dir & "/SIFFILES", "*S.sif"))
        ' a laminate screen allows widths up to 60 only: the wider files of the old save go
        Drop(f, "Ex_Laminate_MouseDown", f.Ex_Laminate4, Tile_Level3)
        ' Saving over an existing type asks first in a frmPrompt window, and Ok lets the save go
        ' on.
        Using a As New Answerer(Answerer.Press("Ok"))
            f.btnSaveType.PerformClick()
            Assert.Equal("frmPrompt", a.Seen(0).Split("|"c)(1))
        End Using
        ' The laminate screen narrows the type, so the 17 .sif and .typ files of the earlier save
        ' drop to 8 each.
        Assert.Equal(8, Files(dir & "/SIFFILES", "*S.sif"))
        Assert.Equal(8, Files(dir & "/SIFFILES", "*S.typ"))
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub SaveAsAndOpenGoThroughTheFileDialogs()
        Dim dir As String = NewProject("R13")
        Dim f As frmPanelBuilder = OpenBuilder()
        ' The second frame is picked, which the reopened type later shows as a 51" panel.
        Run(f, "Ex_ScreenAssembly_MouseDown", f.Ex_ScreenAssembly2, New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        ' The path is typed into the save dialog's name box before Save is pressed.
        Using a As New Answerer(FileName(dir & "/Wide.pty", "Save"))
            f.mnuSaveAs.PerformClick()
        End Using
        Assert.True(IO.File.Exists(dir & "/Wide.pty"))
        f.mnuNew.PerformClick()
        Using a As New Answerer(FileName(dir & "/Wide.pty", "Open"))
            f.mnuOpen.PerformClick()
        End Using
        Assert.Equal("Wide", strPanelTypeName)
        ' Opening through the dialog restores both the type name and the 51" frame.
        Assert.Equal(cOBRELIAPanel.PanelHeights.PH_51, cPanel(0).pHeight)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub DeletingTheSelectedTypesRemovesAllTheirFiles()
        Dim dir As String = NewProject("R14")
        Dim f As frmPanelBuilder = OpenBuilder()
        For Each n As String In {"D1", "D2"}
            f.cboTypes.Text = n
            f.btnSaveType.PerformClick()
        Next
        ' Both saved types are selected, then Delete with the answer Yes removes them.
        f.mnuSelectAll.PerformClick()
        Using a As New Answerer(Answerer.Press("Yes"))
            Run(f, "lstTypesList_KeyDown", f.lstTypesList, New KeyEventArgs(Keys.Delete))
        End Using
        Assert.Equal(0, f.lstTypesList.Items.Count)
        ' Files counts top-level files only, so the three folders themselves may stay while every
        ' file in them is gone.
        Assert.Equal(0, Files(dir, "*.*") + Files(dir & "/3DSYM", "*.*") + Files(dir & "/SIFFILES", "*.*"))
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub ProjectPathAndAboutWindowsOpen()
        NewProject("R15")
        Dim f As frmPanelBuilder = OpenBuilder()
        Dim texts As New List(Of String)
        ' The first reply handles the project explorer window and the second the about window.
        Using a As New Answerer(Sub(d As Form)
                                    texts.Add(DirectCast(d, frmProjectExplorer).lblProjectPath.Text)
                                    ' a click on the path opens the folder (xdg-open) and closes the window
                                    Try
                                        ' The handler is reached through Run, so any failure comes
                                        ' back wrapped, and the real message is the inner
                                        ' exception's. The window is then closed here.
                                        Run(d, "lblProjectPath_MouseDown", d, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
                                    Catch ex As Exception
                                        texts.Add(ex.InnerException.Message)
                                        d.Close()
                                    End Try
                                End Sub,
                                Sub(d As Form)
                                    texts.Add(DirectCast(d, frmAbout).lblVersion.Text)
                                    d.Close()
                                End Sub)
            f.mnuPath.PerformClick()
            f.mnuAbout.PerformClick()
        End Using
        ' The explorer shows the project path, and the about window's version label ends with
        ' strVersion.
        Assert.Equal(strTheProjectPath, texts(0))
        Assert.EndsWith(strVersion, texts(1))
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub ClosingAChangedTypeAsksToSaveIt()
        Dim dir As String = NewProject("R16")
        Dim f As frmPanelBuilder = OpenBuilder()
        Drop(f, "Ex_Fabric_MouseDown", f.Ex_Fabric4, Tile_Level3)
        Using a As New Answerer(Answerer.Press("Yes"))
            f.Close()
            ' A dropped tile leaves the default type 23 changed, so closing asks to save it.
            Assert.Contains("save changes to ""23""", a.Seen(0))
            ' After the answer Yes the save happens, and then the project window opens.
            Assert.Equal("frmProjectBuilt", a.Seen(1).Split("|"c)(1))
        End Using
        Assert.True(IO.File.Exists(dir & "/23.pty"))
    End Sub

    <Fact>
    Public Sub WhiteboardOnOneSideGetsFabricOnTheOther()
        NewProject("R17")
        Dim f As frmPanelBuilder = OpenBuilder()
        Dim i As Integer
        Using a As New Answerer(Pick("One Side", "Ok"))
            ' Dropping a whiteboard opens frmWhiteboardCnfg, where one side is chosen.
            i = Drop(f, "Ex_Whiteboard_MouseDown", f.Ex_Whiteboard4, Tile_Level3)
            Assert.Equal("frmWhiteboardCnfg", a.Seen(0).Split("|"c)(1))
        End Using
        ' A one-sided whiteboard takes the JCRWF part number, and with part numbers on, its
        ' caption shows the same text.
        Assert.Equal("JCRWF20xx", cTile(i).PartNumber)
        Assert.Equal("JCRWF20xx", cTile(i).Caption)
        Assert.Equal(RIEPAD.Types.Fabric, cTile(Run(f, "FindPad_OppositeSide_Idx", i)).Type)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub AccessoryConfigurationIsChangedFromThePopup()
        NewProject("R18")
        Dim f As frmPanelBuilder = OpenBuilder()
        Dim i As Integer
        Using a As New Answerer(Pick("Both Sides", "Ok"))
            i = Drop(f, "Ex_Accessory_MouseDown", f.Ex_Accessory4, Tile_Level3)
        End Using
        ' back is kept as an object, so later asserts see the type the popup change gives it.
        Dim back As RIEPAD = cTile(Run(f, "FindPad_OppositeSide_Idx", i))
        Assert.Equal(RIEPAD.Types.Accessory, back.Type)
        IntcurrentTile = CShort(i)
        Run(f, "mnuPopupTile_Opening", Nothing, New System.ComponentModel.CancelEventArgs)
        Using a As New Answerer(Pick("One Side", "Ok"))
            ' For an accessory, this item opens frmAccessoryCnfg.
            f.mnuChangeWhiteboardCnfg.PerformClick()
            Assert.Equal("frmAccessoryCnfg", a.Seen(0).Split("|"c)(1))
        End Using
        Assert.Equal("JCQAF20xx", cTile(i).PartNumber)
        ' Changing to one side turns the same back tile into fabric.
        Assert.Equal(RIEPAD.Types.Fabric, back.Type)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub ServiceBeamPowerIsAskedChangedAndSaved()
        Dim dir As String = NewProject("R19")
        Dim f As frmPanelBuilder = OpenBuilder()
        Run(f, "Ex_ScreenAssembly_MouseDown", f.Ex_ScreenAssembly1, New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        ' a 20" screen on level 5 asks for a service beam below it, and its power
        Using a As New Answerer(Answerer.Press("Yes"), Pick("One Side", "OK"))
            Drop(f, "Ex_Fabric_MouseDown", f.Ex_Fabric4, Tile_Level5)
            Assert.Contains("Service Beam", a.Seen(0))
        End Using
        Dim beams As RIEPAD() = cTile.Where(Function(t) t.Placed AndAlso t.Type = RIEPAD.Types.Service_Beam).ToArray()
        ' The service beam is placed on both faces, so there are two of them.
        Assert.Equal(2, beams.Length)
        Assert.Contains("JFLxxP1", beams.Select(Function(t) t.PartNumber))
        ' The power change acts on the beam in IntcurrentTile.
        IntcurrentTile = CShort(beams(0).Index)
        Using a As New Answerer(Pick("Two Sides", "OK"))
            f.mnuChangeSBPower.PerformClick()
        End Using
        ' The change reaches the beams on both faces.
        Assert.True(beams.All(Function(t) t.ServiceBeamPower = RIEPAD.ServiceBeamPowerOptions.P2))
        ' a powered beam needs widths of 42 and more, which the 20" screen allows
        f.cboTypes.Text = "P"
        f.btnSaveType.PerformClick()
        ' A save of type P writes 6 .sif files, each named by width, and the 42 file names the
        ' two-sided beam part.
        Assert.Equal(6, Files(dir & "/SIFFILES", "*P.sif"))
        Assert.Contains("PN=JFL42P2", IO.File.ReadAllText(dir & "/SIFFILES/42P.sif"))
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub AutoBeamsFollowTheOptionAndAreClearedApart()
        NewProject("R20")
        Dim f As frmPanelBuilder = OpenBuilder()
        Drop(f, "Ex_Fabric_MouseDown", f.Ex_Fabric4, Tile_Level3)
        ' With auto beams on, one dropped screen brings four beams with it.
        Assert.Equal(4, cTile.Count(Function(t) t.Placed AndAlso t.Type = RIEPAD.Types.Beam))
        f.mnuClearAllBeam.PerformClick()
        ' Clearing the beams leaves only the screen's two faces.
        Assert.Equal(2, cTile.Count(Function(t) t.Placed))
        Run(f, "mnuOptions_DropDownOpened", f.mnuOptions, EventArgs.Empty)
        f.mnuClearAll.PerformClick()
        ' Clear All takes every placed tile off.
        Assert.Equal(0, cTile.Count(Function(t) t.Placed))
        ' without auto beams a screen comes alone, and the choice is kept
        f.mnuAutoBeam.PerformClick()
        Assert.Equal("False", INI_Read("Options", "AutoBeam", strPathINI, ""))
        Drop(f, "Ex_Fabric_MouseDown", f.Ex_Fabric4, Tile_Level3)
        Assert.Equal(2, cTile.Count(Function(t) t.Placed))
        ' Auto beams are turned back on, since the choice is kept in the settings file that later
        ' tests read.
        f.mnuAutoBeam.PerformClick()
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub TranslucentScreenWritesEverySymbolOfItsWidths()
        Dim dir As String = NewProject("R21")
        Dim f As frmPanelBuilder = OpenBuilder()
        Drop(f, "ex_Translucent_MouseDown", f.ex_Translucent4, Tile_Level3)
        f.cboTypes.Text = "TR"
        f.btnSaveType.PerformClick()
        ' a translucent screen takes the widths 18 to 60 and 72 to 96, not 66
        Dim msb As String = IO.File.ReadAllText(dir & "/3DSYM/TR.msb")
        ' The symbol count in NumSym must match the number of [Sym_n] sections written.
        Assert.Contains("NumSym=26", msb)
        Assert.Equal(26, System.Text.RegularExpressions.Regex.Matches(msb, "\[Sym_\d+\]").Count)
        Assert.Contains("BL=96TR-3", msb)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub PoweredServiceBeamGivesThePowerAttribute()
        NewProject("R22")
        Dim f As frmPanelBuilder = OpenBuilder()
        Run(f, "Ex_ScreenAssembly_MouseDown", f.Ex_ScreenAssembly1, New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        Using a As New Answerer(Answerer.Press("Yes"), Pick("One Side", "OK"))
            Drop(f, "Ex_Fabric_MouseDown", f.Ex_Fabric4, Tile_Level5)
        End Using
        ' With a powered service beam on the panel, the attribute value holds "-P-".
        Assert.Contains("-P-", f.FindAtrValue())
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub FabricBackOfAnAccessoryIsLabelledAsSuch()
        NewProject("R23")
        Dim f As frmPanelBuilder = OpenBuilder()
        Dim i As Integer
        Using a As New Answerer(Pick("Both Sides", "Ok"))
            i = Drop(f, "Ex_Accessory_MouseDown", f.Ex_Accessory4, Tile_Level3)
        End Using
        ' This time the popup opens on the back tile, and it is the back that is set to one side.
        IntcurrentTile = CShort(Run(f, "FindPad_OppositeSide_Idx", i))
        Run(f, "mnuPopupTile_Opening", Nothing, New System.ComponentModel.CancelEventArgs)
        Using a As New Answerer(Pick("One Side", "Ok"))
            f.mnuChangeWhiteboardCnfg.PerformClick()
        End Using
        Assert.Equal(RIEPAD.Types.Fabric, cTile(i).Type)
        ' The front that became fabric keeps its link to the accessory in its colour label.
        Assert.EndsWith("/Accessory", CStr(Run(f, "FindTileColorLabel", cTile(i).ButtonColor, i)))
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub ImportWithoutTypesLeavesTheTabsWorking()
        Dim dir As String = NewProject("R24")
        Dim f As frmPanelBuilder = OpenBuilder()
        ' An empty catalog file is enough for the import to open and find no types.
        IO.File.WriteAllText(dir & "/catalog.mdb", "")
        CatalogCode = "NONE"
        Using a As New Answerer(FileName(dir & "/catalog.mdb", "Open"))
            f.mnuImport.PerformClick()
            ' The second window seen reports that no panel type was found.
            Assert.Contains("No panel type found", a.Seen(1))
        End Using
        CatalogCode = "OBRELIA"
        ' After the failed import the busy flag is cleared, and the tabs still respond to a check.
        Assert.False(Wait)
        f.TabG_5.Checked = True
        Assert.Equal(FlatStyle.Flat, f.TabG_5.FlatStyle)
        CloseBuilder(f)
    End Sub

End Class
