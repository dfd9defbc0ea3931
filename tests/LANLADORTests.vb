' Tests LANLADOR's panel builder by clicking its menus and calling its private handlers by name
' through Run, then checking the shared cPanel and cTile state and the files written into a fresh
' project folder. Each test makes its folder with NewProject, opens the form with OpenBuilder and
' ends with CloseBuilder. Any window a step raises is handled inside an Answerer block: its
' handlers act on each window in turn, and Seen records what came up, read here as a caption, a
' bar and the window's class name. ChooseFrame, DropTile and FrameWithTile build the usual
' starting point, a 36" frame with one acoustic tile on its outside face.
Imports Xunit
Imports LANLADOR

''' <summary>
''' LANLADOR's (T/O/S) builder, opened as the project window opens it, with catalog view off (the
''' catalog reader is not part of these jobs): frames and tiles are then marked incomplete.
''' </summary>
Public Class LANLADORTests

    ''' <summary>
    ''' One left-button click at (0, 0), shared by every palette and tile handler call; where a
    ''' handler needs a real position, a test builds its own arguments, as the Ctrl-click test does.
    ''' </summary>
    Friend Shared ReadOnly Click As New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)

    Friend Shared Function OpenBuilder() As frmPanelBuilder
        Assert.True(StartPB())
        ' Written after StartPB and before the form is constructed, so the new form starts with
        ' catalog view off.
        INI_Write("Options", "Catalog View", "False", strPathINI)
        Dim f As New frmPanelBuilder
        f.Show()
        Pump()
        Return f
    End Function

    Friend Shared Sub CloseBuilder(ByVal f As frmPanelBuilder)
        ' typeChanged is cleared first; the close test at the end, which skips this helper, shows
        ' that a changed type otherwise brings a save question.
        typeChanged = False
        Using a As New Answerer()
            f.Close()
        End Using
    End Sub

    ''' <summary>A 36" power frame from the palette; the options window is answered with OK.</summary>
    Private Shared Sub ChooseFrame(ByVal f As frmPanelBuilder)
        Using a As New Answerer(Answerer.Press("OK"))
            ' The frame's options window comes up inside this handler, so the call has to sit
            ' inside the Answerer block for OK to reach it.
            Run(f, "Ex_BaseFrame_P_MouseDown", f.Ex_BaseFrame_P_0, Click)
        End Using
    End Sub

    ''' <summary>
    ''' Drags a new tile from a palette box, or a placed tile, and lets it go with its top on the
    ''' given level of a face, as a user does.
    ''' </summary>
    Friend Shared Function DropTile(ByVal f As frmPanelBuilder, ByVal handler As String, ByVal box As Control, ByVal face As Control, ByVal top As Integer) As TOSPAD
        ' The mouse-down starts the drag: a palette box creates a new tile at
        ' cTile(IntcurrentTile), while a placed tile passed as the box drags itself.
        Run(f, handler, box, Click)
        Dim t As TOSPAD = If(TypeOf box Is TOSPAD, DirectCast(box, TOSPAD), cTile(IntcurrentTile))
        ' Converts the face's left edge into the tile's coordinates by adding the left offsets of
        ' pnlDesign, pnlGroup and pnlType, then 2 pixels inward; the top sits one pixel below the
        ' requested level, so a level line counts as inside.
        t.Location = New Point(face.Left + f.pnlDesign.Left + f.pnlGroup.Left + f.pnlType.Left + 2, top + 1)
        Run(f, "TileMouseMove", CInt(t.Index))
        ' The last argument is True only when an already placed tile is being moved rather than a
        ' new one dropped from the palette.
        Run(f, "TileMouseUp", CInt(t.Index), TypeOf box Is TOSPAD)
        Return t
    End Function

    ''' <summary>A 36" frame with a 26" acoustic tile on the outside.</summary>
    Private Shared Function FrameWithTile(ByVal f As frmPanelBuilder) As TOSPAD
        ChooseFrame(f)
        ' Level 1 is where the 26" tile fits; the drag test shows it is refused on Tile_Level2.
        Return DropTile(f, "Ex_Acoustic_MouseDown", f.Ex_Acoustic3, f.OutsidePanel_0, Tile_Level1)
    End Function

    Private Shared Sub SaveAs(ByVal f As frmPanelBuilder, ByVal name As String)
        ' The name typed into cboTypes becomes the file name: name.pty in the project folder, plus
        ' one .sif and one .typ per width in SIFFILES, each prefixed with that width.
        f.cboTypes.Text = name
        f.mnuSave.PerformClick()
    End Sub

    <Fact>
    Public Sub BuilderOpensWithTheSettingsAndTheProjectTypes()
        Dim dir As String = NewProject("L1")
        ' The file holds only the info section header; it is written before the builder opens so
        ' that the list filled at open has to pick it up from the folder.
        IO.File.WriteAllText(dir & "/Old.pty", "[PanelBuilder Info]")
        Assert.True(StartPB())
        INI_Write("Options", "Part Number", "False", strPathINI)
        ' OpenBuilder runs StartPB again, and the mnuPN assertion shows that the Part Number
        ' setting written here survives that.
        Dim f As frmPanelBuilder = OpenBuilder()
        Assert.True(f.TabG_5.Checked)
        Assert.Contains("Old.pty", f.lstTypesList.Items.Cast(Of String))
        Assert.False(f.mnuPN.Checked)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub NewClearsThePanel()
        NewProject("L2")
        Dim f As frmPanelBuilder = OpenBuilder()
        ChooseFrame(f)
        Assert.True(f.OutsidePanel_0.Visible)
        f.mnuNew.PerformClick()
        Assert.False(f.OutsidePanel_0.Visible)
        Assert.Equal(cTOSPanel.PanelTypes.PT_None, cPanel(0).Type)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub FrameGetsItsPartNumberIsMarkedIncompleteAndShowsTheOptions()
        NewProject("L3")
        Dim f As frmPanelBuilder = OpenBuilder()
        ' optSquare in the options window is what leads to TopTrims.S on the frame.
        Using a As New Answerer(Sub(w As Form)
                                    DirectCast(w, frmOptionsPanel).optSquare.Checked = True
                                    Answerer.Button(w, "OK").PerformClick()
                                End Sub)
            Run(f, "Ex_BaseFrame_P_MouseDown", f.Ex_BaseFrame_P_0, Click)
            ' The options window is the first window raised by the palette click.
            Assert.EndsWith("|frmOptionsPanel", a.Seen(0))
        End Using
        Assert.Equal("PE36xx", cPanel(0).PartNumber)
        ' With catalog view off, the frame's first option name stays "??", marking it incomplete.
        Assert.Equal("??", cPanel(0).sifData.ONs(1, 1))
        Assert.Equal(cTOSPanel.TopTrims.S, cPanel(0).TopTrim)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub AddOnsAreAddedAndRemoved()
        NewProject("L4")
        Dim f As frmPanelBuilder = OpenBuilder()
        ChooseFrame(f)
        ' Each add-on takes a mouse move over the palette box and then a mouse-down; two rounds
        ' stack two add-ons, so cPanel(1) and cPanel(2) are add-ons above the base at cPanel(0).
        For i As Integer = 1 To 2
            Run(f, "Ex_AddFrame_MouseMove", f.Ex_AddFrame_1, Click)
            Run(f, "Ex_AddFrame_MouseDown", f.Ex_AddFrame_1, Click)
        Next
        Assert.Equal(2, cPanel(0).StackOnCount)
        Assert.Equal(cTOSPanel.PanelTypes.AddOn, cPanel(2).Type)
        Assert.StartsWith("Add-On Module Frame, ", cPanel(2).sifData.PD)
        Assert.True(f.OutsidePanel_2.Visible)
        ' Remove Top takes off only the highest add-on, cPanel(2), and hides its face.
        Run(f, "mnuRemoveTop_Click", Nothing, EventArgs.Empty)
        Assert.Equal(1, cPanel(0).StackOnCount)
        Assert.False(f.OutsidePanel_2.Visible)
        Run(f, "mnuRemoveAll_Click", Nothing, EventArgs.Empty)
        Assert.Equal(0, cPanel(0).StackOnCount)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub TilePlacedByDragUnderTheRulesGetsItsPartNumber()
        NewProject("L5")
        Dim f As frmPanelBuilder = OpenBuilder()
        ChooseFrame(f)
        ' a 26" tile does not fit on the 6" level
        Dim t As TOSPAD = DropTile(f, "Ex_Acoustic_MouseDown", f.Ex_Acoustic3, f.OutsidePanel_0, Tile_Level2)
        Assert.False(t.Placed)
        t = DropTile(f, "Ex_Acoustic_MouseDown", f.Ex_Acoustic3, f.OutsidePanel_0, Tile_Level1)
        Assert.True(t.Placed)
        Assert.Equal(1, t.Level)
        Assert.Equal("PAA26xx", t.PartNumber)
        Assert.Equal(TOSPAD.PanelLocations.PanelOutside, t.PanelLocation)
        ' No catalog is read, so the tile is not complete and its first option stays "??".
        Assert.False(t.Complete)
        Assert.Equal("??", t.sifData.ONs(1, 1))
        ' a special tile asks its name
        Using a As New Answerer(Sub(w As Form)
                                    ' The name typed here starts the part number: "SP1" joined
                                    ' with the 26" height and "xx" gives SP126xx.
                                    DirectCast(w, NORLENO.frmInput).txtInput.Text = "SP1"
                                    Answerer.Button(w, "OK").PerformClick()
                                End Sub)
            t = DropTile(f, "Ex_Specia0_MouseDown", f.Ex_Special3, f.InsidePanel_0, Tile_Level1)
            Assert.EndsWith("|frmInput", a.Seen(0))
        End Using
        Assert.Equal("SP126xx", t.PartNumber)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub PlacedTileIsMovedDeletedAndCleared()
        NewProject("L6")
        Dim f As frmPanelBuilder = OpenBuilder()
        Dim t As TOSPAD = FrameWithTile(f)
        ' Passing the placed tile as the box moves it from the outside face to the inside face at
        ' the same level.
        DropTile(f, "cTile_MouseDown", t, f.InsidePanel_0, Tile_Level1)
        Assert.Equal(TOSPAD.PanelLocations.PanelInside, t.PanelLocation)
        ' dropped off the panel it is deleted after the question
        Using a As New Answerer(Answerer.Press("Yes"))
            ' A top of 0 puts the tile above the panel face, off the panel, which brings the
            ' delete question.
            DropTile(f, "cTile_MouseDown", t, f.InsidePanel_0, 0)
            Assert.Contains("delete this tile", a.Seen(0))
        End Using
        Assert.False(t.Placed)
        ' deleted from its popup, and all cleared
        t = DropTile(f, "Ex_Acoustic_MouseDown", f.Ex_Acoustic3, f.OutsidePanel_0, Tile_Level1)
        ' The popup's items act on the tile at IntcurrentTile, so it is set before each menu
        ' click.
        IntcurrentTile = t.Index
        f.mnuDeleteTile.PerformClick()
        Assert.False(t.Placed)
        DropTile(f, "Ex_Acoustic_MouseDown", f.Ex_Acoustic3, f.OutsidePanel_0, Tile_Level1)
        Run(f, "mnuClearAll_Click", Nothing, EventArgs.Empty)
        Assert.False(CheckIfTilesPlaced())
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub CtrlClickInsertsACopyOfTheCapturedTile()
        NewProject("L7")
        Dim f As frmPanelBuilder = OpenBuilder()
        Dim t As TOSPAD = FrameWithTile(f)
        IntcurrentTile = t.Index
        f.mnuInsertTile.PerformClick()
        ' panelTop is a private instance field, read through reflection because the drop height
        ' depends on it.
        Dim panelTop As Integer = CInt(GetType(frmPanelBuilder).GetField("panelTop", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f))
        ' Turns the level-1 line into InsidePanel_0 coordinates: subtract panelTop and the face's
        ' Top, and add 1 as DropTile does.
        Dim move As New MouseEventArgs(MouseButtons.None, 0, 2, Tile_Level1 + 1 - panelTop - f.InsidePanel_0.Top, 0)
        Run(f, "InsidePanel_MouseMove", f.InsidePanel_0, move)
        ' Ctrl goes to the focused control, as a key press does; the form sees it only by its key preview
        Dim focused As Control = If(f.ActiveControl, f.InsidePanel_0)
        ' &H100 is the Windows key-down message; built with ControlKey as its parameter, it is
        ' what a real key press delivers.
        Run(focused, "WndProc", Message.Create(focused.Handle, &H100, New IntPtr(Keys.ControlKey), IntPtr.Zero))
        ' The same move is run again after the key message, so the handler sees it with Ctrl down
        ' before the click.
        Run(f, "InsidePanel_MouseMove", f.InsidePanel_0, move)
        Run(f, "InsidePanel_MouseDown", f.InsidePanel_0, Click)
        ' Single requires exactly one placed tile inside: the copy, with the captured tile's part
        ' number and level.
        Dim copy As TOSPAD = cTile.Single(Function(c) c.Placed AndAlso c.PanelLocation = TOSPAD.PanelLocations.PanelInside)
        Assert.Equal("PAA26xx", copy.PartNumber)
        Assert.Equal(1, copy.Level)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub MatchCopiesTheOutsideTilesInside()
        NewProject("L8")
        Dim f As frmPanelBuilder = OpenBuilder()
        FrameWithTile(f)
        f.mnuMatch.PerformClick()
        ' Two placed tiles: the original outside and its copy inside.
        Assert.Equal(2, cTile.Count(Function(c) c.Placed))
        Assert.Equal("PAA26xx", cTile.Single(Function(c) c.Placed AndAlso c.PanelLocation = TOSPAD.PanelLocations.PanelInside).PartNumber)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub PropertiesShowTheDroppedTile()
        NewProject("L9")
        Dim f As frmPanelBuilder = OpenBuilder()
        FrameWithTile(f)
        Assert.Equal("Acoustic", f.lblPropPanelType.Text)
        Assert.Equal("26 in.", f.lblPropPanelHeight.Text)
        ' "Base" because the tile sits on the frame's own face, not on an add-on.
        Assert.Equal("Base", f.lblPropPanelLocation.Text)
        Assert.Equal("PAA26xx", f.lblPropPanelPartnum.Text)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub TileColourIsEditedAndSaved()
        Dim dir As String = NewProject("L10")
        Dim f As frmPanelBuilder = OpenBuilder()
        Dim t As TOSPAD = FrameWithTile(f)
        IntcurrentTile = t.Index
        Using a As New Answerer(Sub(w As Form)
                                    ' Swatch index 2 gives cColor.Color_2 here, as the next
                                    ' assertion shows.
                                    DirectCast(w, RALNONEX.frmColorPicker).swatches(2).PerformClick()
                                    Answerer.Button(w, "OK").PerformClick()
                                End Sub)
            f.mnuEditColor.PerformClick()
        End Using
        ' Colors are compared by ToArgb because Color equality also compares whether a color is
        ' named, so the same shade could otherwise fail.
        Assert.Equal(cColor.Color_2.ToArgb(), t.ButtonColor.ToArgb())
        f.mnuDefaultToTile.PerformClick()
        Assert.Equal(cColor.Color_2.ToArgb(), f.picStatusBarColor.BackColor.ToArgb())
        ' The tile is set to white first, so the color it has after Tile To Default can only have
        ' come from the status bar default.
        t.ButtonColor = Color.White
        f.mnuTileToDefault.PerformClick()
        Assert.Equal(cColor.Color_2.ToArgb(), t.ButtonColor.ToArgb())
        SaveAs(f, "C1")
        ' The saved color is the OLE form of the color, written as a number after _tColor=.
        Assert.Contains("_tColor=" & ColorTranslator.ToOle(cColor.Color_2), IO.File.ReadAllText(dir & "/C1.pty"))
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub DoorSwingAndHandleAreChosenSavedAndOpened()
        NewProject("L11")
        Dim f As frmPanelBuilder = OpenBuilder()
        Using a As New Answerer(Sub(w As Form)
                                    DirectCast(w, frmOptionsPanel).optRight.Checked = True
                                    DirectCast(w, frmOptionsPanel).optBall.Checked = True
                                    Answerer.Button(w, "OK").PerformClick()
                                End Sub)
            Run(f, "Ex_Door_MouseDown", f.Ex_Door, Click)
        End Using
        Assert.True(cPanel(0).DoorSwingRight)
        Using a As New Answerer()
            SaveAs(f, "D81")
        End Using
        f.mnuNew.PerformClick()
        ' Cleared after New, so a True read later can only come from the saved file.
        cPanel(0).DoorSwingRight = False
        f.lstTypesList.SelectedItem = "D81.pty"
        Run(f, "OpenPanelTypeSelected")
        Assert.True(cPanel(0).DoorSwingRight)
        Assert.Equal(cTOSPanel.DoorHandles.Ball, cPanel(0).DoorHandle)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub SpecialsAreMadeAndRemoved()
        Dim dir As String = NewProject("L13")
        Dim f As frmPanelBuilder = OpenBuilder()
        Dim t As TOSPAD = FrameWithTile(f)
        IntcurrentTile = t.Index
        Dim fill As Action(Of Form) = Sub(w As Form)
                                          DirectCast(w, frmSpecials).txtWidth.Text = "40"
                                          DirectCast(w, frmSpecials).txtcustomerRequest.Text = "501"
                                          Answerer.Button(w, "OK").PerformClick()
                                      End Sub
        Using a As New Answerer(fill)
            f.mnuMakeSpecials.PerformClick()
        End Using
        Assert.True(t.Specials.special)
        ' The special's width replaces "xx": PAA26 joined with 40 gives PAA2640; removing the
        ' special restores PAA26xx.
        Assert.Equal("PAA2640", t.PartNumber)
        f.munRemoveSpecials.PerformClick()
        Assert.False(t.Specials.special)
        Assert.Equal("PAA26xx", t.PartNumber)
        ' the top trim, made standard in the panel options
        Using a As New Answerer(Sub(w As Form)
                                    DirectCast(w, frmOptionsPanel).optStandard.Checked = True
                                    Answerer.Button(w, "OK").PerformClick()
                                End Sub)
            f.mnuPanelOptions.PerformClick()
        End Using
        ' mnuCSpecial acts on the panel at selectedPanelIndex; 0 is the base frame and its top
        ' trim.
        selectedPanelIndex = 0
        Using a As New Answerer(fill)
            Run(f, "mnuCSpecial_Click", Nothing, EventArgs.Empty)
        End Using
        Assert.True(cPanel(0).SpecialTopTrim.special)
        ' A right-click on the top trim label first, as a user would before its popup; the remove
        ' handler then acts on the trim.
        Run(f, "lblTopCap_MouseDown", f.lblToptrim, New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0))
        Run(f, "mnuCRemoveSpecial_Click", Nothing, EventArgs.Empty)
        Assert.False(cPanel(0).SpecialTopTrim.special)
        Assert.Equal("TRxx", f.lblToptrim.Text)
        ' the popup then offers no top trim special at index 0, as after Make Special
        Run(f, "mnuPopupPanel_Opened", Nothing, EventArgs.Empty)
        Assert.False(f.mnuCSpecial.Enabled)
        ' an add-on
        Run(f, "Ex_AddFrame_MouseMove", f.Ex_AddFrame_1, Click)
        Run(f, "Ex_AddFrame_MouseDown", f.Ex_AddFrame_1, Click)
        ' Index 1 is the add-on stacked just now.
        selectedPanelIndex = 1
        Using a As New Answerer(fill)
            Run(f, "mnuCSpecial_Click", Nothing, EventArgs.Empty)
        End Using
        Assert.EndsWith("40", cPanel(1).PartNumber)
        Run(f, "mnuCRemoveSpecial_Click", Nothing, EventArgs.Empty)
        Assert.EndsWith("xx", cPanel(1).PartNumber)
        ' every width's files hold the plain part number (the .typ without width)
        SaveAs(f, "R1")
        ' One file pair per width, 24 to 60 in steps of 6, seven in all; for width 24, 24R1.sif
        ' must hold PN=PAA2624, and the .typ holds PAA26 with no width.
        For Each w As String In {"24", "30", "36", "42", "48", "54", "60"}
            Assert.Contains("PN=PAA26" & w, IO.File.ReadAllText(dir & "/SIFFILES/" & w & "R1.sif"))
            ' \r?\n accepts both Windows and Unix line ends.
            Assert.Matches("ITP=PAA26\r?\n", IO.File.ReadAllText(dir & "/SIFFILES/" & w & "R1.typ"))
        Next
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub SpecialWidthSifGivesTheSpecialCodeToSpecialPartsOnly()
        Dim dir As String = NewProject("L25")
        Dim f As frmPanelBuilder = OpenBuilder()
        IntcurrentTile = FrameWithTile(f).Index
        Using a As New Answerer(Sub(w As Form)
                                    DirectCast(w, frmSpecials).txtWidth.Text = "40"
                                    DirectCast(w, frmSpecials).txtcustomerRequest.Text = "501"
                                    Answerer.Button(w, "OK").PerformClick()
                                End Sub)
            f.mnuMakeSpecials.PerformClick()
        End Using
        SaveAs(f, "W1")
        ' The special width 40 names this file, 40W1.sif.
        Dim sif As String = IO.File.ReadAllText(dir & "/SIFFILES/40W1.sif")
        ' The pattern walks from the PN line over lines starting with neither PN= nor MC=, so the
        ' MC= it reaches is the one in that part's own record: the special tile gets SPC.
        Assert.Matches("PN=PAA2640\r?\n((?!PN=|MC=).*\r?\n)*MC=SPC\r?\n", sif)
        ' The frame takes width 40 in its part number, PE3640, but is not special, so its record
        ' keeps MC=TOS.
        Assert.Matches("PN=PE3640\r?\n((?!PN=|MC=).*\r?\n)*MC=TOS\r?\n", sif)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub TotalStackHeightCountsEveryStackOn()
        ' Works on cPanel directly after StartPB, with no form open.
        Assert.True(StartPB())
        cPanel(0).AddOn_Add(cTOSPanel.PanelHeights.PH_6, cTOSPanel.PanelTypes.AddOn)
        cPanel(0).AddOn_Add(cTOSPanel.PanelHeights.PH_15, cTOSPanel.PanelTypes.AddOn)
        cPanel(0).AddOn_Add(cTOSPanel.PanelHeights.PH_15, cTOSPanel.PanelTypes.AddOn)
        ' The three add-ons sum to 6 + 15 + 15 = 36, so the total is PH_36.
        Assert.Equal(cTOSPanel.PanelHeights.PH_36, cPanel(0).Find_TotalHeight_StackOns())
    End Sub

    <Fact>
    Public Sub OverPanelOfAnOldFileIsDroppedAndTheAddOnAboveItIsKept()
        Dim dir As String = NewProject("L27")
        Dim f As frmPanelBuilder = OpenBuilder()
        ChooseFrame(f)
        For i As Integer = 1 To 2
            Run(f, "Ex_AddFrame_MouseMove", f.Ex_AddFrame_1, Click)
            Run(f, "Ex_AddFrame_MouseDown", f.Ex_AddFrame_1, Click)
        Next
        SaveAs(f, "V1")
        f.mnuNew.PerformClick()
        ' Rewrites panel 1's stored type in the saved file before it is opened again.
        INI_Write("Panels", "1_pType", "7", dir & "/V1.pty")
        f.lstTypesList.SelectedItem = "V1.pty"
        Using a As New Answerer()
            Run(f, "OpenPanelTypeSelected")
            ' The open reports Over Panel in its first window, then drops that panel, leaving one
            ' stack-on.
            Assert.Contains("Over Panel", a.Seen(0))
        End Using
        Assert.Equal(1, cPanel(0).StackOnCount)
        ' The file's own entry for panel 1 still reads visible after the open.
        Assert.Equal("True", INI_Read("Panels", "1_Visible", dir & "/V1.pty"))
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub PreviewOfALaterTypeWithoutOptionsGetsAnEmptyEntry()
        NewProject("L26")
        Dim f As frmPanelBuilder = OpenBuilder()
        ' Leaves one slot, so SetupPanelOptionStructure for index 1 has to grow the array before
        ' filling it.
        ReDim RALNONEX.PanelOptionPreview(0)
        Run(f, "SetupPanelOptionStructure", 1)
        ' A type without options gets -1 as its item count.
        Assert.Equal(-1, RALNONEX.PanelOptionPreview(1).ItemCount)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub TypeNameDescriptionAndSifTags()
        Dim dir As String = NewProject("L14")
        Dim f As frmPanelBuilder = OpenBuilder()
        ChooseFrame(f)
        Run(f, "cboTypes_DropDown", Nothing, EventArgs.Empty)
        ' With a 36" frame the first suggested name is 36A.
        Assert.Equal("36A", f.cboTypes.Items(0))
        Using a As New Answerer()
            SaveAs(f, "36 A")
            ' A name with a space is refused with a message and nothing is saved under it.
            Assert.Contains("must have no space", a.Seen(0))
        End Using
        f.txtPanelTypeDescription.Text = "Lobby wall"
        f.txtTag2.Text = "ROOM1"
        ' Turns TAG 1 on; the SIF's T1 then carries the width and the type name, 36 and 36A giving
        ' 3636A.
        f.mnuSIFTag1.PerformClick()
        SaveAs(f, "36A")
        Assert.Contains("Panel Type Description=Lobby wall", IO.File.ReadAllText(dir & "/36A.pty"))
        Dim sif As String = IO.File.ReadAllText(dir & "/SIFFILES/3636A.sif")
        Assert.Contains("T1=3636A", sif)
        Assert.Contains("T2=ROOM1", sif)
        Assert.Equal("True", INI_Read("Options", "TAG 1", strPathINI))
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub ViewTogglesAreSavedInTheSettings()
        NewProject("L15")
        Dim f As frmPanelBuilder = OpenBuilder()
        Dim keys As New Dictionary(Of ToolStripMenuItem, String) From {{f.mnuPN, "Part Number"}, {f.mnuGraphic, "Tile Image"},
            {f.mnuStatusbar, "Status Bar"}, {f.mnuOnTop, "Always On Top"}, {f.mnuShowTip, "Show Tip"}}
        For Each k As KeyValuePair(Of ToolStripMenuItem, String) In keys
            Dim was As Boolean = k.Key.Checked
            k.Key.PerformClick()
            ' CStr of a Boolean gives "True" or "False", the form in which the settings file holds
            ' each toggle.
            Assert.Equal(CStr(Not was), INI_Read("Options", k.Value, strPathINI))
        Next
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub SaveWritesTheFilesAndAsksBeforeOverwriting()
        Dim dir As String = NewProject("L16")
        Dim f As frmPanelBuilder = OpenBuilder()
        FrameWithTile(f)
        SaveAs(f, "S1")
        Assert.True(IO.File.Exists(dir & "/S1.pty"))
        Assert.True(IO.File.Exists(dir & "/3DSYM/S1.msb"))
        Assert.True(IO.File.Exists(dir & "/SIFFILES/S1.Jpeg"))
        ' Seven widths, so seven .sif and seven .typ files end in S1.
        Assert.Equal(7, IO.Directory.GetFiles(dir & "/SIFFILES", "*S1.sif").Length)
        Assert.Equal(7, IO.Directory.GetFiles(dir & "/SIFFILES", "*S1.typ").Length)
        f.mnuNew.PerformClick()
        FrameWithTile(f)
        Using a As New Answerer()
            SaveAs(f, "S1")
            ' Saving over an existing type first shows frmPrompt.
            Assert.EndsWith("|frmPrompt", a.Seen(0))
        End Using
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub SavedTypeOpensFromTheList()
        NewProject("L17")
        Dim f As frmPanelBuilder = OpenBuilder()
        FrameWithTile(f)
        Run(f, "Ex_AddFrame_MouseMove", f.Ex_AddFrame_1, Click)
        Run(f, "Ex_AddFrame_MouseDown", f.Ex_AddFrame_1, Click)
        SaveAs(f, "O1")
        f.mnuNew.PerformClick()
        f.lstTypesList.SelectedItem = "O1.pty"
        Run(f, "lstTypesList_DoubleClick", Nothing, EventArgs.Empty)
        Assert.Equal(cTOSPanel.PanelHeights.PH_36, cPanel(0).pHeight)
        Assert.Equal(1, cPanel(0).StackOnCount)
        Assert.Equal("PAA26xx", cTile.Single(Function(c) c.Placed).PartNumber)
        ' The name box shows the opened type's name without .pty.
        Assert.Equal("O1", f.cboTypes.Text)
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub SelectedTypesAreDeletedWithTheirFiles()
        Dim dir As String = NewProject("L18")
        Dim f As frmPanelBuilder = OpenBuilder()
        FrameWithTile(f)
        SaveAs(f, "X1")
        SaveAs(f, "X2")
        f.mnuSelectAll.PerformClick()
        ' Select All selects both saved types.
        Assert.Equal(2, f.lstTypesList.SelectedItems.Count)
        Using a As New Answerer(Answerer.Press("Yes"))
            f.mnuDelete.PerformClick()
        End Using
        Assert.Empty(f.lstTypesList.Items)
        ' No file is left anywhere in the project folder, including the SIFFILES and 3DSYM
        ' folders.
        Assert.Empty(IO.Directory.GetFiles(dir, "*", IO.SearchOption.AllDirectories))
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub PathAndAboutWindowsOpen()
        NewProject("L22")
        Dim f As frmPanelBuilder = OpenBuilder()
        Using a As New Answerer()
            f.mnuPath.PerformClick()
            f.mnuAbout.PerformClick()
            ' The windows arrive in menu order: the path window first, then About.
            Assert.EndsWith("|frmProjectExplorer", a.Seen(0))
            Assert.EndsWith("|frmAbout", a.Seen(1))
        End Using
        CloseBuilder(f)
    End Sub

    <Fact>
    Public Sub CloseAsksToSaveAndBringsTheProjectWindowBack()
        NewProject("L24")
        Dim f As frmPanelBuilder = OpenBuilder()
        ChooseFrame(f)
        ' No to the save question; the builder then closes and the project window comes back, so
        ' CloseBuilder is not called.
        Using a As New Answerer(Answerer.Press("No"))
            f.mnuClose.PerformClick()
            Assert.Contains("Do you want to save changes", a.Seen(0))
            Assert.EndsWith("|frmProjectBuilt", a.Seen(1))
        End Using
    End Sub

End Class
