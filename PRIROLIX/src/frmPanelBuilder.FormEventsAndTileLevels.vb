Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "Main Form"
    ''' <summary>
    ''' The title, the top trim icon and TPXDAdded are polled on every tick. This keeps them in step
    ''' with changes made anywhere in the builder, without each change having to refresh them.
    ''' </summary>
    Private Sub Timer_Tick(ByVal sender As System.Object, _
                           ByVal e As System.EventArgs) Handles Timer.Tick
        Me.Text = "ProjectPanel for Selrilia Transit - Panel Builder [" & _
        strTheProjectName & " - " & _
        strPanelTypeName & ".pty]"

        ' The top trim option icon is hidden only while the base frame's TopTrim is N.
        If cPanel(0).TopTrim = cTSTPanel.TopTrims.N Then
            picTopTrimOption.Visible = False
        Else
            picTopTrimOption.Visible = True
        End If

        ' TPXDAdded is True only when slot 1 is visible and holds an AddOn_TPM42 add-on. Any other
        ' add-on, or a hidden slot 1, clears it.
        If cPanel(1).Visible = True And cPanel(1).Type = cTSTPanel.PanelTypes.AddOn_TPM42 Then
            TPXDAdded = True
        Else
            TPXDAdded = False
        End If

    End Sub

    ''' <summary>
    ''' PicturePanelType runs only after the form is first on screen, once Load has finished setting
    ''' up the design.
    ''' </summary>
    Private Sub frmPanelBuilder_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        PicturePanelType()
    End Sub

    ''' <summary>
    ''' The form is made topmost on every activation.
    ''' </summary>
    Private Sub frmPanelBuilder_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.TopMost = True

        ' bPrint acts as a one-shot flag. It is cleared before SetPrintVariables runs, so
        ' each selection is applied only once even if the form is activated again.
        If bPrint = True Then
            bPrint = False
            SetPrintVariables(TotalPanelType, SelectedTypes)
        End If
    End Sub

    ''' <summary>
    ''' Load sets things up in order: tiles, paths, layout offsets, control arrays, settings, the
    ''' type file list, colours, cursors and labels. It then either opens the requested type or
    ''' clears the design, and only at the end starts the timer that reads cPanel.
    ''' </summary>
    Private Sub frmPanelBuilder_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim cTileCount As Short
        Dim FNAME As String

        Wait = False

        ' Creating the collections of TSTPAD and storing its index

        ReDim cTile(14)

        ' Creates the 15 tile objects, 0 to 14, and gives each its own index. WidthOK and
        ' ClearAllTiles loop over this same range.
        For cTileCount = 0 To 14
            cTile(cTileCount) = New TSTPAD
            cTile(cTileCount).Index = cTileCount
        Next cTileCount

        ' When no database path is set, the project folder is used instead.
        If strTheMDBPath = "" Then
            strTheMDBPath = strTheProjectPath
        End If

        strPanelTypeName = CurrentSelectedType

        HeightStatusbar = Me.Height
        HeightNoStatusbar = Me.Height - StatusBar.Height

        ' For example, with pnlDesign.Left 10, pnlGroup.Left 20 and pnlType.Left 30, panelLeft is
        ' 60.
        panelLeft = CInt(pnlDesign.Left + pnlGroup.Left + pnlType.Left)

        ' With InsidePanel_0.Left 15 and panelLeft 60, insidePanelLeft becomes 15 + 60 + 2 = 77.
        insidePanelLeft = CInt(InsidePanel_0.Left + panelLeft + 2)
        outsidePanelLeft = CInt(OutsidePanel_0.Left + panelLeft + 2)

        Stack_Ok = True

        ' This must run before anything indexes Outsidepanel, Insidepanel or outsidePic, and
        ' ClearAll and SetPanelOptionLabel do both below.
        SetControlArray()

        GetPanelSettings()

        With lstTypesList
            .Items.Clear()
            .Refresh()

            ' Dir$ with a pattern returns the first matching file name only, without its folder.
            ' Each Dir$() call with no argument returns the next match, and an empty string once
            ' all matches are used.
            FNAME = Dir$(strTheProjectPath & "\*.pty")

            Do While FNAME <> vbNullString
                .Items.Add(FNAME)
                FNAME = Dir$()
                ' Lets the form handle pending messages while a long folder listing is read.
                Application.DoEvents()
            Loop

        End With

        ' Slots 1 to 10 of ColorColor and ColorText are filled as matching pairs, so index n of
        ' one goes with index n of the other. Slot 0 is not set here.
        With cColor
            ColorColor(1) = .Color_1
            ColorColor(2) = .Color_2
            ColorColor(3) = .Color_3
            ColorColor(4) = .Color_4
            ColorColor(5) = .Color_5
            ColorColor(6) = .Color_6
            ColorColor(7) = .Color_7
            ColorColor(8) = .Color_8
            ColorColor(9) = .Color_9
            ColorColor(10) = .Color_10

            ColorText(1) = "FB1"
            ColorText(2) = "FB2"
            ColorText(3) = "FB3"
            ColorText(4) = "FB4"
            ColorText(5) = "FB5"
            ColorText(6) = "FB6"
            ColorText(7) = "FB7"
            ColorText(8) = "FB8"
            ColorText(9) = "FB9"
            ColorText(10) = "FB10"
        End With

        ' The status bar colour swatch starts with the fabric tile colour.
        picStatusBarColor.BackColor = cColor.tileColorFabric

        cCursors.LoadCustomCursors()

        SetPanelOptionLabel()

        ' Starts with the tile property labels empty and hidden.
        ShowTileProperties(False, 0)

        TabG_5.Checked = True

        ' A named type is opened from the project folder as name.pty. Without a name, ClearAll
        ' starts an empty design.
        If CurrentSelectedType <> "" Then
            Load_PTY(strTheProjectPath & "\" & CurrentSelectedType & ".pty")
            CurrentSelectedType = ""
            CurrentSelectedType = ""
        Else
            ClearAll()
        End If

        Timer.Enabled = True

    End Sub

    ''' <summary>
    ''' Returns True only when the user cancels, which tells the caller to stop the close. It
    ''' returns False when nothing has changed, since the Boolean default is False, and also after a
    ''' save or a discard.
    ''' </summary>
    Private Function PromptForSaving() As Boolean
        Dim Response As MsgBoxResult

        If typeChanged = True Then
            ' "Untitled" is used only for the prompt text of an unnamed type. The name is set back
            ' to empty straight after, so the save step below can still tell an unnamed type and
            ' call SaveAs, while a type really named "Untitled" keeps its name.
            Dim bUntitled As Boolean = (strPanelTypeName = "")
            If bUntitled Then
                strPanelTypeName = "Untitled"
            End If
            Response = MsgBox("Do you want to save changes to " & Chr(34) & strPanelTypeName & Chr(34) & " ?", MsgBoxStyle.OkCancel Or MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.Information, "ProjectPanel for Selrilia - Transit")
            If bUntitled Then
                strPanelTypeName = ""
            End If
            If Response = MsgBoxResult.Cancel Then
                PromptForSaving = True
            ElseIf Response = MsgBoxResult.No Then
                ' Discarding clears typeChanged so the design is no longer treated as modified.
                typeChanged = False
                PromptForSaving = False
            Else
                ' An unnamed type goes through SaveAs to get a name first. A named type is saved
                ' in place with SaveFiles(False).
                If strPanelTypeName = "" Then
                    SaveAs()
                Else
                    SaveFiles(False)
                End If
                PromptForSaving = False
            End If
        End If
    End Function

    Private Sub frmBuilder_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Cancelling the prompt cancels the close, so the builder stays open with its changes.
        If PromptForSaving() = True Then
            e.Cancel = True
        End If

    End Sub

    ''' <summary>
    ''' Hides the builder and resets the 6 and 30 inch add-on flags. It then opens
    ''' frmProjectBuilt modally, and ShowDialog waits until that form is closed.
    ''' </summary>
    Private Sub CloseBuilder()
        Dim FORM As frmProjectBuilt

        Me.Hide()

        bool6inchadded = False
        bool30inchadded = False
        FORM = New frmProjectBuilt
        FORM.ShowDialog()

    End Sub

    ''' <summary>
    ''' Runs only when the close was not cancelled in FormClosing.
    ''' </summary>
    Private Sub frmBuilder_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        CloseBuilder()
    End Sub
#End Region

#Region "File Menu"
#End Region

#Region "Edit Menu"
#End Region

    ''' <summary>
    ''' Turns off the same eight save, print, type and help controls that EnableProjectPanel turns
    ''' on, so the two must be changed together.
    ''' </summary>
    Private Sub DisableProjectPanel()
        Me.mnuPrint.Enabled = False
        Me.mnuPrintPreview.Enabled = False
        Me.mnuSave.Enabled = False

        Me.btnSaveType.Enabled = False
        Me.cboTypes.Enabled = False
        Me.mnuHelp.Enabled = False
        Me.mnuSaveAs.Enabled = False
    End Sub

    Private Sub EnableProjectPanel()
        Me.mnuPrint.Enabled = True
        Me.mnuPrintPreview.Enabled = True
        Me.mnuSave.Enabled = True

        Me.btnSaveType.Enabled = True
        Me.cboTypes.Enabled = True

        Me.mnuHelp.Enabled = True
        Me.mnuSaveAs.Enabled = True
    End Sub

    ''' <summary>
    ''' For a door base frame this sets the swing letter and the door images for each handle type.
    ''' For every base frame it then works out the top trim part number and shows the top trim
    ''' description.
    ''' </summary>
    Private Sub SetPanelOptionLabel()


        If cPanel(0).Type = cTSTPanel.PanelTypes.Door_Panel Then
            'Set panel options
            If cPanel(0).DoorSwingRight = True Then
                ' With a right swing the outside frame shows the Out images and the inside frame
                ' shows the In images. The left swing branch below swaps them to mirror the door,
                ' except with no handle, where both swings use the same No images.
                lblDoorSwing.Text = "R"
                If cPanel(0).DoorHandle = cTSTPanel.DoorHandles.Ball Then
                    Outsidepanel(0).BackgroundImage = My.Resources.DoorOutk
                    Insidepanel(0).BackgroundImage = My.Resources.DoorInk
                ElseIf cPanel(0).DoorHandle = cTSTPanel.DoorHandles.Lever_Deadbolt Then
                    ' The deadbolt lever and the lever without a lock use the same pictures.
                    Outsidepanel(0).BackgroundImage = My.Resources.DoorOut
                    Insidepanel(0).BackgroundImage = My.Resources.DoorIn
                ElseIf cPanel(0).DoorHandle = cTSTPanel.DoorHandles.Lever_NoLock Then
                    Outsidepanel(0).BackgroundImage = My.Resources.DoorOut
                    Insidepanel(0).BackgroundImage = My.Resources.DoorIn
                ElseIf cPanel(0).DoorHandle = cTSTPanel.DoorHandles.None Then
                    Outsidepanel(0).BackgroundImage = My.Resources.DoorOutNo
                    Insidepanel(0).BackgroundImage = My.Resources.DoorInNo
                End If

            Else 'Door Swing Left
                lblDoorSwing.Text = "L"
                If cPanel(0).DoorHandle = cTSTPanel.DoorHandles.Ball Then
                    Outsidepanel(0).BackgroundImage = My.Resources.DoorInk
                    Insidepanel(0).BackgroundImage = My.Resources.DoorOutk
                ElseIf cPanel(0).DoorHandle = cTSTPanel.DoorHandles.Lever_Deadbolt Then
                    Outsidepanel(0).BackgroundImage = My.Resources.DoorIn
                    Insidepanel(0).BackgroundImage = My.Resources.DoorOut
                ElseIf cPanel(0).DoorHandle = cTSTPanel.DoorHandles.Lever_NoLock Then
                    Outsidepanel(0).BackgroundImage = My.Resources.DoorIn
                    Insidepanel(0).BackgroundImage = My.Resources.DoorOut
                ElseIf cPanel(0).DoorHandle = cTSTPanel.DoorHandles.None Then
                    Outsidepanel(0).BackgroundImage = My.Resources.DoorOutNo
                    Insidepanel(0).BackgroundImage = My.Resources.DoorInNo
                End If

            End If
        End If

        ' The top trim part number depends on the trim kind and on the width of any special top
        ' trim.
        cPanel(0).TopTrimPartnumber = FindPartNumber_TopTrim(cPanel(0).TopTrim, cPanel(0).SpecialTopTrim.sWidth)

        AssignToptrimPartnumber()

        lblTopTrimText.Text = strPanelToptrimDesc

    End Sub

#Region "Tile & Board Functions"

    ''' <summary>
    ''' Starts as True. A door base frame allows only 36 or 42 and fails at once otherwise, for
    ''' example 48. After that, each placed power tile allows 36 to 60 in steps of 6, and each
    ''' International_P_Comm tile allows 24 to 60. Other tile types set no limit.
    ''' </summary>
    Private Function WidthOK(ByVal TheWidth As Integer) As Boolean

        Dim cPanelCount As Short

        WidthOK = True

        If cPanel(0).Type = cTSTPanel.PanelTypes.Door_Panel Then
            If TheWidth = 36 Or TheWidth = 42 Then
                WidthOK = True
            Else
                WidthOK = False
            End If
        End If

        'For Tile Check
        If WidthOK = False Then
            Exit Function
        End If

        For cPanelCount = 0 To 14
            ' Once any tile has failed, the remaining tiles are not checked, so a later tile
            ' cannot turn the result back to True. For example, a placed Power tile with width 30
            ' gives False.
            If WidthOK = True Then
                If cTile(cPanelCount).Placed = True Then
                    If cTile(cPanelCount).Type = TSTPAD.TileTypes.Power_AD Or _
                        cTile(cPanelCount).Type = TSTPAD.TileTypes.Power Or _
                        cTile(cPanelCount).Type = TSTPAD.TileTypes.Wood_Power_Comm Or _
                        cTile(cPanelCount).Type = TSTPAD.TileTypes.Wood_Power Then
                        If TheWidth = 36 Or TheWidth = 42 Or TheWidth = 48 Or TheWidth = 54 Or TheWidth = 60 Then
                            WidthOK = True
                        Else
                            WidthOK = False
                        End If
                    ElseIf cTile(cPanelCount).Type = TSTPAD.TileTypes.International_P_Comm Then
                        If TheWidth = 24 Or TheWidth = 30 Or TheWidth = 36 Or TheWidth = 42 Or TheWidth = 48 Or TheWidth = 54 Or TheWidth = 60 Then
                            WidthOK = True
                        Else
                            WidthOK = False
                        End If
                    End If
                End If
            End If
        Next cPanelCount
    End Function

#End Region

#Region "Tile Level Checking"

    ''' <summary>
    ''' Resets all eight level boundaries, so any level a frame type does not set stays at 0.
    ''' </summary>
    Private Sub ClearTileLevel()

        Tile_Level7 = 0
        Tile_Level6 = 0
        Tile_Level5 = 0
        Tile_Level4 = 0
        Tile_Level3 = 0
        Tile_Level2 = 0
        Tile_Level1 = 0
        Tile_Level0 = 0

    End Sub

    ''' <summary>
    ''' Sets the form y boundaries of the tile levels. Tile_Level0 is the bottom edge of the base
    ''' frame, and each higher level has a smaller y. CheckTileLevel uses these boundaries to sort
    ''' tiles into levels.
    ''' </summary>
    Private Sub SetupPanelLevel()

        'set to zero
        ClearTileLevel()

        ' When the base frame is hidden, Tile_Level0 stays 0.
        If Outsidepanel(0).Visible = True Then
            Tile_Level0 = Outsidepanel(0).Top + Outsidepanel(0).Height + panelTop + 1
        End If

        ' For a door, level 1 shares the bottom boundary, level 2 starts at the top of the inside
        ' base frame, and level 3 sits one add-on height above it.
        If cPanel(0).Type = cTSTPanel.PanelTypes.Door_Panel Then
            Tile_Level1 = Tile_Level0
            Tile_Level2 = InsidePanel_0.Top + panelTop
            Tile_Level3 = Tile_Level2 - Insidepanel(1).Height + 1
        ElseIf cPanel(0).Type = cTSTPanel.PanelTypes.PT_None Then
            If Outsidepanel(1).Visible = True Then

                Tile_Level1 = Outsidepanel(1).Top + panelTop + 1
                If Outsidepanel(2).Visible = True Then

                    Tile_Level2 = Tile_Level1 - Outsidepanel(2).Height
                    If Outsidepanel(3).Visible = True Then
                        Tile_Level3 = Tile_Level2 - Outsidepanel(3).Height
                    End If
                End If
            End If
        Else

            ' Every other base frame starts with two 45 bands. For example, with Tile_Level0 at
            ' 400, level 1 is at 355 and level 2 at 310.
            Tile_Level1 = Tile_Level0 - 45
            Tile_Level2 = Tile_Level1 - 45

            ' The base height decides how many fixed bands come before the add-on heights. PH_30
            ' adds none, PH_42 adds one 18 band (310 becomes 292), PH_51 adds one 45 band, PH_66
            ' adds two and PH_81 adds three. Only seven levels are kept, so taller frames use
            ' fewer add-on heights.
            If cPanel(0).pHeight = cTSTPanel.PanelHeights.PH_30 Then
                Tile_Level3 = Tile_Level2 - Insidepanel(1).Height
                Tile_Level4 = Tile_Level3 - Insidepanel(2).Height
                Tile_Level5 = Tile_Level4 - Insidepanel(3).Height
                Tile_Level6 = Tile_Level5 - Insidepanel(4).Height
            ElseIf cPanel(0).pHeight = cTSTPanel.PanelHeights.PH_42 Then
                Tile_Level3 = Tile_Level2 - 18
                Tile_Level4 = Tile_Level3 - Insidepanel(1).Height
                Tile_Level5 = Tile_Level4 - Insidepanel(2).Height
                Tile_Level6 = Tile_Level5 - Insidepanel(3).Height
                Tile_Level7 = Tile_Level6 - Insidepanel(4).Height
            ElseIf cPanel(0).pHeight = cTSTPanel.PanelHeights.PH_51 Then
                Tile_Level3 = Tile_Level2 - 45
                Tile_Level4 = Tile_Level3 - Insidepanel(1).Height
                Tile_Level5 = Tile_Level4 - Insidepanel(2).Height
                Tile_Level6 = Tile_Level5 - Insidepanel(3).Height
                Tile_Level7 = Tile_Level6 - Insidepanel(4).Height
            ElseIf cPanel(0).pHeight = cTSTPanel.PanelHeights.PH_66 Then
                Tile_Level3 = Tile_Level2 - 45
                Tile_Level4 = Tile_Level3 - 45
                Tile_Level5 = Tile_Level4 - Insidepanel(1).Height
                Tile_Level6 = Tile_Level5 - Insidepanel(2).Height
                Tile_Level7 = Tile_Level6 - Insidepanel(3).Height
            ElseIf cPanel(0).pHeight = cTSTPanel.PanelHeights.PH_81 Then
                Tile_Level3 = Tile_Level2 - 45
                Tile_Level4 = Tile_Level3 - 45
                Tile_Level5 = Tile_Level4 - 45
                Tile_Level6 = Tile_Level5 - Insidepanel(1).Height
                Tile_Level7 = Tile_Level6 - Insidepanel(2).Height
            End If
        End If
    End Sub


    ''' <summary>
    ''' Turns a tile's top y into a level number by testing the bands from the bottom up. Each band
    ''' reaches 3 below its boundary, and the first match wins. With level 0 at 400 and level 1 at
    ''' 355, a top of 360 gives level 1 and a top of 340 gives level 2.
    ''' </summary>
    Public Function CheckTileLevel(ByVal tileTop As Integer) As Short

        If Outsidepanel(0).Visible = True Then
            If tileTop >= Tile_Level1 - 3 And tileTop < Tile_Level0 - 3 Then
                CheckTileLevel = 1
            ElseIf tileTop >= Tile_Level2 - 3 And tileTop < Tile_Level1 Then
                CheckTileLevel = 2
            ElseIf tileTop >= Tile_Level3 - 3 And tileTop < Tile_Level2 Then
                CheckTileLevel = 3
            ElseIf tileTop >= Tile_Level4 - 3 And tileTop < Tile_Level3 Then
                CheckTileLevel = 4
            ElseIf tileTop >= Tile_Level5 - 3 And tileTop < Tile_Level4 Then
                CheckTileLevel = 5
            ElseIf tileTop >= Tile_Level6 - 3 And tileTop < Tile_Level5 Then
                CheckTileLevel = 6
            ElseIf tileTop >= Tile_Level7 - 3 And tileTop < Tile_Level6 Then
                CheckTileLevel = 7
            Else
                ' With the base frame visible, a top outside every band gives 0.
                CheckTileLevel = 0
            End If
        Else
            ' With the base frame hidden, any top at or below Tile_Level1 - 3 counts as level 1,
            ' and so does a top that matches no band.
            If tileTop >= Tile_Level1 - 3 Then
                CheckTileLevel = 1
            ElseIf tileTop >= Tile_Level2 - 3 And tileTop < Tile_Level1 Then
                CheckTileLevel = 2
            ElseIf tileTop >= Tile_Level3 - 3 And tileTop < Tile_Level2 Then
                CheckTileLevel = 3
            ElseIf tileTop >= Tile_Level4 - 3 And tileTop < Tile_Level3 Then
                CheckTileLevel = 4
            ElseIf tileTop >= Tile_Level5 - 3 And tileTop < Tile_Level4 Then
                CheckTileLevel = 5
            ElseIf tileTop >= Tile_Level6 - 3 And tileTop < Tile_Level5 Then
                CheckTileLevel = 6
            ElseIf tileTop >= Tile_Level7 - 3 And tileTop < Tile_Level6 Then
                CheckTileLevel = 7
            Else
                CheckTileLevel = 1
            End If
        End If
    End Function

#End Region

    ''' <summary>
    ''' Sets the text and image of the first status strip item, so the strip needs at least one
    ''' item. If no image is passed, the default button image is shown.
    ''' </summary>
    Private Sub Status_Text_Icon(ByVal txt As String, Optional ByVal imgName As System.Drawing.Image = Nothing)
        Dim statusPriceItm As System.Windows.Forms.ToolStripItem
        With StatusBar
            statusPriceItm = .Items.Item(0)

            statusPriceItm.Text = txt
            If imgName Is Nothing Then
                statusPriceItm.Image = My.Resources.Button_Default
            Else
                statusPriceItm.Image = imgName
            End If
        End With
    End Sub

    ''' <summary>
    ''' Clears the frame option data of all five slots and the top trim options kept on cPanel(0),
    ''' and sets their icons back to Incomplete. ClearAll calls it after ClearFrame, so it works on
    ''' the new cPanel objects.
    ''' </summary>
    Private Sub ClearFrameOPtions()
        Dim count As Integer
        For count = 0 To 4
            With cPanel(count)
                .sifdata = Nothing
                .FrameON_Counter = 0
                .GTable_Counter = 0
                .FrameON_Level = Nothing
                .FrameOptions = ""
                .FrameOptionDescriptions = ""
                .Complete = False
                Me.outsidePic(count).Image = My.Resources.Incomplete  'Extra Hole Frame Options

            End With
        Next
        ' Top Trim options
        With cPanel(0)
            .TopTrimON_Counter = 0
            .sifdata = Nothing
            .TopTrim_Gtable_Counter = 0
            .TopTrimON_Level = Nothing
            .TopTrimOption = Nothing
            .TopTrimOptions = ""
            .TopTrimOptiondescriptions = ""
            Me.picTopTrimOption.Image = My.Resources.Incomplete
        End With

    End Sub

    ''' <summary>
    ''' Clears the tiles and add-ons first, then replaces all five cPanel slots with new objects and
    ''' hides their frames, so nothing from the old design is left.
    ''' </summary>
    Private Sub ClearFrame()
        Dim count As Integer

        ClearAllTiles()
        RemoveAllAddOns()
        ClearExFrameImage()
        ShowTileProperties(False)

        Stack_Ok = True
        FileOpened = False

        For count = 0 To 4
            cPanel(count) = New cTSTPanel
            cPanel(count).Index = count

            Outsidepanel(count).Visible = False
            Insidepanel(count).Visible = False

            'Set addon specials
            ClearAddOnSpecials(count)

            'Set Top Trim specials to Nothing
            ClearTopTrimSpecials()
        Next

        ' Also clears the stored panel type picture, the description, the top trim panel and the
        ' add-on size flags.
        bmpPanelType = Nothing

        txtPanelTypeDescription.Text = ""

        pnlTopTrim.Visible = False

        bool6inchadded = False
        bool30inchadded = False

    End Sub

    ''' <summary>
    ''' Resets the whole builder to an empty design. The design, options, part list, height labels,
    ''' raceway and door markers, and type selection are all cleared.
    ''' </summary>
    Private Sub ClearAll()
        ClearFrame()
        ClearFrameOPtions()
        lstPanelPartnumber.Items.Clear()

        lblTotalHeight.Text = "000"
        lblBaseHeight.Text = "00"
        lblAddOnHeight.Text = "00"
        lblNumberOfAddOn.Text = "(0)"

        OutsidePanel_raceway.Visible = False
        InsidePanel_raceway.Visible = False
        lblPanelType.Visible = False
        lblDoorSwing.Visible = False

        ' typeChanged is cleared, so an empty design does not cause a save prompt on close.
        typeChanged = False
        cboTypes.Text = ""
        pnlType.Visible = False

        pnlType.ContextMenuStrip = Nothing

        pnlDesign.ContextMenuStrip = Nothing

        specialWidth = ""
        MakeSpecialItem = cSelriliaSpecials.BeltaraSpecialItems.None
        TopTrimOption = False

        pnlDesign.Refresh()

    End Sub

    ''' <summary>
    ''' Clears every tile slot, 0 to 14, and hides the property labels after each one.
    ''' </summary>
    Private Sub ClearAllTiles()
        Dim locationINT As Short
        For locationINT = 0 To 14
            ClearTile(locationINT)
            ShowTileProperties(False)
        Next

    End Sub

    ''' <summary>
    ''' Index picks a tile from 0 to 14 and defaults to 0. When hiding, aColor is left unset, so the
    ''' colour swatch's back colour is set to Color.Empty.
    ''' </summary>
    Public Sub ShowTileProperties(ByVal ProVisible As Boolean, Optional ByVal Index As Integer = 0)
        Dim aColor As System.Drawing.Color

        If ProVisible = True Then

            lblPropPanelType.Text = cTile(Index).TypeSTR
            lblPropPanelSide.Text = cTile(Index).PanelLocation.ToString
            ' Shows the tile's level, its height in inches, its colour, its stacking position and
            ' its part number.
            lblPropPanelLevel.Text = cTile(Index).Level
            lblPropPanelHeight.Text = ConvertTileHeight_TH_STR(cTile(Index).TileHeight) & " in."
            lblPropPanelColor.BackColor = cTile(Index).ButtonColor
            lblPropPanelLocation.Text = cTile(Index).tStackOnLevelSTR
            lblPropPanelPartnum.Text = cTile(Index).PartNumber

            lblPropPanelType.Visible = True
            lblPropPanelSide.Visible = True
            lblPropPanelLevel.Visible = True
            lblPropPanelHeight.Visible = True
            lblPropPanelColor.Visible = True
            lblPropPanelLocation.Visible = True
            lblPropPanelPartnum.Visible = True

        Else

            lblPropPanelType.Text = ""
            lblPropPanelSide.Text = ""
            lblPropPanelLevel.Text = ""
            lblPropPanelHeight.Text = ""
            lblPropPanelColor.BackColor = aColor
            lblPropPanelLocation.Text = ""
            lblPropPanelPartnum.Text = ""

            lblPropPanelType.Visible = False
            lblPropPanelSide.Visible = False
            lblPropPanelLevel.Visible = False
            lblPropPanelHeight.Visible = False
            lblPropPanelColor.Visible = False
            lblPropPanelPartnum.Visible = False
            lblPropPanelLocation.Visible = False
        End If


    End Sub

    ''' <summary>
    ''' Refreshes the base frame's label, images and extra frame picture, and empties the part
    ''' number list. An existing panel then either opens the options window or has its TFR and a
    ''' part number with "xx" worked out directly. A new panel only gets its TFR. Frame heights for
    ''' slot 0 are set in every case.
    ''' </summary>
    Private Sub SetBaseFrameInfo(ByVal pnltype As cTSTPanel.PanelTypes, Optional ByVal newPanel As Boolean = False)

        'Find Panelframe type for panel options
        setBasePanelTypes(cPanel(0).Type)

        SetExFrameImage(pnltype)

        'Clear partnumber List (mainform)
        ClearPartnumberList()

        If newPanel = False Then
            'Get panel options
            If ShowOptionWindow = True Then
                ShowPanelOption()
            Else

                cPanel(0).TFR = TFR_Value(cPanel(0).Type)
                cPanel(0).PartNumber = FindPartNumber_Panel(cPanel(0).Type, _
                ConvertPanelHeight_PH_STR(cPanel(0).pHeight, 0), "xx")

            End If
        Else
            'Find TFR for POS
            cPanel(0).TFR = TFR_Value(cPanel(0).Type)

        End If

        SetPanelFrameHeights(0, cPanel(0).pHeight)

    End Sub


    ''' <summary>
    ''' Sets the type label for the five known base frame types and leaves it unchanged for any
    ''' other type. A non-door frame gets frame images and raceway panels, with the R markers shown
    ''' only on raceway types. A door gets door images and the swing letter, with no raceway.
    ''' </summary>
    Private Sub setBasePanelTypes(ByVal pnlType As cTSTPanel.PanelTypes)

        If cPanel(0).Type = cTSTPanel.PanelTypes.Super_Panel Then
            lblPanelType.Text = "Super Panel without Raceway (TPXN)"
        ElseIf cPanel(0).Type = cTSTPanel.PanelTypes.Super_Panel_Raceway Then
            lblPanelType.Text = "Super Panel with Raceway (TPX)"
        ElseIf cPanel(0).Type = cTSTPanel.PanelTypes.Modular_Panel Then
            lblPanelType.Text = "Modular Panel without Raceway (TPMN)"
        ElseIf cPanel(0).Type = cTSTPanel.PanelTypes.Modular_Panel_Raceway Then
            lblPanelType.Text = "Modular Panel with Raceway (TPM)"
        ElseIf cPanel(0).Type = cTSTPanel.PanelTypes.Door_Panel Then
            lblPanelType.Text = "Door Panel"
        End If

        If cPanel(0).Type <> cTSTPanel.PanelTypes.Door_Panel Then
            '==== Raceway Option ====

            Outsidepanel(0).BackgroundImage = My.Resources.Frame
            Insidepanel(0).BackgroundImage = My.Resources.Frame

            OutsidePanel_raceway.Visible = True
            InsidePanel_raceway.Visible = True

            lblDoorSwing.Visible = False
            OutsideR.Visible = False
            InsideR.Visible = False

            If cPanel(0).Type = cTSTPanel.PanelTypes.Modular_Panel_Raceway Or cPanel(0).Type = cTSTPanel.PanelTypes.Super_Panel_Raceway Then
                InsideR.Visible = True
                OutsideR.Visible = True
            End If
        Else

            Outsidepanel(0).BackgroundImage = My.Resources.DoorOut
            Insidepanel(0).BackgroundImage = My.Resources.DoorIn

            OutsidePanel_raceway.Visible = False
            InsidePanel_raceway.Visible = False

            lblDoorSwing.Visible = True
            OutsideR.Visible = False
            InsideR.Visible = False
        End If

    End Sub

End Class
