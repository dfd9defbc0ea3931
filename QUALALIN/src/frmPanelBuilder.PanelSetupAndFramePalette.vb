Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "SetUp/Clear Panel Formation"
    ''' <summary>
    ''' Tile levels are screen y coordinates that step upward from the raceway's bottom edge, so
    ''' each line must run after the one before it. Worked example with InsidePanel_raceway.Bottom =
    ''' 300 and panelTop = 100: Level0 = 400, Level1 = 382, Level2 = 316, Level3 = 295, Level4 =
    ''' 277, Level5 = 250, Level6 = 205.
    ''' </summary>
    Private Sub SetupPanelLevel()
        ClearTileLevel()
        ' panelTop moves the raceway's bottom edge into the same frame of reference as the tiles,
        ' and AddOn_Remove recomputes it whenever pnlType moves.
        Tile_Level0 = InsidePanel_raceway.Bottom + panelTop
        Tile_Level1 = Tile_Level0 - 18 ' raceway at the bottom
        Tile_Level2 = Tile_Level1 - 66 ' standard tile + raceway
        Tile_Level3 = Tile_Level2 - 21 ' half high tile
        Tile_Level4 = Tile_Level3 - 18 ' raceway
        Tile_Level5 = Tile_Level4 - 27 ' low desk tile
        Tile_Level6 = Tile_Level5 - 45 ' door header
    End Sub

    ''' <summary>
    ''' Maps a tile's top y coordinate to a band from 1 (lowest) to 6 (highest), with 3 pixels of
    ''' tolerance below each level. The tests run from the bottom up, and each one returns at once,
    ''' so a value that fits an earlier band never reaches a later one. With the levels from
    ''' SetupPanelLevel (Level1 = 382, Level2 = 316), a TileTop of 380 is at least 379 and gives 1;
    ''' 314 gives 2; 300 fails both tests and falls into band 3.
    ''' </summary>
    Public Function CheckTileLevel(ByVal TileTop As Integer) As Int16
        'At the bttom of the panel - empty space
        'tile at raceway level will raceway at the bottom - 18
        If TileTop >= Tile_Level1 - 3 Then Return 1
        'tile + raceway standard tile - 66""
        If TileTop >= Tile_Level2 - 3 And TileTop < Tile_Level1 - 3 Then Return 2

        'half high tile - 21"" SEE POINT
        If TileTop >= Tile_Level3 - 3 And TileTop < Tile_Level2 Then Return 3
        'raceway - 18
        If TileTop >= Tile_Level4 - 3 And TileTop < Tile_Level3 Then Return 4

        'low desk tile - 27
        If TileTop >= Tile_Level5 - 3 And TileTop < Tile_Level4 Then Return 5

        'door header
        If TileTop >= Tile_Level6 - 3 And TileTop < Tile_Level5 Then Return 6
        ' Reached only when TileTop is above Tile_Level6 - 3, because the bands above meet with no
        ' gaps between them.
        Return 0
    End Function

    ''' <summary>
    ''' Writes to the first item of the status strip, and leaving out the image restores the default
    ''' button icon; the mouse-leave handlers pass "" here to clear the hint.
    ''' </summary>
    Private Sub Status_Text_Icon(ByVal txt As String, Optional ByVal imgName As Image = Nothing)
        With StatusBar.Items(0)
            .Text = txt
            If imgName Is Nothing Then
                .Image = My.Resources.Button_Default
            Else : .Image = imgName
            End If
        End With
    End Sub

    ''' <summary>
    ''' Resets the frame-option state of stack positions 0 and 1, marking both incomplete through
    ''' outsidePic(0) and outsidePic(1). Top trim options are kept only on the base panel,
    ''' cPanel(0).
    ''' </summary>
    Private Sub ClearFrameOPtions()

        For k = 0 To 1
            With cPanel(k)
                .sifdata = Nothing
                .FrameON_Counter = 0
                .GTable_Counter = 0
                .FrameON_Level = Nothing
                .FrameOptions = ""
                .FrameOptionDescriptions = ""
                .Complete = False
                outsidePic(k).Image = My.Resources.Incomplete
            End With
        Next k

        'Top Trim Level Options
        With cPanel(0)
            .TopTrimON_Counter = 0
            .TopTrimOption = Nothing
            .TopTrimOptions = ""
            .TopTrimOptiondescriptions = ""
            .TopTrim_Gtable_Counter = 0
            .TopTrimON_Level = Nothing
            .TopTrimOptionComplete = False
            picTopTrimOption.Image = My.Resources.Incomplete
        End With
    End Sub

    ''' <summary>
    ''' Clears tiles, add-ons and preview images before it hides the panels and resets the base type
    ''' text.
    ''' </summary>
    Private Sub ClearFrame()
        ClearAllTiles()
        RemoveAllAddOns()
        ClearExFrameImage()
        ShowTileProperties(False, 0)
        ' Stack_Ok goes back to True, so an add-on click is allowed until the next hover over an
        ' add-on picture works it out again.
        Stack_Ok = True
        FileOpened = False

        ' Only the first two cPanel entries are hidden and have their top trim reset here.
        For i As Integer = 0 To 1
            With cPanel(i)
                .Visible = False
                .TFR = ""
                .TopTrim = cBELROLIOPanel.TopTrims.N
            End With
        Next i

        ClearTopTrimSpecials()
        bmpPanelType = Nothing
        txtPanelTypeDescription.Text = ""
    End Sub

    ''' <summary>
    ''' Twelve tile slots, 0 to 11, the same range that AddOn_Remove scans for tiles to clear.
    ''' </summary>
    Private Sub ClearAllTiles()
        For i As Int16 = 0 To 11
            ClearTile(i)
            ShowTileProperties(False, 0)
        Next
    End Sub

    ''' <summary>
    ''' index is the height slot from 0 to 5 taken from the clicked picture's Tag; count is the
    ''' stack position of the panel just added. Single-glazed types raise the SG counter and every
    ''' other type raises the DG counter, so a label showing "2" becomes "3".
    ''' </summary>
    Private Sub SetAddOnInfo(ByVal index As Integer, ByVal count As Integer)
        If cPanel(count).Type = cBELROLIOPanel.PanelTypes.AddOn_Window_SG Then
            lblAddOnSGNumber(index).Text = ConvertStrToInt(lblAddOnSGNumber(index).Text) + 1
            lblNumberOfAddOn.Text = "(" & cPanel(0).StackOnCount & ")"
        Else
            lblAddOnDGNumber(index).Text = ConvertStrToInt(lblAddOnDGNumber(index).Text) + 1
            lblNumberOfAddOn.Text = "(" & cPanel(0).StackOnCount & ")"
        End If
    End Sub
    ''' <summary>
    ''' Calls AddOn_Remove once for each stacked add-on.
    ''' </summary>
    Private Sub RemoveAllAddOns()
        If cPanel(0).StackOnCount = 0 Then Exit Sub
        Dim i As Integer
        ' VB evaluates the For bound once, so the loop runs as many times as the count at the
        ' start, even though each AddOn_Remove lowers StackOnCount by one.
        For i = 1 To cPanel(0).StackOnCount
            AddOn_Remove(i)
        Next
    End Sub
    ''' <summary>
    ''' Takes the topmost add-on off the stack. It clears the tiles placed on that stack level,
    ''' lowers the per-height counter and restores its thumbnail, and hides the panels. It then
    ''' shrinks the design area, resets the top cPanel entry, rebuilds the part-number list and
    ''' refreshes the height labels and cboTypes.
    ''' </summary>
    Public Sub AddOn_Remove(ByVal Index As Integer)
        ' t holds the stack height from before removal, because StackOnCount is lowered further
        ' down and the top panel's slot is still needed after that.
        Dim t As Integer = cPanel(0).StackOnCount
        ' On an empty stack the method only refreshes the height labels and the combo text at the
        ' end.
        If cPanel(0).StackOnCount > 0 Then
            For k = 0 To 11
                ' Only tiles that are placed and sit on the top stack level are cleared; tiles on
                ' the base and lower levels stay.
                If cTile(k).Placed = True Then
                    If cTile(k).StackOnLevel = t Then
                        ClearTile(k)
                        ShowTileProperties(False, 0)
                    End If
                End If
            Next k

            ' Slots 0 to 5 match heights 9, 13, 15, 22, 24 and 37 in the same order the click
            ' handlers use, and the thumbnail is set back to its plain image.
            Select Case cPanel(Index).Type
                Case cBELROLIOPanel.PanelTypes.AddOn_Window_DG
                    Select Case cPanel(Index).pHeight
                        Case cBELROLIOPanel.PanelHeights.PH_9
                            lblAddOnDGNumber(0).Text = ConvertStrToInt(lblAddOnDGNumber(0).Text) - 1
                            Ex_AddOnWinDbl(0).Image = My.Resources.AddOnGlazedDouble
                        Case cBELROLIOPanel.PanelHeights.PH_13
                            lblAddOnDGNumber(1).Text = ConvertStrToInt(lblAddOnDGNumber(1).Text) - 1
                            Ex_AddOnWinDbl(1).Image = My.Resources.AddOnGlazedDouble
                        Case cBELROLIOPanel.PanelHeights.PH_15
                            lblAddOnDGNumber(2).Text = ConvertStrToInt(lblAddOnDGNumber(2).Text) - 1
                            Ex_AddOnWinDbl(2).Image = My.Resources.AddOnGlazedDouble
                        Case cBELROLIOPanel.PanelHeights.PH_22
                            lblAddOnDGNumber(3).Text = ConvertStrToInt(lblAddOnDGNumber(3).Text) - 1
                            Ex_AddOnWinDbl(3).Image = My.Resources.AddOnGlazedDouble
                        Case cBELROLIOPanel.PanelHeights.PH_24
                            lblAddOnDGNumber(4).Text = ConvertStrToInt(lblAddOnDGNumber(4).Text) - 1
                            Ex_AddOnWinDbl(4).Image = My.Resources.AddOnGlazedDouble
                        Case cBELROLIOPanel.PanelHeights.PH_37
                            lblAddOnDGNumber(5).Text = ConvertStrToInt(lblAddOnDGNumber(5).Text) - 1
                            Ex_AddOnWinDbl(5).Image = My.Resources.AddOnGlazedDouble
                    End Select
                Case cBELROLIOPanel.PanelTypes.AddOn_Window_SG
                    Select Case cPanel(t).pHeight
                        Case cBELROLIOPanel.PanelHeights.PH_9
                            lblAddOnSGNumber(0).Text = ConvertStrToInt(lblAddOnSGNumber(0).Text) - 1
                            Ex_AddOnWinSgl(0).Image = My.Resources.AddOnGlazedSingle
                        Case cBELROLIOPanel.PanelHeights.PH_13
                            lblAddOnSGNumber(1).Text = ConvertStrToInt(lblAddOnSGNumber(1).Text) - 1
                            Ex_AddOnWinSgl(1).Image = My.Resources.AddOnGlazedSingle
                        Case cBELROLIOPanel.PanelHeights.PH_15
                            lblAddOnSGNumber(2).Text = ConvertStrToInt(lblAddOnSGNumber(2).Text) - 1
                            Ex_AddOnWinSgl(2).Image = My.Resources.AddOnGlazedSingle
                        Case cBELROLIOPanel.PanelHeights.PH_22
                            lblAddOnSGNumber(3).Text = ConvertStrToInt(lblAddOnSGNumber(3).Text) - 1
                            Ex_AddOnWinSgl(3).Image = My.Resources.AddOnGlazedSingle
                        Case cBELROLIOPanel.PanelHeights.PH_24
                            lblAddOnSGNumber(4).Text = ConvertStrToInt(lblAddOnSGNumber(4).Text) - 1
                            Ex_AddOnWinSgl(4).Image = My.Resources.AddOnGlazedSingle
                        Case cBELROLIOPanel.PanelHeights.PH_37
                            lblAddOnSGNumber(5).Text = ConvertStrToInt(lblAddOnSGNumber(5).Text) - 1
                            Ex_AddOnWinSgl(5).Image = My.Resources.AddOnGlazedSingle
                    End Select
            End Select

            Outsidepanel(Index).Visible = False
            Insidepanel(Index).Visible = False
            ' Shrinking the height and adding the same amount to Top keeps pnlType's bottom edge
            ' fixed, so the base frame stays still and the stack shrinks from the top. For
            ' example, Height 400 and Top 50 with a 90-pixel add-on become Height 310 and Top 140,
            ' and the bottom stays at 450.
            pnlType.Height = pnlType.Height - Insidepanel(t).Height
            pnlType.Top = pnlType.Top + Insidepanel(t).Height
            ' Same sum as the raceway offset used by SetupPanelLevel, kept in step with the moved
            ' pnlType.
            panelTop = pnlDesign.Top + pnlGroup.Top + pnlType.Top

            cPanel(t).pHeight = cBELROLIOPanel.PanelHeights.PH_0
            cPanel(t).PartNumber = ""
            cPanel(t).Type = cBELROLIOPanel.PanelTypes.PT_None
            ' The count is lowered only after the top entry has been reset, so t still points at
            ' the removed slot up to here.
            cPanel(0).StackOnCount = t - 1
            ' Set to zero first, then overwritten from cPanel(1) a few lines below.
            lblAddOnHeight.Text = "0"
            lblNumberOfAddOn.Text = "(" & cPanel(0).StackOnCount & ")"

            ' The part-number list is rebuilt from nothing, from position 0 (the base frame) up to
            ' the new count.
            ClearPartnumberList()

            For k = 0 To cPanel(0).StackOnCount
                SetListPanelPartnumber(k, cPanel(k).PartNumber)
            Next k
        End If
        lblBaseHeight.Text = cPanel(0).pHeightSTR
        lblAddOnHeight.Text = cPanel(1).pHeightSTR
        ' Total height is the sum of the two label strings, each parsed with ConvertStrToInt; for
        ' example, base "42" and add-on "15" give "57". Only cPanel(1) is counted, and the
        ' single-window hover rule allows no second add-on on top of the first.
        lblTotalHeight.Text = ConvertStrToInt(lblAddOnHeight.Text) + ConvertStrToInt(lblBaseHeight.Text)
        ' The summed text goes back to a height enum, so the total stays in step with what is
        ' shown.
        cPanel(0).pHeightTotal = ConvertPanelHeight_STR_PH(lblTotalHeight.Text)
        strPanelTypeName = lblTotalHeight.Text
        cboTypes.Text = strPanelTypeName
        pnlDesign.Refresh()
    End Sub
#End Region


#Region "Base Frame Selection"
    ''' <summary>
    ''' Each of the seven base-frame types has four thumbnails, tagged "0" to "3", which map to
    ''' heights 29, 42, 51 and 66. ClearAll runs first so that the previous stack and options do not
    ''' carry over to the new base.
    ''' </summary>
    Private Sub Ex_Elevated_Wall_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Elevated_Wall3.MouseDown, Ex_Elevated_Wall1.MouseDown, Ex_Elevated_Wall2.MouseDown, Ex_Elevated_Wall0.MouseDown
        ClearAll()
        Select Case CType(sender, PictureBox).Tag.ToString
            Case "0" : cPanel(0).pHeight = cBELROLIOPanel.PanelHeights.PH_29
            Case "1" : cPanel(0).pHeight = cBELROLIOPanel.PanelHeights.PH_42
            Case "2" : cPanel(0).pHeight = cBELROLIOPanel.PanelHeights.PH_51
            Case "3" : cPanel(0).pHeight = cBELROLIOPanel.PanelHeights.PH_66
        End Select
        cPanel(0).Type = cBELROLIOPanel.PanelTypes.Elevated_Panel_Wall
        SetBaseFrameInfo(cPanel(0).Type, ShowOptionWindow, True)
        ' Copies the total-height text that lblTotalHeight now holds into cboTypes.
        strPanelTypeName = lblTotalHeight.Text
        cboTypes.Text = strPanelTypeName
    End Sub
    Private Sub Ex_FlushSglWindow_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_FlushSglWindow3.MouseDown, Ex_FlushSglWindow1.MouseDown, Ex_FlushSglWindow0.MouseDown, Ex_FlushSglWindow2.MouseDown
        ClearAll()
        Select Case CType(sender, PictureBox).Tag.ToString
            Case "0" : cPanel(0).pHeight = cBELROLIOPanel.PanelHeights.PH_29
            Case "1" : cPanel(0).pHeight = cBELROLIOPanel.PanelHeights.PH_42
            Case "2" : cPanel(0).pHeight = cBELROLIOPanel.PanelHeights.PH_51
            Case "3" : cPanel(0).pHeight = cBELROLIOPanel.PanelHeights.PH_66
        End Select
        cPanel(0).Type = cBELROLIOPanel.PanelTypes.Flush_FH_Window_SG
        SetBaseFrameInfo(cPanel(0).Type, ShowOptionWindow, True)
    End Sub
    Private Sub Ex_Flush_Wall_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Flush_Wall3.MouseDown, Ex_Flush_Wall1.MouseDown, Ex_Flush_Wall0.MouseDown, Ex_Flush_Wall2.MouseDown
        ClearAll()
        Select Case CType(sender, PictureBox).Tag.ToString
            Case "0" : cPanel(0).pHeight = cBELROLIOPanel.PanelHeights.PH_29
            Case "1" : cPanel(0).pHeight = cBELROLIOPanel.PanelHeights.PH_42
            Case "2" : cPanel(0).pHeight = cBELROLIOPanel.PanelHeights.PH_51
            Case "3" : cPanel(0).pHeight = cBELROLIOPanel.PanelHeights.PH_66
        End Select
        cPanel(0).Type = cBELROLIOPanel.PanelTypes.Flush_Panel_Wall
        SetBaseFrameInfo(cPanel(0).Type, ShowOptionWindow, True)
    End Sub
    Private Sub Ex_Convertible_Wall_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Convertible_Wall3.MouseDown, Ex_Convertible_Wall1.MouseDown, Ex_Convertible_Wall0.MouseDown, Ex_Convertible_Wall2.MouseDown
        ClearAll()
        Select Case CType(sender, PictureBox).Tag.ToString
            Case "0" : cPanel(0).pHeight = cBELROLIOPanel.PanelHeights.PH_29
            Case "1" : cPanel(0).pHeight = cBELROLIOPanel.PanelHeights.PH_42
            Case "2" : cPanel(0).pHeight = cBELROLIOPanel.PanelHeights.PH_51
            Case "3" : cPanel(0).pHeight = cBELROLIOPanel.PanelHeights.PH_66
        End Select
        cPanel(0).Type = cBELROLIOPanel.PanelTypes.Convertible_Panel_Wall
        SetBaseFrameInfo(cPanel(0).Type, ShowOptionWindow, True)
    End Sub
    Private Sub Ex_FlushDblWindow_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_FlushDblWindow3.MouseDown, Ex_FlushDblWindow1.MouseDown, Ex_FlushDblWindow0.MouseDown, Ex_FlushDblWindow2.MouseDown
        ClearAll()
        Select Case CType(sender, PictureBox).Tag.ToString
            Case "0" : cPanel(0).pHeight = cBELROLIOPanel.PanelHeights.PH_29
            Case "1" : cPanel(0).pHeight = cBELROLIOPanel.PanelHeights.PH_42
            Case "2" : cPanel(0).pHeight = cBELROLIOPanel.PanelHeights.PH_51
            Case "3" : cPanel(0).pHeight = cBELROLIOPanel.PanelHeights.PH_66
        End Select
        cPanel(0).Type = cBELROLIOPanel.PanelTypes.Flush_FH_Window_DG
        SetBaseFrameInfo(cPanel(0).Type, ShowOptionWindow, True)
    End Sub
    Private Sub Ex_ElevatedWindow_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_ElevatedWindow3.MouseDown, Ex_ElevatedWindow1.MouseDown, Ex_ElevatedWindow0.MouseDown, Ex_ElevatedWindow2.MouseDown
        ClearAll()
        Select Case CType(sender, PictureBox).Tag.ToString
            Case "0" : cPanel(0).pHeight = cBELROLIOPanel.PanelHeights.PH_29
            Case "1" : cPanel(0).pHeight = cBELROLIOPanel.PanelHeights.PH_42
            Case "2" : cPanel(0).pHeight = cBELROLIOPanel.PanelHeights.PH_51
            Case "3" : cPanel(0).pHeight = cBELROLIOPanel.PanelHeights.PH_66
        End Select
        cPanel(0).Type = cBELROLIOPanel.PanelTypes.Elevated_FH_Window_SG
        SetBaseFrameInfo(cPanel(0).Type, ShowOptionWindow, True)
    End Sub
    Private Sub Ex_ElevatedDblWindow_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_ElevatedDblWindow3.MouseDown, Ex_ElevatedDblWindow1.MouseDown, Ex_ElevatedDblWindow0.MouseDown, Ex_ElevatedDblWindow2.MouseDown
        ClearAll()
        Select Case CType(sender, PictureBox).Tag.ToString
            Case "0" : cPanel(0).pHeight = cBELROLIOPanel.PanelHeights.PH_29
            Case "1" : cPanel(0).pHeight = cBELROLIOPanel.PanelHeights.PH_42
            Case "2" : cPanel(0).pHeight = cBELROLIOPanel.PanelHeights.PH_51
            Case "3" : cPanel(0).pHeight = cBELROLIOPanel.PanelHeights.PH_66
        End Select
        cPanel(0).Type = cBELROLIOPanel.PanelTypes.Elevated_FH_Window_DG
        SetBaseFrameInfo(cPanel(0).Type, ShowOptionWindow, True)
    End Sub

    ''' <summary>
    ''' Shared by the wall thumbnails: it restores the cursor and clears the status hint back to the
    ''' default icon.
    ''' </summary>
    Private Sub Ex_Elevated_Wall_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_Elevated_Wall3.MouseLeave, Ex_Elevated_Wall1.MouseLeave, Ex_Elevated_Wall2.MouseLeave, Ex_Elevated_Wall0.MouseLeave, Ex_Flush_Wall3.MouseLeave, Ex_Flush_Wall1.MouseLeave, Ex_Flush_Wall0.MouseLeave, Ex_Flush_Wall2.MouseLeave, Ex_Convertible_Wall3.MouseLeave, Ex_Convertible_Wall1.MouseLeave, Ex_Convertible_Wall0.MouseLeave, Ex_Convertible_Wall2.MouseLeave
        CType(sender, Control).Cursor = Cursors.Default
        Status_Text_Icon("")
    End Sub

    ''' <summary>
    ''' Shows the hand cursor and the selection hint while the pointer moves over any wall
    ''' thumbnail.
    ''' </summary>
    Private Sub Ex_Elevated_Wall_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_Elevated_Wall3.MouseMove, Ex_Elevated_Wall1.MouseMove, Ex_Elevated_Wall2.MouseMove, Ex_Elevated_Wall0.MouseMove, Ex_Flush_Wall3.MouseMove, Ex_Flush_Wall1.MouseMove, Ex_Flush_Wall0.MouseMove, Ex_Flush_Wall2.MouseMove, Ex_Convertible_Wall3.MouseMove, Ex_Convertible_Wall1.MouseMove, Ex_Convertible_Wall0.MouseMove, Ex_Convertible_Wall2.MouseMove
        CType(sender, Control).Cursor = Cursors.Hand
        Status_Text_Icon("Click to select a base frame.")
    End Sub
    Private Sub Ex_ElevatedDblWindow_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_ElevatedDblWindow0.MouseMove, Ex_ElevatedDblWindow1.MouseMove, Ex_ElevatedDblWindow2.MouseMove, Ex_ElevatedDblWindow3.MouseMove
        CType(sender, Control).Cursor = Cursors.Hand
        Status_Text_Icon("Click to select a base frame.")
    End Sub
    Private Sub Ex_ElevatedSglWindow_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_ElevatedWindow0.MouseMove, Ex_ElevatedWindow1.MouseMove, Ex_ElevatedWindow2.MouseMove, Ex_ElevatedWindow3.MouseMove
        CType(sender, Control).Cursor = Cursors.Hand
        Status_Text_Icon("Click to select a base frame.")
    End Sub
    Private Sub Ex_FlushDblWindow_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_FlushDblWindow0.MouseMove, Ex_FlushDblWindow1.MouseMove, Ex_FlushDblWindow2.MouseMove, Ex_FlushDblWindow3.MouseMove
        CType(sender, Control).Cursor = Cursors.Hand
        Status_Text_Icon("Click to select a base frame.")
    End Sub
    Private Sub Ex_FlushSglWindow_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_FlushSglWindow0.MouseMove, Ex_FlushSglWindow1.MouseMove, Ex_FlushSglWindow2.MouseMove, Ex_FlushSglWindow3.MouseMove
        CType(sender, Control).Cursor = Cursors.Hand
        Status_Text_Icon("Click to select a base frame.")
    End Sub
#End Region

#Region "Add-On selection and Placement"
    ''' <summary>
    ''' Clears the hint when the pointer leaves a single-window add-on picture.
    ''' </summary>
    Private Sub Ex_AddOnWinSgl_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_AddOnWinSgl_0.MouseLeave, Ex_AddOnWinSgl_1.MouseLeave, Ex_AddOnWinSgl_2.MouseLeave, Ex_AddOnWinSgl_3.MouseLeave, Ex_AddOnWinSgl_4.MouseLeave, Ex_AddOnWinSgl_5.MouseLeave
        Status_Text_Icon("")
    End Sub

    ''' <summary>
    ''' Works out Stack_Ok on hover over a single or double add-on picture, and the click handlers
    ''' read that value. The block happens when no base frame is shown, when an add-on is already
    ''' stacked, or when the base is a full-height glazed window; in every other case the add-on is
    ''' allowed. While Wait is set nothing runs, so Stack_Ok keeps its last value.
    ''' </summary>
    Private Sub Ex_AddOnWinSgl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_AddOnWinSgl_0.MouseMove, Ex_AddOnWinSgl_1.MouseMove, Ex_AddOnWinSgl_2.MouseMove, Ex_AddOnWinSgl_3.MouseMove, Ex_AddOnWinSgl_4.MouseMove, Ex_AddOnWinSgl_5.MouseMove, Ex_AddOnWinDbl_0.MouseMove, Ex_AddOnWinDbl_1.MouseMove, Ex_AddOnWinDbl_2.MouseMove, Ex_AddOnWinDbl_3.MouseMove, Ex_AddOnWinDbl_4.MouseMove, Ex_AddOnWinDbl_5.MouseMove
        Dim strMsg As String = ""
        If Not Wait Then
            If Not Outsidepanel(0).Visible Then
                Stack_Ok = False
                CheckOkPlaceAddOn(sender, Stack_Ok, "Please select base frame first.")
            Else 'base frame selected.. look at stack 
                ' Shows the positive hint first; the branches below overwrite it with a blocking
                ' message when a rule fails.
                CheckOkPlaceAddOn(sender, True, "Click to place Add-On to the panel wall.")
                If cPanel(0).StackOnCount >= 1 Then
                    Stack_Ok = False
                    CheckOkPlaceAddOn(sender, Stack_Ok, "Cannot be stacked on top of other add-on windows.")
                ElseIf cPanel(0).Type = cBELROLIOPanel.PanelTypes.Elevated_FH_Window_DG Or cPanel(0).Type = cBELROLIOPanel.PanelTypes.Elevated_FH_Window_SG Or cPanel(0).Type = cBELROLIOPanel.PanelTypes.Flush_FH_Window_DG Or cPanel(0).Type = cBELROLIOPanel.PanelTypes.Flush_FH_Window_SG Then
                    Stack_Ok = False
                    CheckOkPlaceAddOn(sender, Stack_Ok, "Cannot be stacked on top of glazed window.")
                Else
                    Stack_Ok = True
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Acts only if the last hover allowed stacking. The picture's Tag, 0 to 5, picks the height,
    ''' the same order used in AddOn_Remove.
    ''' </summary>
    Private Sub Ex_AdOnWinSGL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_AddOnWinSgl_0.Click, Ex_AddOnWinSgl_1.Click, Ex_AddOnWinSgl_2.Click, Ex_AddOnWinSgl_3.Click, Ex_AddOnWinSgl_4.Click, Ex_AddOnWinSgl_5.Click

        If Stack_Ok Then

            Dim index As Int32 = ConvertStrToInt(CType(sender, PictureBox).Tag.ToString)
            Select Case index
                Case 0 : cPanel(0).AddOn_Add(cBELROLIOPanel.PanelHeights.PH_9, cBELROLIOPanel.PanelTypes.AddOn_Window_SG)
                Case 1 : cPanel(0).AddOn_Add(cBELROLIOPanel.PanelHeights.PH_13, cBELROLIOPanel.PanelTypes.AddOn_Window_SG)
                Case 2 : cPanel(0).AddOn_Add(cBELROLIOPanel.PanelHeights.PH_15, cBELROLIOPanel.PanelTypes.AddOn_Window_SG)
                Case 3 : cPanel(0).AddOn_Add(cBELROLIOPanel.PanelHeights.PH_22, cBELROLIOPanel.PanelTypes.AddOn_Window_SG)
                Case 4 : cPanel(0).AddOn_Add(cBELROLIOPanel.PanelHeights.PH_24, cBELROLIOPanel.PanelTypes.AddOn_Window_SG)
                Case 5 : cPanel(0).AddOn_Add(cBELROLIOPanel.PanelHeights.PH_37, cBELROLIOPanel.PanelTypes.AddOn_Window_SG)
            End Select
            ' After AddOn_Add, StackOnCount is read as the position of the new add-on, and the
            ' panel keeps that position in its Index.
            cPanel(cPanel(0).StackOnCount).Index = cPanel(0).StackOnCount
            AddOn_Added(index)
            strPanelTypeName = lblTotalHeight.Text
            cboTypes.Text = strPanelTypeName

            ' runcatalog is True only while CatalogView_Panel runs for the new add-on.
            runcatalog = True
            CatalogView_Panel(cPanel(0).StackOnCount, boolCatalogView, False)
            runcatalog = False

        End If
    End Sub
    ''' <summary>
    ''' Runs after AddOn_Add has pushed a panel. It sizes the frame at the new stack position, sets
    ''' the preview for its type, raises the counter for height slot index and adds the panel's part
    ''' number to the list at the same position.
    ''' </summary>
    Public Sub AddOn_Added(ByVal index As Integer)
        TopTrimOption = False ' the add-on reads its own options, even after a dismissed top trim popup
        SetPanelFrameHeights(cPanel(0).StackOnCount, cPanel(cPanel(0).StackOnCount).pHeight)
        SetExFrameImage(cPanel(cPanel(0).StackOnCount).Type)
        SetAddOnInfo(index, cPanel(0).StackOnCount)
        SetListPanelPartnumber(cPanel(0).StackOnCount, cPanel(cPanel(0).StackOnCount).PartNumber)
    End Sub
    ''' <summary>
    ''' Same flow as the single-window click but with the double-glazed type, and it reads the same
    ''' Stack_Ok.
    ''' </summary>
    Private Sub Ex_AdOnWindbL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_AddOnWinDbl_0.Click, Ex_AddOnWinDbl_1.Click, Ex_AddOnWinDbl_2.Click, Ex_AddOnWinDbl_3.Click, Ex_AddOnWinDbl_4.Click, Ex_AddOnWinDbl_5.Click

        If Stack_Ok Then

            Dim index As Int32 = ConvertStrToInt(CType(sender, PictureBox).Tag.ToString)
            Select Case index
                Case 0 : cPanel(0).AddOn_Add(cBELROLIOPanel.PanelHeights.PH_9, cBELROLIOPanel.PanelTypes.AddOn_Window_DG)
                Case 1 : cPanel(0).AddOn_Add(cBELROLIOPanel.PanelHeights.PH_13, cBELROLIOPanel.PanelTypes.AddOn_Window_DG)
                Case 2 : cPanel(0).AddOn_Add(cBELROLIOPanel.PanelHeights.PH_15, cBELROLIOPanel.PanelTypes.AddOn_Window_DG)
                Case 3 : cPanel(0).AddOn_Add(cBELROLIOPanel.PanelHeights.PH_22, cBELROLIOPanel.PanelTypes.AddOn_Window_DG)
                Case 4 : cPanel(0).AddOn_Add(cBELROLIOPanel.PanelHeights.PH_24, cBELROLIOPanel.PanelTypes.AddOn_Window_DG)
                Case 5 : cPanel(0).AddOn_Add(cBELROLIOPanel.PanelHeights.PH_37, cBELROLIOPanel.PanelTypes.AddOn_Window_DG)
            End Select
            cPanel(cPanel(0).StackOnCount).Index = cPanel(0).StackOnCount
            AddOn_Added(index)
            strPanelTypeName = lblTotalHeight.Text
            cboTypes.Text = strPanelTypeName

            runcatalog = True
            CatalogView_Panel(cPanel(0).StackOnCount, boolCatalogView, False)
            runcatalog = False
        End If
    End Sub
    Private Sub Ex_AdOnWinDbl_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ex_AddOnWinDbl_0.MouseLeave, Ex_AddOnWinDbl_1.MouseLeave, Ex_AddOnWinDbl_2.MouseLeave, Ex_AddOnWinDbl_3.MouseLeave, Ex_AddOnWinDbl_4.MouseLeave, Ex_AddOnWinDbl_5.MouseLeave
        Status_Text_Icon("")
    End Sub
    ''' <summary>
    ''' Blocks when there is no base frame; the stacking rules of Ex_AddOnWinSgl_MouseMove run on
    ''' the same hover.
    ''' </summary>
    Private Sub Ex_AdOnWinDbl_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ex_AddOnWinDbl_0.MouseMove, Ex_AddOnWinDbl_1.MouseMove, Ex_AddOnWinDbl_2.MouseMove, Ex_AddOnWinDbl_3.MouseMove, Ex_AddOnWinDbl_4.MouseMove, Ex_AddOnWinDbl_5.MouseMove
        Dim strMsg As String = ""
        If Not Wait Then
            If Not Outsidepanel(0).Visible Then
                Stack_Ok = False
                CheckOkPlaceAddOn(sender, Stack_Ok, "Please select base frame first.")
            End If
        End If
    End Sub
#End Region
End Class
