Partial Public Class frmPlaceBeam
    
    ''' <summary>
    ''' Stores the choice in SBMPower; if no option is checked, the value it had on load is kept.
    ''' </summary>
    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        If optNonePower.Checked = True Then
            SBMPower = RIEPAD.ServiceBeamPowerOptions.NP
        ElseIf optPowerOne.Checked = True Then
            SBMPower = RIEPAD.ServiceBeamPowerOptions.P1
        ElseIf optPowerTwo.Checked = True Then
            SBMPower = RIEPAD.ServiceBeamPowerOptions.P2
        End If
        Close()
    End Sub

    ''' <summary>
    ''' Closes without touching SBMPower, so the value set on load stays.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Close()
    End Sub

    Private Sub frmPlaceBeam_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' When Check60HFabricScreenPlacement returns True, only the no-power choice is offered.
        ' SBMPower is forced to NP before the radio buttons are synced.
        If Check60HFabricScreenPlacement() Then
            SBMPower = RIEPAD.ServiceBeamPowerOptions.NP
            optPowerOne.Enabled = False
            optPowerTwo.Enabled = False
        Else
            optPowerOne.Enabled = True
            optPowerTwo.Enabled = True
        End If

        ' Opens the dialog showing the current SBMPower; an unmatched value leaves None checked,
        ' as set by the designer.
        Select Case SBMPower
            Case RIEPAD.ServiceBeamPowerOptions.NP
                optNonePower.Checked = True
            Case RIEPAD.ServiceBeamPowerOptions.P1
                optPowerOne.Checked = True
            Case RIEPAD.ServiceBeamPowerOptions.P2
                optPowerTwo.Checked = True
        End Select
    End Sub
End Class
