''' <summary>
''' Works on the tile at cTile(mTileInfo.IntcurrentTile) in place. Load copies that tile's settings
''' into the radio buttons, OK writes the checked buttons back to the same tile, and Cancel closes
''' without writing anything.
''' </summary>
Public Class frmPowerOptions

    Private Sub frmPowerOptions_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Every control is enabled first so the checks below start from a known state; those
        ' checks only ever disable controls.
        bntCancel.Enabled = True
        grpIntPower.Enabled = True
        grpPower.Enabled = True
        grpVertOritation.Enabled = True
        optTop.Enabled = True
        optBottom.Enabled = True
        optFlush.Enabled = True

        ' grpIntPower and grpPower sit at the same location and size, so BringToFront decides
        ' which one is visible. The hidden group is also disabled, so only the group that matches
        ' the tile's international or standard power type can be used.
        If cTile(mTileInfo.IntcurrentTile).Type = TDIPAD.TileTypes.MetalPowerIntL Or cTile(mTileInfo.IntcurrentTile).Type = TDIPAD.TileTypes.SolidPowerIntD Or cTile(mTileInfo.IntcurrentTile).Type = TDIPAD.TileTypes.TackablePowerIntL Then
            grpIntPower.BringToFront()
            grpIntPower.Enabled = True
            grpPower.Enabled = False
        Else
            grpPower.BringToFront()
            grpPower.Enabled = True
            grpIntPower.Enabled = False
        End If
        ' If the stored value matches none of the cases, no button in the group gets checked, and
        ' OK then leaves this property unchanged.
        Select Case cTile(mTileInfo.IntcurrentTile).PowerCommOrientation
            Case TDIPAD.PowerCommOrientations.B
                optBoth.Checked = True
            Case TDIPAD.PowerCommOrientations.L
                optLeft.Checked = True
            Case TDIPAD.PowerCommOrientations.R
                optRight.Checked = True
            Case TDIPAD.PowerCommOrientations.C
                optCentered.Checked = True
        End Select
        Select Case cTile(mTileInfo.IntcurrentTile).VertPowerCommOrientation
            Case TDIPAD.VertPowerCommOrientations.T
                optTop.Checked = True
            Case TDIPAD.VertPowerCommOrientations.B
                optBottom.Checked = True
            Case TDIPAD.VertPowerCommOrientations.F
                optFlush.Checked = True
        End Select

        Select Case cTile(mTileInfo.IntcurrentTile).PowerOutletConfiguration
            Case TDIPAD.PowerOutletConfigurations.DulplexOutletPlusVDM_1
                opt1duplex.Checked = True
            Case TDIPAD.PowerOutletConfigurations.DuplexOutletPlusVDM_2
                opt2duplex.Checked = True
        End Select

        ' Two_Cut_Out checks optInt2 and Two_Cut_Out_One_Data checks optInt3.
        Select Case cTile(mTileInfo.IntcurrentTile).InternationalPowerCutOut
            Case TDIPAD.InternationalPowerCutOuts.Four_Cut_Out
                optInt4.Checked = True
            Case TDIPAD.InternationalPowerCutOuts.Two_Cut_Out
                optInt2.Checked = True
            Case TDIPAD.InternationalPowerCutOuts.Two_Cut_Out_One_Data
                optInt3.Checked = True

        End Select

        ' For powered tiles, the vertical choices depend on tile height. Top is enabled for TH_13,
        ' TH_22 and TH_28, Bottom for TH_7, TH_13, TH_22 and TH_37, and Flush only for TH_28. For
        ' example, a TH_28 tile gets Top and Flush, while Bottom is disabled. Tiles of any other
        ' type keep all three enabled.
        If cTile(mTileInfo.IntcurrentTile).Type = TDIPAD.TileTypes.SolidPowerD Or _
                cTile(mTileInfo.IntcurrentTile).Type = TDIPAD.TileTypes.SolidPowerIntD Or _
                cTile(mTileInfo.IntcurrentTile).Type = TDIPAD.TileTypes.MetalPowerL Or _
                cTile(mTileInfo.IntcurrentTile).Type = TDIPAD.TileTypes.MetalPowerIntL Or _
                cTile(mTileInfo.IntcurrentTile).Type = TDIPAD.TileTypes.TackablePowerL Or _
                cTile(mTileInfo.IntcurrentTile).Type = TDIPAD.TileTypes.TackablePowerIntL Then
            If cTile(mTileInfo.IntcurrentTile).TileHeight = TDIPAD.TileHeights.TH_13 Or _
                    cTile(mTileInfo.IntcurrentTile).TileHeight = TDIPAD.TileHeights.TH_22 Or _
                    cTile(mTileInfo.IntcurrentTile).TileHeight = TDIPAD.TileHeights.TH_28 Then
                optTop.Enabled = True
            Else
                optTop.Enabled = False
            End If
            If cTile(mTileInfo.IntcurrentTile).TileHeight = TDIPAD.TileHeights.TH_7 Or _
                    cTile(mTileInfo.IntcurrentTile).TileHeight = TDIPAD.TileHeights.TH_13 Or _
                    cTile(mTileInfo.IntcurrentTile).TileHeight = TDIPAD.TileHeights.TH_22 Or _
                    cTile(mTileInfo.IntcurrentTile).TileHeight = TDIPAD.TileHeights.TH_37 Then
                optBottom.Enabled = True
            Else
                optBottom.Enabled = False
            End If
            If cTile(mTileInfo.IntcurrentTile).TileHeight = TDIPAD.TileHeights.TH_28 Then
                optFlush.Enabled = True
            Else
                optFlush.Enabled = False
            End If
        End If
        ' A TH_6 FabricBaseFeedL or MetalBaseFeedL tile loses the vertical group, both outlet
        ' groups and Both, which leaves only Left, Right and Centered. A disabled button that was
        ' checked during load stays checked.
        If cTile(mTileInfo.IntcurrentTile).TileHeight = TDIPAD.TileHeights.TH_6 And _
        (cTile(mTileInfo.IntcurrentTile).Type = TDIPAD.TileTypes.FabricBaseFeedL Or _
        cTile(mTileInfo.IntcurrentTile).Type = TDIPAD.TileTypes.MetalBaseFeedL) Then
            optFlush.Enabled = False
            grpIntPower.Enabled = False
            grpPower.Enabled = False
            grpVertOritation.Enabled = False
            optBoth.Enabled = False
        End If



    End Sub

    ''' <summary>
    ''' Closes without writing to the tile, so every change made in the dialog is discarded.
    ''' </summary>
    Private Sub bntCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bntCancel.Click
        Me.Close()
    End Sub

    Private Sub bntOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bntOK.Click

        ' Radio buttons in one group box exclude each other, so at most one branch runs. A button
        ' that is checked but disabled still counts here. If none is checked, the tile keeps its
        ' previous orientation.
        If optBoth.Checked = True Then
            cTile(mTileInfo.IntcurrentTile).PowerCommOrientation = TDIPAD.PowerCommOrientations.B
        ElseIf optLeft.Checked = True Then
            cTile(mTileInfo.IntcurrentTile).PowerCommOrientation = TDIPAD.PowerCommOrientations.L
        ElseIf optRight.Checked = True Then
            cTile(mTileInfo.IntcurrentTile).PowerCommOrientation = TDIPAD.PowerCommOrientations.R
        ElseIf optCentered.Checked = True Then
            cTile(mTileInfo.IntcurrentTile).PowerCommOrientation = TDIPAD.PowerCommOrientations.C
        End If
        If optTop.Checked = True Then
            cTile(mTileInfo.IntcurrentTile).VertPowerCommOrientation = TDIPAD.VertPowerCommOrientations.T
        ElseIf optBottom.Checked = True Then
            cTile(mTileInfo.IntcurrentTile).VertPowerCommOrientation = TDIPAD.VertPowerCommOrientations.B
        ElseIf optFlush.Checked = True Then
            cTile(mTileInfo.IntcurrentTile).VertPowerCommOrientation = TDIPAD.VertPowerCommOrientations.F
        End If
        ' The tile's type chooses which property is written, not the state of the group boxes.
        ' International power types get InternationalPowerCutOut, the three standard power types
        ' get PowerOutletConfiguration, and any other type, such as a base-feed tile, gets
        ' neither.
        If cTile(mTileInfo.IntcurrentTile).Type = TDIPAD.TileTypes.MetalPowerIntL Or cTile(mTileInfo.IntcurrentTile).Type = TDIPAD.TileTypes.SolidPowerIntD Or cTile(mTileInfo.IntcurrentTile).Type = TDIPAD.TileTypes.TackablePowerIntL Then
            If optInt2.Checked = True Then
                cTile(mTileInfo.IntcurrentTile).InternationalPowerCutOut = TDIPAD.InternationalPowerCutOuts.Two_Cut_Out
            ElseIf optInt3.Checked = True Then
                cTile(mTileInfo.IntcurrentTile).InternationalPowerCutOut = TDIPAD.InternationalPowerCutOuts.Two_Cut_Out_One_Data
            ElseIf optInt4.Checked = True Then
                cTile(mTileInfo.IntcurrentTile).InternationalPowerCutOut = TDIPAD.InternationalPowerCutOuts.Four_Cut_Out
            End If

        ElseIf cTile(mTileInfo.IntcurrentTile).Type = TDIPAD.TileTypes.MetalPowerL Or cTile(mTileInfo.IntcurrentTile).Type = TDIPAD.TileTypes.SolidPowerD Or cTile(mTileInfo.IntcurrentTile).Type = TDIPAD.TileTypes.TackablePowerL Then
            If opt1duplex.Checked = True Then
                cTile(mTileInfo.IntcurrentTile).PowerOutletConfiguration = TDIPAD.PowerOutletConfigurations.DulplexOutletPlusVDM_1
            ElseIf opt2duplex.Checked = True Then
                cTile(mTileInfo.IntcurrentTile).PowerOutletConfiguration = TDIPAD.PowerOutletConfigurations.DuplexOutletPlusVDM_2
            End If
        End If
        ' Every property has already been written to the tile by this point, so closing is the
        ' only step left.
        Me.Close()

    End Sub
End Class
