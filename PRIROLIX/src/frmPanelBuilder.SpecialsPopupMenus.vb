Imports PRIROLIX.TSTPAD
Imports SelriliaUtilities
Imports SelriliaUtilities.SelriliaUtilities


Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    Private Sub pnlType_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlType.MouseMove
        If CtrL_Down Then
            ' While Control is held over the type panel, the cursor comes from the cCursors custom
            ' set.
            Cursor = cCursors.customCursors(5)
        Else
            Cursor = Cursors.Default
        End If
    End Sub
    Private Sub mnuInsertTile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuInsertTile.Click
        CaptureTile(mTileInfo.intCurrentTile)
    End Sub
    Private Sub pnlDesign_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlDesign.MouseMove
        If CtrL_Down Then
            Cursor = Cursors.No
        Else
            Cursor = Cursors.Default
        End If

        ' The right-click hint appears only when either of the first two panels is visible.
        If cPanel(0).Visible Or cPanel(1).Visible Then
            Status_Text_Icon("Right click for Options", Nothing)
        End If
    End Sub
    Private Sub Panel_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles InsidePanel_4.MouseDown, InsidePanel_3.MouseDown, InsidePanel_2.MouseDown, InsidePanel_1.MouseDown, InsidePanel_0.MouseDown, OutsidePanel_4.MouseDown, OutsidePanel_3.MouseDown, OutsidePanel_2.MouseDown, OutsidePanel_1.MouseDown, OutsidePanel_0.MouseDown
        ' Tag must hold a numeric index; it picks which cPanel entry the popup and special
        ' handlers act on.
        selectedPanelIndex = CInt(CType(sender, Panel).Tag)

    End Sub

    Private Sub mnuSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSelectAll.Click
        Dim Ctr As Integer
        ' Select all items listed
        For Ctr = 0 To lstTypesList.Items.Count - 1
            ' With a multi-select list every item ends selected; in single-select mode each call
            ' replaces the previous selection, leaving only the last item.
            lstTypesList.SetSelected(Ctr, True)
        Next
    End Sub

    Private Sub mnuMakeSpecials_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMakeSpecials.Click
        ' MakeSpecialItem is set before the modal dialog opens; unlike the panel handler, no
        ' Cancel check or part number reassignment follows.
        MakeSpecialItem = cSelriliaSpecials.BeltaraSpecialItems.Element

        Dim Special As New frmSpecials
        Special.ShowDialog()
    End Sub

    Private Sub mnuCSpecial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCSpecial.Click
        ' Index 0, or any lower value, means top trim; any higher index is a panel add-on, so the
        ' same dialog edits whichever kind is selected.
        If selectedPanelIndex <= 0 Then
            MakeSpecialItem = cSelriliaSpecials.BeltaraSpecialItems.TopTrim
        Else
            MakeSpecialItem = cSelriliaSpecials.BeltaraSpecialItems.AddOn
        End If

        Dim Special As New frmSpecials
        Special.ShowDialog()

        ' When Cancel is set after the dialog closes, part numbers are left as they were and
        ' TopTrimOption keeps its value.
        If Cancel Then Return

        If MakeSpecialItem = cSelriliaSpecials.BeltaraSpecialItems.AddOn Then
            AssignPanelPartnumber(selectedPanelIndex)
        ElseIf MakeSpecialItem = cSelriliaSpecials.BeltaraSpecialItems.TopTrim Then
            AssignToptrimPartnumber()
        End If
        ' Reset after a completed edit, so the next popup on panel 0 disables both top-trim
        ' options until the flag is set again.
        Me.TopTrimOption = False

    End Sub

    Private Sub mnuPopupPanel_Opened(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuPopupPanel.Opened
        ' A popup opened from anything but the top trim acts on the frame or add-on, even after a
        ' top trim popup that was closed unused.
        If mnuPopupPanel.SourceControl IsNot lblTopTrim AndAlso mnuPopupPanel.SourceControl IsNot picTopTrimOption Then TopTrimOption = False
        ' Panel 0 stands for the top trim: Make Special needs trim installed and TopTrimOption
        ' set, and Remove also needs the trim already flagged special.
        If selectedPanelIndex = 0 Then
            If TopTrimOption Then
                If cPanel(0).TopTrim = cTSTPanel.TopTrims.N Then
                    ' No Top Trim installed
                    mnuCSpecial.Enabled = False
                    mnuCRemoveSpecial.Enabled = False
                Else
                    mnuCSpecial.Enabled = True
                    If cPanel(0).SpecialTopTrim.special Then
                        mnuCRemoveSpecial.Enabled = True
                    Else
                        mnuCRemoveSpecial.Enabled = False
                    End If
                End If
            Else
                mnuCSpecial.Enabled = False
                mnuCRemoveSpecial.Enabled = False
            End If
        Else
            ' Any other panel can always be made special, but Remove is offered only when that
            ' panel's add-on already carries the special flag.
            mnuCSpecial.Enabled = True
            If cPanel(selectedPanelIndex).Special.special Then
                mnuCRemoveSpecial.Enabled = True
            Else
                mnuCRemoveSpecial.Enabled = False
            End If
        End If
    End Sub

    Private Sub munRemoveSpecials_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRemoveSpecials.Click
        ' Clearing comes before reassignment, so the new part number is computed from the tile
        ' with its special data removed; Refresh redraws the tile in between.
        ClearTileSpecials(mTileInfo.intCurrentTile)
        cTile(CInt(mTileInfo.intCurrentTile)).Refresh()
        cTile(CInt(mTileInfo.intCurrentTile)).PartNumber = FindPartNumber_Tile(mTileInfo.intCurrentTile, ConvertTileHeight_TH_STR(cTile(CInt(mTileInfo.intCurrentTile)).TileHeight), "xx")
        AssignTilePartnumber(mTileInfo.intCurrentTile)

    End Sub

    Private Sub mnuCRemoveSpecial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCRemoveSpecial.Click
        If selectedPanelIndex <= 0 Then
            ClearTopTrimSpecials()
            cPanel(0).TopTrimPartnumber = FindPartNumber_TopTrim(cPanel(0).TopTrim, "xx")
        Else
            ClearAddOnSpecials(selectedPanelIndex)
            cPanel(selectedPanelIndex).PartNumber = FindPartNumber_Panel(cPanel(selectedPanelIndex).Type, ConvertPanelHeight_PH_STR(cPanel(selectedPanelIndex).pHeight, selectedPanelIndex), "xx")
        End If

        ' The part number is reassigned after clearing, so it reflects the standard item again.
        If selectedPanelIndex <= 0 Then
            AssignToptrimPartnumber()
        Else
            AssignPanelPartnumber(selectedPanelIndex)
        End If
        Me.TopTrimOption = False
    End Sub


    Private Sub ClearAddOnSpecials(ByVal I As Integer)
        With cPanel(I)
            ' Restores the same default values as ClearTopTrimSpecials; clearing the special flag
            ' also disables Remove the next time the popup opens.
            .Special.sWidth = "xx"
            .Special.sPartnumber = ""
            .Special.sPartDescription = ""
            .Special.sSIFNote = ""
            .Special.sReportNote = ""
            .Special.sListPrice = "0.00"
            .Special.special = False

        End With
    End Sub

    Private Sub ClearTopTrimSpecials()
        With cPanel(0)
            .SpecialTopTrim.sWidth = "xx"
            .SpecialTopTrim.sPartnumber = ""
            .SpecialTopTrim.sPartDescription = ""
            .SpecialTopTrim.sSIFNote = ""
            .SpecialTopTrim.sReportNote = ""
            .SpecialTopTrim.sListPrice = "0.00"
            .SpecialTopTrim.special = False
        End With
    End Sub

    Private Sub mnuPopupTile_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles mnuPopupTile.Opening

        ' Input is shown only for tiles of the Special type, and Remove only for tiles whose
        ' specials are flagged.
        If cTile(CInt(mTileInfo.intCurrentTile)).Type = TileTypes.Special Then
            mnuInput.Visible = True
        Else
            mnuInput.Visible = False
        End If

        If cTile(CInt(mTileInfo.intCurrentTile)).Specials.special Then
            mnuRemoveSpecials.Enabled = True
        Else
            mnuRemoveSpecials.Enabled = False
        End If
    End Sub

    Private Sub pnlTopTrim_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pnlTopTrim.MouseMove
        ' Hovering the top trim selects index 0, so a following right-click routes the special
        ' options to the top trim.
        selectedPanelIndex = 0
    End Sub
End Class
