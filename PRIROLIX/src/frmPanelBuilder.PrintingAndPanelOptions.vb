Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' The option markers are hidden, the panel is captured, the capture is scaled by the string
    ''' "0.85", and the markers are shown again. The capture must stay between the two marker calls,
    ''' or the markers appear in the picture.
    ''' </summary>
    Private Sub PicturePanelType()

        Call ShowOptionCheckMarkers(False)

        ' Lets the pending repaint of the hidden markers run, so the capture does not still show
        ' them.
        Application.DoEvents()

        bmpPanelType = cCopy.GetFormImage(Me.pnlType)

        bmpPanelType = ResizedBitmap("0.85", bmpPanelType)

        Call ShowOptionCheckMarkers(True)

    End Sub
    ''' <summary>
    ''' On Error Resume Next means a failed capture or save is skipped silently, and the caller
    ''' never sees an exception.
    ''' </summary>
    Private Sub SavePanelBMP(ByVal filePath As String)

        On Error Resume Next

        Dim myFormat As System.Drawing.Imaging.ImageFormat

        myFormat = System.Drawing.Imaging.ImageFormat.Jpeg

        Call PicturePanelType()

        Dim fullFilename As String

        ' The extension is the format's name, so a filePath of "Panel1" is saved as "Panel1.Jpeg".
        fullFilename = filePath & "." & myFormat.ToString
        bmpPanelType.Save(fullFilename.Replace("\"c, IO.Path.DirectorySeparatorChar), myFormat)


    End Sub
    ''' <summary>
    ''' A False argument hides the option markers and True shows them. Only markers for placed
    ''' tiles, visible outside panels and a top trim other than N are touched; all others keep their
    ''' current visibility.
    ''' </summary>
    Private Sub ShowOptionCheckMarkers(ByVal bShow As Boolean)

        Dim Index As Integer

        For Index = 0 To 14
            If cTile(Index).Placed Then
                cTile(Index).picOption.Visible = bShow
            End If
        Next Index

        For Index = 0 To 4
            If Outsidepanel(Index).Visible Then
                outsidePic(Index).Visible = bShow
            End If
        Next Index

        If cPanel(0).TopTrim <> cTSTPanel.TopTrims.N Then
            Me.picTopTrimOption.Visible = bShow
        End If

    End Sub
    ''' <summary>
    ''' The panel counts as complete when the summed heights of the placed tiles reach a target
    ''' worked out from the total height label. For example, a non-door panel 42 high has a target
    ''' of (42 - 6) * 2 = 72, so tiles summing to 60 give False and tiles summing to 72 give True.
    ''' </summary>
    Private Function CheckIfPanelComplete() As Boolean

        Dim Index As Integer
        Dim sngPanelHeight As Integer = CInt(Me.lblTotalHeight.Text)
        Dim sngDoorPanelCompleteTile As Integer
        Dim sngTotalTileHeight As Integer
        Dim sngPanelCompleteTile As Integer

        ' A door panel whose Outsidepanel(1) is hidden gets a target of zero. The tile loop is
        ' then skipped and 0 < 0 is false, so the result is True.
        If cPanel(0).Type = cTSTPanel.PanelTypes.Door_Panel Then
            If Me.Outsidepanel(1).Visible = False Then
                sngPanelCompleteTile = 0
            Else
                sngPanelCompleteTile = (sngPanelHeight - 81) * 2
            End If
        Else
            sngPanelCompleteTile = (sngPanelHeight - 6) * 2
        End If

        If sngPanelCompleteTile <> 0 Then
            For Index = 0 To 14
                If cTile(Index).Placed Then
                    ' Each placed tile's height enum is turned into its string form and then
                    ' parsed as an Integer before being added to the running sum.
                    sngTotalTileHeight = sngTotalTileHeight + CInt(ConvertTileHeight_TH_STR(CType(cTile(Index).Height, TSTPAD.TileHeights)))
                End If
            Next Index
        End If

        If sngTotalTileHeight < sngPanelCompleteTile Then
            CheckIfPanelComplete = False
        Else
            CheckIfPanelComplete = True
        End If

    End Function
    ''' <summary>
    ''' Saving is delegated to SaveFiles, passing False.
    ''' </summary>
    Private Sub btnSaveType_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSaveType.Click

        Call SaveFiles(False)

    End Sub
    ''' <summary>
    ''' Builds PanelOptionPreview(m) as a flat list of items: first the top trim, then visible
    ''' outside panels 0 to 4, then placed tiles that are not back tiles. Each item gets a part
    ''' number, a side, an index level and three parallel newline-joined lists of option codes (OC),
    ''' descriptions (OD) and OLs values (UL).
    ''' </summary>
    Private Sub SetupPanelOptionStructure(ByVal m As Integer)

        Dim Index As Integer
        Dim Level_Index As Integer
        ' Starts at -1 and is raised before each item is added, so the first item lands at 0 and
        ' the final value is the last used index.
        Dim Item_Index As Integer = -1
        Dim StartPosition As Integer
        Dim EndPosition As Integer
        Dim PrintIndex As Integer
        Dim PrintLevelIndex As Integer
        Dim PrintItemIndex As Integer
        Dim LevelMax As Integer

        'do the top trim option first
        If cPanel(0).TopTrim_Gtable_Counter > 0 And cPanel(0).TopTrim <> cTSTPanel.TopTrims.N Then

            Item_Index = Item_Index + 1

            ' ReDim Preserve keeps the entries already built for earlier panel types. Each of the
            ' six item arrays then grows by one so that they stay the same length.
            ReDim Preserve PanelOptionPreview(m)

            ReDim Preserve PanelOptionPreview(m).PN(Item_Index)
            ReDim Preserve PanelOptionPreview(m).OC(Item_Index)
            ReDim Preserve PanelOptionPreview(m).OD(Item_Index)
            ReDim Preserve PanelOptionPreview(m).UL(Item_Index)
            ReDim Preserve PanelOptionPreview(m).Side(Item_Index)
            ReDim Preserve PanelOptionPreview(m).IndexLevel(Item_Index)

            PrintIndex = m

            PanelOptionPreview(PrintIndex).PN(Item_Index) = cPanel(0).TopTrimPartnumber
            PanelOptionPreview(PrintIndex).Side(Item_Index) = " "
            PanelOptionPreview(PrintIndex).IndexLevel(Item_Index) = 10

            StartPosition = 1
            EndPosition = cPanel(0).TopTrim_Gtable_Counter

            ' Walks levels 1 to the level counter, and within each level entries 1 to that level's
            ' count. Each value is appended after a newline, so codes "A" then "B" give "A"
            ' followed by a newline and "B".
            For Level_Index = StartPosition To EndPosition
                StartPosition = 1
                LevelMax = cPanel(0).TopTrimON_Level(Level_Index)
                For Index = StartPosition To LevelMax

                    If PanelOptionPreview(PrintIndex).OC(Item_Index) = "" Then
                        PanelOptionPreview(PrintIndex).OC(Item_Index) = cPanel(0).TopTrimOption.ONs(Level_Index, Index)
                    Else
                        PanelOptionPreview(PrintIndex).OC(Item_Index) = PanelOptionPreview(PrintIndex).OC(Item_Index) & Environment.NewLine & cPanel(0).TopTrimOption.ONs(Level_Index, Index)
                    End If

                    If PanelOptionPreview(PrintIndex).OD(Item_Index) = "" Then
                        PanelOptionPreview(PrintIndex).OD(Item_Index) = cPanel(0).TopTrimOption.ODs(Level_Index, Index)
                    Else
                        PanelOptionPreview(PrintIndex).OD(Item_Index) = PanelOptionPreview(PrintIndex).OD(Item_Index) & Environment.NewLine & cPanel(0).TopTrimOption.ODs(Level_Index, Index)
                    End If

                    If PanelOptionPreview(PrintIndex).UL(Item_Index) = "" Then
                        PanelOptionPreview(PrintIndex).UL(Item_Index) = cPanel(0).TopTrimOption.OLs(Level_Index, Index)
                    Else
                        PanelOptionPreview(PrintIndex).UL(Item_Index) = PanelOptionPreview(PrintIndex).UL(Item_Index) & Environment.NewLine & cPanel(0).TopTrimOption.OLs(Level_Index, Index)
                    End If

                Next Index
            Next Level_Index
        End If
        'outside panel option


        For PrintLevelIndex = 0 To 4

            ' Outside panels are listed only when visible and when they have option levels. Their
            ' index level is PrintLevelIndex + 6, which gives 6 to 10 for panels 0 to 4.
            If cPanel(PrintLevelIndex).Visible AndAlso cPanel(PrintLevelIndex).GTable_Counter > 0 Then

                Item_Index = Item_Index + 1

                ReDim Preserve PanelOptionPreview(m)

                ReDim Preserve PanelOptionPreview(m).PN(Item_Index)
                ReDim Preserve PanelOptionPreview(m).OC(Item_Index)
                ReDim Preserve PanelOptionPreview(m).OD(Item_Index)
                ReDim Preserve PanelOptionPreview(m).UL(Item_Index)
                ReDim Preserve PanelOptionPreview(m).Side(Item_Index)
                ReDim Preserve PanelOptionPreview(m).IndexLevel(Item_Index)

                PrintItemIndex = m

                PanelOptionPreview(PrintItemIndex).PN(Item_Index) = cPanel(PrintLevelIndex).PartNumber
                PanelOptionPreview(PrintItemIndex).Side(Item_Index) = " "
                PanelOptionPreview(PrintItemIndex).IndexLevel(Item_Index) = PrintLevelIndex + 6

                StartPosition = 1
                EndPosition = cPanel(PrintLevelIndex).GTable_Counter

                For Level_Index = StartPosition To EndPosition
                    StartPosition = 1
                    LevelMax = cPanel(PrintLevelIndex).FrameON_Level(Level_Index)
                    For Index = StartPosition To LevelMax

                        ' Entries with an empty option code are skipped as a whole, so their
                        ' description and OLs value are dropped too, and OC, OD and UL stay
                        ' aligned line for line. The top-trim and tile loops do not apply this
                        ' filter.
                        If cPanel(PrintLevelIndex).sifdata.ONs(Level_Index, Index) <> "" Then

                            If PanelOptionPreview(PrintItemIndex).OC(Item_Index) = "" Then
                                PanelOptionPreview(PrintItemIndex).OC(Item_Index) = cPanel(PrintLevelIndex).sifdata.ONs(Level_Index, Index)
                            Else
                                PanelOptionPreview(PrintItemIndex).OC(Item_Index) = PanelOptionPreview(PrintItemIndex).OC(Item_Index) & Environment.NewLine & cPanel(PrintLevelIndex).sifdata.ONs(Level_Index, Index)
                            End If

                            If PanelOptionPreview(PrintItemIndex).OD(Item_Index) = "" Then
                                PanelOptionPreview(PrintItemIndex).OD(Item_Index) = cPanel(PrintLevelIndex).sifdata.ODs(Level_Index, Index)
                            Else
                                PanelOptionPreview(PrintItemIndex).OD(Item_Index) = PanelOptionPreview(PrintItemIndex).OD(Item_Index) & Environment.NewLine & cPanel(PrintLevelIndex).sifdata.ODs(Level_Index, Index)
                            End If

                            If PanelOptionPreview(PrintItemIndex).UL(Item_Index) = "" Then
                                PanelOptionPreview(PrintItemIndex).UL(Item_Index) = cPanel(PrintLevelIndex).sifdata.OLs(Level_Index, Index)
                            Else
                                PanelOptionPreview(PrintItemIndex).UL(Item_Index) = PanelOptionPreview(PrintItemIndex).UL(Item_Index) & Environment.NewLine & cPanel(PrintLevelIndex).sifdata.OLs(Level_Index, Index)
                            End If
                        End If
                    Next Index
                Next Level_Index
            End If
        Next PrintLevelIndex

        'inside panel options

        For PrintLevelIndex = 0 To 14

            With cTile(PrintLevelIndex)
                ' The three back tile types never produce an item, even when placed and carrying
                ' option levels.
                If .Placed AndAlso (.Type <> TSTPAD.TileTypes.Open_Back And .Type <> TSTPAD.TileTypes.Glazed_Back And .Type <> TSTPAD.TileTypes.Architectural_Glazed_Back) Then

                    If .GTable_Counter > 0 Then

                        Item_Index = Item_Index + 1

                        ReDim Preserve PanelOptionPreview(m)

                        ReDim Preserve PanelOptionPreview(m).PN(Item_Index)
                        ReDim Preserve PanelOptionPreview(m).OC(Item_Index)
                        ReDim Preserve PanelOptionPreview(m).OD(Item_Index)
                        ReDim Preserve PanelOptionPreview(m).UL(Item_Index)
                        ReDim Preserve PanelOptionPreview(m).Side(Item_Index)
                        ReDim Preserve PanelOptionPreview(m).IndexLevel(Item_Index)

                        PanelOptionPreview(m).PN(Item_Index) = cTile(PrintLevelIndex).PartNumber
                        ' Tiles get a real side from their panel location and use their vertical
                        ' position as the index level, unlike panels and the trim, which get a
                        ' blank side.
                        PanelOptionPreview(m).Side(Item_Index) = ConvertTileLocation_Str(cTile(PrintLevelIndex).PanelLocation)
                        PanelOptionPreview(m).IndexLevel(Item_Index) = cTile(PrintLevelIndex).VeritcalPosition

                        StartPosition = 1
                        EndPosition = .GTable_Counter

                        For Level_Index = StartPosition To EndPosition
                            StartPosition = 1
                            For Index = StartPosition To .TileON_Level(Level_Index)
                                If PanelOptionPreview(m).OC(Item_Index) = "" Then
                                    PanelOptionPreview(m).OC(Item_Index) = .sifData.ONs(Level_Index, Index)
                                Else
                                    PanelOptionPreview(m).OC(Item_Index) = PanelOptionPreview(m).OC(Item_Index) & Environment.NewLine & .sifData.ONs(Level_Index, Index)
                                End If

                                If PanelOptionPreview(m).OD(Item_Index) = "" Then
                                    PanelOptionPreview(m).OD(Item_Index) = .sifData.ODs(Level_Index, Index)
                                Else
                                    PanelOptionPreview(m).OD(Item_Index) = PanelOptionPreview(m).OD(Item_Index) & Environment.NewLine & .sifData.ODs(Level_Index, Index)
                                End If

                                If PanelOptionPreview(m).UL(Item_Index) = "" Then
                                    PanelOptionPreview(m).UL(Item_Index) = .sifData.OLs(Level_Index, Index)
                                Else
                                    PanelOptionPreview(m).UL(Item_Index) = PanelOptionPreview(m).UL(Item_Index) & Environment.NewLine & .sifData.OLs(Level_Index, Index)
                                End If
                            Next Index
                        Next Level_Index
                    End If
                End If
            End With
        Next PrintLevelIndex

        ' Stores the last item index rather than the number of items, so three items give 2.
        ReDim Preserve PanelOptionPreview(m)
        PanelOptionPreview(m).ItemCount = Item_Index

    End Sub
    Private Sub DoPrint()


        Dim frmSelect As New frmPrintSelection

        frmSelect.ShowDialog()
        ' Activated prints the selection; Mono raises it only under a window manager
        If bPrint Then OnActivated(EventArgs.Empty)

    End Sub
    ''' <summary>
    ''' Runs only when panel 0 or panel 1 is visible. It marks just the current panel type in a
    ''' list-sized SelectedTypes array and hands that array to SetPrintVariables.
    ''' </summary>
    Private Sub DoPrintPreview()

        If cPanel(0).Visible Or cPanel(1).Visible Then
            If newType = True Then
                MsgBox("To print preview, You must save this panel type.", MsgBoxStyle.Information, "ProjectPanel for Selrilia - Transit")

                Exit Sub
            Else
                ' Unmatched entries stay Nothing. VB treats Nothing as equal to "", so
                ' SetPrintVariables skips them.
                ReDim SelectedTypes(lstTypesList.Items.Count - 1)
                Dim Index As Integer

                Dim CurrentPanelType As String = strPanelTypeName & ".pty"

                For Index = 0 To lstTypesList.Items.Count - 1

                    If CurrentPanelType = CStr(lstTypesList.Items.Item(Index)) Then

                        SelectedTypes(Index) = CurrentPanelType

                        Exit For

                    End If

                Next Index
                ' Exactly one type is selected, so the preview arrays in SetPrintVariables are
                ' sized for one panel type.
                SelectedListIndex = 1

                Application.DoEvents()

                Call SetPrintVariables(lstTypesList.Items.Count - 1, SelectedTypes)

            End If
        End If

    End Sub
    ''' <summary>
    ''' Despite the name, this returns positions rather than colours: each placed tile's Top minus
    ''' 40. Tiles not on the inside go before the "|" and inside tiles go after it. For example,
    ''' outside tiles at Top 100 and 160 with an inside tile at Top 50 give "60,120|10".
    ''' </summary>
    Private Function ColorTextLabelTop() As String

        Dim TopLabelText As String
        Dim topIndex As Integer
        Dim bottomIndex As Integer
        Dim outsideIndex As Integer
        Dim bTopColor() As Integer
        Dim bBottomColor() As Integer
        Dim sTopColor As String
        Dim sBottomColor As String

        ReDim bBottomColor(14)
        ReDim bTopColor(14)

        sTopColor = ""
        sBottomColor = ""

        For topIndex = 0 To 14
            If cTile(topIndex).Placed Then
                If cTile(topIndex).PanelLocation = TSTPAD.PanelLocations.PanelInside Then
                    ' Inside tiles are collected in bTopColor and end up after the bar, whatever
                    ' the array names suggest.
                    bTopColor(bottomIndex) = cTile(topIndex).Top - 40

                    If sBottomColor = "" Then
                        sBottomColor = CStr(bTopColor(bottomIndex))
                    Else
                        sBottomColor = sBottomColor & "," & CStr(bTopColor(bottomIndex))
                    End If
                    bottomIndex += 1
                Else
                    bBottomColor(outsideIndex) = cTile(topIndex).Top - 40
                    If sTopColor = "" Then
                        sTopColor = CStr(bBottomColor(outsideIndex))
                    Else
                        sTopColor = sTopColor & "," & CStr(bBottomColor(outsideIndex))
                    End If
                    outsideIndex += 1
                End If
            End If
        Next topIndex

        TopLabelText = sTopColor & "|" & sBottomColor
        Return TopLabelText

    End Function
    ''' <summary>
    ''' Joins the colour or type label of every placed tile in the same layout as ColorTextLabelTop:
    ''' outside tiles, then "|", then inside tiles. For example, an outside Glazed and Wood tile
    ''' with an inside Open tile give "GLZD,WOOD|OPEN". Tiles at any other location are left out.
    ''' </summary>
    Private Function ColorTextLabel() As String

        Dim TopLabelText As String
        Dim topIndex As Integer
        Dim bottomIndex As Integer
        Dim outsideIndex As Integer
        Dim bTopColor(14) As String
        Dim sTopColor As String
        Dim bBottomColor(14) As String
        Dim sBottomColor As String


        sTopColor = ""
        sBottomColor = ""

        For topIndex = 0 To 14
            If cTile(topIndex).Placed Then
                If cTile(topIndex).PanelLocation = TSTPAD.PanelLocations.PanelInside Then
                    bTopColor(bottomIndex) = FindTileColorLabel(cTile(topIndex).ButtonColor, topIndex)
                    If sBottomColor = "" Then
                        sBottomColor = bTopColor(bottomIndex)
                    Else
                        sBottomColor = sBottomColor & "," & bTopColor(bottomIndex)
                    End If
                    bottomIndex += 1
                End If
                If cTile(topIndex).PanelLocation = TSTPAD.PanelLocations.PanelOutside Then
                    bBottomColor(outsideIndex) = FindTileColorLabel(cTile(topIndex).ButtonColor, topIndex)
                    If sTopColor = "" Then
                        sTopColor = bBottomColor(outsideIndex)
                    Else
                        sTopColor = sTopColor & "," & bBottomColor(outsideIndex)
                    End If
                    outsideIndex += 1
                End If
            End If
        Next topIndex

        TopLabelText = sTopColor & "|" & sBottomColor
        Return TopLabelText

    End Function
    ''' <summary>
    ''' Loads each named panel type in turn into the form's shared state. While that type is loaded
    ''' it records the name, description, labels, design picture, option list, fabric legend and
    ''' notes, then hides the form while the preview is shown. Every capture depends on the state
    ''' left by the preceding load, so the steps must keep this order inside the loop.
    ''' </summary>
    Public Sub SetPrintVariables(ByVal pnlIndex As Integer, ByVal pnlTypeName() As String)

        Dim index As Integer
        ' Counts only non-empty names and starts at 1. The label arrays are filled at this index,
        ' leaving slot 0 unused, while the other arrays use this index minus 1.
        Dim PreviewTypeIndex As Integer = 1
        Dim PanelIndex As Integer
        Dim NoteIndex As Integer

        ' Sizes depend on SelectedListIndex, which the caller must set to the number of non-empty
        ' names before calling.
        ReDim PreviewPanelType(SelectedListIndex - 1)
        ReDim TileColorTextLabel(SelectedListIndex)
        ReDim TileColorTextLabelTop(SelectedListIndex)
        ReDim PanelTypeBitmap(SelectedListIndex - 1)
        ReDim strFabricLegend(SelectedListIndex - 1, 1)
        ReDim Text_Notes(SelectedListIndex - 1, 2)
        ReDim PreviewPanelTypeDescription(SelectedListIndex - 1)

        ' Clears the option list; SetupPanelOptionStructure grows it again with one entry per
        ' loaded type.
        ReDim PanelOptionPreview(0)

        Preview = True

        For index = 0 To pnlIndex
            If pnlTypeName(index) <> "" Then

                ' A failed load ends the sub at once, before any preview is shown, and sets
                ' Preview back to False.
                If Load_PTY(strTheProjectPath & "\" & pnlTypeName(index)) = False Then
                    Preview = False
                    Exit Sub
                End If

                ' Lets pending messages, including paint, run so the loaded design is drawn before
                ' pnlDesign is captured.
                System.Windows.Forms.Application.DoEvents()

                PreviewPanelType(PreviewTypeIndex - 1) = strPanelTypeName
                PreviewPanelTypeDescription(PreviewTypeIndex - 1) = cPanel(0).TypeDescription
                TileColorTextLabel(PreviewTypeIndex) = ColorTextLabel()
                TileColorTextLabelTop(PreviewTypeIndex) = ColorTextLabelTop()
                PanelTypeBitmap(PreviewTypeIndex - 1) = cCopy.GetFormImage(Me.pnlDesign)

                Call SetupPanelOptionStructure(PreviewTypeIndex - 1)

                'Fabric legend
                For PanelIndex = 0 To 1
                    ' Both legend columns receive the same FabricColorLegend result for the loaded
                    ' type.
                    strFabricLegend(PreviewTypeIndex - 1, PanelIndex) = FabricColorLegend()
                Next PanelIndex
                'Text Note
                For NoteIndex = 0 To 2
                    Text_Notes(PreviewTypeIndex - 1, NoteIndex) = Text_Note(NoteIndex)
                Next NoteIndex

                PreviewTypeIndex = PreviewTypeIndex + 1

                ' Refreshes bmpPanelType from the type just loaded, with markers hidden during the
                ' capture.
                Call PicturePanelType()

            End If
        Next index

        ' The form stays hidden until the modal frmPreview closes, then reappears and Preview is
        ' cleared.
        Me.Visible = False

        Call ShowPrintPreview(SelectedListIndex)

        Dim Previewfrm As New frmPreview


        Previewfrm.ShowDialog()
        Previewfrm.Dispose()

        Me.Visible = True
        Preview = False

    End Sub
    ''' <summary>
    ''' Fabric tiles are named by finding their colour among ColorColor(1 to 10), comparing
    ''' Color.ToString text, and returning the ColorText at the same index, or "" when no colour
    ''' matches. All other tiles are named by their type. Every tile is expected to have a Tag set.
    ''' </summary>
    Private Function FindTileColorLabel(ByVal TilesColor As System.Drawing.Color, ByVal Index As Integer) As String

        Dim TileType As TSTPAD.TileTypes = cTile(Index).Type
        Dim fIndex As Short

        If cTile(Index).Tag.ToString = "Fabric" Then
            Dim stemp As String = ""
            For fIndex = 1 To 10
                If TilesColor.ToString() = ColorColor(fIndex).ToString() Then
                    stemp = ColorText(fIndex)
                    Exit For
                End If
            Next fIndex
            Return stemp
        End If

        Select Case TileType
            ' Power and Power_AD have empty branches, so no Return runs. The function ends with
            ' the default value Nothing, which string joining treats as empty.
            Case TSTPAD.TileTypes.Power
            Case TSTPAD.TileTypes.Power_AD
            Case TSTPAD.TileTypes.Wood_Power
                Return "WOOD"
            Case TSTPAD.TileTypes.Wood_Power_Comm
                Return "WOOD"
            Case TSTPAD.TileTypes.Glazed
                Return "GLZD"
            Case TSTPAD.TileTypes.Open
                Return "OPEN"
            Case TSTPAD.TileTypes.Glazed_Back
                Return "GLZD-BK"
            Case TSTPAD.TileTypes.Open_Back
                Return "OPEN-BK"
            Case TSTPAD.TileTypes.Accessory
                Return "ACSRY"
            Case TSTPAD.TileTypes.Perforated
                Return "PERFRD"
            Case TSTPAD.TileTypes.Architectural
                Return "ARCHTC"
            Case TSTPAD.TileTypes.Wood
                Return "WOOD"
            Case TSTPAD.TileTypes.Laminate
                Return "LAMNT"
            Case TSTPAD.TileTypes.BaseBoard
                Return "BSBRD"
            Case TSTPAD.TileTypes.Whiteboard
                Return "WHTBRD"
            Case TSTPAD.TileTypes.Architectural_Glazed
                Return "ARCH-GLZ"
            ' Uses the same label as Glazed_Back.
            Case TSTPAD.TileTypes.Architectural_Glazed_Back
                Return "GLZD-BK"
            Case TSTPAD.TileTypes.Special
                Return "SPCL"
            Case Else
                Return ""
        End Select
    End Function
    ''' <summary>
    ''' TopMost is cleared while the modal options dialog is open and restored from boolAlwaysOnTop
    ''' afterwards. Part numbers are then rebuilt from the options just chosen, and the top-trim
    ''' options are cleared or revisited.
    ''' </summary>
    Private Sub ShowPanelOption()

        Me.TopMost = False

        Dim fOption As New frmOptionsPanel
        fOption.ShowDialog()

        If boolAlwaysOnTop Then
            Me.TopMost = True
        Else
            Me.TopMost = False
        End If

        ' The part number list is cleared first, so only panel 0 and the outside panels that are
        ' currently visible are listed again.
        Call ClearPartnumberList()


        'Random Check on Insides and Outsides

        cPanel(0).TFR = TFR_Value(cPanel(0).Type)
        ' Each refreshed panel gets its TFR value and a part number looked up from its type and
        ' height string with the placeholder "xx", and is then entered in the list at its own
        ' index.
        cPanel(0).PartNumber = FindPartNumber_Panel(cPanel(0).Type, ConvertPanelHeight_PH_STR(cPanel(0).pHeight, 0), "xx")
        SetListPanelPartnumber(0, cPanel(0).PartNumber)

        If Outsidepanel(1).Visible = True Then
            cPanel(1).TFR = TFR_Value(cPanel(1).Type)
            cPanel(1).PartNumber = FindPartNumber_Panel(cPanel(1).Type, ConvertPanelHeight_PH_STR(cPanel(1).pHeight, 1), "xx")
            SetListPanelPartnumber(1, cPanel(1).PartNumber)

        End If
        If Outsidepanel(2).Visible = True Then
            cPanel(2).TFR = TFR_Value(cPanel(2).Type)
            cPanel(2).PartNumber = FindPartNumber_Panel(cPanel(2).Type, ConvertPanelHeight_PH_STR(cPanel(2).pHeight, 2), "xx")
            SetListPanelPartnumber(2, cPanel(2).PartNumber)

        End If
        If Outsidepanel(3).Visible = True Then
            cPanel(3).TFR = TFR_Value(cPanel(3).Type)
            cPanel(3).PartNumber = FindPartNumber_Panel(cPanel(3).Type, ConvertPanelHeight_PH_STR(cPanel(3).pHeight, 3), "xx")
            SetListPanelPartnumber(3, cPanel(3).PartNumber)
        End If
        If Outsidepanel(4).Visible = True Then
            cPanel(4).TFR = TFR_Value(cPanel(4).Type)
            cPanel(4).PartNumber = FindPartNumber_Panel(cPanel(4).Type, ConvertPanelHeight_PH_STR(cPanel(4).pHeight, 4), "xx")
            SetListPanelPartnumber(4, cPanel(4).PartNumber)
        End If

        Call SetPanelOptionLabel()

        ' Choosing trim N wipes the stored top-trim options, counters and levels, and the marker
        ' picture. This removes the top trim from PicturePanelType captures and from the option
        ' lists.
        If cPanel(0).TopTrim = cTSTPanel.TopTrims.N Then
            With cPanel(0)
                .TopTrimOption = Nothing
                .TopTrimON_Counter = 0
                .TopTrim_Gtable_Counter = 0
                .TopTrimON_Level = Nothing
            End With
            Me.picTopTrimOption.Image = Nothing
        Else
            TopTrimOption = True

            ' The second test reads Cancel after CatalogView_Panel may have changed it. A
            ' cancelled catalog view leads to IncompleteOptions, and each branch clears Cancel
            ' before its call.
            If Cancel = False Then
                Cancel = False

                Call CatalogView_Panel(0, boolCatalogView, False)
            End If

            If Cancel = True Then
                Cancel = False

                Call IncompleteOptions(False, 0)
            End If
            TopTrimOption = False

        End If


    End Sub
    ''' <summary>
    ''' The three corner picture boxes share one handler, and any of them opens the same options
    ''' dialog.
    ''' </summary>
    Private Sub PanelOptions_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles paneloptions0.Click, PanelOptions1.Click, PanelOptions2.Click

        ShowPanelOption()

    End Sub
    Private Sub PanelOptions_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles paneloptions0.MouseLeave, PanelOptions1.MouseLeave, PanelOptions2.MouseLeave
        ' The sender's Tag must convert to an Integer, because it selects the matching
        ' PanelOptions entry.
        Dim Index As Integer = CInt(CType(sender, PictureBox).Tag)

        Dim senderControl As Windows.Forms.Control = CType(sender, Windows.Forms.Control)
        senderControl.Cursor = Cursors.Default

        ' Returns the corner to its small form, 16 high at left 265, undoing what MouseMove sets,
        ' and clears the status text.
        With PanelOptions(Index)
            .Image = My.Resources.Page_Corner1
            .Height = 16
            .Left = 265
        End With
        Call Status_Text_Icon("", Nothing)
    End Sub
    ''' <summary>
    ''' Runs on every mouse move over a corner, so the large image, 31 high at left 190, the status
    ''' text and the hand cursor are set again on each move until MouseLeave restores them.
    ''' </summary>
    Private Sub PanelOptions_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles paneloptions0.MouseMove, PanelOptions1.MouseMove, PanelOptions2.MouseMove
        Dim Index As Integer = CInt(CType(sender, PictureBox).Tag)

        With PanelOptions(Index)
            .Image = My.Resources.Page_Corner2
            .Height = 31
            .Left = 190
        End With

        Call Status_Text_Icon("Click to select panel options", Nothing)

        Dim senderControl As Windows.Forms.Control = CType(sender, Windows.Forms.Control)
        senderControl.Cursor = Cursors.Hand
    End Sub

End Class
