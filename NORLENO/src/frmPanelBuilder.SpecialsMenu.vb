Imports NORLENO.SharedDB
Partial Public Class frmPanelBuilder
    Inherits System.Windows.Forms.Form

    'Buttons and menus
    'Right click menu specials

    Private Sub mnuCSpecial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCSpecial.Click
        ' A negative index is handled like 0, so it targets the top trim.
        If selectedPanelIndex <= 0 Then
            MakeSpecialItem = cSelriliaSpecials.BeltaraSpecialItems.TopTrim
        Else
            MakeSpecialItem = cSelriliaSpecials.BeltaraSpecialItems.AddOn
        End If
        Dim frmSpecialPanels As New frmSpecials
        frmSpecialPanels.ShowDialog()
        ' When Cancel is set, no part number is recomputed and TopTrimOption keeps its value.
        If Cancel Then
            Exit Sub
        End If
        ' The branch follows MakeSpecialItem as it stands after the dialog, not the index.
        If MakeSpecialItem = cSelriliaSpecials.BeltaraSpecialItems.AddOn Then
            AssignPanelPartnumber(selectedPanelIndex)
        ElseIf MakeSpecialItem = cSelriliaSpecials.BeltaraSpecialItems.TopTrim Then
            AssignToptrimPartnumber()
        End If
        TopTrimOption = False
    End Sub

    Private Sub mnuPopupPanel_Opened(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPopupPanel.Opened
        ' A popup opened from anything but the top trim acts on the frame or add-on, even after a
        ' top trim popup that was closed unused.
        If mnuPopupPanel.SourceControl IsNot lblTopTrim AndAlso mnuPopupPanel.SourceControl IsNot picTopTrimOption Then TopTrimOption = False
        ' Only index 0 counts as the top trim here, so a top trim of N disables both entries even
        ' when TopTrimOption is True.
        If selectedPanelIndex = 0 Then
            If TopTrimOption = True Then
                If cPanel(0).TopTrim = cTLEPanel.PanelTopTrim.N Then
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
            mnuCSpecial.Enabled = True
            If cPanel(selectedPanelIndex).Special.special Then
                mnuCRemoveSpecial.Enabled = True

            Else
                mnuCRemoveSpecial.Enabled = False
            End If
        End If
    End Sub

    Private Sub munRemoveSpecials_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles munRemoveSpecials.Click
        ' The tile is cleared and redrawn before its part number is recomputed, so the number
        ' reflects the cleared state.
        ClearTileSpecials(mTileInfo.IntcurrentTile)
        cTile(mTileInfo.IntcurrentTile).PartNumber = FindPartNumber_Tile(mTileInfo.IntcurrentTile, ConvertTileHeight_TH_STR(cTile(mTileInfo.IntcurrentTile).TileHeight), "xx")
        cTile(mTileInfo.IntcurrentTile).Refresh()
        AssignTilePartnumber(mTileInfo.IntcurrentTile)
    End Sub

    Private Sub mnuCRemoveSpecial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCRemoveSpecial.Click
        If selectedPanelIndex <= 0 Then
            ClearTopTrimSpecials()
            cPanel(0).TopTrimPartnumber = FindPartNumber_TopTrim(cPanel(0).TopTrim, "xx")
        Else
            ClearAddOnSpecials(selectedPanelIndex)
            cPanel(selectedPanelIndex).PartNumber = FindPartNumber_Panel(cPanel(selectedPanelIndex).Type, cPanel(selectedPanelIndex).pHeightSTR, "xx")
        End If
        ' The part number is recomputed for the selected index in both branches.
        AssignPanelPartnumber(selectedPanelIndex)
        TopTrimOption = False
    End Sub

End Class
