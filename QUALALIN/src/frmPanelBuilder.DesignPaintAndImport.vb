#Region "Option Statements"

Option Compare Binary
Option Explicit On
Option Strict On

#End Region

#Region "Imports"

Imports QUALALIN.mPanelBuilder
Imports QUALALIN.mCaptions
Imports QUALALIN.mPanelInfo
Imports QUALALIN.mTileInfo
Imports QUALALIN.mXpressPanelTypeData
Imports QUALALIN.mXpressTileData
Imports QUALALIN.mDeclare
Imports System.Drawing.Drawing2D

#End Region

Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

#Region "Dimensions"

    ' Declare arrays to hold the tile protytypes.

    ' Used to determine which tile image was captured.

#End Region

#Region "Drawing"

    ''' <summary>
    ''' Redrawn on every paint of pnlDesign; each panel's Top is offset by pnlType.Top so the
    ''' markings line up with the panels on pnlDesign's surface, and the height marks at x 5
    ''' (overall) and x 24 (inner segments) follow the type and height of cPanel(0) and cPanel(1).
    ''' </summary>
    Private Sub pnlDesign_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles pnlDesign.Paint

        Dim custpen As Pen
        custpen = New Pen(Color.Red, 1)

        Dim mypen As Pen
        mypen = New Pen(Color.DarkBlue, 1)

        Dim mybrush As Brush
        mybrush = Brushes.DarkBlue

        Dim graph As Graphics
        graph = e.Graphics

        Dim Font As Font
        Font = New Font("Arial", 6.75!)

        ' The dashed guide at y 176 and its caption are drawn only in design mode, not in preview.
        If Not (Preview) Then
            Dim Linepen As Pen
            Linepen = New Pen(Color.DeepSkyBlue, 1)

            Linepen.DashStyle = System.Drawing.Drawing2D.DashStyle.Dash
            graph.DrawLine(Linepen, 0, 176, 290, 176)
            Dim maxFont As Font = New Font("Arial", 8)
            graph.DrawString("Max Height 66""", maxFont, Brushes.DeepSkyBlue, 10, 144)
            maxFont.Dispose()
            Linepen.Dispose()
        End If

        ' Every height marking, and any change to the MarkOutside/MarkInside labels, depends on
        ' the first outside panel being visible; otherwise the labels keep their previous
        ' visibility.
        If Outsidepanel(0).Visible Then
            Dim bottomToptrimPanel As Integer
            bottomToptrimPanel = OutsidePanel_raceway.Bottom - 87 + Me.pnlType.Top

            Dim t As Integer

            Dim ld3 As Double
            Dim Wd3 As Double

            Dim startCode As LineCap
            startCode = LineCap.ArrowAnchor
            Dim endCode As LineCap
            endCode = LineCap.NoAnchor

            Dim TopFP As Integer
            Dim BottomFP As Integer
            Dim wd As Integer
            Dim BottomTrimP As Integer

            ' Top of outside panel.

            TopFP = Outsidepanel(0).Top + Me.pnlType.Top

            ' We need size of the Outsidepanel_raceway

            wd = OutsidePanel_raceway.Height

            ' Bottom of outside panel

            BottomFP = TopFP + Outsidepanel(0).Height

            ' Bottom of raceway

            BottomTrimP = BottomFP + wd

            ld3 = (BottomFP - TopFP) / 3

            Wd3 = (bottomToptrimPanel - TopFP) / 3

            Dim trimThird As Double
            trimThird = (BottomTrimP - BottomFP) / 3

            Dim totalThird As Double = (BottomTrimP - TopFP) / 3

            Dim i As Integer
            ' All three label pairs are hidden first so that only the height branches below show
            ' them again; window types and heights other than 42, 51 and 66 leave them hidden.
            For i = 1 To 3
                Me.MarkOutside(i).Visible = False
                Me.MarkInside(i).Visible = False
            Next

            Dim txt As String

            ' -----------------------------
            ' Base frames TH
            ' -----------------------------

            txt = "6"""

            ' Bottom of outside panel
            graph.DrawLine(mypen, 24, BottomFP + 4, 24, BottomFP)

            ' Tick at the panel bottom with the 6" label beneath it, marking the band between the
            ' panel bottom and the raceway bottom.
            graph.DrawLine(mypen, 18, BottomFP, 34, BottomFP)
            graph.DrawString(txt, Font, mybrush, 18, BottomFP + 4)

            ' Bottom of raceway
            graph.DrawLine(mypen, 24, BottomTrimP - 4, 24, BottomTrimP)

            graph.DrawLine(mypen, 18, BottomTrimP, 34, BottomTrimP)

            ' Full-height window types get an overall line at x 5 from the panel top to the
            ' raceway bottom, broken by a 12 pixel gap at mid-panel where the height text sits.
            If (cPanel(0).Type = cBELROLIOPanel.PanelTypes.Elevated_FH_Window_DG Or cPanel(0).Type = cBELROLIOPanel.PanelTypes.Elevated_FH_Window_SG Or cPanel(0).Type = cBELROLIOPanel.PanelTypes.Flush_FH_Window_DG Or cPanel(0).Type = cBELROLIOPanel.PanelTypes.Flush_FH_Window_SG) Then

                txt = ConvertPanelHeight_PH_STR(cPanel(0).pHeight) & """"
                ' With a panel Height of 120, the first segment ends at TopFP + 54, the second
                ' starts at TopFP + 66 and the label is drawn at TopFP + 54.
                graph.DrawLine(mypen, 5, TopFP, 5, TopFP + CInt((Outsidepanel(0).Height / 2) - 6))
                graph.DrawLine(mypen, 5, TopFP + CInt((Outsidepanel(0).Height / 2) + 6), 5, BottomTrimP)
                graph.DrawString(txt, Font, mybrush, 1, TopFP + CInt((Outsidepanel(0).Height / 2) - 6))

                graph.DrawLine(mypen, 1, BottomTrimP, 34, BottomTrimP)

                ' Top of outside panel
                graph.DrawLine(mypen, 1, TopFP, 34, TopFP)

                ' The inner segment shows the panel height minus the 6" base drawn below it, so
                ' "66" becomes "60"; CInt needs the converted height to be numeric text.
                txt = CStr(CInt(ConvertPanelHeight_PH_STR(cPanel(0).pHeight)) - 6) & """"

                graph.DrawLine(mypen, 24, TopFP, 24, TopFP + CInt((Outsidepanel(0).Height / 2) - 6))
                graph.DrawLine(mypen, 24, TopFP + CInt((Outsidepanel(0).Height / 2) + 6), 24, BottomFP)

                graph.DrawString(txt, Font, mybrush, 18, TopFP + CInt((Outsidepanel(0).Height / 2) - 6))

            ElseIf (Outsidepanel(0).Visible) Then

                Dim lineMid As Integer
                ' Half of the panel height plus 18, used to split the overall line around its
                ' label; a Height of 101 gives CInt(59.5) = 60, since CInt rounds halves to even.
                LineMid = CInt((Outsidepanel(0).Height + 18) / 2)
                txt = ConvertPanelHeight_PH_STR(cPanel(0).pHeight) & """"
                graph.DrawLine(mypen, 5, TopFP, 5, TopFP + LineMid - 5)

                graph.DrawLine(mypen, 1, TopFP, 34, TopFP)
                graph.DrawString(txt, Font, mybrush, 1, TopFP + LineMid - 5)

                ' Bottom of raceway
                graph.DrawLine(mypen, 1, BottomTrimP, 34, BottomTrimP)

                graph.DrawLine(mypen, 5, BottomTrimP, 5, BottomTrimP - LineMid + 5)

                ' The 22" segment hangs 29 pixels below the reference line, and its label is drawn
                ' at the end of that segment.
                txt = "22"""

                graph.DrawLine(mypen, 24, bottomToptrimPanel, 24, bottomToptrimPanel + 29)
                graph.DrawString(txt, Font, mybrush, 18, bottomToptrimPanel + 29)

                ' Bottom of outside panel

                graph.DrawLine(mypen, 24, BottomFP, 24, BottomFP - 29)
                graph.DrawLine(mypen, 18, bottomToptrimPanel, 34, bottomToptrimPanel)

                ' A 42" panel adds a 13" segment above the reference line and shows only label
                ' pair 1.
                If (cPanel(0).pHeight = cBELROLIOPanel.PanelHeights.PH_42) Then
                    txt = "13"""

                    graph.DrawLine(mypen, 24, bottomToptrimPanel, 24, bottomToptrimPanel - 16)
                    graph.DrawString(txt, Font, mybrush, 18, bottomToptrimPanel - 26)
                    graph.DrawLine(mypen, 24, bottomToptrimPanel - 13 - 26, 24, bottomToptrimPanel - 26)

                    Me.MarkOutside(1).Visible = True
                    Me.MarkInside(1).Visible = True
                    Me.MarkOutside(2).Visible = False
                    Me.MarkInside(2).Visible = False
                    Me.MarkOutside(3).Visible = False
                    Me.MarkInside(3).Visible = False

                End If

                ' A 51" panel draws a 22" segment from the panel top and shows label pairs 1 and
                ' 2.
                If (cPanel(0).pHeight = cBELROLIOPanel.PanelHeights.PH_51) Then

                    txt = "22"""

                    ' Top of outside panel

                    graph.DrawLine(mypen, 24, TopFP, 24, TopFP + 28)
                    graph.DrawString(txt, Font, mybrush, 18, TopFP + 28)

                    graph.DrawLine(mypen, 24, TopFP + 38, 24, bottomToptrimPanel)
                    Me.MarkOutside(1).Visible = True
                    Me.MarkInside(1).Visible = True
                    Me.MarkOutside(2).Visible = True
                    Me.MarkInside(2).Visible = True
                    Me.MarkOutside(3).Visible = False
                    Me.MarkInside(3).Visible = False
                End If

                ' A 66" panel draws a 37" segment from the panel top and shows all three label
                ' pairs.
                If (cPanel(0).pHeight = cBELROLIOPanel.PanelHeights.PH_66) Then

                    txt = "37"""

                    ' Top of outside panel

                    graph.DrawLine(mypen, 24, TopFP, 24, TopFP + 53)
                    graph.DrawString(txt, Font, mybrush, 18, TopFP + 53)

                    graph.DrawLine(mypen, 24, TopFP + 63, 24, bottomToptrimPanel - 3)

                    For i = 1 To 3
                        Me.MarkOutside(i).Visible = True
                        Me.MarkInside(i).Visible = True

                    Next

                End If

            End If

            ' Check if second panel is visible.
            If (Outsidepanel(1).Visible) Then

                ' The second panel's dimension uses its own height from cPanel(1) and is drawn at
                ' x 24, with a gap of 9 pixels around the label at its middle.
                t = Outsidepanel(1).Top + Me.pnlType.Top
                txt = ConvertPanelHeight_PH_STR(cPanel(1).pHeight) & """"
                graph.DrawLine(mypen, 18, t, 34, t)
                graph.DrawLine(mypen, 24, t, 24, t + CInt((Outsidepanel(1).Height / 2) - 4))
                graph.DrawString(txt, Font, mybrush, 18, t + CInt((Outsidepanel(1).Height / 2) - 4))
                graph.DrawLine(mypen, 24, t + CInt((Outsidepanel(1).Height / 2) + 5), 24, t + Outsidepanel(1).Height)

            End If

        End If
        mypen.Dispose()
        custpen.Dispose()
        Font.Dispose()
    End Sub

    ''' <summary>
    ''' A positive TopTrimON_Counter means top trim options exist, so their color tooltip is shown;
    ''' otherwise the tooltip is cleared and the status asks for a right click.
    ''' </summary>
    Private Sub picTopTrimOption_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles picTopTrimOption.MouseMove
        If cPanel(0).TopTrimON_Counter > 0 Then
            ShowPanelColorOption(0, sender, lblToptrim.Text, True)
            Status_Text_Icon("Right click for changing options.", Nothing)
        Else
            Status_Text_Icon("Option incomplete. Right click for Options.", Nothing)
            SetToolTips(CType(sender, Control), "", "", ToolTipIcon.None)
        End If
    End Sub

#End Region

#Region "Menu File"

    ''' <summary>
    ''' Reads add-on row r, with the type code in column 1 and the trimmed height in column 2, and
    ''' adds a window add-on to cPanel(0): "UNPWDN" gives double glaze and "UNPWSN" single glaze,
    ''' with "UNPWDN" tested first. Heights are matched as two-digit text, so "9" is not "09"; any
    ''' unmatched height becomes PH_37 with slot 5. For example " 15 " trims to "15" and gives PH_15
    ''' with AddOn_Added(2). Codes containing neither text add nothing.
    ''' </summary>
    Private Sub ImportingAddOnFrame(ByVal r As Integer)

        Dim panelT As String
        Dim Height As String

        panelT = PanelAddOnData(1, r)
        Height = Trim(PanelAddOnData(2, r))

        ' Rows with no type code are skipped.
        If Not IsNothing(panelT) Then
            If (InStr(panelT, "UNPWDN") > 0) Then

                If Height = "09" Then
                    cPanel(0).AddOn_Add(cBELROLIOPanel.PanelHeights.PH_9, cBELROLIOPanel.PanelTypes.AddOn_Window_DG)
                    AddOn_Added(0)
                ElseIf Height = "13" Then
                    cPanel(0).AddOn_Add(cBELROLIOPanel.PanelHeights.PH_13, cBELROLIOPanel.PanelTypes.AddOn_Window_DG)
                    AddOn_Added(1)
                ElseIf Height = "15" Then
                    cPanel(0).AddOn_Add(cBELROLIOPanel.PanelHeights.PH_15, cBELROLIOPanel.PanelTypes.AddOn_Window_DG)
                    AddOn_Added(2)
                ElseIf Height = "22" Then
                    cPanel(0).AddOn_Add(cBELROLIOPanel.PanelHeights.PH_22, cBELROLIOPanel.PanelTypes.AddOn_Window_DG)
                    AddOn_Added(3)
                ElseIf Height = "24" Then
                    cPanel(0).AddOn_Add(cBELROLIOPanel.PanelHeights.PH_24, cBELROLIOPanel.PanelTypes.AddOn_Window_DG)
                    AddOn_Added(4)
                Else
                    cPanel(0).AddOn_Add(cBELROLIOPanel.PanelHeights.PH_37, cBELROLIOPanel.PanelTypes.AddOn_Window_DG)
                    AddOn_Added(5)
                End If
            ElseIf (InStr(panelT, "UNPWSN") > 0) Then
                If Height = "09" Then
                    cPanel(0).AddOn_Add(cBELROLIOPanel.PanelHeights.PH_9, cBELROLIOPanel.PanelTypes.AddOn_Window_SG)
                    AddOn_Added(0)
                ElseIf Height = "13" Then
                    cPanel(0).AddOn_Add(cBELROLIOPanel.PanelHeights.PH_13, cBELROLIOPanel.PanelTypes.AddOn_Window_SG)
                    AddOn_Added(1)
                ElseIf Height = "15" Then
                    cPanel(0).AddOn_Add(cBELROLIOPanel.PanelHeights.PH_15, cBELROLIOPanel.PanelTypes.AddOn_Window_SG)
                    AddOn_Added(2)
                ElseIf Height = "22" Then
                    cPanel(0).AddOn_Add(cBELROLIOPanel.PanelHeights.PH_22, cBELROLIOPanel.PanelTypes.AddOn_Window_SG)
                    AddOn_Added(3)
                ElseIf Height = "24" Then
                    cPanel(0).AddOn_Add(cBELROLIOPanel.PanelHeights.PH_24, cBELROLIOPanel.PanelTypes.AddOn_Window_SG)
                    AddOn_Added(4)
                Else
                    cPanel(0).AddOn_Add(cBELROLIOPanel.PanelHeights.PH_37, cBELROLIOPanel.PanelTypes.AddOn_Window_SG)
                    AddOn_Added(5)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Import runs in a fixed order: pick an .mdb, remember its folder, open the data module, load
    ''' the panel types, let frmImporting choose them, then rebuild, save and flag each chosen type
    ''' in turn. Exceptions from any step end in one message box, and the cursor and Wait flag are
    ''' reset afterwards.
    ''' </summary>
    Private Sub mnuImport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuImport.Click

        Dim k As Integer

        Try
            Dim theDialog As OpenFileDialog = New OpenFileDialog()
            With theDialog
                .DefaultExt = "mdb"
                .Title = "Open mdb file for importing panel types"
                .FileName = ""
                .Filter = "mdb files (*. mdb) |*.mdb|All files (*.*)|*.*"

                .InitialDirectory = strTheMDBPath

                ' The "All files" filter lets any file be chosen, but only a name containing
                ' ".mdb" is imported; any other name clears importFileName.
                If .ShowDialog() = DialogResult.OK AndAlso theDialog.FileName <> "" Then
                    Dim startMdbPath As Integer

                    startMdbPath = InStrRev(theDialog.FileName, ".mdb", -1, CompareMethod.Text)

                    If (startMdbPath > 0) Then
                        importFileName = theDialog.FileName
                        ' k is the 1-based position of the last backslash, so Substring(0, k - 1)
                        ' is the folder without its trailing backslash: "C:\a\b.mdb" gives k = 5
                        ' and "C:\a".
                        k = Math.Max(InStrRev(importFileName, "\"), InStrRev(importFileName, "/"))

                        strTheMDBPath = importFileName.Substring(0, k - 1)

                        ' A new shared DataModule is built for every import; GetPanelTypes fills
                        ' dsPanelTypes, whose "panelTypes" table is the one counted next.
                        cXpressPanelTypeData.DataModule = New cXpressPanelTypeData(importFileName)

                        dsPanelTypes = cXpressPanelTypeData.DataModule.GetPanelTypes()

                        ' Check if there is any rows available.

                        If mXpressPanelTypeData.tableRows(CStr("panelTypes")) > 0 Then

                            ' Code to import MDB.

                            Dim importTarget = New frmImporting()
                            ' The modal picker's result is read afterwards through
                            ' ImportPanelTypeIndex and Cancel.
                            importTarget.ShowDialog()
                            importTarget.Dispose()
                        Else
                            MsgBox("No panel type found in file - '" & importFileName & "'", MsgBoxStyle.Critical, "Importing panel types")
                            Exit Sub
                        End If

                        ' Check if cancel was clicked.

                        If ImportPanelTypeIndex < 0 Or Cancel Then
                            ' Cancel is cleared so the next import does not exit at once.
                            Cancel = False
                            Exit Sub
                        End If

                        ' -------------------------------------------------
                        ' Import panel type.
                        ' -------------------------------------------------

                        Status_Text_Icon("Importing panel type...", My.Resources.Button_Green)

                        ' The wait cursor and Wait flag are set only after the early exits, so the
                        ' reset after the Try block covers both the normal end and an exception.
                        Cursor = Cursors.WaitCursor
                        Wait = True

                        Dim ele As Integer
                        Dim ao As Integer
                        Dim i As Integer
                        Dim A As Integer

                        Dim ElementRow As Integer
                        ' Row counts are read once and bound the element and add-on loops for
                        ' every imported type.
                        ElementRow = mXpressPanelTypeData.tableRows(CStr("TypeElements"))

                        Dim addOnRows As Integer
                        addOnRows = mXpressPanelTypeData.tableRows(CStr("AddOnPanels"))

                        ' Check classification and loop thru the primary list appropriately
                        For A = 0 To ImportPanelTypeIndex
                            ' Get the Primary panel.

                            If (ImportPanelTypeName(A) = PanelFrameData(0, A)) Then

                                ' Each matching type starts from a cleared panel: frame, frame
                                ' options and top trim options are loaded in that order, and a
                                ' zero ON counter flags the frame or top trim as incomplete.
                                ClearAll()

                                ImportingPanelFrame(A)

                                ImportingPanelFrameOptions(A)

                                If cPanel(0).FrameON_Counter = 0 Then
                                    IncompleteOptions(True, 0)
                                End If

                                ImportingToptrimOptions(A)

                                If cPanel(0).TopTrimON_Counter = 0 Then
                                    IncompleteOptions(False, 0)
                                End If

                                ' Old tiles are removed before elements whose column 0 holds this
                                ' type's name are imported again.
                                ClearAllTiles()
                                ' reload tiles.
                                For ele = 0 To ElementRow - 1
                                    If (ImportPanelTypeName(A) = PanelElementData(0, ele)) Then
                                        ' Import element into panel.
                                        mXpressPanelTypeData.ImportingElementType(ele)
                                    End If
                                Next

                                SetBaseFrameInfo(cPanel(0).Type, True, False)

                                SetPanelOptionLabel()

                                ' Add-on rows are matched by type name in column 0, and each match
                                ' adds a frame and then loads its options.
                                If Not (addOnRows <= 0) Then
                                    ' load add on panels
                                    For ao = 0 To addOnRows - 1
                                        If (ImportPanelTypeName(A) = PanelAddOnData(0, ao)) Then
                                            ImportingAddOnFrame(ao)
                                            ImportingAddOnPanelOptions(A, ao)
                                            If cPanel(cPanel(0).StackOnCount).FrameON_Counter = 0 Then
                                                IncompleteOptions(True, cPanel(0).StackOnCount)
                                            End If
                                        End If
                                    Next
                                End If

                                ' All 12 tile slots are checked; newly imported tiles are flagged
                                ' if they have no options, snapped to their panel location, and
                                ' window tiles also get PlaceGlazeOpenBack. Imported is then
                                ' cleared on every slot so the next type starts without leftover
                                ' flags.
                                For i = 0 To 11
                                    With cTile(i)
                                        If (.Imported) Then
                                            If .TileON_Counter = 0 Then
                                                IncompleteOptions(i)
                                            End If

                                            SnapTileIntoPlace(i, .PanelLocation)

                                            If (.Type = TDIPAD.TileTypes.WindowDoubleD Or .Type = TDIPAD.TileTypes.WindowDoubleL Or .Type = TDIPAD.TileTypes.WindowSingleD Or .Type = TDIPAD.TileTypes.WindowSingleL) Then
                                                PlaceGlazeOpenBack(i)
                                            End If
                                        End If

                                        .Imported = False
                                    End With
                                Next

                                ' Each imported type is saved before the loop clears the panel for
                                ' the next one, so several selected types yield several saves, and
                                ' the form keeps the last one.
                                SaveFiles(True)

                                Me.cboTypes.Text = strPanelTypeName

                                Me.txtPanelTypeDescription.Text = cPanel(0).TypeDescription
                            End If
                        Next

                        ' After the loop, the tab and status icons reflect whatever cPanel(0) and
                        ' cPanel(1) hold from the last type processed.
                        If cPanel(0).Type = cBELROLIOPanel.PanelTypes.Elevated_Panel_Wall Then
                            TabG_9.Checked = True
                            tbElevatedPanelWall.Focus()
                            tbElevatedPanelWall.BringToFront()
                        ElseIf cPanel(0).Type = cBELROLIOPanel.PanelTypes.Flush_Panel_Wall Then
                            TabG_9.Checked = True
                            tbFlushPanelWall.BringToFront()
                        End If

                        ' The top trim is marked complete only when it has options and every
                        ' option is complete.
                        If cPanel(0).TopTrimON_Counter > 0 And cPanel(0).TopTrimOptionComplete Then
                            picTopTrimOption.Image = My.Resources.Complete
                        Else
                            picTopTrimOption.Image = My.Resources.Incomplete
                        End If

                        ' Both outside panels get their icon from the same rule: options present
                        ' and Complete set.
                        For ao = 0 To 1
                            If cPanel(ao).FrameON_Counter > 0 And cPanel(ao).Complete Then
                                outsidePic(ao).Image = My.Resources.Complete
                            Else
                                outsidePic(ao).Image = My.Resources.Incomplete

                            End If
                        Next
                    Else
                        importFileName = Nothing
                    End If
                End If
            End With
        Catch ex As Exception
            ' The message shows both the message and the full exception text; execution then falls
            ' through to the cursor reset.
            MsgBox(ex.Message & Chr(13) & ex.ToString, MsgBoxStyle.Information, "Importing panel type")

        End Try
        Cursor = Cursors.Default
        Wait = False

    End Sub

#End Region

#Region "Catalog Views"

    ''' <summary>
    ''' With CatalogView True the catalog reader opens for the top trim (by lblToptrim text) or for
    ''' the frame at index (by part number), and on return the ON counter and Complete flag set the
    ''' icon. With CatalogView False the item is flagged incomplete without opening the reader.
    ''' TopTrimOption decides which item is handled.
    ''' </summary>
    Private Sub CatalogView_Panel(ByVal index As Integer, Optional ByVal CatalogView As Boolean = True, Optional ByVal Edition As Boolean = False)

        ' If true then catalog
        If CatalogView Then
            If TopTrimOption Then

                ' A top trim of N has nothing to show, so neither the reader nor the icon is
                ' touched.
                If cPanel(0).TopTrim <> cBELROLIOPanel.TopTrims.N Then
                    mReadCatalog.GetCatalogReader(index, lblToptrim.Text, "36", True, True, Edition)
                    If cPanel(0).TopTrimON_Counter > 0 Then

                        If cPanel(0).TopTrimOptionComplete Then
                            picTopTrimOption.Image = My.Resources.Complete
                        Else
                            picTopTrimOption.Image = My.Resources.Incomplete
                        End If
                    Else
                        ' No options chosen means the top trim cannot stay complete, whatever its
                        ' earlier state.
                        cPanel(0).TopTrimOptionComplete = False
                        picTopTrimOption.Image = My.Resources.Incomplete
                    End If
                End If
            Else
                mReadCatalog.GetCatalogReader(index, cPanel(index).PartNumber, "36", True, False, Edition)

                If cPanel(index).FrameON_Counter > 0 Then
                    If cPanel(index).Complete Then
                        outsidePic(index).Image = My.Resources.Complete
                    Else
                        outsidePic(index).Image = My.Resources.Incomplete

                    End If
                Else
                    ' The same rule applies to the frame: with no options, Complete is forced
                    ' False.
                    cPanel(index).Complete = False
                    outsidePic(index).Image = My.Resources.Incomplete
                End If
            End If
        Else
            If TopTrimOption Then
                IncompleteOptions(False, 0)
                picTopTrimOption.Image = My.Resources.Incomplete
            Else
                IncompleteOptions(True, index)
                cPanel(index).Complete = False
                outsidePic(index).Image = My.Resources.Incomplete
            End If
        End If
    End Sub

    Private Sub mnuCatalogView_Panel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuCatalogView_Panel.Click

        ' Catalog mode with Edition True; TopTrimOption is cleared afterwards, so later calls
        ' handle the frame unless it is set again.
        CatalogView_Panel(selectedPanelIndex, , True)
        TopTrimOption = False
    End Sub

    ''' <summary>
    ''' A tile with options opens the reader with the last argument True and one without opens it
    ''' with False; power tiles pass "66" unless their orientation is C, and all other tiles pass
    ''' "36".
    ''' </summary>
    Private Sub mnuCatalogView_Tile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuCatalogView_Tile.Click

        ' If true then reader view.
        If cTile(CInt(IntcurrentTile)).TileON_Counter > 0 Then
            ' Catalog view.
            Select Case cTile(CInt(IntcurrentTile)).Type
                Case TDIPAD.TileTypes.SolidPowerD, _
                    TDIPAD.TileTypes.SolidPowerIntD, _
                    TDIPAD.TileTypes.MetalPowerL, _
                    TDIPAD.TileTypes.MetalPowerIntL, _
                    TDIPAD.TileTypes.TackablePowerL, _
                    TDIPAD.TileTypes.TackablePowerIntL

                    If (cTile(CInt(IntcurrentTile)).PowerCommOrientation = TDIPAD.PowerCommOrientations.C) Then
                        mReadCatalog.GetCatalogReader(IntcurrentTile, cTile(CInt(IntcurrentTile)).PartNumber, "36", False, False, True)
                    Else
                        mReadCatalog.GetCatalogReader(IntcurrentTile, cTile(CInt(IntcurrentTile)).PartNumber, "66", False, False, True)
                    End If
                Case Else
                    mReadCatalog.GetCatalogReader(IntcurrentTile, cTile(CInt(IntcurrentTile)).PartNumber, "36", False, False, True)
            End Select

        Else
            ' Edit view.
            Select Case cTile(CInt(IntcurrentTile)).Type
                Case TDIPAD.TileTypes.SolidPowerD, _
                    TDIPAD.TileTypes.SolidPowerIntD, _
                    TDIPAD.TileTypes.MetalPowerL, _
                    TDIPAD.TileTypes.MetalPowerIntL, _
                    TDIPAD.TileTypes.TackablePowerL, _
                    TDIPAD.TileTypes.TackablePowerIntL
                    If (cTile(CInt(IntcurrentTile)).PowerCommOrientation = TDIPAD.PowerCommOrientations.C) Then
                        mReadCatalog.GetCatalogReader(IntcurrentTile, cTile(CInt(IntcurrentTile)).PartNumber, "36", False, False, False)
                    Else
                        mReadCatalog.GetCatalogReader(IntcurrentTile, cTile(CInt(IntcurrentTile)).PartNumber, "66", False, False, False)
                    End If
                Case Else
                    mReadCatalog.GetCatalogReader(IntcurrentTile, cTile(CInt(IntcurrentTile)).PartNumber, "36", False, False, False)
            End Select
        End If
        ' If no TileON_Counter then the tile is not complete.
        If cTile(CInt(IntcurrentTile)).TileON_Counter <= 0 Then
            ' After the reader closes, a tile still without options is marked incomplete.
            cTile(CInt(IntcurrentTile)).Complete = False
        End If
    End Sub

#End Region

#Region "Inserting Tile"

    ''' <summary>
    ''' Gives the cursor for a candidate insertion point, updates the status bar, and records in
    ''' Ctrl_Insert whether the point was accepted: custom cursor 7 when accepted, 5 when refused.
    ''' </summary>
    Private Function InsertStatus(ByVal goodPoint As Boolean) As Cursor

        If Not (goodPoint) Then
            Ctrl_Insert = False
            Status_Text_Icon("Cannot insert tile.", My.Resources.Button_Red)
            Return cCursors.customCursors(5)
        End If

        Ctrl_Insert = True
        Status_Text_Icon("Click to insert tile.", My.Resources.Button_Green)
        Return cCursors.customCursors(7)
    End Function

    ''' <summary>
    ''' Records which tile is being carried; Captured then turns on the insertion feedback in
    ''' InsidePanelMouseMove.
    ''' </summary>
    Public Sub CaptureTile(ByVal Index As Integer)
        Captured_Index = Index

        ' for insertion puprpose

        Captured = True
    End Sub

    ''' <summary>
    ''' Maps the pointer into the coordinates shared with the panel bounds by adding the panel's
    ''' Left and Top and the panelLeft and panelTop offsets, then treats the tile as a rectangle
    ''' whose top-left is the pointer. Feedback is given only while a tile is captured and Ctrl is
    ''' held.
    ''' </summary>
    Private Sub InsidePanelMouseMove(ByVal index As Integer, ByVal ex As Integer, ByVal ey As Integer)

        Try

            With Insidepanel(index)

                ' Insert point

                .Cursor = Cursors.Default

                If Captured Then
                    Status_Text_Icon("Inserting element...", Nothing)

                    .Focus()

                    ' to the left
                    Dim ILeft As Integer = ex + .Left + panelLeft

                    ' To the right
                    Dim Iright As Integer = ILeft + cTile(Captured_Index).Width

                    ' To the top

                    Dim itop As Integer = ey + .Top + panelTop

                    ' To the bottom

                    Dim ibottom As Integer = itop + cTile(Captured_Index).Height

                    ' With Top 20, Height 100 and panelTop 10, insideTop is 30 and insideBottom is
                    ' 30 + 100 + 18 = 148.
                    Dim insideTop As Integer = Insidepanel(index).Top + panelTop
                    Dim insideBottom As Integer = insideTop + (Insidepanel(index).Height + 18)
                    Dim insideLeft As Integer = Insidepanel(index).Left + panelLeft
                    Dim insideRight As Integer = insideLeft + Insidepanel(index).Width

                    If (CtrL_Down) Then

                        ' The level comes from the tile's top edge only and is shown in the status
                        ' bar even when the point is refused.
                        Insert_Level = CheckTileLevel(itop)

                        Status_Text_Icon(CStr(Insert_Level), Nothing)

                        ' Inside Panel.

                        If (itop > insideTop And ibottom <= insideBottom) Then
                            StatusBar.Items(2).Text = CStr(Insert_Level)

                            StatusBar.Items(1).Text = "Inside"

                            ' Change cursor to Ctrl_Insert.

                            If (cTile(Captured_Index).Type = TDIPAD.TileTypes.WindowDoubleD Or cTile(Captured_Index).Type = TDIPAD.TileTypes.WindowDoubleL Or cTile(Captured_Index).Type = TDIPAD.TileTypes.WindowSingleD Or cTile(Captured_Index).Type = TDIPAD.TileTypes.WindowSingleL) Then
                                .Cursor = InsertStatus(False)
                            ElseIf (BadInsertionPoint(ILeft, itop, ibottom)) Then
                                .Cursor = InsertStatus(False)
                            Else
                                .Cursor = InsertStatus(True)
                            End If
                        Else
                            ' Out of bounds, the cursor is set on the form rather than on the
                            ' inside panel.
                            Cursor = InsertStatus(False)
                        End If
                    Else
                        ' Without Ctrl, Ctrl_Insert keeps its last value and only the form cursor
                        ' changes.
                        Cursor = Cursors.Arrow
                    End If
                Else
                    Status_Text_Icon("Right click for options.", Nothing)
                End If
            End With
        Catch ex7 As Exception
            ' Any error during mouse move is shown and swallowed, so the move event never
            ' propagates an exception.
            MsgBox(ex7.ToString)
        End Try


    End Sub

    ''' <summary>
    ''' The panel index comes from the control's Tag text, so every handled control needs a Tag, or
    ''' ToString on Nothing throws.
    ''' </summary>
    Private Sub InsidePanel_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles InsidePanel_0.MouseMove, InsidePanel_1.MouseMove

        Dim index As Integer
        index = ConvertStrToInt(CType(sender, Control).Tag.ToString())

        Dim x1 As Integer
        x1 = e.X

        Dim y1 As Integer
        y1 = e.Y

        InsidePanelMouseMove(index, x1, y1)

    End Sub

    ''' <summary>
    ''' Any button press selects the panel from the Tag, but only the left button tries to insert
    ''' the captured tile on the inside face.
    ''' </summary>
    Private Sub InsidePanel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles InsidePanel_0.MouseDown, InsidePanel_1.MouseDown, lblOutside.MouseDown, InsidePanel_raceway.MouseDown
        selectedPanelIndex = ConvertStrToInt(CType(sender, Control).Tag.ToString())
        If e.Button = Windows.Forms.MouseButtons.Left Then


            InsertTile(TDIPAD.PanelLocations.PanelInside)

        End If

    End Sub

    ''' <summary>
    ''' Leaving any panel, picture, label or the design area clears the status text and that
    ''' control's tooltip.
    ''' </summary>
    Private Sub Panel_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles OutsidePanel_0.MouseLeave, OutsidePanel_1.MouseLeave, InsidePanel_0.MouseLeave, InsidePanel_1.MouseLeave, outsidePic_0.MouseLeave, outsidePic_1.MouseLeave, lblPanelOut0.MouseLeave, lblPanelOut1.MouseLeave, OutsidePanel_raceway.MouseLeave, InsidePanel_raceway.MouseLeave, pnlDesign.MouseLeave
        Status_Text_Icon("", Nothing)
        SetToolTips(CType(sender, Control), "", "", ToolTipIcon.None)
    End Sub

    ''' <summary>
    ''' Same as the inside handler, but the tile is inserted on the outside face.
    ''' </summary>
    Private Sub OutPanel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles OutsidePanel_0.MouseDown, OutsidePanel_1.MouseDown, OutsidePanel_raceway.MouseDown
        selectedPanelIndex = ConvertStrToInt(CType(sender, Control).Tag.ToString())
        If e.Button = Windows.Forms.MouseButtons.Left Then


            InsertTile(TDIPAD.PanelLocations.PanelOutside)

        End If
    End Sub

    Private Sub lblPanelOut_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblPanelOut0.MouseMove

        Dim indexPanel As Integer
        indexPanel = ConvertStrToInt(CType(sender, Control).Tag.ToString())

        ' The tooltip text always comes from the type of the first panel.
        SetToolTips(sender, setBasePanelTypeCaption(cPanel(0).Type), "", ToolTipIcon.None)

    End Sub

#End Region

End Class
