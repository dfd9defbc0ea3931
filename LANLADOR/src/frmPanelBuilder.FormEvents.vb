Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the designer's individually named controls into indexed arrays so the rest of the
    ''' form can reach them by number. Load calls it after ReDim cTile(14) and before anything that
    ''' indexes these arrays, such as SetPanelOptionLabel (Outsidepanel(0)) and WidthOK (cTile 0 to
    ''' 14).
    ''' </summary>
    Private Sub SetControlArray()

        Me.Pages(0) = Me.TabG_0
        Me.Pages(1) = Me.TabG_1
        Me.Pages(2) = Me.TabG_2
        Me.Pages(3) = Me.TabG_3
        Me.Pages(4) = Me.TabG_4
        Me.Pages(5) = Me.TabG_5
        Me.Pages(6) = Me.TabG_6
        Me.Pages(7) = Me.TabG_7
        Me.Pages(8) = Me.TabG_8
        Me.Pages(9) = Me.TabG_9
        Me.Pages(10) = Me.TabG_10
        Me.Pages(11) = Me.TabG_11
        Me.Pages(12) = Me.TabG_12

        Me.Tab_Page(0) = Me.Tab_Page0
        Me.Tab_Page(1) = Me.Tab_Page1
        Me.Tab_Page(2) = Me.Tab_Page2
        Me.Tab_Page(3) = Me.Tab_Page3
        Me.Tab_Page(4) = Me.Tab_Page4
        Me.Tab_Page(5) = Me.Tab_Page5
        Me.Tab_Page(6) = Me.Tab_Page6
        Me.Tab_Page(7) = Me.Tab_Page7
        Me.Tab_Page(8) = Me.Tab_Page8
        Me.Tab_Page(9) = Me.Tab_Page9
        Me.Tab_Page(10) = Me.Tab_Page10
        Me.Tab_Page(11) = Me.Tab_Page11
        Me.Tab_Page(12) = Me.Tab_Page12

        Me.Outsidepanel(0) = Me.OutsidePanel_0
        Me.Outsidepanel(1) = Me.OutsidePanel_1
        Me.Outsidepanel(2) = Me.OutsidePanel_2
        Me.Outsidepanel(3) = Me.OutsidePanel_3
        Me.Outsidepanel(4) = Me.OutsidePanel_4

        Me.outsidePic(0) = Me.outsidePic_0
        Me.outsidePic(1) = Me.outsidePic_1
        Me.outsidePic(2) = Me.outsidePic_2
        Me.outsidePic(3) = Me.outsidePic_3
        Me.outsidePic(4) = Me.outsidePic_4

        Me.Insidepanel(0) = Me.InsidePanel_0
        Me.Insidepanel(1) = Me.InsidePanel_1
        Me.Insidepanel(2) = Me.InsidePanel_2
        Me.Insidepanel(3) = Me.InsidePanel_3
        Me.Insidepanel(4) = Me.InsidePanel_4

        Me.lblpanelpartnumber(0) = Me.lblPanelOut0
        Me.lblpanelpartnumber(1) = Me.lblPanelOut1
        Me.lblpanelpartnumber(2) = Me.lblPanelOut2
        Me.lblpanelpartnumber(3) = Me.lblPanelOut3
        Me.lblpanelpartnumber(4) = Me.lblPanelOut4

        Me.Ex_PBaseFrame(0) = Me.Ex_BaseFrame_P_0
        Me.Ex_PBaseFrame(1) = Me.Ex_BaseFrame_P_1
        Me.Ex_PBaseFrame(2) = Me.Ex_BaseFrame_P_2
        Me.Ex_PBaseFrame(3) = Me.Ex_BaseFrame_P_3
        Me.Ex_PBaseFrame(4) = Me.Ex_BaseFrame_P_4
        Me.Ex_PBaseFrame(5) = Me.Ex_BaseFrame_P_5
        Me.Ex_PBaseFrame(6) = Me.Ex_BaseFrame_P_6

        ' Only indices 0, 2, 4 and 6 hold a control; 1, 3 and 5 are set to Nothing. Any loop over
        ' Ex_MPBaseFrame must skip those slots, or it will hit a NullReferenceException.
        Me.Ex_MPBaseFrame(0) = Me.Ex_BaseFrame_MP_0
        Me.Ex_MPBaseFrame(1) = Nothing
        Me.Ex_MPBaseFrame(2) = Me.Ex_BaseFrame_MP_2
        Me.Ex_MPBaseFrame(4) = Me.Ex_BaseFrame_MP_4
        Me.Ex_MPBaseFrame(6) = Me.Ex_BaseFrame_MP_6

        Me.Ex_MPBaseFrame(3) = Nothing
        Me.Ex_MPBaseFrame(5) = Nothing

        Me.Ex_AddFrame(0) = Me.Ex_AddFrame_0
        Me.Ex_AddFrame(1) = Me.Ex_AddFrame_1
        Me.Ex_AddFrame(2) = Me.Ex_AddFrame_2
        Me.Ex_AddFrame(3) = Me.Ex_AddFrame_3
        Me.Ex_AddFrame(4) = Me.Ex_AddFrame_4

        Me.lblAddOnNumber(0) = Me.lblAddOnNumber0
        Me.lblAddOnNumber(1) = Me.lblAddOnNumber1
        Me.lblAddOnNumber(2) = Me.lblAddOnNumber2
        Me.lblAddOnNumber(3) = Me.lblAddOnNumber3
        Me.lblAddOnNumber(4) = Me.lblAddOnNumber4

        ' These fifteen slots match the 0 to 14 range that WidthOK scans. Because this runs after
        ' the loop in Load, the form's Tospad controls are what finally sit in cTile.
        cTile(0) = Me.Tospad0
        cTile(1) = Me.Tospad1
        cTile(2) = Me.Tospad2
        cTile(3) = Me.Tospad3
        cTile(4) = Me.Tospad4
        cTile(5) = Me.Tospad5
        cTile(6) = Me.Tospad6
        cTile(7) = Me.Tospad7
        cTile(8) = Me.Tospad8
        cTile(9) = Me.Tospad9
        cTile(10) = Me.Tospad10
        cTile(11) = Me.Tospad11
        cTile(12) = Me.Tospad12
        cTile(13) = Me.Tospad13
        cTile(14) = Me.Tospad14

        Me.PanelOptions(0) = Me.Paneloptions0
        Me.PanelOptions(1) = Me.PanelOptions1
        Me.PanelOptions(2) = Me.PanelOptions2
        Me.PanelOptions(3) = Me.Paneloptions3

        Me.pnlLabel(0) = Me.pnlLablel0
        Me.pnlLabel(1) = Me.pnlLablel1
        Me.pnlLabel(2) = Me.pnlLablel2
        Me.pnlLabel(3) = Me.pnlLablel3
        Me.pnlLabel(4) = Me.pnlLablel4
    End Sub

#Region "Form Events"
    ''' <summary>
    ''' Rebuilds the caption on every tick, so a rename or SaveAs shows up without any explicit
    ''' refresh. For example, project "Lobby" with type "A1" gives "... [Lobby - A1.pty]". Load
    ''' enables the timer only as its last step.
    ''' </summary>
    Private Sub Timer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer.Tick

        Me.Text = "ProjectPanel for Selrilia T/O/S - Panel Builder " & "[" & strTheProjectName & " - " & strPanelTypeName & ".pty" & "]"

    End Sub
    ''' <summary>
    ''' bPrint is a one-shot flag. It is cleared before SetPrintVariables runs, so the print setup
    ''' happens once per request and not on every later activation.
    ''' </summary>
    Private Sub frmPanelBuilder_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.TopMost = True
        If bPrint Then
            bPrint = False
            SetPrintVariables(TotalPanelType, SelectedTypes)
        End If

    End Sub

    ''' <summary>
    ''' The order matters here. Tiles are created first, then layout offsets are measured, then
    ''' SetControlArray wires the arrays. Settings, the type list and the colours follow. Last comes
    ''' either ClearAll or loading the chosen .pty file.
    ''' </summary>
    Private Sub frmPanelBuilder_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Short
        Wait = False
        ReDim cTile(14)
        For i = 0 To 14
            cTile(i) = New TOSPAD
            cTile(i).Index = i
        Next i
        ' An empty database path falls back to the project folder.
        If strTheMDBPath = "" Then strTheMDBPath = strTheProjectPath

        strPanelTypeName = CurrentSelectedType
        ' Both heights are stored, so the form can later be sized with or without the status bar.
        HeightStatusbar = Me.Height
        HeightNoStatusbar = Me.Height - StatusBar.Height
        ' panelLeft adds up the Left offsets of the three nested containers. The inside and
        ' outside offsets then add their own panel's Left plus 2.
        panelLeft = pnlDesign.Left + pnlGroup.Left + pnlType.Left
        insidePanelLeft = InsidePanel_0.Left + panelLeft + 2
        outsidePanelLeft = OutsidePanel_0.Left + panelLeft + 2
        Stack_Ok = True
        SetControlArray()

        GetPanelSettings()

        Dim strName As String
        With Me.lstTypesList
            .Items.Clear()
            .Refresh()
            ' Dir$ with a pattern returns the first matching file name without its folder. Each
            ' later Dir$() call returns the next match, and the loop ends when an empty string
            ' comes back.
            strName = Dir$(strTheProjectPath & "\" & "*.pty")
            Do Until strName = vbNullString
                .Items.Add(strName)
                strName = Dir$()
                Application.DoEvents()
            Loop
        End With

        ' ColorColor and ColorText are filled from index 1 to 10. Index 0 is not set here.
        ColorColor(1) = cColor.Color_1
        ColorColor(2) = cColor.Color_2
        ColorColor(3) = cColor.Color_3
        ColorColor(4) = cColor.Color_4
        ColorColor(5) = cColor.Color_5
        ColorColor(6) = cColor.Color_6
        ColorColor(7) = cColor.Color_7
        ColorColor(8) = cColor.Color_8
        ColorColor(9) = cColor.Color_9
        ColorColor(10) = cColor.Color_10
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

        picStatusBarColor.BackColor = cColor.tileColorFabric
        cCursors.LoadCustomCursors()
        SetPanelOptionLabel()
        ShowTileProperties(False, 0)

        TabG_5.Checked = True

        ' CurrentSelectedType was already copied into strPanelTypeName above. It is cleared after
        ' loading, so the same selection is not loaded again on a later Load.
        If CurrentSelectedType = "" Then

            ClearAll()
        Else
            Load_PTY(strTheProjectPath & "\" & CurrentSelectedType & ".pty")
            CurrentSelectedType = ""
        End If
        Timer.Enabled = True
    End Sub

    ''' <summary>
    ''' PicturePanelType runs on Shown, after the form is first displayed, and not during Load.
    ''' </summary>
    Private Sub frmPanelBuilder_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        PicturePanelType()
    End Sub
#End Region

#Region "Close and Save forms"
    ''' <summary>
    ''' Returns True only when the user picks Cancel; FormClosing uses that to stop the close. The
    ''' style value OkCancel (1) Or AbortRetryIgnore (2) gives 3, which is YesNoCancel. Yes saves
    ''' through SaveAs when there is no name, otherwise through SaveFiles(False), and then returns
    ''' False. When typeChanged is False, no prompt appears and the result is False.
    ''' </summary>
    Private Function PromptForSaving() As Boolean
        Dim iAnswer As MsgBoxResult
        If typeChanged Then
            Dim bUntitled As Boolean = (strPanelTypeName = "")
            If bUntitled Then strPanelTypeName = "Untitled"
            iAnswer = MsgBox("Do you want to save changes to " & Chr(34) & strPanelTypeName & Chr(34) & " ?", MsgBoxStyle.OkCancel Or MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.Information, "Save Changes")
            ' "Untitled" is only a display placeholder. It is turned back to empty so that the Yes
            ' branch still routes an unnamed type to SaveAs.
            If bUntitled Then strPanelTypeName = ""
            If iAnswer = MsgBoxResult.Cancel Then
                PromptForSaving = True
            ElseIf iAnswer = MsgBoxResult.No Then
                typeChanged = False
                PromptForSaving = False
            Else
                If strPanelTypeName = "" Then
                    SaveAs()
                Else
                    SaveFiles(False)
                End If
            End If
        End If
    End Function

    Private Sub frmBuilder_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If PromptForSaving() Then
            e.Cancel = True
        End If
        Exit Sub
    End Sub
    ''' <summary>
    ''' Runs from FormClosed, after PromptForSaving has let the close go ahead. It resets
    ''' bool6InchAdded and then shows frmProjectBuilt modally, so this handler does not return until
    ''' that dialog is dismissed.
    ''' </summary>
    Private Sub CloseBuilder()
        Me.Hide()
        bool6InchAdded = False

        Dim frmProjectBuilt As New frmProjectBuilt
        frmProjectBuilt.ShowDialog()
        frmProjectBuilt.Dispose()
    End Sub
    Private Sub frmBuilder_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        CloseBuilder()
    End Sub
#End Region

#Region "Page 1"
    ''' <summary>
    ''' Disables the same seven menu items and controls that EnableProjectPanel re-enables. The two
    ''' lists must be kept in step.
    ''' </summary>
    Private Sub DisableProjectPanel()
        mnuPrint.Enabled = False
        mnuPrintPreview.Enabled = False
        mnuSave.Enabled = False
        btnSaveType.Enabled = False
        cboTypes.Enabled = False
        mnuHelp.Enabled = False
        mnuSaveAs.Enabled = False
    End Sub

    Private Sub EnableProjectPanel()
        mnuPrint.Enabled = True
        mnuPrintPreview.Enabled = True

        mnuSave.Enabled = True
        btnSaveType.Enabled = True
        cboTypes.Enabled = True

        mnuHelp.Enabled = True
        mnuSaveAs.Enabled = True
    End Sub

    ''' <summary>
    ''' Does nothing while cPanel(0).Type is PT_None. For a door panel, it sets the swing letter and
    ''' picks face images by handle type. For a left swing, the ball and lever images are swapped
    ''' between the inside and outside faces. The no-handle images stay the same on both sides. Any
    ''' other panel type shows the plain Frame image on both faces and clears the swing label.
    ''' </summary>
    Private Sub SetPanelOptionLabel()
        If cPanel(0).Type <> cTOSPanel.PanelTypes.PT_None Then
            If cPanel(0).Type = cTOSPanel.PanelTypes.Door_Panel Then
                If cPanel(0).DoorSwingRight Then
                    Me.lblDoorSwing.Text = "R"
                    If cPanel(0).DoorHandle = cTOSPanel.DoorHandles.Ball Then
                        Outsidepanel(0).BackgroundImage = My.Resources.DoorOutk
                        Insidepanel(0).BackgroundImage = My.Resources.DoorInk
                    ElseIf cPanel(0).DoorHandle = cTOSPanel.DoorHandles.Lever_Deadbolt Then
                        Outsidepanel(0).BackgroundImage = My.Resources.DoorOut
                        Insidepanel(0).BackgroundImage = My.Resources.DoorIn
                    ElseIf cPanel(0).DoorHandle = cTOSPanel.DoorHandles.Lever_NoLock Then
                        Outsidepanel(0).BackgroundImage = My.Resources.DoorOut
                        Insidepanel(0).BackgroundImage = My.Resources.DoorIn
                    ElseIf cPanel(0).DoorHandle = cTOSPanel.DoorHandles.None Then

                        Outsidepanel(0).BackgroundImage = My.Resources.DoorOutNo
                        Insidepanel(0).BackgroundImage = My.Resources.DoorInNo
                    End If
                Else
                    Me.lblDoorSwing.Text = "L"
                    If cPanel(0).DoorHandle = cTOSPanel.DoorHandles.Ball Then
                        Outsidepanel(0).BackgroundImage = My.Resources.DoorInk
                        Insidepanel(0).BackgroundImage = My.Resources.DoorOutk
                    ElseIf cPanel(0).DoorHandle = cTOSPanel.DoorHandles.Lever_Deadbolt Then
                        Outsidepanel(0).BackgroundImage = My.Resources.DoorIn
                        Insidepanel(0).BackgroundImage = My.Resources.DoorOut
                    ElseIf cPanel(0).DoorHandle = cTOSPanel.DoorHandles.Lever_NoLock Then
                        Outsidepanel(0).BackgroundImage = My.Resources.DoorIn
                        Insidepanel(0).BackgroundImage = My.Resources.DoorOut
                    ElseIf cPanel(0).DoorHandle = cTOSPanel.DoorHandles.None Then
                        Outsidepanel(0).BackgroundImage = My.Resources.DoorOutNo
                        Insidepanel(0).BackgroundImage = My.Resources.DoorInNo
                    End If

                End If

            Else
                Outsidepanel(0).BackgroundImage = My.Resources.Frame
                Insidepanel(0).BackgroundImage = My.Resources.Frame
                Me.lblDoorSwing.Text = Nothing
            End If
            ' The top trim part number is looked up and assigned before lblTopTrimText is filled,
            ' so the label shows the description for the current trim.
            cPanel(0).TopTrimPartnumber = FindPartNumber_TopTrim(cPanel(0).TopTrim, "xx")
            AssignToptrimPartnumber()
            Me.lblTopTrimText.Text = strPanelToptrimDesc
        End If
    End Sub

    ''' <summary>
    ''' Starts as True. A door panel must then be 36 or 42 wide. The first placed special tile found
    ''' while the result is still True returns True at once. Each placed power or communications
    ''' tile (round or square) requires a width of 36, 42, 48, 54 or 60. Once the result turns
    ''' False, later tiles are skipped. So with width 30, a Power tile at index 1 and a special tile
    ''' at index 3, the result is False. With the special tile at index 0 instead, the result is
    ''' True.
    ''' </summary>
    Private Function WidthOK(ByVal TheWidth As Integer) As Boolean
        Dim nCount As Short
        WidthOK = True
        If cPanel(0).Type = cTOSPanel.PanelTypes.Door_Panel Then
            If TheWidth = 36 Or TheWidth = 42 Then
                WidthOK = True
            Else
                WidthOK = False
            End If
        End If
        If WidthOK Then
            For nCount = 0 To 14
                If WidthOK Then
                    If cTile(nCount).Placed Then
                        If cTile(nCount).Specials.special Then
                            Return True
                        End If

                        If cTile(nCount).Type = TOSPAD.TileTypes.Communications Or cTile(nCount).Type = TOSPAD.TileTypes.Power Or cTile(nCount).Type = TOSPAD.TileTypes.Communications_Square Or cTile(nCount).Type = TOSPAD.TileTypes.Power_Square Then
                            If TheWidth = 36 Or TheWidth = 42 Or TheWidth = 48 Or TheWidth = 54 Or TheWidth = 60 Then
                                WidthOK = True
                            Else
                                WidthOK = False
                            End If
                        End If
                    End If
                End If
            Next
        End If
    End Function

#End Region

#Region "Scroll Level"

    ''' <summary>
    ''' Resets all six tile level counters to zero.
    ''' </summary>
    Private Sub ClearTileLevel()
        Tile_Level6 = 0
        Tile_Level5 = 0
        Tile_Level4 = 0
        Tile_Level3 = 0
        Tile_Level2 = 0
        Tile_Level1 = 0
    End Sub
#End Region

End Class
