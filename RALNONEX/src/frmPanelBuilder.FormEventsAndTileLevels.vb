Option Strict Off
Option Explicit On
Imports System.Drawing.Printing

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Copies the designer's separately named controls into indexed arrays, so the rest of the form
    ''' can reach tab pages, panels, labels and tiles by number. It must run before any code that
    ''' reads these arrays by index.
    ''' </summary>
    Private Sub SetControlArray()

        Pages(0) = TabG_0
        Pages(1) = TabG_1
        Pages(2) = TabG_2
        Pages(3) = TabG_3
        Pages(4) = TabG_4
        Pages(5) = TabG_5
        Pages(6) = TabG_6
        Pages(7) = TabG_7
        Pages(8) = TabG_8
        Pages(9) = TabG_9

        Tab_Page(0) = Tab_Page0
        Tab_Page(1) = Tab_Page1
        Tab_Page(2) = Tab_Page2
        Tab_Page(3) = Tab_Page3
        Tab_Page(4) = Tab_Page4
        Tab_Page(5) = Tab_Page5
        Tab_Page(6) = Tab_Page6
        Tab_Page(7) = Tab_Page7
        Tab_Page(8) = Tab_Page8
        Tab_Page(9) = Tab_Page9

        Outsidepanel(0) = OutsidePanel_0
        Outsidepanel(1) = OutsidePanel_1
        outsidePic(0) = outsidePic_0
        outsidePic(1) = outsidePic_1
        Insidepanel(0) = InsidePanel_0
        Insidepanel(1) = InsidePanel_1
        lblpanelout(0) = lblPanelOut0
        lblpanelout(1) = lblPanelOut1
        Ex_ScreenAssembly(0) = Ex_ScreenAssembly0
        Ex_ScreenAssembly(1) = Ex_ScreenAssembly1
        Ex_ScreenAssembly(2) = Ex_ScreenAssembly2
        Ex_ScreenAssembly(3) = Ex_ScreenAssembly3
        Ex_ScreenAssembly(4) = Ex_ScreenAssembly4

        ' Slot i holds control Riepadi. The 21 slots, 0 to 20, match the For i = 0 To 20 loops
        ' used throughout the form.
        mDeclare.cTile(0) = Riepad0
        mDeclare.cTile(1) = Riepad1
        mDeclare.cTile(2) = Riepad2
        mDeclare.cTile(3) = Riepad3
        mDeclare.cTile(4) = Riepad4
        mDeclare.cTile(5) = Riepad5
        mDeclare.cTile(6) = Riepad6
        mDeclare.cTile(7) = Riepad7
        mDeclare.cTile(8) = Riepad8
        mDeclare.cTile(9) = Riepad9
        mDeclare.cTile(10) = Riepad10
        mDeclare.cTile(11) = Riepad11
        mDeclare.cTile(12) = Riepad12
        mDeclare.cTile(13) = Riepad13
        mDeclare.cTile(14) = Riepad14
        mDeclare.cTile(15) = Riepad15
        mDeclare.cTile(16) = Riepad16
        mDeclare.cTile(17) = Riepad17
        mDeclare.cTile(18) = Riepad18
        mDeclare.cTile(19) = Riepad19
        mDeclare.cTile(20) = Riepad20


        lblClampOn(0) = lblClampOn0
        lblClampOn(1) = lblClampOn1
        Ex_ClampOn(0) = Ex_ClampOn0
        Ex_ClampOn(1) = Ex_ClampOn1
    End Sub

#End Region

    ''' <summary>
    ''' The caption is rebuilt on every tick, so changes to the project name or panel type name
    ''' appear without an explicit refresh. For example, project "Proj" with type "23" shows "... -
    ''' Panel Builder [Proj - 23.pty]".
    ''' </summary>
    Private Sub Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer.Tick

        Me.Text = STITLE & " - Panel Builder" & _
            " [" & strTheProjectName & " - " & strPanelTypeName & ".pty]"


    End Sub

    ''' <summary>
    ''' The form is forced on top each time it is activated. bPrint is cleared before
    ''' SetPrintVariables runs, so a print request is handled on one activation only.
    ''' </summary>
    Private Sub frmPanelBuilder_Activated(ByVal Sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Me.TopMost = True

        If bPrint Then
            bPrint = False
            SetPrintVariables(TotalPanelType, SelectedTypes)
        End If


    End Sub

    ''' <summary>
    ''' The order matters. Layout offsets and tile objects come first, then the control arrays,
    ''' settings and default panel. After that the type list and colour tables are filled, then any
    ''' preselected type is loaded. The timer is enabled last, so the caption only starts updating
    ''' once the names are in place.
    ''' </summary>
    Private Sub frmPanelBuilder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strFile As String

        Me.Icon = My.Resources.PPRIE

        Wait = False

        ' If no database path is set, the project folder is used.
        If strTheMDBPath = "" Then strTheMDBPath = strTheProjectPath


        strPanelTypeName = CurrentSelectedType
        ' Two form heights are stored: the full height, and the height minus the status bar.
        HeightStatusbar = Me.Height

        HeightNoStatusbar = Me.Height - StatusBar.Height

        ' panelLeft adds the Left offsets of the three nested panels. The inside and outside panel
        ' positions then add 5 on top of that sum.
        panelLeft = pnlDesign.Left + pnlGroup.Left + _
        pnlType.Left

        insidePanelLeft = InsidePanel_0.Left + panelLeft + 5

        outsidePanelLeft = OutsidePanel_0.Left + panelLeft + 5


        Stack_Ok = True

        ' ReDim (20) gives 21 elements, 0 to 20. Each gets a new RIEPAD whose Index equals its
        ' slot, before SetControlArray fills the mDeclare.cTile slots with the form's tile
        ' controls.
        ReDim cTile(20)
        Dim aa As Short
        For aa = 0 To 20
            cTile(aa) = New RIEPAD
            cTile(aa).Index = aa
        Next

        Call SetControlArray()

        GetPanelSettings()


        Call SetPanelUp()


        ' populate list box
        With lstTypesList
            .Items.Clear()
            .Refresh()
            ' Dir with a pattern returns the first matching name without its folder. Each Dir()
            ' call with no arguments returns the next match, and an empty string ends the loop.
            ' DoEvents keeps the form responsive while the list fills.
            strFile = Dir(strTheProjectPath & "\*.pty", FileAttribute.Normal)
            Do Until strFile = vbNullString
                ' Add strFile to the list box.
                .Items.Add(strFile)
                strFile = Dir()
                System.Windows.Forms.Application.DoEvents()
            Loop
        End With

        ' ColorColor and ColorText are used from index 1 to 10, so entry n pairs colour n with the
        ' text "FBn".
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
        End With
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

        ' Load the cursors that are on the form
        Call cCursors.LoadCustomCursors()

        Call ShowTileProperties(False, 0)
        TabG_8.Checked = True

        ' strPanelTypeName was taken from CurrentSelectedType at the start of Load. That name is
        ' loaded from the project folder here, and CurrentSelectedType is then cleared so a later
        ' load of the form starts from the default panel.
        If CurrentSelectedType <> "" Then
            Load_PTY(strTheProjectPath & "\" & CurrentSelectedType & ".pty")
            CurrentSelectedType = ""
        End If

        Timer.Enabled = True

    End Sub

    ''' <summary>
    ''' The panel type picture is drawn once the form is actually on screen.
    ''' </summary>
    Private Sub frmPanelBuilder_Shown(ByVal Sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        PicturePanelType()

    End Sub

    ''' <summary>
    ''' Returns True only when the user picks Cancel. The FormClosing handler uses that to stop the
    ''' close. With no unsaved change, the function returns its default, False. For the message
    ''' only, an empty name is shown as "Untitled" and then reset. On Yes, an unnamed type goes
    ''' through SaveAs and a named one through SaveFiles(False).
    ''' </summary>
    Private Function PromptForSaving() As Boolean
        Dim response As MsgBoxResult

        If typeChanged Then

            If strPanelTypeName = "" Then strPanelTypeName = "Untitled"
            response = MsgBox("Do you want to save changes to """ & strPanelTypeName & """ ?", _
                MsgBoxStyle.Information + MsgBoxStyle.YesNoCancel, "Save Changes")

            If strPanelTypeName = "Untitled" Then strPanelTypeName = ""
            If response = MsgBoxResult.Cancel Then
                PromptForSaving = True
            ElseIf response = MsgBoxResult.No Then
                typeChanged = False
                PromptForSaving = False
            Else
                If strPanelTypeName = "" Then
                    SaveAs()
                Else
                    SaveFiles(False)
                End If
                PromptForSaving = False
            End If
        End If
    End Function

    ''' <summary>
    ''' A True result from PromptForSaving keeps the form open.
    ''' </summary>
    Private Sub frmBuilder_FormClosing(ByVal Sender As Object, _
    ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If Me.PromptForSaving Then e.Cancel = True

    End Sub

    ''' <summary>
    ''' Runs after the form has closed. It resets the bool6InchAdded and boolOverPanel flags, then
    ''' opens frmProjectBuilt as a modal dialog.
    ''' </summary>
    Private Sub CloseBuilder()
        Dim tempType As String
        Me.Hide()

        tempType = strPanelTypeName
        Dim startup As New frmPanelBuilder()

        bool6InchAdded = False
        boolOverPanel = False

        Dim st As New frmProjectBuilt()
        st.ShowDialog()
        st.Dispose()

    End Sub


    Private Sub frmBuilder_FormClosed(ByVal Sender As Object, _
     ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        CloseBuilder()
    End Sub


    ''' <summary>
    ''' Disables the same seven menu items and controls that EnableProjectPanel enables, so the two
    ''' lists must be changed together.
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
    ''' Builds the default panel. Panel 0 is a screen assembly of height PH_23, and panel 1 is set
    ''' to none with height PH_0. The part number is looked up from panel 0's type, its height
    ''' converted to text, and "xx". The panel is then marked incomplete, and the type name is taken
    ''' from lblTotalHeight.Text as it stands after these calls.
    ''' </summary>
    Private Sub SetPanelUp()

        cPanel(0).pHeight = cOBRELIAPanel.PanelHeights.PH_23
        cPanel(1).pHeight = cOBRELIAPanel.PanelHeights.PH_0

        cPanel(0).Type = cOBRELIAPanel.Types.Screen_Assembly
        cPanel(1).Type = cOBRELIAPanel.Types.PT_None

        Call SetBaseFrameInfo(cPanel(0).Type, False)
        cPanel(0).pHeightTotal = cOBRELIAPanel.PanelHeights.PH_23

        cPanel(0).PartNumber = _
        mPanelInfo.FindPartNumber_Panel _
                    (cPanel(0).Type, _
                    mPanelInfo.ConvertPanelHeight_PH_STR(cPanel(0).pHeight), _
                    "xx")
        Call IncompleteOptions(True, 0)
        outsidePic(0).Image = My.Resources.Incomplete
        Call AssignPanelPartnumber(0)
        strPanelTypeName = lblTotalHeight.Text


        cboTypes.Text = strPanelTypeName

        Call ShowTileProperties(False, 0)

    End Sub

    ''' <summary>
    ''' Starts at True, and each rule can only keep it or turn it False. When outside panel 1 is
    ''' visible, the width must be one of 18, 24, ... 72. Every placed tile then narrows the allowed
    ''' widths. Because of the If bt guard, once one tile rejects the width, later tiles cannot set
    ''' it back to True. Tiles that are not placed are ignored. So with panel 1 hidden and no tiles
    ''' placed, any width passes.
    ''' </summary>
    Private Function WidthOK(ByVal TheWidth As Integer) As Boolean
        Dim i As Short
        Dim Tw As Integer
        Dim bt As Boolean

        Tw = TheWidth

        bt = True

        If Outsidepanel(1).Visible Then
            Select Case Tw
                Case 18, 24, 30, 36, 42, 48, 54, 60, 66, 72
                    bt = True
                Case Else
                    bt = False
            End Select
        End If

        If bt Then

            For i = 0 To 20

                If bt Then
                    If cTile(i).Placed Then
                        Select Case cTile(i).Type
                            Case RIEPAD.Types.Metal, _
                                RIEPAD.Types.Whiteboard, RIEPAD.Types.Accessory

                                Select Case Tw

                                    Case 18, 24, 30, 36, 42, 48, 54, 60, 66, 72
                                        bt = True
                                    Case Else
                                        bt = False
                                End Select

                            ' Fabric tiles of height TH_19 or more allow only 18, 24 or 30. A
                            ' width of 36 with such a tile returns False.
                            Case RIEPAD.Types.Fabric
                                If cTile(i).TileHeight < RIEPAD.TileHeights.TH_19 Then
                                    Select Case Tw

                                        Case 18, 24, 30, 36, 42, 48, 54, 60, 66, 72
                                            bt = True
                                        Case Else
                                            bt = False
                                    End Select
                                Else
                                    Select Case Tw
                                        Case 18, 24, 30
                                            bt = True
                                        Case Else
                                            bt = False
                                    End Select
                                End If


                        ' Service beams with power P1 or P2 need a width of at least 42. Other
                        ' power values leave bt as it was.
                        Case RIEPAD.Types.Service_Beam

                            If cTile(i).ServiceBeamPower = RIEPAD.ServiceBeamPowerOptions.NP Then
                                Select Case Tw
                                    Case 18, 24, 30, 36, 42, 48, 54, 60, 66, 72
                                        bt = True
                                    Case Else
                                        bt = False
                                End Select
                            ElseIf cTile(i).ServiceBeamPower = RIEPAD.ServiceBeamPowerOptions.P1 Or cTile(i).ServiceBeamPower = RIEPAD.ServiceBeamPowerOptions.P2 Then
                                Select Case Tw
                                    Case 42, 48, 54, 60, 66, 72
                                        bt = True
                                    Case Else
                                        bt = False
                                End Select
                            End If


                        ' Laminate allows widths up to 60. Translucent allows up to 96 but not 66.
                        ' For example, 78 with only translucent tiles passes while panel 1 is
                        ' hidden, but fails at the first check when it is visible.
                        Case RIEPAD.Types.Laminate

                            Select Case Tw
                                Case 18, 24, 30, 36, 42, 48, 54, 60
                                    bt = True
                                Case Else
                                    bt = False
                            End Select

                        Case RIEPAD.Types.Translucent

                            Select Case Tw
                                Case 18, 24, 30, 36, 42, 48, 54, 60, 72, 78, 84, 90, 96
                                    bt = True
                                Case Else
                                    bt = False
                            End Select

                        Case Else

                            bt = True

                    End Select

                    End If
                End If
            Next
        End If

        WidthOK = bt
    End Function

    ''' <summary>
    ''' Resets all ten level boundaries to zero before SetupPanelLevel recomputes them.
    ''' </summary>
    Private Sub ClearTileLevel()
        Tile_Level10 = 0 '  123
        Tile_Level9 = 0 '  123
        Tile_Level8 = 0 '  123
        Tile_Level7 = 0 '  123
        Tile_Level6 = 0 ' 1234
        Tile_Level5 = 0 ' 1234
        Tile_Level4 = 0 ' 1234
        Tile_Level3 = 0 ' 1234
        Tile_Level2 = 0 ' 1234
        Tile_Level1 = 0 '  123
    End Sub

    ''' <summary>
    ''' Levels are screen Y values counted upward from the lower edge of Outsidepanel(0), which is
    ''' its Top plus Height, plus panelTop and 1. Example: a sum of 500 gives L1=488, L2=444,
    ''' L3=420, L4=408, L5=340, L6=328, L7=260, L8=248, L9=180, L10=168. Only the step from L4 to L5
    ''' depends on panel height.
    ''' </summary>
    Private Sub SetupPanelLevel()
        Dim toppanel As Integer


        toppanel = Outsidepanel(0).Top + _
                   Outsidepanel(0).Height + panelTop + 1


        ClearTileLevel()


        Tile_Level1 = toppanel - 12 '  123
        Tile_Level2 = Tile_Level1 - 44 '  123
        Tile_Level3 = Tile_Level2 - 24 '  123
        Tile_Level4 = Tile_Level3 - 12


        ' With height PH_51, the gap to level 5 is 100 instead of 68. From 500 that gives L5=308,
        ' and the later levels shift 32 higher: L6=296 down to L10=136.
        If cPanel(0).pHeight = cOBRELIAPanel.PanelHeights.PH_51 Then
            Tile_Level5 = Tile_Level4 - 100
        Else
            Tile_Level5 = Tile_Level4 - 68 ' 1234
        End If


        Tile_Level6 = Tile_Level5 - 12 ' 1234
        Tile_Level7 = Tile_Level6 - 68 ' 1234
        Tile_Level8 = Tile_Level7 - 12 '  123
        Tile_Level9 = Tile_Level8 - 68 '  123
        Tile_Level10 = Tile_Level9 - 12 '  123
    End Sub

    ''' <summary>
    ''' Maps a tile's Top to a level from 1 to 10, where a smaller Y means a higher level. Each band
    ''' reaches 3 pixels past its boundary. The branches are tested in order, so an overlap goes to
    ''' the lower level. With L1=488 and L2=444: a Top of 486 gives 1, 470 gives 2, and 442 still
    ''' gives 2 because it is at least 441. Any Top at or below L9 that no earlier band matched
    ''' gives 10.
    ''' </summary>
    Public Function CheckTileLevel(ByVal tileTop As Integer) As Short

        If tileTop >= Tile_Level1 - 3 Then '  123
            CheckTileLevel = 1
        ElseIf tileTop <= Tile_Level1 And _
                tileTop >= Tile_Level2 - 3 Then '  123
            CheckTileLevel = 2
        ElseIf tileTop <= Tile_Level2 And _
                tileTop >= Tile_Level3 - 3 Then '  123
            CheckTileLevel = 3
        ElseIf tileTop <= Tile_Level3 And _
                tileTop >= Tile_Level4 - 3 Then ' 1234
            CheckTileLevel = 4
        ElseIf tileTop <= Tile_Level4 And _
                tileTop >= Tile_Level5 - 3 Then ' 1234
            CheckTileLevel = 5


        ElseIf tileTop <= Tile_Level5 And _
                tileTop >= Tile_Level6 - 3 Then
            CheckTileLevel = 6
        ElseIf tileTop <= Tile_Level6 And _
                tileTop >= Tile_Level7 - 3 Then
            CheckTileLevel = 7
        ElseIf tileTop <= Tile_Level7 And _
                tileTop >= Tile_Level8 - 3 Then
            CheckTileLevel = 8
        ElseIf tileTop <= Tile_Level8 And _
                tileTop >= Tile_Level9 - 3 Then
            CheckTileLevel = 9
        ElseIf tileTop <= Tile_Level9 Then '  123
            CheckTileLevel = 10
        End If

    End Function

    ''' <summary>
    ''' Sets the first status strip item. When no image is passed, the icon reverts to
    ''' Button_Default, so an earlier icon does not stay.
    ''' </summary>
    Private Sub Status_Text_Icon(ByVal txt As String, Optional ByVal imgName As Image = Nothing)
        Dim s As ToolStripItem

        s = StatusBar.Items.Item(0)
        s.Text = txt

        If imgName Is Nothing Then
            s.Image = My.Resources.Button_Default
        Else
            s.Image = imgName
        End If

    End Sub

    ''' <summary>
    ''' Resets the panel design: inset screens, beams, add-ons, frame image and the tile property
    ''' display. It also re-enables stacking validation and hides both panels. Frame option data is
    ''' left alone; ClearFrameOptions resets that.
    ''' </summary>
    Private Sub ClearFrame()
        Call ClearAllInsetScreens()
        Call ClearAllBeams()

        ' Remove All Add_On's
        Call RemoveAllAddOns()

        Call ClearExFrameImage()

        Call ShowTileProperties(False, 0)

        ' Set Stack_Ok true to allow stacking validation.
        Stack_Ok = True

        ' No File is Opened.
        FileOpened = False


        Dim i As Integer


        For i = 0 To 1

            cPanel(i).Visible = False
        Next i

        txtPanelTypeDescription.Text = ""

    End Sub

    ''' <summary>
    ''' Clears frame option data on both panels and top trim data on panel 0 only. Both outside
    ''' pictures show the Incomplete image afterwards, and the cached panel type bitmap is dropped.
    ''' </summary>
    Private Sub ClearFrameOptions()
        Dim i As Integer

        For i = 0 To 1
            With cPanel(i)
                .sifData = Nothing
                .FrameON_Counter = Nothing
                .FrameOptions = ""
                .FrameOptionDescriptions = ""
                .Complete = False

                .GTable_Counter = Nothing
                .FrameON_Level = Nothing
            End With
            outsidePic(i).Image = My.Resources.Incomplete
        Next

        With cPanel(0)
            .TopTrimON_Counter = Nothing
            .TopTrimOption = Nothing
            .TopTrimOptions = ""
            .TopTrimOptiondescriptions = ""
            .TopTrim_Gtable_Counter = Nothing
            .TopTrimON_Level = Nothing
        End With

        bmpPanelType = Nothing

    End Sub

    ''' <summary>
    ''' Clears every tile slot except Beam and Service_Beam tiles. ClearFrame removes those
    ''' separately through ClearAllBeams.
    ''' </summary>
    Private Sub ClearAllInsetScreens()
        Dim i As Short
        For i = 0 To 20
            If cTile(i).Type = RIEPAD.Types.Beam Or _
                cTile(i).Type = RIEPAD.Types.Service_Beam Then
                ' Do Nothing
            Else
                Call ClearTile(i)
            End If
            ShowTileProperties(False, 0)
        Next i
    End Sub


End Class
