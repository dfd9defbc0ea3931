Option Strict Off
Option Explicit On
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form
#Region "Form - Panel Builder"

#Region "[Set Control Array]"
    ''' <summary>
    ''' Copies each designer control into an indexed array so other code can reach a group by
    ''' position, such as Ex_Flush_Wall(2) or cTile(7), instead of by name. Each slot index matches
    ''' the digit in the control name except where noted, so adding or renumbering a control means
    ''' updating its slot here. Arrays are written here but not sized here; Load sizes cTile to
    ''' 0..11 before this call, and writing past the end of a shorter array would throw. MarkOutside
    ''' and MarkInside are filled from slot 1, so slot 0 is not set by this method.
    ''' </summary>
    Private Sub SetControlArray()

        'Pages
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
        Pages(10) = TabG_10
        Pages(11) = TabG_11
        Pages(12) = TabG_12
        Pages(13) = TabG_13
        Tab_Page(0) = Tab_Page0
        Tab_Page(1) = Tab_Page1
        Tab_Page(2) = Tab_Page2
        Tab_Page(3) = Tab_Page3
        ' Slot 4 takes Ex_IntPowerComm rather than a control numbered 4, so a loop over
        ' Tab_Page(0..13) reaches that control at position 4.
        Tab_Page(4) = Ex_IntPowerComm
        Tab_Page(5) = Tab_Page5
        Tab_Page(6) = Tab_Page6
        Tab_Page(7) = Tab_Page7
        Tab_Page(8) = Tab_Page8
        Tab_Page(9) = Tab_Page9
        Tab_Page(10) = Tab_Page10
        Tab_Page(11) = Tab_Page11
        Tab_Page(12) = Tab_Page12
        Tab_Page(13) = Tab_Page13

        'Exterior
        Outsidepanel(0) = OutsidePanel_0
        Outsidepanel(1) = OutsidePanel_1
        ' outsidePic uses the same indices as cPanel (0 and 1); the frame branch of
        ' IncompleteOptions sets outsidePic(Index) to show that panel's status.
        outsidePic(0) = outsidePic_0
        outsidePic(1) = outsidePic_1
        Insidepanel(0) = InsidePanel_0
        Insidepanel(1) = InsidePanel_1
        lblPanelPartnumber(0) = lblPanelOut0
        lblPanelPartnumber(1) = lblPanelOut1
        Ex_Elevated_Wall(0) = Ex_Elevated_Wall0
        Ex_Elevated_Wall(1) = Ex_Elevated_Wall1
        Ex_Elevated_Wall(2) = Ex_Elevated_Wall2
        Ex_Elevated_Wall(3) = Ex_Elevated_Wall3
        Ex_Flush_Wall(0) = Ex_Flush_Wall0
        Ex_Flush_Wall(1) = Ex_Flush_Wall1
        Ex_Flush_Wall(2) = Ex_Flush_Wall2
        Ex_Flush_Wall(3) = Ex_Flush_Wall3
        Ex_Convertible_Wall(0) = Ex_Convertible_Wall0
        Ex_Convertible_Wall(1) = Ex_Convertible_Wall1
        Ex_Convertible_Wall(2) = Ex_Convertible_Wall2
        Ex_Convertible_Wall(3) = Ex_Convertible_Wall3
        Ex_FlushDblWindow(0) = Ex_FlushDblWindow0
        Ex_FlushDblWindow(1) = Ex_FlushDblWindow1
        Ex_FlushDblWindow(2) = Ex_FlushDblWindow2
        Ex_FlushDblWindow(3) = Ex_FlushDblWindow3
        Ex_FlushSglWindow(0) = Ex_FlushSglWindow0
        Ex_FlushSglWindow(1) = Ex_FlushSglWindow1
        Ex_FlushSglWindow(2) = Ex_FlushSglWindow2
        Ex_FlushSglWindow(3) = Ex_FlushSglWindow3
        Ex_ElevatedDblWindow(0) = Ex_ElevatedDblWindow0
        Ex_ElevatedDblWindow(1) = Ex_ElevatedDblWindow1
        Ex_ElevatedDblWindow(2) = Ex_ElevatedDblWindow2
        Ex_ElevatedDblWindow(3) = Ex_ElevatedDblWindow3
        Ex_ElevatedSglWindow(0) = Ex_ElevatedWindow0
        Ex_ElevatedSglWindow(1) = Ex_ElevatedWindow1
        Ex_ElevatedSglWindow(2) = Ex_ElevatedWindow2
        Ex_ElevatedSglWindow(3) = Ex_ElevatedWindow3

        'Interior Panel Exterior
        Ex_AddOnWinDbl(0) = Ex_AddOnWinDbl_0
        Ex_AddOnWinDbl(1) = Ex_AddOnWinDbl_1
        Ex_AddOnWinDbl(2) = Ex_AddOnWinDbl_2
        Ex_AddOnWinDbl(3) = Ex_AddOnWinDbl_3
        Ex_AddOnWinDbl(4) = Ex_AddOnWinDbl_4
        Ex_AddOnWinDbl(5) = Ex_AddOnWinDbl_5
        Ex_AddOnWinSgl(0) = Ex_AddOnWinSgl_0
        Ex_AddOnWinSgl(1) = Ex_AddOnWinSgl_1
        Ex_AddOnWinSgl(2) = Ex_AddOnWinSgl_2
        Ex_AddOnWinSgl(3) = Ex_AddOnWinSgl_3
        Ex_AddOnWinSgl(4) = Ex_AddOnWinSgl_4
        Ex_AddOnWinSgl(5) = Ex_AddOnWinSgl_5
        lblAddOnSGNumber(0) = lblAddOnSGNumber0
        lblAddOnSGNumber(1) = lblAddOnSGNumber1
        lblAddOnSGNumber(2) = lblAddOnSGNumber2
        lblAddOnSGNumber(3) = lblAddOnSGNumber3
        lblAddOnSGNumber(4) = lblAddOnSGNumber4
        lblAddOnSGNumber(5) = lblAddOnSGNumber5
        lblAddOnDGNumber(0) = lblAddOnDGNumber0
        lblAddOnDGNumber(1) = lblAddOnDGNumber1
        lblAddOnDGNumber(2) = lblAddOnDGNumber2
        lblAddOnDGNumber(3) = lblAddOnDGNumber3
        lblAddOnDGNumber(4) = lblAddOnDGNumber4
        lblAddOnDGNumber(5) = lblAddOnDGNumber5

        'Interior
        cTile(0) = TDIPAD0
        ' Together with slot 0 above, slots 0 to 11 line up with the twelve tiles that WidthOK
        ' scans and that IncompleteOptions(Index) resets.
        cTile(1) = Tdipad1
        cTile(2) = Tdipad2
        cTile(3) = Tdipad3
        cTile(4) = Tdipad4
        cTile(5) = Tdipad5
        cTile(6) = Tdipad6
        cTile(7) = Tdipad7
        cTile(8) = Tdipad8
        cTile(9) = Tdipad9
        cTile(10) = Tdipad10
        cTile(11) = Tdipad11

        'Metal
        MetalL(0) = Ex_Metal0
        MetalL(1) = Ex_Metal1
        MetalL(2) = Ex_Metal2
        MetalL(3) = Ex_Metal3
        MetalL(4) = Ex_Metal4
        MetalL(5) = Ex_Metal5
        MetalL(6) = Ex_Metal6
        MetalL(7) = Ex_Metal7
        MetalL(8) = Ex_Metal8
        MetalL(9) = Ex_Metal9

        'Solid (Wood)
        SolidD(0) = Ex_Solid0
        SolidD(1) = Ex_Solid1
        SolidD(2) = Ex_Solid2
        SolidD(3) = Ex_Solid3
        SolidD(4) = Ex_Solid4
        SolidD(5) = Ex_Solid5
        SolidD(6) = Ex_Solid6
        SolidD(7) = Ex_Solid7
        SolidD(8) = Ex_Solid8
        SolidD(9) = Ex_Solid9
        ' FullHeightSolidD has two slots, matching the 0 To 1 loop in LoadElementImage; SolidD,
        ' TackableL and MetalL have ten each, matching its 0 To 9 loop.
        FullHeightSolidD(0) = Ex_FullHeightSolid0
        FullHeightSolidD(1) = Ex_FullHeightSolid1

        'Tackable Dark
        TackableD(0) = Ex_TackD0
        TackableD(1) = Ex_TackD1
        TackableD(2) = Ex_TackD2
        TackableD(3) = Ex_TackD3
        TackableD(4) = Ex_TackD4
        TackableD(5) = Ex_TackD5
        TackableD(6) = Ex_TackD6

        'Tackable Light
        TackableL(0) = Ex_TackL0
        TackableL(1) = Ex_TackL1
        TackableL(2) = Ex_TackL2
        TackableL(3) = Ex_TackL3
        TackableL(4) = Ex_TackL4
        TackableL(5) = Ex_TackL5
        TackableL(6) = Ex_TackL6
        TackableL(7) = Ex_TackL7
        TackableL(8) = Ex_TackL8
        TackableL(9) = Ex_TackL9

        'WhiteboardD
        WhiteboardD(0) = Ex_WhiteboardD0
        WhiteboardD(1) = Ex_WhiteboardD1
        WhiteboardD(2) = Ex_WhiteboardD2
        WhiteboardD(3) = Ex_WhiteboardD3

        'WhiteboardL
        WhiteboardL(0) = Ex_WhiteboardL0
        WhiteboardL(1) = Ex_WhiteboardL1
        WhiteboardL(2) = Ex_WhiteboardL2
        WhiteboardL(3) = Ex_WhiteboardL3

        'Window Single Dark
        WindowSingleD(0) = Ex_SingleGlazedD0
        WindowSingleD(1) = Ex_SingleGlazedD1
        WindowSingleD(2) = Ex_SingleGlazedD2
        WindowSingleD(3) = Ex_SingleGlazedD3
        WindowSingleD(4) = Ex_SingleGlazedD4
        WindowSingleD(5) = Ex_SingleGlazedD5

        'Window Single Light
        WindowSingleL(0) = Ex_SingleGlazedL0
        WindowSingleL(1) = Ex_SingleGlazedL1
        WindowSingleL(2) = Ex_SingleGlazedL2
        WindowSingleL(3) = Ex_SingleGlazedL3
        WindowSingleL(4) = Ex_SingleGlazedL4
        WindowSingleL(5) = Ex_SingleGlazedL5

        'Window Double Dark
        WindowDoubleD(0) = Ex_DoubleGlazedD0
        WindowDoubleD(1) = Ex_DoubleGlazedD1
        WindowDoubleD(2) = Ex_DoubleGlazedD2
        WindowDoubleD(3) = Ex_DoubleGlazedD3
        WindowDoubleD(4) = Ex_DoubleGlazedD4
        WindowDoubleD(5) = Ex_DoubleGlazedD5

        'Window Double Light
        WindowDoubleL(0) = Ex_DoubleGlazedL0
        WindowDoubleL(1) = Ex_DoubleGlazedL1
        WindowDoubleL(2) = Ex_DoubleGlazedL2
        WindowDoubleL(3) = Ex_DoubleGlazedL3
        WindowDoubleL(4) = Ex_DoubleGlazedL4
        WindowDoubleL(5) = Ex_DoubleGlazedL5

        'Tackable
        TackablePowerL(0) = Ex_TackPowerL0
        TackablePowerL(1) = Ex_TackPowerL1
        TackablePowerL(2) = Ex_TackPowerL2
        TackablePowerL(3) = Ex_TackPowerL3
        TackablePowerL(4) = Ex_TackPowerL4

        'Tackable Int
        TackablePowerIntL(0) = Ex_TackPowerIntL0
        TackablePowerIntL(1) = Ex_TackPowerIntL1
        TackablePowerIntL(2) = Ex_TackPowerIntL2
        TackablePowerIntL(3) = Ex_TackPowerIntL3
        TackablePowerIntL(4) = Ex_TackPowerIntL4

        'Solid (Wood)
        SolidPowerD(0) = Ex_SolidPowerD0
        SolidPowerD(1) = Ex_SolidPowerD1
        SolidPowerD(2) = Ex_SolidPowerD2
        SolidPowerD(3) = Ex_SolidPowerD3
        SolidPowerD(4) = Ex_SolidPowerD4

        'Solid (Wood) Int
        SolidPowerIntD(0) = Ex_SolidPowerIntD0
        SolidPowerIntD(1) = Ex_SolidPowerIntD1
        SolidPowerIntD(2) = Ex_SolidPowerIntD2
        SolidPowerIntD(3) = Ex_SolidPowerIntD3
        SolidPowerIntD(4) = Ex_SolidPowerIntD4

        'MetalPowerL
        MetalPowerL(0) = Ex_MetalPowerL0
        MetalPowerL(1) = Ex_MetalPowerL1
        MetalPowerL(2) = Ex_MetalPowerL2
        MetalPowerL(3) = Ex_MetalPowerL3
        MetalPowerL(4) = Ex_MetalPowerL4

        'MetalPowerL Int
        MetalPowerIntL(0) = Ex_MetalPowerIntL0
        MetalPowerIntL(1) = Ex_MetalPowerIntL1
        MetalPowerIntL(2) = Ex_MetalPowerIntL2
        MetalPowerIntL(3) = Ex_MetalPowerIntL3
        MetalPowerIntL(4) = Ex_MetalPowerIntL4

        'FabricBase Power Feedout
        FabricBaseFeedL(0) = Ex_FBaseFeedL0

        'Metal Base Power Feedout
        MetalBaseFeedL(0) = Ex_MBaseFeedL0

        'Interior Panel
        MarkOutside(1) = MarkOutside_1
        MarkOutside(2) = MarkOutside_2
        MarkOutside(3) = MarkOutside_3
        MarkInside(1) = MarkInside_1
        MarkInside(2) = MarkInside_2
        MarkInside(3) = MarkInside_3

    End Sub
#End Region 'End Set Control Array

#Region "[Incomplete Options]"
    'Incomplete Options - Interior Panel
    Public Sub IncompleteOptions(ByVal Index As Integer)
        ' Resets one tile's option data to a single placeholder row. ReDim without Preserve
        ' discards every option the tile held; the arrays are sized (1,1) and only element (1,1)
        ' is filled, and both counters set to 1 match that one row.
        With cTile(Index)
            .TileON_Counter = 1
            .GTable_Counter = 1
            ReDim .TileON_Level(1)
            ReDim .sifData.ONs(1, 1)
            ReDim .sifData.ODs(1, 1)
            ReDim .sifData.OGs(1, 1)
            ReDim .sifData.OLs(1, 1)

            .TileON_Level(1) = 1
            .sifData.OGs(1, 1) = ""
            ' Special tiles skip the placeholder: their ONs and ODs entries stay as ReDim left
            ' them and Complete is not changed, so a special tile keeps its earlier completeness.
            ' Any other tile gets the "??" row and Complete = False.
            If .Specials.special = False Then
                .sifData.ONs(1, 1) = "??"
                .sifData.ODs(1, 1) = "INCOMPLETE OPTIONS"
                .Complete = False
            End If
            .sifData.OLs(1, 1) = ""
        End With
    End Sub
    ''' <summary>
    ''' Same placeholder reset for one of the two panels (Index 0 or 1). isFrame picks the option
    ''' set: False resets the top trim options and sets picTopTrimOption; True resets the frame
    ''' options, rewrites the frame description and sets outsidePic(Index). Both branches discard
    ''' earlier options through ReDim without Preserve.
    ''' </summary>
    Private Sub IncompleteOptions(ByVal isFrame As Boolean, ByVal Index As Integer)
        With cPanel(Index)
            If isFrame = False Then
                'NO Toptrim for Now  - hard line

                .TopTrimON_Counter = 1
                .TopTrim_Gtable_Counter = 1
                ' The doubled quote inside the literal yields one inch mark, so the description
                ' ends in 36"w.
                .TopTrimOption.PD = strPanelToptrimDesc & " 36""w"
                ReDim .TopTrimON_Level(1)
                ReDim .TopTrimOption.ONs(1, 1)
                ReDim .TopTrimOption.ODs(1, 1)
                ReDim .TopTrimOption.OGs(1, 1)
                ReDim .TopTrimOption.OLs(1, 1)

                .TopTrimON_Level(1) = 1
                .TopTrimOption.OGs(1, 1) = ""
                .TopTrimOption.OLs(1, 1) = ""
                ' The top trim branch honours SpecialTopTrim: a special top trim shows the
                ' Complete image and leaves TopTrimOptionComplete untouched; otherwise it gets the
                ' "??" row and the Incomplete image.
                If .SpecialTopTrim.special = False Then
                    .TopTrimOption.ONs(1, 1) = "??"
                    .TopTrimOption.ODs(1, 1) = "INCOMPLETE OPTIONS"
                    .TopTrimOptionComplete = False
                    picTopTrimOption.Image = My.Resources.Resources.Incomplete
                Else
                    picTopTrimOption.Image = My.Resources.Resources.Complete
                End If
            Else

                ' Unlike the top trim branch, the frame branch marks the panel incomplete without
                ' checking any special flag.
                .FrameON_Counter = 1
                .GTable_Counter = 1

                'Updating DES for Panel Outline
                .sifData.PD = setBasePanelTypeCaption(cPanel(Index).Type) & ", " & cPanel(Index).pHeightSTR & """h x 36""w"

                ReDim .FrameON_Level(1)
                ReDim .sifData.ONs(1, 1)
                ReDim .sifData.ODs(1, 1)
                ReDim .sifData.OGs(1, 1)
                ReDim .sifData.OLs(1, 1)

                .FrameON_Level(1) = 1
                .sifData.ONs(1, 1) = "??"
                .sifData.ODs(1, 1) = "INCOMPLETE OPTIONS"
                .Complete = False
                .sifData.OGs(1, 1) = ""
                .sifData.OLs(1, 1) = ""
                outsidePic(Index).Image = My.Resources.Resources.Incomplete

            End If
        End With
    End Sub
#End Region 'End Incomplete Options

#Region "[Timer_Tick]"
    ''' <summary>
    ''' Rebuilds the window title on every tick, so a change to the project name or panel type name
    ''' shows up without other code touching Me.Text. Load enables the timer only after any saved
    ''' type has been opened.
    ''' </summary>
    Private Sub Timer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer.Tick
        Me.Text = "ProjectPanel for Selrilia District - Panel Builder [" & strTheProjectName & " - " & strPanelTypeName & ".pty" & "]"
    End Sub
#End Region 'End Timer_tick

#Region "[Activated]"
    Private Sub frmPanelBuilder_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Set on every activation, so the window returns to the top each time it regains focus.
        Me.TopMost = True 'Keep it always visible
        ' bPrint acts as a one-shot request: it is cleared before the call, so SetPrintVariables
        ' runs once per request even if the window is activated again.
        If bPrint Then
            bPrint = False
            Call SetPrintVariables(TotalPanelType, SelectedTypes)
        End If
    End Sub
#End Region 'End Activated

#Region "[Load]"
    ''' <summary>
    ''' Load order matters: the tile and panel arrays are built before SetControlArray and
    ''' GetPanelSettings, cPanel(0) exists before SetPanelOptionLabel reads its TopTrim, and the
    ''' saved type is opened only after the arrays and colours are in place. Any exception is shown
    ''' in full, and the remaining load steps are skipped.
    ''' </summary>
    Private Sub frmPanelBuilder_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles MyBase.Load

        Try
            Dim I As Short
            Dim A As String

            Wait = False

            ' With no database path set, the project folder is used for it.
            If strTheMDBPath = "" Then strTheMDBPath = strTheProjectPath

            ' Captured before CurrentSelectedType is cleared further down, so strPanelTypeName
            ' keeps the chosen name for the title and for saving.
            strPanelTypeName = CurrentSelectedType

            ' Get Current Window Height and Width - Added for Width Resource During BELROLIO Panel
            HeightStatusbar = Me.Height
            ' The two heights differ by the status bar's height; a 700 pixel window with a 22
            ' pixel status bar stores 700 and 678.
            HeightNoStatusbar = Me.Height - StatusBar.Height

            'Set horizontal location for Inside and outside panel
            panelLeft = pnlDesign.Left + pnlGroup.Left + pnlType.Left
            ' panelLeft sums the Left of pnlDesign, pnlGroup and pnlType because each child's Left
            ' is relative to its parent. With 10, 20 and 5 it is 35, and an InsidePanel_0.Left of
            ' 40 gives insidePanelLeft 76, one pixel inside the panel's edge.
            insidePanelLeft = InsidePanel_0.Left + panelLeft + 1
            outsidePanelLeft = OutsidePanel_0.Left + panelLeft + 1

            ' Set values
            Stack_Ok = True
            ' Twelve slots, 0 to 11, each tile given its position in Index.
            ReDim cTile(11) 'The Panel Builder has 12 tiles
            For I = 0 To 11
                cTile(I) = New TDIPAD
                cTile(I).Index = I
            Next I
            ' Two slots, 0 and 1, the same indices used by outsidePic and
            ' IncompleteOptions(isFrame, Index).
            ReDim cPanel(1) 'The panel builder has two panels
            For I = 0 To 1
                cPanel(I) = New cBELROLIOPanel
                cPanel(I).Index = I
            Next I

            SetControlArray()
            Call GetPanelSettings()

            ' Set List of panel Types
            With lstTypesList
                .Items.Clear()
                .Refresh()
                ' Dir with a pattern starts a new search and returns the first matching file name;
                ' each later Dir() with no arguments returns the next match, and an empty string
                ' ends the loop. Names are listed with their .pty extension and without the
                ' folder, and a folder with no matches leaves the list empty.
                A = Dir(strTheProjectPath & "\*.pty")
                Do While A <> vbNullString
                    .Items.Add(A)
                    A = Dir() ' Get next entry.
                    ' DoEvents lets the window repaint while a large folder is listed.
                    System.Windows.Forms.Application.DoEvents()
                Loop
            End With

            ' Set Color Array
            With cColor
                ' Colours fill slots 1 to 10 with matching codes in ColorText, so ColorColor(n)
                ' and ColorText(n) describe the same colour; slot 0 is not set here.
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

            'Default Color
            picStatusBarColor.BackColor = cColor.tileColorFabric

            cCursors.LoadCustomCursors() 'Load All Cursors

            ' Relies on cPanel(0) having been created above.
            Call SetPanelOptionLabel() 'Set Label for Top Trim

            Call ShowTileProperties(False, 0)

            'Expanded by Default - In 2.0.5

            TabG_9.Checked = True

            'If page has a type, then load it
            If CurrentSelectedType <> "" Then
                ' strPanelTypeName already holds this name from the start of Load; clearing
                ' CurrentSelectedType afterwards keeps a later load of this window from reopening
                ' the same type.
                Load_PTY(strTheProjectPath & "\" & CurrentSelectedType & ".pty")
                CurrentSelectedType = ""
            End If

            Timer.Enabled = True

            LoadElementImage()

        Catch ex As Exception
            ' ToString shows the exception's type, message and stack trace.
            MsgBox(ex.ToString())
        End Try
    End Sub
    ''' <summary>
    ''' Gives the shared built-in picture to each group that uses one. The loop bounds match the
    ''' array sizes set in SetControlArray (ten for SolidD, TackableL and MetalL, two for
    ''' FullHeightSolidD), so resizing a group means changing its bound here too.
    ''' </summary>
    Private Sub LoadElementImage()
        Dim I As Integer
        For I = 0 To 9
            SolidD(I).Picture = My.Resources.Resources.Wood
            TackableL(I).Picture = My.Resources.Resources.Tackable37
            MetalL(I).Picture = My.Resources.Resources.Button_Foundation
        Next I

        Dim M As Integer
        For M = 0 To 1
            FullHeightSolidD(M).Picture = My.Resources.Resources.Wood
        Next M
    End Sub
#End Region 'End Load

#Region " [Shown]"

    ''' <summary>
    ''' PicturePanelType runs on Shown rather than Load, so it runs after the window is first
    ''' displayed.
    ''' </summary>
    Private Sub frmPanelBuilder_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Call PicturePanelType()
    End Sub
#End Region '[Shown]

#Region "[Prompt For Saving]"
    ''' <summary>
    ''' Returns True only when the user cancels, which the FormClosing handler turns into a
    ''' cancelled close; No and the save path return False. When nothing has changed no value is
    ''' assigned, so the result is False and the window closes without a prompt.
    ''' </summary>
    Private Function PromptForSaving() As Boolean
        If typeChanged Then
            ' "Untitled" is used only for the prompt text and is reset to empty afterwards, so an
            ' empty name still means never saved when the save branch chooses between SaveAs and
            ' SaveFiles.
            If strPanelTypeName = "" Then
                strPanelTypeName = "Untitled"
            End If
            ' OkCancel (1) Or AbortRetryIgnore (2) gives 3, the value of the YesNoCancel style, so
            ' the box offers Yes, No and Cancel, matching the branches below.
            Dim prompt As MsgBoxResult = _
               MsgBox("Do you want to save changes to """ & _
                      strPanelTypeName & """ ?", _
                      MsgBoxStyle.Information Or _
                      MsgBoxStyle.OkCancel Or _
                      MsgBoxStyle.AbortRetryIgnore, _
                      "Save Changes")
            If strPanelTypeName = "Untitled" Then
                strPanelTypeName = ""
            End If
            ' Any result other than Cancel or No falls into the save branch.
            If prompt = MsgBoxResult.Cancel Then
                Return True
            ElseIf prompt = MsgBoxResult.No Then
                'if project haven't been saved
                typeChanged = False
                Return False
            Else 'YES -> save
                'if project haven't been saved
                If strPanelTypeName = "" Then
                    ' Both save paths return False afterwards, so the close goes ahead once the
                    ' save call returns.
                    SaveAs()
                Else
                    Call SaveFiles(False)
                End If
                Return False
            End If
        End If
    End Function
#End Region
#Region "[Form Closing]"
    Private Sub frmBuilder_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Setting e.Cancel keeps the window open when the user picked Cancel.
        If PromptForSaving() Then
            e.Cancel = True
        End If
    End Sub
#End Region '[FormClosing]

#Region "[Closing]"
    ''' <summary>
    ''' Runs from FormClosed. It resets bool6InchAdded and boolOverPanel, then shows frmProjectBuilt
    ''' modally, so this method does not return until that window is closed.
    ''' </summary>
    Private Sub CloseBuilder()
        Me.Hide()
        Me.Close()

        Dim newType As String = strPanelTypeName

        Dim frmNewBuilder As New frmPanelBuilder
        bool6InchAdded = False
        boolOverPanel = False

        Dim OpenForm As New frmProjectBuilt
        OpenForm.ShowDialog()

    End Sub

    Private Sub frmBuilder_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Call CloseBuilder()
    End Sub
#End Region '[Closing]

#Region "[Enabled/Disabled]"
    ''' <summary>
    ''' Turns off the seven save, print, type and help commands. EnableProjectPanel turns on exactly
    ''' the same set, so a control added to one should be added to the other.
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
#End Region 'End enabled/disabled

#Region "[Set Panel Option Label]"
    ''' <summary>
    ''' Needs cPanel(0) to exist, which Load ensures. The part number is first looked up with "xx"
    ''' before AssignToptrimPartnumber runs, and the label shows strPanelToptrimDesc, the same text
    ''' that IncompleteOptions puts in the top trim description.
    ''' </summary>
    Private Sub SetPanelOptionLabel()
        'Assign Partnumber to Toptrim - This line for Initializing
        cPanel(0).TopTrimPartnumber = FindPartNumber_TopTrim(cPanel(0).TopTrim, "xx")

        Call AssignToptrimPartnumber()

        lblTopTrimText.Text = strPanelToptrimDesc
    End Sub
#End Region '[Set Panel Label]'

#Region "[Width OK]"
    ''' <summary>
    ''' Decides whether TheWidth is allowed for the current type of panel 0. It starts at True; for
    ''' the three wall types each placed tile can reject the width, and full-height window types use
    ''' a fixed list. A panel type matching neither case leaves the result True.
    ''' </summary>
    Private Function WidthOK(ByVal TheWidth As Integer) As Boolean
        Dim iTile As Short
        ' Now check individual widths

        WidthOK = True

        Select Case cPanel(0).Type
            Case cBELROLIOPanel.PanelTypes.Flush_Panel_Wall,
                cBELROLIOPanel.PanelTypes.Elevated_Panel_Wall,
                cBELROLIOPanel.PanelTypes.Convertible_Panel_Wall
                WidthOK = True ' Assume True

                ' Once a tile sets WidthOK to False, the If skips every later tile, so the first
                ' rejecting tile decides the result; unplaced tiles are never checked. Example:
                ' width 54 with a placed WhiteboardL in slot 2 gives False at slot 2, and slots 3
                ' to 11 are skipped.
                For iTile = 0 To 11
                    If (WidthOK) Then
                        If (cTile(iTile).Placed) Then

                            Select Case (cTile(iTile).Type)

                                Case TDIPAD.TileTypes.WhiteboardD, TDIPAD.TileTypes.WhiteboardL

                                    ' Whiteboards allow only 36, 42 and 48.
                                    Select Case TheWidth
                                        Case 36, 42, 48
                                            WidthOK = True
                                        Case Else
                                            WidthOK = False
                                    End Select

                                Case TDIPAD.TileTypes.MetalL

                                    ' Metal tiles allow up to 72, but tiles of height 90 or 111
                                    ' only up to 60: height 111 at width 66 fails, height 80 at 66
                                    ' passes, and any height at 78 fails.
                                    If TheWidth <= 72 Then
                                        If ((cTile(iTile).Height = 90 Or cTile(iTile).Height = 111) And
                                            TheWidth > 60) Then
                                            WidthOK = False
                                        Else
                                            WidthOK = True
                                        End If
                                    Else
                                        WidthOK = False
                                    End If

                                Case TDIPAD.TileTypes.SolidPowerD, TDIPAD.TileTypes.MetalPowerL, TDIPAD.TileTypes.TackablePowerL

                                    ' A power tile whose orientation or outlet configuration
                                    ' matches none of the cases leaves WidthOK unchanged, so it
                                    ' stays True from the earlier tiles.
                                    Select Case (cTile(iTile).PowerCommOrientation)

                                        'Not Working Since these values are not added to cTile
                                        Case (TDIPAD.PowerCommOrientations.C)
                                            Select Case (cTile(iTile).PowerOutletConfiguration)

                                                Case (TDIPAD.PowerOutletConfigurations.DuplexOutletPlusVDM_2)
                                                    If TheWidth = 36 Then
                                                        WidthOK = True
                                                    Else
                                                        WidthOK = False
                                                    End If
                                                Case TDIPAD.PowerOutletConfigurations.DulplexOutletPlusVDM_1
                                                    If (TheWidth = 24 Or TheWidth = 30 Or TheWidth = 36) Then
                                                        WidthOK = True
                                                    Else
                                                        WidthOK = False
                                                    End If
                                            End Select

                                        ' L and R need at least 42; B needs at least 66, so width
                                        ' 60 fails B and 66 passes.
                                        Case TDIPAD.PowerCommOrientations.L, TDIPAD.PowerCommOrientations.R
                                            If TheWidth >= 42 Then
                                                WidthOK = True
                                            Else
                                                WidthOK = False
                                            End If

                                        Case (TDIPAD.PowerCommOrientations.B)
                                            If TheWidth < 66 Then
                                                WidthOK = False
                                            Else
                                                WidthOK = True
                                            End If

                                    End Select

                                Case TDIPAD.TileTypes.SolidPowerIntD, TDIPAD.TileTypes.MetalPowerIntL, TDIPAD.TileTypes.TackablePowerIntL

                                    Select Case (cTile(iTile).PowerCommOrientation)

                                        Case (TDIPAD.PowerCommOrientations.C)
                                            ' With orientation C, two cut-outs allow 24, 30 or 36,
                                            ' while two cut-outs with one data or four cut-outs
                                            ' allow only 36; any other cut-out value leaves
                                            ' WidthOK unchanged.
                                            Select Case (cTile(iTile).InternationalPowerCutOut)

                                                Case TDIPAD.InternationalPowerCutOuts.Two_Cut_Out
                                                    If (TheWidth = 24 Or TheWidth = 30 Or TheWidth = 36) Then
                                                        WidthOK = True
                                                    Else
                                                        WidthOK = False
                                                    End If

                                                Case TDIPAD.InternationalPowerCutOuts.Two_Cut_Out_One_Data, TDIPAD.InternationalPowerCutOuts.Four_Cut_Out
                                                    If TheWidth = 36 Then
                                                        WidthOK = True
                                                    Else
                                                        WidthOK = False
                                                    End If

                                            End Select

                                        Case TDIPAD.PowerCommOrientations.L, TDIPAD.PowerCommOrientations.R
                                            If TheWidth >= 42 Then
                                                WidthOK = True
                                            Else
                                                WidthOK = False
                                            End If

                                        Case (TDIPAD.PowerCommOrientations.B)
                                            If TheWidth < 66 Then
                                                WidthOK = False
                                            Else
                                                WidthOK = True
                                            End If

                                    End Select

                                Case TDIPAD.TileTypes.MetalBaseFeedL, TDIPAD.TileTypes.FabricBaseFeedL

                                    ' Base feed tiles are checked only for orientation C, where 42
                                    ' through 60 inclusive pass; other orientations leave WidthOK
                                    ' as it was.
                                    Select Case (cTile(iTile).PowerCommOrientation)

                                        Case (TDIPAD.PowerCommOrientations.C)
                                            'Notworking;=> they are not added to cTile
                                            If (TheWidth < 42 Or TheWidth > 60) Then
                                                WidthOK = False
                                            Else
                                                WidthOK = True
                                            End If

                                    End Select

                                Case TDIPAD.TileTypes.WindowSingleD, TDIPAD.TileTypes.WindowDoubleD, TDIPAD.TileTypes.WindowSingleL, TDIPAD.TileTypes.WindowDoubleL
                                    ' Window tiles pass at 60 or less, so 66 fails.
                                    If TheWidth > 60 Then
                                        WidthOK = False
                                    Else
                                        WidthOK = True
                                    End If

                                    'FIXED BUG: #2176
                                Case Else
                                    WidthOK = True

                            End Select
                        End If
                    End If
                Next iTile


            ' Full-height window panels do not look at tiles and accept only multiples of 6 from
            ' 24 to 60, so 27 and 66 both fail.
            Case cBELROLIOPanel.PanelTypes.Flush_FH_Window_DG, cBELROLIOPanel.PanelTypes.Flush_FH_Window_SG, cBELROLIOPanel.PanelTypes.Elevated_FH_Window_DG, cBELROLIOPanel.PanelTypes.Elevated_FH_Window_SG
                Select Case TheWidth
                    Case 24, 30, 36, 42, 48, 54, 60
                        WidthOK = True
                    Case Else
                        WidthOK = False
                End Select

        End Select

    End Function
#End Region '[Width OK]

#Region "[Reset Tile Level]"
    ''' <summary>
    ''' Sets all seven tile level variables, from Tile_Level6 down to Tile_Level0, to Nothing.
    ''' </summary>
    Private Sub ClearTileLevel()
        Tile_Level6 = Nothing
        Tile_Level5 = Nothing
        Tile_Level4 = Nothing
        Tile_Level3 = Nothing
        Tile_Level2 = Nothing
        Tile_Level1 = Nothing
        Tile_Level0 = Nothing
    End Sub
#End Region
#End Region 'Form Panel Builder
End Class
