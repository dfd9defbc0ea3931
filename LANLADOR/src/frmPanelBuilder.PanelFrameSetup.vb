Imports LANLADOR.cTOSPanel
Imports QUALALIN.cSelriliaSpecials

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "-----Set Panels and Tiles-----"

    ''' <summary>
    ''' Turns the current frame layout into the screen Y thresholds Tile_Level1 to Tile_Level6 that
    ''' CheckTileLevel uses to place dropped tiles. Level 1 is the lowest and each higher level has
    ''' a smaller Y. It reads panelTop, so SetPanelFrameHeights must move pnlType and recompute
    ''' panelTop before calling this.
    ''' </summary>
    Private Sub SetupPanelLevel()
        'This set is to simulate a panel on a screen.  There are benchmarks that are set that will allow tiles to fit together.
        'Reset the Panel b/c I just cleared it.
        Dim panelBottom As Integer
        ' panelTop is the offset of pnlType within the form (pnlDesign.Top + pnlGroup.Top +
        ' pnlType.Top). Adding it turns the bottom of the base inside frame into form coordinates,
        ' the same space as a tile's Top.
        panelBottom = InsidePanel_0.Top + InsidePanel_0.Height + panelTop
        'setting the top of the panel to work out the relation to the tiles.

        'This will call a procedure to Clear all the Tiles at a given level.
        ClearTileLevel()

        'Set Tile_Level for Door Panels, b/c they are completely different
        If cPanel(0).Type = PanelTypes.Door_Panel Then
            ' A door panel has no raceway marks, so level 1 starts at the top of its own frame.
            ' Level 2 exists only when an add-on frame is stacked above it, one frame height
            ' higher.
            Tile_Level1 = InsidePanel_0.Top + panelTop
            If Insidepanel(1).Visible Then Tile_Level2 = Tile_Level1 - Insidepanel(1).Height + 1
        ElseIf cPanel(0).Type = PanelTypes.PT_None Then
            ' A typeless panel starts stacking at index 1, not 0; SetPanelFrameHeights offsets by
            ' the previous frame only from index 2 up. Its levels therefore follow the top edges
            ' of Outsidepanel 1, 2 and 3.
            If Outsidepanel(1).Visible Then
                ' The +1 nudges the threshold one pixel below the frame's top edge.
                Tile_Level1 = Outsidepanel(1).Top + panelTop + 1
                If Outsidepanel(2).Visible Then
                    ' Each further level sits one frame height above the previous one, and is only
                    ' set when that frame is shown.
                    Tile_Level2 = Tile_Level1 - Outsidepanel(2).Height
                    If Outsidepanel(3).Visible Then
                        Tile_Level3 = Tile_Level2 - Outsidepanel(3).Height
                    End If
                End If
            End If
        Else
            'This will set up the base  5 levels of tiles.
            Tile_Level1 = panelBottom - 78 + 1
            ' The 78 and 18 offsets match the entrance marks drawn by SetPanelFrameHeights at base
            ' height minus 78 and minus 96 (96 = 78 + 18). Example: panelBottom 500 gives level 1
            ' at 423 and level 2 at 405.
            Tile_Level2 = Tile_Level1 - 18

            'Set Tile_Levels for Power Panels
            If cPanel(0).Type = PanelTypes.Power_Panel Then
                'Setting tile levels for the PE36 panel
                If cPanel(0).pHeight = PanelHeights.PH_36 Then
                    ' On a 36-high PE panel the base frame holds only the two raceway levels.
                    ' Every higher level comes from a stacked add-on, each one frame height above
                    ' the one below it.
                    If Insidepanel(1).Visible Then Tile_Level3 = Tile_Level2 - Insidepanel(1).Height
                    If Insidepanel(2).Visible Then Tile_Level4 = Tile_Level3 - Insidepanel(2).Height
                    If Insidepanel(3).Visible Then Tile_Level5 = Tile_Level4 - Insidepanel(3).Height
                    If Insidepanel(4).Visible Then Tile_Level6 = Tile_Level5 - Insidepanel(4).Height
                Else
                    ' On taller PE panels level 3 is the top edge of the base frame, one pixel in.
                    ' Add-ons then add levels 4 to 6 above it.
                    Tile_Level3 = InsidePanel_0.Top + panelTop + 1
                    If Insidepanel(1).Visible Then Tile_Level4 = Tile_Level3 - Insidepanel(1).Height
                    If Insidepanel(2).Visible Then Tile_Level5 = Tile_Level4 - Insidepanel(2).Height
                    If Insidepanel(3).Visible Then Tile_Level6 = Tile_Level5 - Insidepanel(3).Height
                End If
                'Set tile levels for MP & SP panels
            ElseIf cPanel(0).Type = PanelTypes.Modular_Power_Panel Or cPanel(0).Type = PanelTypes.Super_Panel Then
                ' Modular and Super frames have fixed 45-pixel bands above level 2. These match
                ' the extra marks at base height minus 141 and minus 186 (96 + 45 and 141 + 45).
                ' An 81-high frame fits three such bands, so only one add-on level remains.
                If cPanel(0).pHeight = PanelHeights.PH_81 Then
                    Tile_Level3 = Tile_Level2 - 45
                    Tile_Level4 = Tile_Level3 - 45
                    Tile_Level5 = Tile_Level4 - 45
                    If Insidepanel(1).Visible Then Tile_Level6 = Tile_Level5 - Insidepanel(1).Height
                ElseIf cPanel(0).pHeight = PanelHeights.PH_66 Then
                    Tile_Level3 = Tile_Level2 - 45
                    Tile_Level4 = Tile_Level3 - 45
                    If Insidepanel(1).Visible Then Tile_Level5 = Tile_Level4 - Insidepanel(1).Height
                    If Insidepanel(2).Visible Then Tile_Level6 = Tile_Level5 - Insidepanel(2).Height
                ElseIf cPanel(0).pHeight = PanelHeights.PH_51 Or cPanel(0).pHeight = PanelHeights.PH_42 Then
                    Tile_Level3 = Tile_Level2 - 45
                    If Insidepanel(1).Visible Then Tile_Level4 = Tile_Level3 - Insidepanel(1).Height
                    If Insidepanel(2).Visible Then Tile_Level5 = Tile_Level4 - Insidepanel(2).Height
                    If Insidepanel(3).Visible Then Tile_Level6 = Tile_Level5 - Insidepanel(3).Height
                ElseIf cPanel(0).pHeight = PanelHeights.PH_36 Then
                    If Insidepanel(1).Visible Then Tile_Level3 = Tile_Level2 - Insidepanel(1).Height
                    If Insidepanel(2).Visible Then Tile_Level4 = Tile_Level3 - Insidepanel(2).Height
                    If Insidepanel(3).Visible Then Tile_Level5 = Tile_Level4 - Insidepanel(3).Height
                    If Insidepanel(4).Visible Then Tile_Level6 = Tile_Level5 - Insidepanel(4).Height
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Maps a tile's Top (form coordinates) to a level 1–6 by testing bands from the bottom up.
    ''' Each lower bound has 3 pixels of slack, and the first match wins. Example with level 1 at
    ''' 423 and level 2 at 405: a top of 421 is at least 420, so it gives 1; a top of 410 fails that
    ''' test but lies between 402 and 423, so it gives 2.
    ''' </summary>
    Public Function CheckTileLevel(ByVal tileTop As Integer) As Short
        ' Anything at or below level 1 minus 3 counts as level 1, however far down it is.
        If tileTop >= Tile_Level1 - 3 Then
            Return 1
        ElseIf tileTop <= Tile_Level1 And tileTop >= Tile_Level2 - 3 Then
            Return 2
        ElseIf tileTop <= Tile_Level2 And tileTop >= Tile_Level3 - 3 Then
            Return 3
        ElseIf tileTop <= Tile_Level3 And tileTop >= Tile_Level4 - 3 Then
            Return 4
        ElseIf tileTop <= Tile_Level4 And tileTop >= Tile_Level5 - 3 Then
            Return 5
        ElseIf tileTop <= Tile_Level5 And tileTop >= Tile_Level6 - 3 Then
            ' A top higher than level 6 minus 3 matches no branch, and the Short function returns
            ' its default of 0.
            Return 6
        End If

    End Function

    ''' <summary>
    ''' Writes a message to the first status strip item. With no image it shows
    ''' My.Resources.Button_Default, so each call replaces the previous icon.
    ''' </summary>
    Private Sub Status_Text_Icon(ByVal txt As String, Optional ByVal imgName As Image = Nothing)

        Dim tmpStripItem As ToolStripItem

        ' Only item 0 of StatusBar is used. The strip must hold at least one item or this indexing
        ' fails.
        tmpStripItem = StatusBar.Items(0)   'Used to set the info string on the Status information strips

        'This sub assigns the text and images to the status strip.


        With tmpStripItem
            .Text = txt                     'Assign the information text to the strip
            If imgName Is Nothing Then
                .Image = My.Resources.Button_Default
            Else
                .Image = imgName            'This sets the images fo the status strips that's passed in.
            End If
        End With


    End Sub

#End Region

#Region "Clear Tiles, Frames"
    ''' <summary>
    ''' Resets the design area to an empty frame: tiles, add-ons, selector images, the property box
    ''' and all five cPanel slots. Option fields on the new cPanel objects are reset afterwards by
    ''' ClearFrameOPtions when called through ClearAll.
    ''' </summary>
    Private Sub ClearFrame()
        Dim i As Integer

        ClearAllTiles()                     'This clears all 15 tiles of all object.  Each tile is not erased frm memory but set to nothing.

        RemoveAllAddOns()

        ClearExFrameImage()

        'This will clear the Tile Properties box
        ShowTileProperties(False)

        ' After a clear, stacking is allowed again and the design counts as not loaded from a
        ' file.
        Stack_Ok = True
        FileOpened = False

        'This looks through the collection of panels
        'and clears any object, and sets info to zero,
        'Empty or false.
        For i = 0 To 4
            ' Each slot gets a fresh cTOSPanel, so any reference held elsewhere to the old object
            ' no longer reflects the design.
            cPanel(i) = New cTOSPanel
            Outsidepanel(i).Visible = False
            Insidepanel(i).Visible = False

            'Clear any Special Items for all addons
            ClearAddOnSpecials(i)

            ' This runs once per slot, so the top trim specials are cleared five times.
            ClearTopTrimSpecials()

        Next
        bmpPanelType = Nothing
        txtPanelTypeDescription.Text = ""

        'Make sure to clear the top trim box.
        pnlTopTrim.Visible = False
        lblToptrim.Text = "None"
        lblTopTrimText.Text = "No Top Trim"

    End Sub

    ''' <summary>
    ''' Resets raceway, g-table and top trim option state on all five cPanel slots. It marks each
    ''' slot incomplete, including its outsidePic indicator. It indexes cPanel(0..4), so those slots
    ''' must already hold objects, as ClearFrame ensures.
    ''' </summary>
    Private Sub ClearFrameOPtions()

        Dim i As Integer

        For i = 0 To 4
            ' Every frame slot, used or not, is flagged incomplete with the Incomplete image until
            ' its options are filled in again.
            With cPanel(i)
                'remove any sif info for the raceway and gtable Options.
                .sifData = Nothing
                .FrameON_Counter = 0
                .GTable_Counter = 0
                .FrameON_Level = Nothing
                .FrameOptions = ""
                .FrameOptionDescriptions = ""
                .Complete = False
                outsidePic(i).Image = My.Resources.Incomplete

            End With
        Next


        'These variables are set to 'Nothing' at the beginning of a new panel,
        'to make sure no options are erroneously left over from the previous panels.
        With cPanel(0)
            ' Top trim options exist only on the base slot, so they are reset on cPanel(0) alone.
            .TopTrimON_Counter = 0
            .sifData = Nothing
            .TopTrim_Gtable_Counter = 0
            .TopTrimON_Level = Nothing
            .TopTrimOption = Nothing
            .TopTrimOptions = ""
            .TopTrimOptiondescriptions = ""
            .TopTrimOptionComplete = False
            picTopTrimOption.Image = My.Resources.Incomplete
        End With

    End Sub

    ''' <summary>
    ''' Clears the fixed pool of 15 tile slots (0–14) through ClearTile and hides the property box.
    ''' </summary>
    Private Sub ClearAllTiles()
        Dim i As Short

        For i = 0 To 14
            ClearTile(i)
            ShowTileProperties(False)
        Next
    End Sub

    ''' <summary>
    ''' Full reset for a new design. ClearFrame must run first because it replaces the cPanel
    ''' objects that ClearFrameOPtions then resets.
    ''' </summary>
    Private Sub ClearAll()
        'This sub takes care of making sure everything is clear, Option, tile and type of panels.

        'Clears and Tiles and Options
        ClearFrame()
        ClearFrameOPtions()

        'Clears the Partnumber List
        lstPanelPartnumber.Items.Clear()

        'This sets the appearance of the panel to nothing.
        lblTotalHeight.Text = "000"
        ' Height labels go back to zero strings. SetPanelFrameHeights later reads them with
        ' ConvertStrToInt to rebuild the total.
        lblBaseHeight.Text = "00"
        lblAddOnHeight.Text = "00"
        lblNumberOfAddOn.Text = "(0)"
        OutsidePanel_raceway.Visible = False
        InsidePanel_raceway.Visible = False
        lblPanelType.Visible = False
        lblDoorSwing.Visible = False
        ' Clearing typeChanged and cboTypes means the next type selection is handled as a first
        ' choice.
        typeChanged = False
        cboTypes.Text = ""

        'This will clear the Type Panel and Remove the Right Click Menu.
        'This menu will be assigned when a Panel Type is selected in the
        'Add 'New Frame' option.
        pnlType.Visible = False
        ' Removing the context menus stops right-click actions on an empty design. Selecting a
        ' type for a new frame assigns them again.
        pnlType.ContextMenuStrip = Nothing
        pnlDesign.ContextMenuStrip = Nothing

        ' Resets the shared Selrilia special state, so no special width or item carries over into
        ' the next design.
        mSelriliaSpecials.specialWidth = ""
        mSelriliaSpecials.MakeSpecialItem = BeltaraSpecialItems.None

        'Clears the Panel area when re-looping.
        pnlDesign.Refresh()

    End Sub

    ''' <summary>
    ''' With ProVisible True, fills the property labels from cTile(Index) and shows them. With
    ''' False, blanks and hides them. Index defaults to 0, which is only read when showing.
    ''' </summary>
    Public Sub ShowTileProperties(ByVal ProVisible As Boolean, Optional ByVal Index As Integer = 0)
        'This sub shows the tile properties that's selected or clicked on on the screen.

        'This will be set to nothing
        Dim nothing_c As Color

        If ProVisible Then
            'This goes through each label and assign the property and panel visible attribute.
            'Starting with the Type.
            lblPropPanelType.Text = cTile(Index).TypeSTR

            'Next the side.  Left, Right..
            lblPropPanelSide.Text = cTile(Index).PanelLocation.ToString

            'The Level.  The Cells will be stacked cell1 thru 6, with
            '1 as the base cell. 
            lblPropPanelLevel.Text = cTile(Index).Level

            'Next is the height.  

            'If a tile is changed to an expanded tile, then the tile will 
            'no longer have height. Otherwise it will be the tile height
            'with the string as Inches.
            lblPropPanelHeight.Text = ConvertTileHeight_TH_STR(cTile(Index).TileHeight) & " in."

            ' The swatch is a label whose BackColor is set to the tile's button color.
            lblPropPanelColor.BackColor = cTile(Index).ButtonColor

            'This will be the location on the cPanel collection.
            'Numbered 0 thru7, starting with the base panel, and
            'adding on.
            'This piece needs to be changed for the door panels, because they don't stack on. 
            lblPropPanelLocation.Text = cTile(Index).tStackOnLevelSTR

            'Parts Number.
            lblPropPanelPartnum.Text = cTile(Index).PartNumber
            lblPropPanelType.Visible = True
            lblPropPanelSide.Visible = True
            lblPropPanelLevel.Visible = True
            lblPropPanelHeight.Visible = True
            lblPropPanelColor.Visible = True
            lblPropPanelLocation.Visible = True
            ' The width label is shown and hidden with the rest, but its text is never set here.
            lblPropPanelWidth.Visible = True
            lblPropPanelPartnum.Visible = True
        Else
            lblPropPanelType.Text = ""
            lblPropPanelSide.Text = ""
            lblPropPanelLevel.Text = ""
            lblPropPanelHeight.Text = ""
            lblPropPanelColor.BackColor = nothing_c
            lblPropPanelLocation.Text = ""
            lblPropPanelPartnum.Text = ""
            lblPropPanelType.Visible = False
            lblPropPanelSide.Visible = False
            lblPropPanelLevel.Visible = False
            lblPropPanelHeight.Visible = False
            lblPropPanelColor.Visible = False
            lblPropPanelPartnum.Visible = False
            lblPropPanelLocation.Visible = False
            lblPropPanelWidth.Visible = False
        End If

    End Sub

    'This will set the Base Frame's information and Height.
    Private Sub SetBaseFrameInfo(ByVal pnltype As PanelTypes, Optional ByVal newPanel As Boolean = False)

        ' Fills in the base frame's part number, caption, selector image and frame height from
        ' cPanel(0). When newPanel is True it then opens the catalog view and, depending on
        ' Cancel, the options flow. cPanel(0).Type and pHeight must already be set.
        Dim strTypesCaption As String

        'Set the Panel Propeties
        cPanel(0).Index = 0
        ' The part number is built from the base type and its height string. The literal "xx" is
        ' passed as the third argument.
        cPanel(0).PartNumber = FindPartNumber_Panel(cPanel(0).Type, mPanelInfo.ConvertPanelHeight_PH_STR(cPanel(0).pHeight), "xx")
        ' Besides returning the caption, this call sets the base frame images and raceway
        ' visibility for the type, so it must come before the frame is sized.
        strTypesCaption = setBasePanelTypeCaption(cPanel(0).Type)
        'Set the Panel Type.
        lblPanelType.Text = strTypesCaption
        'Draw the outline of the PANEL TYPE
        lblPanelType.Visible = True
        ' The selector image is chosen from the pnltype argument, while the part number and
        ' caption come from cPanel(0).Type.
        SetExFrameImage(pnltype)
        'Lastly, Set the FRAME Height for the panel.
        SetPanelFrameHeights(0, cPanel(0).pHeight)
        'This clears the List Box.
        ClearPartnumberList()

        If newPanel Then

            ' lblTotalHeight was just refreshed by SetPanelFrameHeights, so the type name shown in
            ' cboTypes becomes the new total height text.
            strPanelTypeName = lblTotalHeight.Text
            cboTypes.Text = strPanelTypeName

            ' Clears TopTrimOption, which a top trim popup closed with no action leaves set.
            TopTrimOption = False
            ' runcatalog is True only for the duration of the CatalogView_Panel call.
            runcatalog = True

            'Sets Catalor View, Using the Selection.
            CatalogView_Panel(0, boolCatalogView, False)


            runcatalog = False

            ' Cancel is read after the catalog view returns and is cleared here, so it cannot
            ' affect the next new panel.
            If Cancel Then
                'So you clicked Cancel, now the options are visible.
                'This is so you can click the options and fill the message box.
                'This could be all the options need to fill the information. 
                IncompleteOptions(True, 0)

                ' The options are toggled on and then straight back off.
                IncompleteOptions(False, 0)

                Cancel = False
            Else
                ' The option window opens only when the catalog was not cancelled and
                ' ShowOptionWindow is set.
                If ShowOptionWindow Then
                    ShowPanelOption()
                End If
            End If

        End If


    End Sub
    ''' <summary>
    ''' Applies the shared look of PE, PM and PX base frames: plain frame images, visible raceways
    ''' and top trim, and the copy-panel and panel-options menus enabled. Only
    ''' setBasePanelTypeCaption calls it, for those three types.
    ''' </summary>
    Private Sub setBasePanelType()

        'These sets of commands, is used to set the base frame,
        'which draws the whole panel.  Everything is drawn using 
        'this as the bases.  This is needed b/c everytime a new item
        'is added on, you have to recreate the Base Panel. 
        'Now this process is minimized. 

        Outsidepanel(0).BackgroundImage = My.Resources.Frame
        Insidepanel(0).BackgroundImage = My.Resources.Frame
        OutsidePanel_raceway.Visible = True
        InsidePanel_raceway.Visible = True
        lblPanelType.Visible = True
        pnlTopTrim.Visible = True
        'Check to make sure that if a type change was made to a door
        lblDoorSwing.Visible = False

        'This will enable the Copy Panel Feature and the Panel Options
        mnuCPanel.Enabled = True
        mnuPanelOptions.Enabled = True
    End Sub
    Private Function setBasePanelTypeCaption(ByVal pnlType As PanelTypes) As String

        Dim strTypeCaption As String

        ' Door panels get door images and no raceways. The add-on types only get a caption and
        ' leave the base images alone. Any other type, including PT_None, returns an empty string.
        Select Case pnlType
            Case PanelTypes.Power_Panel
                setBasePanelType()
                strTypeCaption = "PE - Power Panel"
            Case PanelTypes.Modular_Power_Panel
                setBasePanelType()
                strTypeCaption = "PM - Modular Power Panel"
            Case PanelTypes.Super_Panel
                setBasePanelType()
                strTypeCaption = "PX - Super Panel"
            Case PanelTypes.Door_Panel
                Outsidepanel(0).BackgroundImage = My.Resources.DoorOut
                Insidepanel(0).BackgroundImage = My.Resources.DoorIn
                OutsidePanel_raceway.Visible = False
                InsidePanel_raceway.Visible = False
                lblDoorSwing.Visible = True

                strTypeCaption = "Door Panel"
            Case PanelTypes.AddOn
                strTypeCaption = "AddOn" 'AddOn Panel
            Case PanelTypes.AddOn_LayIn
                strTypeCaption = "AddOn-LayIn" 'Layin Panel
            Case PanelTypes.AddOn_PE42
                strTypeCaption = "AddOn-PE42" 'PE42 Power Panel
            Case Else
                strTypeCaption = "" 'No panel 
                'set it to blank
        End Select

        setBasePanelTypeCaption = strTypeCaption

    End Function

    'Procedure that assigns the frame images to the panel select boxes.
    Private Sub ClearExFrameImage()
        'This will set the outline of the selecting boxes to the looked 
        'of the base frames.

        'Modular Panels
        Ex_MPBaseFrame(0).Image = My.Resources.Power_Basics36
        ' Only the even Modular selectors (0, 2, 4, 6) are reset here.
        Ex_MPBaseFrame(2).Image = My.Resources.Power_Basics51
        Ex_MPBaseFrame(4).Image = My.Resources.Power_Basics_M66
        Ex_MPBaseFrame(6).Image = My.Resources.Power_Basics_M81

        'Power Panels
        Ex_PBaseFrame(0).Image = My.Resources.Power_Basics36
        Ex_PBaseFrame(1).Image = My.Resources.Power_Basics42
        Ex_PBaseFrame(2).Image = My.Resources.Power_Basics51
        Ex_PBaseFrame(3).Image = My.Resources.Power_Basics60
        Ex_PBaseFrame(4).Image = My.Resources.Power_Basics66
        Ex_PBaseFrame(5).Image = My.Resources.Power_Basics72
        Ex_PBaseFrame(6).Image = My.Resources.Power_Basics81

        'AddOn Panels
        Ex_AddFrame(0).Image = My.Resources.Add_On_6
        ' The LayIn selector (2) uses the 15-high add-on image, and selectors 3 and 4 are the PE42
        ' add-on pair.
        Ex_AddFrame(1).Image = My.Resources.Add_On_15
        Ex_AddFrame(2).Image = My.Resources.Add_On_15
        'This is for AddOn and PE42.  This panel is different.
        Ex_AddFrame(3).Image = My.Resources.Add_On_6
        Ex_AddFrame(4).Image = My.Resources.Add_On_15

        'Super Panel
        Ex_BaseFrame_S_0.Image = My.Resources.Power_Basics36
        Ex_BaseFrame_S_2.Image = My.Resources.Power_Basics51
        Ex_BaseFrame_S_4.Image = My.Resources.Power_Basics_M66
        Ex_BaseFrame_S_6.Image = My.Resources.Power_Basics_M81

        'Door Panels
        Ex_Door.Image = My.Resources.door_81

    End Sub
    ''' <summary>
    ''' Marks one selector box as chosen by swapping in the "_1" variant of its image. The box is
    ''' picked by type and by the relevant frame height. Heights with no case here leave every image
    ''' unchanged.
    ''' </summary>
    Private Sub SetExFrameImage(ByVal pnlType As PanelTypes)
        'In this procedure, the Image for the Type Panel
        'is loaded.  We use the height to get the right
        'image from the resource file.
        'This will give the illusion that a Frame was placed.

        'This is if the panel is the Modular.
        If pnlType = PanelTypes.Modular_Power_Panel Then

            'Set the Modular Panel FRAME IMAGE BY HEIGHT.
            Select Case cPanel(0).pHeight
                ' The base height decides which Modular selector changes. ClearExFrameImage resets
                ' only the even-numbered ones.
                Case PanelHeights.PH_36
                    Ex_MPBaseFrame(0).Image = My.Resources.Power_Basics36_1
                Case PanelHeights.PH_42
                    Ex_MPBaseFrame(1).Image = My.Resources.Power_Basics42_1
                Case PanelHeights.PH_51
                    Ex_MPBaseFrame(2).Image = My.Resources.Power_Basics51_1
                Case PanelHeights.PH_66
                    Ex_MPBaseFrame(4).Image = My.Resources.Power_Basics_M66_1
                Case PanelHeights.PH_81
                    Ex_MPBaseFrame(6).Image = My.Resources.Power_Basics_M81_1

            End Select

            'This is if the panel is the Super.
        ElseIf pnlType = PanelTypes.Super_Panel Then
            'Set the Super Panel FRAME IMAGE BY HEIGHT.
            Select Case cPanel(0).pHeight
                ' Super panels have no 42 case, so a 42-high Super base changes no selector.
                Case PanelHeights.PH_36
                    Ex_BaseFrame_S_0.Image = My.Resources.Power_Basics36_1
                Case PanelHeights.PH_51
                    Ex_BaseFrame_S_2.Image = My.Resources.Power_Basics51_1
                Case PanelHeights.PH_66
                    Ex_BaseFrame_S_4.Image = My.Resources.Power_Basics_M66_1
                Case PanelHeights.PH_81
                    Ex_BaseFrame_S_6.Image = My.Resources.Power_Basics_M81_1
            End Select

        ElseIf pnlType = PanelTypes.Power_Panel Then

            'Set the Power Panel FRAME IMAGE BY HEIGHT.
            Select Case cPanel(0).pHeight
                Case PanelHeights.PH_36
                    Ex_PBaseFrame(0).Image = My.Resources.Power_Basics36_1
                Case PanelHeights.PH_42
                    Ex_PBaseFrame(1).Image = My.Resources.Power_Basics42_1
                Case PanelHeights.PH_51
                    Ex_PBaseFrame(2).Image = My.Resources.Power_Basics51_1
                Case PanelHeights.PH_60
                    Ex_PBaseFrame(3).Image = My.Resources.Power_Basics60_1
                Case PanelHeights.PH_66
                    Ex_PBaseFrame(4).Image = My.Resources.Power_Basics66_1
                Case PanelHeights.PH_72
                    Ex_PBaseFrame(5).Image = My.Resources.Power_Basics72_1
                Case PanelHeights.PH_81
                    Ex_PBaseFrame(6).Image = My.Resources.Power_Basics81_1
            End Select

        ElseIf pnlType = PanelTypes.Door_Panel Then

            'Set the Door Panel FRAME IMAGE.
            Ex_Door.Image = My.Resources.door_81_1

        ElseIf pnlType = PanelTypes.AddOn Then

            'Set the AddON Panel FRAME IMAGE BY HEIGHT.
            Select Case cPanel(cPanel(0).StackOnCount).pHeight
                ' Add-on heights are read from the cPanel slot whose index is
                ' cPanel(0).StackOnCount. That slot must already hold the new add-on's height.
                Case PanelHeights.PH_6
                    Ex_AddFrame(0).Image = My.Resources.Add_On_6_1
                Case PanelHeights.PH_15
                    Ex_AddFrame(1).Image = My.Resources.Add_On_15_1
            End Select

        ElseIf pnlType = PanelTypes.AddOn_LayIn Then

            ' The LayIn add-on has one selector, so its height is not checked.
            Ex_AddFrame(2).Image = My.Resources.Add_On_15_1

        ElseIf pnlType = PanelTypes.AddOn_PE42 Then

            Select Case cPanel(cPanel(0).StackOnCount).pHeight
                Case PanelHeights.PH_6
                    Ex_AddFrame(3).Image = My.Resources.Add_On_6_1
                Case PanelHeights.PH_15
                    Ex_AddFrame(4).Image = My.Resources.Add_On_15_1
            End Select

        End If

    End Sub
    ''' <summary>
    ''' Sizes and positions the frame at slot index to PnlHeight pixels and stacks it on the frame
    ''' below. It redraws the raceway marks, updates the height labels and cPanel(0).pHeightTotal,
    ''' and grows pnlType upward from a fixed bottom edge. It then recomputes panelTop and the tile
    ''' levels. PnlHeight is used directly as a pixel count throughout.
    ''' </summary>
    Private Sub SetPanelFrameHeights(ByVal index As Integer, ByVal PnlHeight As PanelHeights)

        'This Procedure, sets the Frame Height, which in turn
        'is drawn on Screen.  This also sets the new location
        'item that stacks on to the pnlDesign Panel.
        'The way all things stack on is by having a pnlType Panel.
        'this panel is the entire base and stack ons. 
        'When a new Item is to be displayed, it is not painted on or draw but
        'stacked on the previous item, in this case the bottom of the
        'pnlType Panel.  That way any attation to move or switch items
        'in this panel, can be easily done, if to much traffic.

        'This order is what sets the order of the Outisde And Inside
        'Panels on the Scree.  Basically the Base Frame is ALWAYS[0].
        'This is the bottom of the Stack.  If 2 or more Outside Panels
        'are on Scrren, each Panel is orderd by height, with the tallest on top.
        'This is the Order they stack on top of the base.
        'So If I have a 42 and this MP [ Power_Basics66 ], [ Power_Basics42 ] 
        'is on top of [ Power_Basics66 ], and on top of the Base frame.
        'This is a easy way to keep track of related panls.

        Dim frameHeight As Integer              'Frame Height
        Dim pnlmPos As AnchorStyles             'Frame AboverPosition
        Dim pnlTop As Integer
        Dim pnlLeft As Integer
        Dim i As Integer

        'This will set the Panel Visible
        cPanel(index).Visible = True
        'This will set the FrameFrame Visible
        pnlType.Visible = True
        ' For door and typeless panels this simplifies to raceway Top + raceway Height, so the
        ' frame sits below the raceway strip. Other types use raceway Top alone. Example: Top 300
        ' and Height 20 give 320 or 300.
        If cPanel(0).Type = PanelTypes.Door_Panel Then
            frameHeight = pnlType.Height + OutsidePanel_raceway.Height _
                       - (pnlType.Height - OutsidePanel_raceway.Top)
            'Again, if the panel is undefined, then add the Raceway Height to the Total Panel Height
        ElseIf cPanel(0).Type = PanelTypes.PT_None Then
            'Set the whole Panel Height
            frameHeight = pnlType.Height + OutsidePanel_raceway.Height _
                 - (pnlType.Height - OutsidePanel_raceway.Top)
        Else
            'Set Panel Hieght
            frameHeight = pnlType.Height _
                        - (pnlType.Height - OutsidePanel_raceway.Top)
        End If


        'Sets the new Panel HEIGHT and Top location
        pnlTop = frameHeight - PnlHeight
        'If the panel is undefined, do the following
        If cPanel(0).Type = PanelTypes.PT_None Then
            ' For a typeless panel slot 1 is the base, so only slots 2 and up sit on a previous
            ' frame.
            If index > 1 Then
                pnlTop = Outsidepanel(index - 1).Top - PnlHeight
            End If
        Else
            'other wise
            If index > 0 Then
                ' Each add-on's top is the previous outside frame's top minus its own height, so
                ' it sits directly on the frame below. The previous slot must already be
                ' positioned.
                pnlTop = Outsidepanel(index - 1).Top - PnlHeight
            End If
        End If

        'This Enables the CPanel sub menu under Tile Menu while
        'in DESIGN mode, granted a panel has been inserted.
        mnuCPanel.Enabled = cPanel(0).Visible
        mnuPanelOptions.Enabled = cPanel(0).Visible

        'These sets the Inside and Outside Panel Height.
        Insidepanel(index).Height = PnlHeight
        Insidepanel(index).Top = pnlTop
        Outsidepanel(index).Height = PnlHeight
        Outsidepanel(index).Top = pnlTop

        'If the panel the Door Panel, then don't do the following.
        If cPanel(0).Type <> PanelTypes.Door_Panel Then
            'These next sets will draw the exit/Entrance line on the OutsidePanel.
            lblOutMark3.Top = Outsidepanel(0).Height - 78
            ' These offsets from the base frame's bottom are the same 78 and 96 that
            ' SetupPanelLevel uses for tile levels 1 and 2, so the marks line up with those
            ' levels.
            lblInMark3.Top = lblOutMark3.Top
            lblOutMark2.Top = Outsidepanel(0).Height - 96
            lblInMark2.Top = lblOutMark2.Top
            lblOutMark3.Visible = True
            lblOutMark2.Visible = True
            lblInMark3.Visible = True
            lblInMark2.Visible = True
            OutsideR.Visible = True
            InsideR.Visible = True
        Else
            lblOutMark3.Visible = False
            lblOutMark2.Visible = False
            lblInMark3.Visible = False
            lblInMark2.Visible = False
            OutsideR.Visible = False
            InsideR.Visible = False
        End If
        'If Modular or Super panel, then draw these marks.
        If cPanel(0).Type = PanelTypes.Modular_Power_Panel Or _
       cPanel(0).Type = PanelTypes.Super_Panel Then
            lblOutMark0.Visible = True
            lblInMark0.Visible = True

            lblOutMark1.Visible = True
            lblInMark1.Visible = True
            ' Modular and Super frames add marks at 141 and 186, 45 pixels apart. They match the
            ' fixed 45-pixel bands in SetupPanelLevel.
            lblOutMark1.Top = Outsidepanel(0).Height - 141
            lblInMark1.Top = lblOutMark1.Top
            lblOutMark0.Top = Outsidepanel(0).Height - 186
            lblInMark0.Top = lblOutMark0.Top
        Else
            lblOutMark0.Visible = False
            lblInMark0.Visible = False
            lblOutMark1.Visible = False
            lblInMark1.Visible = False
        End If


        'Set the InSideRaceway to the same Left as the BaseFrame
        If PnlHeight <> PanelHeights.PH_0 Then
            'This sets the left axis to the same as the base frame
            Insidepanel(index).Left = Insidepanel(0).Left
            ' Only frames with a non-zero height are aligned to the base's left edge and made
            ' transparent.
            Outsidepanel(index).Left = Outsidepanel(0).Left
            Insidepanel(index).BackColor = Color.Transparent
            Outsidepanel(index).BackColor = Color.Transparent
        End If

        'This will set the location and dimensionsvisible 
        Insidepanel(index).Visible = True
        Outsidepanel(index).Visible = True
        'This displays the Height of the Panel itself in lables.
        If cPanel(0).Type <> PanelTypes.PT_None Then
            lblBaseHeight.Text = cPanel(0).pHeightSTR
        End If
        'I need this in the initialization of PanelBuilder.
        lblBaseHeight.Text = cPanel(0).pHeightSTR

        ' The total is the numeric sum of the add-on and base label texts. pHeightTotal is then
        ' parsed back from that text, so the labels must hold numbers.
        lblAddOnHeight.Text = cPanel(0).Find_TotalHeight_StackOnsSTR()
        lblTotalHeight.Text = ConvertStrToInt(lblAddOnHeight.Text) + _
                              ConvertStrToInt(lblBaseHeight.Text)


        'This sets the height property of the Base Frame to the whole panel.
        cPanel(0).pHeightTotal = ConvertPanelHeight_STR_PH(lblTotalHeight.Text)
        'Set the type Description
        cboTypes.Text = strPanelTypeName


        'This is code just to ANCHOR EVERYTHING ALL AROUND THE BASE FRAME.
        pnlmPos = AnchorStyles.Bottom Or AnchorStyles.Left

        ' Anchoring to bottom-left keeps every frame and its side label at a fixed distance from
        ' pnlType's bottom when pnlType is resized below. All five slots are set, including hidden
        ' ones.
        For i = 0 To 4
            Outsidepanel(i).Anchor = pnlmPos
            Insidepanel(i).Anchor = pnlmPos
            ' Side labels follow their frame's top and visibility, so hidden frames also hide
            ' their label.
            pnlLabel(i).Top = Outsidepanel(i).Top
            pnlLabel(i).Visible = Outsidepanel(i).Visible
            pnlLabel(i).Anchor = pnlmPos

        Next

        '*****The Following Code Sets the PNLTYPE as it's Height and Position on the pnlDesign.
        'This Panel is the major panel to all the items that are being placed upon it.  
        'Think of this panel as the the containor, 8 1/2 x 11, and Base Frame is a Pic that took
        'up the whole page.  You can create as many Pics you  want on the page (pnlDesign), as long
        'as there's room on the page. 

        'Set Height and Top Location
        pnlLeft = pnlType.Height + pnlType.Top
        'Do for non Typeless Panels:
        If cPanel(0).Type = PanelTypes.PT_None Then
            'If the first Panel (Base) then add the IF statment
            'than the Base Panel will stack up from the bottom
            'To the bottom of the pnlType. 
            If index <= 1 Then
                'to the Bottom of the pnlType.
                'Set the new top
                pnlTop = pnlLeft - PnlHeight _
                         - (OutsidePanel_raceway.Height _
                         + pnlTopTrim.Height + pnlSideLabel.Height + 1)
                'Set the the pnltype Height
                pnlType.Height = PnlHeight + (OutsidePanel_raceway.Height _
                                 + pnlTopTrim.Height + pnlSideLabel.Height + 1)
            Else
                'Set the new panel top
                pnlTop = pnlLeft - pnlType.Height - PnlHeight
                'Set the the pnltype Height
                pnlType.Height = pnlType.Height + PnlHeight
            End If
        Else
            'This is the Starting Point of the BOTTOM or Bases PANEL FRAME
            If index = 0 Then
                'to the Bottom of the pnlType.
                'Set the new top
                pnlTop = pnlLeft - PnlHeight - 45
                'Set the the pnltype Height
                pnlType.Height = PnlHeight + 45
            Else
                'Set the new panel top
                pnlTop = pnlLeft - pnlType.Height - PnlHeight
                'Set the the pnltype Height
                pnlType.Height = pnlType.Height + PnlHeight
            End If

        End If

        'Create the new panel Top.
        pnlType.Top = pnlTop
        ' pnlType.Top must be final before this line. SetupPanelLevel reads panelTop to turn frame
        ' positions into form coordinates.
        panelTop = pnlDesign.Top + pnlGroup.Top + pnlType.Top
        ' ****** This procedure is the calculation for calculating the tile heights.
        'This is all used in determining what Tile will fit on the panel.  
        ' ******
        SetupPanelLevel()

        'This level of code uses a global variable, just because I don't know how else
        'to do it.  I need this information for later.

        newType = True

        'If this panel is not visible, then set topTrim to N so nothing will show 
        If cPanel(0).Visible = False Then
            ' Without a visible base there is nothing to hang a top trim on, so it is set to N.
            cPanel(0).TopTrim = TopTrims.N
        End If

        'Paints the Design PANEL
        pnlDesign.Refresh()

    End Sub

    'This procedure gets rid of the Partnumber list in the PN pnlList.
    Private Sub ClearPartnumberList()
        ' The list is cleared only when it has items. The result is the same as an unconditional
        ' clear.
        With lstPanelPartnumber
            If .Items.Count > 0 Then .Items.Clear()
        End With
    End Sub

    'This procedure sets up the Tool Tip for the Design screens
    Private Sub SetToolTips(ByVal sender As Object, ByVal text As String, Optional ByVal title As String = "", Optional ByVal ico As ToolTipIcon = ToolTipIcon.None)
        ' ToolTipTitle and ToolTipIcon belong to the single ToolTip component, so they apply to
        ' every control using it, not just sender.
        With ToolTip
            .ToolTipTitle = title
            .ToolTipIcon = ico
            .SetToolTip(sender, text)

            ' The tip text is also copied to the status strip with the default icon.
            Status_Text_Icon(text)
        End With
    End Sub


    ''' <summary>
    ''' Adds one parts list line for cPanel(listCount), labelled "Base" for slot 0 and "Add-On" for
    ''' any other slot. It then calls AssignPanelPartnumber for the same slot. The slot's PartNumber
    ''' must already be set.
    ''' </summary>
    Private Sub SetListPanelPartnumber(ByVal listCount As Integer, ByVal PN As String)

        'This will add Base of Add-on and the Partnumber on to the 
        'Parts list.  Before I didn't add the Word BASE and then 
        'the Partnumber next, so it got confusing.
        If listCount = 0 Then
            lstPanelPartnumber.Items.Add("Base: " & cPanel(listCount).PartNumber)
        Else
            lstPanelPartnumber.Items.Add("Add-On: " & cPanel(listCount).PartNumber)
        End If

        'Displays the Partnumber
        AssignPanelPartnumber(listCount)

    End Sub

#End Region

End Class 'CLASS frmPanelBuilder
