Imports System.Object
Imports System.IO
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports System.Drawing
Imports Microsoft.Win32

Imports NORLENO.mComm
Imports NORLENO.mPanelinfo
Imports NORLENO.mTileInfo
Imports NORLENO.mPanelBuilder
Imports NORLENO.mDeclare
Imports System.Data.SqlClient
Imports NORLENO.cTLEPanel.PanelFrameStyles
Imports NORLENO.cTLEPanel.PanelTopTrim
Imports NORLENO.TLEPAD


Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns the result of the last Save_TYP_Parts call made; if no width passes WidthOK it
    ''' returns the default False, and any exception also yields False after a message box.
    ''' </summary>
    Private Function Save_TYP(ByVal filePath As String) As Boolean
        Dim FileNum As Integer, FileName As String = ""
        ' One file number serves every write below, so it is closed after the special write and
        ' after each pass of the width loop.
        FileNum = FreeFile()
        Try
            ' Only the special branch uses this name; the width loop builds its own name for each
            ' width.
            FileName = KillExistingFile(filePath, ".typ")

            ' The type structure is reset and refilled before it is sorted, so the sort and every
            ' later write see only freshly loaded element types.
            typeItem.itemTypeCount = -1
            typeItem.SLCounter = typeItem.FindSLCounter()

            LoadElementTypes()
            typeItem.SortItemTypeStructure()

            If MakeSpecial() Then
                Save_TYP = Save_TYP_Parts(FileNum, FileName, CInt(makeSpecialWidth()), "SPC")
                FileClose(FileNum)
            Else
                ' Steps through the seven catalog widths 24, 30, 36, 42, 48, 54 and 60. Each width
                ' that passes WidthOK gets its own file, for example width 36 writes filePath\36
                ' followed by strPanelTypeName and .typ, coded with CatalogCode.
                For i As Integer = 24 To 60 Step 6
                    If WidthOK(i) Then
                        FileName = filePath & "\" & i & strPanelTypeName & ".typ"
                        Save_TYP = Save_TYP_Parts(FileNum, FileName, i, CatalogCode)
                    End If
                    ' This runs on every pass, including widths that WidthOK rejected and that
                    ' wrote nothing.
                    FileClose(FileNum)
                Next
            End If

        Catch ex As Exception
            FileClose(FileNum)
            MsgBox(ex.Message & vbCr & ex.ToString, MsgBoxStyle.Information, "Save TYP File")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Applies only to frame styles X and Y; for any other style, or when no placed baseboard of
    ''' either kind sits on the outside face, it returns the default False.
    ''' </summary>
    Private Function BaseboardPlacedOutside() As Boolean
        If cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.X Or cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.Y Then
            For I = 0 To 14
                With cTile(I)
                    If .Placed Then
                        If .Type = TLEPAD.TileTypes.BaseBoard Or .Type = TLEPAD.TileTypes.BaseBoard_Corridor Then
                            If .PanelLocation = TLEPAD.PanelLocations.PanelOutside Then
                                Return True
                            End If
                        End If
                    End If
                End With
            Next
        End If

    End Function

    ''' <summary>
    ''' Mirror of BaseboardPlacedOutside for the inside face, with the Placed and location tests
    ''' combined into one condition.
    ''' </summary>
    Private Function BaseboardPlacedInside() As Boolean
        If cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.X Or cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.Y Then
            For I = 0 To 14
                With cTile(I)
                    If .Placed = True And .PanelLocation = TLEPAD.PanelLocations.PanelInside Then
                        If .Type = TLEPAD.TileTypes.BaseBoard Or .Type = TLEPAD.TileTypes.BaseBoard_Corridor Then
                            Return True
                        End If
                    End If
                End With
            Next
        End If
    End Function

    ''' <summary>
    ''' Order matters here: markers are hidden and DoEvents lets the panel repaint before the
    ''' capture, then the markers come back. The captured image is scaled by 0.85, so a
    ''' 245-pixel-wide pnlType gives an image about 208 pixels wide.
    ''' </summary>
    Private Sub PicturePanelType()
        ShowOptionCheckMarkers(False)
        Application.DoEvents()
        Dim captured As Bitmap = cCopy.GetFormImage(pnlType)
        If bmpPanelType IsNot Nothing Then bmpPanelType.Dispose()
        bmpPanelType = ResizedBitmap(0.85, captured)
        captured.Dispose()
        ShowOptionCheckMarkers(True)
    End Sub

    ''' <summary>
    ''' Writes a JPEG next to filePath; ImageFormat.Jpeg.ToString yields "Jpeg", so the name becomes
    ''' filePath plus ".Jpeg". On Error Resume Next means a failed capture or save ends silently
    ''' with no message.
    ''' </summary>
    Private Sub SavePanelBMP(ByVal filePath As String)
        On Error Resume Next
        Dim ImageFileType As ImageFormat = ImageFormat.Jpeg
        PicturePanelType()
        Dim filename As String = filePath & "." & ImageFileType.ToString
        bmpPanelType.Save(filename.Replace("\"c, IO.Path.DirectorySeparatorChar), ImageFileType)
    End Sub

    ''' <summary>
    ''' The argument is the visibility to set: False hides the option markers of placed tiles and
    ''' the top trim marker, and True shows them again. PicturePanelType calls it with False before
    ''' taking the picture and with True afterwards.
    ''' </summary>
    Private Sub ShowOptionCheckMarkers(ByVal bShow As Boolean)
        For i As Integer = 0 To 14
            If cTile(i).Placed Then cTile(i).picOption.Visible = bShow
        Next
        ' Every pass sets the same width, so one visible outside panel is enough. pnlType is
        ' narrowed to 245 while hiding and widened to 325 while showing, and it is left unchanged
        ' when none of the four is visible.
        For i As Integer = 0 To 3
            If Outsidepanel(i).Visible Then
                If Not bShow Then
                    pnlType.Width = 245
                Else
                    pnlType.Width = 325
                End If
            End If
        Next
        ' With no top trim (N) the trim marker keeps its current visibility.
        If cPanel(0).TopTrim <> cTLEPanel.PanelTopTrim.N Then
            picTopTrimOption.Visible = bShow
        End If
    End Sub

    ''' <summary>
    ''' Needs the placed tiles on both faces to reach the panel height less 6. For example, a label
    ''' of 66 gives a minimum of 60 and a requirement of 120, so the summed heights of the placed
    ''' tiles must be at least 120. For a door panel the requirement stays 0 and the result is
    ''' always True.
    ''' </summary>
    Private Function CheckIfPanelComplete() As Boolean
        Dim PanelHeight As Integer = ConvertStrToInt(lblTotalHeight.Text)
        Dim TotalTileHeight As Integer, TotalNeededTileHeight As Integer
        Dim MinimumPanelHeight = PanelHeight - 6

        If cPanel(0).Type <> cTLEPanel.PanelTypes.Door Then
            TotalNeededTileHeight = MinimumPanelHeight * 2
        End If

        ' An Integer used as a condition is True when non-zero, so tile heights are summed only
        ' when something is required.
        If TotalNeededTileHeight Then
            For I = 0 To 14
                If cTile(I).Placed Then
                    TotalTileHeight = TotalTileHeight + ConvertStrToInt(ConvertTileHeight_TH_STR(cTile(I).TileHeight))
                End If
            Next
        End If
        If TotalTileHeight < TotalNeededTileHeight Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Saving from this button passes False to SaveFiles.
    ''' </summary>
    Private Sub btnSaveType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveType.Click
        SaveFiles(False)
    End Sub

    ''' <summary>
    ''' The return value is True when at least one placed tile is of a floor-standing type. Only
    ''' slots of placed tiles are written, so an unplaced slot keeps whatever value it held from an
    ''' earlier call.
    ''' </summary>
    Private Function TilePlacedAtFloor() As Boolean
        'This function sets array, FloorTile(), to the index of each placed tile that stands at the floor
        Dim c As Boolean
        For I = 0 To 14
            If cTile(I).Placed = True Then
                Select Case cTile(I).Type
                    Case TLEPAD.TileTypes.Acoustic_FloorFlush, TLEPAD.TileTypes.Fabric_FloorFlush
                        c = True
                        FloorTile(I) = I
                    Case TLEPAD.TileTypes.BaseBoard, TLEPAD.TileTypes.Architectural_FloorFlush, TLEPAD.TileTypes.Architectural_FloorFlush_Corridor, TLEPAD.TileTypes.Acoustic_FloorFlush_Corridor, TLEPAD.TileTypes.BaseBoard_Corridor
                        c = True
                        FloorTile(I) = I
                    Case Else
                        FloorTile(I) = -1
                End Select
            End If
        Next
        Return c
    End Function

    ''' <summary>
    ''' Asks before clearing only when all of these hold: a previous style was recorded (not None),
    ''' it differs from the current style, and either a tile is placed or the second outside panel
    ''' is visible. Answering No puts the previous style back. With nothing to remove, the current
    ''' style becomes the new baseline.
    ''' </summary>
    Private Sub CheckChangePanelFrameStyles()
        Dim BoolRemove As Boolean

        If PrePanelFrameStyle <> cTLEPanel.PanelFrameStyles.None Then
            If PrePanelFrameStyle <> cPanel(0).panelFrameStyle Then
                If TilePlaced() Then
                    BoolRemove = True
                Else
                    If Outsidepanel(1).Visible Then
                        BoolRemove = True
                    Else
                        BoolRemove = False
                    End If
                End If
            Else
                BoolRemove = False
            End If
        Else
            BoolRemove = False
        End If

        If BoolRemove Then
            If MsgBox("Changing the panel frame style will result in the removal all of the placed tiles the Stacking Frame." & vbCr & vbCr & "Are you sure you want to change the panel frame style?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, STITLE) = MsgBoxResult.Yes Then
                For I = 0 To 14
                    If cTile(I).Placed Then
                        ClearTile(I)
                    End If
                Next
                ' A VB For loop evaluates its upper bound once, so AddOn_Remove runs exactly
                ' StackOnCount times as it stood before the first removal.
                If cPanel(0).StackOnCount > 0 Then
                    For I = 1 To cPanel(0).StackOnCount
                        AddOn_Remove()
                    Next
                End If
            Else
                ' Undoing the change here, after the dialog closed, is what lets the user back out
                ' without losing placed tiles.
                cPanel(0).panelFrameStyle = PrePanelFrameStyle
            End If
        Else
            ' The Yes branch does not update PrePanelFrameStyle, but ShowPanelOption sets it again
            ' before each dialog opens.
            PrePanelFrameStyle = cPanel(0).panelFrameStyle
        End If

    End Sub

    ''' <summary>
    ''' Runs the option dialog and then refreshes everything derived from cPanel(0): top trim part
    ''' number, TFR, the frame-change check, the part numbers of visible panels, and the option
    ''' pictures. With newOption False it requires a frame to be chosen first. With newOption True a
    ''' missing top trim (N) is defaulted to P before the dialog opens.
    ''' </summary>
    Private Sub ShowPanelOption(Optional ByVal newOption As Boolean = True, Optional ByVal toptrimOnly As Boolean = False, Optional ByVal frameOnly As Boolean = False)
        Dim OptionDialog As frmOptionsPanel
        Dim PanelTopTrimStyles As cTLEPanel.PanelTopTrim
        Dim PanelFrameStyles As cTLEPanel.PanelFrameStyles

        ' Styles are captured before the dialog so that SetOptions can compare against them
        ' afterwards.
        PanelTopTrimStyles = cPanel(0).TopTrim
        PanelFrameStyles = cPanel(0).panelFrameStyle

        If Not newOption Then
            If Not Outsidepanel(0).Visible Then
                MsgBox("Please select panel frame first.", MsgBoxStyle.Information)
                Exit Sub
            End If
        Else
            If cPanel(0).TopTrim = cTLEPanel.PanelTopTrim.N Then
                cPanel(0).TopTrim = cTLEPanel.PanelTopTrim.P
            End If
        End If

        ' Recorded here so that CheckChangePanelFrameStyles can tell whether the dialog changed
        ' the frame style.
        PrePanelFrameStyle = PanelFrameStyles
        ' Cleared so that the modal dialog is not hidden behind this form.
        Me.TopMost = False

        OptionDialog = New frmOptionsPanel()
        With OptionDialog
            ' Three layouts of one dialog: trim only is 138 high with the trims group at the top,
            ' frame only is 240 high with the style group anchored to the bottom, and full options
            ' is 350 high.
            If toptrimOnly Then
                .grpStyle.Anchor = System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Top
                .grpTopTrims.Top = 9
                .Height = 138
                .Text = "Panel Toptrim Options"
            Else
                If frameOnly Then
                    .grpStyle.Anchor = System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Bottom
                    .grpTopTrims.Top = 65
                    .Height = 240
                    .Text = "Panel Frame Style Options"
                Else
                    .grpStyle.Anchor = System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Top
                    .grpTopTrims.Top = 65
                    .Height = 350
                    .Text = "Panel Options"
                End If
            End If

            .ShowDialog()
        End With
        OptionDialog = Nothing

        If boolAlwaysOnTop Then
            Me.TopMost = True
        Else
            Me.TopMost = False
        End If

        ' Recomputed after every dialog, whether or not the trim changed; choosing N also clears
        ' any special top trim.
        cPanel(0).TopTrimPartnumber = FindPartNumber_TopTrim(cPanel(0).TopTrim, "xx")
        If cPanel(0).TopTrim = cTLEPanel.PanelTopTrim.N Then
            ClearTopTrimSpecials()
        End If
        cPanel(0).TFR = LN_Value_TFR(0)

        ' Must come after the dialog and before the part numbers are rebuilt, because answering No
        ' there restores the old frame style that the part numbers below are then based on.
        CheckChangePanelFrameStyles()

        If Outsidepanel(0).Visible Then
            cPanel(0).PartNumber = FindPartNumber_Panel(cPanel(0).Type, ConvertPanelHeight_PH_STR(cPanel(0).pHeight, cPanel(0).Type), "xx")
            SetListPanelPartnumber(0)
        End If
        If Outsidepanel(1).Visible Then
            cPanel(1).PartNumber = FindPartNumber_Panel(cPanel(1).Type, ConvertPanelHeight_PH_STR(cPanel(1).pHeight, cPanel(1).Type), "xx")
            SetListPanelPartnumber(1)
        End If
        If Outsidepanel(2).Visible Then
            cPanel(2).PartNumber = FindPartNumber_Panel(cPanel(2).Type, ConvertPanelHeight_PH_STR(cPanel(2).pHeight, cPanel(2).Type), "xx")
            SetListPanelPartnumber(2)
        End If
        If Outsidepanel(3).Visible Then
            cPanel(3).PartNumber = FindPartNumber_Panel(cPanel(3).Type, ConvertPanelHeight_PH_STR(cPanel(3).pHeight, cPanel(3).Type), "xx")
            SetListPanelPartnumber(3)
        End If

        SetPanelOptionLabel()

        ' Full mode refreshes trim options first and frame options second; if Cancel is True after
        ' the trim pass, the frame pass skips the catalog view too.
        If toptrimOnly Then
            SetOptions(False, PanelTopTrimStyles, PanelFrameStyles, origType)
        Else
            If frameOnly Then
                SetOptions(True, PanelTopTrimStyles, PanelFrameStyles, origType)
            Else
                SetOptions(False, PanelTopTrimStyles, PanelFrameStyles, origType)
                SetOptions(True, PanelTopTrimStyles, PanelFrameStyles, origType)
            End If
        End If

        ' Reset so the next call of ShowPanelOption and SetOptions starts without a cancelled
        ' state.
        Cancel = False
    End Sub

    ''' <summary>
    ''' Cancel is tested a second time rather than through Else, so it is read again after
    ''' CatalogView_Panel returns. When Cancel is True, a default description using a 36-inch width
    ''' is written. The options are then flagged incomplete only when the trim, the frame style or
    ''' the panel type differs from the values captured before the dialog.
    ''' </summary>
    Private Sub SetOptions(ByVal frame As Boolean, ByVal origToptrim As cTLEPanel.PanelTopTrim, ByVal origFramestyle As cTLEPanel.PanelFrameStyles, ByVal origType As cTLEPanel.PanelTypes)
        'show options of toptrims and frame style if panel is being changed
        If Not frame Then
            ' With no top trim, the frame options are cleared and the trim picture removed, and
            ' Cancel is not consulted.
            If cPanel(0).TopTrim = cTLEPanel.PanelTopTrim.N Then
                ClearFrameOptions(True, False)
                Me.picTopTrimOption.Image = Nothing
            Else
                If Not Cancel Then CatalogView_Panel(0, boolCatalogView, False, True)
                If Cancel Then
                    cPanel(0).TopTrimOption.PD = ConvertPanelToptrim_Str(cPanel(0).TopTrim) & " 36""w"
                    If origToptrim <> cPanel(0).TopTrim Then
                        IncompleteOptions(False, 0)
                    End If
                End If
            End If
        Else
            If Not Cancel Then CatalogView_Panel(0, boolCatalogView, False, False)
            If Cancel Then
                ' Falls back to a tooltip-style description built from the current type, the
                ' height string and a fixed width of "36".
                cPanel(0).sifData.PD = PanelDescriptionToolTip(cPanel(0).Type, cPanel(0).pHeightSTR, "36")
                If origFramestyle <> cPanel(0).panelFrameStyle Then
                    IncompleteOptions(True, 0)
                ElseIf origType <> cPanel(0).Type Then
                    IncompleteOptions(True, 0)
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' Every option picture opens the full dialog with newOption False, so clicking one before a
    ''' frame exists only shows the prompt.
    ''' </summary>
    Private Sub PanelOptions_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PanelOptions1.Click, Paneloptions3.Click, Paneloptions0.Click, Paneloptions4.Click, PanelOptions2.Click
        ShowPanelOption(False, False, False)
    End Sub

    ''' <summary>
    ''' Restores the small corner image (16 high, at left 265) for the picture indexed by its Tag
    ''' and clears the status text.
    ''' </summary>
    Private Sub PanelOptions_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles PanelOptions1.MouseLeave, Paneloptions3.MouseLeave, Paneloptions0.MouseLeave, Paneloptions4.MouseLeave, PanelOptions2.MouseLeave
        Dim I As Integer = ConvertStrToInt(CType(sender, PictureBox).Tag.ToString)

        CType(sender, Control).Cursor = Cursors.Default
        With PanelOptions(I)
            .Image = My.Resources.Page_Corner1
            .Height = 16
            .Left = 265
        End With
        Status_Text_Icon(StatusBar, "", Nothing)
    End Sub

    ''' <summary>
    ''' Shows the larger corner image, 31 high; it is moved left from 265 to 190. The same values
    ''' are reassigned on every mouse move while the pointer stays over the picture.
    ''' </summary>
    Private Sub PanelOptions_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PanelOptions1.MouseMove, Paneloptions3.MouseMove, Paneloptions0.MouseMove, Paneloptions4.MouseMove, PanelOptions2.MouseMove
        Dim I As Integer = ConvertStrToInt(CType(sender, PictureBox).Tag.ToString)

        With PanelOptions(I)
            .Image = My.Resources.Page_Corner2
            .Height = 31
            .Left = 190
        End With

        Status_Text_Icon(StatusBar, "Click to select panel options", Nothing)
        CType(sender, Control).Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Acts only on placed tiles; unplaced slots keep their picture. The picture is chosen by tile
    ''' type, and for glazed types by finish or pattern and then height. For example, a Glazed_Back
    ''' tile with Frost finish and TH_24 gets Glazed_Frost_24. A height other than 15, 24 or 30, or
    ''' an unlisted finish or pattern, leaves the existing picture in place.
    ''' </summary>
    Private Sub AssignTileImage(ByVal Index As Integer)
        With cTile(Index)
            If cTile(Index).Placed Then
                If boolViewImgOnTile Then
                    Select Case cTile(Index).Type
                        Case TLEPAD.TileTypes.Acoustic, TLEPAD.TileTypes.Acoustic_Corridor, TLEPAD.TileTypes.Acoustic_FloorFlush, TLEPAD.TileTypes.Acoustic_FloorFlush_Corridor
                            cTile(Index).Picture = My.Resources.Fabric
                        Case TLEPAD.TileTypes.Fabric, TLEPAD.TileTypes.Fabric_Corridor, TLEPAD.TileTypes.Fabric_FloorFlush, TLEPAD.TileTypes.Fabric_FloorFlush_Corridor
                            cTile(Index).Picture = My.Resources.Tackable
                        Case TLEPAD.TileTypes.Wood, TLEPAD.TileTypes.Wood_Corridor
                            cTile(Index).Picture = My.Resources.wood
                        Case TLEPAD.TileTypes.BaseBoard, TLEPAD.TileTypes.BaseBoard_Corridor
                            ' A baseboard whose finish is not F, M or W keeps its current picture.
                            If cTile(Index).FinishStyle = TLEPAD.TileFinishStyles.F Then
                                cTile(Index).Picture = My.Resources.Fabric
                            ElseIf cTile(Index).FinishStyle = TLEPAD.TileFinishStyles.M Then
                                cTile(Index).Picture = My.Resources.Steel
                            ElseIf cTile(Index).FinishStyle = TLEPAD.TileFinishStyles.W Then
                                cTile(Index).Picture = My.Resources.wood
                            End If
                        Case TLEPAD.TileTypes.Acoustic_PowerComm
                            cTile(Index).Picture = My.Resources.AcousticPower
                        Case TLEPAD.TileTypes.Fabric_PowerComm
                            cTile(Index).Picture = My.Resources.AcousticPower
                        Case TLEPAD.TileTypes.Wood_PowerComm
                            cTile(Index).Picture = My.Resources.WoodPower30
                        Case TLEPAD.TileTypes.International_PowerComm
                            cTile(Index).Picture = My.Resources.AcousticPower
                        Case TLEPAD.TileTypes.Accessory
                            cTile(Index).Picture = My.Resources.accessory
                        Case TLEPAD.TileTypes.Whiteboard
                            cTile(Index).Picture = My.Resources.WhiteBoard
                        Case TLEPAD.TileTypes.Glazed, TLEPAD.TileTypes.Glazed_Corridor, TLEPAD.TileTypes.Double_Glazed, TLEPAD.TileTypes.Double_Glazed_Corridor, TLEPAD.TileTypes.Glazed_Back, TLEPAD.TileTypes.Glazed_Corridor_Back, TLEPAD.TileTypes.Double_Glazed_Back, TLEPAD.TileTypes.Double_Glaze_Corridor_Back
                            Select Case cTile(Index).GlazingFinish
                                Case TLEPAD.GlazingFinishStyles.Clear
                                    Select Case cTile(Index).TileHeight
                                        Case TLEPAD.TileHeights.TH_15
                                            cTile(Index).Picture = My.Resources.Glazed_15
                                        Case TLEPAD.TileHeights.TH_24
                                            cTile(Index).Picture = My.Resources.Glazed_24
                                        Case TLEPAD.TileHeights.TH_30
                                            cTile(Index).Picture = My.Resources.Glazed_30
                                    End Select
                                Case TLEPAD.GlazingFinishStyles.Frost
                                    Select Case cTile(Index).TileHeight
                                        Case TLEPAD.TileHeights.TH_15
                                            cTile(Index).Picture = My.Resources.Glazed_Frost_15
                                        Case TLEPAD.TileHeights.TH_24
                                            cTile(Index).Picture = My.Resources.Glazed_Frost_24
                                        Case TLEPAD.TileHeights.TH_30
                                            cTile(Index).Picture = My.Resources.Glazed_Frost_30
                                    End Select
                            End Select
                        Case TLEPAD.TileTypes.Architectural_Glazed, TLEPAD.TileTypes.Architectural_Glazed_Corridor, TLEPAD.TileTypes.Double_Architectural_Glazed, TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor, TLEPAD.TileTypes.Architectural_Glazed_Back, TLEPAD.TileTypes.Architectural_Glazed_Corridor_Back, TLEPAD.TileTypes.Double_Architectural_Glazed_Back, TLEPAD.TileTypes.Double_Architectural_Glazed_Corridor_Back
                            Select Case cTile(Index).Patterns
                                Case TLEPAD.TilePatterns.DotSolo
                                    Select Case cTile(Index).TileHeight
                                        Case TLEPAD.TileHeights.TH_15
                                            cTile(Index).Picture = My.Resources.Glazed_Dot15
                                        Case TLEPAD.TileHeights.TH_24
                                            cTile(Index).Picture = My.Resources.Glazed_Dot24
                                        Case TLEPAD.TileHeights.TH_30
                                            cTile(Index).Picture = My.Resources.Glazed_Dot30
                                    End Select
                                Case TLEPAD.TilePatterns.Louvered
                                    Select Case cTile(Index).TileHeight
                                        Case TLEPAD.TileHeights.TH_15
                                            cTile(Index).Picture = My.Resources.Glazed_Louvered15
                                        Case TLEPAD.TileHeights.TH_24
                                            cTile(Index).Picture = My.Resources.Glazed_Louvered24
                                        Case TLEPAD.TileHeights.TH_30
                                            cTile(Index).Picture = My.Resources.Glazed_Louvered30
                                    End Select
                                Case TLEPAD.TilePatterns.SquareSolo
                                    Select Case cTile(Index).TileHeight
                                        Case TLEPAD.TileHeights.TH_15
                                            cTile(Index).Picture = My.Resources.Glazed_Square15
                                        Case TLEPAD.TileHeights.TH_24
                                            cTile(Index).Picture = My.Resources.Glazed_Square24
                                        Case TLEPAD.TileHeights.TH_30
                                            cTile(Index).Picture = My.Resources.Glazed_Square30
                                    End Select
                            End Select
                        Case TLEPAD.TileTypes.Architectural, TLEPAD.TileTypes.Architectural_Corridor, TLEPAD.TileTypes.Architectural_FloorFlush, TLEPAD.TileTypes.Architectural_FloorFlush_Corridor
                            Select Case cTile(Index).Patterns
                                Case TLEPAD.TilePatterns.LargeDot
                                    cTile(Index).Picture = My.Resources.Architectural_Circle45
                                Case TLEPAD.TilePatterns.DotSolo
                                    cTile(Index).Picture = My.Resources.Architectural_Dot_Solo
                                Case TLEPAD.TilePatterns.LouverSolo
                                    cTile(Index).Picture = My.Resources.Architectural_Louvered
                                Case TLEPAD.TilePatterns.SquareSolo
                                    cTile(Index).Picture = My.Resources.Architectural_Square_Solo
                            End Select
                        Case TLEPAD.TileTypes.Metal_PowerComm
                            cTile(Index).Picture = My.Resources.MetalPower
                        Case Else
                            cTile(Index).Picture = Nothing
                    End Select
                Else
                    cTile(Index).Picture = Nothing
                End If
            End If
        End With
    End Sub

    ''' <summary>
    ''' Safe to call over all 15 slots because AssignTileImage skips tiles that are not placed.
    ''' </summary>
    Private Sub AssignAllTileImage()
        For i As Integer = 0 To 14
            AssignTileImage(i)
        Next
    End Sub

    ''' <summary>
    ''' The colour is reset to black first, so the red of an earlier special does not stay on a
    ''' plain part number. Panel 0 never shows a special part number; panels 1 to 3 show theirs in
    ''' upper case and red. With part numbers hidden, the label shows the panel type name.
    ''' </summary>
    Private Sub AssignPanelPartnumber(ByVal I As Integer)
        lblPanelPartnumber(I).ForeColor = Color.Black

        If boolViewPartNumber Then
            If I > 0 Then
                If cPanel(I).Special.special Then
                    lblPanelPartnumber(I).ForeColor = Color.Red
                    lblPanelPartnumber(I).Text = UCase$(cPanel(I).Special.sPartnumber)
                Else
                    lblPanelPartnumber(I).Text = cPanel(I).PartNumber
                End If
            Else
                lblPanelPartnumber(I).Text = cPanel(I).PartNumber
            End If
        Else
            lblPanelPartnumber(I).Text = cPanel(I).Type.ToString
        End If
        ' Every panel refresh also refreshes the top trim label, so AssignAllPartNumber updates it
        ' four times.
        AssignToptrimPartnumber()
    End Sub

    ''' <summary>
    ''' A special top trim on cPanel(0) takes precedence over the computed part number and is shown
    ''' in red.
    ''' </summary>
    Private Sub AssignToptrimPartnumber()
        If cPanel(0).SpecialTopTrim.special Then
            lblTopTrim.Text = cPanel(0).SpecialTopTrim.sPartnumber
            lblTopTrim.ForeColor = Color.Red
        Else
            lblTopTrim.Text = cPanel(0).TopTrimPartnumber
            lblTopTrim.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' Refreshes the labels of all 15 tile slots and all four panel slots, whether or not they are
    ''' present.
    ''' </summary>
    Private Sub AssignAllPartNumber()
        For I = 0 To 14
            AssignTilePartnumber(I)
        Next
        For I = 0 To 3
            AssignPanelPartnumber(I)
        Next
    End Sub

    ''' <summary>
    ''' Level 0 accepts only baseboards; any other tile at level 0 exits before anything is marked
    ''' placed. A level above 6, or a location that is neither inside nor outside, skips positioning
    ''' but still marks the tile placed at its current Left and Top.
    ''' </summary>
    Public Sub SnapTileIntoPlace(ByVal Index As Integer, ByVal TileLocation As TLEPAD.PanelLocations)
        With cTile(Index)
            If TileLocation = TLEPAD.PanelLocations.PanelInside Then
                Select Case .Level
                    Case 0
                        If .Type = TLEPAD.TileTypes.BaseBoard Or .Type = TLEPAD.TileTypes.BaseBoard_Corridor Then
                            .Left = insidePanelLeft
                            .Top = BaseBoardLevel
                        Else
                            Exit Sub
                        End If
                    Case 1
                        .Left = insidePanelLeft
                        .Top = Tile_Level1
                    Case 2
                        .Left = insidePanelLeft
                        .Top = Tile_Level2
                    Case 3
                        .Left = insidePanelLeft
                        .Top = Tile_Level3
                    Case 4
                        .Left = insidePanelLeft
                        .Top = Tile_Level4
                    Case 5
                        .Left = insidePanelLeft
                        .Top = Tile_Level5
                    Case 6
                        .Left = insidePanelLeft
                        .Top = Tile_Level6
                End Select
            ElseIf TileLocation = TLEPAD.PanelLocations.PanelOutside Then
                Select Case .Level
                    Case 0
                        If .Type = TLEPAD.TileTypes.BaseBoard Or .Type = TLEPAD.TileTypes.BaseBoard_Corridor Then
                            .Left = outsidePanelLeft
                            .Top = BaseBoardLevel
                        Else
                            Exit Sub
                        End If
                    Case 1
                        .Left = outsidePanelLeft
                        .Top = Tile_Level1
                    Case 2
                        .Left = outsidePanelLeft
                        .Top = Tile_Level2
                    Case 3
                        .Left = outsidePanelLeft
                        .Top = Tile_Level3
                    Case 4
                        .Left = outsidePanelLeft
                        .Top = Tile_Level4
                    Case 5
                        .Left = outsidePanelLeft
                        .Top = Tile_Level5
                    Case 6
                        .Left = outsidePanelLeft
                        .Top = Tile_Level6
                End Select
            End If

            ' The Placed fields record where the tile now sits, taken after positioning so that
            ' they hold the snapped coordinates.
            .Placeable = TLEPAD.PlacementConstants.Place_Default
            .Placed = True
            .Place_Type = .Type
            .PlacedLeft = .Left
            .PlacedTop = .Top
            .PlacedLevel = .Level
            ' Copied from the tile's own PanelLocation; the TileLocation argument only chooses the
            ' left coordinate.
            .PlacedLocation = .PanelLocation
            .PartNumber = FindPartNumber_Tile(Index, ConvertTileHeight_TH_STR(.TileHeight), .Specials.sWidth)
            ' Frame styles X and Y count the baseboard row as position 0, so the vertical position
            ' equals the level. Other styles shift it down by one, so a level 3 tile gets 3 under
            ' X and 2 otherwise.
            If cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.X Or cPanel(0).panelFrameStyle = cTLEPanel.PanelFrameStyles.Y Then
                .VeritcalPosition = .Level
            Else
                .VeritcalPosition = .Level - 1
            End If

            .ACADColor = cColor.FindACAD_Color(.ButtonColor)
            ' Runs after Placed and the Placed fields are set, so CheckTileStackOnLevel sees this
            ' tile in its final place.
            .StackOnLevel = CheckTileStackOnLevel(Index)
            .BringToFront()
            .Visible = True
            AssignTilePartnumber(Index)
            AssignTileImage(Index)
        End With
        ' Clears the second and third status bar items.
        With StatusBar
            .Items(1).Text = ""
            .Items(2).Text = ""
        End With
    End Sub


End Class
